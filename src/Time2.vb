''' <summary>
''' Runs a timed kana-typing drill on a form of letter keys. The start button picks a step interval
''' from the difficulty, and a 500 ms timer then lights the keys for each kana in turn by switching
''' their background between CornflowerBlue and White. The tick counter PassTime is shared by the
''' start and tick handlers, and it drives both the progress bar and which step fires. A run ends
''' either when the check button compares the answer box with a fixed kana string or when the tick
''' count passes 295. At load, rows of a comma-separated log file are read into LogData1.LogTable,
''' and LogWrite writes that table back out in the same eight-field layout.
''' </summary>
Public Class Time2

    '解説・・・文字が表示されているボックスの背景色を変え、選択位置を表示する。
    ' 難易度により、変化するスピードを３秒，２秒，１秒，０．５秒おきとし，
    ' レベル５の時はキーボードナビを表示しない

    Dim PassTime As Integer = 0
    ''' <summary>
    ''' Number of timer ticks between two highlight steps, set by btnStart_Click from the
    ''' difficulty; it keeps its previous value, zero at first, when the difficulty text matches
    ''' none of "1" to "4".
    ''' </summary>
    Dim kankaku As Integer = 0

    Private Sub Time2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each tick is half a second, which is what turns the tick counts chosen in btnStart_Click
        ' into the 3, 2, 1 and 0.5 second steps.
        Timer1.Interval = 500
        Dim strFile As String = "C:\StopB\Log.txt"
        Dim strReturn As String
        Dim strDivision As String = ","
        Dim ret As Boolean
        Dim lng As Long

        '履歴テーブル
        Dim strLogs() As String

        ' The log is read only when the file exists and is not empty; otherwise LogData1.LogTable
        ' keeps only what it already holds.
        ret = My.Computer.FileSystem.FileExists(strFile)
        If ret = True Then
            lng = My.Computer.FileSystem.GetFileInfo(strFile).Length

            If lng <> 0 Then
                Using sr As New System.IO.StreamReader(strFile, System.Text.Encoding.Default)

                Do While sr.Peek >= 0
                    '1行読む
                    strReturn = sr.ReadLine()
                    ' Every line has to split into at least eight fields, since indexes 0 to 7 are
                    ' read without a check; a shorter line throws out of the load handler, with
                    ' the Using block still closing the reader.
                    strLogs = strReturn.Split(CChar(strDivision))
                    LogData1.LogTable.AddLogTableRow( _
                                       strLogs(0).ToString, _
                                       strLogs(1).ToString, _
                                       strLogs(2).ToString, _
                                       strLogs(3).ToString, _
                                       strLogs(4).ToString, _
                                       strLogs(5).ToString, _
                                       strLogs(6).ToString, _
                                       strLogs(7).ToString)
                Loop

                End Using
            End If
        End If
    End Sub

    Private Sub btnStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStart.Click
        ' PassTime and the bar are reset so a restart runs the whole schedule again, and keys
        ' still lit by an earlier round go back to their colour.
        PassTime = 0
        ProgressBar1.Value = 0
        解答欄.Text = ""
        メッセージ.Text = ""
        ' Only controls placed directly on the form are visited, and メッセージ is left out so its
        ' background is never changed here.
        For Each c As Control In Controls
            If c IsNot メッセージ AndAlso c.BackColor = Color.White Then c.BackColor = Color.CornflowerBlue
        Next

        ' Ticks per step: "1" gives 6 ticks (3 s), "2" gives 4 (2 s), "3" gives 2 (1 s), "4" gives
        ' 1 (0.5 s); with "5" no highlight is shown, so the tick handler does not use this value.
        If 難易度.Text = "1" Then kankaku = 6
        If 難易度.Text = "2" Then kankaku = 4
        If 難易度.Text = "3" Then kankaku = 2
        If 難易度.Text = "4" Then kankaku = 1

        Timer1.Start()
        解答欄.Focus()

    End Sub

    Private Sub btnChk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChk.Click
        ' Stopping first freezes PassTime and the progress bar at the moment of the check, so the
        ' time-out message in Timer1_Tick cannot follow a result.
        Timer1.Stop()

        ' The comparison is exact and whole: the answer must be the full sequence of 46 kana in
        ' this order with nothing extra, and the sequence matches the order in which Timer1_Tick
        ' lights the keys.
        If "あいうえおかきくけこさしすせそたちつてとなにぬねのはひふへほまみむめもやゆよらりるれろわをん" = 解答欄.Text Then
            メッセージ.Text = "正解です。"
        Else
            メッセージ.Text = "不正解です。"
        End If
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' PassTime counts ticks since the last start; because the timer stops at 296, the value
        ' set on the bar never exceeds its Maximum.
        PassTime = PassTime + 1

        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = 296
        ProgressBar1.Value = PassTime

        If 難易度.Text = "5" Then
            '難易度＝５の場合、カーソル表示をしない
        Else

            ' Step n fires when PassTime equals n × kankaku + 1, so the first key lights on the
            ' first tick. Example at difficulty "3" (kankaku 2): step 5 fires at tick 11, turning
            ' O back to CornflowerBlue and lighting K and A for か; step 6 at tick 13 turns A back
            ' and lights I, leaving K white for き.
            If PassTime = 0 * kankaku + 1 Then A.BackColor = Color.White
            If PassTime = 1 * kankaku + 1 Then A.BackColor = Color.CornflowerBlue : I.BackColor = Color.White
            If PassTime = 2 * kankaku + 1 Then I.BackColor = Color.CornflowerBlue : U.BackColor = Color.White
            If PassTime = 3 * kankaku + 1 Then U.BackColor = Color.CornflowerBlue : EE.BackColor = Color.White
            If PassTime = 4 * kankaku + 1 Then EE.BackColor = Color.CornflowerBlue : O.BackColor = Color.White
            If PassTime = 5 * kankaku + 1 Then O.BackColor = Color.CornflowerBlue : K.BackColor = Color.White : A.BackColor = Color.White
            ' Within one line the assignments run left to right, so K is first reset and then set
            ' White again; the net effect is that the consonant key stays lit while only the vowel
            ' key moves. The same pattern holds in the later rows.
            If PassTime = 6 * kankaku + 1 Then K.BackColor = Color.CornflowerBlue : A.BackColor = Color.CornflowerBlue : K.BackColor = Color.White : I.BackColor = Color.White
            If PassTime = 7 * kankaku + 1 Then K.BackColor = Color.CornflowerBlue : I.BackColor = Color.CornflowerBlue : K.BackColor = Color.White : U.BackColor = Color.White
            If PassTime = 8 * kankaku + 1 Then K.BackColor = Color.CornflowerBlue : U.BackColor = Color.CornflowerBlue : K.BackColor = Color.White : EE.BackColor = Color.White
            If PassTime = 9 * kankaku + 1 Then K.BackColor = Color.CornflowerBlue : EE.BackColor = Color.CornflowerBlue : K.BackColor = Color.White : O.BackColor = Color.White
            If PassTime = 10 * kankaku + 1 Then K.BackColor = Color.CornflowerBlue : O.BackColor = Color.CornflowerBlue : S.BackColor = Color.White : A.BackColor = Color.White
            If PassTime = 11 * kankaku + 1 Then S.BackColor = Color.CornflowerBlue : A.BackColor = Color.CornflowerBlue : S.BackColor = Color.White : I.BackColor = Color.White
            If PassTime = 12 * kankaku + 1 Then S.BackColor = Color.CornflowerBlue : I.BackColor = Color.CornflowerBlue : S.BackColor = Color.White : U.BackColor = Color.White
            If PassTime = 13 * kankaku + 1 Then S.BackColor = Color.CornflowerBlue : U.BackColor = Color.CornflowerBlue : S.BackColor = Color.White : EE.BackColor = Color.White
            If PassTime = 14 * kankaku + 1 Then S.BackColor = Color.CornflowerBlue : EE.BackColor = Color.CornflowerBlue : S.BackColor = Color.White : O.BackColor = Color.White
            If PassTime = 15 * kankaku + 1 Then S.BackColor = Color.CornflowerBlue : O.BackColor = Color.CornflowerBlue : T.BackColor = Color.White : A.BackColor = Color.White
            ' ち lights three keys, C, H and I, and the next step returns all three before lighting
            ' T, S and U for つ.
            If PassTime = 16 * kankaku + 1 Then T.BackColor = Color.CornflowerBlue : A.BackColor = Color.CornflowerBlue : C.BackColor = Color.White : H.BackColor = Color.White : I.BackColor = Color.White
            If PassTime = 17 * kankaku + 1 Then C.BackColor = Color.CornflowerBlue : H.BackColor = Color.CornflowerBlue : I.BackColor = Color.CornflowerBlue : T.BackColor = Color.White : S.BackColor = Color.White : U.BackColor = Color.White
            If PassTime = 18 * kankaku + 1 Then T.BackColor = Color.CornflowerBlue : S.BackColor = Color.CornflowerBlue : U.BackColor = Color.CornflowerBlue : T.BackColor = Color.White : EE.BackColor = Color.White
            If PassTime = 19 * kankaku + 1 Then T.BackColor = Color.CornflowerBlue : EE.BackColor = Color.CornflowerBlue : T.BackColor = Color.White : O.BackColor = Color.White
            If PassTime = 20 * kankaku + 1 Then T.BackColor = Color.CornflowerBlue : O.BackColor = Color.CornflowerBlue : N.BackColor = Color.White : A.BackColor = Color.White
            If PassTime = 21 * kankaku + 1 Then N.BackColor = Color.CornflowerBlue : A.BackColor = Color.CornflowerBlue : N.BackColor = Color.White : I.BackColor = Color.White
            If PassTime = 22 * kankaku + 1 Then N.BackColor = Color.CornflowerBlue : I.BackColor = Color.CornflowerBlue : N.BackColor = Color.White : U.BackColor = Color.White
            If PassTime = 23 * kankaku + 1 Then N.BackColor = Color.CornflowerBlue : U.BackColor = Color.CornflowerBlue : N.BackColor = Color.White : EE.BackColor = Color.White
            If PassTime = 24 * kankaku + 1 Then N.BackColor = Color.CornflowerBlue : EE.BackColor = Color.CornflowerBlue : N.BackColor = Color.White : O.BackColor = Color.White
            If PassTime = 25 * kankaku + 1 Then N.BackColor = Color.CornflowerBlue : O.BackColor = Color.CornflowerBlue : H.BackColor = Color.White : A.BackColor = Color.White
            If PassTime = 26 * kankaku + 1 Then H.BackColor = Color.CornflowerBlue : A.BackColor = Color.CornflowerBlue : H.BackColor = Color.White : I.BackColor = Color.White
            If PassTime = 27 * kankaku + 1 Then H.BackColor = Color.CornflowerBlue : I.BackColor = Color.CornflowerBlue : F.BackColor = Color.White : U.BackColor = Color.White
            If PassTime = 28 * kankaku + 1 Then F.BackColor = Color.CornflowerBlue : U.BackColor = Color.CornflowerBlue : H.BackColor = Color.White : EE.BackColor = Color.White
            If PassTime = 29 * kankaku + 1 Then H.BackColor = Color.CornflowerBlue : EE.BackColor = Color.CornflowerBlue : H.BackColor = Color.White : O.BackColor = Color.White
            If PassTime = 30 * kankaku + 1 Then H.BackColor = Color.CornflowerBlue : O.BackColor = Color.CornflowerBlue : M.BackColor = Color.White : A.BackColor = Color.White
            If PassTime = 31 * kankaku + 1 Then M.BackColor = Color.CornflowerBlue : A.BackColor = Color.CornflowerBlue : M.BackColor = Color.White : I.BackColor = Color.White
            If PassTime = 32 * kankaku + 1 Then M.BackColor = Color.CornflowerBlue : I.BackColor = Color.CornflowerBlue : M.BackColor = Color.White : U.BackColor = Color.White
            If PassTime = 33 * kankaku + 1 Then M.BackColor = Color.CornflowerBlue : U.BackColor = Color.CornflowerBlue : M.BackColor = Color.White : EE.BackColor = Color.White
            If PassTime = 34 * kankaku + 1 Then M.BackColor = Color.CornflowerBlue : EE.BackColor = Color.CornflowerBlue : M.BackColor = Color.White : O.BackColor = Color.White
            If PassTime = 35 * kankaku + 1 Then M.BackColor = Color.CornflowerBlue : O.BackColor = Color.CornflowerBlue : Y.BackColor = Color.White : A.BackColor = Color.White
            If PassTime = 36 * kankaku + 1 Then Y.BackColor = Color.CornflowerBlue : A.BackColor = Color.CornflowerBlue : Y.BackColor = Color.White : U.BackColor = Color.White
            If PassTime = 37 * kankaku + 1 Then Y.BackColor = Color.CornflowerBlue : U.BackColor = Color.CornflowerBlue : Y.BackColor = Color.White : O.BackColor = Color.White
            If PassTime = 38 * kankaku + 1 Then Y.BackColor = Color.CornflowerBlue : O.BackColor = Color.CornflowerBlue : R.BackColor = Color.White : A.BackColor = Color.White
            If PassTime = 39 * kankaku + 1 Then R.BackColor = Color.CornflowerBlue : A.BackColor = Color.CornflowerBlue : R.BackColor = Color.White : I.BackColor = Color.White
            If PassTime = 40 * kankaku + 1 Then R.BackColor = Color.CornflowerBlue : I.BackColor = Color.CornflowerBlue : R.BackColor = Color.White : U.BackColor = Color.White
            If PassTime = 41 * kankaku + 1 Then R.BackColor = Color.CornflowerBlue : U.BackColor = Color.CornflowerBlue : R.BackColor = Color.White : EE.BackColor = Color.White
            If PassTime = 42 * kankaku + 1 Then R.BackColor = Color.CornflowerBlue : EE.BackColor = Color.CornflowerBlue : R.BackColor = Color.White : O.BackColor = Color.White
            If PassTime = 43 * kankaku + 1 Then R.BackColor = Color.CornflowerBlue : O.BackColor = Color.CornflowerBlue : W.BackColor = Color.White : A.BackColor = Color.White
            If PassTime = 44 * kankaku + 1 Then W.BackColor = Color.CornflowerBlue : A.BackColor = Color.CornflowerBlue : W.BackColor = Color.White : O.BackColor = Color.White
            ' ん is shown by lighting N alone; the repeated N assignment has the same effect as
            ' one, and step 46 turns it back off, leaving no key lit.
            If PassTime = 45 * kankaku + 1 Then W.BackColor = Color.CornflowerBlue : O.BackColor = Color.CornflowerBlue : N.BackColor = Color.White : N.BackColor = Color.White
            If PassTime = 46 * kankaku + 1 Then N.BackColor = Color.CornflowerBlue : N.BackColor = Color.CornflowerBlue
        End If

        ' The run times out after 296 ticks, about 148 s; at difficulty "1" the last step fires at
        ' tick 46 × 6 + 1 = 277, so every step fits before the time-out.
        If PassTime > 295 Then
            Timer1.Stop()
            MsgBox("残念・・・時間切れです。", MsgBoxStyle.OkOnly)
            メッセージ.Text = "時間切れです。"
        End If

    End Sub

    ''' <summary>
    ''' Writes every row of LogData1.LogTable back to the log file, one comma-joined line per row.
    ''' </summary>
    Private Sub LogWrite()
        Dim strFile As String = "C:\StopB\Log.txt"
        Dim sw As IO.StreamWriter
        Dim logRec As LogData.LogTableRow
        Dim strRec As String

        ' Passing False for append replaces the file with the table's current contents rather than
        ' adding to it, and the same default encoding as Time2_Load lets the reader get the text
        ' back as written.
        sw = New IO.StreamWriter(strFile, False, System.Text.Encoding.Default)

        For Each logRec In LogData1.LogTable
            ' The eight fields go out in the order Time2_Load reads them back by index 0 to 7, so
            ' changing the order here or in the reader alone would shift columns on the next load.
            strRec = logRec.名前.ToString + "," _
                   + logRec.区分１.ToString + "," _
                   + logRec.区分２.ToString + "," _
                   + logRec.日付.ToString + "," _
                   + logRec.時間.ToString + "," _
                   + logRec.得点.ToString + "," _
                   + logRec.備考.ToString + "," _
                   + logRec.SortKey.ToString

            sw.WriteLine(strRec)
        Next
        sw.Close()
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        ' The timer is stopped before closing so no further tick runs against the closing form.
        Timer1.Stop()
        Me.Close()
    End Sub
End Class
