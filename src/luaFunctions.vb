''' <summary>
''' Button handlers for building a script: some append a fixed Lua call to the main form's CodeBox,
''' while others open a separate form for calls that need a chosen value.
''' </summary>
Public Class luaFunctions

    Private Sub explodeVeh_Click(sender As Object, e As EventArgs) Handles explodeVeh.Click
        ' The line break goes before the call, so an empty CodeBox gets a blank first line.
        main.CodeBox.Text = main.CodeBox.Text + vbCrLf + "VEHICLE.EXPLODE_VEHICLE(currentVehicle)"
    End Sub

    Private Sub setWantedLvl_Click(sender As Object, e As EventArgs) Handles setWantedLvl.Click
        ' Show is non-modal, and each click opens another new instance.
        Dim wantedLevel As New wantedLevelForm
        wantedLevel.Show()
    End Sub

    Private Sub changeModel_Click(sender As Object, e As EventArgs) Handles changeModel.Click
        Dim model As New playerModel
        model.Show()
    End Sub

    Private Sub playerInvincable_Click(sender As Object, e As EventArgs) Handles playerInvincable.Click
        main.CodeBox.Text = main.CodeBox.Text + vbCrLf + "PLAYER.SET_PLAYER_INVINCIBLE(player, true)"
    End Sub
End Class
