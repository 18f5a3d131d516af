''' <summary>
''' Runs a timed letter-copying drill. Start picks a question length from the difficulty, Toi fills
''' the question box with random capitals, and the player types them back. Timer1 counts the seconds
''' of the current question and Timer2 counts the short result pause. Both timers advance the shared
''' PassTime and PassTimeAll, so the session clock keeps running between questions. In the normal
''' flow only one timer runs at a time. When PassTimeAll reaches 60, LogWrite adds a row to the
''' table loaded at form load, rewrites the log file from that table, and shows the score before the
''' form closes.
''' </summary>
Public Class Eiji
    ''' <summary>
    ''' Seconds spent on the current question or pause; reset to 0 at each timeout, answer check and
    ''' end of pause.
    ''' </summary>
    Private PassTime As Int32 = 0
    ''' <summary>
    ''' Seconds of the whole session; the session ends at 60, which matches ProgressBar1.Maximum.
    ''' </summary>
    Private PassTimeAll As Int32 = 0
    ''' <summary>
    ''' Correct answers so far; LogWrite grades and records this count.
    ''' </summary>
    Private OkCnt As Int32 = 0
    ''' <summary>
    ''' i holds the question length set by Start; j is only the loop counter in Toi.
    ''' </summary>
    Private i, j As Int32
    Private WkEiji() As String = {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", _
                                  "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z"}

    Private Sub Eiji_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Each tick is one second, so PassTime and PassTimeAll count seconds.
        Timer1.Interval = 1000
        Timer2.Interval = 1000

        Dim LogFileName As String
        Dim Separator As String
        Dim FileChk As Boolean

        LogFileName = "C:\StopB\Log.txt"
        Separator = ","

        FileChk = My.Computer.FileSystem.FileExists(LogFileName)

        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = 60

        ProgressBar1.Value = PassTimeAll

        解答欄.Text = ""
        メッセージ.Text = ""
        所要時間.Text = ""


        If FileChk = True Then

            Dim FileSize As Long
            FileSize = My.Computer.FileSystem.GetFileInfo(LogFileName).Length

            If FileSize <> 0 Then
                Dim ReadTextData As String
                Dim DataItems() As String

                Using sr As New System.IO.StreamReader(LogFileName, System.Text.Encoding.Default)
                Do While sr.Peek() >= 0
                    ReadTextData = sr.ReadLine()
                    ' Each line is split on commas into the eight fields LogWrite writes, in the
                    ' same order, so this reloads the history that LogWrite later rewrites in
                    ' full.
                    DataItems = ReadTextData.Split(CType(Separator, Char))
                    LogData1.LogTable.AddLogTableRow(DataItems(0).ToString, DataItems(1).ToString, _
                                                        DataItems(2).ToString, DataItems(3).ToString, _
                                                       DataItems(4).ToString, DataItems(5).ToString, _
                                                       DataItems(6).ToString, DataItems(7).ToString)
                Loop
                End Using

            Else
            End If

        Else
        End If

    End Sub

    Private Sub btnStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStart.Click

        ' Difficulty n gives n + 2 letters, so "3" gives 5. Any other text leaves i as it was,
        ' which is 0 before any valid start and gives an empty question.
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

        Timer1.Start()

        Call Toi()

    End Sub

    Private Sub Toi()

        Dim rnd As New Random

        問題欄.Text = ""
        解答欄.Text = ""

        ' Next(0, 26) excludes 26, so the indexes 0 to 25 reach every letter; letters can repeat.
        For j = 1 To i
            問題欄.Text = 問題欄.Text & WkEiji(rnd.Next(0, 26))

        Next

        解答欄.Focus()

    End Sub


    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        PassTime += 1
        PassTimeAll += 1
        ProgressBar1.Value = PassTimeAll

        ' The 60-second check comes first, so the session end wins when it falls on the same tick
        ' as the 10-second question limit.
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
            ' A new question replaces the timed-out one, and its count starts again from 0.
            Call Toi()
            Timer1.Start()
        Else

        End If

    End Sub

    Private Sub btnChk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChk.Click

        ' A check counts only while a question runs, not before Start nor during the pause.
        If Not Timer1.Enabled Then Exit Sub

        Timer1.Stop()

        ' An exact match is tried first. A wrong answer shows 99 in place of the seconds taken.
        If 問題欄.Text = 解答欄.Text Then

            メッセージ.Text = "正解です。"
            OkCnt += 1
            所要時間.Text = PassTime.ToString

        Else
            ' The question is always capitals, so lowercase input is accepted: "abc" for "ABC"
            ' matches after ToUpper.
            If 問題欄.Text = 解答欄.Text.ToUpper Then
                メッセージ.Text = "正解です。"
                OkCnt += 1
                所要時間.Text = PassTime.ToString
            Else
                メッセージ.Text = "不正解です。"
                所要時間.Text = "99"
            End If
        End If
        ' Timer2 keeps the overall clock running during the result pause, which counts its two
        ' ticks from here.
        PassTime = 0
        Timer2.Start()

    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click

        ' Both timers stop so that no tick fires during closing; leaving this way writes no log.
        Timer1.Stop()
        Timer2.Stop()
        Me.Close()

    End Sub


    Private Sub LogWrite()

        Dim LogFileName As String
        Dim sw As System.IO.StreamWriter
        Dim WriteTextData As String
        Dim msg As String
        Dim dayset As String
        Dim timeset As String

        LogFileName = "C:\StopB\Log.txt"

        ' False overwrites the file. Because the table holds the loaded rows plus the new one, the
        ' file ends up holding the full history.
        sw = New System.IO.StreamWriter(LogFileName, False, System.Text.Encoding.Default)

        msg = "もう少しです。"

        ' Scores of 8 or more and of 0 to 4 get their own message; 5 to 7 keep the default.
        If OkCnt > 7 Then
            msg = "優秀です。"
        ElseIf OkCnt < 5 Then
            msg = "次回、頑張ろう。"
        End If


        Dim ItemRow As LogData.LogTableRow

        dayset = Date.Today.ToString("yyyy/MM/dd")
        timeset = Date.Now.ToString("yyyy/MM/dd HH:mm:ss")
        ' "yyyy/MM/dd " takes 11 characters, so index 11 starts the hour, and 8 characters give
        ' HH:mm:ss.
        timeset = timeset.Substring(11, 8)
        ' A comma in the name would split the row, so it is written full-width.
        名前.Text = 名前.Text.Replace(",", "，")
        ' The last field, SortKey, is the name, the category and the difficulty joined together.
        LogData1.LogTable.AddLogTableRow(名前.Text, "アフターミー・英字", _
            難易度.Text, _
            dayset, timeset, OkCnt.ToString, msg, 名前.Text & "アフターミー・英字" & 難易度.Text)

        For Each ItemRow In LogData1.LogTable

            WriteTextData = ItemRow.名前.ToString & "," _
                    & ItemRow.区分１.ToString & "," _
                    & ItemRow.区分２.ToString & "," _
                    & ItemRow.日付.ToString & "," _
                    & ItemRow.時間.ToString & "," _
                    & ItemRow.得点.ToString & "," _
                    & ItemRow.備考.ToString & "," _
                    & ItemRow.SortKey.ToString

            sw.WriteLine(WriteTextData)

        Next

        sw.Close()

        Dim msgset As String

        msgset = OkCnt.ToString & "問正解です。" & msg

        ' With 6 correct answers the dialog shows "6問正解です。もう少しです。".
        Dim GameOverForm As New GameOver(msgset)

        GameOverForm.ShowDialog()
        GameOverForm.Dispose()

    End Sub

    Private Sub btnEijiMan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEijiMan.Click
        ' The manual opens modally and is disposed once it closes.
        Dim ManuForm As New EijiManu
        ManuForm.ShowDialog()
        ManuForm.Dispose()
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick

        PassTimeAll += 1
        PassTime += 1
        ProgressBar1.Value = PassTimeAll

        If PassTimeAll > 59 Then

            Timer1.Stop()
            Timer2.Stop()
            Call LogWrite()
            Me.Close()

        Else

            ' btnChk set PassTime to 0, so the second tick ends the pause and the next question
            ' starts with Timer1.
            If PassTime > 1 Then
                PassTime = 0
                所要時間.Text = ""
                メッセージ.Text = ""
                Timer2.Stop()
                Call Toi()
                Timer1.Start()

            Else

            End If

        End If
    End Sub
End Class
