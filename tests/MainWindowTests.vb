''' <summary>
''' Checks the editor window (main) as the user meets it: start-up through LoadForm, the help round
''' trip, dragging the bare window, icon captions, the minimize and close icons, and the two script
''' menus. Each test reaches the forms through their default instances and drives them by raising
''' the protected mouse event methods, so the handlers run as they would for a real pointer.
''' </summary>
Public Class MainWindowTests
    Inherits FormTest

    <Fact>
    Public Sub StartShowsTheEditorAndHidesLoadForm()
        Forms.LoadForm.Show()
        ' Shown is raised only once queued messages are processed, so LoadForm_Shown, which shows
        ' main and hides LoadForm, has not run before this call.
        Application.DoEvents()

        Assert.False(Forms.LoadForm.Visible)
        Assert.True(Forms.main.Visible)
        ' Only the start of the welcome text is compared, so text after it may change freely.
        Assert.StartsWith("Use The LUA Or .Net Script Menu To Start Scripting!", Forms.main.CodeBox.Text)
    End Sub

    <Fact>
    Public Sub HelpHidesTheEditorAndClosingItShowsItAgainWithItsText()
        Forms.main.Show()
        Forms.main.CodeBox.Text = "local modname = {}"

        Raise(Forms.main.btnHelp, "OnClick")
        ' Taken from My.Forms, so the checks below hold only if the help icon shows the default
        ' Help instance.
        Dim help = Forms.Help
        Assert.False(Forms.main.Visible)
        Assert.True(help.Visible)

        Raise(help.btnclose, "OnClick")
        ' Help closes itself after showing main, and closing a form shown without a dialog
        ' disposes it.
        Assert.True(help.IsDisposed)
        Assert.True(Forms.main.Visible)
        ' The text survives because main was only hidden while Help was open, never closed.
        Assert.Equal("local modname = {}", Forms.main.CodeBox.Text)
    End Sub

    <Fact>
    Public Sub DraggingTheBareWindowMovesItByThePointerOffset()
        Dim editor = Forms.main
        editor.Show()
        Dim start = editor.Location

        Raise(editor, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 100, 50, 0))
        Raise(editor, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 105, 53, 0))
        ' The pointer went down at (100, 50) and moved to (105, 53), so the window must move by
        ' (5, 3).
        Assert.Equal(New Point(start.X + 5, start.Y + 3), editor.Location)

        Raise(editor, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 100, 50, 0))
        ' After the button is released, a pointer move to (120, 60) with no button held must leave
        ' the window where the drag left it.
        Raise(editor, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 120, 60, 0))
        Assert.Equal(New Point(start.X + 5, start.Y + 3), editor.Location)
    End Sub

    <Fact>
    Public Sub HoveringAnIconShowsItsCaptionAndLeavingHidesIt()
        Dim editor = Forms.main
        editor.Show()
        Dim icons = {editor.btnclose, editor.btnMin, editor.btnSave, editor.btnHelp}
        Dim captions = {editor.txtClose, editor.txtMin, editor.txtSave, editor.txtHelp}

        For i = 0 To icons.Length - 1
            Assert.False(captions(i).Visible)
            Raise(icons(i), "OnMouseEnter")
            Assert.Equal(Color.RosyBrown, icons(i).BackColor)
            Assert.True(captions(i).Visible)
            Raise(icons(i), "OnMouseLeave")
            Assert.False(captions(i).Visible)
        Next
    End Sub

    <Fact>
    Public Sub MinimizeIconMinimizesAndCloseIconClosesLoadFormAndTheEditor()
        ' Minimized before it is shown: under Xvfb no window manager carries out a shown window's
        ' minimize.
        Dim editor = Forms.main
        Raise(editor.btnMin, "OnClick")
        Assert.Equal(FormWindowState.Minimized, editor.WindowState)

        Dim loader = Forms.LoadForm
        loader.Show()
        Application.DoEvents()
        ' The close icon must dispose LoadForm as well as the editor, since LoadForm stays hidden
        ' while the program runs.
        Raise(editor.btnclose, "OnClick")
        Assert.True(loader.IsDisposed)
        Assert.True(editor.IsDisposed)
    End Sub

    <Fact>
    Public Sub MenusOpenTheLuaWindowOnEachClickAndTheNetWindowWithItsNotice()
        Forms.main.Show()

        Raise(Forms.main.txtLUAMenu, "OnClick")
        Raise(Forms.main.txtLUAMenu, "OnClick")
        ' Two clicks must leave two visible LUA windows, so each click opens a new window rather
        ' than reusing one.
        Assert.Equal(2, Application.OpenForms.OfType(Of startLUAwin)().Count(Function(lua) lua.Visible))

        ' The .NET menu shows a modal notice, and MessageShownBy closes it from its timer so the
        ' click can return.
        Dim notice = MessageShownBy(Sub() Raise(Forms.main.btnNetMenu, "OnClick"))
        Assert.Equal(".NET Script editor is in beta. Please report bugs & dont expect much as of now.", notice)
        Assert.True(Opened(Of startNETwin)().Visible)
    End Sub
End Class
