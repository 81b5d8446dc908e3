' Stand-in for the game: the script natives that the LUA menus call (PLAYER, PED, ENTITY,
' VEHICLE, GAMEPLAY) exist only inside the game. Here every function of those namespaces reports
' its call, with its arguments, to the test console (VConsole) and answers 0.
Public Module GameNatives

    Private ReadOnly NativeNamespaces As String() = {"PLAYER", "PED", "ENTITY", "VEHICLE", "GAMEPLAY"}

    Public Sub Register(lua As Script, report As Action(Of String))
        For Each nativeNamespace In NativeNamespaces
            Dim prefix = nativeNamespace & "."
            Dim natives As New Table(lua)
            natives.MetaTable = New Table(lua)
            ' Any name looked up in the namespace is a native; args(1) is that name.
            natives.MetaTable("__index") = DynValue.NewCallback(
                Function(context, lookup)
                    Dim native = prefix & lookup(1).String
                    Return DynValue.NewCallback(
                        Function(callContext, args)
                            Dim values = Array.ConvertAll(args.GetArray(), Function(arg) arg.ToPrintString())
                            report(native & "(" & String.Join(", ", values) & ")")
                            Return DynValue.NewNumber(0)
                        End Function)
                End Function)
            lua.Globals(nativeNamespace) = natives
        Next
    End Sub
End Module
