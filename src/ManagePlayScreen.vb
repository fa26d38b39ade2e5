Public Class ManagePlayScreen
    Private Sub ManagePlayScreen_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.ShowIcon = True
        Me.Icon = My.Resources.appicon
        Me.BackgroundImage = My.Resources.appimage
    End Sub
End Class
