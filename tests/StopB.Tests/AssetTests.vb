Imports System.Reflection

''' <summary>
''' Drives the asset ledger through the menu and checks both the grid and the file at
''' C:\StopB\Asset.txt after each action, so the listing and what is saved are held to the same
''' rows.
''' </summary>
Public Class AssetTests
    Inherits UiTest

    ''' <summary>
    ''' Instance members that are not public, which GetProperty needs to reach the protected Events
    ''' property where Component keeps the handlers attached to a control.
    ''' </summary>
    Private Const Hidden = BindingFlags.NonPublic Or BindingFlags.Instance

    Private Const AssetFile As String = "C:\StopB\Asset.txt"
    ''' <summary>
    ''' Each row holds date, category, amount, unit, description and note. Only the 預貯金 and 負債 rows
    ''' enter the expected totals: 1000000 + 50000 = 1050000 for savings and 200000 for debt, while
    ''' the 3000 万円 land row is in neither.
    ''' </summary>
    Private ReadOnly Rows As String() = {
        "2026/01/10,預貯金,1000000,円,普通預金,　",
        "2025/06/01,負債,200000,円,ローン,　",
        "2026/03/01,預貯金,50000,円,定期,　",
        "2024/05/05,土地・家屋,3000,万円,自宅,　"}

    ''' <summary>
    ''' Total rows carry the date 9999/12/31, so as strings they sort after every dated row and are
    ''' picked out by that prefix alone.
    ''' </summary>
    Private Shared Function Totals(f As StopB.Asset) As String()
        Return Listed(f.AssetTableDgv).Where(Function(r) r.StartsWith("9999/12/31")).ToArray()
    End Function

    ''' <summary>
    ''' Reads each item's display text, so the assertion compares what the list shows rather than
    ''' the item objects behind it.
    ''' </summary>
    Private Shared Function Categories(u As StopB.AssetUp) As String()
        Return u.資産区分.Items.Cast(Of Object)().Select(Function(i) u.資産区分.GetItemText(i)).ToArray()
    End Function

    <Fact>
    Public Sub LedgerListsAddsEditsDeletesAndKeepsTotals()
        WriteData(AssetFile, Rows)
        Dim added = Date.Today.ToString("yyyy/MM/dd") & ",預貯金,300,円,財布,　"
        ' The expected grid is the file's rows sorted as strings, which orders them by date,
        ' followed by the savings total and then the debt total.
        OnOpen(Of StopB.Asset)(
            Sub(f)
                Assert.Equal(Rows.OrderBy(Function(r) r).Concat({"9999/12/31,預貯金合計,1050000,円,　,　", "9999/12/31,負債合計,200000,円,　,　"}),
                             Listed(f.AssetTableDgv))

                ' Fills the entry dialog that the btnAssetNew click below opens, adding 300 yen of
                ' savings, so the savings total must rise from 1050000 to 1050300.
                OnOpen(Of StopB.AssetUp)(Sub(u)
                                             Assert.Equal({"預貯金", "土地・家屋", "有価証券", "負債", "その他"}, Categories(u))
                                             ' Index 0 is 預貯金, the first category in the list
                                             ' checked just above.
                                             u.資産区分.SelectedIndex = 0
                                             u.資産価値.Text = "300"
                                             u.資産単位.Text = "円"
                                             u.資産内容.Text = "財布"
                                             u.備考.Text = "　"
                                             u.btnUp.PerformClick()
                                         End Sub)
                f.btnAssetNew.PerformClick()
                Assert.Contains(added, Listed(f.AssetTableDgv))
                Assert.Equal({"9999/12/31,預貯金合計,1050300,円,　,　", "9999/12/31,負債合計,200000,円,　,　"}, Totals(f))

                ' Row 0 is the 2024/05/05 land row, the earliest date, so the edit dialog must
                ' come up holding its description 自宅.
                f.AssetTableDgv.CurrentCell = f.AssetTableDgv.Rows(0).Cells(0)
                OnOpen(Of StopB.AssetUp)(Sub(u)
                                             Assert.Equal("自宅", u.資産内容.Text)
                                             u.資産内容.Text = "自宅と庭"
                                             u.btnUp.PerformClick()
                                         End Sub)
                f.btnAssetUp.PerformClick()
                Assert.Equal("2024/05/05,土地・家屋,3000,万円,自宅と庭,　", Listed(f.AssetTableDgv)(0))
                Assert.Equal({"9999/12/31,預貯金合計,1050300,円,　,　", "9999/12/31,負債合計,200000,円,　,　"}, Totals(f))

                ' kept is what the file should hold after the delete: the dated rows without 定期
                ' and without the 9999 totals.
                Dim kept = Listed(f.AssetTableDgv).Where(Function(r) Not r.StartsWith("9999") AndAlso Not r.Contains(",定期,")).ToArray()
                ' The 定期 row is found by its content rather than a fixed position, since the row
                ' added today has changed the order. Deleting its 50000 takes the savings total to
                ' 1000300.
                f.AssetTableDgv.CurrentCell = f.AssetTableDgv.Rows(Array.FindIndex(Listed(f.AssetTableDgv), Function(r) r.Contains(",定期,"))).Cells(0)
                f.btnAssetDel.PerformClick()
                Assert.Equal(kept.OrderBy(Function(r) r), ReadData(AssetFile).OrderBy(Function(r) r))
                Assert.Equal({"9999/12/31,預貯金合計,1000300,円,　,　", "9999/12/31,負債合計,200000,円,　,　"}, Totals(f))

                ' A comma typed into a cell is saved full-width, so the row keeps its fields.
                f.AssetTableDgv.Rows(0).Cells(5).Value = "庭,車庫"
                ' Cell 5 is the sixth field, the note, so the expected row trades its full-width
                ' space for the typed note with its comma made full-width.
                kept = kept.Select(Function(r) r.Replace(",自宅と庭,　", ",自宅と庭,庭，車庫")).ToArray()
                ' The file is removed before each save, so the check after it can pass only if
                ' that button wrote the file itself, first btnOutput and then btnAssetReturn.
                File.Delete(AssetFile)
                f.btnOutput.PerformClick()
                Assert.Equal(kept.OrderBy(Function(r) r), ReadData(AssetFile).OrderBy(Function(r) r))
                File.Delete(AssetFile)
                f.btnAssetReturn.PerformClick()
                Assert.Equal(kept.OrderBy(Function(r) r), ReadData(AssetFile).OrderBy(Function(r) r))
            End Sub)
        Start()
        Press(Menu.btnAsset)
    End Sub

    <Fact>
    Public Sub NewEntryRowHasNothingToEditOrDelete()
        ' With the grid's last row current, both edit and delete must do nothing: the file stays
        ' as written and no entry dialog is ever shown.
        WriteData(AssetFile, Rows)
        OnOpen(Of StopB.Asset)(Sub(f)
                                   f.AssetTableDgv.CurrentCell = f.AssetTableDgv.Rows(f.AssetTableDgv.RowCount - 1).Cells(0)
                                   f.btnAssetUp.PerformClick()
                                   f.btnAssetDel.PerformClick()
                               End Sub)
        Start()
        Press(Menu.btnAsset)
        Assert.Equal(Rows, ReadData(AssetFile))
        Assert.Empty(Shown.OfType(Of StopB.AssetUp)())
    End Sub

    <Fact>
    Public Sub EmptiedLedgerHasNoRowToDelete()
        ' One row is written; the first delete removes it, leaving an empty file, and the second
        ' finds no row and must give the NoRecords message exactly once.
        WriteData(AssetFile, Rows(0))
        OnOpen(Of StopB.Asset)(Sub(f)
                                   f.btnAssetDel.PerformClick()
                                   f.btnAssetDel.PerformClick()
                               End Sub)
        Start()
        Press(Menu.btnAsset)
        Assert.Empty(ReadData(AssetFile))
        Assert.Equal({NoRecords}, Messages)
    End Sub

    <Fact>
    Public Sub AssetUpChecksItsFields()
        Dim typed As New List(Of Boolean)
        OnOpen(Of StopB.AssetUp)(
            Sub(u)
                ' Bad input is reset on leaving a field: "abc" and "-5" both become 0, and year
                ' 999 becomes 1900. Each of these three resets must also raise the 入力値が不正です。
                ' message that the final count checks.
                For Each value In {"abc", "-5"}
                    u.資産価値.Text = value
                    LeaveField(u.資産価値)
                    Assert.Equal("0", u.資産価値.Text)
                Next
                u.年.Text = "999"
                LeaveField(u.年)
                Assert.Equal("1900", u.年.Text)
                ' The mask refuses letters by itself, so the form's own KeyPress handlers on 年 are
                ' called as the event calls them.
                Dim handlers = DirectCast(GetType(ComponentModel.Component).GetProperty("Events", Hidden).GetValue(u.年), ComponentModel.EventHandlerList)
                Dim keyPress = DirectCast(handlers(GetType(Control).GetField("KeyPressEvent", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing)), KeyPressEventHandler)
                ' Handled comes back True when the handler refuses the key, so 'a' is expected
                ' refused and '7' let through.
                For Each key In {"a"c, "7"c}
                    Dim press As New KeyPressEventArgs(key)
                    keyPress.Invoke(u.年, press)
                    typed.Add(press.Handled)
                Next
                u.btnCancel.PerformClick()
            End Sub)
        ' The dialog is reached through the ledger's new-entry button and then cancelled, so no
        ' row is added.
        OnOpen(Of StopB.Asset)(Sub(f) f.btnAssetNew.PerformClick())
        Start()
        Press(Menu.btnAsset)
        Assert.Equal({True, False}, typed)
        Assert.Equal(3, Messages.Where(Function(m) m.StartsWith("入力値が不正です。")).Count())
    End Sub
End Class
