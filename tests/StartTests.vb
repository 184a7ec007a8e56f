''' <summary>
''' Starts the application's message loop and checks that closing its main form ends the loop and
''' raises Shutdown.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub RunShowsTheMainFormAndShutsDownWhenItCloses()
        Assert.NotNull(Global.My.Settings)
        Dim shutDown = False
        AddHandler Global.My.Application.Shutdown, Sub(sender, e) shutDown = True
        ' Run blocks until the form closes, so the idle callback closes it, and both handlers must
        ' be attached before Run.
        AddHandler Application.Idle, Sub(sender, e)
                                         If Application.OpenForms.Count > 0 Then Application.OpenForms(0).Close()
                                     End Sub
        Global.My.Application.Run(New String() {})
        Assert.True(shutDown)
    End Sub
End Class
