''' <summary>
''' Runs a one-minute timed typing drill. Start sets a per-question time limit from the difficulty
''' and starts Timer1, which ticks each second to advance a game clock (shown on the progress bar)
''' and a per-question clock. Toi shows a random letter with a finger. The check button compares the
''' typed answer and starts Timer2 for a two-second pause that leads back to Toi; a per-question
''' timeout also calls Toi. Past log rows are loaded into LogData1.LogTable on load, and once the
''' game clock passes 59, LogWrite adds this game's row, rewrites the whole file from the table and
''' shows the result.
''' </summary>
Public Class Key
    '-------------------------------------------------
    'フォーム内変数設定
    '-------------------------------------------------
    Dim PassTime As Integer = 0     '経過時間
    ''' <summary>
    ''' Seconds since the current question appeared; Toi, every check and every timeout reset it to
    ''' 0.
    ''' </summary>
    Dim PassTime2 As Integer = 0    '経過時間２
    Dim LimitTime As Integer = 0    '制限時間，敵位置
    Dim OkCnt As Integer = 0        '正解数
    ''' <summary>
    ''' The letter the current question expects; only this is checked, never the finger shown.
    ''' </summary>
    Dim SvAns As String             '問題解答
    ''' <summary>
    ''' Twenty-six entries, so Rnd1.Next(0, 26), whose upper bound is exclusive, reaches every
    ''' index.
    ''' </summary>
    Dim WkEiji() As String = {"A", "B", "C", "D", "E", "F", "G", "H", _
                            "I", "J", "K", "L", "M", "N", "O", "P", _
                            "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z"}

    ''' <summary>
    ''' Eight entries, matching Rnd1.Next(0, 8) in Toi.
    ''' </summary>
    Dim WkYubi() As String = {"左人差し指", "左中指", "左薬指", "左小指", _
                            "右人差し指", "右中指", "右薬指", "右小指"}

    '-------------------------------------------------
    'フォームロード時処理
    '-------------------------------------------------
    Private Sub Key_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'タイマーインターバル設定
        Timer1.Interval = 1000
        ' Timer2's two seconds are the pause after each answer before Toi shows the next question.
        Timer2.Interval = 2000

        '変数初期設定
        PassTime = 0                        '経過時間=0
        ProgressBar1.Value = 0              '制限デージョンバー初期設定
        解答欄.Text = ""
        メッセージ.Text = ""
        所要時間.Text = ""

        'ログファイル読み取り
        Dim LogFilePath As String = "C:\StopB\Log.txt"    'ログファイル設定
        Dim LogSize As Long                 'ログファイルデータ量
        Dim TxtSep As String                'ログデータ区切り文字（カンマ）
        Dim WkRec As String                 'ログデータ読み込み
        Dim WkData() As String              'ログデータ分割データ
        Dim FileExists As Boolean           'ファイル存在チェック用

        'ログデータ区切り文字（カンマ）
        '各項目はカンマでWEB用テーブル登録時に識別するため
        TxtSep = ","

        'ログファイル存在チェック
        FileExists = My.Computer.FileSystem.FileExists(LogFilePath)
        ' Rows must reach the table here, because LogWrite overwrites the file with only the
        ' table's rows; without this load, earlier games' records would be dropped.
        If FileExists Then
            '---------------------------------------------------------------------------------------------------
            'ログファイル存在時処理
            'ログファイル内容読み込み
            'String型WkRecにレコード単位で読み込み，区切り文字に分割しWkData配列にセットする
            'ステージテーブルにログファイルでデータセットする（WEB登録時のためのWEB用ログテーブル）
            '---------------------------------------------------------------------------------------------------
            'ログファイルのデータ量を取得
            LogSize = My.Computer.FileSystem.GetFileInfo(LogFilePath).Length
            'データが存在するときはログファイル読み込み
            If LogSize <> 0 Then
                'ログファイル読み込み
                Using sr As New System.IO.StreamReader(LogFilePath, System.Text.Encoding.Default)
                ' Each line must split into at least eight comma-separated fields; fields beyond
                ' the eighth are not stored.
                While sr.Peek() >= 0
                    'ログレコード単位に読み込み
                    WkRec = sr.ReadLine
                    '読み込みレコード区切り文字に分割
                    WkData = WkRec.Split(TxtSep)
                    'ステージテーブルにログファイルデータセット
                    LogData1.LogTable.AddLogTableRow(WkData(0).ToString, WkData(1).ToString, WkData(2).ToString, WkData(3).ToString, WkData(4).ToString, WkData(5).ToString, WkData(6).ToString, WkData(7).ToString)
                End While
                End Using
            End If
        End If
    End Sub

    '-------------------------------------------------
    'StartボタンClick時処理
    '-------------------------------------------------
    Private Sub btnStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStart.Click

        '進捗バー範囲設定
        ProgressBar1.Minimum = 0
        ' Sixty matches the one-minute game, since Timer1_Tick sets the bar to PassTime and ends
        ' the game once it exceeds 59.
        ProgressBar1.Maximum = 60

        ' Difficulty 1 allows 7 seconds, each level one less, down to 3 for level 5; any other
        ' text leaves LimitTime at its earlier value, which is 0 before any Start.
        If 難易度.Text = "1" Then
            LimitTime = 7
        ElseIf 難易度.Text = "2" Then
            LimitTime = 6
        ElseIf 難易度.Text = "3" Then
            LimitTime = 5
        ElseIf 難易度.Text = "4" Then
            LimitTime = 4
        ElseIf 難易度.Text = "5" Then
            LimitTime = 3
        End If

        Timer1.Start()
        Toi()

    End Sub

    '-------------------------------------------------
    '問題作成
    '-------------------------------------------------
    Private Sub Toi()
        '問題作成
        Dim Rnd1 As New System.Random
        ' A new Random on each call; the letter and the finger are picked independently.
        SvAns = WkEiji(Rnd1.Next(0, 26))
        問題欄.Text = ""
        問題欄.Text = WkYubi(Rnd1.Next(0, 8)) & _
                   "で、　" & SvAns & _
                   "　　を押す。"
        解答欄.Text = ""
        メッセージ.Text = ""
        所要時間.Text = ""
        ' Resetting here starts the question's limit from when it appears, whether it came from
        ' Start, a timeout or Timer2.
        PassTime2 = 0                       '経過時間２=0
        解答欄.Focus()
    End Sub

    '-------------------------------------------------
    'タイマー処理
    '-------------------------------------------------
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        '変数設定
        PassTime += 1                       '経過時間更新
        ' PassTime2 is incremented before the comparison below, so with LimitTime 5 a question
        ' times out on the sixth tick after it appears.
        PassTime2 += 1                      '経過時間2更新
        ProgressBar1.Value = PassTime       '進捗バー設定

        ' The game clock is tested first, so the final tick ends the game even if the question has
        ' also timed out.
        If PassTime > 59 Then
            Timer1.Stop()
            Timer2.Stop()
            Call LogWrite()
            Me.Close()
        ElseIf PassTime2 > LimitTime Then
            'タイムアップ
            ' The timer stops while the box is open, so that no tick runs beneath it.
            PassTime2 = 0
            Timer1.Stop()
            MsgBox("残念・・・時間切れです。")
            所要時間.Text = "99"
            メッセージ.Text = "時間切れです。"
            ' A timeout adds nothing to OkCnt; Toi then shows a fresh question.
            Call Toi()
            Timer1.Start()
        End If
    End Sub

    '-------------------------------------------------
    'チェックボタン処理
    '-------------------------------------------------
    Private Sub btnChk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChk.Click
        ' A check counts only while a question is shown, not before Start nor during the pause.
        If Not Timer1.Enabled OrElse Timer2.Enabled Then Exit Sub
        ' Exact match first; the ToUpper branch also accepts a lowercase letter, so typing a for A
        ' counts, while anything longer than one letter fails.
        If SvAns = 解答欄.Text Then
            メッセージ.Text = "正解です。"
            所要時間.Text = PassTime2.ToString
            OkCnt += 1
            ' The reset here keeps the two-second pause from timing out; Toi resets it again, so the
            ' next question's limit counts from when it appears.
            PassTime2 = 0
        ElseIf SvAns = 解答欄.Text.ToUpper Then
            メッセージ.Text = "正解です。"
            所要時間.Text = PassTime2.ToString
            OkCnt += 1
            PassTime2 = 0
        Else
            メッセージ.Text = "不正解です。"
            所要時間.Text = "99"
            ' A wrong answer also gets the two-second pause, and 99 in the time field marks it
            ' unsolved, as a timeout does.
            PassTime2 = 0
        End If
        ' Timer1 keeps running during the pause; with PassTime2 reset, it reaches only 2 before
        ' Toi, below the smallest LimitTime of 3, so the pause cannot time out.
        Timer2.Start()
    End Sub

    '-------------------------------------------------
    '戻るボタン処理
    '-------------------------------------------------
    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        ' Leaving this way skips LogWrite, so an unfinished game writes no record.
        Timer1.Stop()
        Timer2.Stop()
        Me.Close()
    End Sub

    '-------------------------------------------------
    'スコアロジック処理
    '-------------------------------------------------
    Private Sub LogWrite()
        'ログファイル出力
        Dim LogFilePath As String = "C:\StopB\Log.txt"
        Dim LogMsg As String
        Dim LogRec As String
        Dim WkDt As String
        Dim WkTime As String
        ' Append is False: the file is replaced by the table's rows, which hold the loaded history
        ' plus this game's new row.
        Dim sw As New System.IO.StreamWriter(LogFilePath, False, System.Text.Encoding.Default)

        ''--------------------------------------------------
        'ログデータ作成
        ''--------------------------------------------------
        '１.日付
        WkDt = Date.Today.ToString("yyyy/MM/dd")

        '２．時間
        WkTime = Date.Now.ToString("yyyy/MM/dd HH:mm:ss")
        ' The date and a space fill indices 0 to 10, so the eight characters from index 11 are
        ' HH:mm:ss.
        WkTime = WkTime.Substring(11, 8)

        '3.得点，指定文字
        Dim Dis As String = "もう少しです。"
        ' Eleven or more correct gets the top remark, under five the lowest, and five to ten keep
        ' the middle one.
        If OkCnt > 10 Then
            Dis = "優秀です。"
        ElseIf OkCnt < 5 Then
            Dis = "次回、がんばりましょう"
        End If

        '4.ログデータテーブル作成
        ' A comma in the name would split the row, so it is written full-width.
        名前.Text = 名前.Text.Replace(",", "，")
        ' The last column joins the name, game label and difficulty into the sort key.
        LogData1.LogTable.AddLogTableRow(名前.Text, "キーボードゲーム", 難易度.Text, _
                                         WkDt, WkTime, OkCnt.ToString, Dis, 名前.Text & "キーボードゲーム" & 難易度.Text)


        '5.ログファイル出力
        'レコード追加，ログファイル上書き
        Dim rcd As LogData.LogTableRow
        For Each rcd In LogData1.LogTable
            LogRec = rcd.名前.ToString & "," & _
            rcd.区分１.ToString & "," & rcd.区分２.ToString & "," & rcd.日付.ToString & "," & rcd.時間.ToString & "," & _
            rcd.得点.ToString & "," & rcd.備考.ToString & "," & rcd.SortKey.ToString
            sw.WriteLine(LogRec)
        Next

        ' The file is closed before the result dialog, so the record is already written while the
        ' dialog is open.
        sw.Close()

        '6.終了メッセージ
        LogMsg = OkCnt.ToString & "問正解です。" & Dis

        Dim frm As New GameOver(LogMsg)
        frm.ShowDialog()
        ' ShowDialog does not dispose the form when it closes, so it is disposed here.
        frm.Dispose()

    End Sub

    ''' <summary>
    ''' Opens the manual modally; Timer1 and Timer2 keep ticking while it is shown.
    ''' </summary>
    Private Sub btnKeyMan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKeyMan.Click
        'Keyマニュアルフォーム呼び出し
        Dim frm As New KeyManu()
        frm.ShowDialog()
        frm.Dispose()
    End Sub

    '-------------------------------------------------
    '問題解答表示時間（２秒）表示処理
    '-------------------------------------------------
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        'タイマーストップ
        Timer2.Stop()
        '次の問題作成
        Call Toi()
    End Sub

End Class
