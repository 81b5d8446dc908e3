Public Class LuaWindowTests
    Inherits FormTest

    Private Function DebugScript(lua As startLUAwin) As String
        lua.debugScript.PerformClick()
        Return Application.OpenForms.OfType(Of VConsole)().Single().consoleBox.Text
    End Function

    <Fact>
    Public Sub TestConsoleListsTheNativesThatTickCalls()
        Dim lua As New startLUAwin()
        lua.Show()
        lua.startScript.PerformClick()
        lua.insPlayerVar.PerformClick()
        lua.endLUAFunc.PerformClick()

        Dim output = DebugScript(lua)
        Assert.Contains("PLAYER.PLAYER_ID()" & vbCrLf & "PLAYER.GET_PLAYER_PED(0)" & vbCrLf & "PLAYER.PLAYER_PED_ID(0)", output)
    End Sub

    <Fact>
    Public Sub TestConsoleShowsASyntaxErrorWithItsLine()
        Dim lua As New startLUAwin()
        lua.Show()
        lua.startScript.PerformClick()

        Assert.Contains("(5,35): 'end' expected", DebugScript(lua))
    End Sub
End Class
