''' <summary>
''' A picker form that adds one script line to main.CodeBox, a PLAYER.SET_PLAYER_MODEL call with the
''' chosen model's hash key, and then closes itself. Each of the four model controls adds its own
''' model name when clicked. Hovering a model control shows its own panel, and all four panels are
''' hidden when the form loads. PictureBox1 closes the form without adding anything. Dragging the
''' form's surface with the left button moves the window, using the offset saved at mouse-down.
''' </summary>
Public Class playerModel

    Private Sub zombieModel_Click(sender As Object, e As EventArgs) Handles zombieModel.Click
        ' The vbCrLf goes before the new call, so it lands on a new line after any existing code;
        ' an empty CodeBox therefore starts with a blank line.
        main.CodeBox.Text = main.CodeBox.Text & vbCrLf & "PLAYER.SET_PLAYER_MODEL(player, GAMEPLAY.GET_HASH_KEY(""u_m_y_zombie_01""))"

        Me.Close()
    End Sub

    Private Sub nikoModel_Click(sender As Object, e As EventArgs) Handles nikoModel.Click
        main.CodeBox.Text = main.CodeBox.Text & vbCrLf & "PLAYER.SET_PLAYER_MODEL(player, GAMEPLAY.GET_HASH_KEY(""mp_m_niko_01""))"

        Me.Close()
    End Sub

    Private Sub hookerModel_Click(sender As Object, e As EventArgs) Handles hookerModel.Click
        main.CodeBox.Text = main.CodeBox.Text & vbCrLf & "PLAYER.SET_PLAYER_MODEL(player, GAMEPLAY.GET_HASH_KEY(""s_f_y_factory_01""))"

        Me.Close()
    End Sub

    Private Sub janitorModel_Click(sender As Object, e As EventArgs) Handles janitorModel.Click
        main.CodeBox.Text = main.CodeBox.Text & vbCrLf & "PLAYER.SET_PLAYER_MODEL(player, GAMEPLAY.GET_HASH_KEY(""s_m_m_janitor""))"

        Me.Close()
    End Sub

    Private Sub playerModel_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Panels start hidden, so only the panel of the hovered control shows: Panel1 zombie,
        ' Panel2 niko, Panel3 hooker, Panel4 janitor.
        Panel1.Hide()
        Panel2.Hide()
        Panel3.Hide()
        Panel4.Hide()
    End Sub

    Private Sub zombieModel_MouseEnter(sender As Object, e As EventArgs) Handles zombieModel.MouseEnter
        Panel1.Show()
    End Sub

    Private Sub zombieModel_MouseLeave(sender As Object, e As EventArgs) Handles zombieModel.MouseLeave
        Panel1.Hide()
    End Sub

    Private Sub nikoModel_MouseEnter(sender As Object, e As EventArgs) Handles nikoModel.MouseEnter
        Panel2.Show()
    End Sub

    Private Sub nikoModel_MouseLeave(sender As Object, e As EventArgs) Handles nikoModel.MouseLeave
        Panel2.Hide()
    End Sub

    Private Sub hookerModel_MouseEnter(sender As Object, e As EventArgs) Handles hookerModel.MouseEnter
        Panel3.Show()
    End Sub

    Private Sub hookerModel_MouseLeave(sender As Object, e As EventArgs) Handles hookerModel.MouseLeave
        Panel3.Hide()
    End Sub

    Private Sub janitorModel_MouseEnter(sender As Object, e As EventArgs) Handles janitorModel.MouseEnter
        Panel4.Show()
    End Sub

    Private Sub janitorModel_MouseLeave(sender As Object, e As EventArgs) Handles janitorModel.MouseLeave
        Panel4.Hide()
    End Sub

    ''' <summary>
    ''' Works as a cancel, because CodeBox is left unchanged.
    ''' </summary>
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        Me.Close()
    End Sub

    Private Sub PictureBox1_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox1.MouseEnter
        PictureBox1.BackColor = Color.RosyBrown
    End Sub

    Private Sub PictureBox1_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox1.MouseLeave
        ' Color.Empty gives the control back its default background instead of a fixed colour.
        PictureBox1.BackColor = Color.Empty
    End Sub


    ''' <summary>
    ''' Drag state shared by the MouseDown, MouseUp and MouseMove handlers; MouseDownX/Y hold the
    ''' grab point in form-client coordinates.
    ''' </summary>
    Private IsFormBeingDragged As Boolean = False
    Private MouseDownX As Integer
    Private MouseDownY As Integer

    Private Sub playerModel_MouseDown(sender As Object, e As MouseEventArgs) Handles Me.MouseDown
        If e.Button = MouseButtons.Left Then
            IsFormBeingDragged = True

            MouseDownX = e.X
            MouseDownY = e.Y
        End If
    End Sub

    Private Sub playerModel_MouseUp(sender As Object, e As MouseEventArgs) Handles Me.MouseUp
        If e.Button = MouseButtons.Left Then
            IsFormBeingDragged = False
        End If
    End Sub

    Private Sub playerModel_MouseMove(sender As Object, e As MouseEventArgs) Handles Me.MouseMove
        If IsFormBeingDragged Then
            Dim temp As Point = New Point
            ' Grab at (10,5) and move the cursor to (14,8): the form shifts by (4,3), which puts
            ' the grab point back under the cursor, so the next move adds only its own new delta.
            temp.X = Me.Location.X + (e.X - MouseDownX)
            temp.Y = Me.Location.Y + (e.Y - MouseDownY)
            Me.Location = temp
        End If
    End Sub
End Class
