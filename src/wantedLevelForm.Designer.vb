<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class wantedLevelForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(wantedLevelForm))
        Me.wantedAmount = New System.Windows.Forms.TextBox()
        Me.insertLevel = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnclose = New System.Windows.Forms.PictureBox()
        CType(Me.btnclose, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'wantedAmount
        '
        Me.wantedAmount.Location = New System.Drawing.Point(12, 40)
        Me.wantedAmount.Name = "wantedAmount"
        Me.wantedAmount.Size = New System.Drawing.Size(161, 20)
        Me.wantedAmount.TabIndex = 0
        '
        'insertLevel
        '
        Me.insertLevel.Location = New System.Drawing.Point(56, 65)
        Me.insertLevel.Name = "insertLevel"
        Me.insertLevel.Size = New System.Drawing.Size(77, 23)
        Me.insertLevel.TabIndex = 1
        Me.insertLevel.Text = "Insert"
        Me.insertLevel.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(41, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(103, 20)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Star Amount:"
        '
        'btnclose
        '
        Me.btnclose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnclose.Image = My.Resources.Resources.appbar_close
        Me.btnclose.Location = New System.Drawing.Point(150, 4)
        Me.btnclose.Name = "btnclose"
        Me.btnclose.Size = New System.Drawing.Size(23, 25)
        Me.btnclose.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.btnclose.TabIndex = 11
        Me.btnclose.TabStop = False
        '
        'wantedLevelForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Tomato
        Me.ClientSize = New System.Drawing.Size(185, 93)
        Me.Controls.Add(Me.btnclose)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.insertLevel)
        Me.Controls.Add(Me.wantedAmount)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "wantedLevelForm"
        Me.Text = "Wanted Level"
        CType(Me.btnclose, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents wantedAmount As TextBox
    Friend WithEvents insertLevel As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents btnclose As PictureBox
End Class
