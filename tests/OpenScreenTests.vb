<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class OpenScreenTests

    <Fact>
    Public Sub StartShowsTheOpenScreenFromItsResources()
        Using f As New PsychicSevenBall.frmOpen
            f.Show()
            ' Lets pending window messages run before the screen is checked.
            Application.DoEvents()
            Assert.True(f.Visible)
            Assert.Equal("Psychic Cue Ball" & vbCrLf & "Version 1.0a", f.Label1.Text)
            Assert.Contains("To the Ball...", f.Label2.Text)
            For Each pb As PictureBox In {f.pb10, f.pb09, f.pb06, f.pb5}
                Assert.NotNull(pb.Image)
            Next
            Assert.Equal("To the Ball...", f.btnPlay.Text)
            Assert.Equal("Exit", f.btnExit.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ExitClosesTheOpenScreenAndEndsMain()
        ' Main runs its own message loop on this thread, and as a background thread it cannot keep
        ' the test run alive.
        Dim main As New Threading.Thread(AddressOf PsychicSevenBall.frmOpen.Main)
        main.IsBackground = True
        main.Start()
        Dim f As PsychicSevenBall.frmOpen = Nothing
        ' Polls up to 100 times at 100 ms for the form and its handle, since Invoke needs the
        ' handle.
        For i As Integer = 1 To 100
            f = Application.OpenForms.OfType(Of PsychicSevenBall.frmOpen).FirstOrDefault()
            If f IsNot Nothing AndAlso f.IsHandleCreated Then Exit For
            Threading.Thread.Sleep(100)
        Next
        ' The click is sent to the thread that owns the form.
        f.Invoke(New MethodInvoker(AddressOf f.btnExit.PerformClick))
        Assert.True(main.Join(10000))
        Assert.True(f.IsDisposed)
    End Sub

End Class
