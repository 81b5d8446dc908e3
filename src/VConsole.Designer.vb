<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VConsole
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
        Me.btnclose = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.consoleBox = New System.Windows.Forms.TextBox()
        CType(Me.btnclose, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnclose
        '
        Me.btnclose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnclose.Image = My.Resources.Resources.appbar_close
        Me.btnclose.Location = New System.Drawing.Point(575, 0)
        Me.btnclose.Name = "btnclose"
        Me.btnclose.Size = New System.Drawing.Size(25, 25)
        Me.btnclose.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.btnclose.TabIndex = 0
        Me.btnclose.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(106, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "LUA Script Test Console"
        '
        'consoleBox
        '
        Me.consoleBox.BackColor = System.Drawing.Color.Black
        Me.consoleBox.Font = New System.Drawing.Font("Consolas", 9.75!)
        Me.consoleBox.ForeColor = System.Drawing.Color.White
        Me.consoleBox.Location = New System.Drawing.Point(11, 32)
        Me.consoleBox.Multiline = True
        Me.consoleBox.Name = "consoleBox"
        Me.consoleBox.ReadOnly = True
        Me.consoleBox.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.consoleBox.Size = New System.Drawing.Size(578, 300)
        Me.consoleBox.TabIndex = 2
        Me.consoleBox.WordWrap = False
        '
        'VConsole
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Tomato
        Me.ClientSize = New System.Drawing.Size(600, 344)
        Me.Controls.Add(Me.consoleBox)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnclose)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "VConsole"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Test Console"
        CType(Me.btnclose, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents btnclose As PictureBox
    Friend WithEvents Label1 As Label
    Friend WithEvents consoleBox As TextBox
End Class
