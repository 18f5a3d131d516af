''' <summary>
''' Shows the game-over message given to the constructor and, once loaded, animates the screen from
''' Timer1's ticks. Each tick advances PassTime, which picks the bitmaps for both picture boxes and
''' which marker labels turn yellow or back to midnight blue.
''' </summary>
Public Class GameOver

    ''' <summary>
    ''' Tick counter for the animation cycle; it is reset to 0 after it passes 27, so the cycle
    ''' restarts at 1 on the next tick.
    ''' </summary>
    Dim PassTime As Integer = 0
    Public Sub New(ByVal msg As String)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        MsgArea.Text = msg 'メッセージを画面に設定

    End Sub

    Private Sub GameOver_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Timer1.Start()

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        '画像変更
        PassTime = PassTime + 1
        Dim img1 As Bitmap = My.Resources.menu1
        Dim img2 As Bitmap = My.Resources.menu2
        Dim img3 As Bitmap = My.Resources.menu3
        Dim img4 As Bitmap = My.Resources.menu4
        Dim img5 As Bitmap = My.Resources.menu5
        Dim img6 As Bitmap = My.Resources.menu6

        ' Ticks 1 to 6 alternate both images between menu4 and menu5 while lighting mrk1, mrk2 and
        ' mrk3 in turn, each for one tick.
        If PassTime = 1 Then
            PictureBox1.Image = img4
            PictureBox2.Image = img4
            mrk1.ForeColor = Color.Yellow
        End If
        If PassTime = 2 Then
            PictureBox1.Image = img5
            PictureBox2.Image = img5
            mrk1.ForeColor = Color.MidnightBlue
        End If
        If PassTime = 3 Then
            PictureBox1.Image = img4
            PictureBox2.Image = img4
            mrk2.ForeColor = Color.Yellow
        End If
        If PassTime = 4 Then
            PictureBox1.Image = img5
            PictureBox2.Image = img5
            mrk2.ForeColor = Color.MidnightBlue
        End If
        If PassTime = 5 Then
            PictureBox1.Image = img4
            PictureBox2.Image = img4
            mrk3.ForeColor = Color.Yellow
        End If
        If PassTime = 6 Then
            PictureBox1.Image = img5
            PictureBox2.Image = img5
            mrk3.ForeColor = Color.MidnightBlue
        End If

        ' From tick 7 both show menu1; at 10 and 12 they split, and mrk4 stays yellow from tick 12
        ' until 17.
        If PassTime = 7 Then
            PictureBox1.Image = img1
            PictureBox2.Image = img1
        End If
        If PassTime = 10 Then
            PictureBox1.Image = img3
        End If
        If PassTime = 12 Then
            PictureBox2.Image = img2
            mrk4.ForeColor = Color.Yellow
        End If
        If PassTime = 17 Then
            PictureBox1.Image = img1
            PictureBox2.Image = img1
            mrk4.ForeColor = Color.MidnightBlue
        End If
        ' Ticks 18 to 28 leave the screen unchanged as a pause before restarting.
        If PassTime > 27 Then
            PassTime = 0
        End If

    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click

        Timer1.Stop()
        Close()

    End Sub

End Class
