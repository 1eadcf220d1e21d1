''' <summary>
''' Tests of the tray menu's items, through the program's own forms. Each starts from the default
''' settings, and each tray form is closed again, as Exit does, so its icon is hidden before the end.
''' </summary>
Public Class WinKeyBlockerTests

    Public Sub New()
        My.Settings.Reset()
    End Sub

    ' Hands the program's hook procedure a key as user32 does, and says whether it was swallowed.
    Private Function Blocked(ByVal vkCode As Integer, Optional ByVal nCode As Integer = 0) As Boolean
        ' 24 bytes covers a 64-bit KBDLLHOOKSTRUCT, but only its first four bytes, the virtual-key
        ' code, are written or read.
        Dim key As IntPtr = Runtime.InteropServices.Marshal.AllocHGlobal(24)
        Runtime.InteropServices.Marshal.WriteInt32(key, vkCode)
        ' &H100 is WM_KEYDOWN; the hook returns 1 for a disabled key, so any nonzero result counts
        ' as swallowed.
        Blocked = KeyboardHookProc(nCode, New IntPtr(&H100), key) <> IntPtr.Zero
        Runtime.InteropServices.Marshal.FreeHGlobal(key)
    End Function

    <Fact>
    Public Sub StartSetsTheMenuFromSettingsAndOffersRegistration()
        ' With only the left key turned off, the test expects the left item unchecked and the
        ' right item still checked from its default.
        My.Settings.DisableLeftWindowsKey = False
        Dim form As New frmOptions
        form.Show()
        ' Queued messages are handled here so that the form's startup work is done before anything
        ' is checked; the test expects the form to be hidden in the tray.
        Application.DoEvents()
        Assert.False(form.Visible)
        Assert.False(form.ctl_LeftWindowsKeyToolStripMenuItem.Checked)
        Assert.True(form.ctl_RightWindowsKeyToolStripMenuItem.Checked)
        Assert.True(form.ctl_RegisterToolStripMenuItem.Available)
        Assert.False(IS_PROGRAM_REGISTERED)
        ' The test expects the flag to be set once the balloon has shown, so later starts skip it.
        Assert.True(My.Settings.BalloonTipShown)
        form.Close()
    End Sub

    <Fact>
    Public Sub DisableItemsDecideWhichWindowsKeyTheHookSwallows()
        Dim form As New frmOptions
        form.Show()
        ' &H41 is the A key, which no setting disables.
        Assert.False(Blocked(&H41))
        For Each choice In {New With {.Item = form.ctl_LeftWindowsKeyToolStripMenuItem, .Key = &H5B},
                            New With {.Item = form.ctl_RightWindowsKeyToolStripMenuItem, .Key = &H5C}}
            Assert.True(Blocked(choice.Key))
            ' A negative nCode is never examined by the hook, so even a disabled key is passed on.
            Assert.False(Blocked(choice.Key, -1))
            choice.Item.PerformClick()
            ' The setting is read back from storage, so the key passing afterwards shows that the
            ' click both unchecked the item and saved the choice.
            My.Settings.Reload()
            Assert.False(Blocked(choice.Key))
        Next
        form.Close()
    End Sub

    <Fact>
    Public Sub RegistrationRefusesAWrongCode()
        Assert.False(myRegistrationHandler.myValidateCode("12-34-56-78-9A-BC-DE-F0", "Jane Doe"))
        Assert.False(IS_PROGRAM_REGISTERED)
    End Sub

    <Fact>
    Public Sub AboutShowsTitleAndVersionAndClosesOnOK()
        Dim form As New frmOptions
        form.Show()
        form.ctl_AboutToolStripMenuItem.PerformClick()
        ' Single fails if the About box did not open, or opened more than once.
        Dim about As frmAboutBox = Application.OpenForms.OfType(Of frmAboutBox)().Single()
        Assert.Equal("WinKey Blocker", about.lblTitle.Text)
        Assert.Matches("^Version \d+(\.\d+){3}$", about.lblVersion.Text)
        about.ctl_AboutOK.PerformClick()
        Assert.True(about.IsDisposed)
        form.Close()
    End Sub

    <Fact>
    Public Sub HelpFileIsBesideTheProgram()
        Dim help As String = IO.Path.Combine(IO.Path.GetDirectoryName(GetType(frmOptions).Assembly.Location), "easywinkeyblocker.chm")
        ' Every CHM file starts with the ASCII signature "ITSF", so this checks the file's format
        ' as well as that it exists.
        Assert.Equal("ITSF", Text.Encoding.ASCII.GetString(IO.File.ReadAllBytes(help), 0, 4))
    End Sub
End Class
