''' <summary>
''' Builds a text snippet from the clipboard according to which of six buttons was clicked, pastes
''' it into the window that takes focus, then restores the clipboard. The click handler saves the
''' clipboard into oldClip, puts the snippet in through newClip, hides the form and starts Timer1.
''' Timer1 sends the paste keys and starts Timer2, and Timer2 restores oldClip and shows the form
''' again. The two timers keep that order: paste only after hiding, restore only after pasting.
''' </summary>
Public Class frmTemplater
    Dim oldClip As modClipBoardBackup.ClipboardBackup
    Dim newClip As modClipBoardBackup.ClipboardBackup


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles _
    Button2.Click, Button1.Click, Button3.Click, Button4.Click, Button5.Click, Button6.Click

        ' Button3 and Button5 ignore this text and output fixed strings.
        Dim ctext As String = Clipboard.GetText
        Dim newtext As String = ""

        If sender Is Button1 Then
            ' Stripping line breaks and trimming turns a copied name into one token, so "GetUser"
            ' plus a newline becomes "GetUser", which serves as the function name and as the
            ' LogError label.
            ctext = Replace(ctext, vbLf, "")
            ctext = Replace(ctext, vbCr, "")
            ctext = Trim(ctext)
            newtext = "Private function " & ctext & " ()" + vbCrLf & _
                        vbTab & "on error goto errlabel" + vbCrLf & _
                        vbTab & vbCrLf & _
                        vbTab & vbCrLf & _
                        vbTab & vbCrLf & _
                        "EndLabel:" + vbCrLf & _
                        vbTab & "On Error Resume Next" + vbCrLf & _
                        vbTab & "'Close Objects" + vbCrLf & _
                        vbTab & "Exit Function" + vbCrLf & _
                        "ErrLabel:" + vbCrLf & _
                        vbTab & "Call LogError(MOD_NAME, """ & ctext & """)" + vbCrLf & _
                        vbTab & "GoTo EndLabel" + vbCrLf & _
                        vbTab & "Resume" + vbCrLf & _
                        "End Function" + vbCrLf
        ElseIf sender Is Button2 Then
            ctext = Replace(ctext, vbLf, "")
            ctext = Replace(ctext, vbCr, "")
            ctext = Trim(ctext)
            ' For example, "Orders" gives "SELECT * FROM Orders WHERE 1 = 1 ORDER by 1".
            newtext = "SELECT * FROM " & ctext & " WHERE 1 = 1 ORDER by 1"
        ElseIf sender Is Button3 Then
            newtext = "fakefakefakefakefake"
        ElseIf sender Is Button4 Then
            ctext = Replace(ctext, vbLf, "")
            ctext = Replace(ctext, vbCr, "")
            ctext = Trim(ctext)
            ' Each space becomes a separator, so "a b c" yields "dim a as string,b as string,c as
            ' string".
            newtext = "dim " & Replace(ctext, " ", " as string,") & " as string" + vbCrLf
        ElseIf sender Is Button5 Then
            newtext = "Fakelogin    " + vbCrLf + "fakepassword            "
        ElseIf sender Is Button6 Then
            newtext = ctext
            ' Lowercasing first means only the listed keywords come back upper case, while
            ' identifiers and literals stay lower case. Phrases such as "order by" match only with
            ' exactly one space.
            newtext = LCase(newtext)
            newtext = Regex.Replace(newtext, "\bselect\b", "SELECT")
            newtext = Regex.Replace(newtext, "\bfrom\b", "FROM")
            newtext = Regex.Replace(newtext, "\bwhere\b", "WHERE")
            newtext = Regex.Replace(newtext, "\band\b", "AND")
            newtext = Regex.Replace(newtext, "\border by\b", "ORDER BY")
            newtext = Regex.Replace(newtext, "\bor\b", "OR")
            newtext = Regex.Replace(newtext, "\binner join\b", "INNER JOIN")
            newtext = Regex.Replace(newtext, "\bleft join\b", "LEFT JOIN")
            newtext = Regex.Replace(newtext, "\bright join\b", "RIGHT JOIN")
            newtext = Regex.Replace(newtext, "\bjoin\b", "JOIN")
            newtext = Regex.Replace(newtext, "\binsert\b", "INSERT")
            newtext = Regex.Replace(newtext, "\binto\b", "INTO")
            newtext = Regex.Replace(newtext, "\bupdate\b", "UPDATE")
            newtext = Regex.Replace(newtext, "\bset\b", "SET")
            newtext = Regex.Replace(newtext, "\bvalues\b", "VALUES")
            newtext = Regex.Replace(newtext, "\bgroup by\b", "GROUP BY")
        End If

        newClip.Type = ClipBoardType.Text
        newClip.Text = newtext
        ' The backup must come before SetBackup, or oldClip would capture the snippet instead of
        ' the user's data.
        GetBackup(oldClip)  ' Backup orig data
        SetBackup(newClip)  ' Put new data
        ' Hiding hands focus back to the other window so the timed paste lands there.
        Me.Hide()
        Timer1.Enabled = True
        btnFocus.Select()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Disabling first makes the tick run once per click.
        Timer1.Enabled = False
        ' Sends key events in the order Ctrl, V, V, Ctrl, the first two with 0 and the last two
        ' with 2.
        DoKeyBoard(0, Keys.ControlKey)
        DoKeyBoard(0, Keys.V)
        DoKeyBoard(2, Keys.V)
        DoKeyBoard(2, Keys.ControlKey)
        Timer2.Enabled = True
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' Restoring in a later tick gives the target time to read the snippet before the original
        ' clipboard returns.
        Timer2.Enabled = False
        SetBackup(oldClip)
        Me.Show()
    End Sub

    Private Sub frmTemplater_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        frmStartup.ProgramClose(sender, e)
    End Sub

End Class
