''' <summary>
''' Gives a borderless main window its own dragging, minimise and close behaviour, plus hover
''' feedback and launchers for other windows. The three fields carry drag state between the form's
''' MouseDown, MouseMove and MouseUp handlers, so a drag lasts only from a left press to a left
''' release. Most buttons come in pairs of MouseEnter/MouseLeave handlers: one tints the control and
''' shows its caption label, the other undoes it. The caption labels start hidden in Load, so they
''' only ever appear while their button is hovered.
''' </summary>
Public Class main
    ''' <summary>
    ''' Set only by a left press on the form and cleared by a left release; MouseMove moves the
    ''' window only while this is True.
    ''' </summary>
    Dim IsFormBeingDragged As Boolean = False
    ''' <summary>
    ''' MouseDownX and MouseDownY hold the press point in client coordinates and stay fixed for the
    ''' whole drag.
    ''' </summary>
    Dim MouseDownX As Integer
    Dim MouseDownY As Integer
    Private Sub main_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtClose.Hide()
        txtMin.Hide()
        txtSave.Hide()
        txtHelp.Hide()

    End Sub
    ''' <summary>
    ''' Child controls get their own mouse events, so a drag can start only from bare areas of the
    ''' form.
    ''' </summary>
    Private Sub main_MouseDown(sender As Object, e As MouseEventArgs) Handles MyBase.MouseDown
        If e.Button = MouseButtons.Left Then
            IsFormBeingDragged = True
            MouseDownX = e.X
            MouseDownY = e.Y
        End If
    End Sub

    Private Sub main_MouseUp(sender As Object, e As MouseEventArgs) Handles MyBase.MouseUp
        If e.Button = MouseButtons.Left Then
            IsFormBeingDragged = False
        End If
    End Sub

    ''' <summary>
    ''' The window shifts by however far the pointer has moved from its press point, keeping the
    ''' pointer at the same client offset. For example, with a press at (10,5) and the form at
    ''' (100,100), moving to client (14,5) puts the form at (104,100), where the pointer is again at
    ''' (10,5).
    ''' </summary>
    Private Sub main_MouseMove(sender As Object, e As MouseEventArgs) Handles MyBase.MouseMove
        If IsFormBeingDragged Then
            Dim temp As Point = New Point()
            temp.X = Me.Location.X + (e.X - MouseDownX)
            temp.Y = Me.Location.Y + (e.Y - MouseDownY)
            Me.Location = temp
        End If
    End Sub

    Private Sub startLUA_Click(sender As Object, e As EventArgs)


        Dim form As New startLUAwin()
        form.Show()

    End Sub

    ''' <summary>
    ''' The default instance of LoadForm is closed first, then this form.
    ''' </summary>
    Private Sub btnclose_Click(sender As Object, e As EventArgs) Handles btnclose.Click
        LoadForm.Close()
        Me.Close()
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Dim form As New saveFile()
        form.Show()


    End Sub

    ''' <summary>
    ''' Leave handlers reset BackColor to Color.Empty, so the button takes its parent's background
    ''' again.
    ''' </summary>
    Private Sub btnclose_MouseEnter(sender As Object, e As EventArgs) Handles btnclose.MouseEnter
        btnclose.BackColor = Color.RosyBrown
        txtClose.Show()
    End Sub

    Private Sub btnMin_MouseEnter(sender As Object, e As EventArgs) Handles btnMin.MouseEnter
        btnMin.BackColor = Color.RosyBrown
        txtMin.Show()
    End Sub

    Private Sub btnSave_MouseEnter(sender As Object, e As EventArgs) Handles btnSave.MouseEnter
        btnSave.BackColor = Color.RosyBrown
        txtSave.Show()
    End Sub

    Private Sub btnclose_MouseLeave(sender As Object, e As EventArgs) Handles btnclose.MouseLeave
        btnclose.BackColor = Color.Empty
        txtClose.Hide()
    End Sub

    Private Sub btnMin_MouseLeave(sender As Object, e As EventArgs) Handles btnMin.MouseLeave
        btnMin.BackColor = Color.Empty
        txtMin.Hide()
    End Sub

    Private Sub btnSave_MouseLeave(sender As Object, e As EventArgs) Handles btnSave.MouseLeave
        btnSave.BackColor = Color.Empty
        txtSave.Hide()
    End Sub

    Private Sub btnMin_Click(sender As Object, e As EventArgs) Handles btnMin.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    ''' <summary>
    ''' The leave handler only restores the colour, so txtPanel1 stays visible once shown.
    ''' </summary>
    Private Sub txtLUAMenu_MouseEnter(sender As Object, e As EventArgs) Handles txtLUAMenu.MouseEnter
        txtPanel1.Show()
        txtPanel1.BackColor = Color.RosyBrown
    End Sub

    Private Sub txtLUAMenu_MouseLeave(sender As Object, e As EventArgs) Handles txtLUAMenu.MouseLeave
        txtPanel1.BackColor = Color.DimGray
    End Sub

    Private Sub txtLUAMenu_Click(sender As Object, e As EventArgs) Handles txtLUAMenu.Click
        Dim form As New startLUAwin()
        form.Show()
    End Sub

    Private Sub btnNetMenu_Click(sender As Object, e As EventArgs) Handles btnNetMenu.Click
        Dim form As New startNETwin()
        form.Show()
        ' The editor is already shown non-modally; this modal box then blocks the handler until it
        ' is dismissed.
        MessageBox.Show(".NET Script editor is in beta. Please report bugs & dont expect much as of now.")
    End Sub

    Private Sub btnNetMenu_MouseEnter(sender As Object, e As EventArgs) Handles btnNetMenu.MouseEnter
        txtPanel2.BackColor = Color.RosyBrown
    End Sub
    Private Sub btnNetMenu_MouseLeave(sender As Object, e As EventArgs) Handles btnNetMenu.MouseLeave

        txtPanel2.BackColor = Color.DimGray
    End Sub

    Private Sub TitleMain_MouseEnter(sender As Object, e As EventArgs) Handles TitleMain.MouseEnter
        TitleMain.ForeColor = Color.Red
    End Sub

    Private Sub TitleMain_MouseLeave(sender As Object, e As EventArgs) Handles TitleMain.MouseLeave
        TitleMain.ForeColor = Color.Black
    End Sub

    Private Sub btnHelp_MouseEnter(sender As Object, e As EventArgs) Handles btnHelp.MouseEnter
        btnHelp.BackColor = Color.RosyBrown
        txtHelp.Show()
    End Sub

    Private Sub btnHelp_MouseLeave(sender As Object, e As EventArgs) Handles btnHelp.MouseLeave
        btnHelp.BackColor = Color.Empty
        txtHelp.Hide()
    End Sub

    Private Sub CodeBox_TextChanged(sender As Object, e As EventArgs) Handles CodeBox.TextChanged

    End Sub

    Private Sub btnHelp_Click(sender As Object, e As EventArgs) Handles btnHelp.Click
        ' Hiding rather than closing keeps this form and its state alive while the default Help
        ' instance is shown.
        Me.Hide()
        Help.Show()
    End Sub

    Private Sub downloadLUA_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub TitleMain_Click(sender As Object, e As EventArgs) Handles TitleMain.Click
        ' Opening an address this way relies on shell execution to reach the default browser.
        Process.Start("https://www.gta5-mods.com/tools/grand-theft-auto-v-mod-creator")
    End Sub

    Private Sub donateButton_Click(sender As Object, e As EventArgs) Handles donateButton.Click
        Process.Start("https://donate.example/")
    End Sub

    Private Sub donateButton_MouseEnter(sender As Object, e As EventArgs) Handles donateButton.MouseEnter
        donateButton.BackColor = Color.RosyBrown
    End Sub

    Private Sub donateButton_MouseLeave(sender As Object, e As EventArgs) Handles donateButton.MouseLeave
        ' Restores Transparent rather than Empty, unlike the other buttons.
        donateButton.BackColor = Color.Transparent
    End Sub
End Class
