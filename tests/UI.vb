<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The program's default form instances, a message pump so its timers run, and a sound.
''' </summary>
Module UI
    ReadOnly Property Forms As Global.ClipBoardPlus.My.MyProject.MyForms
        Get
            Return Global.ClipBoardPlus.My.MyProject.Forms
        End Get
    End Property

    Sub Pump(ByVal milliseconds As Integer)
        Dim until As Date = Now.AddMilliseconds(milliseconds)
        While Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub

    ''' <summary>A short silent WAV sound.</summary>
    Function Wave() As Byte()
        Dim ms As New IO.MemoryStream
        Dim w As New IO.BinaryWriter(ms)
        w.Write("RIFF".ToCharArray) : w.Write(36 + 800) : w.Write("WAVEfmt ".ToCharArray)
        w.Write(16) : w.Write(CShort(1)) : w.Write(CShort(1)) : w.Write(8000) : w.Write(8000)
        w.Write(CShort(1)) : w.Write(CShort(8)) : w.Write("data".ToCharArray) : w.Write(800)
        w.Write(New Byte(799) {})
        Return ms.ToArray
    End Function
End Module
