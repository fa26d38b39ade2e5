<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' The forms are the program's default instances (My.Forms), one set per thread: each test starts
' with none and drives them through their own buttons, as a user would.
Public Class LauncherTests
    Friend Shared Function Forms() As GalreVel.My.MyProject.MyForms
        Dim f = GalreVel.My.MyProject.Forms
        f.InstLange = Nothing
        f.ManageInstall1 = Nothing
        f.ManageInstall2 = Nothing
        f.ManageInstall3 = Nothing
        f.ManageInstall4 = Nothing
        f.ManageInstall5 = Nothing
        Return f
    End Function

    <Fact>
    Public Sub LanguageDialogLoadsWithEnglishSelected()
        Dim f = Forms()
        f.InstLange.Show()
        Assert.Equal("English", f.InstLange.Lange.SelectedItem)
    End Sub

    <Fact>
    Public Sub OkShowsLauncherWithVersionAndPlayAndSettingsDisabled()
        Dim f = Forms()
        f.InstLange.Show()
        f.InstLange.Button1.PerformClick()
        Assert.False(f.InstLange.Visible)
        Assert.True(f.ManageInstall1.Visible)
        Assert.Equal("Version 1.0", f.ManageInstall1.version_program.Text)
        Assert.False(f.ManageInstall1.Play_Button.Enabled)
        Assert.False(f.ManageInstall1.Sett_button.Enabled)
    End Sub

    <Fact>
    Public Sub DownloadShowsWelcomePageWithItsTexts()
        Dim f = Forms()
        f.ManageInstall1.Show()
        f.ManageInstall1.Down_Button.PerformClick()
        Assert.False(f.ManageInstall1.Visible)
        Dim welcome = f.ManageInstall2
        Assert.True(welcome.Visible)
        Assert.Equal("Welcome to the GalreVel Setup", welcome.Label1.Text)
        Assert.NotEmpty(welcome.Label4.Text)
        Assert.Equal("Next", welcome.Next_Button.Text)
        Assert.Equal("Cancel", welcome.Cancel_Button.Text)
    End Sub
End Class
