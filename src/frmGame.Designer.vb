<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGame
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGame))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.pbAnswer = New System.Windows.Forms.PictureBox
        Me.pbExit = New System.Windows.Forms.PictureBox
        Me.pbAsk = New System.Windows.Forms.PictureBox
        Me.H1 = New System.Windows.Forms.PictureBox
        Me.H2 = New System.Windows.Forms.PictureBox
        Me.H3 = New System.Windows.Forms.PictureBox
        Me.H6 = New System.Windows.Forms.PictureBox
        Me.H5 = New System.Windows.Forms.PictureBox
        Me.H4 = New System.Windows.Forms.PictureBox
        Me.H9 = New System.Windows.Forms.PictureBox
        Me.H8 = New System.Windows.Forms.PictureBox
        Me.H7 = New System.Windows.Forms.PictureBox
        Me.H12 = New System.Windows.Forms.PictureBox
        Me.H11 = New System.Windows.Forms.PictureBox
        Me.H10 = New System.Windows.Forms.PictureBox
        Me.H15 = New System.Windows.Forms.PictureBox
        Me.H14 = New System.Windows.Forms.PictureBox
        Me.H13 = New System.Windows.Forms.PictureBox
        Me.H24 = New System.Windows.Forms.PictureBox
        Me.H23 = New System.Windows.Forms.PictureBox
        Me.H22 = New System.Windows.Forms.PictureBox
        Me.H26 = New System.Windows.Forms.PictureBox
        Me.H25 = New System.Windows.Forms.PictureBox
        Me.H21 = New System.Windows.Forms.PictureBox
        Me.H28 = New System.Windows.Forms.PictureBox
        Me.H30 = New System.Windows.Forms.PictureBox
        Me.H20 = New System.Windows.Forms.PictureBox
        Me.H29 = New System.Windows.Forms.PictureBox
        Me.H27 = New System.Windows.Forms.PictureBox
        Me.H19 = New System.Windows.Forms.PictureBox
        Me.H18 = New System.Windows.Forms.PictureBox
        Me.H17 = New System.Windows.Forms.PictureBox
        Me.H16 = New System.Windows.Forms.PictureBox
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(240, 320)
        '
        'pbAnswer
        '
        Me.pbAnswer.Image = CType(resources.GetObject("pbAnswer.Image"), System.Drawing.Image)
        Me.pbAnswer.Location = New System.Drawing.Point(84, 96)
        Me.pbAnswer.Name = "pbAnswer"
        Me.pbAnswer.Size = New System.Drawing.Size(80, 80)
        '
        'pbExit
        '
        Me.pbExit.Image = CType(resources.GetObject("pbExit.Image"), System.Drawing.Image)
        Me.pbExit.Location = New System.Drawing.Point(215, 4)
        Me.pbExit.Name = "pbExit"
        Me.pbExit.Size = New System.Drawing.Size(21, 21)
        '
        'pbAsk
        '
        Me.pbAsk.Image = CType(resources.GetObject("pbAsk.Image"), System.Drawing.Image)
        Me.pbAsk.Location = New System.Drawing.Point(80, 267)
        Me.pbAsk.Name = "pbAsk"
        Me.pbAsk.Size = New System.Drawing.Size(80, 28)
        '
        'H1
        '
        Me.H1.Image = CType(resources.GetObject("H1.Image"), System.Drawing.Image)
        Me.H1.Location = New System.Drawing.Point(12, 10)
        Me.H1.Name = "H1"
        Me.H1.Size = New System.Drawing.Size(80, 80)
        '
        'H2
        '
        Me.H2.Image = CType(resources.GetObject("H2.Image"), System.Drawing.Image)
        Me.H2.Location = New System.Drawing.Point(80, 10)
        Me.H2.Name = "H2"
        Me.H2.Size = New System.Drawing.Size(80, 80)
        '
        'H3
        '
        Me.H3.Image = CType(resources.GetObject("H3.Image"), System.Drawing.Image)
        Me.H3.Location = New System.Drawing.Point(146, 10)
        Me.H3.Name = "H3"
        Me.H3.Size = New System.Drawing.Size(80, 80)
        '
        'H6
        '
        Me.H6.Image = CType(resources.GetObject("H6.Image"), System.Drawing.Image)
        Me.H6.Location = New System.Drawing.Point(146, 44)
        Me.H6.Name = "H6"
        Me.H6.Size = New System.Drawing.Size(80, 80)
        '
        'H5
        '
        Me.H5.Image = CType(resources.GetObject("H5.Image"), System.Drawing.Image)
        Me.H5.Location = New System.Drawing.Point(80, 44)
        Me.H5.Name = "H5"
        Me.H5.Size = New System.Drawing.Size(80, 80)
        '
        'H4
        '
        Me.H4.Image = CType(resources.GetObject("H4.Image"), System.Drawing.Image)
        Me.H4.Location = New System.Drawing.Point(12, 44)
        Me.H4.Name = "H4"
        Me.H4.Size = New System.Drawing.Size(80, 80)
        '
        'H9
        '
        Me.H9.Image = CType(resources.GetObject("H9.Image"), System.Drawing.Image)
        Me.H9.Location = New System.Drawing.Point(146, 78)
        Me.H9.Name = "H9"
        Me.H9.Size = New System.Drawing.Size(80, 80)
        '
        'H8
        '
        Me.H8.Image = CType(resources.GetObject("H8.Image"), System.Drawing.Image)
        Me.H8.Location = New System.Drawing.Point(80, 78)
        Me.H8.Name = "H8"
        Me.H8.Size = New System.Drawing.Size(80, 80)
        '
        'H7
        '
        Me.H7.Image = CType(resources.GetObject("H7.Image"), System.Drawing.Image)
        Me.H7.Location = New System.Drawing.Point(12, 78)
        Me.H7.Name = "H7"
        Me.H7.Size = New System.Drawing.Size(80, 80)
        '
        'H12
        '
        Me.H12.Image = CType(resources.GetObject("H12.Image"), System.Drawing.Image)
        Me.H12.Location = New System.Drawing.Point(146, 108)
        Me.H12.Name = "H12"
        Me.H12.Size = New System.Drawing.Size(80, 80)
        '
        'H11
        '
        Me.H11.Image = CType(resources.GetObject("H11.Image"), System.Drawing.Image)
        Me.H11.Location = New System.Drawing.Point(80, 108)
        Me.H11.Name = "H11"
        Me.H11.Size = New System.Drawing.Size(80, 80)
        '
        'H10
        '
        Me.H10.Image = CType(resources.GetObject("H10.Image"), System.Drawing.Image)
        Me.H10.Location = New System.Drawing.Point(12, 108)
        Me.H10.Name = "H10"
        Me.H10.Size = New System.Drawing.Size(80, 80)
        '
        'H15
        '
        Me.H15.Image = CType(resources.GetObject("H15.Image"), System.Drawing.Image)
        Me.H15.Location = New System.Drawing.Point(146, 143)
        Me.H15.Name = "H15"
        Me.H15.Size = New System.Drawing.Size(80, 80)
        '
        'H14
        '
        Me.H14.Image = CType(resources.GetObject("H14.Image"), System.Drawing.Image)
        Me.H14.Location = New System.Drawing.Point(80, 143)
        Me.H14.Name = "H14"
        Me.H14.Size = New System.Drawing.Size(80, 80)
        '
        'H13
        '
        Me.H13.Image = CType(resources.GetObject("H13.Image"), System.Drawing.Image)
        Me.H13.Location = New System.Drawing.Point(12, 143)
        Me.H13.Name = "H13"
        Me.H13.Size = New System.Drawing.Size(80, 80)
        '
        'H24
        '
        Me.H24.Image = CType(resources.GetObject("H24.Image"), System.Drawing.Image)
        Me.H24.Location = New System.Drawing.Point(147, 187)
        Me.H24.Name = "H24"
        Me.H24.Size = New System.Drawing.Size(80, 80)
        '
        'H23
        '
        Me.H23.Image = CType(resources.GetObject("H23.Image"), System.Drawing.Image)
        Me.H23.Location = New System.Drawing.Point(81, 187)
        Me.H23.Name = "H23"
        Me.H23.Size = New System.Drawing.Size(80, 80)
        '
        'H22
        '
        Me.H22.Image = CType(resources.GetObject("H22.Image"), System.Drawing.Image)
        Me.H22.Location = New System.Drawing.Point(13, 187)
        Me.H22.Name = "H22"
        Me.H22.Size = New System.Drawing.Size(80, 80)
        '
        'H26
        '
        Me.H26.Image = CType(resources.GetObject("H26.Image"), System.Drawing.Image)
        Me.H26.Location = New System.Drawing.Point(147, 152)
        Me.H26.Name = "H26"
        Me.H26.Size = New System.Drawing.Size(80, 80)
        '
        'H25
        '
        Me.H25.Image = CType(resources.GetObject("H25.Image"), System.Drawing.Image)
        Me.H25.Location = New System.Drawing.Point(81, 152)
        Me.H25.Name = "H25"
        Me.H25.Size = New System.Drawing.Size(80, 80)
        '
        'H21
        '
        Me.H21.Image = CType(resources.GetObject("H21.Image"), System.Drawing.Image)
        Me.H21.Location = New System.Drawing.Point(13, 152)
        Me.H21.Name = "H21"
        Me.H21.Size = New System.Drawing.Size(80, 80)
        '
        'H28
        '
        Me.H28.Image = CType(resources.GetObject("H28.Image"), System.Drawing.Image)
        Me.H28.Location = New System.Drawing.Point(147, 122)
        Me.H28.Name = "H28"
        Me.H28.Size = New System.Drawing.Size(80, 80)
        '
        'H30
        '
        Me.H30.Image = CType(resources.GetObject("H30.Image"), System.Drawing.Image)
        Me.H30.Location = New System.Drawing.Point(81, 122)
        Me.H30.Name = "H30"
        Me.H30.Size = New System.Drawing.Size(80, 80)
        '
        'H20
        '
        Me.H20.Image = CType(resources.GetObject("H20.Image"), System.Drawing.Image)
        Me.H20.Location = New System.Drawing.Point(13, 122)
        Me.H20.Name = "H20"
        Me.H20.Size = New System.Drawing.Size(80, 80)
        '
        'H29
        '
        Me.H29.Image = CType(resources.GetObject("H29.Image"), System.Drawing.Image)
        Me.H29.Location = New System.Drawing.Point(147, 88)
        Me.H29.Name = "H29"
        Me.H29.Size = New System.Drawing.Size(80, 80)
        '
        'H27
        '
        Me.H27.Image = CType(resources.GetObject("H27.Image"), System.Drawing.Image)
        Me.H27.Location = New System.Drawing.Point(81, 88)
        Me.H27.Name = "H27"
        Me.H27.Size = New System.Drawing.Size(80, 80)
        '
        'H19
        '
        Me.H19.Image = CType(resources.GetObject("H19.Image"), System.Drawing.Image)
        Me.H19.Location = New System.Drawing.Point(13, 88)
        Me.H19.Name = "H19"
        Me.H19.Size = New System.Drawing.Size(80, 80)
        '
        'H18
        '
        Me.H18.Image = CType(resources.GetObject("H18.Image"), System.Drawing.Image)
        Me.H18.Location = New System.Drawing.Point(147, 54)
        Me.H18.Name = "H18"
        Me.H18.Size = New System.Drawing.Size(80, 80)
        '
        'H17
        '
        Me.H17.Image = CType(resources.GetObject("H17.Image"), System.Drawing.Image)
        Me.H17.Location = New System.Drawing.Point(81, 54)
        Me.H17.Name = "H17"
        Me.H17.Size = New System.Drawing.Size(80, 80)
        '
        'H16
        '
        Me.H16.Image = CType(resources.GetObject("H16.Image"), System.Drawing.Image)
        Me.H16.Location = New System.Drawing.Point(13, 54)
        Me.H16.Name = "H16"
        Me.H16.Size = New System.Drawing.Size(80, 80)
        '
        'frmGame
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 320)
        Me.Controls.Add(Me.pbAsk)
        Me.Controls.Add(Me.pbExit)
        Me.Controls.Add(Me.pbAnswer)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.H15)
        Me.Controls.Add(Me.H14)
        Me.Controls.Add(Me.H13)
        Me.Controls.Add(Me.H12)
        Me.Controls.Add(Me.H11)
        Me.Controls.Add(Me.H10)
        Me.Controls.Add(Me.H9)
        Me.Controls.Add(Me.H8)
        Me.Controls.Add(Me.H7)
        Me.Controls.Add(Me.H6)
        Me.Controls.Add(Me.H5)
        Me.Controls.Add(Me.H4)
        Me.Controls.Add(Me.H3)
        Me.Controls.Add(Me.H2)
        Me.Controls.Add(Me.H1)
        Me.Controls.Add(Me.H16)
        Me.Controls.Add(Me.H17)
        Me.Controls.Add(Me.H18)
        Me.Controls.Add(Me.H19)
        Me.Controls.Add(Me.H20)
        Me.Controls.Add(Me.H21)
        Me.Controls.Add(Me.H22)
        Me.Controls.Add(Me.H24)
        Me.Controls.Add(Me.H23)
        Me.Controls.Add(Me.H26)
        Me.Controls.Add(Me.H25)
        Me.Controls.Add(Me.H27)
        Me.Controls.Add(Me.H28)
        Me.Controls.Add(Me.H29)
        Me.Controls.Add(Me.H30)
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Name = "frmGame"
        Me.Text = "frmGame"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents pbAnswer As System.Windows.Forms.PictureBox
    Friend WithEvents pbExit As System.Windows.Forms.PictureBox
    Friend WithEvents pbAsk As System.Windows.Forms.PictureBox
    Friend WithEvents H1 As System.Windows.Forms.PictureBox
    Friend WithEvents H2 As System.Windows.Forms.PictureBox
    Friend WithEvents H3 As System.Windows.Forms.PictureBox
    Friend WithEvents H6 As System.Windows.Forms.PictureBox
    Friend WithEvents H5 As System.Windows.Forms.PictureBox
    Friend WithEvents H4 As System.Windows.Forms.PictureBox
    Friend WithEvents H9 As System.Windows.Forms.PictureBox
    Friend WithEvents H8 As System.Windows.Forms.PictureBox
    Friend WithEvents H7 As System.Windows.Forms.PictureBox
    Friend WithEvents H12 As System.Windows.Forms.PictureBox
    Friend WithEvents H11 As System.Windows.Forms.PictureBox
    Friend WithEvents H10 As System.Windows.Forms.PictureBox
    Friend WithEvents H15 As System.Windows.Forms.PictureBox
    Friend WithEvents H14 As System.Windows.Forms.PictureBox
    Friend WithEvents H13 As System.Windows.Forms.PictureBox
    Friend WithEvents H24 As System.Windows.Forms.PictureBox
    Friend WithEvents H23 As System.Windows.Forms.PictureBox
    Friend WithEvents H22 As System.Windows.Forms.PictureBox
    Friend WithEvents H26 As System.Windows.Forms.PictureBox
    Friend WithEvents H25 As System.Windows.Forms.PictureBox
    Friend WithEvents H21 As System.Windows.Forms.PictureBox
    Friend WithEvents H28 As System.Windows.Forms.PictureBox
    Friend WithEvents H30 As System.Windows.Forms.PictureBox
    Friend WithEvents H20 As System.Windows.Forms.PictureBox
    Friend WithEvents H29 As System.Windows.Forms.PictureBox
    Friend WithEvents H27 As System.Windows.Forms.PictureBox
    Friend WithEvents H19 As System.Windows.Forms.PictureBox
    Friend WithEvents H18 As System.Windows.Forms.PictureBox
    Friend WithEvents H17 As System.Windows.Forms.PictureBox
    Friend WithEvents H16 As System.Windows.Forms.PictureBox
End Class
