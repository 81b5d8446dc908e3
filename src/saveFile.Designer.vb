<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class saveFile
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(saveFile))
        Me.saveLocation = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.saveFileDialog = New System.Windows.Forms.SaveFileDialog()
        Me.btnBrowse = New System.Windows.Forms.PictureBox()
        Me.btnclose = New System.Windows.Forms.PictureBox()
        Me.btnSave = New System.Windows.Forms.PictureBox()
        Me.txtBrowse = New System.Windows.Forms.Label()
        Me.txtSave = New System.Windows.Forms.Label()
        CType(Me.btnBrowse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnclose, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnSave, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'saveLocation
        '
        Me.saveLocation.Location = New System.Drawing.Point(15, 46)
        Me.saveLocation.Name = "saveLocation"
        Me.saveLocation.Size = New System.Drawing.Size(338, 20)
        Me.saveLocation.TabIndex = 0
        Me.saveLocation.Text = "Enter Path To Save"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(91, 17)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "LOCATION:"
        '
        'saveFileDialog
        '
        Me.saveFileDialog.Filter = "LUA Scripts|*.lua|C# Source Script|*.cs"
        '
        'btnBrowse
        '
        Me.btnBrowse.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBrowse.Image = My.Resources.Resources.appbar_folder_open
        Me.btnBrowse.Location = New System.Drawing.Point(267, 72)
        Me.btnBrowse.Name = "btnBrowse"
        Me.btnBrowse.Size = New System.Drawing.Size(40, 40)
        Me.btnBrowse.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.btnBrowse.TabIndex = 12
        Me.btnBrowse.TabStop = False
        '
        'btnclose
        '
        Me.btnclose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnclose.Image = My.Resources.Resources.appbar_close
        Me.btnclose.Location = New System.Drawing.Point(340, 0)
        Me.btnclose.Name = "btnclose"
        Me.btnclose.Size = New System.Drawing.Size(25, 25)
        Me.btnclose.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.btnclose.TabIndex = 11
        Me.btnclose.TabStop = False
        '
        'btnSave
        '
        Me.btnSave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSave.Image = My.Resources.Resources.appbar_save
        Me.btnSave.Location = New System.Drawing.Point(313, 72)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(40, 40)
        Me.btnSave.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.btnSave.TabIndex = 13
        Me.btnSave.TabStop = False
        '
        'txtBrowse
        '
        Me.txtBrowse.AutoSize = True
        Me.txtBrowse.Font = New System.Drawing.Font("Consolas", 9.75!)
        Me.txtBrowse.Location = New System.Drawing.Point(264, 116)
        Me.txtBrowse.Name = "txtBrowse"
        Me.txtBrowse.Size = New System.Drawing.Size(49, 15)
        Me.txtBrowse.TabIndex = 14
        Me.txtBrowse.Text = "BROWSE"
        '
        'txtSave
        '
        Me.txtSave.AutoSize = True
        Me.txtSave.Font = New System.Drawing.Font("Consolas", 9.75!)
        Me.txtSave.Location = New System.Drawing.Point(317, 116)
        Me.txtSave.Name = "txtSave"
        Me.txtSave.Size = New System.Drawing.Size(35, 15)
        Me.txtSave.TabIndex = 15
        Me.txtSave.Text = "SAVE"
        '
        'saveFile
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Tomato
        Me.ClientSize = New System.Drawing.Size(364, 136)
        Me.Controls.Add(Me.txtSave)
        Me.Controls.Add(Me.txtBrowse)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnBrowse)
        Me.Controls.Add(Me.btnclose)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.saveLocation)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "saveFile"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Save Script"
        CType(Me.btnBrowse, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnclose, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnSave, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents saveLocation As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents saveFileDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents btnclose As System.Windows.Forms.PictureBox
    Friend WithEvents btnBrowse As System.Windows.Forms.PictureBox
    Friend WithEvents btnSave As System.Windows.Forms.PictureBox
    Friend WithEvents txtBrowse As System.Windows.Forms.Label
    Friend WithEvents txtSave As System.Windows.Forms.Label
End Class
