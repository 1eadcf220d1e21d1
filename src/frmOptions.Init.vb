Partial Class frmOptions

    ''' <summary>
    ''' Sets the menu from the saved settings and registration, and shows the balloon on the first run only.
    ''' </summary>
    Private Sub myInitializeApp()
        ctl_LeftWindowsKeyToolStripMenuItem.Checked = My.Settings.DisableLeftWindowsKey
        ctl_RightWindowsKeyToolStripMenuItem.Checked = My.Settings.DisableRightWindowsKey
        ctl_RegisterToolStripMenuItem.Visible = Not myRegistrationHandler.myValidateCode(My.Settings.RegCode, My.Settings.RegName)
        If Not My.Settings.BalloonTipShown Then
            ctl_NotifyIcon.ShowBalloonTip(10000, My.Settings.AppTitle, My.Settings.AppTitle & " runs in the system tray." & vbCr & _
                                          "Right-click its icon for the options.", ToolTipIcon.Info)
        End If
    End Sub

    ''' <summary>
    ''' Stores both Disable items, so the keyboard hook follows at once and the choice is back at the next start.
    ''' </summary>
    Private Sub mySettingsUpdate()
        My.Settings.DisableLeftWindowsKey = ctl_LeftWindowsKeyToolStripMenuItem.Checked
        My.Settings.DisableRightWindowsKey = ctl_RightWindowsKeyToolStripMenuItem.Checked
        My.Settings.Save()
    End Sub
End Class
