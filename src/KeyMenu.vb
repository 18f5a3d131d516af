''' <summary>
''' Serves as a menu form that opens four modal practice or explanation screens and, between them,
''' runs a guide that lights labelled key controls from A to Z one at a time. A single timer drives
''' the guide. Each tick raises the counter passtime, and the tick handler turns the current key
''' yellow and the previous one back to CornflowerBlue when passtime reaches that key's step. Every
''' dialog button stops the timer before opening its screen and restarts it after disposing it, so
''' the highlight freezes while the screen is open and then resumes from the same key.
''' </summary>
Public Class KeyMenu

    ' ***************************************************************
    '  item  : トレーニングメニューフォーム
    ' ****************************************************************


    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        '  item  : タイマーイベントの一時停止
        '          戻る処理

        Timer1.Stop()
        ' The timer is stopped before closing, so no further Tick runs against this form.
        Me.Close()

    End Sub

    ''' <summary>
    ''' Opens the Time screen modally. ShowDialog blocks until that screen closes, so Dispose and
    ''' the restart run only after the user returns.
    ''' </summary>
    Private Sub btnTime_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTime.Click

        '  item  : タイマーイベントの一時停止
        '          入力練習ボタンの画面起動

        Timer1.Stop() 'タイマーイベントの一時差し止め
        Dim frm As New Time  'インスタンスの作成
        frm.ShowDialog()    'フォームの起動
        frm.Dispose()       'フォームの破棄
        ' Start does not reset passtime, so the highlight continues from the key that was lit when
        ' the screen opened.
        Timer1.Start() 'タイマーイベントの再起動

    End Sub

    ''' <summary>
    ''' The 500 ms interval with kankaku 1 lights each key for half a second, and one full cycle
    ''' takes 31 ticks, about 15.5 seconds.
    ''' </summary>
    Private Sub KeyMenu_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '  item  : フォームロード時の処理

        Timer1.Interval = 500
        Timer1.Start() 'タイマーを起動

    End Sub

    ''' <summary>
    ''' Uses the same stop, modal show, dispose and restart sequence as btnTime_Click, but for the
    ''' Time2 screen.
    ''' </summary>
    Private Sub btnTime2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTime2.Click

        '  item  : タイマーイベントの一時停止
        '          入力練習ボタンの画面起動

        Timer1.Stop() 'タイマーイベントの一時差し止め
        Dim frm As New Time2  'インスタンスの作成
        frm.ShowDialog()      'フォームの起動
        frm.Dispose()         'フォームの破棄
        Timer1.Start() 'タイマーイベントの再起動
    End Sub

    ''' <summary>
    ''' Uses the same pause-and-resume sequence for the Key screen.
    ''' </summary>
    Private Sub btnKey_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKey.Click

        '  item  : タイマーイベントの一時停止
        '          キーボードゲームの画面起動

        Timer1.Stop() 'タイマーイベントの一時差し止め
        Dim frm As New Key  'インスタンスの作成
        frm.ShowDialog()      'フォームの起動
        frm.Dispose()         'フォームの破棄
        Timer1.Start() 'タイマーイベントの再起動
    End Sub

    ''' <summary>
    ''' Uses the same pause-and-resume sequence for the TimeManu screen.
    ''' </summary>
    Private Sub btnTimeManu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTimeManu.Click

        '  item  : タイマーイベントの一時停止
        '          説明ボタンの画面起動

        Timer1.Stop()           'タイマーイベントの一時差し止め
        Dim frm As New TimeManu   'インスタンスの作成
        frm.ShowDialog()           'フォームの起動
        frm.Dispose()              'フォームの破棄
        Timer1.Start()          'タイマーイベントの再起動

    End Sub

    ''' <summary>
    ''' Each tick raises passtime by one and tests it against step n*kankaku+1 for n from 0 to 26.
    ''' Step n lights the nth key, with the control EE in the fifth slot, and restores the key
    ''' before it. Because passtime rises by exactly one per tick, each test matches at most once
    ''' per cycle. With kankaku 1, tick 1 lights A, tick 2 restores A and lights B, and tick 26
    ''' lights Z.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        '  item  : タイマーイベント
        '          ナビゲーションの起動
        '          AからZまで順番にキーを光らせます

        passtime = passtime + 1

        ' Step 0 has no earlier key to restore, so only A is lit.
        If passtime = 0 * kankaku + 1 Then
            Me.A.BackColor = Color.Yellow
        End If

        If passtime = 1 * kankaku + 1 Then
            Me.A.BackColor = Color.CornflowerBlue
            Me.B.BackColor = Color.Yellow
        End If

        If passtime = 2 * kankaku + 1 Then
            Me.B.BackColor = Color.CornflowerBlue
            Me.C.BackColor = Color.Yellow
        End If

        If passtime = 3 * kankaku + 1 Then
            Me.C.BackColor = Color.CornflowerBlue
            Me.D.BackColor = Color.Yellow
        End If

        If passtime = 4 * kankaku + 1 Then
            Me.D.BackColor = Color.CornflowerBlue
            Me.EE.BackColor = Color.Yellow
        End If

        If passtime = 5 * kankaku + 1 Then
            Me.EE.BackColor = Color.CornflowerBlue
            Me.F.BackColor = Color.Yellow
        End If

        If passtime = 6 * kankaku + 1 Then
            Me.F.BackColor = Color.CornflowerBlue
            Me.G.BackColor = Color.Yellow
        End If

        If passtime = 7 * kankaku + 1 Then
            Me.G.BackColor = Color.CornflowerBlue
            Me.H.BackColor = Color.Yellow
        End If

        If passtime = 8 * kankaku + 1 Then
            Me.H.BackColor = Color.CornflowerBlue
            Me.I.BackColor = Color.Yellow
        End If

        If passtime = 9 * kankaku + 1 Then
            Me.I.BackColor = Color.CornflowerBlue
            Me.J.BackColor = Color.Yellow
        End If

        If passtime = 10 * kankaku + 1 Then
            Me.J.BackColor = Color.CornflowerBlue
            Me.K.BackColor = Color.Yellow
        End If

        If passtime = 11 * kankaku + 1 Then
            Me.K.BackColor = Color.CornflowerBlue
            Me.L.BackColor = Color.Yellow
        End If

        If passtime = 12 * kankaku + 1 Then
            Me.L.BackColor = Color.CornflowerBlue
            Me.M.BackColor = Color.Yellow
        End If

        If passtime = 13 * kankaku + 1 Then
            Me.M.BackColor = Color.CornflowerBlue
            Me.N.BackColor = Color.Yellow
        End If

        If passtime = 14 * kankaku + 1 Then
            Me.N.BackColor = Color.CornflowerBlue
            Me.O.BackColor = Color.Yellow
        End If

        If passtime = 15 * kankaku + 1 Then
            Me.O.BackColor = Color.CornflowerBlue
            Me.P.BackColor = Color.Yellow
        End If

        If passtime = 16 * kankaku + 1 Then
            Me.P.BackColor = Color.CornflowerBlue
            Me.Q.BackColor = Color.Yellow
        End If

        If passtime = 17 * kankaku + 1 Then
            Me.Q.BackColor = Color.CornflowerBlue
            Me.R.BackColor = Color.Yellow
        End If

        If passtime = 18 * kankaku + 1 Then
            Me.R.BackColor = Color.CornflowerBlue
            Me.S.BackColor = Color.Yellow
        End If

        If passtime = 19 * kankaku + 1 Then
            Me.S.BackColor = Color.CornflowerBlue
            Me.T.BackColor = Color.Yellow
        End If

        If passtime = 20 * kankaku + 1 Then
            Me.T.BackColor = Color.CornflowerBlue
            Me.U.BackColor = Color.Yellow
        End If


        If passtime = 21 * kankaku + 1 Then
            Me.U.BackColor = Color.CornflowerBlue
            Me.V.BackColor = Color.Yellow
        End If

        If passtime = 22 * kankaku + 1 Then
            Me.V.BackColor = Color.CornflowerBlue
            Me.W.BackColor = Color.Yellow
        End If

        If passtime = 23 * kankaku + 1 Then
            Me.W.BackColor = Color.CornflowerBlue
            Me.X.BackColor = Color.Yellow
        End If

        If passtime = 24 * kankaku + 1 Then
            Me.X.BackColor = Color.CornflowerBlue
            Me.Y.BackColor = Color.Yellow
        End If

        If passtime = 25 * kankaku + 1 Then
            Me.Y.BackColor = Color.CornflowerBlue
            Me.Z.BackColor = Color.Yellow
        End If

        ' The closing step only restores Z, leaving every key blue until the cycle restarts.
        If passtime = 26 * kankaku + 1 Then
            Me.Z.BackColor = Color.CornflowerBlue
        End If

        ' Ticks 28 to 30 leave all keys blue as a pause. On tick 31 passtime drops to 0, so the
        ' next tick is 1 and lights A again. The fixed 30 lets the whole sequence run only while
        ' 26*kankaku+1 is at most 30.
        If passtime > 30 Then
            passtime = 0
        End If

    End Sub

    ''' <summary>
    ''' Holds the tick count within the current cycle. Only the tick handler changes it, so it keeps
    ''' its value while a screen is open.
    ''' </summary>
    Private passtime As Integer = 0
    ''' <summary>
    ''' Sets how many ticks each key stays lit; the step for key n is n*kankaku+1.
    ''' </summary>
    Private kankaku As Integer = 1

End Class
