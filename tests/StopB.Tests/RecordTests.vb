''' <summary>
''' Tests the diary screens against a file whose rows hold date, kind, content, note, height,
''' weight, standard weight, blood pressure and an empty last field. Record lists the file, and
''' RecordUp, opened modally from its add and edit buttons, fills in one entry. An answer for
''' RecordUp must be registered before the click that opens it. Answers are kept per form type, so a
''' later OnOpen for RecordUp replaces the earlier one.
''' </summary>
Public Class RecordTests
    Inherits UiTest

    Private Const RecordFile As String = "C:\StopB\Record.txt"
    ''' <summary>
    ''' Four rows out of order; each starts with a yyyy/MM/dd date, so the sorted listing expected
    ''' below is also date order.
    ''' </summary>
    Private ReadOnly Rows As String() = {
        "2025/03/10,通院記録,風邪,内科,170,62,63.58,120/080,",
        "2026/01/05,出来事,初詣,神社,170,64,63.58,118/078,",
        "2024/12/31,旅行,温泉,箱根,170,65,63.58,121/079,",
        "2026/11/20,定期健診,健診,市民病院,170,60,63.58,125/082,"}

    ''' <summary>
    ''' Sets kind, content and note, then saves with btnUp. The other fields keep what RecordUp
    ''' shows, so a new entry gets today's date, 0.0 for the three numbers and "   /", as added
    ''' spells out.
    ''' </summary>
    Private Shared Sub Fill(u As StopB.RecordUp, kind As String, content As String)
        u.記録区分.Text = kind
        u.記録内容.Text = content
        u.備考.Text = "メモ"
        u.btnUp.PerformClick()
    End Sub

    <Fact>
    Public Sub DiaryListsAddsEditsDeletesAndSaves()
        WriteData(RecordFile, Rows)
        Dim added = Date.Today.ToString("yyyy/MM/dd") & ",旅行,花見,メモ,0.0,0.0,0.0,   /,"
        OnOpen(Of StopB.Record)(
            Sub(f)
                Assert.Equal(Rows.OrderBy(Function(r) r), Listed(f.RecordDgv))
                Assert.Equal(Color.LightBlue, f.RecordDgv.Rows(1).DefaultCellStyle.BackColor)

                OnOpen(Of StopB.RecordUp)(Sub(u) Fill(u, "旅行", "花見"))
                f.btnRecordNew.PerformClick()
                Assert.Contains(added, Listed(f.RecordDgv))

                f.RecordDgv.CurrentCell = f.RecordDgv.Rows(0).Cells(0)
                ' RecordUp opens filled from the selected row, the 温泉 one after sorting. Saving
                ' replaces kind, content and note but keeps the numeric fields.
                OnOpen(Of StopB.RecordUp)(Sub(u)
                                              Assert.Equal("温泉", u.記録内容.Text)
                                              Fill(u, "旅行", "露天風呂")
                                          End Sub)
                f.btnRecordUp.PerformClick()
                Assert.Equal("2024/12/31,旅行,露天風呂,メモ,170,65,63.58,121/079,", Listed(f.RecordDgv)(0))

                ' A comma typed into a cell is saved full-width, so the row keeps its fields.
                f.RecordDgv.Rows(0).Cells(3).Value = "メモ,追記"
                Dim all = Listed(f.RecordDgv).Select(Function(r) r.Replace("メモ,追記", "メモ，追記")).ToArray()
                f.RecordDgv.CurrentCell = f.RecordDgv.Rows(all.Length - 1).Cells(0)
                f.btnRecordDel.PerformClick()
                Assert.Equal(all.Take(all.Length - 1), ReadData(RecordFile))

                f.btnOutput.PerformClick()
                Assert.Equal(all.Take(all.Length - 1), ReadData(RecordFile))
                ' With the file removed, the return button alone must write it again.
                File.Delete(RecordFile)
                f.btnRecordReturn.PerformClick()
                Assert.Equal(all.Take(all.Length - 1), ReadData(RecordFile))
            End Sub)
        Start()
        Press(Menu.btnRecord)
    End Sub

    <Fact>
    Public Sub NewEntryRowHasNothingToEditOrDelete()
        WriteData(RecordFile, Rows)
        OnOpen(Of StopB.Record)(Sub(f)
                                    ' The new-entry row: neither edit nor delete may act on it,
                                    ' and no RecordUp opens.
                                    f.RecordDgv.CurrentCell = f.RecordDgv.Rows(f.RecordDgv.RowCount - 1).Cells(0)
                                    f.btnRecordUp.PerformClick()
                                    f.btnRecordDel.PerformClick()
                                End Sub)
        Start()
        Press(Menu.btnRecord)
        Assert.Equal(Rows, ReadData(RecordFile))
        Assert.Empty(Shown.OfType(Of StopB.RecordUp)())
    End Sub

    <Fact>
    Public Sub FirstEntryOfAnEmptyDiaryIsShownAndSaved()
        ' No file is written, so the diary starts empty; one added entry is listed and then saved
        ' on return.
        OnOpen(Of StopB.RecordUp)(Sub(u) Fill(u, "出来事", "日記を始めた"))
        OnOpen(Of StopB.Record)(Sub(f)
                                    f.btnRecordNew.PerformClick()
                                    Assert.Single(Listed(f.RecordDgv))
                                    f.btnRecordReturn.PerformClick()
                                End Sub)
        Start()
        Press(Menu.btnRecord)
        Assert.Equal({Date.Today.ToString("yyyy/MM/dd") & ",出来事,日記を始めた,メモ,0.0,0.0,0.0,   /,"}, ReadData(RecordFile))
    End Sub

    <Fact>
    Public Sub EmptiedDiaryHasNoRowToEditOrDelete()
        WriteData(RecordFile, Rows(0))
        OnOpen(Of StopB.Record)(Sub(f)
                                    ' The first delete empties the file; the second delete and the
                                    ' edit each show NoRecords, hence two messages.
                                    f.btnRecordDel.PerformClick()
                                    f.btnRecordDel.PerformClick()
                                    f.btnRecordUp.PerformClick()
                                End Sub)
        Start()
        Press(Menu.btnRecord)
        Assert.Empty(ReadData(RecordFile))
        Assert.Equal(Enumerable.Repeat(NoRecords, 2), Messages)
    End Sub

    <Fact>
    Public Sub FiltersFindTheirRowsAndExportThem()
        WriteData(RecordFile, Rows.Concat({"2026/02/01,出来事,散歩,公園,,,,,"}).ToArray())
        Dim found As New List(Of String())
        OnOpen(Of StopB.Record)(
            Sub(f)
                ' Each search button gets its own text and must find exactly one row: 健 finds the
                ' 定期健診 row, 温泉 the 温泉 row and 神 the row noted 神社.
                For Each search In {(f.btnSel, "健"), (f.btnSel2, "温泉"), (f.btnSel3, "神")}
                    f.抽出区分.Text = search.Item2
                    search.Item1.PerformClick()
                    found.Add(Listed(f.RecordDgvSel))
                Next
                ' Exports the last search's single row to SelectMyself.txt; the last message box
                ' must report 1 件.
                f.btnOut.PerformClick()
                f.抽出区分.Text = ""
                f.btnSel.PerformClick()
                ' An empty search lists all five rows; among them only positions 0 and 2 get a
                ' yellow weight cell.
                Assert.Equal({Color.Yellow, Color.Empty, Color.Yellow, Color.Empty, Color.Empty},
                             Enumerable.Range(0, 5).Select(Function(i) f.RecordDgvSel.Rows(i).Cells(5).Style.BackColor))
            End Sub)
        Start()
        Press(Menu.btnRecord)
        Assert.Equal({Rows(3)}, found(0))
        Assert.Equal({Rows(2)}, found(1))
        Assert.Equal({Rows(1)}, found(2))
        Assert.Equal({Rows(1)}, ReadData("C:\StopB\SelectMyself.txt"))
        Assert.EndsWith("1 件です。", Messages.Last())
    End Sub

    <Fact>
    Public Sub RecordUpChecksItsFields()
        OnOpen(Of StopB.RecordUp)(
            Sub(u)
                ' A two-digit year and a three-digit year are both replaced with 1900 when the
                ' field is left.
                For Each y In {"26", "999"}
                    u.年.Text = y
                    LeaveField(u.年)
                    Assert.Equal("1900", u.年.Text)
                Next
                u.月.Text = "13"
                LeaveField(u.月)
                u.日.Text = "32"
                LeaveField(u.日)
                u.身長.Text = "170"
                LeaveField(u.身長)
                u.記録内容.Text = "a,b"
                LeaveField(u.記録内容)
                ' Month and day are capped at 12 and 31, and a height of 170 fills 標準体重 with
                ' 63.58. Content with a comma becomes one full-width space; the warning is checked
                ' after Press.
                Assert.Equal({"12", "31", "63.58", "　"}, {u.月.Text, u.日.Text, u.標準体重.Text, u.記録内容.Text})
                ' The link opens the file named in the box, here a script that leaves a mark.
                File.WriteAllText("open.sh", "#!/bin/sh" & vbLf & "touch opened" & vbLf)
                Diagnostics.Process.Start("chmod", "+x open.sh").WaitForExit()
                u.添付ファイル.Text = Path.GetFullPath("open.sh")
                ' OnLinkClicked is protected, so it is called through reflection with the label's
                ' first link, as a click would do.
                GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
                    Invoke(u.添付ファイルLink, {New LinkLabelLinkClickedEventArgs(u.添付ファイルLink.Links(0))})
                ' The script runs outside the test, so the mark is polled for up to 5 seconds: 50
                ' steps of 100 ms.
                For i = 1 To 50
                    If File.Exists("opened") Then Exit For
                    Threading.Thread.Sleep(100)
                Next
                Assert.True(File.Exists("opened"))
                u.btnCancel.PerformClick()
            End Sub)
        ' Gives RecordUp a way to open; UiTest's Dispose fails a test whose registered form never
        ' opened.
        OnOpen(Of StopB.Record)(Sub(f) f.btnRecordNew.PerformClick())
        Start()
        Press(Menu.btnRecord)
        Assert.Contains("文字列に,(カンマ）は入力できません。空白に置き換えます。", Messages)
    End Sub
End Class
