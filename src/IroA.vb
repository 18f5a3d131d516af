''' <summary>
''' Shows one round of a colour-ordering puzzle on a grid of coloured cells, and closes after a
''' fixed time or when the player answers. The constructor takes a level and nine colour indices as
''' strings and parks them in labels. Load turns each index into a colour from WkIro, blanks the
''' grid with initarea, and paints it so that one randomly drawn row holds the colours in column
''' order, storing that row number in AnsNo. Timer1_Tick advances the shared PassTime counter, which
''' drives the progress bar, blinks two markers and closes the form after 20 ticks. btnChk_Click
''' compares the typed answer with AnsNo, while btnReturn_Click leaves without checking; both stop
''' the timer and write OK or NG to swReturn.
''' </summary>
Public Class IroA

    '///ストループ効果検証//色々・表示問題////////////////////////////////////////////////////////////////////////////
    '////////////////////////////////////////////////////////////////////////////////////////////////////////////////
    '///Develop Tools;Microsoft Visual BASIC 2005 Express
    '////////////////////////////////////////////////////////////////////////////////////////////////////////////////
    Dim PassTime As Integer = 1                        '///経過時間
    ''' <summary>
    ''' Holds 80 different colours, so a valid index runs from 0 to 79 and two different indices
    ''' give two different colours.
    ''' </summary>
    Dim WkIro() As Color                               '///配置された色

    ''' <summary>
    ''' Stores the level in レベル and the nine colour indices in Iro1No to Iro9No so that Load can
    ''' read them later. Nothing is validated here, so a bad index only fails when Load looks it up.
    ''' Each index must be the text of an integer from 0 to 79; for example, a1 = "4" later gives
    ''' Iro1 = WkIro(4) = Color.Blue.
    ''' </summary>
    Sub New(ByVal a0 As String, _
            ByVal a1 As String, ByVal a2 As String, _
            ByVal a3 As String, ByVal a4 As String, _
            ByVal a5 As String, ByVal a6 As String, _
            ByVal a7 As String, ByVal a8 As String, _
            ByVal a9 As String)

        ' The table is filled before InitializeComponent and before any lookup in Load. Its order
        ' fixes which colour each index names, so reordering or inserting entries changes the
        ' meaning of every caller's indices.
        WkIro = {Color.Azure, _
                Color.Aqua, Color.Beige, _
                Color.Black, Color.Blue, _
                Color.Coral, Color.Cyan, _
                Color.DarkBlue, Color.DarkGreen, _
                Color.ForestGreen, Color.Gold, _
                Color.Green, Color.Honeydew, _
                Color.HotPink, Color.IndianRed, _
                Color.Khaki, Color.Lavender, _
                Color.LightCyan, Color.Magenta, _
                Color.MediumBlue, Color.MistyRose, _
                Color.Navy, Color.Olive, _
                Color.Orange, Color.PaleGoldenrod, _
                Color.Purple, Color.Red, _
                Color.RosyBrown, Color.Silver, _
                Color.SkyBlue, Color.Thistle, _
                Color.Tomato, Color.Violet, _
                Color.Wheat, Color.Yellow, _
                Color.Aquamarine, Color.Brown, _
                Color.BlueViolet, Color.Chocolate, _
                Color.Crimson, Color.DarkKhaki, _
                Color.DarkOrange, Color.DarkTurquoise, _
                Color.DeepPink, Color.DarkRed, _
                Color.Firebrick, Color.Gray, _
                Color.GreenYellow, Color.Goldenrod, _
                Color.Ivory, Color.LavenderBlush, _
                Color.LemonChiffon, Color.LightPink, _
                Color.LightSalmon, Color.LightSteelBlue, _
                Color.Lime, Color.Linen, _
                Color.Maroon, Color.MediumAquamarine, _
                Color.MediumPurple, Color.MediumVioletRed, _
                Color.Plum, Color.MintCream, _
                Color.Moccasin, Color.OldLace, _
                Color.Orchid, Color.PaleTurquoise, _
                Color.PapayaWhip, Color.PeachPuff, _
                Color.Peru, Color.SaddleBrown, _
                Color.Salmon, Color.SeaShell, _
                Color.Sienna, Color.SpringGreen, _
                Color.BurlyWood, Color.Turquoise, _
                Color.Tan, Color.Teal, _
                Color.SteelBlue}

        InitializeComponent()
        レベル.Text = a0

        ' These assignments must come after InitializeComponent, which creates the labels; before
        ' that call the labels are Nothing and setting Text would throw. The labels carry the
        ' constructor's values over to Load.
        Iro1No.Text = a1.ToString
        Iro2No.Text = a2.ToString
        Iro3No.Text = a3.ToString
        Iro4No.Text = a4.ToString
        Iro5No.Text = a5.ToString
        Iro6No.Text = a6.ToString
        Iro7No.Text = a7.ToString
        Iro8No.Text = a8.ToString
        Iro9No.Text = a9.ToString
    End Sub

    '///***表示処理***////////////////////////////////////////////////////////////////////////////////////////////////
    '//////////////////////////////////////////////////////////////////////////////////////////////////////////////////
    Private Sub IroA_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ' With a 500 ms interval and the close at PassTime above 20, the form stays up for 20
        ' ticks, about 10 seconds, unless a button ends it first.
        Timer1.Interval = 500

        '///画面（プログレスバー）を表示///
        '///プログレスバーを初期化///
        ProgressBar1.Minimum = 0
        ' The maximum of 21 equals the last value Tick writes. PassTime runs from 1 to 21 and Tick
        ' closes the form at 21, so Value never exceeds Maximum.
        ProgressBar1.Maximum = 21
        ' PassTime starts at 1 and is not reset here, so the bar opens one step in and each form
        ' instance runs its countdown once.
        ProgressBar1.Value = PassTime
        ' Timer1 raises Tick on the UI thread, so no tick runs until Load returns, and the grid is
        ' already painted by the first tick.
        Timer1.Start()

        '///色をランダムに選択///
        Dim rgen As New Random()                               '///Randomインスタンス作成
        Dim wkAns As String                                    '///作業回答用
        Dim Iro1 As Color                                      '///固定色1
        Dim Iro2 As Color                                      '///固定色2
        Dim Iro3 As Color                                      '///固定色3
        Dim Iro4 As Color                                      '///問題色4
        Dim Iro5 As Color                                      '///問題色5
        Dim Iro6 As Color                                      '///問題色6
        Dim Iro7 As Color                                      '///問題色7
        Dim Iro8 As Color                                      '///問題色8
        Dim Iro9 As Color                                      '///問題色9

        ' initarea first paints all 45 cells RoyalBlue, so any cell that the chosen level does not
        ' assign keeps that colour.
        initarea()
        ' Indexing WkIro with label text relies on implicit String-to-Integer conversion. Text
        ' that is not a whole number throws InvalidCastException, and a number outside 0 to 79
        ' throws IndexOutOfRangeException, both from inside Load. All nine labels are looked up
        ' whatever the level.
        Iro1 = WkIro(Iro1No.Text)
        Iro2 = WkIro(Iro2No.Text)
        Iro3 = WkIro(Iro3No.Text)
        Iro4 = WkIro(Iro4No.Text)
        Iro5 = WkIro(Iro5No.Text)
        Iro6 = WkIro(Iro6No.Text)
        Iro7 = WkIro(Iro7No.Text)
        Iro8 = WkIro(Iro8No.Text)
        Iro9 = WkIro(Iro9No.Text)


        ' Cell IroRC sits in row R and column C. In each level, the row whose number equals wkAns
        ' gets every used column C painted with IroC, and every other row has at least one cell
        ' out of that order. That keeps the answer unique as long as the indices of the used
        ' columns name different colours. If レベル is not 1 to 4, no branch runs, the grid stays
        ' RoyalBlue and AnsNo is not written.
        If レベル.Text = "1" Then               '///レベルが１の場合///
            ' Random.Next excludes its upper bound, so level 1 draws row 1, 2 or 3, matching its
            ' three rows. wkAns is kept as text because Ans.Text is later compared with AnsNo.Text
            ' as strings.
            wkAns = rgen.Next(1, 4).ToString
            AnsNo.Text = wkAns
            ' Level 1 uses columns 2, 7 and 9. Example with Iro1 = Black, Iro2 = Blue, Iro7 = Red,
            ' Iro9 = Gold and wkAns = "1": row 1 shows Blue, Red, Gold; row 2 shows Blue, Gold,
            ' Red, with 7 and 9 swapped; row 3 shows Blue, Black, Gold, with Iro1 standing in for
            ' Iro7.
            If wkAns = "1" Then
                Iro12.BackColor = Iro2
                Iro17.BackColor = Iro7
                Iro19.BackColor = Iro9
                Iro22.BackColor = Iro2
                Iro27.BackColor = Iro9
                Iro29.BackColor = Iro7
                Iro32.BackColor = Iro2
                Iro37.BackColor = Iro1
                Iro39.BackColor = Iro9
            ElseIf wkAns = "2" Then
                Iro22.BackColor = Iro2
                Iro27.BackColor = Iro7
                Iro29.BackColor = Iro9
                Iro12.BackColor = Iro2
                Iro17.BackColor = Iro7
                Iro19.BackColor = Iro1
                Iro32.BackColor = Iro2
                Iro37.BackColor = Iro9
                Iro39.BackColor = Iro7
            ElseIf wkAns = "3" Then
                Iro32.BackColor = Iro2
                Iro37.BackColor = Iro7
                Iro39.BackColor = Iro9
                Iro12.BackColor = Iro2
                Iro17.BackColor = Iro9
                Iro19.BackColor = Iro7
                Iro22.BackColor = Iro2
                Iro27.BackColor = Iro7
                Iro29.BackColor = Iro1
            End If
        End If

        ' Level 2 uses columns 1, 3, 7 and 9 over rows 1 to 4, and Next(1, 5) draws 1 to 4. Column
        ' 1 is Iro1 in every row, so the rows differ only in how Iro3, Iro7 and Iro9 are arranged
        ' in the last three columns.
        If レベル.Text = "2" Then               '///レベルが２の場合///
            wkAns = rgen.Next(1, 5).ToString
            AnsNo.Text = wkAns
            ' With wkAns = "1", row 1 reads Iro1, Iro3, Iro7, Iro9, while row 2 swaps Iro3 and
            ' Iro7, row 3 reverses the last three, and row 4 rotates them to Iro9, Iro3, Iro7.
            If wkAns = "1" Then
                Iro11.BackColor = Iro1
                Iro13.BackColor = Iro3
                Iro17.BackColor = Iro7
                Iro19.BackColor = Iro9
                Iro21.BackColor = Iro1
                Iro23.BackColor = Iro7
                Iro27.BackColor = Iro3
                Iro29.BackColor = Iro9
                Iro31.BackColor = Iro1
                Iro33.BackColor = Iro9
                Iro37.BackColor = Iro7
                Iro39.BackColor = Iro3
                Iro41.BackColor = Iro1
                Iro43.BackColor = Iro9
                Iro47.BackColor = Iro3
                Iro49.BackColor = Iro7
            ElseIf wkAns = "2" Then
                Iro21.BackColor = Iro1
                Iro23.BackColor = Iro3
                Iro27.BackColor = Iro7
                Iro29.BackColor = Iro9
                Iro11.BackColor = Iro1
                Iro13.BackColor = Iro9
                Iro17.BackColor = Iro3
                Iro19.BackColor = Iro7
                Iro31.BackColor = Iro1
                Iro33.BackColor = Iro7
                Iro37.BackColor = Iro3
                Iro39.BackColor = Iro9
                Iro41.BackColor = Iro1
                Iro43.BackColor = Iro3
                Iro47.BackColor = Iro9
                Iro49.BackColor = Iro7
            ElseIf wkAns = "3" Then
                Iro31.BackColor = Iro1
                Iro33.BackColor = Iro3
                Iro37.BackColor = Iro7
                Iro39.BackColor = Iro9
                Iro11.BackColor = Iro1
                Iro13.BackColor = Iro7
                Iro17.BackColor = Iro3
                Iro19.BackColor = Iro9
                Iro21.BackColor = Iro1
                Iro23.BackColor = Iro9
                Iro27.BackColor = Iro7
                Iro29.BackColor = Iro3
                Iro41.BackColor = Iro1
                Iro43.BackColor = Iro9
                Iro47.BackColor = Iro3
                Iro49.BackColor = Iro7
            ElseIf wkAns = "4" Then
                Iro41.BackColor = Iro1
                Iro43.BackColor = Iro3
                Iro47.BackColor = Iro7
                Iro49.BackColor = Iro9
                Iro11.BackColor = Iro1
                Iro13.BackColor = Iro9
                Iro17.BackColor = Iro7
                Iro19.BackColor = Iro3
                Iro21.BackColor = Iro1
                Iro23.BackColor = Iro3
                Iro27.BackColor = Iro9
                Iro29.BackColor = Iro7
                Iro31.BackColor = Iro1
                Iro33.BackColor = Iro7
                Iro37.BackColor = Iro9
                Iro39.BackColor = Iro3
            End If
        End If

        ' Level 3 uses the odd columns 1, 3, 5, 7 and 9 over rows 1 to 5, and Next(1, 6) draws 1
        ' to 5. Column 1 is always Iro1, and each decoy row rearranges Iro3, Iro5, Iro7 and Iro9
        ' in columns 3 to 9.
        If レベル.Text = "3" Then               '///レベルが３の場合///
            wkAns = rgen.Next(1, 6).ToString
            AnsNo.Text = wkAns
            ' With wkAns = "1", row 1 reads Iro1, Iro3, Iro5, Iro7, Iro9, and row 5 reads Iro1,
            ' Iro9, Iro7, Iro5, Iro3, the full reverse after column 1.
            If wkAns = "1" Then
                Iro11.BackColor = Iro1
                Iro13.BackColor = Iro3
                Iro15.BackColor = Iro5
                Iro17.BackColor = Iro7
                Iro19.BackColor = Iro9
                Iro21.BackColor = Iro1
                Iro23.BackColor = Iro5
                Iro25.BackColor = Iro3
                Iro27.BackColor = Iro7
                Iro29.BackColor = Iro9
                Iro31.BackColor = Iro1
                Iro33.BackColor = Iro7
                Iro35.BackColor = Iro5
                Iro37.BackColor = Iro3
                Iro39.BackColor = Iro9
                Iro41.BackColor = Iro1
                Iro43.BackColor = Iro9
                Iro45.BackColor = Iro5
                Iro47.BackColor = Iro7
                Iro49.BackColor = Iro3
                Iro51.BackColor = Iro1
                Iro53.BackColor = Iro9
                Iro55.BackColor = Iro7
                Iro57.BackColor = Iro5
                Iro59.BackColor = Iro3
            ElseIf wkAns = "2" Then
                Iro21.BackColor = Iro1
                Iro23.BackColor = Iro3
                Iro25.BackColor = Iro5
                Iro27.BackColor = Iro7
                Iro29.BackColor = Iro9
                Iro11.BackColor = Iro1
                Iro13.BackColor = Iro5
                Iro15.BackColor = Iro3
                Iro17.BackColor = Iro7
                Iro19.BackColor = Iro9
                Iro31.BackColor = Iro1
                Iro33.BackColor = Iro7
                Iro35.BackColor = Iro5
                Iro37.BackColor = Iro3
                Iro39.BackColor = Iro9
                Iro41.BackColor = Iro1
                Iro43.BackColor = Iro9
                Iro45.BackColor = Iro5
                Iro47.BackColor = Iro7
                Iro49.BackColor = Iro3
                Iro51.BackColor = Iro1
                Iro53.BackColor = Iro9
                Iro55.BackColor = Iro7
                Iro57.BackColor = Iro5
                Iro59.BackColor = Iro3
            ElseIf wkAns = "3" Then
                Iro31.BackColor = Iro1
                Iro33.BackColor = Iro3
                Iro35.BackColor = Iro5
                Iro37.BackColor = Iro7
                Iro39.BackColor = Iro9
                Iro11.BackColor = Iro1
                Iro13.BackColor = Iro7
                Iro15.BackColor = Iro5
                Iro17.BackColor = Iro3
                Iro19.BackColor = Iro9
                Iro21.BackColor = Iro1
                Iro23.BackColor = Iro5
                Iro25.BackColor = Iro3
                Iro27.BackColor = Iro7
                Iro29.BackColor = Iro9
                Iro41.BackColor = Iro1
                Iro43.BackColor = Iro9
                Iro45.BackColor = Iro5
                Iro47.BackColor = Iro7
                Iro49.BackColor = Iro3
                Iro51.BackColor = Iro1
                Iro53.BackColor = Iro9
                Iro55.BackColor = Iro7
                Iro57.BackColor = Iro5
                Iro59.BackColor = Iro3
            ElseIf wkAns = "4" Then
                Iro41.BackColor = Iro1
                Iro43.BackColor = Iro3
                Iro45.BackColor = Iro5
                Iro47.BackColor = Iro7
                Iro49.BackColor = Iro9
                Iro11.BackColor = Iro1
                Iro13.BackColor = Iro3
                Iro15.BackColor = Iro5
                Iro17.BackColor = Iro9
                Iro19.BackColor = Iro7
                Iro21.BackColor = Iro1
                Iro23.BackColor = Iro5
                Iro25.BackColor = Iro3
                Iro27.BackColor = Iro7
                Iro29.BackColor = Iro9
                Iro31.BackColor = Iro1
                Iro33.BackColor = Iro7
                Iro35.BackColor = Iro5
                Iro37.BackColor = Iro3
                Iro39.BackColor = Iro9
                Iro51.BackColor = Iro1
                Iro53.BackColor = Iro9
                Iro55.BackColor = Iro7
                Iro57.BackColor = Iro5
                Iro59.BackColor = Iro3
            ElseIf wkAns = "5" Then
                Iro51.BackColor = Iro1
                Iro53.BackColor = Iro3
                Iro55.BackColor = Iro5
                Iro57.BackColor = Iro7
                Iro59.BackColor = Iro9
                Iro11.BackColor = Iro1
                Iro13.BackColor = Iro3
                Iro15.BackColor = Iro9
                Iro17.BackColor = Iro7
                Iro19.BackColor = Iro5
                Iro21.BackColor = Iro1
                Iro23.BackColor = Iro5
                Iro25.BackColor = Iro3
                Iro27.BackColor = Iro7
                Iro29.BackColor = Iro9
                Iro31.BackColor = Iro1
                Iro33.BackColor = Iro7
                Iro35.BackColor = Iro5
                Iro37.BackColor = Iro3
                Iro39.BackColor = Iro9
                Iro41.BackColor = Iro1
                Iro43.BackColor = Iro9
                Iro45.BackColor = Iro5
                Iro47.BackColor = Iro7
                Iro49.BackColor = Iro3
            End If
        End If

        ' Level 4 uses columns 1, 2, 3, 7, 8 and 9 over rows 1 to 5, with the answer drawn from 1
        ' to 5 as in level 3. Iro8 is placed in the grid only at this level.
        If レベル.Text = "4" Then               '///レベルが４の場合///
            wkAns = rgen.Next(1, 6).ToString
            AnsNo.Text = wkAns
            ' In every level-4 branch, column 1 is Iro1 and the answer row reads Iro1, Iro2, Iro3,
            ' Iro7, Iro8, Iro9. For wkAns = "1", row 2 differs only by swapping Iro2 and Iro3 in
            ' columns 2 and 3.
            If wkAns = "1" Then
                Iro11.BackColor = Iro1
                Iro12.BackColor = Iro2
                Iro13.BackColor = Iro3
                Iro17.BackColor = Iro7
                Iro18.BackColor = Iro8
                Iro19.BackColor = Iro9
                Iro21.BackColor = Iro1
                Iro22.BackColor = Iro3
                Iro23.BackColor = Iro2
                Iro27.BackColor = Iro7
                Iro28.BackColor = Iro8
                Iro29.BackColor = Iro9
                Iro31.BackColor = Iro1
                Iro32.BackColor = Iro2
                Iro33.BackColor = Iro3
                Iro37.BackColor = Iro9
                Iro38.BackColor = Iro8
                Iro39.BackColor = Iro7
                Iro41.BackColor = Iro1
                Iro42.BackColor = Iro3
                Iro43.BackColor = Iro7
                Iro47.BackColor = Iro2
                Iro48.BackColor = Iro9
                Iro49.BackColor = Iro8
                Iro51.BackColor = Iro1
                Iro52.BackColor = Iro7
                Iro53.BackColor = Iro8
                Iro57.BackColor = Iro2
                Iro58.BackColor = Iro3
                Iro59.BackColor = Iro9
            ElseIf wkAns = "2" Then
                ' From here on the order row moves, and row 1 takes a decoy with Iro9 in column 2
                ' and Iro2 in column 9.
                Iro21.BackColor = Iro1
                Iro22.BackColor = Iro2
                Iro23.BackColor = Iro3
                Iro27.BackColor = Iro7
                Iro28.BackColor = Iro8
                Iro29.BackColor = Iro9
                Iro11.BackColor = Iro1
                Iro12.BackColor = Iro9
                Iro13.BackColor = Iro3
                Iro17.BackColor = Iro7
                Iro18.BackColor = Iro8
                Iro19.BackColor = Iro2
                Iro31.BackColor = Iro1
                Iro32.BackColor = Iro2
                Iro33.BackColor = Iro3
                Iro37.BackColor = Iro9
                Iro38.BackColor = Iro8
                Iro39.BackColor = Iro7
                Iro41.BackColor = Iro1
                Iro42.BackColor = Iro3
                Iro43.BackColor = Iro7
                Iro47.BackColor = Iro2
                Iro48.BackColor = Iro9
                Iro49.BackColor = Iro8
                Iro51.BackColor = Iro1
                Iro52.BackColor = Iro7
                Iro53.BackColor = Iro8
                Iro57.BackColor = Iro2
                Iro58.BackColor = Iro3
                Iro59.BackColor = Iro9
            ElseIf wkAns = "3" Then
                Iro31.BackColor = Iro1
                Iro32.BackColor = Iro2
                Iro33.BackColor = Iro3
                Iro37.BackColor = Iro7
                Iro38.BackColor = Iro8
                Iro39.BackColor = Iro9
                Iro11.BackColor = Iro1
                Iro12.BackColor = Iro9
                Iro13.BackColor = Iro3
                Iro17.BackColor = Iro7
                Iro18.BackColor = Iro8
                Iro19.BackColor = Iro2
                Iro21.BackColor = Iro1
                Iro22.BackColor = Iro3
                Iro23.BackColor = Iro2
                Iro27.BackColor = Iro7
                Iro28.BackColor = Iro8
                Iro29.BackColor = Iro9
                Iro41.BackColor = Iro1
                Iro42.BackColor = Iro3
                Iro43.BackColor = Iro7
                Iro47.BackColor = Iro2
                Iro48.BackColor = Iro9
                Iro49.BackColor = Iro8
                Iro51.BackColor = Iro1
                Iro52.BackColor = Iro7
                Iro53.BackColor = Iro8
                Iro57.BackColor = Iro2
                Iro58.BackColor = Iro3
                Iro59.BackColor = Iro9
            ElseIf wkAns = "4" Then
                Iro41.BackColor = Iro1
                Iro42.BackColor = Iro2
                Iro43.BackColor = Iro3
                Iro47.BackColor = Iro7
                Iro48.BackColor = Iro8
                Iro49.BackColor = Iro9
                Iro11.BackColor = Iro1
                Iro12.BackColor = Iro9
                Iro13.BackColor = Iro3
                Iro17.BackColor = Iro7
                Iro18.BackColor = Iro8
                Iro19.BackColor = Iro2
                Iro21.BackColor = Iro1
                Iro22.BackColor = Iro3
                Iro23.BackColor = Iro2
                Iro27.BackColor = Iro7
                Iro28.BackColor = Iro8
                Iro29.BackColor = Iro9
                Iro31.BackColor = Iro1
                Iro32.BackColor = Iro2
                Iro33.BackColor = Iro3
                Iro37.BackColor = Iro9
                Iro38.BackColor = Iro8
                Iro39.BackColor = Iro7
                Iro51.BackColor = Iro1
                Iro52.BackColor = Iro7
                Iro53.BackColor = Iro8
                Iro57.BackColor = Iro2
                Iro58.BackColor = Iro3
                Iro59.BackColor = Iro9
            ElseIf wkAns = "5" Then
                Iro51.BackColor = Iro1
                Iro52.BackColor = Iro2
                Iro53.BackColor = Iro3
                Iro57.BackColor = Iro7
                Iro58.BackColor = Iro8
                Iro59.BackColor = Iro9
                Iro11.BackColor = Iro1
                Iro12.BackColor = Iro9
                Iro13.BackColor = Iro3
                Iro17.BackColor = Iro7
                Iro18.BackColor = Iro8
                Iro19.BackColor = Iro2
                Iro21.BackColor = Iro1
                Iro22.BackColor = Iro3
                Iro23.BackColor = Iro2
                Iro27.BackColor = Iro7
                Iro28.BackColor = Iro8
                Iro29.BackColor = Iro9
                Iro31.BackColor = Iro1
                Iro32.BackColor = Iro2
                Iro33.BackColor = Iro3
                Iro37.BackColor = Iro9
                Iro38.BackColor = Iro8
                Iro39.BackColor = Iro7
                Iro41.BackColor = Iro1
                Iro42.BackColor = Iro3
                Iro43.BackColor = Iro7
                Iro47.BackColor = Iro2
                Iro48.BackColor = Iro9
                Iro49.BackColor = Iro8
            End If
        End If


        ' Focus is requested for Ans, the box whose text btnChk_Click compares with AnsNo.
        Ans.Focus()

    End Sub

    ''' <summary>
    ''' Resets the 5 by 9 grid, rows 1 to 5 and columns 1 to 9, to RoyalBlue. Load calls it before
    ''' painting so that cells a level leaves alone all show that colour.
    ''' </summary>
    Private Sub initarea()
        Iro11.BackColor = Color.RoyalBlue
        Iro12.BackColor = Color.RoyalBlue
        Iro13.BackColor = Color.RoyalBlue
        Iro14.BackColor = Color.RoyalBlue
        Iro15.BackColor = Color.RoyalBlue
        Iro16.BackColor = Color.RoyalBlue
        Iro17.BackColor = Color.RoyalBlue
        Iro18.BackColor = Color.RoyalBlue
        Iro19.BackColor = Color.RoyalBlue
        Iro21.BackColor = Color.RoyalBlue
        Iro22.BackColor = Color.RoyalBlue
        Iro23.BackColor = Color.RoyalBlue
        Iro24.BackColor = Color.RoyalBlue
        Iro25.BackColor = Color.RoyalBlue
        Iro26.BackColor = Color.RoyalBlue
        Iro27.BackColor = Color.RoyalBlue
        Iro28.BackColor = Color.RoyalBlue
        Iro29.BackColor = Color.RoyalBlue
        Iro31.BackColor = Color.RoyalBlue
        Iro32.BackColor = Color.RoyalBlue
        Iro33.BackColor = Color.RoyalBlue
        Iro34.BackColor = Color.RoyalBlue
        Iro35.BackColor = Color.RoyalBlue
        Iro36.BackColor = Color.RoyalBlue
        Iro37.BackColor = Color.RoyalBlue
        Iro38.BackColor = Color.RoyalBlue
        Iro39.BackColor = Color.RoyalBlue
        Iro41.BackColor = Color.RoyalBlue
        Iro42.BackColor = Color.RoyalBlue
        Iro43.BackColor = Color.RoyalBlue
        Iro44.BackColor = Color.RoyalBlue
        Iro45.BackColor = Color.RoyalBlue
        Iro46.BackColor = Color.RoyalBlue
        Iro47.BackColor = Color.RoyalBlue
        Iro48.BackColor = Color.RoyalBlue
        Iro49.BackColor = Color.RoyalBlue
        Iro51.BackColor = Color.RoyalBlue
        Iro52.BackColor = Color.RoyalBlue
        Iro53.BackColor = Color.RoyalBlue
        Iro54.BackColor = Color.RoyalBlue
        Iro55.BackColor = Color.RoyalBlue
        Iro56.BackColor = Color.RoyalBlue
        Iro57.BackColor = Color.RoyalBlue
        Iro58.BackColor = Color.RoyalBlue
        Iro59.BackColor = Color.RoyalBlue
    End Sub

    ''' <summary>
    ''' Runs every 500 ms. It advances PassTime, mirrors it on the progress bar, switches the two
    ''' markers between Yellow and RoyalBlue at set counts, and closes the form once the count
    ''' passes 20.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        '///***Timerの制御***///////////////////////////////////////////////////////////////////////////////////////////
        '/////////////////////////////////////////////////////////////////////////////////////////////////////////////
        PassTime = PassTime + 1

        ' PassTime is incremented before this write, so after tick n the bar shows n + 1; the
        ' first tick shows 2.
        ProgressBar1.Value = PassTime

        If PassTime = 1 Then
            mrk1.ForeColor = Color.Yellow
        End If

        ' Marker sequence by PassTime: at 3 (tick 2, 1 s), mrk1 turns RoyalBlue and mrk2 Yellow; 5
        ' swaps them; 7 sets both to RoyalBlue. From 9 to 12 both flip together on each listed
        ' count, ending RoyalBlue at 12 (tick 11, 5.5 s), where they stay for the rest of the
        ' countdown.
        If PassTime = 3 Then
            mrk1.ForeColor = Color.RoyalBlue
            mrk2.ForeColor = Color.Yellow
        End If

        If PassTime = 5 Then
            mrk1.ForeColor = Color.Yellow
            mrk2.ForeColor = Color.RoyalBlue
        End If

        If PassTime = 7 Then
            mrk1.ForeColor = Color.RoyalBlue
            mrk2.ForeColor = Color.RoyalBlue
        End If

        If PassTime = 9 Then
            mrk1.ForeColor = Color.Yellow
            mrk2.ForeColor = Color.Yellow
        End If


        If PassTime = 10 Then
            mrk1.ForeColor = Color.RoyalBlue
            mrk2.ForeColor = Color.RoyalBlue
        End If

        If PassTime = 11 Then
            mrk1.ForeColor = Color.Yellow
            mrk2.ForeColor = Color.Yellow
        End If

        If PassTime = 12 Then
            mrk1.ForeColor = Color.RoyalBlue
            mrk2.ForeColor = Color.RoyalBlue
        End If


        '///経過時間が指定された時間以上になったら終了する///
        If PassTime > 20 Then
            ' Reached on the tick that makes PassTime 21, the 20th tick, 10 seconds in. Stopping
            ' the timer first keeps further ticks from arriving while the form closes. This path
            ' writes nothing to swReturn, so it keeps whatever text it had.
            Timer1.Stop()
            Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' Ends the round with an answer. The timer is stopped before the modal MsgBox because the
    ''' message box keeps the message loop running, and a tick reaching PassTime 21 would otherwise
    ''' close the form underneath it.
    ''' </summary>
    Private Sub btnChk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChk.Click

        '///***チェック処理***////////////////////////////////////////////////////////////////////////////////////////
        '//////////////////////////////////////////////////////////////////////////////////////////////////////////////
        Timer1.Stop()
        ' OK records that the round ended through this button, as opposed to NG from
        ' btnReturn_Click, or no write at all on timeout.
        swReturn.Text = "OK"

        ' This is plain string equality: Ans must hold exactly the digit stored in AnsNo, so "2"
        ' matches but " 2" or "02" does not. If no level branch ran in Load, this form never set
        ' AnsNo.
        If Ans.Text = AnsNo.Text Then
            MsgBox("正解です！")
        Else
            MsgBox("間違いです！")
        End If
        ' The form closes once the message box is dismissed, whichever message was shown.
        Me.Close()

    End Sub

    ''' <summary>
    ''' Leaves the round without checking the answer. It stops the countdown so no tick closes the
    ''' form a second time, and records NG in swReturn before closing.
    ''' </summary>
    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click

        Timer1.Stop()
        swReturn.Text = "NG"
        Me.Close()

    End Sub
End Class
