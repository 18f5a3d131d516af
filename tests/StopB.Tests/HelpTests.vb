''' <summary>
''' Opens every help form the way a user reaches it and checks what each one says. Read registers an
''' answer per help form type: it stores Label1's text under the form's Name, closes the form with
''' btnReturn and checks that it hid. The game forms' answers press their help buttons, so each help
''' dialog opens inside its game. Pressing the six menu buttons drives the whole chain, and the last
''' checks compare the names and texts that were stored.
''' </summary>
Public Class HelpTests
    Inherits UiTest

    Private ReadOnly Texts As New Dictionary(Of String, String)

    ''' <summary>Each help form that opens gives its text and is closed with 閉じる.</summary>
    Private Sub Read(Of T As Form)()
        OnOpen(Of T)(Sub(h)
                         ' Keyed by Name, so a help form opened twice only overwrites its entry.
                         Texts(h.Name) = Ctl(h, "Label1").Text
                         Click(h, "btnReturn")
                         Assert.False(h.Visible)
                     End Sub)
    End Sub

    <Fact>
    Public Sub EveryGameOpensItsHelp()
        Read(Of StopB.IroManu)()
        Read(Of StopB.Suji2Manu)()
        Read(Of StopB.EijiManu)()
        Read(Of StopB.KanaManu)()
        Read(Of StopB.MinMaxManu)()
        Read(Of StopB.KeyManu)()
        Read(Of StopB.TimeManu)()
        OnOpen(Of StopB.Iro)(Sub(f) f.btnIroMan.PerformClick())
        OnOpen(Of StopB.Suji2)(Sub(f) f.btnSuji2Man.PerformClick())
        OnOpen(Of StopB.Eiji)(Sub(f) f.btnEijiMan.PerformClick())
        OnOpen(Of StopB.Kana)(Sub(f) f.btnKanaMan.PerformClick())
        OnOpen(Of StopB.MinMax)(Sub(f) f.btnMinMaxMan.PerformClick())
        OnOpen(Of StopB.Key)(Sub(f) f.btnKeyMan.PerformClick())
        ' KeyMenu leads to two help forms: TimeManu directly, and KeyManu through the Key form and
        ' its own answer.
        OnOpen(Of StopB.KeyMenu)(Sub(f)
                                     f.btnTimeManu.PerformClick()
                                     f.btnKey.PerformClick()
                                 End Sub)
        Start()
        For Each b In {Menu.btnIro, Menu.btnSuji2, Menu.btnEiji, Menu.btnKana, Menu.btnMinMax, Menu.btnKeyMenu}
            Press(b)
        Next

        Dim names As New Dictionary(Of String, String) From {
            {"IroManu", "色々・・トレーニング"}, {"Suji2Manu", "アフターミー・数字"}, {"EijiManu", "アフターミー・英字"},
            {"KanaManu", "アフターミー・かな"}, {"MinMaxManu", "MinMax"}, {"KeyManu", "キーボードゲーム"}, {"TimeManu", "ｷｰﾎﾞｰﾄﾞ操作練習"}}
        ' Sorting both key lists makes the check independent of the order in which the dialogs
        ' opened.
        Assert.Equal(names.Keys.OrderBy(Function(k) k), Texts.Keys.OrderBy(Function(k) k))
        For Each help In names
            Assert.Contains(help.Value, Texts(help.Key))
        Next
    End Sub
End Class
