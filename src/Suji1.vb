Option Explicit On 
Public Class Suji1
    Dim PassTime As Integer = 0
    Dim PassTimeAll As Integer = 0
    Dim i As Integer
    Dim OkCnt As Integer = 0
    Dim Kotae As Integer            '問題の答え
    Private Sub Suji1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '----初期処理
        Timer1.Interval = 1000
        Timer2.Interval = 1000

        'ログファイル
        Dim LogFile As String = "C:\StopB\Log.txt"
        Dim D1 As String = ","
        Dim rec, ss() As String

        If My.Computer.FileSystem.FileExists(LogFile) Then
            Dim li As Long = My.Computer.FileSystem.GetFileInfo(LogFile).Length
            If li = 0 Then
                Exit Sub
            End If
            Using sr As New System.IO.StreamReader(LogFile, System.Text.Encoding.Default)
            Do While sr.Peek() >= 0
                rec = sr.ReadLine
                ' Each line needs at least eight comma-separated fields or the row add throws.
                ss = rec.Split(D1)
                LogData1.LogTable.AddLogTableRow(ss(0).ToString, ss(1).ToString, ss(2).ToString, ss(3).ToString, ss(4).ToString, ss(5).ToString, ss(6).ToString, ss(7).ToString)
            Loop
            End Using
        End If

    End Sub

    Private Sub btnStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStart.Click

        PassTime = 0
        PassTimeAll = 0
        OkCnt = 0
        ProgressBar1.Value = 0
        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = 60

        解答欄.Text = ""
        メッセージ.Text = ""
        所要時間.Text = ""

        ' Both numbers are drawn below ten times the difficulty, so 1 gives 0 to 9 and 5 gives 0
        ' to 49.
        i = CInt(難易度.Value) * 10

        Timer1.Start()

        Call Toi()

    End Sub
    Private Sub Toi()

        Dim rnd As New System.Random
        Dim a, b As Integer

        解答欄.Text = ""

        'rnd.Next(min,max) min以上max未満の整数を返す
        a = rnd.Next(0, i)
        b = rnd.Next(0, i)

        If rnd.Next(0, 2) = 0 Then
            Kotae = a + b
            問題欄.Text = a.ToString + " + " + b.ToString + " ="
        Else
            ' The larger number comes first, so the answer is never negative.
            Kotae = Math.Abs(a - b)
            問題欄.Text = Math.Max(a, b).ToString + " - " + Math.Min(a, b).ToString + " ="
        End If

        解答欄.Focus()

    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick


        PassTime = PassTime + 1
        PassTimeAll = PassTimeAll + 1

        ProgressBar1.Value = Math.Min(PassTimeAll, ProgressBar1.Maximum)

        ' Both timers advance PassTimeAll, so the session ends after 60 ticks whichever phase is
        ' running.
        If PassTimeAll > 59 Then

            ' Both timers stop before LogWrite, whose modal dialog keeps pumping messages.
            Timer1.Stop()
            Timer2.Stop()

            Call LogWrite()
            Me.Close()

        ElseIf PassTime > 9 Then

            ' After 10 ticks on one question it counts as timed out and a new question is drawn.
            ' The timer stops while the box is open, so that no tick runs beneath it.
            PassTime = 0
            Timer1.Stop()

            MsgBox("残念・・・時間切れです。")

            Call Toi()
            Timer1.Start()

        End If
    End Sub
    Private Sub btnChk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChk.Click

        Dim Ans As Integer

        ' A check counts only while a question runs, not before Start nor during the pause.
        If Not Timer1.Enabled Then Exit Sub

        ' Only the question countdown stops, so Timer2 keeps the session clock moving during the
        ' feedback pause.
        Timer1.Stop()

        ' The answer is compared as a number, so text that is not a number is simply wrong.
        If Integer.TryParse(解答欄.Text, Ans) AndAlso Ans = Kotae Then
            OkCnt = OkCnt + 1
            メッセージ.Text = "正解です。"
            所要時間.Text = PassTime.ToString

        Else
            メッセージ.Text = "不正解です。"
            所要時間.Text = "99"
        End If

        ' The pause counts its three ticks from here.
        PassTime = 0
        Timer2.Start()

    End Sub
    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click

        Timer1.Stop()
        Timer2.Stop()
        Me.Close()

    End Sub

    Private Sub LogWrite()

        '終了処理


        Dim LogFile As String = "C:\StopB\Log.txt"
        Dim rec, Message As String


        ' The file is rewritten from every row loaded at start plus this session's row.
        Dim sw As New System.IO.StreamWriter(LogFile, False, System.Text.Encoding.Default)

        Dim monologue As String = "もう少しだ。"

        ' 8 or more correct gets the top verdict, 0 to 4 the lowest, and 5 to 7 the default.
        If OkCnt > 7 Then
            monologue = "優秀です。"
        ElseIf OkCnt < 5 Then
            monologue = "次回、がんばろう。"
        End If

        Dim row As LogData.LogTableRow

        Dim TodayStr As String = DateTime.Today.ToString("yyyy/MM/dd")
        Dim TimeStr As String = DateTime.Now.ToString("yyyy/MM/dd HH:mm:ss")
        TimeStr = TimeStr.Substring(11, 8)


        ' A comma in the name would split the row, so it is written full-width.
        名前.Text = 名前.Text.Replace(",", "，")
        LogData1.LogTable.AddLogTableRow(名前.Text, "簡単な計算ゲーム", 難易度.Text, TodayStr, TimeStr, OkCnt.ToString, monologue, 名前.Text + "簡単な計算ゲーム" + 難易度.Text)


        For Each row In LogData1.LogTable

            rec = row.名前.ToString + "," + row.区分１.ToString + "," + row.区分２.ToString + "," + row.日付.ToString + "," + row.時間.ToString + "," + row.得点.ToString + "," + row.備考.ToString + "," + row.SortKey.ToString

            sw.WriteLine(rec)

        Next row

        sw.Close()

        Message = OkCnt.ToString + "問正解です。" & monologue
        Dim frm As New GameOver(Message)
        frm.ShowDialog()
        frm.Dispose()
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick

        PassTimeAll = PassTimeAll + 1
        PassTime = PassTime + 1
        ProgressBar1.Value = Math.Min(PassTimeAll, ProgressBar1.Maximum)

        If PassTimeAll > 59 Then

            Timer1.Stop()
            Timer2.Stop()

            Call LogWrite()
            Me.Close()

        ElseIf PassTime > 2 Then
            PassTime = 0
            所要時間.Text = ""
            メッセージ.Text = ""
            Timer2.Stop()
            Call Toi()
            Timer1.Start()
        End If
    End Sub
End Class
