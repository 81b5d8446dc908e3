''' <summary>
''' Lets the user drag this window with the left mouse button and append a wanted-level call to the
''' code box on the main form. Mouse down sets a drag flag and stores the grab point, mouse move
''' shifts the window while that flag is set, and mouse up clears it. Insert builds the line from
''' the amount box and closes the window; close exits without inserting.
''' </summary>
Public Class wantedLevelForm

    Private IsFormBeingDragged As Boolean = False
    Private MouseDownX As Integer
    Private MouseDownY As Integer

    Private Sub wantedLevelForm_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Me.MouseDown
        If e.Button <> MouseButtons.Left Then Exit Sub
        IsFormBeingDragged = True
        MouseDownX = e.X
        MouseDownY = e.Y
    End Sub

    Private Sub wantedLevelForm_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Me.MouseUp
        If e.Button <> MouseButtons.Left Then Exit Sub
        IsFormBeingDragged = False
    End Sub

    Private Sub wantedLevelForm_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Me.MouseMove
        If IsFormBeingDragged Then
            Dim Temp As Point
            Temp = Me.Location
            ' e.X and e.Y are relative to the form, which moves with the pointer, so the stored
            ' grab point stays valid: grabbed at (10,5), pointer at (14,5) moves the form 4 pixels
            ' right.
            Temp.X += e.X - MouseDownX
            Temp.Y += e.Y - MouseDownY
            Me.Location = Temp
        End If
    End Sub

    Private Sub insertLevel_Click(sender As Object, e As EventArgs) Handles insertLevel.Click
        ' The amount text is placed into the call exactly as typed, on a new line after the
        ' existing code.
        main.CodeBox.Text = main.CodeBox.Text & vbNewLine & "PLAYER.SET_PLAYER_WANTED_LEVEL(player, " & wantedAmount.Text & ", true)"
        Me.Close()
    End Sub

    Private Sub btnclose_MouseEnter(sender As Object, e As EventArgs) Handles btnclose.MouseEnter
        btnclose.BackColor = Color.RosyBrown
    End Sub

    Private Sub btnclose_MouseLeave(sender As Object, e As EventArgs) Handles btnclose.MouseLeave
        ' Color.Empty undoes the hover tint set on mouse enter.
        btnclose.BackColor = Color.Empty
    End Sub

    Private Sub btnclose_Click(sender As Object, e As EventArgs) Handles btnclose.Click
        Me.Close()
    End Sub

    Private Sub wantedLevelForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
