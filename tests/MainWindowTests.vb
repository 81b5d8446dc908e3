Public Class MainWindowTests
    Inherits FormTest

    <Fact>
    Public Sub StartShowsTheEditorAndHidesLoadForm()
        Forms.LoadForm.Show()
        Application.DoEvents()

        Assert.False(Forms.LoadForm.Visible)
        Assert.True(Forms.main.Visible)
        Assert.StartsWith("Use The LUA Or .Net Script Menu To Start Scripting!", Forms.main.CodeBox.Text)
    End Sub

    <Fact>
    Public Sub HelpHidesTheEditorAndClosingItShowsItAgainWithItsText()
        Forms.main.Show()
        Forms.main.CodeBox.Text = "local modname = {}"

        Raise(Forms.main.btnHelp, "OnClick")
        Dim help = Forms.Help
        Assert.False(Forms.main.Visible)
        Assert.True(help.Visible)

        Raise(help.btnclose, "OnClick")
        Assert.True(help.IsDisposed)
        Assert.True(Forms.main.Visible)
        Assert.Equal("local modname = {}", Forms.main.CodeBox.Text)
    End Sub
End Class
