Public Class ManageInstall2

    Private Sub ManageInstall2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Initialize form with vars
        ShowIcon = True
        Icon = My.Resources.appicon
        BackgroundImage = My.Resources.appimage
        ' Label1 and Label3 have fixed sizes, so longer resource texts get clipped.
        Label1.Text = My.Resources.Text1
        Label2.Text = My.Resources.Text2
        Label3.Text = My.Resources.Text3
        Label4.Text = My.Resources.Text4
        version_program.Text = My.Resources.Version
        apppanel1.BackgroundImage = My.Resources.panelimage1
        apppanelcenter.BackgroundImage = My.Resources.panelcenter2
        Next_Button.Text = My.Resources.Button1
        Cancel_Button.Text = My.Resources.Button3
    End Sub

    Private Sub Next_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Next_Button.Click
        'Show form and hide the other
        ManageInstall3.Show()
        ' Hide, not Close, so this instance is not disposed and can be shown again.
        Me.Hide()

    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        If MessageBox.Show(My.Resources.ExitSetup, My.Resources.ExitInstaller, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            ' Ends this thread's message loop, closing every wizard form, hidden ones included.
            Application.ExitThread()
        End If

    End Sub
End Class
