Module modKeyBoard

    Private Declare Sub keybd_event Lib "user32" (ByVal bVk As Byte, ByVal bScan As Byte, ByVal dwFlags As Integer, ByVal dwExtraInfo As IntPtr)

    ''' <summary>
    ''' Sends one key stroke to the window that has focus: flags 0 presses the key,
    ''' 2 (KEYEVENTF_KEYUP) releases it.
    ''' </summary>
    Sub DoKeyBoard(ByVal flags As Integer, ByVal key As Keys)
        keybd_event(key, 0, flags, 0)
    End Sub

End Module
