<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The program's default form instances, and a message pump so its timers run.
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
End Module
