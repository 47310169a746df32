''' <summary>
''' Clicking the ask picture shows an answer image chosen by the current clock second, and clicking
''' the exit picture closes the form. The ask handler reads the second, maps it onto one of thirty
''' source pictures H1 to H30, and assigns a clone of that picture's image to the answer box. It
''' keeps the image the answer box showed before, disposes it once the new one is in place, and then
''' moves the answer box to the top of the z-order. At load the answer box starts at the back of the
''' z-order, so sibling controls overlapping it cover it until the first ask click.
''' </summary>
Public Class frmGame

    Private Sub frmGame_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Until the first ask click, controls that overlap the answer box are drawn over it.
        pbAnswer.SendToBack()
    End Sub

    Private Sub pbExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbExit.Click
        ' Closing the form ends its lifetime, and its controls and their images are disposed with
        ' it.
        Me.Close()
    End Sub

    ''' <summary>
    ''' The choice depends only on the clock, so clicks within the same second show the same
    ''' picture, and the mapping repeats every thirty seconds.
    ''' </summary>
    Private Sub pbAsk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbAsk.Click
        ' ********************************* RANDOM SECOND SELECTOR *************************
        Dim Second As String = DateTime.Now.Second
        ' The old image is captured before the If replaces it, so it can still be reached and
        ' disposed afterwards; disposing it before the new assignment would leave the box pointing
        ' at a disposed image while it repaints.
        Dim PreviousAnswer As System.Drawing.Image = pbAnswer.Image

        ' ************************** display answer into response hourglass ***************
        If Second = "1" Then
            ' The second is stored as a string with no leading zero, giving "0" to "59". Seconds 1
            ' to 30 map straight to H1 to H30. Clone gives the answer box its own copy of the
            ' image rather than the H picture's instance; the copy it showed before is disposed below.
            pbAnswer.Image = H1.Image.Clone
        ElseIf Second = "2" Then
            pbAnswer.Image = H2.Image.Clone
        ElseIf Second = "3" Then
            pbAnswer.Image = H3.Image.Clone
        ElseIf Second = "4" Then
            pbAnswer.Image = H4.Image.Clone
        ElseIf Second = "5" Then
            pbAnswer.Image = H5.Image.Clone
        ElseIf Second = "6" Then
            pbAnswer.Image = H6.Image.Clone
        ElseIf Second = "7" Then
            pbAnswer.Image = H7.Image.Clone
        ElseIf Second = "8" Then
            pbAnswer.Image = H8.Image.Clone
        ElseIf Second = "9" Then
            pbAnswer.Image = H9.Image.Clone
        ElseIf Second = "10" Then
            pbAnswer.Image = H10.Image.Clone
        ElseIf Second = "11" Then
            pbAnswer.Image = H11.Image.Clone
        ElseIf Second = "12" Then
            pbAnswer.Image = H12.Image.Clone
        ElseIf Second = "13" Then
            pbAnswer.Image = H13.Image.Clone
        ElseIf Second = "14" Then
            pbAnswer.Image = H14.Image.Clone
        ElseIf Second = "15" Then
            pbAnswer.Image = H15.Image.Clone
        ElseIf Second = "16" Then
            pbAnswer.Image = H16.Image.Clone
        ElseIf Second = "17" Then
            pbAnswer.Image = H17.Image.Clone
        ElseIf Second = "18" Then
            pbAnswer.Image = H18.Image.Clone
        ElseIf Second = "19" Then
            pbAnswer.Image = H19.Image.Clone
        ElseIf Second = "20" Then
            pbAnswer.Image = H20.Image.Clone
        ElseIf Second = "21" Then
            pbAnswer.Image = H21.Image.Clone
        ElseIf Second = "22" Then
            pbAnswer.Image = H22.Image.Clone
        ElseIf Second = "23" Then
            pbAnswer.Image = H23.Image.Clone
        ElseIf Second = "24" Then
            pbAnswer.Image = H24.Image.Clone
        ElseIf Second = "25" Then
            pbAnswer.Image = H25.Image.Clone
        ElseIf Second = "26" Then
            pbAnswer.Image = H26.Image.Clone
        ElseIf Second = "27" Then
            pbAnswer.Image = H27.Image.Clone
        ElseIf Second = "28" Then
            pbAnswer.Image = H28.Image.Clone
        ElseIf Second = "29" Then
            pbAnswer.Image = H29.Image.Clone
        ElseIf Second = "30" Then
            pbAnswer.Image = H30.Image.Clone
        ElseIf Second = "31" Then
            ' Seconds 31 to 59 wrap back onto H1 to H29 by subtracting 30, so second 45 picks H15
            ' and second 59 picks H29.
            pbAnswer.Image = H1.Image.Clone
        ElseIf Second = "32" Then
            pbAnswer.Image = H2.Image.Clone
        ElseIf Second = "33" Then
            pbAnswer.Image = H3.Image.Clone
        ElseIf Second = "34" Then
            pbAnswer.Image = H4.Image.Clone
        ElseIf Second = "35" Then
            pbAnswer.Image = H5.Image.Clone
        ElseIf Second = "36" Then
            pbAnswer.Image = H6.Image.Clone
        ElseIf Second = "37" Then
            pbAnswer.Image = H7.Image.Clone
        ElseIf Second = "38" Then
            pbAnswer.Image = H8.Image.Clone
        ElseIf Second = "39" Then
            pbAnswer.Image = H9.Image.Clone
        ElseIf Second = "40" Then
            pbAnswer.Image = H10.Image.Clone
        ElseIf Second = "41" Then
            pbAnswer.Image = H11.Image.Clone
        ElseIf Second = "42" Then
            pbAnswer.Image = H12.Image.Clone
        ElseIf Second = "43" Then
            pbAnswer.Image = H13.Image.Clone
        ElseIf Second = "44" Then
            pbAnswer.Image = H14.Image.Clone
        ElseIf Second = "45" Then
            pbAnswer.Image = H15.Image.Clone
        ElseIf Second = "46" Then
            pbAnswer.Image = H16.Image.Clone
        ElseIf Second = "47" Then
            pbAnswer.Image = H17.Image.Clone
        ElseIf Second = "48" Then
            pbAnswer.Image = H18.Image.Clone
        ElseIf Second = "49" Then
            pbAnswer.Image = H19.Image.Clone
        ElseIf Second = "50" Then
            pbAnswer.Image = H20.Image.Clone
        ElseIf Second = "51" Then
            pbAnswer.Image = H21.Image.Clone
        ElseIf Second = "52" Then
            pbAnswer.Image = H22.Image.Clone
        ElseIf Second = "53" Then
            pbAnswer.Image = H23.Image.Clone
        ElseIf Second = "54" Then
            pbAnswer.Image = H24.Image.Clone
        ElseIf Second = "55" Then
            pbAnswer.Image = H25.Image.Clone
        ElseIf Second = "56" Then
            pbAnswer.Image = H26.Image.Clone
        ElseIf Second = "57" Then
            pbAnswer.Image = H27.Image.Clone
        ElseIf Second = "58" Then
            pbAnswer.Image = H28.Image.Clone
        ElseIf Second = "59" Then
            pbAnswer.Image = H29.Image.Clone
        ElseIf Second = "00" Then
            pbAnswer.Image = H30.Image.Clone
        ElseIf Second = "0" Then
            ' Second 0 picks H30, the same picture as second 30, so each of the sixty possible
            ' strings has a branch and the answer image is always replaced.
            pbAnswer.Image = H30.Image.Clone
        End If
        ' This runs only after the new clone has been assigned, so the answer box is never left
        ' showing the image being disposed.
        PreviousAnswer.Dispose()
        ' The net effect of this pair is that the answer box ends on top of sibling controls,
        ' reversing the SendToBack done at load.
        pbAnswer.SendToBack()
        pbAnswer.BringToFront()
    End Sub
End Class
