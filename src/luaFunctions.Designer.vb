<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class luaFunctions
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
        Me.luaFunctionsBox = New System.Windows.Forms.GroupBox()
        Me.setWantedLvl = New System.Windows.Forms.Button()
        Me.changeModel = New System.Windows.Forms.Button()
        Me.playerInvincable = New System.Windows.Forms.Button()
        Me.explodeVeh = New System.Windows.Forms.Button()
        Me.luaFunctionsBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'luaFunctionsBox
        '
        Me.luaFunctionsBox.Controls.Add(Me.explodeVeh)
        Me.luaFunctionsBox.Controls.Add(Me.playerInvincable)
        Me.luaFunctionsBox.Controls.Add(Me.changeModel)
        Me.luaFunctionsBox.Controls.Add(Me.setWantedLvl)
        Me.luaFunctionsBox.Location = New System.Drawing.Point(12, 10)
        Me.luaFunctionsBox.Name = "luaFunctionsBox"
        Me.luaFunctionsBox.Size = New System.Drawing.Size(189, 186)
        Me.luaFunctionsBox.TabIndex = 0
        Me.luaFunctionsBox.TabStop = False
        Me.luaFunctionsBox.Text = "Functions"
        '
        'setWantedLvl
        '
        Me.setWantedLvl.Location = New System.Drawing.Point(6, 19)
        Me.setWantedLvl.Name = "setWantedLvl"
        Me.setWantedLvl.Size = New System.Drawing.Size(177, 36)
        Me.setWantedLvl.TabIndex = 0
        Me.setWantedLvl.Text = "Set Wanted Level"
        Me.setWantedLvl.UseVisualStyleBackColor = True
        '
        'changeModel
        '
        Me.changeModel.Location = New System.Drawing.Point(6, 61)
        Me.changeModel.Name = "changeModel"
        Me.changeModel.Size = New System.Drawing.Size(177, 36)
        Me.changeModel.TabIndex = 1
        Me.changeModel.Text = "Change Player Model"
        Me.changeModel.UseVisualStyleBackColor = True
        '
        'playerInvincable
        '
        Me.playerInvincable.Location = New System.Drawing.Point(6, 103)
        Me.playerInvincable.Name = "playerInvincable"
        Me.playerInvincable.Size = New System.Drawing.Size(177, 36)
        Me.playerInvincable.TabIndex = 2
        Me.playerInvincable.Text = "Player Invincible"
        Me.playerInvincable.UseVisualStyleBackColor = True
        '
        'explodeVeh
        '
        Me.explodeVeh.Location = New System.Drawing.Point(6, 145)
        Me.explodeVeh.Name = "explodeVeh"
        Me.explodeVeh.Size = New System.Drawing.Size(177, 36)
        Me.explodeVeh.TabIndex = 4
        Me.explodeVeh.Text = "Explode Vehicle"
        Me.explodeVeh.UseVisualStyleBackColor = True
        '
        'luaFunctions
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Coral
        Me.ClientSize = New System.Drawing.Size(213, 208)
        Me.Controls.Add(Me.luaFunctionsBox)
        Me.Name = "luaFunctions"
        Me.ShowIcon = False
        Me.Text = "Lua Functions"
        Me.luaFunctionsBox.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents luaFunctionsBox As GroupBox
    Friend WithEvents explodeVeh As Button
    Friend WithEvents playerInvincable As Button
    Friend WithEvents changeModel As Button
    Friend WithEvents setWantedLvl As Button
End Class
