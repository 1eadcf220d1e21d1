''' <summary>
''' The low-level keyboard hook that keeps the Windows keys from reaching other programs.
''' user32 calls the hook procedure on its own thread, so it reads My.Settings and not the form.
''' </summary>
Module KeyboardHook
    Private Const WH_KEYBOARD_LL As Integer = 13
    Private Const HC_ACTION As Integer = 0
    Private Const VK_LWIN As Integer = &H5B
    Private Const VK_RWIN As Integer = &H5C

    Friend Delegate Function LowLevelKeyboardProc(ByVal nCode As Integer, ByVal wParam As IntPtr, ByVal lParam As IntPtr) As IntPtr

    Private Declare Function SetWindowsHookEx Lib "user32" Alias "SetWindowsHookExA" (ByVal idHook As Integer, ByVal lpfn As LowLevelKeyboardProc, ByVal hMod As IntPtr, ByVal dwThreadId As Integer) As IntPtr
    Private Declare Function UnhookWindowsHookEx Lib "user32" (ByVal hHook As IntPtr) As Boolean
    Private Declare Function CallNextHookEx Lib "user32" (ByVal hHook As IntPtr, ByVal nCode As Integer, ByVal wParam As IntPtr, ByVal lParam As IntPtr) As IntPtr

    ' Kept in the module so the delegate is not collected while user32 holds it.
    Private myHookProc As LowLevelKeyboardProc = AddressOf KeyboardHookProc
    Private myHookHandle As IntPtr

    Public Sub HookKeyboard()
        myHookHandle = SetWindowsHookEx(WH_KEYBOARD_LL, myHookProc, IntPtr.Zero, 0)
    End Sub

    Public Sub UnhookKeyboard()
        UnhookWindowsHookEx(myHookHandle)
    End Sub

    ''' <summary>
    ''' Swallows a disabled Windows key, down and up alike (lParam points at a KBDLLHOOKSTRUCT,
    ''' whose first field is the virtual-key code); every other key goes on to the next hook.
    ''' </summary>
    Friend Function KeyboardHookProc(ByVal nCode As Integer, ByVal wParam As IntPtr, ByVal lParam As IntPtr) As IntPtr
        If nCode = HC_ACTION Then
            Dim vkCode As Integer = Runtime.InteropServices.Marshal.ReadInt32(lParam)
            If (vkCode = VK_LWIN AndAlso My.Settings.DisableLeftWindowsKey) OrElse _
               (vkCode = VK_RWIN AndAlso My.Settings.DisableRightWindowsKey) Then
                Return New IntPtr(1)
            End If
        End If
        Return CallNextHookEx(myHookHandle, nCode, wParam, lParam)
    End Function
End Module
