' Keeps dated records of nine text fields each in the comma-separated file C:\StopB\Record.txt,
' and lets the user view, add, edit, delete, search and export them through two grids. On load the
' file is read into RecordDataSet.RecordTable, which RecordTableBindingSource shows in RecordDgv,
' sorted by the date in column 0 with odd-year rows shaded. Add and edit go through the RecordUp
' dialog and change only the grid; RecordWrite rewrites the file from the grid on delete, on the
' output button and before the form closes from the return button. The category list in
' PopUpDataSet1 is filled once by PopUp, reordered by PopUpGen before an edit, and merged into the
' dialog. The three search buttons copy matching rows into RecordTableSel for RecordDgvSel, which
' btnOut writes to SelectMyself.txt, and a 100 ms timer cycles the colours of four labels.
Imports System.IO.File

Public Class Record
    ''' <summary>
    ''' Tick counter for the label animation, read and written only by Timer1_Tick. It starts at 0
    ''' and climbs to 75 before it is reset, so one cycle lasts 75 ticks, which is 7.5 seconds at
    ''' the interval set on load.
    ''' </summary>
    Dim Passtime As Integer

    ''' <summary>
    ''' Fills the category list first, starts the animation, and then loads the file only if it
    ''' exists and is not empty. A missing or zero-length file leaves the grid empty with no
    ''' message, and the header styling at the end runs in every case.
    ''' </summary>
    Private Sub Record_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim FullPath As String
        Dim DelimChar() As Char
        Dim Delim As String
        Dim FileExists As Boolean
        Dim FileSize As Long
        Dim SIndex As Integer
        Dim RowCount As Integer
        Dim i As Integer

        PopUp()


        ' At 100 ms per tick, Passtime counts tenths of a second.
        Timer1.Interval = 100
        Timer1.Start()


        ' Every method that reads or writes the records uses this same fixed path.
        FullPath = "C:\StopB\Record.txt"
        Delim = ","
        DelimChar = Delim.ToCharArray

        FileExists = My.Computer.FileSystem.FileExists(FullPath)
        SIndex = 0
        i = 0

        If FileExists = True Then
            FileSize = My.Computer.FileSystem.GetFileInfo(FullPath).Length

            If FileSize <> 0 Then
                ' The file is read with Encoding.Default, the encoding RecordWrite uses, so text
                ' written by this form reads back in the same encoding.
                Using sr As New System.IO.StreamReader(FullPath, System.Text.Encoding.Default)
                Dim stBuffer As String
                Dim ArrayData() As String

                ' The grid is unbound while the rows go in and bound again before the sort.
                RecordDgv.DataSource = Nothing
                Do While sr.Peek() >= 0

                    '1行読み込む
                    stBuffer = sr.ReadLine()
                    ' Each line must have at least nine comma-separated fields, or ArrayData(8)
                    ' throws. RecordWrite writes a comma typed inside a field full-width, so it
                    ' does not become an extra column here.
                    ArrayData = stBuffer.Split(DelimChar)

                    ' Fields go into the table by position, 0 to 8. The same order is used by the
                    ' grid columns, the edit dialog's constructor and RecordWrite.
                    Me.RecordDataSet.RecordTable.AddRecordTableRow(ArrayData(0).ToString, ArrayData(1).ToString, ArrayData(2).ToString, ArrayData(3).ToString, ArrayData(4).ToString, ArrayData(5).ToString, ArrayData(6).ToString, ArrayData(7).ToString, ArrayData(8).ToString)
                    ' This compares dates as strings, which only orders them correctly in
                    ' zero-padded yyyy/MM/dd form, the form today's date is taken in. SIndex
                    ' counts the rows dated before today.
                    If ArrayData(0).ToString < Date.Today.ToString("yyyy/MM/dd") Then

                        SIndex = SIndex + 1


                    End If
                Loop
                RecordDgv.DataSource = RecordTableBindingSource
                ' SIndex becomes the count of past-dated rows minus one. With three lines dated
                ' before today it is 2, so the third past row is the first one shown, and when the
                ' lines are in date order today's and later rows follow below it. With no past
                ' rows it stays 0.
                If SIndex > 0 Then
                    SIndex = SIndex - 1
                End If


                RecordDgv.FirstDisplayedScrollingRowIndex = SIndex

                ' The grid decides the order from here on, and RecordWrite saves the rows in that
                ' order.
                Me.RecordDgv.Sort(RecordDgv.Columns(0), System.ComponentModel.ListSortDirection.Ascending)

                RowCount = RecordDgv.RowCount

                ' RowCount includes the empty new-entry row, so the last real row is RowCount - 2.
                ' When there are no data rows, RowCount is 1 and the loop does not run.
                For i = 0 To RowCount - 2

                    ' Character index 3 of the date is the last digit of the year, so rows in odd
                    ' years are shaded. For example, 2013/05/01 gives "3" and turns light blue,
                    ' while 2012/05/01 gives "2" and keeps the default colour. A date shorter than
                    ' four characters makes Substring throw.
                    If RecordDgv.Rows(i).Cells(0).Value.ToString.Substring(3, 1) = "1" Or RecordDgv.Rows(i).Cells(0).Value.ToString.Substring(3, 1) = "3" Or RecordDgv.Rows(i).Cells(0).Value.ToString.Substring(3, 1) = "5" Or RecordDgv.Rows(i).Cells(0).Value.ToString.Substring(3, 1) = "7" Or RecordDgv.Rows(i).Cells(0).Value.ToString.Substring(3, 1) = "9" Then
                        RecordDgv.Rows(i).DefaultCellStyle.BackColor = Color.LightBlue
                    End If
                Next


                'StreamReaderの後始末
                End Using


            End If

        End If

        ' Header visual styles must be off, or the theme draws the headers and the Plum back
        ' colour does not show.
        RecordDgv.EnableHeadersVisualStyles = False
        RecordDgv.ColumnHeadersDefaultCellStyle.BackColor = Color.Plum
        RecordDgv.RowHeadersDefaultCellStyle.BackColor = Color.Plum
        RecordDgv.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

        ' The result grid gets the same header colours here, and this is the only place its header
        ' alignment is set.
        RecordDgvSel.EnableHeadersVisualStyles = False
        RecordDgvSel.ColumnHeadersDefaultCellStyle.BackColor = Color.Plum
        RecordDgvSel.RowHeadersDefaultCellStyle.BackColor = Color.Plum
        RecordDgvSel.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter


    End Sub

    ''' <summary>
    ''' Adds one record through the RecordUp dialog. PopUpGen is not called here, so the dialog gets
    ''' the category list in whatever order it was last left. The record goes into RecordTable only
    ''' and reaches the file on the next RecordWrite.
    ''' </summary>
    Private Sub btnRecordNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRecordNew.Click

        Dim RecordPop As RecordUp = New RecordUp

        Dim RowCount As Integer
        Dim i As Integer

        ' ダイアログの結果を保存する変数
        Dim r As DialogResult

        ' Merge copies this form's category rows into the dialog's own data set before the dialog
        ' is shown.
        RecordPop.PopUpDataSet1.Merge(Me.PopUpDataSet1)

        ' フォームの表示
        r = RecordPop.ShowDialog()
        ' Any result other than OK leaves the table unchanged.
        If r = Windows.Forms.DialogResult.OK Then
            ' The date is stored as 年/月/日 exactly as typed. Sorting, shading and the past-date
            ' count all assume a four-digit year followed by zero-padded parts.
            ' The new-row placeholder is off while the row goes in, so that an empty grid shows
            ' its first row.
            RecordDgv.AllowUserToAddRows = False
            Me.RecordDataSet.RecordTable.AddRecordTableRow(RecordPop.年.Text & "/" & RecordPop.月.Text & "/" & RecordPop.日.Text, RecordPop.記録区分.Text, RecordPop.記録内容.Text, RecordPop.備考.Text, RecordPop.身長.Text, RecordPop.体重.Text, RecordPop.標準体重.Text, RecordPop.血圧.Text, RecordPop.添付ファイル.Text)
            RecordDgv.AllowUserToAddRows = True
            Me.RecordDgv.Sort(RecordDgv.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
        End If
        ' A form shown with ShowDialog is hidden, not disposed, when it closes, so it is disposed
        ' here whatever the result was.
        RecordPop.Dispose()


        ' Shading runs again whether or not a row was added.
        RowCount = RecordDgv.RowCount
        For i = 0 To RowCount - 2

            If RecordDgv.Rows(i).Cells(0).Value.ToString.Substring(3, 1) = "1" Or RecordDgv.Rows(i).Cells(0).Value.ToString.Substring(3, 1) = "3" Or RecordDgv.Rows(i).Cells(0).Value.ToString.Substring(3, 1) = "5" Or RecordDgv.Rows(i).Cells(0).Value.ToString.Substring(3, 1) = "7" Or RecordDgv.Rows(i).Cells(0).Value.ToString.Substring(3, 1) = "9" Then
                RecordDgv.Rows(i).DefaultCellStyle.BackColor = Color.LightBlue
            End If
        Next


    End Sub
    ''' <summary>
    ''' Edits the current row through the RecordUp dialog, passing the row's nine cell texts to its
    ''' constructor. The guard checks the file on disk, not the grid rows, and shows a message
    ''' instead of editing when the file is missing or holds too little.
    ''' </summary>
    Private Sub btnRecordUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRecordUp.Click


        Dim FullPath As String
        Dim FileExists As Boolean
        Dim FileSize As Long
        Dim RowIndex As Integer
        Dim RecDate As String
        Dim Category As String
        Dim Content As String
        Dim Remarks As String
        Dim BodyHeight As String
        Dim Weight As String
        Dim Standard As String
        Dim Pressure As String
        Dim Attached As String

        ' ダイアログの結果を保存する変数
        Dim r As DialogResult

        FullPath = "C:\StopB\Record.txt"
        FileExists = My.Computer.FileSystem.FileExists(FullPath)

        If FileExists = True Then

            FileSize = My.Computer.FileSystem.GetFileInfo(FullPath).Length

            ' A file no longer than the encoding's preamble is treated as empty, so a file that
            ' holds only a byte-order mark gets the "no records" message.
            If FileSize > System.Text.Encoding.Default.GetPreamble().Length Then

                ' The new-entry row holds no record to edit.
                If Me.RecordDgv.CurrentRow.IsNewRow Then Exit Sub
                RowIndex = Me.RecordDgv.CurrentRow.Index
                ' The cells are read by position in file-field order, 0 for the date through 8.
                RecDate = Me.RecordDgv.Rows(RowIndex).Cells(0).Value.ToString
                Category = Me.RecordDgv.Rows(RowIndex).Cells(1).Value.ToString
                Content = Me.RecordDgv.Rows(RowIndex).Cells(2).Value.ToString
                Remarks = Me.RecordDgv.Rows(RowIndex).Cells(3).Value.ToString
                BodyHeight = Me.RecordDgv.Rows(RowIndex).Cells(4).Value.ToString
                Weight = Me.RecordDgv.Rows(RowIndex).Cells(5).Value.ToString
                Standard = Me.RecordDgv.Rows(RowIndex).Cells(6).Value.ToString
                Pressure = Me.RecordDgv.Rows(RowIndex).Cells(7).Value.ToString
                Attached = Me.RecordDgv.Rows(RowIndex).Cells(8).Value.ToString


                ' ダイアログを作成
                Dim RecordPop As RecordUp = New RecordUp(RecDate, Category, Content, Remarks, BodyHeight, Weight, Standard, Pressure, Attached)

                ' PopUpGen puts this row's category first in the list. It must run before the
                ' Merge so that the dialog receives that order.
                PopUpGen()

                RecordPop.PopUpDataSet1.Merge(Me.PopUpDataSet1)

                ' フォームの表示
                r = RecordPop.ShowDialog()

                If r = Windows.Forms.DialogResult.OK Then
                    ' The edited values go straight into the grid cells; the file is not touched
                    ' until RecordWrite runs.
                    Me.RecordDgv.Rows(RowIndex).Cells(0).Value = RecordPop.年.Text & "/" & RecordPop.月.Text & "/" & RecordPop.日.Text
                    Me.RecordDgv.Rows(RowIndex).Cells(1).Value = RecordPop.記録区分.Text
                    Me.RecordDgv.Rows(RowIndex).Cells(2).Value = RecordPop.記録内容.Text
                    Me.RecordDgv.Rows(RowIndex).Cells(3).Value = RecordPop.備考.Text
                    Me.RecordDgv.Rows(RowIndex).Cells(4).Value = RecordPop.身長.Text
                    Me.RecordDgv.Rows(RowIndex).Cells(5).Value = RecordPop.体重.Text
                    Me.RecordDgv.Rows(RowIndex).Cells(6).Value = RecordPop.標準体重.Text
                    Me.RecordDgv.Rows(RowIndex).Cells(7).Value = RecordPop.血圧.Text
                    Me.RecordDgv.Rows(RowIndex).Cells(8).Value = RecordPop.添付ファイル.Text
                    ' After the sort, RowIndex no longer points at the edited record.
                    Me.RecordDgv.Sort(RecordDgv.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
                    ' The sort rebuilds the rows, so the odd years are shaded again.
                    For i As Integer = 0 To RecordDgv.RowCount - 2
                        If RecordDgv.Rows(i).Cells(0).Value.ToString.Substring(3, 1) = "1" Or RecordDgv.Rows(i).Cells(0).Value.ToString.Substring(3, 1) = "3" Or RecordDgv.Rows(i).Cells(0).Value.ToString.Substring(3, 1) = "5" Or RecordDgv.Rows(i).Cells(0).Value.ToString.Substring(3, 1) = "7" Or RecordDgv.Rows(i).Cells(0).Value.ToString.Substring(3, 1) = "9" Then
                            RecordDgv.Rows(i).DefaultCellStyle.BackColor = Color.LightBlue
                        End If
                    Next

                End If
                ' The dialog is disposed whether or not the edit was accepted.
                RecordPop.Dispose()

            Else
                MsgBox("レコードが１件もありません。追加ボタンをクリックして下さい。")
            End If
        Else
            MsgBox("ファイルがありません。追加ボタンをクリックして下さい。あるいは、ファイル出力ボタンをクリックして下さい。")
        End If
    End Sub


    ''' <summary>
    ''' Deletes the current row and then, unlike add and edit, rewrites the file at once. The
    ''' deletion is saved together with any additions or edits not yet written.
    ''' </summary>
    Private Sub btnRecordDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRecordDel.Click

        Dim FullPath As String
        Dim FileExists As Boolean
        Dim FileSize As Long
        Dim RowIndex As Integer

        FullPath = "C:\StopB\Record.txt"
        FileExists = My.Computer.FileSystem.FileExists(FullPath)

        If FileExists = True Then

            FileSize = My.Computer.FileSystem.GetFileInfo(FullPath).Length

            If FileSize > System.Text.Encoding.Default.GetPreamble().Length Then
                ' The new-entry row holds no record to delete.
                If Me.RecordDgv.CurrentRow.IsNewRow Then Exit Sub
                RowIndex = Me.RecordDgv.CurrentRow.Index
                ' The row goes through the binding source, with the new-row placeholder off so
                ' that the current cell does not move onto it when the last row goes.
                RecordDgv.AllowUserToAddRows = False
                ' RecordDgv is bound to RecordTableBindingSource, so a grid row index equals the
                ' binding-source position, including after a sort.
                RecordTableBindingSource.RemoveAt(RowIndex)
                RecordDgv.AllowUserToAddRows = True
                Call RecordWrite()
            Else
                MsgBox("レコードが１件もありません。追加ボタンをクリックして下さい。")
            End If
        Else
            MsgBox("ファイルがありません。追加ボタンをクリックして下さい。あるいは、ファイル出力ボタンをクリックして下さい。")
        End If
    End Sub
    ''' <summary>
    ''' Saves the grid to the file, then closes the form.
    ''' </summary>
    Private Sub btnRecordReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRecordReturn.Click

        Call RecordWrite()
        Close()
    End Sub

    ''' <summary>
    ''' Saves the grid to the file and leaves the form open.
    ''' </summary>
    Private Sub btnOutput_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOutput.Click

        Call RecordWrite()


    End Sub
    ''' <summary>
    ''' Fills the category list in its base order with exactly eight rows. PopEventDel relies on
    ''' that count, and every branch of PopUpGen keeps it. The only call is on load; calling it
    ''' again would append a second set of eight.
    ''' </summary>
    Private Sub PopUp()

        PopUpDataSet1.PopEvent.AddPopEventRow("出来事")
        PopUpDataSet1.PopEvent.AddPopEventRow("冠婚葬祭")
        PopUpDataSet1.PopEvent.AddPopEventRow("通院記録")
        PopUpDataSet1.PopEvent.AddPopEventRow("定期健診")
        PopUpDataSet1.PopEvent.AddPopEventRow("旅行")
        PopUpDataSet1.PopEvent.AddPopEventRow("地区の行事")
        PopUpDataSet1.PopEvent.AddPopEventRow("親族関連")
        PopUpDataSet1.PopEvent.AddPopEventRow("その他")
    End Sub

    ''' <summary>
    ''' Rebuilds the category list so the current row's category comes first and the rest follow in
    ''' base order, wrapping round. For example, 旅行 gives 旅行, 地区の行事, 親族関連, その他, 出来事, 冠婚葬祭, 通院記録,
    ''' 定期健診. Every test reads the same cell value, so at most one of the eight fixed branches
    ''' matches.
    ''' </summary>
    Private Sub PopUpGen()

        Dim RowIndex As Integer

        RowIndex = Me.RecordDgv.CurrentRow.Index

        If RecordDgv.Rows(RowIndex).Cells(1).Value = "出来事" Then
            Call PopEventDel()
            PopUpDataSet1.PopEvent.AddPopEventRow("出来事")
            PopUpDataSet1.PopEvent.AddPopEventRow("冠婚葬祭")
            PopUpDataSet1.PopEvent.AddPopEventRow("通院記録")
            PopUpDataSet1.PopEvent.AddPopEventRow("定期健診")

            PopUpDataSet1.PopEvent.AddPopEventRow("旅行")
            PopUpDataSet1.PopEvent.AddPopEventRow("地区の行事")
            PopUpDataSet1.PopEvent.AddPopEventRow("親族関連")
            PopUpDataSet1.PopEvent.AddPopEventRow("その他")
        End If
        If RecordDgv.Rows(RowIndex).Cells(1).Value = "冠婚葬祭" Then
            Call PopEventDel()
            PopUpDataSet1.PopEvent.AddPopEventRow("冠婚葬祭")

            PopUpDataSet1.PopEvent.AddPopEventRow("通院記録")
            PopUpDataSet1.PopEvent.AddPopEventRow("定期健診")
            PopUpDataSet1.PopEvent.AddPopEventRow("旅行")
            PopUpDataSet1.PopEvent.AddPopEventRow("地区の行事")
            PopUpDataSet1.PopEvent.AddPopEventRow("親族関連")
            PopUpDataSet1.PopEvent.AddPopEventRow("その他")
            PopUpDataSet1.PopEvent.AddPopEventRow("出来事")
        End If
        If RecordDgv.Rows(RowIndex).Cells(1).Value = "通院記録" Then
            Call PopEventDel()
            PopUpDataSet1.PopEvent.AddPopEventRow("通院記録")
            PopUpDataSet1.PopEvent.AddPopEventRow("定期健診")

            PopUpDataSet1.PopEvent.AddPopEventRow("旅行")
            PopUpDataSet1.PopEvent.AddPopEventRow("地区の行事")
            PopUpDataSet1.PopEvent.AddPopEventRow("親族関連")
            PopUpDataSet1.PopEvent.AddPopEventRow("その他")
            PopUpDataSet1.PopEvent.AddPopEventRow("出来事")
            PopUpDataSet1.PopEvent.AddPopEventRow("冠婚葬祭")
        End If
        If RecordDgv.Rows(RowIndex).Cells(1).Value = "定期健診" Then
            Call PopEventDel()
            PopUpDataSet1.PopEvent.AddPopEventRow("定期健診")
            PopUpDataSet1.PopEvent.AddPopEventRow("旅行")
            PopUpDataSet1.PopEvent.AddPopEventRow("地区の行事")
            PopUpDataSet1.PopEvent.AddPopEventRow("親族関連")
            PopUpDataSet1.PopEvent.AddPopEventRow("その他")
            PopUpDataSet1.PopEvent.AddPopEventRow("出来事")
            PopUpDataSet1.PopEvent.AddPopEventRow("冠婚葬祭")
            PopUpDataSet1.PopEvent.AddPopEventRow("通院記録")
        End If
        If RecordDgv.Rows(RowIndex).Cells(1).Value = "旅行" Then
            Call PopEventDel()
            PopUpDataSet1.PopEvent.AddPopEventRow("旅行")
            PopUpDataSet1.PopEvent.AddPopEventRow("地区の行事")
            PopUpDataSet1.PopEvent.AddPopEventRow("親族関連")
            PopUpDataSet1.PopEvent.AddPopEventRow("その他")
            PopUpDataSet1.PopEvent.AddPopEventRow("出来事")
            PopUpDataSet1.PopEvent.AddPopEventRow("冠婚葬祭")
            PopUpDataSet1.PopEvent.AddPopEventRow("通院記録")
            PopUpDataSet1.PopEvent.AddPopEventRow("定期健診")
        End If
        If RecordDgv.Rows(RowIndex).Cells(1).Value = "地区の行事" Then
            Call PopEventDel()
            PopUpDataSet1.PopEvent.AddPopEventRow("地区の行事")
            PopUpDataSet1.PopEvent.AddPopEventRow("親族関連")
            PopUpDataSet1.PopEvent.AddPopEventRow("その他")
            PopUpDataSet1.PopEvent.AddPopEventRow("出来事")
            PopUpDataSet1.PopEvent.AddPopEventRow("冠婚葬祭")
            PopUpDataSet1.PopEvent.AddPopEventRow("通院記録")
            PopUpDataSet1.PopEvent.AddPopEventRow("定期健診")
            PopUpDataSet1.PopEvent.AddPopEventRow("旅行")
        End If
        If RecordDgv.Rows(RowIndex).Cells(1).Value = "親族関連" Then
            Call PopEventDel()
            PopUpDataSet1.PopEvent.AddPopEventRow("親族関連")
            PopUpDataSet1.PopEvent.AddPopEventRow("その他")
            PopUpDataSet1.PopEvent.AddPopEventRow("出来事")
            PopUpDataSet1.PopEvent.AddPopEventRow("冠婚葬祭")
            PopUpDataSet1.PopEvent.AddPopEventRow("通院記録")
            PopUpDataSet1.PopEvent.AddPopEventRow("定期健診")
            PopUpDataSet1.PopEvent.AddPopEventRow("旅行")
            PopUpDataSet1.PopEvent.AddPopEventRow("地区の行事")
        End If
        If RecordDgv.Rows(RowIndex).Cells(1).Value = "その他" Then
            Call PopEventDel()
            PopUpDataSet1.PopEvent.AddPopEventRow("その他")
            PopUpDataSet1.PopEvent.AddPopEventRow("出来事")
            PopUpDataSet1.PopEvent.AddPopEventRow("冠婚葬祭")
            PopUpDataSet1.PopEvent.AddPopEventRow("通院記録")
            PopUpDataSet1.PopEvent.AddPopEventRow("定期健診")
            PopUpDataSet1.PopEvent.AddPopEventRow("旅行")
            PopUpDataSet1.PopEvent.AddPopEventRow("地区の行事")
            PopUpDataSet1.PopEvent.AddPopEventRow("親族関連")

        End If
        ' A category that is none of the eight goes first, followed by the seven fixed ones other
        ' than その他, so the list still holds eight rows.
        If RecordDgv.Rows(RowIndex).Cells(1).Value <> "その他" And RecordDgv.Rows(RowIndex).Cells(1).Value <> "出来事" And RecordDgv.Rows(RowIndex).Cells(1).Value <> "冠婚葬祭" And RecordDgv.Rows(RowIndex).Cells(1).Value <> "通院記録" And RecordDgv.Rows(RowIndex).Cells(1).Value <> "定期健診" And RecordDgv.Rows(RowIndex).Cells(1).Value <> "旅行" And RecordDgv.Rows(RowIndex).Cells(1).Value <> "地区の行事" And RecordDgv.Rows(RowIndex).Cells(1).Value <> "親族関連" Then
            Call PopEventDel()
            PopUpDataSet1.PopEvent.AddPopEventRow(RecordDgv.Rows(RowIndex).Cells(1).Value)
            PopUpDataSet1.PopEvent.AddPopEventRow("出来事")
            PopUpDataSet1.PopEvent.AddPopEventRow("冠婚葬祭")
            PopUpDataSet1.PopEvent.AddPopEventRow("通院記録")
            PopUpDataSet1.PopEvent.AddPopEventRow("定期健診")
            PopUpDataSet1.PopEvent.AddPopEventRow("旅行")
            PopUpDataSet1.PopEvent.AddPopEventRow("地区の行事")
            PopUpDataSet1.PopEvent.AddPopEventRow("親族関連")
        End If

    End Sub

    ''' <summary>
    ''' Removes the first eight rows of the category list. It works from index 7 down to 0 so that
    ''' each removal leaves the lower indices in place. At least eight rows must exist, or RemoveAt
    ''' throws.
    ''' </summary>
    Private Sub PopEventDel()


        PopUpDataSet1.PopEvent.Rows.RemoveAt(7)
        PopUpDataSet1.PopEvent.Rows.RemoveAt(6)
        PopUpDataSet1.PopEvent.Rows.RemoveAt(5)
        PopUpDataSet1.PopEvent.Rows.RemoveAt(4)
        PopUpDataSet1.PopEvent.Rows.RemoveAt(3)
        PopUpDataSet1.PopEvent.Rows.RemoveAt(2)
        PopUpDataSet1.PopEvent.Rows.RemoveAt(1)
        PopUpDataSet1.PopEvent.Rows.RemoveAt(0)

    End Sub

    'データの書き込み
    Private Sub RecordWrite()

        Dim FullPath As String
        Dim Data As String
        Dim RowCount As Integer
        Dim i As Integer

        FullPath = "C:\StopB\Record.txt"
        ' Passing False replaces the file rather than appending, so after the write the file holds
        ' exactly the grid rows written. If the C:\StopB folder does not exist, the constructor
        ' throws.
        Dim sw As New System.IO.StreamWriter(FullPath, False, System.Text.Encoding.Default)

        ' Rows are written in the grid's current order, so a sorted grid gives a sorted file. The
        ' load handler's past-date scroll position depends on that order.
        RowCount = RecordDgv.RowCount

        ' The empty new-entry row is excluded. A comma typed into a cell is written full-width,
        ' so that it cannot split the line.
        For i = 0 To RowCount - 2
            ' Each line holds exactly nine fields in column order, the layout the load handler
            ' splits.
            Data = RecordDgv.Rows(i).Cells(0).Value.ToString.Replace(",", "，") & "," & RecordDgv.Rows(i).Cells(1).Value.ToString.Replace(",", "，") & "," & RecordDgv.Rows(i).Cells(2).Value.ToString.Replace(",", "，") & "," & RecordDgv.Rows(i).Cells(3).Value.ToString.Replace(",", "，") & "," & RecordDgv.Rows(i).Cells(4).Value.ToString.Replace(",", "，") & "," & RecordDgv.Rows(i).Cells(5).Value.ToString.Replace(",", "，") & "," & RecordDgv.Rows(i).Cells(6).Value.ToString.Replace(",", "，") & "," & RecordDgv.Rows(i).Cells(7).Value.ToString.Replace(",", "，") & "," & RecordDgv.Rows(i).Cells(8).Value.ToString.Replace(",", "，")
            'ファイルに書き込む
            sw.WriteLine(Data)
        Next
        'StreamWriterの後始末
        sw.Close()
    End Sub

    Private Sub RecordDgv_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub


    ''' <summary>
    ''' Searches column 1, the category, for the text in 抽出区分 as a case-sensitive substring, so an
    ''' empty search text matches every row. The result table is cleared and the grid unbound while
    ''' the rows are copied, then the grid is bound again.
    ''' </summary>
    Private Sub btnSel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSel.Click

        Dim RowCount As Integer
        Dim i As Integer
        Dim RowCountSel As Integer
        Dim Weight, Standard As Decimal

        RowCount = RecordDgv.RowCount

        RecordDataSet.RecordTableSel.Clear()
        RecordDgvSel.DataSource = Nothing

        For i = 0 To RowCount - 2
            If RecordDgv.Rows(i).Cells(1).Value.ToString.Contains(抽出区分.Text) Then
                Me.RecordDataSet.RecordTableSel.AddRecordTableSelRow(RecordDgv.Rows(i).Cells(0).Value.ToString, RecordDgv.Rows(i).Cells(1).Value.ToString, RecordDgv.Rows(i).Cells(2).Value.ToString, RecordDgv.Rows(i).Cells(3).Value.ToString, RecordDgv.Rows(i).Cells(4).Value.ToString, RecordDgv.Rows(i).Cells(5).Value.ToString, RecordDgv.Rows(i).Cells(6).Value.ToString, RecordDgv.Rows(i).Cells(7).Value.ToString, RecordDgv.Rows(i).Cells(8).Value.ToString)
            End If
        Next
        RecordDgvSel.DataSource = RecordTableSelBindingSource
        ' The rows are counted after rebinding, so the count reflects the rows just copied.
        RowCountSel = RecordDgvSel.RowCount

        For i = 0 To RowCountSel - 2
            ' Weight (column 5) is compared with standard weight (column 6), and a higher weight
            ' is marked yellow. A row whose two cells are not both numbers, such as an empty
            ' weight, is not marked. Only this search does the marking.
            If Decimal.TryParse(RecordDgvSel.Rows(i).Cells(5).Value.ToString, Weight) AndAlso Decimal.TryParse(RecordDgvSel.Rows(i).Cells(6).Value.ToString, Standard) AndAlso Weight > Standard Then
                ' Only the weight cell is coloured, not the whole row.
                RecordDgvSel.Rows(i).Cells(5).Style.BackColor = Color.Yellow

            End If
        Next

        RecordDgvSel.EnableHeadersVisualStyles = False
        RecordDgvSel.ColumnHeadersDefaultCellStyle.BackColor = Color.Plum
        RecordDgvSel.RowHeadersDefaultCellStyle.BackColor = Color.Plum
    End Sub

    ''' <summary>
    ''' Works like btnSel but matches the search text in column 2 and does no weight marking.
    ''' </summary>
    Private Sub btnSel2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSel2.Click

        Dim RowCount As Integer
        Dim i As Integer


        RowCount = RecordDgv.RowCount

        RecordDataSet.RecordTableSel.Clear()
        RecordDgvSel.DataSource = Nothing

        For i = 0 To RowCount - 2
            If RecordDgv.Rows(i).Cells(2).Value.ToString.Contains(抽出区分.Text) Then
                Me.RecordDataSet.RecordTableSel.AddRecordTableSelRow(RecordDgv.Rows(i).Cells(0).Value.ToString, RecordDgv.Rows(i).Cells(1).Value.ToString, RecordDgv.Rows(i).Cells(2).Value.ToString, RecordDgv.Rows(i).Cells(3).Value.ToString, RecordDgv.Rows(i).Cells(4).Value.ToString, RecordDgv.Rows(i).Cells(5).Value.ToString, RecordDgv.Rows(i).Cells(6).Value.ToString, RecordDgv.Rows(i).Cells(7).Value.ToString, RecordDgv.Rows(i).Cells(8).Value.ToString)
            End If
        Next
        RecordDgvSel.DataSource = RecordTableSelBindingSource
        RecordDgvSel.EnableHeadersVisualStyles = False
        RecordDgvSel.ColumnHeadersDefaultCellStyle.BackColor = Color.Plum
        RecordDgvSel.RowHeadersDefaultCellStyle.BackColor = Color.Plum
    End Sub

    ''' <summary>
    ''' Works like btnSel but matches the search text in column 3 and does no weight marking.
    ''' </summary>
    Private Sub btnSel3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSel3.Click

        Dim RowCount As Integer
        Dim i As Integer

        RowCount = RecordDgv.RowCount

        RecordDataSet.RecordTableSel.Clear()
        RecordDgvSel.DataSource = Nothing

        For i = 0 To RowCount - 2
            If RecordDgv.Rows(i).Cells(3).Value.ToString.Contains(抽出区分.Text) Then
                Me.RecordDataSet.RecordTableSel.AddRecordTableSelRow(RecordDgv.Rows(i).Cells(0).Value.ToString, RecordDgv.Rows(i).Cells(1).Value.ToString, RecordDgv.Rows(i).Cells(2).Value.ToString, RecordDgv.Rows(i).Cells(3).Value.ToString, RecordDgv.Rows(i).Cells(4).Value.ToString, RecordDgv.Rows(i).Cells(5).Value.ToString, RecordDgv.Rows(i).Cells(6).Value.ToString, RecordDgv.Rows(i).Cells(7).Value.ToString, RecordDgv.Rows(i).Cells(8).Value.ToString)
            End If
        Next
        RecordDgvSel.DataSource = RecordTableSelBindingSource
        RecordDgvSel.EnableHeadersVisualStyles = False
        RecordDgvSel.ColumnHeadersDefaultCellStyle.BackColor = Color.Plum
        RecordDgvSel.RowHeadersDefaultCellStyle.BackColor = Color.Plum


    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click

    End Sub

    ''' <summary>
    ''' Writes the rows currently in the result grid, in their shown order, to SelectMyself.txt and
    ''' then reports the path and the record count. With no search run yet, only the empty result
    ''' grid is written.
    ''' </summary>
    Private Sub btnOut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOut.Click
        Dim FullPath As String
        Dim Data As String
        Dim WriteMsg As String
        Dim RowCount As Integer
        Dim i As Integer

        FullPath = "C:\StopB\SelectMyself.txt"
        ' Passing False overwrites the export file. Fields are joined with commas, and a comma
        ' inside a field is written full-width, the same as in Record.txt.
        Dim sw As New System.IO.StreamWriter(FullPath, False, System.Text.Encoding.Default)

        RowCount = RecordDgvSel.RowCount

        For i = 0 To RowCount - 2
            Data = RecordDgvSel.Rows(i).Cells(0).Value.ToString.Replace(",", "，") & "," & RecordDgvSel.Rows(i).Cells(1).Value.ToString.Replace(",", "，") & "," & RecordDgvSel.Rows(i).Cells(2).Value.ToString.Replace(",", "，") & "," & RecordDgvSel.Rows(i).Cells(3).Value.ToString.Replace(",", "，") & "," & RecordDgvSel.Rows(i).Cells(4).Value.ToString.Replace(",", "，") & "," & RecordDgvSel.Rows(i).Cells(5).Value.ToString.Replace(",", "，") & "," & RecordDgvSel.Rows(i).Cells(6).Value.ToString.Replace(",", "，") & "," & RecordDgvSel.Rows(i).Cells(7).Value.ToString.Replace(",", "，") & "," & RecordDgvSel.Rows(i).Cells(8).Value.ToString.Replace(",", "，")
            'ファイルに書き込む
            sw.WriteLine(Data)

        Next
        'StreamWriterの後始末
        sw.Close()

        WriteMsg = "以下のファイルを作成しました。"

        ' RowCount - 1 leaves out the new-entry row, so a grid of 4 rows reports 3 records.
        MsgBox(WriteMsg & vbCrLf & FullPath & vbCrLf & (RowCount - 1).ToString & " 件です。")
    End Sub

    Private Sub move1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles move1.Click

    End Sub

    ''' <summary>
    ''' Moves a white highlight across move1 to move4, setting each label back to RoyalBlue as the
    ''' next one lights. The sweep is slow at ticks 10 to 50, one second per label, and fast at
    ''' ticks 60 to 64, a tenth of a second per label. Ticks 65 to 74 are a pause.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        Passtime = Passtime + 1
        If Passtime = 10 Then
            move1.ForeColor = Color.White
        End If
        If Passtime = 20 Then
            move1.ForeColor = Color.RoyalBlue
            move2.ForeColor = Color.White
        End If
        If Passtime = 30 Then
            move2.ForeColor = Color.RoyalBlue
            move3.ForeColor = Color.White
        End If
        If Passtime = 40 Then
            move3.ForeColor = Color.RoyalBlue
            move4.ForeColor = Color.White
        End If
        If Passtime = 50 Then

            move4.ForeColor = Color.RoyalBlue

        End If
        If Passtime = 60 Then
            move1.ForeColor = Color.White
        End If
        If Passtime = 61 Then
            move1.ForeColor = Color.RoyalBlue
            move2.ForeColor = Color.White
        End If
        If Passtime = 62 Then
            move2.ForeColor = Color.RoyalBlue
            move3.ForeColor = Color.White
        End If
        If Passtime = 63 Then
            move3.ForeColor = Color.RoyalBlue
            move4.ForeColor = Color.White
        End If
        If Passtime = 64 Then

            move4.ForeColor = Color.RoyalBlue

        End If
        ' At 75 the count returns to 0, so the next tick is 1 and the cycle repeats every 75
        ' ticks.
        If Passtime > 74 Then
            Passtime = 0
        End If

    End Sub
End Class
