''' <summary>
''' Runs a timed kana-copying quiz: Start sets a word length from the difficulty box, toi builds a
''' random hiragana string, and the player types it and presses check. Two one-second timers share
''' PassTime and PassTimeAll: Timer1 times the open question and replaces it after ten ticks, while
''' Timer2 runs a two-tick pause after each check before the next question. Both add to PassTimeAll,
''' and once it passes 59 the game ends. LogWrite then rewrites the log file from LogTable, which
''' Kana_Load filled from that same file, and the form closes.
''' </summary>
Public Class Kana


    Private PassTime As Integer = 0   '開始からの秒数
    Private PassTimeAll As Integer = 0   '開始からの秒数
    Private OkCnt As Integer = 0        '正解数
    ''' <summary>
    ''' i is the question length set in btnStart_Click; j is only the loop counter in toi.
    ''' </summary>
    Private i As Integer
    Private j As Integer
    Private WkKana() As String = {"あ", "い", "う", "え", "お", "か", "き", "く", "け", "こ", _
                                  "さ", "し", "す", "せ", "そ", "た", "ち", "つ", "て", "と", _
                                  "な", "に", "ぬ", "ね", "の", "は", "ひ", "ふ", "へ", "ほ", _
                                  "ま", "み", "む", "め", "も", "や", "ゆ", "よ", "ら", "り", _
                                  "る", "れ", "ろ", "わ", "を", "ん"}

    Private Sub Kana_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Timer1.Interval = 1000
        Timer2.Interval = 1000
        'ログの出力
        Dim wkFileName As String = "C:\StopB\Log.txt"
        Dim WkItems As String() = Nothing
        Dim WkReadLine As String = Nothing
        Dim WkSeparator As String = ","

        Dim WkExists As Boolean = My.Computer.FileSystem.FileExists(wkFileName)

        ProgressBar1.Minimum = 0        'プログレスバーの最小値設定
        ProgressBar1.Maximum = 60        'プログレスバーの最大値設定
        ' The maximum of 60 matches the end check in both timer handlers, so the bar fills exactly
        ' when the game ends.
        ProgressBar1.Value = PassTimeAll

        解答欄.Text = ""

        メッセージ.Text = ""
        所要時間.Text = ""
        If WkExists = True Then  '存在する時
            Dim WkSize As Long = My.Computer.FileSystem.GetFileInfo(wkFileName).Length

            ' An empty file is skipped, leaving LogTable empty.
            If WkSize = 0 Then
                '処理なし
            Else
                Using sr As New System.IO.StreamReader(wkFileName, System.Text.Encoding.Default)
                Do While sr.Peek() >= 0
                    WkReadLine = sr.ReadLine

                    ' Each line must hold at least eight comma-separated fields, in the order
                    ' LogWrite writes them; fields past the eighth are ignored.
                    WkItems = WkReadLine.Split(WkSeparator)

                    Me.LogData1.LogTable.AddLogTableRow(WkItems(0).ToString(), WkItems(1).ToString(), WkItems(2).ToString(), WkItems(3).ToString(), WkItems(4).ToString(), WkItems(5).ToString(), WkItems(6).ToString(), WkItems(7).ToString())
                Loop
                End Using

            End If
        End If

    End Sub
    Private Sub btnStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStart.Click
        ' Difficulty 1 to 5 maps to 3 to 7 kana per question, so "3" gives five kana.
        If 難易度.Text = "1" Then
            i = 3
        ElseIf 難易度.Text = "2" Then
            i = 4
        ElseIf 難易度.Text = "3" Then
            i = 5
        ElseIf 難易度.Text = "4" Then
            i = 6
        ElseIf 難易度.Text = "5" Then
            i = 7
        End If

        ' Timer1 starts with PassTime at 0, so the first question gets the full ten ticks.
        Timer1.Start()

        toi()

    End Sub
    Private Sub toi()

        Dim rnd As New Random()

        解答欄.Text = ""
        問題欄.Text = ""

        ' rnd.Next(0, 46) returns 0 to 45, one value per entry of WkKana. Change 46 if the table
        ' changes.
        For j = 1 To i

            問題欄.Text = 問題欄.Text & WkKana(rnd.Next(0, 46))

        Next

        解答欄.ImeMode = Windows.Forms.ImeMode.HangulFull
        解答欄.Focus()
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        PassTime = PassTime + 1
        PassTimeAll = PassTimeAll + 1

        ProgressBar1.Value = PassTimeAll

        ' The overall limit is checked first, so on the 60th tick the game ends even if the
        ' question also ran out; PassTime > 9 fires on the tenth tick.
        If PassTimeAll > 59 Then
            Timer1.Stop()
            Timer2.Stop()
            Call LogWrite()
            Me.Close()
        ElseIf PassTime > 9 Then
            ' The timer stops while the box is open, so that no tick runs beneath it.
            PassTime = 0
            Timer1.Stop()
            MsgBox("残念・・・時間切れです。")
            Call toi()
            Timer1.Start()
        End If
    End Sub

    Private Sub btnChk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChk.Click

        ' A check counts only while a question runs, not before Start nor during the pause.
        If Not Timer1.Enabled Then Exit Sub

        Timer1.Stop()

        ' Only an exact match counts. A correct answer shows the seconds taken, and a wrong one
        ' shows 99.
        If Me.問題欄.Text = Me.解答欄.Text Then
            メッセージ.Text = "正解です。"
            OkCnt = OkCnt + 1
            所要時間.Text = PassTime.ToString
        Else
            メッセージ.Text = "不正解です。"
            所要時間.Text = "99"
        End If

        ' The pause counts its two ticks from here.
        PassTime = 0
        Timer2.Start()

    End Sub
    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        ' Leaving here stops both timers but skips LogWrite, so an unfinished game is not logged.
        Timer1.Stop()
        Timer2.Stop()
        Me.Close()

    End Sub
    Private Sub LogWrite()

        Dim wkFileName As String = "C:\StopB\Log.txt"
        Dim wkRecData As String

        ' The file is overwritten, not appended. Earlier history survives only because Kana_Load
        ' reloaded every line into LogTable.
        Dim sw As New System.IO.StreamWriter(wkFileName, False, System.Text.Encoding.Default)

        Dim wkComment As String = "もう少しです。"

        ' Eight or more correct gives the top comment, five to seven keeps the default, four or
        ' fewer gives the encouraging one.
        If OkCnt > 7 Then
            wkComment = "優秀です。"
        ElseIf OkCnt < 5 Then
            wkComment = "次回、頑張ろう。"
        End If

        Dim wkRow As LogData.LogTableRow
        Dim wkDate As String
        Dim wkTime As String

        wkDate = Date.Today.ToString("yyyy/MM/dd")

        wkTime = Date.Now.ToString("yyyy/MM/dd HH:mm:ss")
        ' Substring(11, 8) skips the ten-character date and its space, leaving HH:mm:ss.
        wkTime = wkTime.Substring(11, 8)

        ' A comma in the name would split the row, so it is written full-width.
        名前.Text = 名前.Text.Replace(",", "，")
        ' The row is added before writing, so the file gets every loaded row plus this game's row.
        ' The last field joins name, game title and difficulty as a sort key.
        LogData1.LogTable.AddLogTableRow(名前.Text, "アフターミー・かな", 難易度.Text, wkDate, wkTime, OkCnt.ToString, wkComment, 名前.Text & "アフターミー・かな" & 難易度.Text)

        For Each wkRow In LogData1.LogTable

            'ファイルに書き込む
            wkRecData = wkRow.名前.ToString & _
                   "," & wkRow.区分１.ToString & _
                   "," & wkRow.区分２.ToString & _
                   "," & wkRow.日付.ToString & _
                   "," & wkRow.時間.ToString & _
                   "," & wkRow.得点.ToString & _
                   "," & wkRow.備考.ToString & _
                   "," & wkRow.SortKey.ToString

            sw.WriteLine(wkRecData)

        Next

        ' Closing flushes the writer; the file is complete only after this line.
        sw.Close()

        Dim resWk As String = OkCnt.ToString & "問正解です。" & wkComment
        ' GameOver receives the score and comment as one message.
        Dim frm As New GameOver(resWk)

        frm.ShowDialog()
        frm.Dispose()

    End Sub
    Private Sub btnKanaMan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKanaMan.Click

        Dim frm As New KanaManu

        frm.ShowDialog()
        frm.Dispose()

    End Sub
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        PassTimeAll = PassTimeAll + 1
        PassTime = PassTime + 1

        ProgressBar1.Value = PassTimeAll

        If PassTimeAll > 59 Then
            Timer1.Stop()
            Timer2.Stop()
            Call LogWrite()
            Me.Close()
        ElseIf PassTime > 1 Then

            PassTime = 0

            所要時間.Text = ""

            メッセージ.Text = ""

            Timer2.Stop()

            Call toi()

            Timer1.Start()

        End If
    End Sub
End Class
