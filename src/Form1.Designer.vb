<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.My.Resources.portee180
        Me.PictureBox1.Location = New System.Drawing.Point(12, 12)
        Me.PictureBox1.Size = New System.Drawing.Size(180, 90)
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = Global.My.Resources.tab180
        Me.PictureBox2.Location = New System.Drawing.Point(198, 12)
        Me.PictureBox2.Size = New System.Drawing.Size(180, 90)
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = Global.My.Resources.griv180
        Me.PictureBox3.Location = New System.Drawing.Point(384, 12)
        Me.PictureBox3.Size = New System.Drawing.Size(180, 90)
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = Global.My.Resources.plan5
        Me.PictureBox4.Location = New System.Drawing.Point(570, 12)
        Me.PictureBox4.Size = New System.Drawing.Size(180, 90)
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(12, 108)
        Me.Button1.Size = New System.Drawing.Size(180, 23)
        Me.Button1.Text = "la440"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(198, 108)
        Me.Button2.Size = New System.Drawing.Size(180, 23)
        Me.Button2.Text = "CHECKBAS"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(384, 108)
        Me.Button3.Size = New System.Drawing.Size(180, 23)
        Me.Button3.Text = "CHECKTT"
        '
        'Form1
        '
        Me.ClientSize = New System.Drawing.Size(762, 143)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Text = "lecteur1"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
End Class
