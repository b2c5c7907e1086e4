' Shows a popup that previews one clipboard snapshot. Display hides every preview control, sizes
' the window for the snapshot's type, shows only the matching control, then places the window with
' its top at y and centred on x. The audio stream is kept in a field so the play button can use it
' later. When the form or one of its controls gains focus, Timer1 is stopped, and losing focus
' starts it, so the popup hides itself on the first tick after focus leaves.
Imports System.IO

Public Class frmClipDisplay

    Dim audio As Stream

    Sub Display(ByVal x As Integer, ByVal y As Integer, ByVal backup As modClipBoardBackup.ClipboardBackup)
        picSound.Hide()
        cmdPlay.Hide()
        picUnkown.Hide()
        lstFiles.Hide()
        picImage.Hide()
        txtText.Hide()
        Me.Show()
        ' The form stays invisible while it is resized, filled and placed, and is only made
        ' visible at the end of Display.
        Me.Visible = False


        If backup.Type = ClipBoardType.Audio Then
            Me.Size = New Size(155, 79)
            picSound.Show()
            cmdPlay.Show()
            audio = backup.Audio
        ElseIf backup.Type = ClipBoardType.Data Or _
                backup.Type = ClipBoardType.Unknown Then
            Me.Size = New Size(67, 79)
            picUnkown.Show()
        ElseIf backup.Type = ClipBoardType.Files Then
            Me.Size = New Size(264, 236)
            lstFiles.Show()
            lstFiles.Items.Clear()
            Dim i As Integer
            For i = 0 To backup.Files.Count - 1
                lstFiles.Items.Add(backup.Files(i))
            Next
        ElseIf backup.Type = ClipBoardType.Image Then
            ' The picture box fits the image plus its margins. For example, a 100x50 image with
            ' 3-pixel margins on all sides gives a 106x56 box and a 122x88 form.
            picImage.Size = New Size(backup.Image.Size.Width + picImage.Margin.Horizontal, backup.Image.Size.Height + picImage.Margin.Vertical)
            Me.Size = New Size(picImage.Size.Width + 16, picImage.Size.Height + 32)
            picImage.Show()
            picImage.Image = backup.Image
        ElseIf backup.Type = ClipBoardType.Text Then
            Me.Size = New Size(264, 112)
            txtText.Show()
            txtText.Text = backup.Text
        End If
        Me.Top = y
        ' The division gives a fractional value that is converted to Integer. With x=500 and a
        ' width of 264, Left becomes 368.
        Me.Left = x - Me.Width / 2
        Me.Visible = True
        Me.Focus()
    End Sub

    Private Sub cmdPlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPlay.Click
        My.Computer.Audio.Play(audio, AudioPlayMode.Background)
    End Sub

    Private Sub Form2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.GotFocus, cmdPlay.GotFocus, lstFiles.GotFocus, txtText.GotFocus
        Timer1.Enabled = False
    End Sub

    Private Sub Form2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LostFocus, cmdPlay.LostFocus, lstFiles.LostFocus, txtText.LostFocus
        ' The popup does not close at once on losing focus; it waits for the next timer tick, and
        ' regaining focus before then cancels the hide.
        Timer1.Enabled = True
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Me.Hide()
    End Sub
End Class
