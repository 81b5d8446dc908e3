<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class startNETwin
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
        Me.endScript = New System.Windows.Forms.Button()
        Me.resetCode = New System.Windows.Forms.Button()
        Me.insVehVar = New System.Windows.Forms.Button()
        Me.insPlayerVar = New System.Windows.Forms.Button()
        Me.startScript = New System.Windows.Forms.Button()
        Me.explodeVeh = New System.Windows.Forms.Button()
        Me.playerInvincable = New System.Windows.Forms.Button()
        Me.changeModel = New System.Windows.Forms.Button()
        Me.setWantedLvl = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btnClose = New System.Windows.Forms.PictureBox()
        CType(Me.btnClose, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'endScript
        '
        Me.endScript.Cursor = System.Windows.Forms.Cursors.Hand
        Me.endScript.Location = New System.Drawing.Point(22, 88)
        Me.endScript.Name = "endScript"
        Me.endScript.Size = New System.Drawing.Size(135, 23)
        Me.endScript.TabIndex = 4
        Me.endScript.Text = "End Script"
        Me.endScript.UseVisualStyleBackColor = True
        '
        'resetCode
        '
        Me.resetCode.Cursor = System.Windows.Forms.Cursors.Hand
        Me.resetCode.Location = New System.Drawing.Point(199, 175)
        Me.resetCode.Name = "resetCode"
        Me.resetCode.Size = New System.Drawing.Size(135, 23)
        Me.resetCode.TabIndex = 3
        Me.resetCode.Text = "Reset Code"
        Me.resetCode.UseVisualStyleBackColor = True
        '
        'insVehVar
        '
        Me.insVehVar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.insVehVar.Location = New System.Drawing.Point(22, 117)
        Me.insVehVar.Name = "insVehVar"
        Me.insVehVar.Size = New System.Drawing.Size(135, 23)
        Me.insVehVar.TabIndex = 2
        Me.insVehVar.Text = "Insert Vehicle Variables"
        Me.insVehVar.UseVisualStyleBackColor = True
        '
        'insPlayerVar
        '
        Me.insPlayerVar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.insPlayerVar.Location = New System.Drawing.Point(22, 146)
        Me.insPlayerVar.Name = "insPlayerVar"
        Me.insPlayerVar.Size = New System.Drawing.Size(135, 23)
        Me.insPlayerVar.TabIndex = 1
        Me.insPlayerVar.Text = "Insert Player Variables"
        Me.insPlayerVar.UseVisualStyleBackColor = True
        '
        'startScript
        '
        Me.startScript.Cursor = System.Windows.Forms.Cursors.Hand
        Me.startScript.Location = New System.Drawing.Point(22, 59)
        Me.startScript.Name = "startScript"
        Me.startScript.Size = New System.Drawing.Size(135, 23)
        Me.startScript.TabIndex = 0
        Me.startScript.Text = "Start Script"
        Me.startScript.UseVisualStyleBackColor = True
        '
        'explodeVeh
        '
        Me.explodeVeh.Cursor = System.Windows.Forms.Cursors.Hand
        Me.explodeVeh.Location = New System.Drawing.Point(199, 146)
        Me.explodeVeh.Name = "explodeVeh"
        Me.explodeVeh.Size = New System.Drawing.Size(135, 23)
        Me.explodeVeh.TabIndex = 8
        Me.explodeVeh.Text = "Explode Vehicle"
        Me.explodeVeh.UseVisualStyleBackColor = True
        '
        'playerInvincable
        '
        Me.playerInvincable.Cursor = System.Windows.Forms.Cursors.Hand
        Me.playerInvincable.Location = New System.Drawing.Point(199, 117)
        Me.playerInvincable.Name = "playerInvincable"
        Me.playerInvincable.Size = New System.Drawing.Size(135, 23)
        Me.playerInvincable.TabIndex = 7
        Me.playerInvincable.Text = "Player Invincible"
        Me.playerInvincable.UseVisualStyleBackColor = True
        '
        'changeModel
        '
        Me.changeModel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.changeModel.Location = New System.Drawing.Point(199, 88)
        Me.changeModel.Name = "changeModel"
        Me.changeModel.Size = New System.Drawing.Size(135, 23)
        Me.changeModel.TabIndex = 6
        Me.changeModel.Text = "Change Player Model"
        Me.changeModel.UseVisualStyleBackColor = True
        '
        'setWantedLvl
        '
        Me.setWantedLvl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.setWantedLvl.Location = New System.Drawing.Point(199, 59)
        Me.setWantedLvl.Name = "setWantedLvl"
        Me.setWantedLvl.Size = New System.Drawing.Size(135, 23)
        Me.setWantedLvl.TabIndex = 5
        Me.setWantedLvl.Text = "Set Wanted Level"
        Me.setWantedLvl.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.RosyBrown
        Me.Panel1.Location = New System.Drawing.Point(11, 59)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(5, 23)
        Me.Panel1.TabIndex = 10
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.RosyBrown
        Me.Panel2.Location = New System.Drawing.Point(11, 88)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(5, 23)
        Me.Panel2.TabIndex = 11
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.RosyBrown
        Me.Panel3.Location = New System.Drawing.Point(11, 117)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(5, 23)
        Me.Panel3.TabIndex = 12
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.RosyBrown
        Me.Panel4.Location = New System.Drawing.Point(11, 146)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(5, 23)
        Me.Panel4.TabIndex = 13
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.RosyBrown
        Me.Panel5.Location = New System.Drawing.Point(188, 59)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(5, 23)
        Me.Panel5.TabIndex = 14
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.RosyBrown
        Me.Panel6.Location = New System.Drawing.Point(188, 88)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(5, 23)
        Me.Panel6.TabIndex = 14
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.RosyBrown
        Me.Panel7.Location = New System.Drawing.Point(188, 117)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(5, 23)
        Me.Panel7.TabIndex = 14
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.RosyBrown
        Me.Panel8.Location = New System.Drawing.Point(188, 146)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(5, 23)
        Me.Panel8.TabIndex = 14
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.RosyBrown
        Me.Panel9.Location = New System.Drawing.Point(188, 175)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(5, 23)
        Me.Panel9.TabIndex = 14
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(19, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(97, 17)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "Main Scripts"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(196, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 17)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "Other Scripts"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(8, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(117, 13)
        Me.Label3.TabIndex = 17
        Me.Label3.Text = ".NET Script Commands"
        '
        'btnClose
        '
        Me.btnClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnClose.Image = Global.GTA5_Mod_Creator.My.Resources.Resources.appbar_close
        Me.btnClose.Location = New System.Drawing.Point(339, 0)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(25, 25)
        Me.btnClose.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.btnClose.TabIndex = 1
        Me.btnClose.TabStop = False
        '
        'startNETwin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Tomato
        Me.ClientSize = New System.Drawing.Size(364, 210)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel9)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.explodeVeh)
        Me.Controls.Add(Me.playerInvincable)
        Me.Controls.Add(Me.changeModel)
        Me.Controls.Add(Me.setWantedLvl)
        Me.Controls.Add(Me.insPlayerVar)
        Me.Controls.Add(Me.insVehVar)
        Me.Controls.Add(Me.endScript)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.resetCode)
        Me.Controls.Add(Me.startScript)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "startNETwin"
        Me.Text = "Start .NET"
        CType(Me.btnClose, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents insVehVar As Button
    Friend WithEvents insPlayerVar As Button
    Friend WithEvents startScript As Button
    Friend WithEvents endScript As Button
    Friend WithEvents resetCode As Button
    Friend WithEvents btnClose As PictureBox
    Friend WithEvents explodeVeh As Button
    Friend WithEvents playerInvincable As Button
    Friend WithEvents changeModel As Button
    Friend WithEvents setWantedLvl As Button
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Panel4 As Panel
    Friend WithEvents Panel5 As Panel
    Friend WithEvents Panel6 As Panel
    Friend WithEvents Panel7 As Panel
    Friend WithEvents Panel8 As Panel
    Friend WithEvents Panel9 As Panel
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Panel2 As Panel
End Class
