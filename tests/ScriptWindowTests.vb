''' <summary>
''' Drives the LUA and .NET script windows opened from main's menus, checking the exact text their
''' buttons and dialogs append to main.CodeBox. Where the script is LUA it also runs it in VConsole,
''' whose GameNatives report every native the script calls and answer 0, so the console lines trace
''' the calls and their arguments.
''' </summary>
Public Class ScriptWindowTests
    Inherits FormTest

    Private Shared Function OpenLuaWindow() As startLUAwin
        Forms.main.Show()
        Raise(Forms.main.txtLUAMenu, "OnClick")
        Return Opened(Of startLUAwin)()
    End Function

    Private Shared Function OpenNetWindow() As startNETwin
        Forms.main.Show()
        ' The message box is closed only so the click can return and the window can be found.
        MessageShownBy(Sub() Raise(Forms.main.btnNetMenu, "OnClick"))
        Return Opened(Of startNETwin)()
    End Function

    Private Shared Function DebugScript(lua As startLUAwin) As String
        lua.debugScript.PerformClick()
        ' VConsole runs the script while loading, so its output is complete once the debug click
        ' returns.
        Return Opened(Of VConsole)().consoleBox.Text
    End Function

    <Fact>
    Public Sub TestConsoleListsTheNativesThatTickCalls()
        Dim lua = OpenLuaWindow()
        lua.startScript.PerformClick()
        lua.insPlayerVar.PerformClick()
        lua.endLUAFunc.PerformClick()

        Dim output = DebugScript(lua)
        ' The script returns modname, so tick runs: PLAYER_ID answers 0, so playerID is 0 and
        ' GET_PLAYER_PED(0) follows; it also answers 0, so player is 0 and PLAYER_PED_ID(0)
        ' follows.
        Assert.Contains("PLAYER.PLAYER_ID()" & vbCrLf & "PLAYER.GET_PLAYER_PED(0)" & vbCrLf & "PLAYER.PLAYER_PED_ID(0)", output)
    End Sub

    <Fact>
    Public Sub TestConsoleShowsASyntaxErrorWithItsLine()
        Dim lua = OpenLuaWindow()
        lua.startScript.PerformClick()

        Assert.Contains("(5,35): 'end' expected", DebugScript(lua))
    End Sub

    <Fact>
    Public Sub LuaMainScriptsWriteTheScriptAndResetCodeStartsItAgain()
        Dim lua = OpenLuaWindow()
        Dim start = "-- Mod Name by Author, v1" & vbCrLf & "local modname = {}" & vbCrLf & vbCrLf & "function modname.tick()" & vbCrLf & "local playerID = PLAYER.PLAYER_ID()"
        lua.startScript.PerformClick()
        lua.insPlayerVar.PerformClick()
        lua.insVehVar.PerformClick()
        lua.endLUAFunc.PerformClick()

        Assert.Equal(start & vbCrLf &
                     "local player = PLAYER.GET_PLAYER_PED(playerID)" & vbCrLf & "local playerPedID = PLAYER.PLAYER_PED_ID(player)" & vbCrLf &
                     "local currentVehicle = PED.GET_VEHICLE_PED_IS_USING(player)" & vbCrLf & "local vehicleSpeed = ENTITY.GET_ENTITY_SPEED(currentVehicle)" & vbCrLf &
                     vbCrLf & "end" & vbCrLf & vbCrLf & "return modname", Forms.main.CodeBox.Text)

        lua.resetCode.PerformClick()
        ' Resetting leaves the same five lines and trailing line break that the start button
        ' writes.
        Assert.Equal(start & vbCrLf, Forms.main.CodeBox.Text)
    End Sub

    <Fact>
    Public Sub WantedLevelDialogsAppendTheTypedAmountAndClose()
        Forms.main.CodeBox.Text = "x"
        OpenLuaWindow().setWantedLvl.PerformClick()
        Dim luaDialog = Opened(Of wantedLevelForm)()
        luaDialog.wantedAmount.Text = "3"
        luaDialog.insertLevel.PerformClick()
        ' The dialog appends a line break and then its line, with the typed amount inserted
        ' exactly as typed.
        Assert.Equal("x" & vbCrLf & "PLAYER.SET_PLAYER_WANTED_LEVEL(player, 3, true)", Forms.main.CodeBox.Text)
        Assert.True(luaDialog.IsDisposed)

        Forms.main.CodeBox.Text = "x"
        OpenNetWindow().setWantedLvl.PerformClick()
        Dim netDialog = Opened(Of wantedLevelNET)()
        netDialog.wantedAmount.Text = "5"
        netDialog.insertLevel.PerformClick()
        Assert.Equal("x" & vbCrLf & "Game.Player.WantedLevel = 5;", Forms.main.CodeBox.Text)
        Assert.True(netDialog.IsDisposed)
    End Sub

    <Fact>
    Public Sub ModelButtonAppendsItsLineAndClosesTheDialog()
        Forms.main.CodeBox.Text = "local player = 1"
        Dim lua = OpenLuaWindow()
        lua.changeModel.PerformClick()
        Dim dialog = Opened(Of playerModel)()
        dialog.zombieModel.PerformClick()

        Assert.Equal("local player = 1" & vbCrLf & "PLAYER.SET_PLAYER_MODEL(player, GAMEPLAY.GET_HASH_KEY(""u_m_y_zombie_01""))", Forms.main.CodeBox.Text)
        Assert.True(dialog.IsDisposed)
        ' The string argument is printed without quotes; GET_HASH_KEY answers 0 and player is 1
        ' from the first line, so SET_PLAYER_MODEL(1, 0) follows.
        Assert.Contains("GAMEPLAY.GET_HASH_KEY(u_m_y_zombie_01)" & vbCrLf & "PLAYER.SET_PLAYER_MODEL(1, 0)", DebugScript(lua))
    End Sub

    <Fact>
    Public Sub LuaInvincibleAndExplodeAppendTheirLines()
        Forms.main.CodeBox.Text = "x"
        Dim lua = OpenLuaWindow()
        lua.playerInvincable.PerformClick()
        lua.explodeVeh.PerformClick()

        Assert.Equal("x" & vbCrLf & "PLAYER.SET_PLAYER_INVINCIBLE(player, true)" & vbCrLf & "VEHICLE.EXPLODE_VEHICLE(currentVehicle)", Forms.main.CodeBox.Text)
    End Sub

    <Fact>
    Public Sub NetButtonsWriteTheScriptAndResetCodeStartsItAgain()
        Dim net = OpenNetWindow()
        net.startScript.PerformClick()
        Dim template = Forms.main.CodeBox.Text
        Assert.StartsWith("using GTA; // This is a reference that is needed!", template)
        net.insPlayerVar.PerformClick()
        net.insVehVar.PerformClick()
        net.playerInvincable.PerformClick()
        net.explodeVeh.PerformClick()
        net.endScript.PerformClick()

        Assert.Equal(template & vbCrLf &
                     "            Ped player = Game.Player.Character; // player variable" & vbCrLf &
                     "            Vehicle veh = Game.Player.Character.CurrentVehicle; // vehicle variable" & vbCrLf &
                     "            player.IsInvincible = true; // set invincible" & vbCrLf &
                     "            veh.Explode(); // explode vehicle" & vbCrLf &
                     "            }" & vbLf & "        }" & vbLf & "    }" & vbLf & "}", Forms.main.CodeBox.Text)

        net.resetCode.PerformClick()
        ' Resetting must give back exactly the text the start button wrote.
        Assert.Equal(template, Forms.main.CodeBox.Text)
    End Sub
End Class
