''' <summary>
''' Checks that loading frmStartup opens frmTemplater and frmIcono, and that ProgramClose leaves no
''' form open.
''' </summary>
Public Class StartupTests
    <Fact>
    Sub StartupOpensTheTemplaterAndTheIconWindowAndProgramCloseClosesAll()
        Forms.frmStartup.Show()
        Pump(200)
        Assert.True(Forms.frmTemplater.Visible)
        Assert.True(Forms.frmIcono.Visible)

        Forms.frmStartup.ProgramClose(Nothing, EventArgs.Empty)
        Pump(200)
        Assert.Empty(Application.OpenForms)
    End Sub
End Class
