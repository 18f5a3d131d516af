''' <summary>
''' Loads a comma-separated log file into a grid, filters it into a second grid, builds per-group
''' top-five values and deletes entries. Log_Load reads C:\StopB\Log.txt into LogData.LogTable,
''' which LogTableDgv shows through LogTableBindingSource, sorted on column 7. The three filter
''' buttons copy matching rows from that grid into LogTableSel, replacing what it held before.
''' btnBest_Click writes a working file from the grid, reads it back to fill LogTableBest, saves
''' that table to LogBest.txt and then opens the LogBest form. btnDel_Click removes the current row
''' and rewrites Log.txt from the grid, so the file takes on the grid's current order.
''' </summary>
Public Class Log
    Private Sub Log_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim spChar() As Char
        Dim strDelimiter As String
        Dim bExFlg As Boolean
        Dim iFileLen As Long = 0
        Dim fileLogName As String

        fileLogName = "C:\StopB\Log.txt"
        strDelimiter = ","
        ' Split takes a Char array, so the one-character delimiter is turned into one here.
        spChar = strDelimiter.ToCharArray()

        bExFlg = My.Computer.FileSystem.FileExists(fileLogName)

        If bExFlg = True Then
            iFileLen = My.Computer.FileSystem.GetFileInfo(fileLogName).Length
            ' An empty file is skipped, which leaves LogTable empty and the grid showing only its
            ' new-entry row.
            If iFileLen <> 0 Then
                Using sr As New System.IO.StreamReader(fileLogName, _
                                                    System.Text.Encoding.Default)
                Dim line As String
                Dim items() As String

                ' The grid is unbound while the rows go in and bound again before the sort.
                Me.LogTableDgv.DataSource = Nothing
                While sr.Peek() >= 0

                    line = sr.ReadLine()

                    ' Each line must give at least eight fields, because items(0) to items(7) are
                    ' read without a check. Any fields after the eighth are ignored.
                    items = line.Split(spChar)

                    Me.LogData.LogTable.AddLogTableRow(items(0).ToString, _
                                                       items(1).ToString, _
                                                       items(2).ToString, _
                                                       items(3).ToString, _
                                                       items(4).ToString, _
                                                       items(5).ToString, _
                                                       items(6).ToString, _
                                                       items(7).ToString)

                End While
                Me.LogTableDgv.DataSource = LogTableBindingSource

                ' Loaded rows are shown in ascending column 7 order. btnDel_Click later writes the
                ' file back in whatever order the grid then has.
                Me.LogTableDgv.Sort(LogTableDgv.Columns(7), System.ComponentModel.ListSortDirection.Ascending)
                End Using
            End If
        End If


        ' With header visual styles on, WinForms ignores the header BackColor, so this must be
        ' turned off for the Plum headers to show.
        Me.LogTableDgv.EnableHeadersVisualStyles = False
        Me.LogTableDgv.ColumnHeadersDefaultCellStyle.BackColor = Color.Plum
        Me.LogTableDgv.RowHeadersDefaultCellStyle.BackColor = Color.Plum
        Me.LogTableDgv.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        ' The filtered grid gets the same header look, set once here because its data source
        ' changes on each filter click.
        Me.LogTableSelDgv.EnableHeadersVisualStyles = False
        Me.LogTableSelDgv.ColumnHeadersDefaultCellStyle.BackColor = Color.Plum
        Me.LogTableSelDgv.RowHeadersDefaultCellStyle.BackColor = Color.Plum
        Me.LogTableSelDgv.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Close()
    End Sub

    Private Sub btnSelName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelName.Click
        Dim i As Integer
        Dim cnt As Integer
        'レコード数取得
        cnt = LogTableDgv.RowCount

        ' LogTableSel is emptied first, so each click shows only the latest filter result and
        ' never adds to an earlier one.
        Me.LogData.LogTableSel.Clear()
        Me.LogTableSelDgv.DataSource = Nothing
        For i = 0 To cnt - 2
            ' String.Contains is an ordinal, case-sensitive partial match. Filter text "ab"
            ' matches "cab" but not "AB", and an empty filter box matches every row. Rows are
            ' taken in the grid's current display order.
            If LogTableDgv.Rows(i).Cells(0).Value.ToString.Contains(抽出文言.Text) = True Then
                Me.LogData.LogTableSel.AddLogTableSelRow(LogTableDgv.Rows(i).Cells(0).Value.ToString, _
                   LogTableDgv.Rows(i).Cells(1).Value.ToString, _
                   LogTableDgv.Rows(i).Cells(2).Value.ToString, _
                   LogTableDgv.Rows(i).Cells(3).Value.ToString, _
                   LogTableDgv.Rows(i).Cells(4).Value.ToString, _
                   LogTableDgv.Rows(i).Cells(5).Value.ToString, _
                   LogTableDgv.Rows(i).Cells(6).Value.ToString, _
                   LogTableDgv.Rows(i).Cells(7).Value.ToString)
            End If
        Next
        ' Rebinding after the loop makes the filtered grid show the refilled LogTableSel.
        Me.LogTableSelDgv.DataSource = LogTableSelBindingSource
    End Sub

    Private Sub btnSelKubn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelKubn.Click
        Dim i As Integer
        Dim cnt As Integer
        'レコード数取得
        cnt = LogTableDgv.RowCount

        Me.LogData.LogTableSel.Clear()
        Me.LogTableSelDgv.DataSource = Nothing
        For i = 0 To cnt - 2
            ' Same filter as btnSelName_Click, but tested against column 1 instead of column 0.
            If LogTableDgv.Rows(i).Cells(1).Value.ToString.Contains(抽出文言.Text) = True Then
                Me.LogData.LogTableSel.AddLogTableSelRow(LogTableDgv.Rows(i).Cells(0).Value.ToString, _
                   LogTableDgv.Rows(i).Cells(1).Value.ToString, _
                   LogTableDgv.Rows(i).Cells(2).Value.ToString, _
                   LogTableDgv.Rows(i).Cells(3).Value.ToString, _
                   LogTableDgv.Rows(i).Cells(4).Value.ToString, _
                   LogTableDgv.Rows(i).Cells(5).Value.ToString, _
                   LogTableDgv.Rows(i).Cells(6).Value.ToString, _
                   LogTableDgv.Rows(i).Cells(7).Value.ToString)
            End If
        Next
        Me.LogTableSelDgv.DataSource = LogTableSelBindingSource
    End Sub

    Private Sub btnSelDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelDate.Click
        Dim i As Integer
        Dim cnt As Integer
        'レコード数取得
        cnt = LogTableDgv.RowCount

        Me.LogData.LogTableSel.Clear()
        Me.LogTableSelDgv.DataSource = Nothing
        For i = 0 To cnt - 2
            ' Column 3 is matched as text, not compared as a date, so any value containing the
            ' typed characters is selected.
            If LogTableDgv.Rows(i).Cells(3).Value.ToString.Contains(抽出文言.Text) = True Then
                Me.LogData.LogTableSel.AddLogTableSelRow(LogTableDgv.Rows(i).Cells(0).Value.ToString, _
                   LogTableDgv.Rows(i).Cells(1).Value.ToString, _
                   LogTableDgv.Rows(i).Cells(2).Value.ToString, _
                   LogTableDgv.Rows(i).Cells(3).Value.ToString, _
                   LogTableDgv.Rows(i).Cells(4).Value.ToString, _
                   LogTableDgv.Rows(i).Cells(5).Value.ToString, _
                   LogTableDgv.Rows(i).Cells(6).Value.ToString, _
                   LogTableDgv.Rows(i).Cells(7).Value.ToString)
            End If
        Next
        Me.LogTableSelDgv.DataSource = LogTableSelBindingSource
    End Sub

    Private Sub btnBest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBest.Click
        Dim i As Integer
        Dim k As Integer
        Dim cnt As Integer
        Dim objFrmBest As LogBest

        ' The groups are taken from the grid in SortKey order, whatever column the list was
        ' last sorted on.
        Me.LogTableDgv.Sort(LogTableDgv.Columns(7), System.ComponentModel.ListSortDirection.Ascending)
        cnt = LogTableDgv.RowCount

        Dim fileBestName As String
        fileBestName = "C:\StopB\LogBest.txt"

        Dim line As String
        '-------------------------------------
        ' 項目の前に出現回数を追加
        '-------------------------------------
        Dim sw1 As System.IO.StreamWriter
        ' The working file is overwritten (append is False). The folder C:\StopB must already
        ' exist, because StreamWriter does not create it.
        sw1 = New System.IO.StreamWriter(fileBestName, False, System.Text.Encoding.Default)

        ' RowCount includes the grid's new-row placeholder, so stopping at cnt - 2 skips it. With
        ' no data rows the file holds no more than the encoding's preamble, the rebuild below is
        ' skipped and LogTableBest keeps its old rows.
        For i = 0 To cnt - 2
            ' Only columns 0, 1, 2 and 5 are kept, as fields 0 to 3. The four trailing zeros are
            ' padding, and the read-back below uses only fields 0 to 3.
            line = LogTableDgv.Rows(i).Cells(0).Value.ToString & "," _
                   & LogTableDgv.Rows(i).Cells(1).Value.ToString & "," _
                   & LogTableDgv.Rows(i).Cells(2).Value.ToString & "," _
                   & LogTableDgv.Rows(i).Cells(5).Value.ToString _
                   & ",0,0,0,0"
            sw1.WriteLine(line)
        Next
        sw1.Close()

        '-------------------------------------
        ' 一レコードずつ処理し、Bestレコードを作成
        '-------------------------------------
        Dim spChar() As Char
        Dim strDelimiter As String
        Dim bExFlg As Boolean
        Dim iFileLen As Long = 0
        Dim LineItem() As String
        Dim best() As Integer = {0, 0, 0, 0, 0}
        Dim strBefore As String = "init" ' Sort前回の値
        Dim strAfter As String = "" ' Sort今回の値
        Dim strAfterName As String = ""
        Dim strAfterKubun1 As String = ""
        Dim strAfterKubun2 As String = ""

        strDelimiter = ","
        spChar = strDelimiter.ToCharArray()

        bExFlg = My.Computer.FileSystem.FileExists(fileBestName)

        If bExFlg = True Then
            iFileLen = My.Computer.FileSystem.GetFileInfo(fileBestName).Length
            ' The check is against the preamble length rather than zero, so a file holding only an
            ' encoding preamble counts as empty.
            If iFileLen > System.Text.Encoding.Default.GetPreamble().Length Then
                Using sr As New System.IO.StreamReader(fileBestName, _
                                                    System.Text.Encoding.Default)

                ' LogTableBest is cleared only once the working file has data, so it is rebuilt
                ' from scratch for each click.
                LogData.LogTableBest.Clear()

                While sr.Peek() >= 0

                    line = sr.ReadLine()
                    LineItem = line.Split(spChar)

                    ' The first line only seeds the group. strBefore acts as a first-line flag, not
                    ' a stored value.
                    If strBefore = "init" Then
                        strBefore = "not"
                        strAfterName = LineItem(0).ToString
                        strAfterKubun1 = LineItem(1).ToString
                        strAfterKubun2 = LineItem(2).ToString
                        strAfter = strAfterName & strAfterKubun1 & strAfterKubun2
                        ' best holds Integers, so field 3 is converted from text on assignment and
                        ' must be numeric. Slots 1 to 4 stay 0 until more values of the group
                        ' arrive.
                        best(0) = LineItem(3).ToString
                    ElseIf strAfter = LineItem(0).ToString & LineItem(1).ToString & LineItem(2).ToString Then
                        i = 0
                        ' Insertion into a descending top-five list: walk i from 0 until a slot
                        ' holds a value not greater than the new one, then insert there. A value
                        ' smaller than all five runs i past 4 and is dropped.
                        Do
                            ' While the stored value is larger, the empty Then branch just moves
                            ' on to the next slot. The comparison converts the text to a number.
                            If best(i) > LineItem(3).ToString Then
                            Else
                                ' At the last slot nothing needs shifting, so the value simply
                                ' replaces best(4).
                                If i = 4 Then
                                    best(i) = LineItem(3).ToString
                                    Exit Do
                                End If
                                ' Slots i to 3 move down by one, and the old best(4) is lost.
                                ' Example: best = [7,0,0,0,0] with value 3 stops at i=1 and gives
                                ' [7,3,0,0,0]. Then value 9 stops at i=0 and gives [9,7,3,0,0]. An
                                ' equal value goes in before the one already there.
                                For k = 3 To i Step -1
                                    best(k + 1) = best(k)
                                Next
                                best(i) = LineItem(3).ToString
                                Exit Do
                            End If
                            i = i + 1
                        Loop While i <= 4
                    Else
                        ' A new key closes the previous group, and its name, kubuns and five slots
                        ' are added as one row.
                        LogData.LogTableBest.AddLogTableBestRow(strAfterName.ToString, _
                                                                strAfterKubun1.ToString, _
                                                                strAfterKubun2.ToString, _
                                                                best(0).ToString, _
                                                                best(1).ToString, _
                                                                best(2).ToString, _
                                                                best(3).ToString, _
                                                                best(4).ToString)
                        strAfterName = LineItem(0).ToString
                        strAfterKubun1 = LineItem(1).ToString
                        strAfterKubun2 = LineItem(2).ToString
                        strAfter = strAfterName & strAfterKubun1 & strAfterKubun2


                        ' Reset before seeding, so values from the previous group cannot carry
                        ' into the new one.
                        For i = 0 To 4
                            best(i) = 0
                        Next

                        best(0) = LineItem(3).ToString
                    End If

                End While

                ' The loop adds a row only when the key changes, so the last group is added here
                ' after the file ends.
                LogData.LogTableBest.AddLogTableBestRow(strAfterName.ToString, _
                                       strAfterKubun1.ToString, _
                                       strAfterKubun2.ToString, _
                                       best(0).ToString, _
                                       best(1).ToString, _
                                       best(2).ToString, _
                                       best(3).ToString, _
                                       best(4).ToString)


                End Using

                '-------------------------------------
                'ログベストファイルの保存
                '-------------------------------------
                Dim record As LogData.LogTableBestRow

                Dim sw2 As System.IO.StreamWriter
                ' The working file is overwritten with the finished LogTableBest rows. Each line
                ' has the same eight-field layout, now holding real best values instead of the
                ' zero padding.
                sw2 = New System.IO.StreamWriter(fileBestName, False, System.Text.Encoding.Default)

                For Each record In LogData.LogTableBest
                    line = record.名前.ToString & "," _
                           & record.区分１.ToString & "," _
                           & record.区分２.ToString & "," _
                           & record.ベスト１.ToString & "," _
                           & record.ベスト２.ToString & "," _
                           & record.ベスト３.ToString & "," _
                           & record.ベスト４.ToString & "," _
                           & record.ベスト５.ToString
                    sw2.WriteLine(line)
                Next
                sw2.Close()
            End If
        End If

        ' The form opens modally and is disposed once it closes. It opens even when no rows were
        ' built and LogTableBest still holds earlier rows.
        objFrmBest = New LogBest()
        objFrmBest.ShowDialog()
        objFrmBest.Dispose()

    End Sub


    Private Sub btnDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDel.Click
        Dim bExFlg As Boolean
        Dim iFileLen As Long
        Dim i As Integer
        Dim cnt As Integer
        Dim line As String
        Dim fileLogName As String
        fileLogName = "C:\StopB\Log.txt"

        bExFlg = My.Computer.FileSystem.FileExists(fileLogName)

        If bExFlg = True Then
            iFileLen = My.Computer.FileSystem.GetFileInfo(fileLogName).Length
            ' The check looks at the file on disk, not at the grid. A file holding only a preamble
            ' shows the no-records message instead of deleting.
            If iFileLen > System.Text.Encoding.Default.GetPreamble().Length Then
                '-----------------------------
                '１件削除する
                '-------------------------------
                ' Without a current row, or on the new-entry row, there is no record to delete.
                If LogTableDgv.CurrentRow() Is Nothing OrElse LogTableDgv.CurrentRow().IsNewRow Then Exit Sub
                ' For a bound grid, the row index is the position in LogTableBindingSource's
                ' current view, so the sorted display order and RemoveAt line up.
                Dim delrow As Integer = LogTableDgv.CurrentRow().Index
                ' Removing the row through the binding source deletes it from LogTable. The file
                ' is then rewritten from the grid in its current sort order, so the file and the
                ' table stay in step. The new-row placeholder is off meanwhile, so that the current
                ' cell does not move onto it when the last row goes.
                LogTableDgv.AllowUserToAddRows = False
                ' LogTableSel is not touched here, so a deleted row stays in the filtered grid
                ' until the next filter click.
                LogTableBindingSource.RemoveAt(delrow)
                LogTableDgv.AllowUserToAddRows = True
                '-----------------------------
                'その後ファイル保存
                '-------------------------------
                Dim sw As System.IO.StreamWriter
                sw = New System.IO.StreamWriter(fileLogName, False, System.Text.Encoding.Default)

                ' RowCount is read after the removal and after the placeholder row has been turned
                ' back on, so cnt - 2 covers exactly the remaining data rows.
                cnt = LogTableDgv.RowCount

                For i = 0 To cnt - 2
                    ' All eight columns are written in the layout that Log_Load reads, so the
                    ' rewritten file loads back the same way.
                    line = LogTableDgv.Rows(i).Cells(0).Value.ToString & "," _
                           & LogTableDgv.Rows(i).Cells(1).Value.ToString & "," _
                           & LogTableDgv.Rows(i).Cells(2).Value.ToString & "," _
                           & LogTableDgv.Rows(i).Cells(3).Value.ToString & "," _
                           & LogTableDgv.Rows(i).Cells(4).Value.ToString & "," _
                           & LogTableDgv.Rows(i).Cells(5).Value.ToString & "," _
                           & LogTableDgv.Rows(i).Cells(6).Value.ToString & "," _
                           & LogTableDgv.Rows(i).Cells(7).Value.ToString
                    sw.WriteLine(line)
                Next
                sw.Close()

            Else
                ' Shown when the log file exists but holds no data beyond an encoding preamble.
                MsgBox("レコードが１件もありません。追加ボタンをクリックして下さい。")
            End If
        Else
            ' Shown when there is no log file at all, in which case nothing is removed from the
            ' grid.
            MsgBox("ファイルがありません。追加ボタンをクリックして下さい。あるいは、ファイル出力ボタンをクリックして下さい。")
        End If

    End Sub
End Class
