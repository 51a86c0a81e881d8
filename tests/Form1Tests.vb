' Drives Form1 as the program does: the form is shown, the buttons and menu items are clicked and
' the real Timer ticks, at 10 ms. A second timer closes each message box and keeps its text.
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' Each test runs against its own Form1, and Dispose releases it and the closer.
    ''' </summary>
    Private ReadOnly form As New Form1
    Private ReadOnly boxes As New List(Of String)
    ''' <summary>
    ''' The closer is created on the test thread, so it still ticks while a message box's modal loop
    ''' blocks PerformClick. That lets the box text land in boxes before the click returns.
    ''' </summary>
    Private ReadOnly closer As New Timer With {.Interval = 20}

    Public Sub New()
        ' The interval is set before Show, so a 2-minute countdown of 120 ticks takes about 1.2 s
        ' instead of 2 minutes.
        form.Timer.Interval = 10
        form.Show()
        AddHandler closer.Tick, AddressOf CloseBox
        closer.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        closer.Dispose()
        form.Dispose()
    End Sub

    Private Sub CloseBox(ByVal sender As Object, ByVal e As EventArgs)
        ' Any open form other than the tested one is taken as the message box.
        For Each box As Form In Application.OpenForms
            If box IsNot form Then
                ' The box text is read from the box type's private msgbox_text field. Exit For
                ' follows Close because closing changes Application.OpenForms while it is being
                ' enumerated.
                boxes.Add(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box))
                box.Close()
                Exit For
            End If
        Next
    End Sub

    Private Sub PumpUntil(ByVal done As Func(Of Boolean))
        ' PumpUntil gives up after 20 s without failing, and the assertions that follow report
        ' what went wrong.
        Dim limit As Date = Now.AddSeconds(20)
        Do Until done() OrElse Now > limit
            Application.DoEvents()
            Threading.Thread.Sleep(1)
        Loop
    End Sub

    Private Sub Start(ByVal minutes As String, ByVal fromMenu As Boolean)
        form.ComboBox1.Text = minutes
        If fromMenu Then form.MenuItem2.PerformClick() Else form.startstopbutton.PerformClick()
    End Sub

    <Theory, InlineData(False), InlineData(True)>
    Public Sub StartNeedsMinutesThenSetsTheCountdown(ByVal fromMenu As Boolean)
        ' Each invalid entry must raise exactly one box and leave the timer off. Clearing boxes
        ' keeps the entries from adding up.
        For Each minutes As String In {"▼", "", "ラーメン", "0"}
            Start(minutes, fromMenu)
            Assert.Equal({"時間を設定してください。"}, boxes)
            Assert.False(form.Timer.Enabled)
            boxes.Clear()
        Next

        Start("3", fromMenu)
        ' The countdown is set in seconds, so "3" gives 3 × 60 = 180.
        Assert.Equal(180, form.ProgressBar.Maximum)
        Assert.Equal(0, form.ProgressBar.Value)
        Assert.Equal("180", form.timelbl.Text)
        Assert.True(form.Timer.Enabled)
    End Sub

    <Fact>
    Public Sub CountdownSpeaksAndEndsWithTheBox()
        Dim said As New Dictionary(Of String, String)
        ' This handler is added after Form1's own Tick handler, so it records the label and status
        ' after each decrement.
        AddHandler form.Timer.Tick, Sub() said(form.timelbl.Text) = form.StatusBar1.Text
        Start("2", False)
        PumpUntil(Function() boxes.Count > 0)

        ' The label runs from 119 down to 0, one tick each; the starting 120 is never recorded.
        Assert.Equal(Enumerable.Range(0, 120).Reverse().Select(Function(left) CStr(left)), said.Keys)
        Assert.Equal("", said("61"))
        Assert.Equal("あと１分。お箸は用意できたかな？？？", said("60"))
        Assert.Equal("あと１分。お箸は用意できたかな？？？", said("11"))
        Assert.Equal("もう少しでラーメンができます。", said("10"))
        For left As Integer = 1 To 5
            Assert.Equal("あと" & left & "秒でラーメンができます。", said(CStr(left)))
        Next
        Assert.Equal("ラーメンができました（＾＾）いただきま～す。", said("0"))
        Assert.Equal({"ラーメンができました。いただきます！"}, boxes)
        Assert.False(form.Timer.Enabled)
        Assert.Equal(120, form.ProgressBar.Value)
    End Sub

    <Theory, InlineData(False), InlineData(True)>
    Public Sub StopZeroesAndKeepsTheStatus(ByVal fromMenu As Boolean)
        AddHandler form.Timer.Tick, Sub()
                                        ' The stop click happens inside the tick that showed 10,
                                        ' so the status bar keeps that tick's message.
                                        If form.timelbl.Text <> "10" Then Exit Sub
                                        If fromMenu Then form.MenuItem3.PerformClick() Else form.Button1.PerformClick()
                                    End Sub
        ' fromMenu only chooses how the countdown is stopped, not how it starts.
        Start("1", False)
        PumpUntil(Function() Not form.Timer.Enabled)

        Assert.False(form.Timer.Enabled)
        Assert.Equal(0, form.ProgressBar.Maximum)
        Assert.Equal(0, form.ProgressBar.Value)
        Assert.Equal("0", form.timelbl.Text)
        Assert.Equal("もう少しでラーメンができます。", form.StatusBar1.Text)
    End Sub

    <Fact>
    Public Sub ExitClosesTheForm()
        form.MenuItem5.PerformClick()
        Assert.True(form.IsDisposed)
    End Sub
End Class
