Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' LoadForm is the main form: it shows the editor and stays hidden, and closing it ends
        ''' the program.
        ''' </summary>
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.GTA5_Mod_Creator.LoadForm
        End Sub
    End Class
End Namespace
