''' <summary>
''' Same draggable insert window, but it appends a C#-style assignment to Game.Player.WantedLevel
''' instead of a native call. Left-button down stores the grab point and sets the drag flag, mouse
''' move offsets the window by how far the pointer travelled, and left-button up stops the drag.
''' Insert appends the line and closes; the close button closes without inserting.
''' </summary>
Public Class wantedLevelNET

    Private IsFormBeingDragged As Boolean = False
    Private MouseDownX As Integer
    Private MouseDownY As Integer

    Private Sub wantedLevelNET_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Me.MouseDown
        If e.Button <> MouseButtons.Left Then Exit Sub
        IsFormBeingDragged = True
        MouseDownX = e.X
        MouseDownY = e.Y
    End Sub

    Private Sub wantedLevelNET_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Me.MouseUp
        If e.Button <> MouseButtons.Left Then Exit Sub
        IsFormBeingDragged = False
    End Sub

    Private Sub wantedLevelNET_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Me.MouseMove
        If IsFormBeingDragged Then
            Dim Temp As Point
            Temp = Me.Location
            ' Grab point is form-relative, so adding the pointer's travel keeps that point under
            ' the cursor.
            Temp.X += e.X - MouseDownX
            Temp.Y += e.Y - MouseDownY
            Me.Location = Temp
        End If
    End Sub

    Private Sub insertLevel_Click(sender As Object, e As EventArgs) Handles insertLevel.Click
        ' The amount text is copied in as typed, and the semicolon is added after it.
        main.CodeBox.Text = main.CodeBox.Text & vbNewLine & "Game.Player.WantedLevel = " & wantedAmount.Text & ";"
        Me.Close()
    End Sub

    Private Sub btnclose_Click(sender As Object, e As EventArgs) Handles btnclose.Click
        Me.Close()
    End Sub

    Private Sub btnclose_MouseEnter(sender As Object, e As EventArgs) Handles btnclose.MouseEnter
        btnclose.BackColor = Color.RosyBrown
    End Sub

    Private Sub btnclose_MouseLeave(sender As Object, e As EventArgs) Handles btnclose.MouseLeave
        btnclose.BackColor = Color.Empty
    End Sub

    Private Sub wantedLevelNET_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
