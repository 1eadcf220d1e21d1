''' <summary>
''' Runs the app as a tray icon: at load the form queues its own hiding, runs the app initialisation
''' and installs the keyboard hook, which is removed again when the form closes. The tray menu sends
''' both Windows key items to the same settings update and opens the about, registration and help
''' windows. Exit only closes the form, so the unhook and icon cleanup happen in the closing
''' handler.
''' </summary>
Public Class frmOptions

    ''' <summary>
    ''' The form only hosts the tray icon, so it is hidden right after it is first shown, and the user sees only the icon.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' BeginInvoke posts Hide to the message queue, so it runs after Load returns and the form
        ' has been shown; a direct Hide here would be undone by the Show that follows Load.
        Me.BeginInvoke(New MethodInvoker(AddressOf Me.Hide))
        myInitializeApp()
        HookKeyboard()
    End Sub

    Private Sub Form1_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        UnhookKeyboard()
        ' Hiding the icon before exit keeps a stale icon from staying in the notification area
        ' until the mouse passes over it.
        ctl_NotifyIcon.Visible = False

    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub LeftWindowsKeyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctl_LeftWindowsKeyToolStripMenuItem.Click
        mySettingsUpdate()
    End Sub

    Private Sub ctl_RightWindowsKeyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctl_RightWindowsKeyToolStripMenuItem.Click
        mySettingsUpdate()
    End Sub

    Private Sub ctl_AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctl_AboutToolStripMenuItem.Click
        frmAboutBox.Show()
    End Sub

    Private Sub ctl_NotifyIcon_BalloonTipShown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctl_NotifyIcon.BalloonTipShown
        My.Settings.BalloonTipShown = True
    End Sub

    Private Sub ctl_RegisterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctl_RegisterToolStripMenuItem.Click

        frmRegister.Show()
    End Sub

    Private Sub HelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem.Click
        Dim fiHelpFile As IO.FileInfo = New IO.FileInfo(Application.StartupPath & _
                                        "\easywinkeyblocker.chm")
        ' Checked first because Process.Start on a missing file throws.
        If fiHelpFile.Exists Then
            Process.Start(Application.StartupPath & "\easywinkeyblocker.chm")
        Else
            MsgBox("Help File Not Found in Installation Directory", vbInformation + vbOKOnly)
        End If
    End Sub
End Class
