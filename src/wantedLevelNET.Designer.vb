<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class wantedLevelNET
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
        Me.wantedAmount = New System.Windows.Forms.TextBox()
        Me.insertLevel = New System.Windows.Forms.Button()
        CType(Me.btnclose, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnclose
        '
        Me.btnclose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnclose.Image = My.Resources.Resources.appbar_close
        Me.btnclose.Location = New System.Drawing.Point(236, 12)
        Me.btnclose.Name = "btnclose"
        Me.btnclose.Size = New System.Drawing.Size(36, 35)
        Me.btnclose.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.btnclose.TabIndex = 12
        Me.btnclose.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(94, 41)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(103, 20)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "Star Amount:"
        '
        'wantedAmount
        '
        Me.wantedAmount.Location = New System.Drawing.Point(62, 64)
        Me.wantedAmount.Name = "wantedAmount"
        Me.wantedAmount.Size = New System.Drawing.Size(161, 20)
        Me.wantedAmount.TabIndex = 14
        '
        'insertLevel
        '
        Me.insertLevel.Location = New System.Drawing.Point(109, 90)
        Me.insertLevel.Name = "insertLevel"
        Me.insertLevel.Size = New System.Drawing.Size(77, 23)
        Me.insertLevel.TabIndex = 15
        Me.insertLevel.Text = "Insert"
        Me.insertLevel.UseVisualStyleBackColor = True
        '
        'wantedLevelNET
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Tomato
        Me.ClientSize = New System.Drawing.Size(285, 123)
        Me.Controls.Add(Me.insertLevel)
        Me.Controls.Add(Me.wantedAmount)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnclose)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "wantedLevelNET"
        Me.Text = "Wanted Level"
        CType(Me.btnclose, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents btnclose As PictureBox
    Friend WithEvents Label1 As Label
    Friend WithEvents wantedAmount As TextBox
    Friend WithEvents insertLevel As Button
End Class
