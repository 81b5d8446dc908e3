''' <summary>
''' The program's main form. Once shown it opens the editor and hides itself; it stays hidden
''' while the program runs, so closing it (from main's close icon) ends the program.
''' </summary>
Public Class LoadForm

    Private Sub LoadForm_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        main.Show()
        Me.Hide()
    End Sub
End Class
