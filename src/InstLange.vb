''' <summary>
''' Runs the installer's first window, loading its icon and language text from the resources. One
''' button hands off to ManageInstall1, another ends the process, and closing the window asks for
''' confirmation first.
''' </summary>
Public Class InstLange
    Private Sub InstLange_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.ShowIcon = True
        Me.Icon = My.Resources.appicon
        Me.Lange.Text = My.Resources.Lng
    End Sub

    ''' <summary>
    ''' Hide does not raise FormClosing, so moving on to ManageInstall1 skips the exit prompt.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ManageInstall1.Show()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' End stops the process at once, without FormClosing or the confirmation prompt.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        End
    End Sub

    Private Sub InstLange_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Answering No cancels the close; any other answer ends the thread's message loop.
        If MessageBox.Show("Do you want to leave the installer?", "Exit Setup?", MessageBoxButtons.YesNo) = DialogResult.No Then
            e.Cancel = True
        Else
            System.Windows.Forms.Application.ExitThread()
        End If
    End Sub
End Class
