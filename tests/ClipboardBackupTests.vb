Imports System.Collections.Specialized

''' <summary>
''' Checks that GetBackup and SetBackup round-trip each kind of clipboard content. RoundTrip saves
''' the clipboard, overwrites it with other text, restores the saved copy and takes a fresh backup,
''' so each check reads what SetBackup actually put back. Both calls are expected to return True.
''' </summary>
Public Class ClipboardBackupTests
    ''' <summary>Keeps the clipboard, overwrites it, puts it back and reads it again.</summary>
    Private Function RoundTrip() As modClipBoardBackup.ClipboardBackup
        Dim kept, back As modClipBoardBackup.ClipboardBackup
        Assert.True(GetBackup(kept))
        Clipboard.SetText("something else")
        Assert.True(SetBackup(kept))
        GetBackup(back)
        Return back
    End Function

    <Fact>
    Sub SetBackupPutsBackWhatGetBackupKept()
        Clipboard.SetText("kept text")
        Dim back As modClipBoardBackup.ClipboardBackup = RoundTrip()
        Assert.Equal(ClipBoardType.Text, back.Type)
        Assert.Equal("kept text", back.Text)

        Dim files As New StringCollection
        files.AddRange({"/tmp/a.txt", "/tmp/b c.txt"})
        Clipboard.SetFileDropList(files)
        back = RoundTrip()
        Assert.Equal(ClipBoardType.Files, back.Type)
        Assert.Equal(files.Cast(Of String), back.Files.Cast(Of String))

        Clipboard.SetAudio(Wave())
        back = RoundTrip()
        Assert.Equal(ClipBoardType.Audio, back.Type)
        Dim sound As New IO.MemoryStream
        back.Audio.CopyTo(sound)
        Assert.Equal(Wave(), sound.ToArray)

        Clipboard.SetData("ClipBoardPlus.Tests", "own format")
        back = RoundTrip()
        Assert.Equal(ClipBoardType.Data, back.Type)
        ' The custom value is checked on the clipboard itself after the restore.
        Assert.Equal("own format", Clipboard.GetData("ClipBoardPlus.Tests"))

        Dim unknown As modClipBoardBackup.ClipboardBackup
        ' A backup never filled by GetBackup still restores successfully and leaves no text, files
        ' or audio behind.
        Assert.True(SetBackup(unknown))
        Assert.False(Clipboard.ContainsText Or Clipboard.ContainsFileDropList Or Clipboard.ContainsAudio)
    End Sub
End Class
