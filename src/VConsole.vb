''' <summary>
''' Tests the LUA script in main.CodeBox outside the game: runs it and, where it returns a table
''' with a tick function, calls tick once. What the script prints, each native it calls (see
''' GameNatives) and any syntax or runtime error with its line show in consoleBox.
''' </summary>
Public Class VConsole

    Private Sub VConsole_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim lua As New Script()
        lua.Options.DebugPrint = AddressOf WriteLine
        GameNatives.Register(lua, AddressOf WriteLine)
        Try
            Dim result = lua.DoString(main.CodeBox.Text)
            Dim tick = If(result.Type = DataType.Table, result.Table.Get("tick"), DynValue.Nil)
            If tick.Type = DataType.Function Then
                lua.Call(tick)
            End If
            WriteLine("Script finished.")
        Catch ex As InterpreterException
            WriteLine(ex.DecoratedMessage)
        End Try
    End Sub

    Private Sub WriteLine(text As String)
        consoleBox.AppendText(text & vbCrLf)
    End Sub

    Private Sub btnclose_Click(sender As Object, e As EventArgs) Handles btnclose.Click
        Me.Close()
    End Sub
End Class
