''' <summary>
''' Runs a keyboard reaction game on one form, where nine picture boxes each pop up on their own
''' timer and a digit key hides one of them. The keys follow the numeric keypad layout: 7, 8 and 9
''' map to PictureBox1 to 3, 4, 5 and 6 to PictureBox4 to 6, and 1, 2 and 3 to PictureBox7 to 9.
''' Hitting a showing box adds 10 points and pressing on a hidden one takes 10 away, and Label4
''' shows the score. Timer20 counts ticks into Label5 until the score reaches 10000, and then the
''' player either restarts or the program exits.
''' </summary>
Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    Public Sub New()
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化処理を追加します。

    End Sub

    ''' <summary>
    ''' Entry point that starts the message loop on a new Form1, and the loop runs until the form
    ''' closes or the program hits End.
    ''' </summary>
    Public Shared Sub Main()
        System.Windows.Forms.Application.Run(New Form1())
    End Sub

    ''' <summary>
    ''' Score shown in Label4. It starts at 0 and moves only in steps of 10, so it is always a
    ''' multiple of 10 and can go below zero after misses.
    ''' </summary>
    Dim youpoint As Long
    ''' <summary>
    ''' Count of Timer20 ticks since the last load or restart, shown in Label5 and reported in the
    ''' end-of-game message.
    ''' </summary>
    Dim time As Long

