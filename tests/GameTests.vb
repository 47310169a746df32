''' <summary>
''' Checks the game window and how it is launched. Each launch click should add a new visible
''' window. Ask should copy one of thirty H pictures into pbAnswer and bring it to the front. Exit
''' should dispose only its own window.
''' </summary>
Public Class GameTests

    ' The game window's Ask and Exit are pictures: a tap raises their Click as a mouse click would.
    Private Shared Sub Tap(pb As PictureBox)
        ' PictureBox has no PerformClick, so the protected OnClick is looked up on Control and
        ' invoked by reflection.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(pb, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub ToTheBallOpensANewGameWindowOnEachClick()
        Using f As New PsychicSevenBall.frmOpen
            f.Show()
            ' Windows already open are set aside so that only those opened by the two clicks are
            ' counted.
            Dim before = Application.OpenForms.OfType(Of PsychicSevenBall.frmGame).ToList()
            f.btnPlay.PerformClick()
            f.btnPlay.PerformClick()
            Dim opened = Application.OpenForms.OfType(Of PsychicSevenBall.frmGame).Except(before).ToList()
            Assert.Equal(2, opened.Count)
            Assert.NotSame(opened(0), opened(1))
            Assert.All(opened, Sub(g) Assert.True(g.Visible))
            opened.ForEach(Sub(g) g.Close())
        End Using
    End Sub

    <Fact>
    Public Sub AskBringsForwardACopyOfThePictureTheSecondPicks()
        Using g As New PsychicSevenBall.frmGame
            g.Show()
            ' Before Ask, pbAnswer sits last in child order, behind the other controls.
            Assert.Equal(g.Controls.Count - 1, g.Controls.GetChildIndex(g.pbAnswer))
            ' Each H picture gets an image of its own width, so the answer tells which one was copied.
            For n As Integer = 1 To 30
                CType(g.Controls("H" & n), PictureBox).Image = New Drawing.Bitmap(n, 1)
            Next
            Dim second As Integer
            ' Taps again if the second changed during the tap, so the expected picture matches the
            ' second the handler read.
            Do
                second = Now.Second
                Tap(g.pbAsk)
            Loop Until Now.Second = second
            ' Seconds fold onto 1 to 30: 12 gives H12, 45 gives H15, and 0 gives H30.
            Dim expected As Integer = If(second = 0, 30, If(second > 30, second - 30, second))
            Assert.Equal(expected, g.pbAnswer.Image.Width)
            Assert.NotSame(CType(g.Controls("H" & expected), PictureBox).Image, g.pbAnswer.Image)
            Assert.Equal(0, g.Controls.GetChildIndex(g.pbAnswer))
        End Using
    End Sub

    <Fact>
    Public Sub ExitClosesOnlyThatGameWindow()
        Using f As New PsychicSevenBall.frmOpen
            f.Show()
            f.btnPlay.PerformClick()
            Dim g = Application.OpenForms.OfType(Of PsychicSevenBall.frmGame).Last()
            Tap(g.pbExit)
            Assert.True(g.IsDisposed)
            Assert.True(f.Visible)
        End Using
    End Sub

End Class
