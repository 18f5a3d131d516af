''' <summary>
''' Tests the history screens against a log whose rows hold name, game, level, date, time, score,
''' comment and a key joined from the first three fields. Each test writes the file and registers
''' answers for the Log and LogBest dialogs, then presses the menu's history button. That opens Log,
''' and LogBest opens from Log's best-scores button, so LogBest's captured lists are checked only
''' after Press returns. The checks cover listing order, the filters, deletion and the best-score
''' file.
''' </summary>
Public Class LogTests
    Inherits UiTest

    ''' <summary>
    ''' Nine rows in no order; one key has six scores, so its best list must drop one of them.
    ''' </summary>
    Private ReadOnly Rows As String() = {
        "花子,色々ゲーム,2,2026/11/01,10:00:00,5,まずまずです。,花子色々ゲーム2",
        "太郎,色々ゲーム,2,2026/11/05,10:00:00,6,まずまずです。,太郎色々ゲーム2",
        "花子,色々ゲーム,2,2026/11/02,10:00:00,9,大変よく出来ました！,花子色々ゲーム2",
        "花子,MinMax,1,2026/12/04,10:00:00,4,次回、がんばろう。,花子MinMax1",
        "花子,色々ゲーム,2,2026/12/01,10:00:00,7,まずまずです。,花子色々ゲーム2",
        "花子,色々ゲーム,2,2026/12/02,10:00:00,9,大変よく出来ました！,花子色々ゲーム2",
        "太郎,色々ゲーム,2,2026/12/05,10:00:00,2,次回頑張りましょう！,太郎色々ゲーム2",
        "花子,色々ゲーム,2,2026/12/03,10:00:00,3,次回頑張りましょう！,花子色々ゲーム2",
        "花子,色々ゲーム,2,2026/11/03,10:00:00,8,大変よく出来ました！,花子色々ゲーム2"}

    ''' <summary>
    ''' Types the filter text into 抽出文言, clicks the given filter button and returns LogTableSelDgv's
    ''' rows as comma-joined lines.
    ''' </summary>
    Private Shared Function Filter(f As StopB.Log, button As Button, text As String) As String()
        f.抽出文言.Text = text
        button.PerformClick()
        Return Listed(f.LogTableSelDgv)
    End Function

    <Fact>
    Public Sub HistoryListsFiltersDeletesAndShowsBestScores()
        WriteData(LogFile, Rows)
        Dim best As String() = Nothing, bestHanako As String() = Nothing
        OnOpen(Of StopB.LogBest)(Sub(b)
                                     best = Listed(b.LogTableBestDgv)
                                     b.抽出文言.Text = "花子"
                                     b.btnSelName.PerformClick()
                                     bestHanako = Listed(b.LogTableBestSelDgv)
                                 End Sub)
        OnOpen(Of StopB.Log)(
            Sub(f)
                Dim all = Listed(f.LogTableDgv)
                Assert.Equal(Rows.OrderBy(Function(r) r), all.OrderBy(Function(r) r))
                ' The full listing must already be ordered by the key field, compared with the
                ' current culture.
                Assert.Equal(all.Select(Function(r) r.Split(","c)(7)).OrderBy(Function(k) k, StringComparer.CurrentCulture), all.Select(Function(r) r.Split(","c)(7)))

                Assert.Equal(all.Where(Function(r) r.StartsWith("花子")), Filter(f, f.btnSelName, "花子"))
                Assert.Equal(all.Where(Function(r) r.Split(","c)(1).Contains("色々")), Filter(f, f.btnSelKubn, "色々"))
                Assert.Equal(all.Where(Function(r) r.Contains(",2026/12/")), Filter(f, f.btnSelDate, "2026/12"))
                ' An empty filter text selects every row, in the grid's own order.
                Assert.Equal(all, Filter(f, f.btnSelName, ""))

                ' The list sorted on 日付, as a click on its header does, gives the same best scores.
                f.LogTableDgv.Sort(f.LogTableDgv.Columns(3), ComponentModel.ListSortDirection.Descending)
                f.btnBest.PerformClick()

                Dim gone = all.Last()
                ' The last listed row, not the new-entry row that follows it.
                f.LogTableDgv.CurrentCell = f.LogTableDgv.Rows(all.Length - 1).Cells(0)
                f.btnDel.PerformClick()
                Assert.Equal(all.Take(all.Length - 1), Listed(f.LogTableDgv))
                Assert.Equal(Rows.Where(Function(r) r <> gone).OrderBy(Function(r) r), ReadData(LogFile).OrderBy(Function(r) r))
            End Sub)
        Start()
        Press(Menu.btnLog)

        ' Each line is a key's name, game and level, then its five highest scores in descending
        ' order, padded with 0. The six scores 5,9,7,9,3,8 give 9,9,8,7,5.
        Dim lines = {"花子,色々ゲーム,2,9,9,8,7,5", "花子,MinMax,1,4,0,0,0,0", "太郎,色々ゲーム,2,6,2,0,0,0"}
        ' btnBest ran before the deletion, so these lines come from all nine rows.
        Assert.Equal(lines.OrderBy(Function(r) r), ReadData("C:\StopB\LogBest.txt").OrderBy(Function(r) r))
        Assert.Equal(lines.OrderBy(Function(r) r), best.OrderBy(Function(r) r))
        Assert.Equal(lines.Where(Function(r) r.StartsWith("花子")).OrderBy(Function(r) r), bestHanako.OrderBy(Function(r) r))
    End Sub

    <Fact>
    Public Sub NewEntryRowHasNothingToDelete()
        WriteData(LogFile, Rows)
        OnOpen(Of StopB.Log)(Sub(f)
                                 ' RowCount - 1 is the grid's new-entry row; deleting it must
                                 ' leave the file unchanged.
                                 f.LogTableDgv.CurrentCell = f.LogTableDgv.Rows(f.LogTableDgv.RowCount - 1).Cells(0)
                                 f.btnDel.PerformClick()
                             End Sub)
        Start()
        Press(Menu.btnLog)
        Assert.Equal(Rows, ReadData(LogFile))
    End Sub

    <Fact>
    Public Sub EmptiedHistoryHasNoRowToDeleteAndNoBestScores()
        WriteData(LogFile, Rows(0))
        Dim best As String() = Nothing
        OnOpen(Of StopB.LogBest)(Sub(b) best = Listed(b.LogTableBestDgv))
        OnOpen(Of StopB.Log)(Sub(f)
                                 ' The first click removes the only row. The second finds none and
                                 ' shows NoRecords, which must be the only message, so btnBest on
                                 ' an empty list shows none.
                                 f.btnDel.PerformClick()
                                 f.btnDel.PerformClick()
                                 f.btnBest.PerformClick()
                             End Sub)
        Start()
        Press(Menu.btnLog)
        Assert.Equal({NoRecords}, Messages)
        Assert.Empty(best)
        Assert.Empty(ReadData("C:\StopB\LogBest.txt"))
    End Sub
End Class
