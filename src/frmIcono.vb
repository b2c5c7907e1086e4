''' <summary>
''' Gives windows whose title contains "Microsoft Visual Basic" an icon chosen from keywords in that
''' title, and applies it again on every timer tick. Load fills a sparse icon table at fixed slots.
''' The tick handler collects matching windows under the desktop through FindWindowLike, picks a
''' table slot for each title, and passes that icon to changeIcon.
''' </summary>
Public Class frmIcono
    ''' <summary>
    ''' Sparse table with 31 slots: 0-5 hold one icon set, 10-15 the POS set at the same position
    ''' plus 10, and 20-23 the sync and default icons; the tick handler must only pick filled slots.
    ''' </summary>
    Dim iconlist(30) As Icon
    Dim hWnds() As IntPtr
    Private Sub frmIcono_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PictureBox1.Image = My.Resources.VBBOS1.ToBitmap
        PictureBox2.Image = My.Resources.VBBOS2.ToBitmap
        PictureBox3.Image = My.Resources.VBBOS3.ToBitmap
        PictureBox4.Image = My.Resources.VBBOS4.ToBitmap
        PictureBox5.Image = My.Resources.VBBOS5.ToBitmap
        PictureBox6.Image = My.Resources.VBBOS6.ToBitmap

        iconlist(0) = My.Resources.VBBOS1
        iconlist(1) = My.Resources.VBBOS2
        iconlist(2) = My.Resources.VBBOS3
        iconlist(3) = My.Resources.VBBOS4
        iconlist(4) = My.Resources.VBBOS5
        iconlist(5) = My.Resources.VBBOS6

        iconlist(10) = My.Resources.VBPOS1
        iconlist(11) = My.Resources.VBPOS2
        iconlist(12) = My.Resources.VBPOS3
        iconlist(13) = My.Resources.VBPOS4
        iconlist(14) = My.Resources.VBPOS5
        iconlist(15) = My.Resources.VBPOS6

        iconlist(20) = My.Resources.VBSYNCLOCAL
        iconlist(21) = My.Resources.VBSYNCMASTER
        iconlist(22) = My.Resources.VBSYNCSERVER

        iconlist(23) = My.Resources.VB


    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        modFormIcon.SendMessage(Me.Handle, WM_SETICON, ICON_BIG, iconlist(0).Handle)
        modFormIcon.SendMessage(Me.Handle, WM_SETICON, ICON_SMALL, iconlist(0).Handle)
        Dim s As Long
        Dim sdwnd As String
        Dim af As Long
        Dim fich As Integer
        ' Returns the number of matches; hWnds is filled from index 1, so the loop runs 1 To s and
        ' index 0 is never read.
        s = FindWindowLike(hWnds, 0, "*Microsoft Visual Basic*", "*")

        For af = 1 To s
            ' Slot 23 is the default icon when no keyword below matches.
            fich = 23
            sdwnd = Space(255)
            modFormIcon.GetWindowText(hWnds(af), sdwnd, 255)
            ' The first match wins, so "BELTEVIA - MICRO" must be tested before plain "BELTEVIA"
            ' or slot 4 is never chosen.
            If InStr(1, UCase(sdwnd), "403") Then
                fich = 0
            ElseIf InStr(1, sdwnd, "404") Then
                fich = 1
            ElseIf InStr(1, sdwnd, "400") Then
                fich = 2
            ElseIf InStr(1, sdwnd, "307") Then
                fich = 3
            ElseIf InStr(1, UCase(sdwnd), "BELTEVIA - MICRO") Or InStr(1, UCase(sdwnd), "ARALCOPOS - MICRO") Then
                fich = 4
            ElseIf InStr(1, UCase(sdwnd), "BELTEVIA") Then
                fich = 5
            End If

            ' Example: a title containing "ARALCOPOS - MICRO" first gets 4, then contains "POS"
            ' and becomes 14; the fich < 10 guard stops the default 23 from becoming 33, which
            ' lies outside the 0-30 table.
            If InStr(1, UCase(sdwnd), "POS") > 0 And fich < 10 Then
                fich = fich + 10
            End If
            ' Any title containing "SYNC" gets slot 22, whatever was chosen above.
            If InStr(1, UCase(sdwnd), "SYNC") Then
                fich = 22
            End If

            modFormIcon.changeIcon(hWnds(af), iconlist(fich), sdwnd)
        Next
    End Sub
End Class
