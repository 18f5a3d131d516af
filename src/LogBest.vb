' Loads comma-separated records from a fixed text file into the LogTableBest table of LogData when
' the form loads, shows them sorted by the first column, and colours both grids' headers. The
' search button copies every row of the main grid whose first cell contains the text in 抽出文言 into
' LogTableBestSel, which the second grid then shows. The search reads the main grid rather than
' the file, so it only finds rows that Load put there.
Imports System.ComponentModel

Public Class LogBest


    Private Sub LogBest_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim bestfilePath As String = "C:\StopB\LogBest.txt"
        Dim strDelimit As String = ","
        Dim delimitChar() As Char = strDelimit.ToCharArray
        Dim resBest As Boolean
        Dim iLogBest As Long

        ' The file is optional; when it is missing or zero bytes long, no rows are added and the
        ' grid is neither rebound nor sorted.
        resBest = My.Computer.FileSystem.FileExists(bestfilePath)

        If resBest = True Then
            iLogBest = My.Computer.FileSystem.GetFileInfo(bestfilePath).Length

            If iLogBest <> 0 Then
                ' Encoding.Default reads the file in the system's ANSI code page, so the file must
                ' be written in that encoding for non-ASCII text to load correctly.
                Using srlogBest As New System.IO.StreamReader(bestfilePath, System.Text.Encoding.Default)

                ' The grid is unbound while the rows go in and bound again before the sort.
                LogTableBestDgv.DataSource = Nothing
                While srlogBest.Peek() >= 0
                    Dim buffbest As String = srlogBest.ReadLine()
                    ' Each line needs at least eight comma-separated fields, since indexes 0 to 7
                    ' are read; fields past the eighth are dropped, and a comma inside a field
                    ' splits it.
                    Dim strDatabest() As String = buffbest.Split(delimitChar)

                    Me.LogData.LogTableBest.AddLogTableBestRow(strDatabest(0).ToString, strDatabest(1).ToString, strDatabest(2).ToString, _
                                                               strDatabest(3).ToString, strDatabest(4).ToString, strDatabest(5).ToString, _
                                                               strDatabest(6).ToString, strDatabest(7).ToString)
                End While
                LogTableBestDgv.DataSource = LogTableBestBindingSource
                ' Orders the rows ascending on the first column, which is the same column the
                ' search matches against.
                LogTableBestDgv.Sort(LogTableBestDgv.Columns(0), ListSortDirection.Ascending)
                End Using
            End If
        End If


        ' Header visual styles must be off, or the header BackColor settings below have no effect.
        LogTableBestDgv.EnableHeadersVisualStyles = False
        LogTableBestDgv.ColumnHeadersDefaultCellStyle.BackColor = Color.Plum
        LogTableBestDgv.RowHeadersDefaultCellStyle.BackColor = Color.Plum
        LogTableBestDgv.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

        LogTableBestSelDgv.EnableHeadersVisualStyles = False
        LogTableBestSelDgv.ColumnHeadersDefaultCellStyle.BackColor = Color.Plum
        LogTableBestSelDgv.RowHeadersDefaultCellStyle.BackColor = Color.Plum
        LogTableBestSelDgv.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Close()
    End Sub

    Private Sub btnSelName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelName.Click
        Dim intLoop As Integer

        Dim intRows As Integer = LogTableBestDgv.RowCount

        ' Clearing first makes each search replace the previous result instead of adding to it.
        Me.LogData.LogTableBestSel.Clear()
        LogTableBestSelDgv.DataSource = Nothing

        ' Stopping at RowCount - 2 leaves out the grid's last row, which is the empty new-row slot
        ' when the grid allows adding rows; with three data rows plus that slot, RowCount is 4 and
        ' indexes 0 to 2 are scanned.
        For intLoop = 0 To intRows - 2 Step 1
            ' Contains is a case-sensitive ordinal match, so an empty search text matches every
            ' row.
            If (LogTableBestDgv.Rows(intLoop).Cells(0).Value.ToString.Contains(抽出文言.Text)) Then
                Me.LogData.LogTableBestSel.AddLogTableBestSelRow(LogTableBestDgv.Rows(intLoop).Cells(0).Value.ToString, _
                                                                                       LogTableBestDgv.Rows(intLoop).Cells(1).Value.ToString, _
                                                                                       LogTableBestDgv.Rows(intLoop).Cells(2).Value.ToString, _
                                                                                       LogTableBestDgv.Rows(intLoop).Cells(3).Value.ToString, _
                                                                                       LogTableBestDgv.Rows(intLoop).Cells(4).Value.ToString, _
                                                                                       LogTableBestDgv.Rows(intLoop).Cells(5).Value.ToString, _
                                                                                       LogTableBestDgv.Rows(intLoop).Cells(6).Value.ToString, _
                                                                                       LogTableBestDgv.Rows(intLoop).Cells(7).Value.ToString)

            End If
        Next
        LogTableBestSelDgv.DataSource = LogTableBestSelBindingSource

    End Sub
End Class