#End Region
    ''' <summary>
    ''' Each of the nine timers only ever makes its own box visible, and only a key press hides it
    ''' again. The box then stays up for the player until its timer's next tick.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If PictureBox1.Visible = False Then
            PictureBox1.Visible = True
        End If
    End Sub
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        If PictureBox2.Visible = False Then
            PictureBox2.Visible = True
        End If
    End Sub

    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        If PictureBox3.Visible = False Then
            PictureBox3.Visible = True
        End If
    End Sub

    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        If PictureBox4.Visible = False Then
            PictureBox4.Visible = True
        End If
    End Sub

    Private Sub Timer5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5.Tick
        If PictureBox5.Visible = False Then
            PictureBox5.Visible = True
        End If
    End Sub

    Private Sub Timer6_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer6.Tick
        If PictureBox6.Visible = False Then
            PictureBox6.Visible = True
        End If
    End Sub

    Private Sub Timer7_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer7.Tick
        If PictureBox7.Visible = False Then
            PictureBox7.Visible = True
        End If
    End Sub

    Private Sub Timer8_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer8.Tick
        If PictureBox8.Visible = False Then
            PictureBox8.Visible = True
        End If
    End Sub

    Private Sub Timer9_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer9.Tick
        If PictureBox9.Visible = False Then
            PictureBox9.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Resets the tick counter and score label at startup, and Label5 keeps its designer text until
    ''' Timer20 first ticks.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        time = 0
        Label4.Text = CStr(0)
    End Sub

    ''' <summary>
    ''' Each tick adds one, so with the counter starting from 0 the label reads 1 after the first
    ''' tick and so on.
    ''' </summary>
    Private Sub Timer20_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer20.Tick
        time = time + 1
        Label5.Text = CStr(time)
    End Sub

    ''' <summary>
    ''' Each key is checked in a separate If, but a key press carries one character, so at most one
    ''' block runs. Keys other than 1 to 9 change nothing.
    ''' </summary>
    Private Sub Form1_keypress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress
        If CStr(e.KeyChar) = "7" Then
            If PictureBox1.Visible Then
                PictureBox1.Visible = False
                youpoint = youpoint + 10
                ' A hit is the only way the score rises, and it rises by 10 from a multiple of 10,
                ' so the score can only reach 10000 on a hit and the equality test cannot be
                ' skipped over. For example, 999 net hits take it from 0 to 9990, and the next hit
                ' lands exactly on 10000.
                If youpoint = 10000 Then
                    Timer20.Enabled = False
                    ' The message reports the tick count as seconds, and it appears before the
                    ' retry prompt.
                    MsgBox(CStr(time) & "秒かかりました。", 0, "試合終了")
                    ' Choosing Yes zeroes the score and counter and restarts Timer20, while the
                    ' box timers keep running untouched. Choosing No runs End, which stops the
                    ' program at once.
                    If MsgBox("再チェレンジしますか？", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                        time = 0
                        Label4.Text = CStr(0)
                        youpoint = 0
                        Timer20.Enabled = True
                    Else
                        End
                    End If
                End If
            ElseIf PictureBox1.Visible = False Then
                ' Pressing the key while its box is hidden costs 10 points, so a score of 0
                ' becomes -10.
                youpoint = youpoint - 10
            End If
            ' Refreshes the score on every 7 press, so after a restart it shows 0 again.
            Label4.Text = CStr(youpoint)
        End If
        ' Follows the same hit and miss rules as the 7 key, but on reaching 10000 it also shows
        ' the full score and a clear message in Label1.
        If CStr(e.KeyChar) = "8" Then
            If PictureBox2.Visible Then
                PictureBox2.Visible = False
                youpoint = youpoint + 10
                If youpoint = 10000 Then
                    Label4.Text = CStr(10000)
                    Label1.Text = "STAGE CLEAR!!"
                    Timer20.Enabled = False
                    MsgBox(CStr(time) & "秒かかりました。", 0, "試合終了")
                    If MsgBox("再チェレンジしますか？", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                        time = 0
                        Label4.Text = CStr(0)
                        youpoint = 0
                        ' On restart Label1 is set back to its playing text, and this happens only
                        ' in this key's branch.
                        Label1.Text = "You"
                        Timer20.Enabled = True
                    Else
                        End
                    End If
                End If
            ElseIf PictureBox2.Visible = False Then
                youpoint = youpoint - 10
            End If
            Label4.Text = CStr(youpoint)
        End If

        ' The 9 key hits or misses PictureBox3 with the same scoring and end-of-game handling.
        If CStr(e.KeyChar) = "9" Then
            If PictureBox3.Visible Then
                PictureBox3.Visible = False
                youpoint = youpoint + 10
                If youpoint = 10000 Then
                    Timer20.Enabled = False
                    MsgBox(CStr(time) & "秒かかりました。", 0, "試合終了")
                    If MsgBox("再チェレンジしますか？", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                        time = 0
                        Label4.Text = CStr(0)
                        youpoint = 0
                        Timer20.Enabled = True
                    Else
                        End
                    End If
                End If
            ElseIf PictureBox3.Visible = False Then
                youpoint = youpoint - 10
            End If
            Label4.Text = CStr(youpoint)
        End If
        ' The 4 key starts the middle row and works on PictureBox4.
        If CStr(e.KeyChar) = "4" Then
            If PictureBox4.Visible Then
                PictureBox4.Visible = False
                youpoint = youpoint + 10
                If youpoint = 10000 Then
                    Timer20.Enabled = False
                    MsgBox(CStr(time) & "秒かかりました。", 0, "試合終了")
                    If MsgBox("再チェレンジしますか？", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                        time = 0
                        Label4.Text = CStr(0)
                        youpoint = 0
                        Timer20.Enabled = True
                    Else
                        End
                    End If
                End If
            ElseIf PictureBox4.Visible = False Then
                youpoint = youpoint - 10
            End If
            Label4.Text = CStr(youpoint)
        End If
        ' The 5 key works on PictureBox5, the centre of the 3 by 3 layout.
        If CStr(e.KeyChar) = "5" Then
            If PictureBox5.Visible Then
                PictureBox5.Visible = False
                youpoint = youpoint + 10
                If youpoint = 10000 Then
                    Timer20.Enabled = False
                    MsgBox(CStr(time) & "秒かかりました。", 0, "試合終了")
                    If MsgBox("再チェレンジしますか？", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                        time = 0
                        Label4.Text = CStr(0)
                        youpoint = 0
                        Timer20.Enabled = True
                    Else
                        End
                    End If
                End If
            ElseIf PictureBox5.Visible = False Then
                youpoint = youpoint - 10
            End If
            Label4.Text = CStr(youpoint)
        End If
        ' The 6 key works on PictureBox6 and ends the middle row.
        If CStr(e.KeyChar) = "6" Then
            If PictureBox6.Visible Then
                PictureBox6.Visible = False
                youpoint = youpoint + 10
                If youpoint = 10000 Then
                    Timer20.Enabled = False
                    MsgBox(CStr(time) & "秒かかりました。", 0, "試合終了")
                    If MsgBox("再チェレンジしますか？", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                        time = 0
                        Label4.Text = CStr(0)
                        youpoint = 0
                        Timer20.Enabled = True
                    Else
                        End
                    End If
                End If
            ElseIf PictureBox6.Visible = False Then
                youpoint = youpoint - 10
            End If
            Label4.Text = CStr(youpoint)
        End If
        ' The 1 key starts the bottom row and works on PictureBox7.
        If CStr(e.KeyChar) = "1" Then
            If PictureBox7.Visible Then
                PictureBox7.Visible = False
                youpoint = youpoint + 10
                If youpoint = 10000 Then
                    Timer20.Enabled = False
                    MsgBox(CStr(time) & "秒かかりました。", 0, "試合終了")
                    If MsgBox("再チェレンジしますか？", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                        time = 0
                        Label4.Text = CStr(0)
                        youpoint = 0
                        Timer20.Enabled = True
                    Else
                        End
                    End If
                End If
            ElseIf PictureBox7.Visible = False Then
                youpoint = youpoint - 10
            End If
            Label4.Text = CStr(youpoint)
        End If
        ' The 2 key works on PictureBox8.
        If CStr(e.KeyChar) = "2" Then
            If PictureBox8.Visible Then
                PictureBox8.Visible = False
                youpoint = youpoint + 10
                If youpoint = 10000 Then
                    Timer20.Enabled = False
                    MsgBox(CStr(time) & "秒かかりました。", 0, "試合終了")
                    If MsgBox("再チェレンジしますか？", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                        time = 0
                        Label4.Text = CStr(0)
                        youpoint = 0
                        Timer20.Enabled = True
                    Else
                        End
                    End If
                End If
            ElseIf PictureBox8.Visible = False Then
                youpoint = youpoint - 10
            End If
            Label4.Text = CStr(youpoint)
        End If
        ' The 3 key works on PictureBox9, the last of the nine boxes.
        If CStr(e.KeyChar) = "3" Then
            If PictureBox9.Visible Then
                PictureBox9.Visible = False
                youpoint = youpoint + 10
                If youpoint = 10000 Then
                    Timer20.Enabled = False
                    MsgBox(CStr(time) & "秒かかりました。", 0, "試合終了")
                    If MsgBox("再チェレンジしますか？", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                        time = 0
                        Label4.Text = CStr(0)
                        youpoint = 0
                        Timer20.Enabled = True
                    Else
                        End
                    End If
                End If
            ElseIf PictureBox9.Visible = False Then
                youpoint = youpoint - 10
            End If
            Label4.Text = CStr(youpoint)
        End If
    End Sub
End Class
