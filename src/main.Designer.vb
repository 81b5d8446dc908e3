<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class main
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(main))
        Me.CodeBox = New System.Windows.Forms.RichTextBox()
        Me.TitleMain = New System.Windows.Forms.Label()
        Me.txtSave = New System.Windows.Forms.Label()
        Me.txtMin = New System.Windows.Forms.Label()
        Me.txtClose = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtPanel1 = New System.Windows.Forms.Panel()
        Me.txtPanel2 = New System.Windows.Forms.Panel()
        Me.txtLUAMenu = New System.Windows.Forms.Label()
        Me.btnNetMenu = New System.Windows.Forms.Label()
        Me.txtHelp = New System.Windows.Forms.Label()
        Me.donateButton = New System.Windows.Forms.PictureBox()
        Me.btnHelp = New System.Windows.Forms.PictureBox()
        Me.btnSave = New System.Windows.Forms.PictureBox()
        Me.btnclose = New System.Windows.Forms.PictureBox()
        Me.btnMin = New System.Windows.Forms.PictureBox()
        CType(Me.donateButton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnSave, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnclose, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnMin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CodeBox
        '
        Me.CodeBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CodeBox.Font = New System.Drawing.Font("Consolas", 10.5!)
        Me.CodeBox.Location = New System.Drawing.Point(14, 72)
        Me.CodeBox.Name = "CodeBox"
        Me.CodeBox.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedVertical
        Me.CodeBox.Size = New System.Drawing.Size(883, 490)
        Me.CodeBox.TabIndex = 0
        Me.CodeBox.Text = "Use The LUA Or .Net Script Menu To Start Scripting!" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TitleMain
        '
        Me.TitleMain.AutoSize = True
        Me.TitleMain.BackColor = System.Drawing.Color.Transparent
        Me.TitleMain.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TitleMain.Font = New System.Drawing.Font("Corbel", 20.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleMain.ForeColor = System.Drawing.Color.Black
        Me.TitleMain.Location = New System.Drawing.Point(8, 8)
        Me.TitleMain.Name = "TitleMain"
        Me.TitleMain.Size = New System.Drawing.Size(267, 33)
        Me.TitleMain.TabIndex = 1
        Me.TitleMain.Text = "GTA V MOD CREATOR"
        '
        'txtSave
        '
        Me.txtSave.AutoSize = True
        Me.txtSave.Location = New System.Drawing.Point(736, 43)
        Me.txtSave.Name = "txtSave"
        Me.txtSave.Size = New System.Drawing.Size(35, 15)
        Me.txtSave.TabIndex = 12
        Me.txtSave.Text = "SAVE"
        '
        'txtMin
        '
        Me.txtMin.AutoSize = True
        Me.txtMin.Location = New System.Drawing.Point(818, 43)
        Me.txtMin.Name = "txtMin"
        Me.txtMin.Size = New System.Drawing.Size(63, 15)
        Me.txtMin.TabIndex = 14
        Me.txtMin.Text = "MINIMIZE"
        '
        'txtClose
        '
        Me.txtClose.AutoSize = True
        Me.txtClose.Location = New System.Drawing.Point(868, 43)
        Me.txtClose.Name = "txtClose"
        Me.txtClose.Size = New System.Drawing.Size(42, 15)
        Me.txtClose.TabIndex = 15
        Me.txtClose.Text = "CLOSE"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(608, 547)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(266, 15)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "Coded by TorviTec | Layout By talteNia"
        '
        'txtPanel1
        '
        Me.txtPanel1.BackColor = System.Drawing.Color.Black
        Me.txtPanel1.Location = New System.Drawing.Point(340, 35)
        Me.txtPanel1.Name = "txtPanel1"
        Me.txtPanel1.Size = New System.Drawing.Size(154, 5)
        Me.txtPanel1.TabIndex = 18
        '
        'txtPanel2
        '
        Me.txtPanel2.BackColor = System.Drawing.Color.Black
        Me.txtPanel2.Location = New System.Drawing.Point(513, 35)
        Me.txtPanel2.Name = "txtPanel2"
        Me.txtPanel2.Size = New System.Drawing.Size(154, 5)
        Me.txtPanel2.TabIndex = 19
        '
        'txtLUAMenu
        '
        Me.txtLUAMenu.AutoSize = True
        Me.txtLUAMenu.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtLUAMenu.Font = New System.Drawing.Font("Consolas", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLUAMenu.Location = New System.Drawing.Point(355, 14)
        Me.txtLUAMenu.Name = "txtLUAMenu"
        Me.txtLUAMenu.Size = New System.Drawing.Size(128, 18)
        Me.txtLUAMenu.TabIndex = 20
        Me.txtLUAMenu.Text = "LUA Script Menu"
        '
        'btnNetMenu
        '
        Me.btnNetMenu.AutoSize = True
        Me.btnNetMenu.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnNetMenu.Font = New System.Drawing.Font("Consolas", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNetMenu.Location = New System.Drawing.Point(521, 14)
        Me.btnNetMenu.Name = "btnNetMenu"
        Me.btnNetMenu.Size = New System.Drawing.Size(136, 18)
        Me.btnNetMenu.TabIndex = 21
        Me.btnNetMenu.Text = ".NET Script Menu"
        '
        'txtHelp
        '
        Me.txtHelp.AutoSize = True
        Me.txtHelp.Location = New System.Drawing.Point(777, 43)
        Me.txtHelp.Name = "txtHelp"
        Me.txtHelp.Size = New System.Drawing.Size(35, 15)
        Me.txtHelp.TabIndex = 23
        Me.txtHelp.Text = "HELP"
        '
        'donateButton
        '
        Me.donateButton.BackColor = System.Drawing.Color.Transparent
        Me.donateButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.donateButton.Image = My.Resources.Resources.donate_00
        Me.donateButton.Location = New System.Drawing.Point(671, 1)
        Me.donateButton.Name = "donateButton"
        Me.donateButton.Size = New System.Drawing.Size(56, 40)
        Me.donateButton.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.donateButton.TabIndex = 24
        Me.donateButton.TabStop = False
        '
        'btnHelp
        '
        Me.btnHelp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnHelp.Image = My.Resources.Resources.appbar_book_perspective_help
        Me.btnHelp.Location = New System.Drawing.Point(772, 0)
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.Size = New System.Drawing.Size(40, 40)
        Me.btnHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.btnHelp.TabIndex = 22
        Me.btnHelp.TabStop = False
        '
        'btnSave
        '
        Me.btnSave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSave.Image = My.Resources.Resources.appbar_save
        Me.btnSave.Location = New System.Drawing.Point(733, 0)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(40, 40)
        Me.btnSave.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.btnSave.TabIndex = 11
        Me.btnSave.TabStop = False
        '
        'btnclose
        '
        Me.btnclose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnclose.Image = My.Resources.Resources.appbar_close
        Me.btnclose.Location = New System.Drawing.Point(870, 0)
        Me.btnclose.Name = "btnclose"
        Me.btnclose.Size = New System.Drawing.Size(40, 40)
        Me.btnclose.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.btnclose.TabIndex = 10
        Me.btnclose.TabStop = False
        '
        'btnMin
        '
        Me.btnMin.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnMin.Image = My.Resources.Resources.appbar_window_minimize
        Me.btnMin.Location = New System.Drawing.Point(830, 0)
        Me.btnMin.Name = "btnMin"
        Me.btnMin.Size = New System.Drawing.Size(40, 40)
        Me.btnMin.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.btnMin.TabIndex = 9
        Me.btnMin.TabStop = False
        '
        'main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Tomato
        Me.ClientSize = New System.Drawing.Size(909, 574)
        Me.Controls.Add(Me.donateButton)
        Me.Controls.Add(Me.txtHelp)
        Me.Controls.Add(Me.btnHelp)
        Me.Controls.Add(Me.btnNetMenu)
        Me.Controls.Add(Me.txtLUAMenu)
        Me.Controls.Add(Me.txtPanel2)
        Me.Controls.Add(Me.txtPanel1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtClose)
        Me.Controls.Add(Me.txtMin)
        Me.Controls.Add(Me.txtSave)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnclose)
        Me.Controls.Add(Me.btnMin)
        Me.Controls.Add(Me.TitleMain)
        Me.Controls.Add(Me.CodeBox)
        Me.Font = New System.Drawing.Font("Consolas", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Editor"
        CType(Me.donateButton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnHelp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnSave, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnclose, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnMin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TitleMain As Label
    Public WithEvents CodeBox As RichTextBox
    Friend WithEvents btnMin As PictureBox
    Friend WithEvents btnclose As PictureBox
    Friend WithEvents btnSave As PictureBox
    Friend WithEvents txtSave As Label
    Friend WithEvents txtMin As Label
    Friend WithEvents txtClose As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents txtPanel1 As Panel
    Friend WithEvents txtPanel2 As Panel
    Friend WithEvents txtLUAMenu As Label
    Friend WithEvents btnNetMenu As Label
    Friend WithEvents btnHelp As PictureBox
    Friend WithEvents txtHelp As Label
    Friend WithEvents donateButton As PictureBox
End Class
