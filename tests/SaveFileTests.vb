''' <summary>
''' Saves main.CodeBox through the saveFile dialog that main's save icon opens, checking the bytes
''' written and the message shown for a good path and for refused ones.
''' </summary>
Public Class SaveFileTests
    Inherits FormTest

    Private Shared Function OpenSaveDialog() As saveFile
        Forms.main.Show()
        Raise(Forms.main.btnSave, "OnClick")
        Return Opened(Of saveFile)()
    End Function

    <Fact>
    Public Sub SaveWritesTheCodeBoxAsUtf8WithoutByteOrderMarkAndCloses()
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), "saved-script.lua")
        ' Removed first so a file left by an earlier run cannot make the byte check pass.
        File.Delete(path)
        ' The accented letter makes the byte comparison tell UTF-8 apart from other encodings and
        ' reveal any byte order mark.
        Forms.main.CodeBox.Text = "-- café" & vbCrLf & "return modname"
        Dim dialog = OpenSaveDialog()
        dialog.saveLocation.Text = path

        Assert.Equal("File saved as " & path, MessageShownBy(Sub() Raise(dialog.btnSave, "OnClick")))
        Assert.Equal(New Text.UTF8Encoding(False).GetBytes(Forms.main.CodeBox.Text), File.ReadAllBytes(path))
        Assert.True(dialog.IsDisposed)
    End Sub

    <Fact>
    Public Sub PlaceholderEmptyOrUncreatablePathIsRefusedAndNothingIsWritten()
        Dim dialog = OpenSaveDialog()
        ' The first path is whatever the dialog shows on opening, its placeholder.
        For Each path In {dialog.saveLocation.Text, "", IO.Path.Combine(IO.Path.GetTempPath(), "no-such-folder", "script.lua")}
            dialog.saveLocation.Text = path

            Assert.Equal("Please Enter a Valid Path!", MessageShownBy(Sub() Raise(dialog.btnSave, "OnClick")))
            Assert.False(File.Exists(path))
            Assert.True(dialog.Visible)
        Next
    End Sub
End Class
