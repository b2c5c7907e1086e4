Public Class frmStartup

    Private Sub frmStartup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        frmTemplater.Show()
        frmIcono.Show()
    End Sub

    ''' <summary>
    ''' Shows the clipboard in the balloon, its arrow pointing up at the middle of the button's
    ''' bottom edge.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim backup As modClipBoardBackup.ClipboardBackup
        GetBackup(backup)
        Dim p As Point = Button1.PointToScreen(New Point(Button1.Width / 2, Button1.Height))
        frmClipDisplay.Display(p.X, p.Y, backup)
    End Sub

    Sub ProgramClose(ByVal sender As Object, ByVal e As EventArgs)
        Application.Exit()
    End Sub
End Class
