''' <summary>
''' Tests the main menu: which buttons a trial or a full start enables, what the password check
''' says, and how ending the program trims the log. Start(full:=False) leaves C:\StopB absent; that
''' name is relative to the test's working folder.
''' </summary>
Public Class MenuTests
    Inherits UiTest

    <Fact>
    Public Sub TrialOpensOnlyIroAndKeepsThePasswordCheck()
        Start(full:=False)
        Dim locked = {Menu.btnSuji1, Menu.btnSuji2, Menu.btnKioku, Menu.btnEiji, Menu.btnKana, Menu.btnMinMax,
                      Menu.btnKeyMenu, Menu.btnLog, Menu.btnRecord, Menu.btnAsset}
        Assert.True(Menu.btnIro.Enabled)
        Assert.All(locked, Sub(b) Assert.False(b.Enabled))
        Assert.True(Menu.PW.TabIndex < Menu.btnIro.TabIndex)

        Press(Menu.btnIro)
        Menu.PW.Text = "abc"
        ' Both presses open Iro. With the password box empty the first press reports trial use;
        ' the second reports a wrong password. Neither press creates C:\StopB or unlocks a button.
        Press(Menu.btnIro)

        Assert.Equal({"試用版（色々・・ゲームのみ）で利用できます。", "パスワードが異なります。"}, Messages)
        Assert.Equal(2, Shown.OfType(Of StopB.Iro)().Count())
        Assert.False(Directory.Exists("C:\StopB"))
        Assert.All(locked, Sub(b) Assert.False(b.Enabled))
    End Sub

    <Fact>
    Public Sub FullVersionEnablesEveryButton()
        Start()
        For Each b In {Menu.btnIro, Menu.btnSuji1, Menu.btnSuji2, Menu.btnKioku, Menu.btnEiji, Menu.btnKana,
                       Menu.btnMinMax, Menu.btnKeyMenu, Menu.btnLog, Menu.btnRecord, Menu.btnAsset}
            Assert.True(b.Enabled, b.Name)
        Next
        Assert.Equal("", Menu.PwLabel.Text)
    End Sub

    <Fact>
    Public Sub EndDropsRowsOf180DaysAgoAndOlder()
        Dim day = Function(n As Integer) Date.Today.AddDays(-n).ToString("yyyy/MM/dd")
        ' Rows that are 181, 180 and 179 days old straddle the cut-off, plus one row from today.
        WriteData(LogFile,
                  "花子,色々ゲーム,1," & day(181) & ",10:00:00,5,　問正解です。,花子色々ゲーム1",
                  "花子,色々ゲーム,1," & day(180) & ",10:00:00,6,　問正解です。,花子色々ゲーム1",
                  "花子,色々ゲーム,1," & day(179) & ",10:00:00,7,　問正解です。,花子色々ゲーム1",
                  "太郎,MinMax,2," & day(0) & ",10:00:00,8,優秀です。,太郎MinMax2")
        Start()

        Press(Menu.btnEnd)

        ' Only the 179-day row and today's row remain, so a row exactly 180 days old is dropped.
        Assert.Equal({"花子,色々ゲーム,1," & day(179) & ",10:00:00,7,　問正解です。,花子色々ゲーム1",
                      "太郎,MinMax,2," & day(0) & ",10:00:00,8,優秀です。,太郎MinMax2"}, ReadData(LogFile))
        Assert.True(Menu.IsDisposed)
    End Sub
End Class
