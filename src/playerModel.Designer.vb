<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class playerModel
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(playerModel))
        Me.zombieModel = New System.Windows.Forms.Button()
        Me.nikoModel = New System.Windows.Forms.Button()
        Me.hookerModel = New System.Windows.Forms.Button()
        Me.janitorModel = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'zombieModel
        '
        Me.zombieModel.Location = New System.Drawing.Point(14, 28)
        Me.zombieModel.Name = "zombieModel"
        Me.zombieModel.Size = New System.Drawing.Size(156, 23)
        Me.zombieModel.TabIndex = 0
        Me.zombieModel.Text = "Zombie"
        Me.zombieModel.UseVisualStyleBackColor = True
        '
        'nikoModel
        '
        Me.nikoModel.Location = New System.Drawing.Point(12, 57)
        Me.nikoModel.Name = "nikoModel"
        Me.nikoModel.Size = New System.Drawing.Size(158, 23)
        Me.nikoModel.TabIndex = 1
        Me.nikoModel.Text = "Niko"
        Me.nikoModel.UseVisualStyleBackColor = True
        '
        'hookerModel
        '
        Me.hookerModel.Location = New System.Drawing.Point(12, 86)
        Me.hookerModel.Name = "hookerModel"
        Me.hookerModel.Size = New System.Drawing.Size(158, 23)
        Me.hookerModel.TabIndex = 2
        Me.hookerModel.Text = "Hooker"
        Me.hookerModel.UseVisualStyleBackColor = True
        '
        'janitorModel
        '
        Me.janitorModel.Location = New System.Drawing.Point(12, 115)
        Me.janitorModel.Name = "janitorModel"
        Me.janitorModel.Size = New System.Drawing.Size(158, 23)
        Me.janitorModel.TabIndex = 3
        Me.janitorModel.Text = "Janitor"
        Me.janitorModel.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(-2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(112, 25)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "WIP Script"
        '
        'PictureBox1
        '
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Image = Global.GTA5_Mod_Creator.My.Resources.Resources.appbar_close
        Me.PictureBox1.Location = New System.Drawing.Point(226, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 5
        Me.PictureBox1.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.RosyBrown
        Me.Panel1.Location = New System.Drawing.Point(3, 28)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(5, 23)
        Me.Panel1.TabIndex = 11
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.RosyBrown
        Me.Panel2.Location = New System.Drawing.Point(3, 57)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(5, 23)
        Me.Panel2.TabIndex = 11
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.RosyBrown
        Me.Panel3.Location = New System.Drawing.Point(3, 86)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(5, 23)
        Me.Panel3.TabIndex = 12
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.RosyBrown
        Me.Panel4.Location = New System.Drawing.Point(3, 115)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(5, 23)
        Me.Panel4.TabIndex = 13
        '
        'playerModel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Tomato
        Me.ClientSize = New System.Drawing.Size(250, 145)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.janitorModel)
        Me.Controls.Add(Me.hookerModel)
        Me.Controls.Add(Me.nikoModel)
        Me.Controls.Add(Me.zombieModel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "playerModel"
        Me.Text = "Change Player Model"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents zombieModel As Button
    Friend WithEvents nikoModel As Button
    Friend WithEvents hookerModel As Button
    Friend WithEvents janitorModel As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Panel4 As Panel
End Class
