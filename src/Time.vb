' Runs a timed alphabet drill on a form. Start resets the round, and a 500 ms timer lights the
' letter keys A to Z one after another at a pace set by the difficulty while the user types into
' the answer box. Check stops the timer and compares the typed text with the full alphabet,
' ignoring case. PassTime is shared state: Start zeroes it, and the tick handler drives the
' progress bar and the key lighting from it and ends the round after 166 ticks. On load, a
' comma-separated log file is read into LogData1.LogTable, and LogWrite writes that table back in
' the same column order.
Imports System
Imports System.IO
Imports System.Text

Public Class Time
    ''' <summary>
    ''' Counts timer ticks since the last Start; at 500 ms per tick, 166 ticks end the round after
    ''' about 83 seconds.
    ''' </summary>
    Private PassTime As Integer = 0
    ''' <summary>
    ''' Ticks between one key lighting and the next; it stays 0 until Start sees difficulty 1 to 4,
    ''' and any other difficulty text keeps the previous round's value.
    ''' </summary>
    Private kankaku As Integer = 0
    Private Sub Time_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Timer1.Interval = 500
        Const FName As String = "C:\StopB\Log.txt"
        Dim s() As String
        Dim ss As String
        Dim FExists As Boolean
        FExists = My.Computer.FileSystem.FileExists(FName)
        If FExists Then
            ' An empty or missing file adds no rows, so the table starts empty.
            If My.Computer.FileSystem.GetFileInfo(FName).Length = 0 Then
                '何もしない
            Else
                Using sr As New System.IO.StreamReader(FName, System.Text.Encoding.Default)
                Do While sr.Peek() >= 0
                    ss = sr.ReadLine()
                    s = ss.Split(",")
                    ' Each line must hold at least eight comma-separated fields, or reading s(7)
                    ' throws; fields after the eighth are dropped.
                    LogData1.LogTable.AddLogTableRow(s(0).ToString, s(1).ToString, s(2).ToString, s(3).ToString, s(4).ToString, s(5).ToString, s(6).ToString, s(7).ToString)
                Loop
                End Using
            End If

        Else
            'No Such File
        End If
    End Sub
    Private Sub btnStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStart.Click
        '初期化処理
        PassTime = 0 '経過時間初期化
        ProgressBar1.Value = 0
        '解答欄初期化
        解答欄.Text = ""
        メッセージ.Text = ""
        ' Keys still lit by an earlier round go back to their colour.
        For Each c As Control In Controls
            ' Only the form's direct child controls are checked, and the message label is left out
            ' of the reset.
            If c IsNot メッセージ AndAlso c.BackColor = Color.White Then c.BackColor = Color.CornflowerBlue
        Next
        'レベル設定に基づき、感覚を設定
        If 難易度.Text = "1" Then kankaku = 6
        If 難易度.Text = "2" Then kankaku = 4
        If 難易度.Text = "3" Then kankaku = 2
        If 難易度.Text = "4" Then kankaku = 1

        '処理開始
        Timer1.Start()
        '解答欄ボックスにフォーカスをあてる
        解答欄.Focus()
    End Sub
    Private Sub btnChk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChk.Click
        'Timerストップ
        Timer1.Stop()
        '正誤チェック処理
        If "ABCDEFGHIJKLMNOPQRSTUVWXYZ" = 解答欄.Text Then
            メッセージ.Text = "正解です。"
        Else
            ' Upper-casing the answer lets lower-case or mixed-case input such as
            ' "abcdefghijklmnopqrstuvwxyz" count as correct.
            If "ABCDEFGHIJKLMNOPQRSTUVWXYZ" = 解答欄.Text.ToUpper Then
                メッセージ.Text = "正解です。"
            Else
                メッセージ.Text = "不正解です。"
            End If
        End If
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        '経過時間
        PassTime = PassTime + 1

        'プログレスバー制御
        ProgressBar1.Minimum = 0 'プログレスバーの最小値を0に
        ' A maximum of 167 stays above the highest value ever set, 166, because the timer stops
        ' once PassTime passes 165.
        ProgressBar1.Maximum = 167 'プログレスバーの最大値を167に設定
        ProgressBar1.Value = PassTime '値の設定

        ' At difficulty 5 no keys light, so the player works only against the clock.
        If Me.難易度.Text = "5" Then
            'なにもしない
        Else
            'ボタンの点灯制御
            If PassTime = 0 * kankaku + 1 Then A.BackColor = Color.White
            ' Key n (A = 0) lights at tick n*kankaku+1, and the previous key turns blue on the
            ' same tick, so at most one key is white at a time. If kankaku is still 0, every test
            ' matches on tick 1, and running them in order leaves all keys blue.
            If PassTime = 1 * kankaku + 1 Then A.BackColor = Color.CornflowerBlue : B.BackColor = Color.White
            If PassTime = 2 * kankaku + 1 Then B.BackColor = Color.CornflowerBlue : C.BackColor = Color.White
            If PassTime = 3 * kankaku + 1 Then C.BackColor = Color.CornflowerBlue : D.BackColor = Color.White
            If PassTime = 4 * kankaku + 1 Then D.BackColor = Color.CornflowerBlue : EE.BackColor = Color.White
            If PassTime = 5 * kankaku + 1 Then EE.BackColor = Color.CornflowerBlue : F.BackColor = Color.White
            If PassTime = 6 * kankaku + 1 Then F.BackColor = Color.CornflowerBlue : G.BackColor = Color.White
            If PassTime = 7 * kankaku + 1 Then G.BackColor = Color.CornflowerBlue : H.BackColor = Color.White
            If PassTime = 8 * kankaku + 1 Then H.BackColor = Color.CornflowerBlue : I.BackColor = Color.White
            If PassTime = 9 * kankaku + 1 Then I.BackColor = Color.CornflowerBlue : J.BackColor = Color.White
            If PassTime = 10 * kankaku + 1 Then J.BackColor = Color.CornflowerBlue : K.BackColor = Color.White
            If PassTime = 11 * kankaku + 1 Then K.BackColor = Color.CornflowerBlue : L.BackColor = Color.White
            If PassTime = 12 * kankaku + 1 Then L.BackColor = Color.CornflowerBlue : M.BackColor = Color.White
            If PassTime = 13 * kankaku + 1 Then M.BackColor = Color.CornflowerBlue : N.BackColor = Color.White
            If PassTime = 14 * kankaku + 1 Then N.BackColor = Color.CornflowerBlue : O.BackColor = Color.White
            If PassTime = 15 * kankaku + 1 Then O.BackColor = Color.CornflowerBlue : P.BackColor = Color.White
            If PassTime = 16 * kankaku + 1 Then P.BackColor = Color.CornflowerBlue : Q.BackColor = Color.White
            If PassTime = 17 * kankaku + 1 Then Q.BackColor = Color.CornflowerBlue : R.BackColor = Color.White
            If PassTime = 18 * kankaku + 1 Then R.BackColor = Color.CornflowerBlue : S.BackColor = Color.White
            If PassTime = 19 * kankaku + 1 Then S.BackColor = Color.CornflowerBlue : T.BackColor = Color.White
            If PassTime = 20 * kankaku + 1 Then T.BackColor = Color.CornflowerBlue : U.BackColor = Color.White
            If PassTime = 21 * kankaku + 1 Then U.BackColor = Color.CornflowerBlue : V.BackColor = Color.White
            If PassTime = 22 * kankaku + 1 Then V.BackColor = Color.CornflowerBlue : W.BackColor = Color.White
            If PassTime = 23 * kankaku + 1 Then W.BackColor = Color.CornflowerBlue : X.BackColor = Color.White
            If PassTime = 24 * kankaku + 1 Then X.BackColor = Color.CornflowerBlue : Y.BackColor = Color.White
            If PassTime = 25 * kankaku + 1 Then Y.BackColor = Color.CornflowerBlue : Z.BackColor = Color.White
            ' Z turns back to blue at 26*kankaku+1 with no key after it, for example at tick 157
            ' at difficulty 1.
            If PassTime = 26 * kankaku + 1 Then Z.BackColor = Color.CornflowerBlue
        End If

        ' Tick 166 ends the round unless Check has already stopped the timer.
        If PassTime > 165 Then
            Timer1.Stop()
            MsgBox("残念・・・時間切れです。")
            メッセージ.Text = "時間切れです。"
        End If

    End Sub
    Private Sub LogWrite()

        '変数宣言
        Dim strFName As String
        Dim strFCont As String
        Dim drLog As LogData.LogTableRow
        'ファイルを特定する
        strFName = "C:\StopB\Log.txt"
        'ストリームに書き込む
        Dim sw As New System.IO.StreamWriter(strFName, False, System.Text.Encoding.Default)
        For Each drLog In LogData1.LogTable
            ' Fields are written in the order Load reads them, so the file loads back into the
            ' same columns as long as no value contains a comma.
            strFCont = drLog.名前.ToString _
                     & "," & drLog.区分１.ToString _
                     & "," & drLog.区分２.ToString _
                     & "," & drLog.日付.ToString _
                     & "," & drLog.時間.ToString _
                     & "," & drLog.得点.ToString _
                     & "," & drLog.備考.ToString _
                     & "," & drLog.SortKey.ToString
            sw.WriteLine(strFCont)
        Next

        'ファイルを閉じる
        sw.Close()

    End Sub

    ''' <summary>
    ''' The timer is stopped first so that no tick runs against a form that is closing.
    ''' </summary>
    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        'Timer停止
        Timer1.Stop()
        '現画面を閉じる
        Me.Close()
    End Sub

    Private Sub btnTimeMan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        'タイマー用マニュアル画面を開く
        Dim frmA As New TimeManu
        frmA.ShowDialog()
        ' ShowDialog does not dispose the form when it closes, so it is disposed here.
        frmA.Dispose()

    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click

    End Sub
End Class
