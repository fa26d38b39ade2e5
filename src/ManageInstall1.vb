''' <summary>
''' Shows the main installer screen, applying images, the icon and the version text from the
''' resources when it loads. From here the user can open ManageInstall2 or confirm an exit, while
''' the Play and Settings buttons start disabled.
''' </summary>
Public Class ManageInstall1
    Private Sub ManageInstall1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.ShowIcon = True
        Me.Icon = My.Resources.appicon
        Me.apppanel1.BackgroundImage = My.Resources.panelimage1
        Me.BackgroundImage = My.Resources.appimage
        Me.panellancher.BackgroundImage = My.Resources.panelcenter1
        ' Nothing in this class enables these buttons again, so their handlers only run if other
        ' code enables them.
        Me.Play_Button.Enabled = False
        Me.Sett_button.Enabled = False
        Me.version_program.Text = My.Resources.Version
    End Sub

    Private Sub Down_Button_Click(sender As System.Object, e As System.EventArgs) Handles Down_Button.Click
        ManageInstall2.Show()
        ' The form is hidden rather than closed, so it keeps its state for a later Show.
        Me.Hide()
    End Sub

    Private Sub Exit_Button_Click(sender As System.Object, e As System.EventArgs) Handles Exit_Button.Click
        ' Only Yes ends the thread; No leaves this screen open.
        If MessageBox.Show(My.Resources.ExitSetup, My.Resources.ExitInstaller, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            System.Windows.Forms.Application.ExitThread()
        End If
    End Sub

    Private Sub Play_Button_Click(sender As System.Object, e As System.EventArgs) Handles Play_Button.Click
        ' This form stays visible behind the play screen.
        ManagePlayScreen.Show()
    End Sub

    ''' <summary>
    ''' End ends the process immediately, bypassing any close handlers.
    ''' </summary>
    Private Sub Sett_button_Click(sender As System.Object, e As System.EventArgs) Handles Sett_button.Click
        End
    End Sub
End Class
