''' <summary>
''' Fills nine colour panels from a fixed palette for a few seconds, then closes itself and leaves
''' "OK" in swReturn, or "NG" if btnReturn is pressed first. The constructor puts its first argument
''' into レベル. The Load handler reads that text to choose which panels show a drawn colour and which
''' are painted RoyalBlue. Load draws palette indices with the shared generator, using the IroNo
''' functions so that panels 9, 7, 2, 3 and 1 get five different colours. It then leaves Timer1
''' running, and each tick advances PassTime and ProgressBar1 until the form closes.
''' </summary>
Public Class IroQ

    ''' <summary>
    ''' Eighty colours, indexed 0 to 79 to match rnd.Next(0, 80). RoyalBlue, used for panels that
    ''' are not shown, is not in this list, so an unused panel never matches a drawn colour.
    ''' </summary>
    Dim WkIro() As Color = New Color() {Color.Azure _
                ,Color.Aqua _
                ,Color.Beige _
                ,Color.Black _
                ,Color.Blue _
                ,Color.Coral _
                ,Color.Cyan _
                ,Color.DarkBlue _
                ,Color.DarkGreen _
                ,Color.ForestGreen _
                ,Color.Gold _
                ,Color.Green _
                ,Color.Honeydew _
                ,Color.HotPink _
                ,Color.IndianRed _
                ,Color.Khaki _
                ,Color.Lavender _
                ,Color.LightCyan _
                ,Color.Magenta _
                ,Color.MediumBlue _
                ,Color.MistyRose _
                ,Color.Navy _
                ,Color.Olive _
                ,Color.Orange _
                ,Color.PaleGoldenrod _
                ,Color.Purple _
                ,Color.Red _
                ,Color.RosyBrown _
                ,Color.Silver _
                ,Color.SkyBlue _
                ,Color.Thistle _
                ,Color.Tomato _
                ,Color.Violet _
                ,Color.Wheat _
                ,Color.Yellow _
                ,Color.Aquamarine _
                ,Color.Brown _
                ,Color.BlueViolet _
                ,Color.Chocolate _
                ,Color.Crimson _
                ,Color.DarkKhaki _
                ,Color.DarkOrange _
                ,Color.DarkTurquoise _
                ,Color.DeepPink _
                ,Color.DarkRed _
                ,Color.Firebrick _
                ,Color.Gray _
                ,Color.GreenYellow _
                ,Color.Goldenrod _
                ,Color.Ivory _
                ,Color.LavenderBlush _
                ,Color.LemonChiffon _
                ,Color.LightPink _
                ,Color.LightSalmon _
                ,Color.LightSteelBlue _
                ,Color.Lime _
                ,Color.Linen _
                ,Color.Maroon _
                ,Color.MediumAquamarine _
                ,Color.MediumPurple _
                ,Color.MediumVioletRed _
                ,Color.Plum _
                ,Color.MintCream _
                ,Color.Moccasin _
                ,Color.OldLace _
                ,Color.Orchid _
                ,Color.PaleTurquoise _
                ,Color.PapayaWhip _
                ,Color.PeachPuff _
                ,Color.Peru _
                ,Color.SaddleBrown _
                ,Color.Salmon _
                ,Color.SeaShell _
                ,Color.Sienna _
                ,Color.SpringGreen _
                ,Color.BurlyWood _
                ,Color.Turquoise _
                ,Color.Tan _
                ,Color.Teal _
                ,Color.SteelBlue}
    ''' <summary>
    ''' Tick counter shared by Load and Timer1_Tick. It starts at 1 so the bar shows one step at
    ''' once, and the form closes when it reaches 5, after four one-second ticks.
    ''' </summary>
    Dim PassTime As Integer = 1

    ''' <summary>
    ''' One generator serves the whole form: generators made within the same clock tick share
    ''' their seed and would draw the same numbers.
    ''' </summary>
    Dim rnd As New Random

    ''' <summary>
    ''' a0 becomes the level text that IroQ_Load compares with "1" to "5", so it must be set here,
    ''' before Load runs.
    ''' </summary>
    Public Sub New(ByVal a0 As String _
                 , ByVal a1 As String _
                 , ByVal a2 As String _
                 , ByVal a3 As String _
                 , ByVal a4 As String _
                 , ByVal a5 As String _
                 , ByVal a6 As String _
                 , ByVal a7 As String _
                 , ByVal a8 As String _
                 , ByVal a9 As String)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

        レベル.Text = a0

    End Sub

    Private Sub IroQ_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Colour for each panel: crIroA to crIroF go to Iro1 to Iro6, crIroG goes to Iro8, crIroH
        ' to Iro7 and crIroI to Iro9.
        Dim crIroA As Color
        Dim crIroB As Color
        Dim crIroC As Color
        Dim crIroD As Color
        Dim crIroE As Color
        Dim crIroF As Color
        Dim crIroG As Color
        Dim crIroH As Color
        Dim crIroI As Color


        Timer1.Interval = 1000
        Timer1.Start()

        ' The range 0 to 5 covers every value PassTime reaches before the timer stops, so setting
        ' Value stays inside it.
        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = 5
        ProgressBar1.Value = PassTime

        ' Each drawn index is kept as text in an IroNa control and read back with CInt. The IroNo
        ' functions compare these strings, which works because ToString gives each number from 0
        ' to 79 exactly one spelling.
        Iro9a.Text = rnd.Next(0, 80).ToString
        crIroI = WkIro(CInt(Iro9a.Text))

        ' Order matters because each call receives the panels drawn so far. Iro7a avoids Iro9a,
        ' Iro2a avoids 9a and 7a, Iro3a avoids those three, and Iro1a avoids all four.
        Iro7a.Text = IroNo1(Iro9a.Text, Iro7a.Text, Iro2a.Text, Iro3a.Text)
        crIroH = WkIro(CInt(Iro7a.Text))

        Iro2a.Text = IroNo2(Iro9a.Text, Iro7a.Text, Iro2a.Text, Iro3a.Text)
        crIroB = WkIro(CInt(Iro2a.Text))

        Iro3a.Text = IroNo3(Iro9a.Text, Iro7a.Text, Iro2a.Text, Iro3a.Text)
        crIroC = WkIro(CInt(Iro3a.Text))

        Iro1a.Text = IroNo4(Iro9a.Text, Iro7a.Text, Iro2a.Text, Iro3a.Text)
        crIroA = WkIro(CInt(Iro1a.Text))

        ' Panels 4, 5, 6 and 8 draw freely and may repeat any other panel's colour, including each
        ' other's.
        Iro4a.Text = rnd.Next(0, 80).ToString
        crIroD = WkIro(CInt(Iro4a.Text))

        Iro5a.Text = rnd.Next(0, 80).ToString
        crIroE = WkIro(CInt(Iro5a.Text))

        Iro6a.Text = rnd.Next(0, 80).ToString
        crIroF = WkIro(CInt(Iro6a.Text))

        Iro8a.Text = rnd.Next(0, 80).ToString
        crIroG = WkIro(CInt(Iro8a.Text))

        ' Level 1 shows panels 2, 7 and 9, level 2 shows 1, 3, 7 and 9, and level 3 adds 5. Level
        ' 4 shows 1, 2, 3, 7, 8 and 9, and level 5 shows all but 2 and 8. Only levels 1 and 2 are
        ' sure to show all-different colours. Any other level text leaves every panel with its
        ' designer colour.
        If レベル.Text = "1" Then
            Iro2.BackColor = crIroB
            Iro7.BackColor = crIroH
            Iro9.BackColor = crIroI

            Iro1.BackColor = Color.RoyalBlue
            Iro3.BackColor = Color.RoyalBlue
            Iro4.BackColor = Color.RoyalBlue
            Iro5.BackColor = Color.RoyalBlue
            Iro6.BackColor = Color.RoyalBlue
            Iro8.BackColor = Color.RoyalBlue
        ElseIf レベル.Text = "2" Then
            Iro1.BackColor = crIroA
            Iro3.BackColor = crIroC
            Iro7.BackColor = crIroH
            Iro9.BackColor = crIroI

            Iro2.BackColor = Color.RoyalBlue
            Iro4.BackColor = Color.RoyalBlue
            Iro5.BackColor = Color.RoyalBlue
            Iro6.BackColor = Color.RoyalBlue
            Iro8.BackColor = Color.RoyalBlue
        ElseIf レベル.Text = "3" Then
            Iro1.BackColor = crIroA
            Iro3.BackColor = crIroC
            Iro5.BackColor = crIroE
            Iro7.BackColor = crIroH
            Iro9.BackColor = crIroI

            Iro2.BackColor = Color.RoyalBlue
            Iro4.BackColor = Color.RoyalBlue
            Iro6.BackColor = Color.RoyalBlue
            Iro8.BackColor = Color.RoyalBlue
        ElseIf レベル.Text = "4" Then
            Iro1.BackColor = crIroA
            Iro2.BackColor = crIroB
            Iro3.BackColor = crIroC
            Iro7.BackColor = crIroH
            Iro8.BackColor = crIroG
            Iro9.BackColor = crIroI

            Iro4.BackColor = Color.RoyalBlue
            Iro5.BackColor = Color.RoyalBlue
            Iro6.BackColor = Color.RoyalBlue
        ElseIf レベル.Text = "5" Then
            Iro1.BackColor = crIroA
            Iro3.BackColor = crIroC
            Iro4.BackColor = crIroD
            Iro5.BackColor = crIroE
            Iro6.BackColor = crIroF
            Iro7.BackColor = crIroH
            Iro9.BackColor = crIroI

            Iro2.BackColor = Color.RoyalBlue
            Iro8.BackColor = Color.RoyalBlue
        End If
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Value is set before the check, so the bar is full at 5 when the form closes.
        PassTime = PassTime + 1
        ProgressBar1.Value = PassTime
        If PassTime > 4 Then

            ' Stopping keeps PassTime from growing past 5, which ProgressBar1 would not accept as
            ' a value.
            Timer1.Stop()
            swReturn.Text = "OK"
            Me.Close()

        End If
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        ' Ends the display early. The countdown is stopped so it no longer runs after the user
        ' leaves.
        Timer1.Stop()
        swReturn.Text = "NG"    '戻るを表す
        Me.Close()

    End Sub

    ''' <summary>
    ''' Draws indices until one differs from No1 and ignores the other parameters. With one of 80
    ''' values excluded, each draw passes with chance 79/80.
    ''' </summary>
    Function IroNo1(ByVal No1 As String _
                  , ByVal No2 As String _
                  , ByVal No3 As String _
                  , ByVal No4 As String) As String

        Dim wkIroNo As String
        Do
            wkIroNo = rnd.Next(0, 80).ToString

            If No1 <> wkIroNo Then
                Exit Do
            End If
        Loop
        Return wkIroNo

    End Function

    ''' <summary>
    ''' Same as IroNo1 but also rejects No2, and ignores No3 and No4. For example, with No1 "12" and
    ''' No2 "30", a draw of 30 is retried.
    ''' </summary>
    Function IroNo2(ByVal No1 As String _
               , ByVal No2 As String _
               , ByVal No3 As String _
               , ByVal No4 As String) As String

        Dim wkIroNo As String
        Do
            wkIroNo = rnd.Next(0, 80).ToString

            If No1 <> wkIroNo Then
                If No2 <> wkIroNo Then
                    Exit Do
                End If
            End If
        Loop
        Return wkIroNo

    End Function

    ''' <summary>
    ''' Rejects No1, No2 and No3, so 77 of the 80 possible draws are accepted.
    ''' </summary>
    Function IroNo3(ByVal No1 As String _
            , ByVal No2 As String _
            , ByVal No3 As String _
            , ByVal No4 As String) As String

        Dim wkIroNo As String
        Do
            wkIroNo = rnd.Next(0, 80).ToString

            If No1 <> wkIroNo Then
                If No2 <> wkIroNo Then
                    If No3 <> wkIroNo Then
                        Exit Do
                    End If
                End If
            End If
        Loop
        Return wkIroNo

    End Function

    ''' <summary>
    ''' Rejects all four arguments, so at least 76 of 80 draws pass. For example, excluding 3, 15,
    ''' 40 and 62, a draw of 40 loops again and a later 41 is returned.
    ''' </summary>
    Function IroNo4(ByVal No1 As String _
               , ByVal No2 As String _
               , ByVal No3 As String _
               , ByVal No4 As String) As String

        Dim wkIroNo As String
        Do
            wkIroNo = rnd.Next(0, 80).ToString

            If No1 <> wkIroNo Then
                If No2 <> wkIroNo Then
                    If No3 <> wkIroNo Then
                        If No4 <> wkIroNo Then
                            Exit Do
                        End If
                    End If
                End If
            End If
        Loop
        Return wkIroNo

    End Function

End Class
