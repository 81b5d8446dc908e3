''' <summary>
''' Shown by main's help icon while main is hidden; closing it shows main again.
''' </summary>
Public Class Help

    Private Sub btnclose_Click(sender As Object, e As EventArgs) Handles btnclose.Click
        main.Show()
        Me.Close()
    End Sub
End Class
