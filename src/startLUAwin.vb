''' <summary>
''' Builds a Lua mod script in the editor text box of the `main` form by replacing or appending
''' fixed text snippets when buttons are clicked. Each snippet names variables that another snippet
''' declares: the header declares playerID, the player snippet declares player, and the vehicle
''' snippet declares currentVehicle. The clicks therefore need to come in that order for later lines
''' to refer to defined names. Hovering a button shows its matching panel, and leaving the button
''' hides it again. The form is moved by left-dragging its own surface.
''' </summary>
Public Class startLUAwin

    ''' <summary>
    ''' Set by a left-button press and cleared by a left-button release; MouseMove moves the window
    ''' only while this is True.
    ''' </summary>
    Dim IsFormBeingDragged As Boolean = False
    ''' <summary>
    ''' Cursor position in client coordinates at the moment of the press, which is the grab point
    ''' kept under the cursor while dragging.
    ''' </summary>
    Dim MouseDownX As Integer
    Dim MouseDownY As Integer

    Private Sub startScript_Click(sender As Object, e As EventArgs) Handles startScript.Click
        ' Overwrites the whole editor with a header that opens the modname.tick function and
        ' declares playerID. It ends without a line break because every appended snippet starts
        ' with its own.
        main.CodeBox.Text = "-- Mod Name by Author, v1" & vbNewLine & "local modname = {}" & vbNewLine & vbNewLine & "function modname.tick()" & vbNewLine & "local playerID = PLAYER.PLAYER_ID()"
    End Sub

    Private Sub insPlayerVar_Click(sender As Object, e As EventArgs) Handles insPlayerVar.Click
        ' Appends lines that read playerID from the header and declare player, which the vehicle
        ' and invincibility snippets refer to.
        main.CodeBox.Text = main.CodeBox.Text & vbNewLine & "local player = PLAYER.GET_PLAYER_PED(playerID)" & vbNewLine & "local playerPedID = PLAYER.PLAYER_PED_ID(player)"
    End Sub

    Private Sub insVehVar_Click(sender As Object, e As EventArgs) Handles insVehVar.Click
        ' Appends lines that read player and declare currentVehicle, which the explode snippet
        ' refers to.
        main.CodeBox.Text = main.CodeBox.Text & vbNewLine & "local currentVehicle = PED.GET_VEHICLE_PED_IS_USING(player)" & vbNewLine & "local vehicleSpeed = ENTITY.GET_ENTITY_SPEED(currentVehicle)"
    End Sub

    Private Sub endLUAFunc_Click(sender As Object, e As EventArgs) Handles endLUAFunc.Click
        ' Closes tick and returns the modname table, with nothing to stop a second click from
        ' appending a second copy.
        main.CodeBox.Text = main.CodeBox.Text & vbNewLine & vbNewLine & "end" & vbNewLine & vbNewLine & "return modname"
    End Sub

    Private Sub resetCode_Click(sender As Object, e As EventArgs) Handles resetCode.Click
        ' Writes the same header as startScript but ends it with a line break, so the next
        ' snippet, which begins with its own break, follows a blank line.
        main.CodeBox.Text = "-- Mod Name by Author, v1" & vbNewLine & "local modname = {}" & vbNewLine & vbNewLine & "function modname.tick()" & vbNewLine & "local playerID = PLAYER.PLAYER_ID()" & vbNewLine
    End Sub

    Private Sub startLUAwin_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        ' Only the left button starts a drag, and the mouse events come only from the form's own
        ' surface, not from its child controls.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            IsFormBeingDragged = True
            MouseDownX = e.X
            MouseDownY = e.Y
        End If
    End Sub

    Private Sub startLUAwin_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            IsFormBeingDragged = False
        End If
    End Sub

    Private Sub startLUAwin_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        If IsFormBeingDragged Then
            Dim temp As Point
            temp = Me.Location
            ' Moving the window by the cursor's offset from the grab point puts the grab point
            ' back under the cursor. For example, a press at (10,5) followed by a move to (14,8)
            ' shifts Location by (4,3).
            temp.X += (e.X - MouseDownX)
            temp.Y += (e.Y - MouseDownY)
            Me.Location = temp
        End If
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnClose_MouseEnter(sender As Object, e As EventArgs) Handles btnClose.MouseEnter
        btnClose.BackColor = Color.Cyan
    End Sub

    Private Sub btnClose_MouseLeave(sender As Object, e As EventArgs) Handles btnClose.MouseLeave
        ' Color.Empty drops the explicit colour so the button goes back to its default background.
        btnClose.BackColor = Color.Empty
    End Sub

    Private Sub startLUAwin_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Every help panel starts hidden. Each one is then shown only while the pointer is over
        ' its paired button, for example startScript with Panel1 and resetCode with Panel9.
        Panel1.Hide()
        Panel2.Hide()
        Panel3.Hide()
        Panel4.Hide()
        Panel5.Hide()
        Panel6.Hide()
        Panel7.Hide()
        Panel8.Hide()
        Panel9.Hide()
        debugPanel.Hide()
    End Sub

    Private Sub startScript_MouseEnter(sender As Object, e As EventArgs) Handles startScript.MouseEnter
        Panel1.Show()
    End Sub

    Private Sub debugScript_MouseEnter(sender As Object, e As EventArgs) Handles debugScript.MouseEnter
        debugPanel.Show()
    End Sub

    Private Sub debugScript_MouseLeave(sender As Object, e As EventArgs) Handles debugScript.MouseLeave
        debugPanel.Hide()
    End Sub

    Private Sub startScript_MouseLeave(sender As Object, e As EventArgs) Handles startScript.MouseLeave
        Panel1.Hide()
    End Sub

    Private Sub endLUAFunc_MouseEnter(sender As Object, e As EventArgs) Handles endLUAFunc.MouseEnter
        Panel2.Show()
    End Sub

    Private Sub endLUAFunc_MouseLeave(sender As Object, e As EventArgs) Handles endLUAFunc.MouseLeave
        Panel2.Hide()
    End Sub

    Private Sub insVehVar_MouseEnter(sender As Object, e As EventArgs) Handles insVehVar.MouseEnter
        Panel3.Show()
    End Sub

    Private Sub insVehVar_MouseLeave(sender As Object, e As EventArgs) Handles insVehVar.MouseLeave
        Panel3.Hide()
    End Sub

    Private Sub insPlayerVar_MouseEnter(sender As Object, e As EventArgs) Handles insPlayerVar.MouseEnter
        Panel4.Show()
    End Sub

    Private Sub insPlayerVar_MouseLeave(sender As Object, e As EventArgs) Handles insPlayerVar.MouseLeave
        Panel4.Hide()
    End Sub

    Private Sub setWantedLvl_MouseEnter(sender As Object, e As EventArgs) Handles setWantedLvl.MouseEnter
        Panel5.Show()
    End Sub

    Private Sub setWantedLvl_MouseLeave(sender As Object, e As EventArgs) Handles setWantedLvl.MouseLeave
        Panel5.Hide()
    End Sub

    Private Sub changeModel_MouseEnter(sender As Object, e As EventArgs) Handles changeModel.MouseEnter
        Panel6.Show()
    End Sub

    Private Sub changeModel_MouseLeave(sender As Object, e As EventArgs) Handles changeModel.MouseLeave
        Panel6.Hide()
    End Sub

    Private Sub playerInvincable_MouseEnter(sender As Object, e As EventArgs) Handles playerInvincable.MouseEnter
        Panel7.Show()
    End Sub

    Private Sub playerInvincable_MouseLeave(sender As Object, e As EventArgs) Handles playerInvincable.MouseLeave
        Panel7.Hide()
    End Sub

    Private Sub explodeVeh_MouseEnter(sender As Object, e As EventArgs) Handles explodeVeh.MouseEnter
        Panel8.Show()
    End Sub

    Private Sub explodeVeh_MouseLeave(sender As Object, e As EventArgs) Handles explodeVeh.MouseLeave
        Panel8.Hide()
    End Sub

    Private Sub resetCode_MouseEnter(sender As Object, e As EventArgs) Handles resetCode.MouseEnter
        Panel9.Show()
    End Sub

    Private Sub resetCode_MouseLeave(sender As Object, e As EventArgs) Handles resetCode.MouseLeave
        Panel9.Hide()
    End Sub

    Private Sub setWantedLvl_Click(sender As Object, e As EventArgs) Handles setWantedLvl.Click
        ' A new form instance is created on each click, so repeated clicks open separate windows.
        Dim wantedLevel As New wantedLevelForm
        wantedLevel.Show()
    End Sub

    Private Sub changeModel_Click(sender As Object, e As EventArgs) Handles changeModel.Click
        Dim model As New playerModel
        model.Show()
    End Sub

    Private Sub playerInvincable_Click(sender As Object, e As EventArgs) Handles playerInvincable.Click

        ' Appends a line that refers to player, which exists only if the player snippet was
        ' inserted earlier.
        main.CodeBox.Text = main.CodeBox.Text & vbNewLine & "PLAYER.SET_PLAYER_INVINCIBLE(player, true)"
    End Sub

    Private Sub explodeVeh_Click(sender As Object, e As EventArgs) Handles explodeVeh.Click

        ' Refers to currentVehicle, which the vehicle snippet declares.
        main.CodeBox.Text = main.CodeBox.Text & vbNewLine & "VEHICLE.EXPLODE_VEHICLE(currentVehicle)"
    End Sub

    Private Sub debugScript_Click(sender As Object, e As EventArgs) Handles debugScript.Click
        ' A new console window is created and shown on every click.
        Dim consoleWin As New VConsole
        consoleWin.Show()
    End Sub
End Class
