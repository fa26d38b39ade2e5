Public Class WizardTests
    <Fact>
    Public Sub NextAndBackWalkThePages()
        Dim f = LauncherTests.Forms()
        f.ManageInstall2.Show()
        f.ManageInstall2.Next_Button.PerformClick()
        Assert.False(f.ManageInstall2.Visible)
        Assert.True(f.ManageInstall3.Visible)
        f.ManageInstall3.Next_Button.PerformClick()
        Assert.False(f.ManageInstall3.Visible)
        Assert.True(f.ManageInstall4.Visible)
        Assert.Equal("GalreVel", f.ManageInstall4.Files_Installation.Text)
        f.ManageInstall4.Back_button.PerformClick()
        Assert.False(f.ManageInstall4.Visible)
        Assert.True(f.ManageInstall3.Visible)
        f.ManageInstall3.Back_button.PerformClick()
        Assert.False(f.ManageInstall3.Visible)
        Assert.True(f.ManageInstall2.Visible)
    End Sub

    <Fact>
    Public Sub InstallCopiesTheProgramFilesIntoTheTypedFolder()
        Dim f = LauncherTests.Forms()
        Dim folder = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        Try
            f.ManageInstall4.Show()
            f.ManageInstall4.Files_Installation.Text = folder
            f.ManageInstall4.Install_Button.PerformClick()
            Assert.False(f.ManageInstall4.Visible)
            Assert.True(f.ManageInstall5.Visible)
            Assert.True(IO.File.Exists(IO.Path.Combine(folder, "GalreVel.exe")))
            Assert.Equal(folder, f.ManageInstall5.Label2.Text)
        Finally
            IO.Directory.Delete(folder, True)
        End Try
    End Sub
End Class
