Imports System.Reflection
Imports バトル画面

''' <summary>A Form1 that takes keys as the form's own KeyPress event does.</summary>
Public Class KeyForm
    Inherits Form1
    ''' <summary>
    ''' Calling OnKeyPress directly runs the form's KeyPress handlers synchronously, as a typed
    ''' character would, without the form needing focus.
    ''' </summary>
    Public Sub Press(ByVal key As Char)
        OnKeyPress(New KeyPressEventArgs(key))
    End Sub
    Public Sub Tick(ByVal t As Timer)
        ' OnTick is not public, so reflection invokes it on the given timer; the Tick handler runs
        ' at once, whatever the timer's Interval or Enabled state.
        GetType(Timer).GetMethod("OnTick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(t, New Object() {EventArgs.Empty})
    End Sub
    ''' <summary>
    ''' Reads or writes a non-public instance field of Form1 by name; the setter hands SetValue a
    ''' boxed Long, so the field's type must accept a Long.
    ''' </summary>
    Public Property Field(ByVal name As String) As Long
        Get
            Return CLng(GetType(Form1).GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Me))
        End Get
        Set(ByVal value As Long)
            GetType(Form1).GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(Me, value)
        End Set
    End Property
    Public ReadOnly Property Targets As PictureBox()
        Get
            ' Index order matters: HitFollowsKeypadLayout presses 7,8,9,4,5,6,1,2,3 and expects
            ' index i to vanish, so PictureBox1 pairs with key 7 and PictureBox7 with key 1.
            Return New PictureBox() {PictureBox1, PictureBox2, PictureBox3, PictureBox4, PictureBox5, PictureBox6, PictureBox7, PictureBox8, PictureBox9}
        End Get
    End Property
    Public ReadOnly Property TargetTimers As Timer()
        Get
            ' Timer n pairs with PictureBox n, as TargetTimerBringsTargetBack shows for Timer7.
            Return New Timer() {Timer1, Timer2, Timer3, Timer4, Timer5, Timer6, Timer7, Timer8, Timer9}
        End Get
    End Property
End Class

Public Class Form1Tests
    Implements IDisposable
    ''' <summary>
    ''' Each test gets its own shown form, since xUnit builds a new instance of the class per test
    ''' and disposes it afterwards.
    ''' </summary>
    Private ReadOnly f As New KeyForm()

    Public Sub New()
        f.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        f.Dispose()
    End Sub

    <Fact>
    Public Sub StartShowsTargetsAndRunsTimers()
        Assert.All(f.Targets, Sub(p) Assert.True(p.Visible))
        Assert.Equal("You", f.Label1.Text)
        Assert.Equal("0", f.Label4.Text)
        Assert.True(f.Timer20.Enabled)
        Assert.All(f.TargetTimers, Sub(t) Assert.True(t.Enabled))
    End Sub

    <Fact>
    Public Sub ClockTickCountsSeconds()
        f.Tick(f.Timer20)
        Assert.Equal("1", f.Label5.Text)
        f.Tick(f.Timer20)
        Assert.Equal("2", f.Label5.Text)
    End Sub

    <Fact>
    Public Sub HitFollowsKeypadLayout()
        Dim keys = "789456123"
        For i = 0 To 8
            f.Press(keys(i))
            ' Each hit adds 10, so after the third key, 9, the score reads 30.
            Assert.Equal(CStr((i + 1) * 10), f.Label4.Text)
            For j = 0 To 8
                ' Only targets not yet hit, with an index above i, stay visible.
                Assert.Equal(j > i, f.Targets(j).Visible)
            Next
        Next
    End Sub

    <Fact>
    Public Sub MissOnHiddenTargetGoesBelowZero()
        f.PictureBox5.Visible = False
        f.Press("5"c)
        ' A press on a hidden target subtracts 10, and the score may go below zero.
        Assert.Equal("-10", f.Label4.Text)
        Assert.False(f.PictureBox5.Visible)
    End Sub

    <Fact>
    Public Sub TargetTimerBringsTargetBack()
        f.Press("1"c)
        Assert.False(f.PictureBox7.Visible)
        f.Tick(f.Timer7)
        Assert.True(f.PictureBox7.Visible)
    End Sub

    <Fact>
    Public Sub OtherKeysChangeNothing()
        f.Press("a"c)
        f.Press("0"c)
        Assert.Equal("0", f.Label4.Text)
        Assert.All(f.Targets, Sub(p) Assert.True(p.Visible))
    End Sub

    <Fact>
    Public Sub WinReportsTimeAndYesRetries()
        Dim seen As New List(Of String)
        ' Press blocks while the message boxes are shown; this timer's ticks still run and answer
        ' each box, recording its title, text, both labels and its buttons.
        Dim answer As New Timer With {.Interval = 200}
        AddHandler answer.Tick,
            Sub()
                For Each d As Form In Application.OpenForms
                    Dim buttons = d.Controls.OfType(Of Button)().ToArray()
                    If d IsNot f AndAlso buttons.Length > 0 Then
                        ' Mono's message box keeps its text in msgbox_text.
                        seen.Add(d.Text & "|" & d.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(d) & "|" & f.Label1.Text & "|" & f.Label4.Text & "|" & String.Join(",", buttons.Select(Function(b) b.Text)))
                        buttons.First(Function(b) b.Text = "OK" OrElse b.Text = "Yes").PerformClick()
                        Exit Sub
                    End If
                Next
            End Sub
        answer.Start()
        f.Field("time") = 42
        ' One hit takes 9990 to 10000, which ends the game and reports the preset 42 seconds.
        f.Field("youpoint") = 9990
        f.Press("8"c)
        answer.Dispose()
        Assert.Equal(New String() {"試合終了|42秒かかりました。|STAGE CLEAR!!|10000|OK", "part|再チェレンジしますか？|STAGE CLEAR!!|10000|Yes,No"}, seen)
        ' Answering Yes resets the score, the label and the time, and restarts the clock.
        Assert.Equal("0", f.Label4.Text)
        Assert.Equal("You", f.Label1.Text)
        Assert.Equal(0, f.Field("time"))
        Assert.True(f.Timer20.Enabled)
    End Sub
End Class
