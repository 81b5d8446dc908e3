Public Class startNETwin

    Private IsFormBeingDragged As Boolean = False
    Private MouseDownX As Integer
    Private MouseDownY As Integer

    Private Sub startNETwin_MouseDown(sender As Object, e As MouseEventArgs) Handles Me.MouseDown
        If e.Button = MouseButtons.Left Then
            IsFormBeingDragged = True
            MouseDownX = e.X
            MouseDownY = e.Y
        End If
    End Sub


    Private Sub startNETwin_MouseUp(sender As Object, e As MouseEventArgs) Handles Me.MouseUp
        If e.Button = MouseButtons.Left Then
            IsFormBeingDragged = False
        End If
    End Sub


    Private Sub startNETwin_MouseMove(sender As Object, e As MouseEventArgs) Handles Me.MouseMove
        If IsFormBeingDragged Then
            Dim temp As Point = New Point()
            temp.X = Me.Location.X + (e.X - MouseDownX)
            temp.Y = Me.Location.Y + (e.Y - MouseDownY)
            Me.Location = temp
        End If
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Close()
    End Sub

    Private Sub btnClose_MouseEnter(sender As Object, e As EventArgs) Handles btnClose.MouseEnter
        btnClose.BackColor = Color.Cyan
    End Sub

    Private Sub btnClose_MouseLeave(sender As Object, e As EventArgs) Handles btnClose.MouseLeave
        btnClose.BackColor = Color.Empty
    End Sub

    Private Sub startNETwin_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Panel1.Hide()
        Panel2.Hide()
        Panel3.Hide()
        Panel4.Hide()
        Panel5.Hide()
        Panel6.Hide()
        Panel7.Hide()
        Panel8.Hide()
        Panel9.Hide()
    End Sub


    Private Sub startScript_MouseEnter(sender As Object, e As EventArgs) Handles startScript.MouseEnter
        Panel1.Show()
    End Sub

    Private Sub startScript_MouseLeave(sender As Object, e As EventArgs) Handles startScript.MouseLeave
        Panel1.Hide()
    End Sub

    Private Sub endScript_MouseEnter(sender As Object, e As EventArgs) Handles endScript.MouseEnter
        Panel2.Show()
    End Sub

    Private Sub endScript_MouseLeave(sender As Object, e As EventArgs) Handles endScript.MouseLeave
        Panel2.Hide()
    End Sub

    Private Sub insVehVar_MouseEnter(sender As Object, e As EventArgs) Handles insVehVar.MouseEnter
        Panel3.Show()
    End Sub

    Private Sub insVehVar_MouseLeave(sender As Object, e As EventArgs) Handles insVehVar.MouseLeave
        Panel3.Hide()
    End Sub

    Private Sub insPlayerVar_MouseEnter(sender As Object, e As EventArgs) Handles insPlayerVar.MouseEnter
        Panel4.Show()
    End Sub

    Private Sub insPlayerVar_MouseLeave(sender As Object, e As EventArgs) Handles insPlayerVar.MouseLeave
        Panel4.Hide()
    End Sub

    Private Sub setWantedLvl_MouseEnter(sender As Object, e As EventArgs) Handles setWantedLvl.MouseEnter
        Panel5.Show()
    End Sub

    Private Sub setWantedLvl_MouseLeave(sender As Object, e As EventArgs) Handles setWantedLvl.MouseLeave
        Panel5.Hide()
    End Sub

    Private Sub changeModel_MouseEnter(sender As Object, e As EventArgs) Handles changeModel.MouseEnter
        Panel6.Show()
    End Sub

    Private Sub changeModel_MouseLeave(sender As Object, e As EventArgs) Handles changeModel.MouseLeave
        Panel6.Hide()
    End Sub

    Private Sub playerInvincable_MouseEnter(sender As Object, e As EventArgs) Handles playerInvincable.MouseEnter
        Panel7.Show()
    End Sub

    Private Sub playerInvincable_MouseLeave(sender As Object, e As EventArgs) Handles playerInvincable.MouseLeave
        Panel7.Hide()
    End Sub

    Private Sub explodeVeh_MouseEnter(sender As Object, e As EventArgs) Handles explodeVeh.MouseEnter
        Panel8.Show()
    End Sub

    Private Sub explodeVeh_MouseLeave(sender As Object, e As EventArgs) Handles explodeVeh.MouseLeave
        Panel8.Hide()
    End Sub

    Private Sub resetCode_MouseEnter(sender As Object, e As EventArgs) Handles resetCode.MouseEnter
        Panel9.Show()
    End Sub

    Private Sub resetCode_MouseLeave(sender As Object, e As EventArgs) Handles resetCode.MouseLeave
        Panel9.Hide()
    End Sub

    ' The C# script that Start Script and Reset Code write.
    Private Const ScriptTemplate As String = "using GTA; // This is a reference that is needed! do not edit this
using GTA.Native; // This is a reference that is needed! do not edit this
using System; // This is a reference that is needed! do not edit this
using System.Windows.Forms; // This is a reference that is needed! do not edit this


namespace ModName
{
    public class ModName : Script // declare Modname as a script
    {
        public bool active = false; // active variable to control mod state
       
        
        public ModName() // main function
        {
            Tick += OnTick;
            KeyDown += OnKeyDown;
        }
        private void OnKeyDown(object sender, KeyEventArgs e)
        {
           if (e.KeyCode == Keys.EDITME) // Change EDITME to a key for activation (Example: Keys.O).
            {
                active = true;
            }
        }
        private void OnTick(object sender, EventArgs e) // This is where most of your script goes
        {
            if (active == true) 
            {
            
            "

    Private Sub startScript_Click(sender As Object, e As EventArgs) Handles startScript.Click
        main.CodeBox.Text = ScriptTemplate
    End Sub

    Private Sub endScript_Click(sender As Object, e As EventArgs) Handles endScript.Click
        main.CodeBox.Text = main.CodeBox.Text + vbCrLf + "            }
        }
    }
}"
    End Sub

    Private Sub insVehVar_Click(sender As Object, e As EventArgs) Handles insVehVar.Click
        main.CodeBox.Text = main.CodeBox.Text + vbCrLf + "            Vehicle veh = Game.Player.Character.CurrentVehicle; // vehicle variable"
    End Sub

    Private Sub insPlayerVar_Click(sender As Object, e As EventArgs) Handles insPlayerVar.Click
        main.CodeBox.Text = main.CodeBox.Text + vbCrLf + "            Ped player = Game.Player.Character; // player variable"
    End Sub

    Private Sub changeModel_Click(sender As Object, e As EventArgs) Handles changeModel.Click
        MessageBox.Show("not available until 2.3 or later")
    End Sub

    Private Sub playerInvincable_Click(sender As Object, e As EventArgs) Handles playerInvincable.Click
        main.CodeBox.Text = main.CodeBox.Text + vbCrLf + "            player.IsInvincible = true; // set invincible"
    End Sub

    Private Sub explodeVeh_Click(sender As Object, e As EventArgs) Handles explodeVeh.Click
        main.CodeBox.Text = main.CodeBox.Text + vbCrLf + "            veh.Explode(); // explode vehicle"
    End Sub

    Private Sub setWantedLvl_Click(sender As Object, e As EventArgs) Handles setWantedLvl.Click
        Dim wantedLvl As New wantedLevelNET
        wantedLvl.Show()
    End Sub

    Private Sub resetCode_Click(sender As Object, e As EventArgs) Handles resetCode.Click
        main.CodeBox.Text = ScriptTemplate
    End Sub
End Class
