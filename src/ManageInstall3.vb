Public Class ManageInstall3
    Private Sub ManageInstall3_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.ShowIcon = True
        Me.Icon = My.Resources.appicon
        Me.BackgroundImage = My.Resources.appimage
        version_program.Text = My.Resources.Version
        apppanel1.BackgroundImage = My.Resources.panelimage1
        apppanelcenter.BackgroundImage = My.Resources.panelcenter2
        Label1.Text = My.Resources.Text5
        Label2.Text = My.Resources.Text6
        Label3.Text = My.Resources.Text7
        Next_Button.Text = My.Resources.Button1
        Back_button.Text = My.Resources.Button2
        Cancel_Button.Text = My.Resources.Button3
    End Sub

    Private Sub Back_button_Click(sender As System.Object, e As System.EventArgs) Handles Back_button.Click
        ManageInstall2.Show()
        Me.Hide()
    End Sub

    Private Sub Next_Button_Click(sender As System.Object, e As System.EventArgs) Handles Next_Button.Click
        ManageInstall4.Show()
        Me.Hide()
    End Sub

    Private Sub Cancel_Button_Click(sender As System.Object, e As System.EventArgs) Handles Cancel_Button.Click
        If MessageBox.Show(My.Resources.ExitSetup, My.Resources.ExitInstaller, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            Application.ExitThread()
        End If
    End Sub
End Class
