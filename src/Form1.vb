' Counts down in one-second steps. Starting, from the button or the menu, reads the minutes from
' the combo box and sets the progress bar maximum to minutes × 60. It resets the bar's value and
' enables the timer. Each tick adds one to the value and shows maximum minus value as the seconds
' left. Stopping zeroes the bar and the label and disables the timer.
Partial Public Class Form1

    Public Sub New()
        MyBase.New()

        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

    Private Sub startstopbutton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles startstopbutton.Click
        ' "▼", the combo box's starting text, an empty or other non-numeric text, and a time under
        ' one second mean no time has been chosen yet.
        If Not IsNumeric(ComboBox1.Text) OrElse CDbl(ComboBox1.Text) * 60 < 1 Then
            MessageBox.Show("時間を設定してください。", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        startstopbutton.Text = "Timer Start"
        ' Choosing "3" gives a maximum of 180, and the label starts at 180.
        ProgressBar.Maximum = CDbl(ComboBox1.Text) * 60
        timelbl.Text = CDbl(ComboBox1.Text) * 60
        ProgressBar.Value = 0

        Timer.Enabled = True
    End Sub

    Private Sub Timer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer.Tick
        ' The interval is 1000 ms, so the value counts elapsed seconds. With a maximum of 180,
        ' tick 120 shows 60.
        ProgressBar.Value = ProgressBar.Value + 1
        timelbl.Text = ProgressBar.Maximum - ProgressBar.Value
        If ProgressBar.Value = ProgressBar.Maximum Then
            Timer.Enabled = False
            StatusBar1.Text = "ラーメンができました（＾＾）いただきま～す。"
            MsgBox("ラーメンができました。いただきます！", vbOKOnly Or vbInformation, "元祖ラーメンタイマー")
        End If

        ' These checks read back the label set above. A 1-minute run first shows 59, so its
        ' 60-second message never appears.
        If CDbl(timelbl.Text) = 60 Then
            StatusBar1.Text = "あと１分。お箸は用意できたかな？？？"
        End If
        If CDbl(timelbl.Text) = 10 Then
            StatusBar1.Text = "もう少しでラーメンができます。"
        End If
        If CDbl(timelbl.Text) = 5 Then
            StatusBar1.Text = "あと5秒でラーメンができます。"
        End If
        If CDbl(timelbl.Text) = 4 Then
            StatusBar1.Text = "あと4秒でラーメンができます。"
        End If
        If CDbl(timelbl.Text) = 3 Then
            StatusBar1.Text = "あと3秒でラーメンができます。"
        End If
        If CDbl(timelbl.Text) = 2 Then
            StatusBar1.Text = "あと2秒でラーメンができます。"
        End If
        If CDbl(timelbl.Text) = 1 Then
            StatusBar1.Text = "あと1秒でラーメンができます。"
        End If


    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        If Not IsNumeric(ComboBox1.Text) OrElse CDbl(ComboBox1.Text) * 60 < 1 Then
            MessageBox.Show("時間を設定してください。", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If


        startstopbutton.Text = "Timer Start"
        ProgressBar.Maximum = CDbl(ComboBox1.Text) * 60
        timelbl.Text = CDbl(ComboBox1.Text) * 60
        ProgressBar.Value = 0

        Timer.Enabled = True
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The status bar text is left as it was.
        ProgressBar.Maximum = 0
        timelbl.Text = 0
        ProgressBar.Value = 0
        Timer.Enabled = False
    End Sub

    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        ProgressBar.Maximum = 0
        timelbl.Text = 0
        ProgressBar.Value = 0
        Timer.Enabled = False
    End Sub

    Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click
        Me.Close()
    End Sub
End Class
