''' <summary>
''' Start screen that opens a game window on each Play click; it is the main form, so closing it
''' ends the program.
''' </summary>
Public Class frmOpen

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Close()

    End Sub

    Private Sub btnPlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPlay.Click
        ' Each click creates another instance, so several game windows can be open at once.
        Dim f As New frmGame
        f.Show()

    End Sub

    Public Shared Sub Main()
        Application.Run(My.Forms.frmOpen)
    End Sub 'Main

End Class
