Partial Class Form1
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Timer20 As System.Windows.Forms.Timer
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents Timer9 As System.Windows.Forms.Timer
    Friend WithEvents Timer8 As System.Windows.Forms.Timer
    Friend WithEvents Timer7 As System.Windows.Forms.Timer
    Friend WithEvents Timer4 As System.Windows.Forms.Timer
    Friend WithEvents Timer6 As System.Windows.Forms.Timer
    Friend WithEvents Timer5 As System.Windows.Forms.Timer
    Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.PictureBox10 = New System.Windows.Forms.PictureBox
        Me.PictureBox11 = New System.Windows.Forms.PictureBox
        Me.PictureBox12 = New System.Windows.Forms.PictureBox
        Me.PictureBox13 = New System.Windows.Forms.PictureBox
        Me.PictureBox14 = New System.Windows.Forms.PictureBox
        Me.PictureBox15 = New System.Windows.Forms.PictureBox
        Me.PictureBox16 = New System.Windows.Forms.PictureBox
        Me.PictureBox17 = New System.Windows.Forms.PictureBox
        Me.PictureBox18 = New System.Windows.Forms.PictureBox
        Me.PictureBox19 = New System.Windows.Forms.PictureBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer5 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer6 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer7 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer8 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer9 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer20 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        Me.PictureBox1.BackColor = System.Drawing.Color.Red
        Me.PictureBox1.Location = New System.Drawing.Point(20, 50)
        Me.PictureBox1.Size = New System.Drawing.Size(80, 80)
        Me.PictureBox2.BackColor = System.Drawing.Color.Red
        Me.PictureBox2.Location = New System.Drawing.Point(120, 50)
        Me.PictureBox2.Size = New System.Drawing.Size(80, 80)
        Me.PictureBox3.BackColor = System.Drawing.Color.Red
        Me.PictureBox3.Location = New System.Drawing.Point(220, 50)
        Me.PictureBox3.Size = New System.Drawing.Size(80, 80)
        Me.PictureBox4.BackColor = System.Drawing.Color.Red
        Me.PictureBox4.Location = New System.Drawing.Point(20, 150)
        Me.PictureBox4.Size = New System.Drawing.Size(80, 80)
        Me.PictureBox5.BackColor = System.Drawing.Color.Red
        Me.PictureBox5.Location = New System.Drawing.Point(120, 150)
        Me.PictureBox5.Size = New System.Drawing.Size(80, 80)
        Me.PictureBox6.BackColor = System.Drawing.Color.Red
        Me.PictureBox6.Location = New System.Drawing.Point(220, 150)
        Me.PictureBox6.Size = New System.Drawing.Size(80, 80)
        Me.PictureBox7.BackColor = System.Drawing.Color.Red
        Me.PictureBox7.Location = New System.Drawing.Point(20, 250)
        Me.PictureBox7.Size = New System.Drawing.Size(80, 80)
        Me.PictureBox8.BackColor = System.Drawing.Color.Red
        Me.PictureBox8.Location = New System.Drawing.Point(120, 250)
        Me.PictureBox8.Size = New System.Drawing.Size(80, 80)
        Me.PictureBox9.BackColor = System.Drawing.Color.Red
        Me.PictureBox9.Location = New System.Drawing.Point(220, 250)
        Me.PictureBox9.Size = New System.Drawing.Size(80, 80)
        Me.PictureBox10.Location = New System.Drawing.Point(20, 350)
        Me.PictureBox10.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox11.Location = New System.Drawing.Point(50, 350)
        Me.PictureBox11.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox12.Location = New System.Drawing.Point(80, 350)
        Me.PictureBox12.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox13.Location = New System.Drawing.Point(110, 350)
        Me.PictureBox13.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox14.Location = New System.Drawing.Point(140, 350)
        Me.PictureBox14.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox15.Location = New System.Drawing.Point(170, 350)
        Me.PictureBox15.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox16.Location = New System.Drawing.Point(200, 350)
        Me.PictureBox16.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox17.Location = New System.Drawing.Point(230, 350)
        Me.PictureBox17.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox18.Location = New System.Drawing.Point(260, 350)
        Me.PictureBox18.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox19.Location = New System.Drawing.Point(290, 350)
        Me.PictureBox19.Size = New System.Drawing.Size(24, 24)
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(20, 15)
        Me.Label1.Text = "You"
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(80, 15)
        Me.Label2.Text = "得点"
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(130, 15)
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(200, 15)
        Me.Label8.Text = "時間"
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(250, 15)
        Me.Label5.Text = "0"
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(300, 15)
        Me.Label9.Text = "秒"
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 700
        Me.Timer2.Enabled = True
        Me.Timer2.Interval = 800
        Me.Timer3.Enabled = True
        Me.Timer3.Interval = 900
        Me.Timer4.Enabled = True
        Me.Timer4.Interval = 1000
        Me.Timer5.Enabled = True
        Me.Timer5.Interval = 1100
        Me.Timer6.Enabled = True
        Me.Timer6.Interval = 1200
        Me.Timer7.Enabled = True
        Me.Timer7.Interval = 1300
        Me.Timer8.Enabled = True
        Me.Timer8.Interval = 1400
        Me.Timer9.Enabled = True
        Me.Timer9.Interval = 1500
        Me.Timer20.Enabled = True
        Me.Timer20.Interval = 1000
        Me.ClientSize = New System.Drawing.Size(340, 390)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.PictureBox9)
        Me.Controls.Add(Me.PictureBox10)
        Me.Controls.Add(Me.PictureBox11)
        Me.Controls.Add(Me.PictureBox12)
        Me.Controls.Add(Me.PictureBox13)
        Me.Controls.Add(Me.PictureBox14)
        Me.Controls.Add(Me.PictureBox15)
        Me.Controls.Add(Me.PictureBox16)
        Me.Controls.Add(Me.PictureBox17)
        Me.Controls.Add(Me.PictureBox18)
        Me.Controls.Add(Me.PictureBox19)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label9)
        Me.Text = "バトル画面"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

End Class
