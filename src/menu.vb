' Runs the main menu form: it unlocks its feature buttons by password and opens each feature as a
' modal dialog. Two timers drive a looping picture animation and a random progress bar. Every
' button handler stops both timers before opening its dialog and restarts them after the dialog is
' closed and disposed. Unlocking is remembered by the existence of the folder C:\StopB, so the
' lock check runs only until that folder exists. On exit, the log file in that folder is rewritten
' to keep only recent rows.
Option Strict On

Public Class menu

    ''' <summary>
    ''' Tick counter for the animation in Timer1_Tick; it runs through 1 to 49 and then wraps.
    ''' </summary>
    Dim PassTime As Integer = 1
    Dim PassTime2 As Integer = 1

    Private Sub menu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'パスワードのデフォルト
        Dim StopBokePwDefault As String
        StopBokePwDefault = My.Resources.StopBokePw
        ' The folder's existence is the unlocked flag, so every later launch after a correct
        ' password starts with all buttons usable. Otherwise only btnIro and btnEnd stay enabled,
        ' because they are never disabled here.
        If My.Computer.FileSystem.DirectoryExists("C:\StopB") Then
            PwLabel.Text = ""
            PW.BackColor = Color.RoyalBlue
        Else
            PW.TabIndex = 1
            btnLog.Enabled = False
            btnSuji1.Enabled = False
            btnLog.Enabled = False
            btnSuji2.Enabled = False
            btnKeyMenu.Enabled = False
            btnEiji.Enabled = False
            btnKana.Enabled = False
            btnMinMax.Enabled = False
            btnKioku.Enabled = False
            btnRecord.Enabled = False
            btnAsset.Enabled = False
        End If

        'プログレスバータイマースタート
        TimeStart()

    End Sub

    ''' <summary>
    ''' Runs the lock check, which does nothing once unlocked. An empty entry shows the trial-use
    ''' notice. A match with the resource string creates C:\StopB and enables the locked buttons,
    ''' and any other entry shows the mismatch notice.
    ''' </summary>
    Private Sub PwChk()

        'パスワードのデフォルト
        Dim StopBokePwDefault As String
        StopBokePwDefault = My.Resources.StopBokePw

        If My.Computer.FileSystem.DirectoryExists("C:\StopB") Then
        ElseIf PW.Text = "" Then '空白エンターキー　=　試用版利用
            MsgBox("試用版（色々・・ゲームのみ）で利用できます。")
        ElseIf StopBokePwDefault = PW.Text Then
            My.Computer.FileSystem.CreateDirectory("C:\StopB")
            btnLog.Enabled = True
            btnSuji1.Enabled = True
            btnLog.Enabled = True
            btnSuji2.Enabled = True
            btnKeyMenu.Enabled = True
            btnEiji.Enabled = True
            btnKana.Enabled = True
            btnMinMax.Enabled = True
            btnKioku.Enabled = True
            btnRecord.Enabled = True
            btnAsset.Enabled = True
        Else
            MsgBox("パスワードが異なります。")
        End If
    End Sub

    ''' <summary>
    ''' Each feature button follows the same pattern: pause both timers, show the form modally,
    ''' dispose it once ShowDialog returns, then resume the timers through TimeStart.
    ''' </summary>
    Private Sub btnSuji1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSuji1.Click

        'プログレスバータイマーストップ
        TimeStop()

        Dim f As New Suji1
        f.ShowDialog()
        f.Dispose()

        'プログレスバータイマースタート
        TimeStart()

    End Sub

    Private Sub btnLog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLog.Click

        'プログレスバータイマーストップ
        TimeStop()

        Dim f As New Log
        f.ShowDialog()
        f.Dispose()

        'プログレスバータイマースタート
        TimeStart()

    End Sub

    Private Sub btnSuji2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSuji2.Click

        'プログレスバータイマーストップ
        TimeStop()

        Dim f As New Suji2
        f.ShowDialog()
        f.Dispose()

        'プログレスバータイマースタート
        TimeStart()

    End Sub

    Private Sub btnEiji_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEiji.Click

        'プログレスバータイマーストップ
        TimeStop()

        Dim f As New Eiji
        f.ShowDialog()
        f.Dispose()

        'プログレスバータイマースタート
        TimeStart()

    End Sub

    Private Sub btnKana_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKana.Click

        'プログレスバータイマーストップ
        TimeStop()

        Dim f As New Kana
        f.ShowDialog()
        f.Dispose()

        'プログレスバータイマースタート
        TimeStart()

    End Sub

    Private Sub btnIro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIro.Click

        ' The Iro dialog opens after the password check whatever its outcome, which lets this
        ' button work in trial use.
        Call PwChk()

        'プログレスバータイマーストップ
        TimeStop()

        Dim f As New Iro
        f.ShowDialog()
        f.Dispose()

        'プログレスバータイマースタート
        TimeStart()

    End Sub

    Private Sub btnKioku_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKioku.Click

        'プログレスバータイマーストップ
        TimeStop()

        Dim f As New Kioku
        f.ShowDialog()
        f.Dispose()

        'プログレスバータイマースタート
        TimeStart()

    End Sub

    Private Sub btnRecord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRecord.Click

        'プログレスバータイマーストップ
        TimeStop()

        Dim f As New Record
        f.ShowDialog()
        f.Dispose()

        'プログレスバータイマースタート
        TimeStart()

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' The counter is checked against fixed counts, so each picture or colour change happens on
        ' exactly one tick. The mrk panels are lit and later set back to RoyalBlue.
        PassTime = PassTime + 1

        Dim bmpAnime1 As Bitmap = My.Resources.menu1
        Dim bmpAnime2 As Bitmap = My.Resources.menu2
        Dim bmpAnime3 As Bitmap = My.Resources.menu3
        Dim bmpAnime4 As Bitmap = My.Resources.menu4
        Dim bmpAnime5 As Bitmap = My.Resources.menu5
        Dim bmpAnime6 As Bitmap = My.Resources.menu6
        Dim bmpAnime7 As Bitmap = My.Resources.menu7
        Dim bmpAnime8 As Bitmap = My.Resources.menu8

        If PassTime = 4 Then
            PictureBox1.Image = bmpAnime2
        End If
        If PassTime = 8 Then
            PictureBox1.Image = bmpAnime3
            mrk1.BackColor = Color.LemonChiffon
        End If
        If PassTime = 12 Then
            PictureBox1.Image = bmpAnime1
            mrk2.BackColor = Color.Salmon
        End If
        If PassTime = 16 Then
            PictureBox1.Image = bmpAnime4
            mrk1.BackColor = Color.RoyalBlue
            mrk3.BackColor = Color.LemonChiffon
        End If

        If PassTime = 17 Then
            PictureBox1.Image = bmpAnime5
            mrk2.BackColor = Color.RoyalBlue
        End If

        If PassTime = 18 Then
            PictureBox1.Image = bmpAnime4
        End If

        If PassTime = 19 Then
            PictureBox1.Image = bmpAnime5
            mrk3.BackColor = Color.RoyalBlue
        End If

        If PassTime = 20 Then
            PictureBox1.Image = bmpAnime4
            mrk4.BackColor = Color.LemonChiffon
        End If

        If PassTime = 21 Then
            PictureBox1.Image = bmpAnime5
            mrk4.BackColor = Color.RoyalBlue
        End If

        If PassTime = 30 Then
            PictureBox1.Image = bmpAnime7
            mrk3.BackColor = Color.SkyBlue
        End If

        If PassTime = 35 Then
            PictureBox1.Image = bmpAnime8
            mrk3.BackColor = Color.RoyalBlue
            mrk5.BackColor = Color.Violet
        End If

        If PassTime = 40 Then
            PictureBox1.Image = bmpAnime6
            mrk5.BackColor = Color.RoyalBlue
        End If

        If PassTime = 43 Then
            PictureBox1.Image = bmpAnime1
        End If

        ' When the counter reaches 49 it is reset to 0, and the next tick makes it 1. One cycle is
        ' therefore 49 ticks, about 4.9 seconds at the 100 ms interval.
        If PassTime > 48 Then
            PassTime = 0
        End If
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Dim r As New Random
        ' Next's upper bound is exclusive, so values run from 0 to 5 and fit the 0 to 5 range set
        ' in TimeStart.
        ProgressBar1.Value = r.Next(0, 6)

    End Sub

    Private Sub TimeStop()
        Timer1.Stop()
        Timer2.Stop()
    End Sub


    ''' <summary>
    ''' Restarts both timers with fresh intervals: 100 ms for the animation and 500 ms for the
    ''' progress bar. PassTime is not reset, so the animation resumes where it paused.
    ''' </summary>
    Private Sub TimeStart()

        Timer1.Interval = 100 'ミリ秒指定
        Timer1.Start() 'タイマースタート
        Timer2.Interval = 500 'ミリ秒指定
        Timer2.Start() 'タイマースタート

        'プログレスバー部
        ProgressBar1.Minimum = 0
        ' The range is set after the timers start, but Windows Forms timer ticks run on this UI
        ' thread. No tick can read the range before this method returns.
        ProgressBar1.Maximum = 5

        'タイマー起動
        Timer1.Start()
        Timer2.Start()
    End Sub

    Private Sub btnMinMax_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMinMax.Click

        'プログレスバータイマーストップ
        TimeStop()

        Dim f As New MinMax
        f.ShowDialog()
        f.Dispose()

        'プログレスバータイマースタート
        TimeStart()

    End Sub

    ''' <summary>
    ''' Timers are stopped first so no tick fires while the log file is read and rewritten before
    ''' the form closes.
    ''' </summary>
    Private Sub btnEnd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnd.Click


        'プログレスバータイマーストップ
        TimeStop()

        Dim FileName As String = "C:\StopB\Log.txt"
        Dim SplitData() As String '配列宣言
        Dim strDelimiter As String = ","
        Dim ChkFileName As Boolean
        Dim ChkFileSize As Long
        Dim ReadData As String
        Dim WriteData As String
        Dim NowDate As String

        ChkFileName = My.Computer.FileSystem.FileExists(FileName)
        If ChkFileName = True Then
            'ファイルがある場合
            ChkFileSize = My.Computer.FileSystem.GetFileInfo(FileName).Length
            ' An empty log file is neither read nor rewritten.
            If ChkFileSize = 0 Then
            Else
                Using SR As New System.IO.StreamReader(FileName, System.Text.Encoding.Default)

                Do While SR.Peek >= 0
                    ReadData = SR.ReadLine
                    ' Converting "," to Char takes its single character as the separator. Each
                    ' line must have at least eight comma-separated fields, or the indexing below
                    ' fails.
                    SplitData = ReadData.Split(CType(strDelimiter, Char))

                    With LogData1.LogTable
                        .AddLogTableRow(SplitData(0).ToString(), SplitData(1).ToString(), SplitData(2).ToString(), SplitData(3).ToString(), SplitData(4).ToString(), SplitData(5).ToString(), SplitData(6).ToString(), SplitData(7).ToString())
                    End With
                Loop
                End Using

                '書き込み
                Dim SW As New System.IO.StreamWriter(FileName, False, System.Text.Encoding.Default)

                ' The cutoff is formatted as zero-padded yyyy/MM/dd, so plain string comparison
                ' orders dates correctly. A row dated exactly 180 days ago equals the cutoff and
                ' is dropped, while a row from 179 days ago sorts after it and is kept.
                NowDate = Date.Today.AddDays(-180).ToString("yyyy/MM/dd")
                ' The file is overwritten with the rows from LogTable that pass the date test, in
                ' the same field order and encoding used for reading. Each row's date must have at
                ' least ten characters for Substring.
                For Each r As LogData.LogTableRow In LogData1.LogTable
                    WriteData = r.名前.ToString() & "," & r.区分１.ToString() & "," & r.区分２.ToString() & "," & r.日付.ToString() & "," & r.時間.ToString() & "," & r.得点.ToString() & "," & r.備考.ToString() & "," & r.SortKey.ToString()
                    If NowDate.Substring(0, 10) < r.日付.ToString.Substring(0, 10) Then
                        SW.WriteLine(WriteData)
                    End If
                Next
                SW.Close()

            End If
        End If

        ' Closes the form whether or not a log file was found.
        Close()

    End Sub

    Private Sub btnAsset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAsset.Click

        'プログレスバータイマーストップ
        TimeStop()

        Dim f As New Asset
        f.ShowDialog()
        f.Dispose()

        'プログレスバータイマースタート
        TimeStart()

    End Sub

    Private Sub btnKeyMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKeyMenu.Click

        'プログレスバータイマーストップ
        TimeStop()

        Dim f As New KeyMenu
        f.ShowDialog()
        f.Dispose()

        'プログレスバータイマースタート
        TimeStart()

    End Sub

End Class
