<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOpen
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then components.Dispose()
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer. 
    'Do not modify it using the code editor.
    Friend WithEvents btnPlay As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents pb10 As System.Windows.Forms.PictureBox
    Friend WithEvents pb09 As System.Windows.Forms.PictureBox
    Friend WithEvents pb06 As System.Windows.Forms.PictureBox
    Friend WithEvents pb5 As System.Windows.Forms.PictureBox

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOpen))
        Me.btnPlay = New System.Windows.Forms.Button()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.pb10 = New System.Windows.Forms.PictureBox()
        Me.pb09 = New System.Windows.Forms.PictureBox()
        Me.pb06 = New System.Windows.Forms.PictureBox()
        Me.pb5 = New System.Windows.Forms.PictureBox()
        Me.SuspendLayout()
        '
        'btnPlay
        '
        Me.btnPlay.BackColor = System.Drawing.SystemColors.Highlight
        Me.btnPlay.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.btnPlay.Location = New System.Drawing.Point(5, 288)
        Me.btnPlay.Name = "btnPlay"
        Me.btnPlay.Size = New System.Drawing.Size(116, 30)
        Me.btnPlay.TabIndex = 40
        Me.btnPlay.Text = "To the Ball..."
        '
        'btnExit
        '
        Me.btnExit.BackColor = System.Drawing.SystemColors.Highlight
        Me.btnExit.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.btnExit.Location = New System.Drawing.Point(123, 288)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(116, 30)
        Me.btnExit.TabIndex = 41
        Me.btnExit.Text = "Exit"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Highlight
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label2.Location = New System.Drawing.Point(1, 53)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(238, 232)
        Me.Label2.Text = resources.GetString("Label2.Text")
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Highlight
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(4, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(233, 52)
        Me.Label1.Text = "Psychic Cue Ball" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Version 1.0a"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pb10
        '
        Me.pb10.Image = CType(resources.GetObject("pb10.Image"), System.Drawing.Image)
        Me.pb10.Location = New System.Drawing.Point(23, 22)
        Me.pb10.Name = "pb10"
        Me.pb10.Size = New System.Drawing.Size(28, 28)
        '
        'pb09
        '
        Me.pb09.Image = CType(resources.GetObject("pb09.Image"), System.Drawing.Image)
        Me.pb09.Location = New System.Drawing.Point(187, 22)
        Me.pb09.Name = "pb09"
        Me.pb09.Size = New System.Drawing.Size(27, 27)
        '
        'pb06
        '
        Me.pb06.Image = CType(resources.GetObject("pb06.Image"), System.Drawing.Image)
        Me.pb06.Location = New System.Drawing.Point(187, 177)
        Me.pb06.Name = "pb06"
        Me.pb06.Size = New System.Drawing.Size(28, 28)
        '
        'pb5
        '
        Me.pb5.Image = CType(resources.GetObject("pb5.Image"), System.Drawing.Image)
        Me.pb5.Location = New System.Drawing.Point(5, 154)
        Me.pb5.Name = "pb5"
        Me.pb5.Size = New System.Drawing.Size(26, 26)
        '
        'frmOpen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.SystemColors.Highlight
        Me.ClientSize = New System.Drawing.Size(240, 320)
        Me.Controls.Add(Me.pb5)
        Me.Controls.Add(Me.pb06)
        Me.Controls.Add(Me.pb09)
        Me.Controls.Add(Me.pb10)
        Me.Controls.Add(Me.btnPlay)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Name = "frmOpen"
        Me.Text = "Form1"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub

End Class
