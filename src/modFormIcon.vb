' Win32 helpers that find windows by wildcard title and class and swap their title-bar icons.
' FindWindowLike walks the window tree depth-first from the desktop and gathers matching handles
' into the caller's array. changeIcon sends WM_SETICON for both icon sizes and then forces a
' repaint.
Imports System

Module modFormIcon

    Public Const GWL_HWNDPARENT = (-8)

    '-- Window Messages 
    Public Const WM_GETICON = &H7F
    Public Const WM_SETICON = &H80

    '-- WM_SETICON/WM_GETICON Types 
    Public Const ICON_SMALL = 0
    Public Const ICON_BIG = 1

    Private nRet As Long, nMainhWnd As Long
    Public Const GWL_ID = (-12)
    Public Const GW_HWNDNEXT = 2
    Public Const GW_CHILD = 5

    Public Declare Function SendMessage Lib "user32.dll" Alias "SendMessageA" (ByVal hWnd As IntPtr, ByVal Msg As Integer, ByVal wParam As IntPtr, ByVal lParam As IntPtr) As IntPtr
    Private Declare Function InvalidateRect Lib "user32" (ByVal hWnd As IntPtr, ByVal lpRect As IntPtr, ByVal bEraseBkgnd As Boolean) As Boolean
    Private Declare Auto Function GetWindow Lib "user32.dll" (ByVal hWnd As IntPtr, ByVal uCmd As Integer) As IntPtr
    Private Declare Function GetDesktopWindow Lib "user32" () As IntPtr
    Private Declare Function GetWindowLW Lib "user32" Alias "GetWindowLongA" (ByVal hWnd As IntPtr, ByVal nIndex As Integer) As Integer
    Private Declare Function GetParent Lib "user32" (ByVal hWnd As IntPtr) As IntPtr
    Private Declare Function GetClassName Lib "user32" Alias "GetClassNameA" (ByVal hwnd As IntPtr, ByVal lpClassName As String, ByVal nMaxCount As Integer) As Integer
    Public Declare Function GetWindowText Lib "user32" Alias "GetWindowTextA" (ByVal hwnd As IntPtr, ByVal lpString As String, ByVal cch As Integer) As Integer


    Sub changeIcon(ByVal hWnd As IntPtr, ByVal img As Icon, ByVal m As String)
        SendMessage(hWnd, WM_SETICON, ICON_BIG, img.Handle)
        SendMessage(hWnd, WM_SETICON, ICON_SMALL, img.Handle)
        ' A null window handle makes InvalidateRect invalidate and redraw every window, so the new
        ' icons appear at once.
        InvalidateRect(0, 0, True)
    End Sub

    '-- FindHandles
    Function FindWindowLike(ByRef hWndArray() As IntPtr, ByVal hWndStart As IntPtr, ByVal WindowText As String, ByVal Classname As String) As Long
        ' hWndId persists across the recursive calls so every level appends to the same array;
        ' hwndCount counts recursion depth and returns to 0 when the outermost call ends, which
        ' lets the next outer call reset hWndId and the array.
        Static hWndId As Long
        Static hwndCount As Long
        Dim hWndChild As IntPtr
        Dim lRet As Long
        Dim sStr As String, sPar As Object, sClass As String
        '-- If first call, initialize
        If hwndCount = 0 Then hWndId = 0 : ReDim hWndArray(0) : If hWndStart = 0 Then hWndStart = GetDesktopWindow
        '-- Increment call counter ID
        hwndCount = hwndCount + 1
        hWndChild = GetWindow(hWndStart, GW_CHILD)
        While Not (hWndChild = 0)
            ' Descendants are searched before this child's own title is tested, so they land in
            ' the array ahead of it; a window A with child B yields B, then A.
            lRet = FindWindowLike(hWndArray, hWndChild, WindowText, Classname)
            sStr = Space(255) : lRet = GetWindowText(hWndChild, sStr, 255)
            ' GetWindowText returns the copied length, so Left$ drops the unused padding of the
            ' 255-character buffer before the Like test.
            sStr = Left$(sStr, lRet)
            sClass = Space(255) : lRet = GetClassName(hWndChild, sClass, 255)
            sClass = Left$(sClass, lRet)
            '-- Get the Window ID
            If GetParent(hWndChild) <> 0 Then lRet = GetWindowLW(hWndChild, GWL_ID) : sPar = CLng("&H" & Hex(lRet)) Else sPar = 0
            ' In Like patterns "*" matches any text, so the timer's class pattern accepts every
            ' class.
            If sStr Like WindowText And sClass Like Classname Then
                hWndId = hWndId + 1
                ' Index 0 stays empty; the first match goes to 1, matching the caller's 1 To count
                ' loop.
                ReDim Preserve hWndArray(hWndId)
                hWndArray(hWndId) = hWndChild
            End If
            hWndChild = GetWindow(hWndChild, GW_HWNDNEXT)
        End While
        hwndCount = hwndCount - 1
        FindWindowLike = hWndId
    End Function


    Private Function IsNull(ByVal obj As Object) As Boolean
        On Error GoTo L0
        IsNull = False
        obj.ToString()
        IsNull = True
        Exit Function
L0:
    End Function

End Module
