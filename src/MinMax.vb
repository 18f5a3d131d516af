''' <summary>
''' Runs a one-minute drill: each question shows four random numbers below a bound set by the
''' difficulty, and the player enters the smallest and largest of their six pairwise sums. Timer1
''' counts seconds per question and in total. Timer2 gives a two-second pause after each check, then
''' hands control back to Timer1 and a fresh question. Timer3 steps the picture animation. Both
''' Timer1 and Timer2 advance PassTimeAll, which drives the progress bar; once it passes 59,
''' LogWrite rewrites the log from the rows loaded at start-up plus the new result. The start button
''' must set i before start draws numbers.
''' </summary>
Public Class MinMax
    Dim PassTimeQ As Integer = 0            '問題の経過時間
    Dim PassTimeAll As Integer = 0          '訓練の経過時間
    Dim PassTime2 As Integer = 0            'チェック後の経過時間
    Dim PassTimeMinMax As Integer = 0       'MinMaxの経過時間

    Dim i As Integer
    Dim j As Integer
    Dim CntMin9 As Integer = 0    '正解数カウンター
    Dim CntMax9 As Integer = 0    '正解数カウンター
    Dim CntTot9 As Integer = 0    '正解数カウンター

    ''' <summary>
    ''' min begins at 999 so the first sum always replaces it; start resets both values before each
    ''' scan.
    ''' </summary>
    Dim min As Integer = 999
    Dim max As Integer = 0

    Private Sub MinMax_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Timer1.Interval = 1000
        Timer2.Interval = 1000
        Timer3.Interval = 500
        ProgressBar1.Minimum = 0                            'プログレスバーの最小値
        ' The maximum sits above 60 because pause ticks can carry the total past 60 before Timer1
        ' checks it: a check at 59 gives pause ticks 60 and 61, then Timer1's tick 62 ends the
        ' drill.
        ProgressBar1.Maximum = 63                            'プログレスバーの最大値

        Dim fn As String = "C:\StopB\Log.txt"
        Dim logline As String
        Dim logitems As String() 'CSVファイルの各列項目がセットされる配列
        Dim D As String = ","
        ' The old log is loaded into LogData1 so that LogWrite can write it back with the new row;
        ' a missing or empty file leaves the table empty.
        If My.Computer.FileSystem.FileExists(fn) Then
            If Not My.Computer.FileSystem.GetFileInfo(fn).Length = 0 Then
                Using reader As New System.IO.StreamReader(fn, System.Text.Encoding.Default)
                While reader.Peek() >= 0
                    logline = reader.ReadLine() '１行読み込む
                    logitems = logline.Split(CChar(D)) 'D部分で分割する
                    ' Each line needs at least eight comma-separated fields, or the indexing
                    ' throws.
                    LogData1.LogTable.AddLogTableRow(logitems(0).ToString, logitems(1).ToString, logitems(2).ToString, logitems(3).ToString, _
                                                     logitems(4).ToString, logitems(5).ToString, logitems(6).ToString, logitems(7).ToString)
                End While
                End Using
            End If
        End If

        'MinMaxアニメーション
        Timer3.Start()

    End Sub

    'トレーニング開始
    Private Sub btnStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStart.Click
        ' Levels 1 to 5 give bounds 3, 6, 9, 12 and 15, and r.Next(0, i) returns 0 to i-1, so
        ' level 2 draws 0 to 5; any other text leaves i unchanged.
        If 難易度.Text = "1" Then
            i = 3
        ElseIf 難易度.Text = "2" Then
            i = 6
        ElseIf 難易度.Text = "3" Then
            i = 9
        ElseIf 難易度.Text = "4" Then
            i = 12
        ElseIf 難易度.Text = "5" Then
            i = 15
        End If

        ' A new start counts from zero again, as the labels do.
        CntMin9 = 0 : CntMax9 = 0 : CntTot9 = 0
        PassTimeAll = 0 : PassTimeQ = 0
        CntMin.Text = "0"
        CntMax.Text = "0"
        CntTot.Text = "0"

        Timer1.Start()
        start()

    End Sub

    '問題設定
    Private Sub start()
        Dim Ans() As Integer = {0, 0, 0, 0, 0, 0}
        Dim r As New Random()
        Dim pic1 As Bitmap = My.Resources.ya0

        ' Restarting the counter replays the animation from ya0 with every question.
        PassTimeMinMax = 0                                  'MinMaxの経過時間カウンタを初期化
        PictureBox1.Image = pic1

        AnsMin.Text = ""
        AnsMax.Text = ""

        Q1.Text = ""
        Q2.Text = ""
        Q3.Text = ""
        Q4.Text = ""

        Q1.Text = r.Next(0, i).ToString
        Q2.Text = r.Next(0, i).ToString
        Q3.Text = r.Next(0, i).ToString
        Q4.Text = r.Next(0, i).ToString

        ' The six sums cover every pair of the four numbers; for 2, 5, 1, 4 they are 7, 5, 3, 9,
        ' 6, 6, so min is 3 and max is 9.
        Ans(0) = Integer.Parse(Q1.Text) + Integer.Parse(Q2.Text)
        Ans(1) = Integer.Parse(Q3.Text) + Integer.Parse(Q4.Text)
        Ans(2) = Integer.Parse(Q1.Text) + Integer.Parse(Q3.Text)
        Ans(3) = Integer.Parse(Q2.Text) + Integer.Parse(Q4.Text)
        Ans(4) = Integer.Parse(Q1.Text) + Integer.Parse(Q4.Text)
        Ans(5) = Integer.Parse(Q2.Text) + Integer.Parse(Q3.Text)

        min = 999
        max = 0

        For j = 0 To 5
            If min >= Ans(j) Then
                min = Ans(j)
            End If
            If max < Ans(j) Then
                max = Ans(j)
            End If
        Next

        AnsMin.Focus()

    End Sub

    '問題設定時間（Q秒）
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Runs once a second while a question is open; the pause timer covers the seconds in
        ' between.
        PassTimeQ = PassTimeQ + 1
        PassTimeAll = PassTimeAll + 1
        ProgressBar1.Value = PassTimeAll    'プログレスバーに経過時間をセット

        If PassTimeAll > 59 Then            '訓練終了
            Timer1.Stop()
            Timer2.Stop()                   '回答後のタイマー停止
            Timer3.Stop()                   'MinMaxアニメーションタイマー停止
            LogWrite()
            Close()
        ElseIf PassTimeQ > 10 Then          '次の問題へ
            ' The timer stops while the box is open, so that no tick runs beneath it.
            PassTimeQ = 0
            Timer1.Stop()
            MsgBox("時間切れです。次の問題に行きます。")
            start()
            Timer1.Start()
        End If

    End Sub

    'チェック
    Private Sub btnChk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChk.Click
        ' A check counts only while a question runs, not before Start nor during the pause.
        If Not Timer1.Enabled Then Exit Sub
        ' Handing the clock to Timer2 keeps total time advancing during the pause while the
        ' question counter stays at zero.
        Timer1.Stop()                       '回答時間カウント一旦停止
        PassTimeQ = 0                       '回答時間カウンタをリセットしておく
        Timer2.Start()                      '回答後の待機スタート

        ' The match is on the exact text, so "03" or " 3" counts as wrong; each question adds at
        ' most two to the total.
        If AnsMin.Text = min.ToString Then
            KekkaMin.Text = "○"
            CntMin9 = CntMin9 + 1     '正解数をカウントアップ
            CntTot9 = CntTot9 + 1     '正解数をカウントアップ
        Else
            KekkaMin.Text = "Ｘ"
        End If

        If AnsMax.Text = max.ToString Then
            KekkaMax.Text = "○"
            CntMax9 = CntMax9 + 1     '正解数をカウントアップ
            CntTot9 = CntTot9 + 1     '正解数をカウントアップ
        Else
            KekkaMax.Text = "Ｘ"
        End If

        CntMin.Text = CntMin9.ToString
        CntMax.Text = CntMax9.ToString
        CntTot.Text = CntTot9.ToString

    End Sub

    '戻る
    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Timer1.Stop()
        Timer2.Stop()                       '回答後のタイマー停止
        Timer3.Stop()                       'MinMaxアニメーションタイマー停止
        Close()                             '画面を閉じる
    End Sub

    '得点獲得後処理
    Private Sub LogWrite()
        Dim Msg As String
        Dim tTimeStr As String

        Dim fn As String = "C:\StopB\Log.txt"
        Dim logline As String
        ' False truncates the file, so every table row, old and new, is written again below.
        Dim w1 As New System.IO.StreamWriter(fn, False, System.Text.Encoding.Default)
        Dim tDateStr As String
        Dim msg2 As String = "もう少しだ！"
        Dim r As LogData.LogTableRow

        '日付取得
        Dim SysDT As Date = DateTime.Today
        tDateStr = SysDT.ToString("yyyy/MM/dd")

        '時刻取得
        SysDT = DateTime.Now
        tTimeStr = SysDT.ToString("yyyy/MM/dd HH:mm:ss")
        ' Characters 11 to 18 of the formatted stamp are the HH:mm:ss part.
        tTimeStr = tTimeStr.Substring(11, 8)

        '備考
        If CntTot9 > 20 Then
            msg2 = "優秀です。"
        ElseIf CntTot9 < 10 Then
            msg2 = "次回、がんばろう。"
        End If

        '新しいレコードをログファイルに書込
        ' A comma in the name would split the row, so it is written full-width.
        名前.Text = 名前.Text.Replace(",", "，")
        ' The eighth column joins name, "MinMax" and difficulty into one key.
        LogData1.LogTable.AddLogTableRow(名前.Text, "MinMax", 難易度.Text, tDateStr, tTimeStr, CntTot.Text, msg2, 名前.Text & "MinMax" & 難易度.Text)
        For Each r In LogData1.LogTable
            logline = r.名前.ToString() & "," & r.区分１.ToString() & "," & r.区分２.ToString() & "," & r.日付.ToString() & "," & r.時間.ToString() & "," & r.得点.ToString() & "," & r.備考.ToString() & "," & r.SortKey.ToString()
            w1.WriteLine(logline)                           '　ログファイル書込
        Next r
        w1.Close()                                          '　ログファイルクローズ

        Msg = CntTot.Text & "問正解です。" & msg2
        Dim dlg As GameOver = New GameOver(Msg)
        dlg.ShowDialog()
        dlg.Dispose()
    End Sub

    '訓練説明
    Private Sub btnMinMaxMan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMinMaxMan.Click
        Dim dlg As MinMaxManu = New MinMaxManu()
        dlg.ShowDialog()
        dlg.Dispose()
    End Sub

    '回答後の待機
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' Pause seconds count toward the total, but only Timer1 checks the 59-second end.
        PassTimeAll = PassTimeAll + 1
        PassTime2 = PassTime2 + 1
        ProgressBar1.Value = PassTimeAll                    'プログレスバーに経過時間をセット

        ' More than 1 means the second tick, so the pause lasts about two seconds before the next
        ' question.
        If PassTime2 > 1 Then
            PassTime2 = 0
            Timer2.Stop()
            Timer1.Start()
            start()
        End If
    End Sub

    'MinMaxアニメーション
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        Dim pic2 As Bitmap = My.Resources.ya1
        Dim pic3 As Bitmap = My.Resources.ya2
        Dim pic4 As Bitmap = My.Resources.ya3
        Dim pic5 As Bitmap = My.Resources.ya4
        Dim pic6 As Bitmap = My.Resources.ya5
        Dim pic7 As Bitmap = My.Resources.ya6

        ' At 500 ms per tick, frames change at ticks 3, 5, 7, 9, 11 and 12; ya6 stays shown until
        ' the next cycle reaches tick 3.
        PassTimeMinMax = PassTimeMinMax + 1

        If PassTimeMinMax = 3 Then
            PictureBox1.Image = pic2
        End If

        If PassTimeMinMax = 5 Then
            PictureBox1.Image = pic3
        End If

        If PassTimeMinMax = 7 Then
            PictureBox1.Image = pic4
        End If

        If PassTimeMinMax = 9 Then
            PictureBox1.Image = pic5
        End If

        If PassTimeMinMax = 11 Then
            PictureBox1.Image = pic6
        End If

        If PassTimeMinMax = 12 Then
            PictureBox1.Image = pic7
        End If

        ' The count returns to 0 at tick 18, so a full cycle lasts about nine seconds.
        If PassTimeMinMax > 17 Then
            PassTimeMinMax = 0
        End If

    End Sub
End Class
