' Loads a comma-separated asset list from a fixed file into the AssetData table shown in
' AssetTableDgv, adds two computed total rows for 預貯金 and 負債, and writes the list back. The load
' handler fills the table and appends the total rows dated 9999/12/31, so a date-ascending sort
' places them after every four-digit-year date, then colours them. Adding and editing go through
' the AssetUp dialog, which gets its category choices by merging PopUpDataSet1, while deleting
' goes through the binding source. SumYokin and SumFusai are the totals shared by these handlers,
' and AssetWrite saves every row except the two total rows, which the load rebuilds.
Imports System.Text
Imports System.IO

Public Class Asset
    ''' <summary>
    ''' Totals of the 預貯金 and 負債 values. Load and add increase them, SumUp recomputes them from the
    ''' table, and the total rows copy them.
    ''' </summary>
    Private SumYokin As Integer = 0
    Private SumFusai As Integer = 0
    ''' <summary>
    ''' Count of data rows read from the file. If every data date sorts before 9999/12/31, the two
    ''' total rows sit at indexes iro and iro+1 after the sort.
    ''' </summary>
    Private iro As Integer = 0

    Private Sub Asset_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Seeds the five categories first, because PopUpGen and PopEventDel later assume exactly
        ' five PopEvent rows at positions 0 to 4.
        PopUp()
        Dim filename As String = "C:\StopB\Asset.txt"
        Dim Separator As String = ","
        Dim c() As Char = Separator.ToCharArray()
        ' A missing or zero-length file skips the whole fill, so no total rows are created and the
        ' grid stays empty apart from header styling.
        Dim flg As Boolean = My.Computer.FileSystem.FileExists(filename)
        Dim lngFileLen As Long
        Dim strItems As String()
        Dim strLine As String
        Dim Row As Integer = 0

        If flg = True Then

            lngFileLen = My.Computer.FileSystem.GetFileInfo(filename).Length

            If lngFileLen <> 0 Then
                iro = 0
                Using sr As New StreamReader(filename, _
                  System.Text.Encoding.Default)

                ' The grid is unbound while the rows go in and bound again before the sort.
                AssetTableDgv.DataSource = Nothing
                ' 読み込みできる文字がなくなるまで繰り返す
                Do While sr.Peek() >= 0
                    ' ファイルを 1 行ずつ読み込む
                    strLine = sr.ReadLine()
                    ' Fields are date, category, value, unit, content and note, the order
                    ' AssetWrite produces. A line with fewer than six fields throws at the missing
                    ' index. A value that is not a whole number throws in Integer.Parse for the
                    ' two summed categories.
                    strItems = strLine.Split(c)
                    AssetData.AssetTable.AddAssetTableRow(strItems(0).ToString, strItems(1).ToString, strItems(2).ToString, strItems(3).ToString, strItems(4).ToString, strItems(5).ToString)
                    iro = iro + 1
                    If strItems(1).ToString = "預貯金" Then
                        SumYokin = SumYokin + Integer.Parse(strItems(2).ToString)
                    End If
                    If strItems(1).ToString = "負債" Then
                        SumFusai = SumFusai + Integer.Parse(strItems(2).ToString)
                    End If
                    ' This compares the dates as text, so it only orders correctly when both sides
                    ' use the same zero-padded year/month/day layout, the one today's date is taken
                    ' in. Row ends up as the number of entries dated before today.
                    If strItems(0).ToString < DateTime.Today.ToString("yyyy/MM/dd") Then
                        Row = Row + 1
                    End If
                Loop
                ' Example: two 預貯金 lines of 100 and 50 and one 負債 line of 30 give SumYokin 150 and
                ' SumFusai 30, so these rows read 150 and 30.
                AssetData.AssetTable.AddAssetTableRow("9999/12/31", "預貯金合計", SumYokin, "円", "　", "　")
                AssetData.AssetTable.AddAssetTableRow("9999/12/31", "負債合計", SumFusai, "円", "　", "　")

                ' When the rows are in date order, Row-1 is the index of the last entry before
                ' today. Scrolling to it puts that entry at the top. With no past entries it stays
                ' 0.
                If Row > 0 Then
                    Row = Row - 1
                End If

                AssetTableDgv.DataSource = AssetTableBindingSource
                AssetTableDgv.FirstDisplayedScrollingRowIndex = Row
                AssetTableDgv.Sort(AssetTableDgv.Columns(0), System.ComponentModel.ListSortDirection.Ascending)

                ' With three data rows, iro is 3, so rows 3 and 4 (the two total rows) are
                ' coloured. Which of the two gets which colour depends on how the sort orders the
                ' equal 9999/12/31 keys.
                AssetTableDgv.Rows(iro).DefaultCellStyle.BackColor = Color.LightGreen
                iro = iro + 1
                AssetTableDgv.Rows(iro).DefaultCellStyle.BackColor = Color.LightCoral
                End Using

            End If

        End If

        AssetTableDgv.EnableHeadersVisualStyles = False
        AssetTableDgv.ColumnHeadersDefaultCellStyle.BackColor = Color.Plum
        AssetTableDgv.RowHeadersDefaultCellStyle.BackColor = Color.Plum
        AssetTableDgv.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

    End Sub
    ''' <summary>
    ''' Adds one entry from the dialog and updates the totals incrementally, without recounting.
    ''' Nothing is saved to the file until Return or Output is clicked.
    ''' </summary>
    Private Sub btnAssetNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAssetNew.Click

        Dim AssetUp As New AssetUp
        Dim returnAssetUp As DialogResult
        Dim rowAssetTable As AssetData.AssetTableRow

        ' The dialog gets the choices in PopUpDataSet1's current order. Only the edit handler
        ' reorders that list first, through PopUpGen.
        AssetUp.PopUpDataSet1.Merge(PopUpDataSet1)

        returnAssetUp = AssetUp.ShowDialog()


        If returnAssetUp = DialogResult.OK Then
            ' The new-row placeholder is off while the row goes in, so that an empty grid shows its
            ' first row.
            AssetTableDgv.AllowUserToAddRows = False
            ' The date is joined from the dialog's parts without padding, so it sorts in line with
            ' file dates only when the dialog supplies two-digit month and day text.
            Me.AssetData.AssetTable.AddAssetTableRow(AssetUp.年.Text & "/" & AssetUp.月.Text & "/" & AssetUp.日.Text, AssetUp.資産区分.Text, AssetUp.資産価値.Text, AssetUp.資産単位.Text, AssetUp.資産内容.Text, AssetUp.備考.Text)
            AssetTableDgv.AllowUserToAddRows = True
            AssetTableDgv.Sort(AssetTableDgv.Columns(0), System.ComponentModel.ListSortDirection.Ascending)

            ' Only the new row's own category is added in, and a non-numeric value throws here
            ' after the row is already in the table.
            If AssetUp.資産区分.Text = "預貯金" Then
                SumYokin = SumYokin + Integer.Parse(AssetUp.資産価値.Text)
            End If
            If AssetUp.資産区分.Text = "負債" Then
                SumFusai = SumFusai + Integer.Parse(AssetUp.資産価値.Text)
            End If
        End If
        AssetUp.Dispose()

        ' Copies the updated sums into the total rows, which are found by category name rather
        ' than position.
        For Each rowAssetTable In Me.AssetData.AssetTable

            If rowAssetTable.資産区分 = "預貯金合計" Then
                rowAssetTable.資産価値 = SumYokin
            End If
            If rowAssetTable.資産区分 = "負債合計" Then
                rowAssetTable.資産価値 = SumFusai
            End If
        Next

    End Sub
    ''' <summary>
    ''' Edits the grid's current row in the dialog and writes the results back into its cells.
    ''' Unlike adding, it recounts both totals with SumUp, because the edit may have changed both
    ''' the category and the value.
    ''' </summary>
    Private Sub btnAssetUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAssetUp.Click

        Dim filename As String = "C:\StopB\Asset.txt"
        Dim flg As Boolean = My.Computer.FileSystem.FileExists(filename)
        Dim lngFileLen As Long
        Dim strAssetTableDgv6 As String
        Dim strAssetTableDgv5 As String
        Dim strAssetTableDgv4 As String
        Dim strAssetTableDgv3 As String
        Dim strAssetTableDgv2 As String
        Dim strAssetTableDgv1 As String
        Dim returnAssetUp As DialogResult
        Dim AssetUp As AssetUp
        Dim iRow As Integer


        ' ファイルが存在するなら
        If flg = True Then
            ' ファイル長の算出
            lngFileLen = My.Computer.FileSystem.GetFileInfo(filename).Length
            ' A file longer than the encoding's preamble is the only check that there are rows to
            ' edit. The grid itself is not checked.
            If lngFileLen > System.Text.Encoding.Default.GetPreamble().Length Then

                ' The new-entry row holds no record to edit.
                If AssetTableDgv.CurrentRow.IsNewRow Then Exit Sub
                ' All six cells are read as text. The total rows can be chosen too, and their
                ' values go into the dialog like any other row.
                iRow = AssetTableDgv.CurrentRow.Index
                strAssetTableDgv1 = AssetTableDgv.Rows(iRow).Cells(0).Value.ToString
                strAssetTableDgv2 = AssetTableDgv.Rows(iRow).Cells(1).Value.ToString
                strAssetTableDgv3 = AssetTableDgv.Rows(iRow).Cells(2).Value.ToString
                strAssetTableDgv4 = AssetTableDgv.Rows(iRow).Cells(3).Value.ToString
                strAssetTableDgv5 = AssetTableDgv.Rows(iRow).Cells(4).Value.ToString
                strAssetTableDgv6 = AssetTableDgv.Rows(iRow).Cells(5).Value.ToString

                AssetUp = New AssetUp(strAssetTableDgv1, strAssetTableDgv2, strAssetTableDgv3, strAssetTableDgv4, strAssetTableDgv5, strAssetTableDgv6)
                ' PopUpGen runs before the merge, so the dialog's list starts with the row's
                ' current category.
                PopUpGen()

                AssetUp.PopUpDataSet1.Merge(PopUpDataSet1)

                returnAssetUp = AssetUp.ShowDialog()


                ' Cells are set by index into the same six-column order used on load, and the grid
                ' then sorts again by date.
                If returnAssetUp = DialogResult.OK Then
                    AssetTableDgv.Rows(iRow).Cells(0).Value = AssetUp.年.Text & "/" & AssetUp.月.Text & "/" & AssetUp.日.Text
                    AssetTableDgv.Rows(iRow).Cells(1).Value = AssetUp.資産区分.Text
                    AssetTableDgv.Rows(iRow).Cells(2).Value = AssetUp.資産価値.Text
                    AssetTableDgv.Rows(iRow).Cells(3).Value = AssetUp.資産単位.Text
                    AssetTableDgv.Rows(iRow).Cells(4).Value = AssetUp.資産内容.Text
                    AssetTableDgv.Rows(iRow).Cells(5).Value = AssetUp.備考.Text
                    AssetTableDgv.Sort(AssetTableDgv.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
                End If
                AssetUp.Dispose()

                Call SumUp()

            Else
                MsgBox("レコードが１件もありません。追加ボタンをクリックして下さい。")
            End If
            ' ファイルが存在しないなら
        Else
            MsgBox("ファイルがありません。追加ボタンをクリックして下さい。あるいは、ファイル出力ボタンをクリックして下さい。")
        End If

    End Sub
    ''' <summary>
    ''' Removes the current row and saves the file straight away, whereas add and edit wait for
    ''' Return or Output.
    ''' </summary>
    Private Sub btnAssetDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAssetDel.Click

        Dim filename As String = "C:\StopB\Asset.txt"
        Dim flg As Boolean = My.Computer.FileSystem.FileExists(filename)
        Dim lngFileLen As Long
        Dim iRow As Integer

        ' ファイルが存在するなら
        If flg = True Then
            ' ファイル長の算出
            lngFileLen = My.Computer.FileSystem.GetFileInfo(filename).Length
            If lngFileLen > System.Text.Encoding.Default.GetPreamble().Length Then

                ' The new-entry row holds no record to delete.
                If AssetTableDgv.CurrentRow.IsNewRow Then Exit Sub
                iRow = AssetTableDgv.CurrentRow.Index
                ' Removing the row through the binding source removes the table row, with the
                ' new-row placeholder off so that the current cell does not move onto it when the
                ' last row goes. The totals are then rebuilt and the file is rewritten straight away.
                AssetTableDgv.AllowUserToAddRows = False
                ' The index comes from the grid, and RemoveAt maps it through the binding source's
                ' sorted view, so it removes the row shown at that position.
                AssetTableBindingSource.RemoveAt(iRow)
                AssetTableDgv.AllowUserToAddRows = True
                Call SumUp()
                AssetWrite()
            Else
                MsgBox("レコードが１件もありません。追加ボタンをクリックして下さい。")
            End If
            ' ファイルが存在しないなら
        Else
            MsgBox("ファイルがありません。追加ボタンをクリックして下さい。あるいは、ファイル出力ボタンをクリックして下さい。")
        End If

    End Sub
    ''' <summary>
    ''' Saves before closing, so any unsaved adds or edits reach the file on return.
    ''' </summary>
    Private Sub btnAssetReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAssetReturn.Click

        AssetWrite()
        Me.Close()

    End Sub
    Private Sub btnOutput_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOutput.Click

        AssetWrite()

    End Sub
    ''' <summary>
    ''' Both totals count every 預貯金 and 負債 row, wherever it sits in the table, so the sums are
    ''' taken first and the total rows set after.
    ''' </summary>
    Private Sub SumUp()

        Dim rowAssetTable As AssetData.AssetTableRow

        ' Both sums restart at zero, so this gives the same result however many times it runs
        ' after adds, edits or deletes.
        SumYokin = 0
        SumFusai = 0
        For Each rowAssetTable In Me.AssetData.AssetTable
            If rowAssetTable.資産区分 = "預貯金" Then
                SumYokin = SumYokin + Integer.Parse(rowAssetTable.資産価値)
            ElseIf rowAssetTable.資産区分 = "負債" Then
                SumFusai = SumFusai + Integer.Parse(rowAssetTable.資産価値)
            End If
        Next
        For Each rowAssetTable In Me.AssetData.AssetTable
            If rowAssetTable.資産区分 = "預貯金合計" Then
                rowAssetTable.資産価値 = SumYokin
            ElseIf rowAssetTable.資産区分 = "負債合計" Then
                rowAssetTable.資産価値 = SumFusai
            End If
        Next

    End Sub
    ''' <summary>
    ''' Overwrites the whole file with one line per table row in DataTable order, using the same
    ''' system default encoding the load reads with.
    ''' </summary>
    Private Sub AssetWrite()

        Dim filename As String = "C:\StopB\Asset.txt"
        Dim strLine As String
        Dim rowAssetTable As AssetData.AssetTableRow
        Dim sw As New StreamWriter(filename, False, _
                                            System.Text.Encoding.Default)

        For Each rowAssetTable In Me.AssetData.AssetTable


            ' Fields are joined with commas and no quoting, which matches the plain Split used on
            ' load, so a comma typed into a field is written full-width.
            strLine = rowAssetTable.年月日.Replace(",", "，") + "," + rowAssetTable.資産区分.Replace(",", "，") + "," + rowAssetTable.資産価値.ToString.Replace(",", "，") + "," + rowAssetTable.単位.Replace(",", "，") + "," + rowAssetTable.資産内容.Replace(",", "，") + "," + rowAssetTable.備考.Replace(",", "，")
            ' The total rows are skipped because the load recreates them from the sums. Writing
            ' them out would make them load back as ordinary rows.
            If rowAssetTable.資産区分 = "預貯金合計" Or rowAssetTable.資産区分 = "負債合計" Then
            Else
                sw.WriteLine(strLine)
            End If

        Next

        sw.Close()

    End Sub
    ''' <summary>
    ''' The base list of five categories. Its order is the one the add dialog shows.
    ''' </summary>
    Private Sub PopUp()

        PopUpDataSet1.PopEvent.AddPopEventRow("預貯金")
        PopUpDataSet1.PopEvent.AddPopEventRow("土地・家屋")
        PopUpDataSet1.PopEvent.AddPopEventRow("有価証券")
        PopUpDataSet1.PopEvent.AddPopEventRow("負債")
        PopUpDataSet1.PopEvent.AddPopEventRow("その他")

    End Sub

    ''' <summary>
    ''' Rebuilds the five choices so the current row's category comes first, keeping the rest in
    ''' cyclic order. Example: for 負債 the list becomes 負債, その他, 預貯金, 土地・家屋, 有価証券.
    ''' </summary>
    Private Sub PopUpGen()

        Dim Row As Integer

        'プルダウンメニュー
        Row = AssetTableDgv.CurrentRow.Index

        If AssetTableDgv.Rows(Row).Cells(1).Value = "預貯金" Then

            PopEventDel()
            PopUpDataSet1.PopEvent.AddPopEventRow("預貯金")
            PopUpDataSet1.PopEvent.AddPopEventRow("土地・家屋")
            PopUpDataSet1.PopEvent.AddPopEventRow("有価証券")
            PopUpDataSet1.PopEvent.AddPopEventRow("負債")
            PopUpDataSet1.PopEvent.AddPopEventRow("その他")
        End If
        If AssetTableDgv.Rows(Row).Cells(1).Value = "土地・家屋" Then

            PopEventDel()
            PopUpDataSet1.PopEvent.AddPopEventRow("土地・家屋")
            PopUpDataSet1.PopEvent.AddPopEventRow("有価証券")
            PopUpDataSet1.PopEvent.AddPopEventRow("負債")
            PopUpDataSet1.PopEvent.AddPopEventRow("その他")
            PopUpDataSet1.PopEvent.AddPopEventRow("預貯金")
        End If
        If AssetTableDgv.Rows(Row).Cells(1).Value = "有価証券" Then

            PopEventDel()
            PopUpDataSet1.PopEvent.AddPopEventRow("有価証券")
            PopUpDataSet1.PopEvent.AddPopEventRow("負債")
            PopUpDataSet1.PopEvent.AddPopEventRow("その他")
            PopUpDataSet1.PopEvent.AddPopEventRow("預貯金")
            PopUpDataSet1.PopEvent.AddPopEventRow("土地・家屋")
        End If
        If AssetTableDgv.Rows(Row).Cells(1).Value = "負債" Then

            PopEventDel()
            PopUpDataSet1.PopEvent.AddPopEventRow("負債")
            PopUpDataSet1.PopEvent.AddPopEventRow("その他")
            PopUpDataSet1.PopEvent.AddPopEventRow("預貯金")
            PopUpDataSet1.PopEvent.AddPopEventRow("土地・家屋")
            PopUpDataSet1.PopEvent.AddPopEventRow("有価証券")
        End If
        If AssetTableDgv.Rows(Row).Cells(1).Value = "その他" Then

            PopEventDel()
            PopUpDataSet1.PopEvent.AddPopEventRow("その他")
            PopUpDataSet1.PopEvent.AddPopEventRow("預貯金")
            PopUpDataSet1.PopEvent.AddPopEventRow("土地・家屋")
            PopUpDataSet1.PopEvent.AddPopEventRow("有価証券")
            PopUpDataSet1.PopEvent.AddPopEventRow("負債")
        End If
        ' For a category outside the five, such as a total row's 預貯金合計, that value goes first and
        ' その他 is left out, so the list still holds five rows for the next PopEventDel.
        If AssetTableDgv.Rows(Row).Cells(1).Value <> "その他" And _
            AssetTableDgv.Rows(Row).Cells(1).Value <> "預貯金" And _
            AssetTableDgv.Rows(Row).Cells(1).Value <> "土地・家屋" And _
            AssetTableDgv.Rows(Row).Cells(1).Value <> "負債" And _
            AssetTableDgv.Rows(Row).Cells(1).Value <> "有価証券" Then

            PopEventDel()
            PopUpDataSet1.PopEvent.AddPopEventRow(AssetTableDgv.Rows(Row).Cells(1).Value)
            PopUpDataSet1.PopEvent.AddPopEventRow("預貯金")
            PopUpDataSet1.PopEvent.AddPopEventRow("土地・家屋")
            PopUpDataSet1.PopEvent.AddPopEventRow("有価証券")
            PopUpDataSet1.PopEvent.AddPopEventRow("負債")
        End If

    End Sub
    ''' <summary>
    ''' Removes rows from index 4 down to 0, so each removal leaves the lower indexes in place. It
    ''' needs at least five rows, and any rows beyond the fifth stay.
    ''' </summary>
    Private Sub PopEventDel()

        PopUpDataSet1.PopEvent.Rows.RemoveAt(4)
        PopUpDataSet1.PopEvent.Rows.RemoveAt(3)
        PopUpDataSet1.PopEvent.Rows.RemoveAt(2)
        PopUpDataSet1.PopEvent.Rows.RemoveAt(1)
        PopUpDataSet1.PopEvent.Rows.RemoveAt(0)

    End Sub
    ''' <summary>
    ''' Returns textValue as an integer, or 0 when it does not parse. The incoming chkValue is
    ''' overwritten by TryParse, so the value passed in never affects the result.
    ''' </summary>
    Private Function InputChkFunc(ByVal textValue As String, ByVal chkValue As Integer) As Integer

        If Integer.TryParse(textValue, chkValue) Then
            chkValue = Integer.Parse(textValue)
        Else
            chkValue = 0
        End If

        Return chkValue

    End Function

End Class
