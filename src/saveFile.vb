' Writes the text of main.CodeBox to a file the user names, either typed into saveLocation or
' picked through saveFileDialog, and closes the form once the write succeeds. Browse only fills
' saveLocation, and Save reads it back, so the two buttons can be used in any order. Hover
' handlers tint the buttons and show the hint labels txtSave and txtBrowse, which start hidden.
' Three fields, shared by the mouse handlers, let the user drag the form by its client area.
Imports System.IO
Imports System.Text

Public Class saveFile

    ''' <summary>
    ''' Set by a left press and cleared by a left release, so MouseMove only moves the form between
    ''' the two.
    ''' </summary>
    Private IsFormBeingDragged As Boolean = False
    Private MouseDownX As Integer
    Private MouseDownY As Integer

    Private Sub browseButton_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub btnBrowse_Click(sender As Object, e As EventArgs) Handles btnBrowse.Click
        ' A cancelled dialog leaves saveLocation as it was.
        If saveFileDialog.ShowDialog() = DialogResult.OK Then
            saveLocation.Text = saveFileDialog.FileName
        End If
    End Sub

    Private Sub SaveButton_Click(sender As Object, e As EventArgs)

        Dim path = saveLocation.Text
        Dim fs As FileStream = File.Create(path)
        Dim info As Byte() = New UTF8Encoding(True).GetBytes(main.CodeBox.Text)
        fs.Write(info, 0, info.Length)
        fs.Close()
        MessageBox.Show("File saved as " + path)
        Me.Close()


    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        ' The placeholder text is refused, and so is any path that File.Create cannot create.
        If saveLocation.Text = "Enter Path To Save" Then
            MsgBox("Please Enter a Valid Path!")
        Else
            Dim path = saveLocation.Text
            ' File.Create overwrites an existing file, and throws on an empty, invalid or
            ' inaccessible path.
            Dim fs As FileStream
            Try
                fs = File.Create(path)
            Catch ex As Exception When TypeOf ex Is ArgumentException OrElse TypeOf ex Is IOException OrElse
                                       TypeOf ex Is UnauthorizedAccessException OrElse TypeOf ex Is NotSupportedException
                MsgBox("Please Enter a Valid Path!")
                ' Leaving here means fs is never used unassigned.
                Return
            End Try
            ' GetBytes does not include the byte-order mark, so the file holds the bare UTF-8
            ' text.
            Dim info As Byte() = New UTF8Encoding(True).GetBytes(main.CodeBox.Text)
            fs.Write(info, 0, info.Length)
            fs.Close()
            MessageBox.Show("File saved as " + path)
            Me.Close()

        End If
    End Sub

    Private Sub btnclose_Click(sender As Object, e As EventArgs) Handles btnclose.Click
        Me.Close()
    End Sub

    Private Sub btnSave_MouseEnter(sender As Object, e As EventArgs) Handles btnSave.MouseEnter
        btnSave.BackColor = Color.RosyBrown
        txtSave.Show()
    End Sub

    Private Sub btnSave_MouseLeave(sender As Object, e As EventArgs) Handles btnSave.MouseLeave
        btnSave.BackColor = Color.Empty
        txtSave.Hide()
    End Sub

    Private Sub btnBrowse_MouseEnter(sender As Object, e As EventArgs) Handles btnBrowse.MouseEnter
        btnBrowse.BackColor = Color.RosyBrown
        txtBrowse.Show()
    End Sub

    Private Sub btnBrowse_MouseLeave(sender As Object, e As EventArgs) Handles btnBrowse.MouseLeave
        btnBrowse.BackColor = Color.Empty
        txtBrowse.Hide()
    End Sub

    Private Sub btnclose_MouseEnter(sender As Object, e As EventArgs) Handles btnclose.MouseEnter
        btnclose.BackColor = Color.RosyBrown
    End Sub

    Private Sub btnclose_MouseLeave(sender As Object, e As EventArgs) Handles btnclose.MouseLeave
        btnclose.BackColor = Color.Empty
    End Sub

    Private Sub saveFile_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The hints appear only while the pointer is over their button.
        txtBrowse.Hide()
        txtSave.Hide()
    End Sub

    Private Sub saveFile_MouseDown(sender As Object, e As MouseEventArgs) Handles Me.MouseDown
        ' Only the left button starts a drag.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Me.IsFormBeingDragged = True
            Me.MouseDownX = e.X
            Me.MouseDownY = e.Y
        End If
    End Sub

    Private Sub saveFile_MouseUp(sender As Object, e As MouseEventArgs) Handles Me.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Me.IsFormBeingDragged = False
        End If
    End Sub

    Private Sub saveFile_MouseMove(sender As Object, e As MouseEventArgs) Handles Me.MouseMove
        If Me.IsFormBeingDragged Then
            Dim temp As Point
            temp = Me.Location
            ' e.X is relative to the form, so moving by the offset from the press point puts the
            ' grab point back under the pointer. For example, with a press at X 10 and Location.X
            ' 100, a move to X 14 sets Location.X to 104.
            temp.X += e.X - Me.MouseDownX
            temp.Y += e.Y - Me.MouseDownY
            Me.Location = temp
        End If
    End Sub
End Class
