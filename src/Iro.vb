''' <summary>
''' Runs a ten-round color quiz and logs the score. Each round opens an IroQ dialog, then an IroA
''' dialog that receives the difficulty and IroQ's nine answers. A point is counted when IroA's
''' AnsNo matches its Ans. On load, past results are read from a comma-separated log into
''' LogData1.LogTable. After a finished quiz, a new row is added and the whole table is rewritten to
''' the file. A 500 ms timer swaps two marker symbols; it is stopped while the quiz runs and
''' restarted after the result dialog.
''' </summary>
Public Class Iro
    Dim WkIro As Color() = {Color.Azure, Color.Aqua, Color.Beige, Color.Black, Color.Blue, Color.Coral, _
            Color.Cyan, Color.DarkBlue, Color.DarkGreen, Color.ForestGreen, Color.Gold, Color.Green, _
            Color.Honeydew, Color.HotPink, Color.IndianRed, Color.Khaki, Color.Lavender, Color.LightCyan, _
             Color.Magenta, Color.MediumBlue, Color.MistyRose, Color.Navy, Color.Olive, Color.Orange, _
            Color.PaleGoldenrod, Color.Purple, Color.Red, Color.RosyBrown, Color.Silver, Color.SkyBlue, _
            Color.Thistle, Color.Tomato, Color.Violet, Color.Wheat, Color.Yellow, _
            Color.Aquamarine, Color.Brown, Color.BlueViolet, Color.Chocolate, Color.Crimson, Color.DarkKhaki, _
            Color.DarkOrange, Color.DarkTurquoise, Color.DeepPink, Color.DarkRed, Color.Firebrick, _
            Color.Gray, Color.GreenYellow, Color.Goldenrod, Color.Ivory, Color.LavenderBlush, Color.LemonChiffon, _
            Color.LightPink, Color.LightSalmon, Color.LightSteelBlue, Color.Lime, Color.Linen, Color.Maroon, _
            Color.MediumAquamarine, Color.MediumPurple, Color.MediumVioletRed, Color.Plum, Color.MintCream, _
            Color.Moccasin, Color.OldLace, Color.Orchid, Color.PaleTurquoise, Color.PapayaWhip, Color.PeachPuff, _
            Color.Peru, Color.SaddleBrown, Color.Salmon, Color.SeaShell, Color.Sienna, Color.SpringGreen, _
            Color.BurlyWood, Color.Turquoise, Color.Tan, Color.Teal, Color.SteelBlue}

    ''' <summary>
    ''' PassTime1 counts timer ticks from 0 to 2 to drive the marker swap, and OkCnt counts correct
    ''' answers in the current quiz.
    ''' </summary>
    Dim PassTime1 As Integer = 0
    Dim OkCnt As Integer = 0

    ''' <summary>
    ''' a0 holds the difficulty and a1 to a9 the answers taken from the last IroQ. These are fields
    ''' that are never cleared, so the first round of a later quiz gets the previous quiz's last
    ''' answers.
    ''' </summary>
    Dim a0 As String = ""
    Dim a1 As String = ""
    Dim a2 As String = ""
    Dim a3 As String = ""
    Dim a4 As String = ""
    Dim a5 As String = ""
    Dim a6 As String = ""
    Dim a7 As String = ""
    Dim a8 As String = ""
    Dim a9 As String = ""
    ''' <summary>
    ''' i is a field used as the round counter; setting it to 99 ends the For loop after the current
    ''' pass.
    ''' </summary>
    Dim i As Integer = 0

    Private Sub Iro_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Timer1.Interval = 500

        ' Each log line needs at least eight comma-separated fields in the order LogWrite writes
        ' them. A missing or empty file leaves the table empty.
        Const LogPath As String = "C:\StopB\Log.txt"
        Dim sDelimiter As String = ","
        If My.Computer.FileSystem.FileExists(LogPath) Then
            Dim lLength As Long = My.Computer.FileSystem.GetFileInfo(LogPath).Length
            If lLength = 0 Then
            Else
                Using sr As New System.IO.StreamReader(LogPath, System.Text.Encoding.Default)
                ' Peek returns -1 at end of stream, so this reads every line including the last.
                While sr.Peek() >= 0
                    Dim line As String = sr.ReadLine()
                    Dim fld() As String = line.Split(sDelimiter)
                    Me.LogData1.LogTable.AddLogTableRow(fld(0).ToString, fld(1).ToString, fld(2).ToString, fld(3).ToString, fld(4).ToString, fld(5).ToString, fld(6).ToString, fld(7).ToString)
                End While
                End Using
            End If
        End If

        Timer1.Start()
    End Sub

    Private Sub btnStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStart.Click
        Dim Ans As String
        Dim wkSwReturn As String = ""
        OkCnt = 0

        Timer1.Stop()
        OkCnt = 0 : Dim Msg As String
        ' Only the texts "1" to "5" update a0; any other text keeps its previous value, which is
        ' empty before the first valid choice.
        If Me.難易度.Text = "1" Then
            a0 = "1"
        ElseIf Me.難易度.Text = "2" Then
            a0 = "2"
        ElseIf Me.難易度.Text = "3" Then
            a0 = "3"
        ElseIf Me.難易度.Text = "4" Then
            a0 = "4"
        ElseIf Me.難易度.Text = "5" Then
            a0 = "5"
        End If

        For i = 1 To 10
            Dim IroQ As New IroQ(a0, a1, a2, a3, a4, a5, a6, a7, a8, a9)
            IroQ.ShowDialog()

            ' "NG" from either dialog means the player backed out, so the round ends and no score
            ' is logged.
            If IroQ.swReturn.Text = "NG" Then
                i = 99
                wkSwReturn = "NG"
                Me.Close()
            Else
                wkSwReturn = "OK"
                ' Nine answer texts are copied so IroA can check them and the next IroQ can
                ' receive them.
                a1 = IroQ.Iro1a.Text : a2 = IroQ.Iro2a.Text
                a3 = IroQ.Iro3a.Text : a4 = IroQ.Iro4a.Text
                a5 = IroQ.Iro5a.Text : a6 = IroQ.Iro6a.Text
                a7 = IroQ.Iro7a.Text : a8 = IroQ.Iro8a.Text
                a9 = IroQ.Iro9a.Text

                Dim IroA As New IroA(a0, a1, a2, a3, a4, a5, a6, a7, a8, a9)
                IroA.ShowDialog()


                If IroA.swReturn.Text = "NG" Then
                    i = 99
                    wkSwReturn = "NG"
                    Me.Close()
                Else
                    wkSwReturn = "OK"
                    ' A round scores when the two texts on IroA are equal, so each quiz gives 0 to
                    ' 10 points.
                    If IroA.AnsNo.Text = IroA.Ans.Text Then
                        OkCnt += 1
                    End If
                End If
                IroA.Dispose()
            End If
            IroQ.Dispose()
        Next

        ' A round left with 戻る closes the form with no result.
        If wkSwReturn = "NG" Then
            Exit Sub
        Else
            LogWrite()
        End If

        ' 8 to 10 correct gets the top message, 0 to 4 the lowest, and 5 to 7 the middle one. For
        ' example, OkCnt = 7 makes Ans "7問正解です。まずまずです。".
        If OkCnt > 7 Then
            Msg = "大変よく出来ました！"
        ElseIf OkCnt < 5 Then
            Msg = "次回頑張りましょう！"
        Else
            Msg = "まずまずです。"
        End If

        Ans = OkCnt.ToString & "問正解です。" & Msg

        Dim GameOver As New GameOver(Ans)
        GameOver.ShowDialog()
        GameOver.Dispose()

        Timer1.Start()

    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Timer1.Stop()
        Me.Close()
    End Sub

    Private Sub LogWrite()
        '----------------------------------------------------------------------
        'ログファイル出力
        '----------------------------------------------------------------------
        '色々
        Const LOG_ITEM As String = "色々ゲーム"
        ' When C:\StopB is missing, nothing is written and the row is not added to the table
        ' either.
        Dim LogPath As String = "C:\StopB"
        Dim DirExist As Boolean = My.Computer.FileSystem.DirectoryExists(LogPath)
        Dim LogFile As String = "C:\StopB\Log.txt"
        If DirExist Then
            ' The file is opened for overwrite, not append. Earlier results survive only because
            ' the table already holds every row loaded in Iro_Load.
            Dim SW As New System.IO.StreamWriter(LogFile, False, System.Text.Encoding.Default)

            Dim Rec As String
            Dim NowTime As String
            Dim TODAY As String
            TODAY = Date.Today.ToString("yyyy/MM/dd")
            NowTime = DateTime.Now.ToString("yyyy/MM/dd HH:mm:ss")
            ' The formatted text has the date in characters 0 to 9 and a space at 10, so
            ' Substring(11, 8) keeps exactly "HH:mm:ss".
            NowTime = NowTime.Substring(11, 8)
            ' A comma in the name would split the row, so it is written full-width.
            Me.名前.Text = Me.名前.Text.Replace(",", "，")
            ' The last column is the name, item and difficulty joined together, which serves as
            ' the row's sort key.
            Me.LogData1.LogTable.AddLogTableRow( _
                           Me.名前.Text, _
                           LOG_ITEM, _
                           Me.難易度.Text, _
                           TODAY, _
                           NowTime, _
                           OkCnt, _
                          "　問正解です。", _
                           Me.名前.Text & LOG_ITEM & Me.難易度.Text)
            For Each R As LogData.LogTableRow In Me.LogData1.LogTable
                ' Fields are joined in the same order that Iro_Load reads them back by index.
                Rec = R.名前.ToString & "," & R.区分１.ToString & "," & R.区分２.ToString & "," & R.日付.ToString & "," & R.時間.ToString & "," & R.得点.ToString & "," & R.備考.ToString & "," & R.SortKey.ToString
                SW.WriteLine(Rec)
            Next
            SW.Close()
        End If
    End Sub

    Private Sub btnIroMan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIroMan.Click
        Dim iroManu As New IroManu
        iroManu.ShowDialog()
        iroManu.Dispose()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        PassTime1 += 1
        ' Tick 1 shows ■◆ and tick 2 shows ◆■ and resets the count, so the symbols swap every 500
        ' ms.
        If PassTime1 = 1 Then
            Me.mrk1.Text = "■" : Me.mrk2.Text = "◆"
        End If
        If PassTime1 = 2 Then
            Me.mrk1.Text = "◆" : Me.mrk2.Text = "■" : PassTime1 = 0
        End If
    End Sub

End Class
