' Saves the current clipboard content into a ClipboardBackup and can later write it back.
' GetBackup checks formats in a fixed order (audio, file list, image, text, then any other data
' object) and stores only the first match. Type records which field holds the content. SetBackup
' clears the clipboard and restores only the field chosen by Type. Both functions return True on
' success. Any error jumps to the label at the end, so they return the default False.
Imports System.IO
Imports System.Collections.Specialized
Imports System.Drawing

Public Module modClipBoardBackup
    Public Structure ClipboardBackup
        Dim Type As ClipBoardType
        Dim Audio As Stream
        Dim Files As StringCollection
        Dim Image As Image
        Dim Text As String
        Dim Data As Object
    End Structure

    Public Enum ClipBoardType
        Unknown
        Audio
        Files
        Image
        Text
        Data
    End Enum

    Function GetBackup(ByRef backup As ClipboardBackup) As Boolean
        On Error GoTo E
        If Clipboard.ContainsAudio Then
            backup.Audio = Clipboard.GetAudioStream
            backup.Type = ClipBoardType.Audio
        ElseIf Clipboard.ContainsFileDropList Then
            backup.Files = Clipboard.GetFileDropList
            backup.Type = ClipBoardType.Files
        ElseIf Clipboard.ContainsImage Then
            backup.Image = Clipboard.GetImage
            backup.Type = ClipBoardType.Image
        ElseIf Clipboard.ContainsText Then
            backup.Text = Clipboard.GetText
            backup.Type = ClipBoardType.Text
        ElseIf Clipboard.GetDataObject?.GetFormats.Length > 0 Then
            backup.Data = Clipboard.GetDataObject
            backup.Type = ClipBoardType.Data
        End If
        GetBackup = True
        Exit Function
E:
    End Function

    Function SetBackup(ByRef backup As ClipboardBackup) As Boolean
        On Error GoTo E
        ' Clearing comes first, so for an Unknown backup the clipboard is left empty.
        Clipboard.Clear()
        If backup.Type = ClipBoardType.Audio Then
            Clipboard.SetAudio(backup.Audio)
        ElseIf backup.Type = ClipBoardType.Files Then
            Clipboard.SetFileDropList(backup.Files)
        ElseIf backup.Type = ClipBoardType.Image Then
            Clipboard.SetImage(backup.Image)
        ElseIf backup.Type = ClipBoardType.Text Then
            Clipboard.SetText(backup.Text)
        ElseIf backup.Type = ClipBoardType.Data Then
            Clipboard.SetDataObject(backup.Data)
        End If
        SetBackup = True
        Exit Function
E:
    End Function

End Module
