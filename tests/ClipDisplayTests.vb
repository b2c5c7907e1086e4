Imports System.Collections.Specialized

''' <summary>
''' Checks how frmClipDisplay previews the clipboard, both through frmStartup's button and by
''' calling Display directly. Preview clicks the button, pumps messages, then checks that the
''' balloon is visible, that its top sits at the button's bottom edge, that its centre lies within a
''' pixel of the button's centre, and that its size fits the kind of content. The first test walks
''' through text, files, audio and an empty clipboard in turn, reusing the one default balloon.
''' </summary>
Public Class ClipDisplayTests
    ''' <summary>Clicks frmStartup's button and checks that the balloon hangs below it.</summary>
    Private Function Preview(ByVal size As Size) As frmClipDisplay
        Dim button As Button = Forms.frmStartup.Button1
        button.PerformClick()
        Pump(100)
        Dim balloon As frmClipDisplay = Forms.frmClipDisplay
        Dim anchor As Point = button.PointToScreen(New Point(button.Width / 2, button.Height))
        Assert.True(balloon.Visible)
        Assert.Equal(anchor.Y, balloon.Top)
        ' Allows one pixel either way, because halving an odd width is rounded both for the anchor
        ' and for the balloon's own placement.
        Assert.InRange(balloon.Left + balloon.Width / 2 - anchor.X, -1, 1)
        Assert.Equal(size, balloon.Size)
        Return balloon
    End Function

    <Fact>
    Sub TheButtonPreviewsEachKindBelowItself()
        Forms.frmStartup.Show()

        Clipboard.SetText("some text")
        Dim balloon As frmClipDisplay = Preview(New Size(264, 112))
        Assert.True(balloon.txtText.Visible)
        Assert.Equal("some text", balloon.txtText.Text)

        Dim files As New StringCollection
        files.AddRange({"/tmp/a.txt", "/tmp/b.txt"})
        Clipboard.SetFileDropList(files)
        balloon = Preview(New Size(264, 236))
        Assert.True(balloon.lstFiles.Visible)
        Assert.False(balloon.txtText.Visible)
        Assert.Equal({"/tmp/a.txt", "/tmp/b.txt"}, balloon.lstFiles.Items.Cast(Of String))

        Clipboard.SetAudio(Wave())
        balloon = Preview(New Size(155, 79))
        Assert.True(balloon.cmdPlay.Visible)
        Assert.False(balloon.lstFiles.Visible)
        balloon.cmdPlay.PerformClick()
        Pump(500)

        Clipboard.Clear()
        balloon = Preview(New Size(67, 79))
        Assert.False(balloon.cmdPlay.Visible)
        Assert.False(balloon.txtText.Visible)
        Forms.frmStartup.ProgramClose(Nothing, EventArgs.Empty)
    End Sub

    <Fact>
    Sub APictureSizesTheBalloonToTheImage()
        Dim backup As modClipBoardBackup.ClipboardBackup
        backup.Type = ClipBoardType.Image
        backup.Image = New Bitmap(200, 150)
        Dim balloon As frmClipDisplay = Forms.frmClipDisplay
        balloon.Display(300, 200, backup)
        Assert.True(balloon.picImage.Visible)
        Assert.Same(backup.Image, balloon.picImage.Image)
        Assert.Equal(New Size(206, 156), balloon.picImage.Size)
        ' Display centres the balloon on x and hangs it from y: with width 222, left is 300 - 111
        ' = 189, and top is 200.
        Assert.Equal(New Rectangle(189, 200, 222, 188), balloon.Bounds)
        balloon.Close()
    End Sub
End Class
