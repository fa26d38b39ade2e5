Public Class ManageInstall5
    Private Sub ManageInstall5_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.ShowIcon = True
        Me.Icon = My.Resources.appicon
        Me.BackgroundImage = My.Resources.appimage
        version_program.Text = My.Resources.Version
        apppanel1.BackgroundImage = My.Resources.panelimage1
        apppanelcenter.BackgroundImage = My.Resources.panelcenter2
        Label1.Text = My.Resources.Text11
        Finish_Button.Text = My.Resources.Button5
        ' Copies the files beside GalreVel.exe, not its subfolders, over any older copies.
        Dim folder = IO.Path.GetFullPath(ManageInstall4.Files_Installation.Text)
        IO.Directory.CreateDirectory(folder)
        For Each file In IO.Directory.GetFiles(IO.Path.GetDirectoryName(Reflection.Assembly.GetExecutingAssembly().Location))
            IO.File.Copy(file, IO.Path.Combine(folder, IO.Path.GetFileName(file)), True)
        Next
        Label2.Text = folder
    End Sub

    Private Sub Finish_Button_Click(sender As System.Object, e As System.EventArgs) Handles Finish_Button.Click
        Application.ExitThread()
    End Sub
End Class
