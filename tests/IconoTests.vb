''' <summary>
''' Checks that frmIcono gives each Visual Basic window the icon its title selects. Window titles
''' are handed over in USER32_WINDOWS, joined by '|', and the form is left to run for over a second
''' before anything is checked. Each window's big and small icon must be the handle of the chosen
''' iconlist entry, or no icon at all.
''' </summary>
Public Class IconoTests
    <Fact>
    Sub EachVisualBasicWindowGetsTheIconItsTitleSelects()
        ' Each title with the slot of frmIcono's iconlist that it selects; -1 for no icon.
        Dim titles() As String = { _
            "Project1 - Microsoft Visual Basic [design] 403", _
            "Project1 - Microsoft Visual Basic [design] 404 POS", _
            "BELTEVIA - Microsoft Visual Basic [run]", _
            "Microsoft Visual Basic - BELTEVIA", _
            "Sync - Microsoft Visual Basic 400 POS", _
            "Project9 - Microsoft Visual Basic", _
            "Notepad 404"}
        Dim slots() As Integer = {0, 11, 4, 5, 22, 23, -1}
        Environment.SetEnvironmentVariable("USER32_WINDOWS", Join(titles, "|"))
        Try
            Dim form As frmIcono = Forms.frmIcono
            form.Show()
            Pump(1300)
            Dim iconlist As Icon() = GetType(frmIcono).GetField("iconlist", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(form)
            Dim hWnds() As IntPtr = Nothing
            Assert.Equal(7L, modFormIcon.FindWindowLike(hWnds, 0, "*", "*"))

            For i As Integer = 0 To titles.Length - 1
                Dim expected As IntPtr = IntPtr.Zero
                If slots(i) >= 0 Then expected = iconlist(slots(i)).Handle
                ' FindWindowLike fills hWnds from index 1, so title i belongs to window i + 1.
                Assert.Equal(expected, modFormIcon.SendMessage(hWnds(i + 1), WM_GETICON, ICON_BIG, 0))
                Assert.Equal(expected, modFormIcon.SendMessage(hWnds(i + 1), WM_GETICON, ICON_SMALL, 0))
            Next
            form.Close()
        Finally
            ' Cleared in Finally so the title list never leaks into later tests, even when an
            ' assertion fails.
            Environment.SetEnvironmentVariable("USER32_WINDOWS", Nothing)
        End Try
    End Sub
End Class
