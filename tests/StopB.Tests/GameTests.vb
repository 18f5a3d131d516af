Imports System.Text.RegularExpressions

''' <summary>
''' Plays each game through the menu on a log that already holds one earlier row, then checks the
''' messages, the verdict shown and the rows written.
''' </summary>
Public Class GameTests
    Inherits UiTest

    ''' <summary>
    ''' An earlier row in the log's eight comma-separated fields: name, category, level, date, time,
    ''' score, verdict and sort key.
    ''' </summary>
    Private Const OldRow As String = "花子,MinMax,1,2026/01/05,10:00:00,9,次回、がんばろう。,花子MinMax1"
    Private ReadOnly Today As String = Date.Today.ToString("yyyy/MM/dd")

    ''' <summary>
    ''' Plays a drill at level 2 as テスト: a check before Start judges nothing, and the first
    ''' question times out with no timer running beneath the box. Each answer then gets the
    ''' question shown and gives what is typed two seconds later; the check's message is kept, a
    ''' second check in the pause counts nothing, and the pause lasts its ticks in full. The
    ''' session must then end at 60 s, not a second before.
    ''' </summary>
    Private Function Play(f As Form, pause As Integer, ParamArray answers As Func(Of String, String)()) As List(Of String)
        ' begun records the clock at entry, so the final wait can be sized to reach exactly 59
        ' ticks whatever the answers took.
        Dim said As New List(Of String), begun = Seconds, underBox As New List(Of Boolean)
        Ctl(f, "名前").Text = "テスト"
        DirectCast(Ctl(f, "難易度"), NumericUpDown).Value = 2
        ' Before Start Timer1 is off, so the check returns at once and the message stays empty.
        Click(f, "btnChk")
        Assert.Equal("", Ctl(f, "メッセージ").Text)
        Click(f, "btnStart")
        ' AtMessage runs while a message box is up; recording Running there shows whether a timer
        ' still ticks beneath the box.
        AtMessage = Sub() underBox.Add(Running(f))
        ' Ten ticks on one question: in Kioku and Suji1 the tenth makes PassTime exceed 9, which
        ' times the question out.
        Pass(f, 10)
        Assert.Equal({"残念・・・時間切れです。"}, Messages)
        Assert.Equal({False}, underBox)
        For Each answer In answers
            Ctl(f, "解答欄").Text = answer(Ctl(f, "問題欄").Text)
            Pass(f, 2)
            ' The check comes two ticks after the question appears, so a right answer shows 2 as
            ' the time taken.
            Click(f, "btnChk")
            said.Add(Ctl(f, "メッセージ").Text)
            ' This second click falls in the pause while Timer1 is stopped, so it must not add to
            ' the score.
            Click(f, "btnChk")
            Dim ticks = 0
            ' pause is the count of ticks until the message clears. It is 3 in Kioku and Suji1,
            ' where Timer2 clears it once PassTime exceeds 2.
            Do
                Pass(f, 1)
                ticks += 1
            Loop Until Ctl(f, "メッセージ").Text = ""
            Assert.Equal(pause, ticks)
        Next
        ' Tops the session up to 59 ticks; the next tick makes PassTimeAll exceed 59, writes the
        ' log and closes the form.
        Pass(f, 59 - (Seconds - begun))
        Assert.True(f.Visible, "ended before 60 s")
        Pass(f, 1)
        Assert.False(f.Visible, "still open at 60 s")
        Return said
    End Function

    ''' <summary>The earlier row is kept and exactly one row of this session follows it.</summary>
    Private Sub AssertSession(category As String, score As Integer, verdict As String)
        ' Exactly two rows: the earlier row unchanged first, then the session's row.
        Dim rows = ReadData(LogFile)
        Assert.Equal(2, rows.Length)
        Assert.Equal(OldRow, rows(0))
        ' The time field is matched only as hh:mm:ss, since it comes from the clock when the
        ' session ends.
        Assert.Matches("^テスト," & category & ",2," & Today & ",\d\d:\d\d:\d\d," & score & "," & verdict & ",テスト" & category & "2$", rows(1))
        ' GameOver shows the score, then 問正解です。, then the verdict. In Kioku and Suji1 a score of 1
        ' is below 5, so "1問正解です。次回、がんばろう。" is expected.
        Assert.Equal(score & "問正解です。" & verdict, Last(Of StopB.GameOver)().MsgArea.Text)
    End Sub

    Private Sub PlayIro(full As Boolean)
        Dim round = 0
        OnOpen(Of StopB.Iro)(Sub(f)
                                 f.名前.Text = "テスト"
                                 f.難易度.Value = 2
                                 f.btnStart.PerformClick()
                             End Sub)
        OnOpen(Of StopB.IroQ)(Sub(q) Pass(q, 4))
        OnOpen(Of StopB.IroA)(Sub(a)
                                  round += 1
                                  ' Every third round is answered 9 and the rest with AnsNo's
                                  ' text, so of 10 rounds 3, 6 and 9 miss and 7 are right.
                                  a.Ans.Text = If(round Mod 3 = 0, "9", a.AnsNo.Text)
                                  a.btnChk.PerformClick()
                              End Sub)
        Start(full)
        Press(Menu.btnIro)
        Assert.Equal(10, round)
        Assert.Equal(7, Messages.Where(Function(m) m = "正解です！").Count())
        Assert.Equal("7問正解です。まずまずです。", Last(Of StopB.GameOver)().MsgArea.Text)
    End Sub

    <Fact>
    Public Sub IroCountsTenRoundsAndLogsThem()
        WriteData(LogFile, OldRow)
        PlayIro(full:=True)
        Dim rows = ReadData(LogFile)
        Assert.Equal(OldRow, rows(0))
        Assert.Matches("^テスト,色々ゲーム,2," & Today & ",\d\d:\d\d:\d\d,7,　問正解です。,テスト色々ゲーム2$", rows.Single(Function(r) r <> OldRow))
    End Sub

    <Fact>
    Public Sub IroLeftWithReturnShowsNoScore()
        ' Leaving from the question screen must end the game with no GameOver screen.
        OnOpen(Of StopB.Iro)(Sub(f) f.btnStart.PerformClick())
        OnOpen(Of StopB.IroQ)(Sub(q) q.btnReturn.PerformClick())
        Start()
        Press(Menu.btnIro)
        Assert.Empty(Shown.OfType(Of StopB.GameOver)())
    End Sub

    <Fact>
    Public Sub IroInTrialWritesNoLog()
        PlayIro(full:=False)
        Assert.False(File.Exists(LogFile))
    End Sub

    <Fact>
    Public Sub Suji2JudgesAndEndsAfter60Seconds()
        WriteData(LogFile, OldRow)
        ' Two answers: the question itself, which is right, and the question with a 1 appended,
        ' which is wrong.
        OnOpen(Of StopB.Suji2)(Sub(f) Assert.Equal({"正解です。", "不正解です。"}, Play(f, 3, Function(q) q, Function(q) q & "1")))
        Start()
        Press(Menu.btnSuji2)
        AssertSession("アフターミー・数字", 1, "次回、がんばろう。")
    End Sub

    <Fact>
    Public Sub EijiTakesLowerCase()
        WriteData(LogFile, OldRow)
        ' The lower-case copy must also count as right, while "A" is wrong.
        OnOpen(Of StopB.Eiji)(Sub(f) Assert.Equal({"正解です。", "正解です。", "不正解です。"},
                                                   Play(f, 2, Function(q) q, Function(q) q.ToLower(), Function(q) "A")))
        Start()
        Press(Menu.btnEiji)
        AssertSession("アフターミー・英字", 2, "次回、頑張ろう。")
    End Sub

    <Fact>
    Public Sub KanaJudgesAndLogs()
        WriteData(LogFile, OldRow)
        OnOpen(Of StopB.Kana)(Sub(f) Assert.Equal({"正解です。", "不正解です。"}, Play(f, 2, Function(q) q, Function(q) "ア")))
        Start()
        Press(Menu.btnKana)
        AssertSession("アフターミー・かな", 1, "次回、頑張ろう。")
    End Sub

    <Fact>
    Public Sub MinMaxJudgesPairSums()
        WriteData(LogFile, OldRow)
        OnOpen(Of StopB.MinMax)(
            Sub(f)
                f.名前.Text = "テスト"
                f.難易度.Value = 2
                f.btnStart.PerformClick()
                For round = 1 To 2
                    Dim q = {f.Q1, f.Q2, f.Q3, f.Q4}.Select(Function(l) CInt(l.Text)).ToArray()
                    ' A pair is two distinct positions with a < b, so four numbers give six sums;
                    ' their least and greatest are the two answers.
                    Dim sums = From a In Enumerable.Range(0, 4) From b In Enumerable.Range(0, 4) Where a < b Select q(a) + q(b)
                    f.AnsMin.Text = sums.Min().ToString()
                    ' Only the second round's maximum is one too high, so only that answer is
                    ' marked Ｘ.
                    f.AnsMax.Text = If(round = 1, sums.Max(), sums.Max() + 1).ToString()
                    f.btnChk.PerformClick()
                    Assert.Equal({"○", If(round = 1, "○", "Ｘ")}, {f.KekkaMin.Text, f.KekkaMax.Text})
                    f.btnChk.PerformClick()
                    Pass(f, 2)
                Next
                Assert.Equal("3", f.CntTot.Text)
                Dim underBox As New List(Of Boolean)
                ' Only Timer1 is checked here; it must be off while the time-out box is up.
                AtMessage = Sub() underBox.Add(f.Timer1.Enabled)
                Pass(f, 11)
                Assert.Equal({"時間切れです。次の問題に行きます。"}, Messages)
                Assert.Equal({False}, underBox)
                Pass(f, 45)
            End Sub)
        Start()
        Press(Menu.btnMinMax)
        AssertSession("MinMax", 3, "次回、がんばろう。")
    End Sub

    <Fact>
    Public Sub KeyboardPracticeJudgesAndWritesNothing()
        WriteData(LogFile, OldRow)
        Dim said As New List(Of String)
        OnOpen(Of StopB.KeyMenu)(Sub(k)
                                     k.btnTime.PerformClick()
                                     k.btnTime2.PerformClick()
                                 End Sub)
        ' The practice screens are opened from KeyMenu; the full text must be right, the text
        ' without its first character wrong, and the log must keep only the earlier row.
        OnOpen(Of StopB.Time)(Sub(f) said.AddRange(Practice(f, "abcdefghijklmnopqrstuvwxyz")))
        OnOpen(Of StopB.Time2)(Sub(f) said.AddRange(Practice(f, "あいうえおかきくけこさしすせそたちつてとなにぬねのはひふへほまみむめもやゆよらりるれろわをん")))
        Start()
        Press(Menu.btnKeyMenu)
        Assert.Equal({"正解です。", "不正解です。", "正解です。", "不正解です。"}, said)
        Assert.Equal({OldRow}, ReadData(LogFile))
    End Sub

    Private Shared Function Practice(f As Form, full As String) As String()
        Click(f, "btnStart")
        Ctl(f, "解答欄").Text = full
        Click(f, "btnChk")
        Dim right = Ctl(f, "メッセージ").Text
        Ctl(f, "解答欄").Text = full.Substring(1)
        Click(f, "btnChk")
        Return {right, Ctl(f, "メッセージ").Text}
    End Function

    <Fact>
    Public Sub KeyGameFromKeyMenuJudgesAndLogs()
        WriteData(LogFile, OldRow)
        OnOpen(Of StopB.KeyMenu)(Sub(k) k.btnKey.PerformClick())
        OnOpen(Of StopB.Key)(
            Sub(f)
                Dim underBox As New List(Of Boolean)
                f.名前.Text = "テスト"
                f.難易度.Value = 2
                f.btnChk.PerformClick()
                Assert.Equal("", f.メッセージ.Text)
                f.btnStart.PerformClick()
                Dim m = Regex.Match(f.問題欄.Text, "^[左右](人差し|中|薬|小)指で、　([A-Z])　　を押す。$")
                Assert.True(m.Success, f.問題欄.Text)
                ' The key is typed in lower case, and the check must still accept it.
                f.解答欄.Text = m.Groups(2).Value.ToLower()
                f.btnChk.PerformClick()
                Assert.Equal("正解です。", f.メッセージ.Text)
                f.btnChk.PerformClick()
                Pass(f, 2)
                ' The time taken and the level's 6 s count from when the question appears.
                f.解答欄.Text = Regex.Match(f.問題欄.Text, "　([A-Z])　").Groups(1).Value
                f.btnChk.PerformClick()
                Assert.Equal({"正解です。", "0"}, {f.メッセージ.Text, f.所要時間.Text})
                Pass(f, 2)
                f.解答欄.Text = If(f.問題欄.Text.Contains("　Q　"), "W", "Q")
                f.btnChk.PerformClick()
                Assert.Equal("不正解です。", f.メッセージ.Text)
                ' Eight quiet ticks pass with no message, then one more times the question out
                ' with no timer running beneath the box.
                Pass(f, 8)
                Assert.Empty(Messages)
                AtMessage = Sub() underBox.Add(Running(f))
                Pass(f, 1)
                Assert.Equal({"残念・・・時間切れです。"}, Messages)
                Assert.Equal({False}, underBox)
                Pass(f, 46)
                Assert.True(f.Visible)
                Pass(f, 1)
            End Sub)
        Start()
        Press(Menu.btnKeyMenu)
        AssertSession("キーボードゲーム", 2, "次回、がんばりましょう")
    End Sub

    <Fact>
    Public Sub Suji1JudgesSumsAndLogs()
        WriteData(LogFile, OldRow)
        OnOpen(Of StopB.Suji1)(Sub(f) Assert.Equal({"正解です。", "不正解です。", "不正解です。"},
                                                    Play(f, 3, AddressOf Solve, Function(q) (Solve(q) + 1).ToString(), Function(q) "abc")))
        Start()
        Press(Menu.btnSuji1)
        AssertSession("簡単な計算ゲーム", 1, "次回、がんばろう。")
    End Sub

    ''' <summary>
    ''' Splits "a + b =" or "a - b =" at its spaces and computes the result, so a subtraction shown
    ''' the wrong way round would give a negative number.
    ''' </summary>
    Private Shared Function Solve(q As String) As String
        Dim m = Regex.Match(q, "^(\d+) ([+-]) (\d+) =$")
        Assert.True(m.Success, q)
        Dim a = CInt(m.Groups(1).Value), b = CInt(m.Groups(3).Value)
        Return If(m.Groups(2).Value = "+", a + b, a - b).ToString()
    End Function

    <Fact>
    Public Sub Suji1DrawsNoNegativeAnswerAndTimesOut()
        OnOpen(Of StopB.Suji1)(
            Sub(f)
                ' Level 5 times 10 gives a limit of 50, so both numbers must be below 50.
                f.難易度.Value = 5
                Dim minus = 0
                For k = 1 To 100
                    f.btnStart.PerformClick()
                    Dim m = Regex.Match(f.問題欄.Text, "^(\d+) ([+-]) (\d+) =$")
                    Assert.True(CInt(m.Groups(1).Value) < 50 AndAlso CInt(m.Groups(3).Value) < 50, f.問題欄.Text)
                    If m.Groups(2).Value = "-" Then minus += 1
                    Assert.True(CInt(Solve(f.問題欄.Text)) >= 0, f.問題欄.Text)
                    Threading.Thread.Sleep(2)
                Next
                ' Over 100 draws both signs must appear at least once.
                Assert.InRange(minus, 1, 99)
                ' Nine ticks pass with no message; the tenth times the question out.
                Pass(f, 9)
                Assert.Empty(Messages)
                Pass(f, 1)
                Assert.Equal({"残念・・・時間切れです。"}, Messages)
                ' Return is pressed before 60 ticks, so no log file may be written.
                f.btnReturn.PerformClick()
            End Sub)
        Start()
        Press(Menu.btnSuji1)
        Assert.False(File.Exists(LogFile))
    End Sub

    <Fact>
    Public Sub KiokuHidesDigitsAfterThreeSeconds()
        WriteData(LogFile, OldRow)
        OnOpen(Of StopB.Kioku)(
            Sub(f)
                ' Level 2 gives 2 + 2 = 4 digits. They stay shown through two ticks and are gone
                ' after the third, when PassTime reaches 3.
                Assert.Equal({"正解です。", "不正解です。"}, Play(f, 3, Function(q)
                                                                    Assert.Matches("^\d{4}$", q)
                                                                    Pass(f, 2)
                                                                    Assert.Equal(q, f.問題欄.Text)
                                                                    Pass(f, 1)
                                                                    Assert.Equal("", f.問題欄.Text)
                                                                    Return q
                                                                End Function, Function(q) If(q = "0000", "1111", "0000")))
            End Sub)
        Start()
        Press(Menu.btnKioku)
        AssertSession("記憶力トレーニング", 1, "次回、がんばろう。")
    End Sub
End Class
