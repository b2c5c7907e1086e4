''' <summary>
''' Checks frmTemplater's buttons, each of which builds a snippet from the clipboard text and puts
''' it on the clipboard. After a click the form hides, and after a delay the clipboard and the form
''' are restored. Template captures the clipboard right after the click, before pumping messages
''' lets the restore run.
''' </summary>
Public Class TemplaterTests
    ''' <summary>
    ''' Clicks a button of the templater with text on the clipboard, and returns what it put on
    ''' the clipboard; then lets the paste and the restore run.
    ''' </summary>
    Private Function Template(ByVal button As Button, ByVal text As String) As String
        Clipboard.SetText(text)
        button.PerformClick()
        Template = Clipboard.GetText
        Pump(400)
    End Function

    <Fact>
    Sub TemplatesAreBuiltFromTheClipboardText()
        Dim form As frmTemplater = Forms.frmTemplater
        form.Show()

        ' Leading spaces and the trailing line break are dropped before the name goes into the
        ' function skeleton.
        Dim f As String = Template(form.Button1, "  GetName" & vbCrLf)
        Assert.StartsWith("Private function GetName ()" & vbCrLf & vbTab & "on error goto errlabel", f)
        Assert.Contains(vbTab & "Call LogError(MOD_NAME, ""GetName"")" & vbCrLf, f)
        Assert.EndsWith("End Function" & vbCrLf, f)
        Assert.Equal("SELECT * FROM Orders WHERE 1 = 1 ORDER by 1", Template(form.Button2, "Orders" & vbCrLf))
        Assert.Equal("dim a as string,b as string" & vbCrLf, Template(form.Button4, "a b"))
        Assert.Equal("SELECT a FROM t WHERE x=1 AND y=2 ORDER BY a", _
                     Template(form.Button6, "select a from t where x=1 and y=2 order by a"))
        ' Keywords are capitalised only as whole words: color, brand, information and reset keep
        ' their lowercase.
        Assert.Equal("SELECT color, brand FROM information WHERE reset = 1", _
                     Template(form.Button6, "select color, brand from information where reset = 1"))
        form.Close()
    End Sub

    <Fact>
    Sub ClickPastesTheTemplateThenRestoresTheClipboard()
        Dim form As frmTemplater = Forms.frmTemplater
        form.Show()
        Clipboard.SetText("kept text")

        form.Button3.PerformClick()
        Assert.Equal("fakefakefakefakefake", Clipboard.GetText)
        Assert.False(form.Visible)

        ' 400 ms covers the delayed restore of both the clipboard and the form.
        Pump(400)
        Assert.Equal("kept text", Clipboard.GetText)
        Assert.True(form.Visible)
        form.Close()
    End Sub
End Class
