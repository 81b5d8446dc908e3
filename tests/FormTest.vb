<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Base of the tests. The program's forms reach each other through their default instances
''' (My.Forms, kept per thread), so a test takes them from there too; every open form is disposed
''' after each test.
''' </summary>
Public MustInherit Class FormTest
    Implements IDisposable

    ''' <summary>
    ''' Raises a control's protected event method as the mouse does: "OnClick", "OnMouseEnter".
    ''' </summary>
    Protected Shared Sub Raise(control As Control, method As String, Optional args As EventArgs = Nothing)
        GetType(Control).GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(control, {If(args, EventArgs.Empty)})
    End Sub

    ''' <summary>
    ''' The one open window of type T.
    ''' </summary>
    Protected Shared Function Opened(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().Single()
    End Function

    ''' <summary>
    ''' Runs a click that shows a modal message box, closes the box from a timer and returns its
    ''' message (Mono's message box is a form that keeps it in msgbox_text); Nothing if none shows.
    ''' </summary>
    Protected Shared Function MessageShownBy(click As Action) As String
        Dim message As String = Nothing
        Using closer As New Timer With {.Interval = 100}
            AddHandler closer.Tick,
                Sub()
                    Dim box = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal)
                    If box Is Nothing Then Return
                    message = CStr(box.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(box))
                    box.Close()
                End Sub
            closer.Start()
            click()
        End Using
        Return message
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each form In Application.OpenForms.Cast(Of Form)().ToArray()
            form.Dispose()
        Next
    End Sub
End Class

Friend Module ProgramForms
    Friend ReadOnly Property Forms As GTA5_Mod_Creator.My.MyProject.MyForms
        Get
            Return GTA5_Mod_Creator.My.MyProject.Forms
        End Get
    End Property
End Module
