''' <summary>
''' Installation-folder step of a setup wizard: on load it fills every caption, image and the
''' default folder from the project resources. The folder button can replace that default, Back and
''' Install hide this form and show the previous or next wizard form, and Cancel asks before ending
''' the application.
''' </summary>
Public Class ManageInstall4
    Private Sub ManageInstall4_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The resource value is only the starting folder; the text box holds whatever path the
        ' user last chose.
        Files_Installation.Text = My.Resources.FolderInstallation
        Me.ShowIcon = True
        Me.Icon = My.Resources.appicon
        Me.BackgroundImage = My.Resources.appimage
        version_program.Text = My.Resources.Version
        apppanel1.BackgroundImage = My.Resources.panelimage1
        apppanelcenter.BackgroundImage = My.Resources.panelcenter2
        Install_Button.Text = My.Resources.Button4
        Cancel_Button.Text = My.Resources.Button3
        Back_button.Text = My.Resources.Button2
        Label1.Text = My.Resources.Text8
        Label2.Text = My.Resources.Text9
        Label3.Text = My.Resources.Text10
        Folder_Button.Text = My.Resources.ButtonFolder
        Space_Disc.Text = My.Resources.SpaceDisc
    End Sub

    Private Sub Folder_Button_Click(sender As System.Object, e As System.EventArgs) Handles Folder_Button.Click
        ' Cancelling the dialog leaves the current path, default or earlier choice, unchanged.
        If FolderBrowserDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Files_Installation.Text = FolderBrowserDialog1.SelectedPath
        End If
    End Sub

    Private Sub Back_button_Click(sender As System.Object, e As System.EventArgs) Handles Back_button.Click
        ' Hiding instead of closing keeps this form's entered folder for a later return.
        ManageInstall3.Show()
        Me.Hide()
    End Sub

    Private Sub Install_Button_Click(sender As System.Object, e As System.EventArgs) Handles Install_Button.Click
        ManageInstall5.Show()
        Me.Hide()
    End Sub

    Private Sub Cancel_Button_Click(sender As System.Object, e As System.EventArgs) Handles Cancel_Button.Click
        If MessageBox.Show(My.Resources.ExitSetup, My.Resources.ExitInstaller, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            ' Only a Yes answer exits; ExitThread stops this thread's message loop, which also
            ' closes the hidden wizard forms.
            Application.ExitThread()
        End If
    End Sub
End Class
