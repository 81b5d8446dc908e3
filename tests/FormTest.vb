<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Base of the tests. The program's forms reach each other through their default instances
''' (My.Forms, kept per thread), so a test takes them from there too; every open form is disposed
''' after each test.
''' </summary>
Public MustInherit Class FormTest
    Implements IDisposable

    ''' <summary>
    ''' Raises a control's protected event method, as the mouse does: "OnClick", "OnMouseEnter".
    ''' </summary>
    Protected Shared Sub Raise(control As Control, method As String)
        GetType(Control).GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(control, {EventArgs.Empty})
    End Sub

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
