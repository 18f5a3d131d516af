''' <summary>
''' A Windows Forms dialog for entering or editing one record: a date split across year, month and
''' day boxes, a category, content, remarks, height, weight, standard weight, blood pressure and an
''' attached file path. The constructors fill the fields either from today's date or from nine
''' strings. Each field is checked when focus leaves it: a comma replaces the whole text with a
''' full-width space, an unparsable number is reset to a default, and height recomputes the standard
''' weight. The date boxes also filter keystrokes, and the link label opens whatever path the
''' attached-file box holds.
''' </summary>
Public Class RecordUp

#Region "初期設定"

    ''' <summary>
    ''' Today's date is taken as yyyy/MM/dd, whatever the culture, and cut into its parts.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

        年.Text = System.DateTime.Today.ToString("yyyy/MM/dd").Substring(0, 4)
        月.Text = System.DateTime.Today.ToString("yyyy/MM/dd").Substring(5, 2)
        日.Text = System.DateTime.Today.ToString("yyyy/MM/dd").Substring(8, 2)


    End Sub

    '「年月日」「イベント区分」「記録内容」「備考」「身長」「体重」「標準体重」「血圧」「添付ファイル」
    Public Sub New(ByVal a1 As String, ByVal a2 As String, ByVal a3 As String, ByVal a4 As String, ByVal a5 As String, ByVal a6 As String, ByVal a7 As String, ByVal a8 As String, ByVal a9 As String)
        ' a1 must have at least ten characters, with the year at positions 0–3, the month at 5–6
        ' and the day at 8–9, or Substring throws ArgumentOutOfRangeException. The link spans the
        ' label's whole text and carries a9 as its link data, but the click handler reads the text
        ' box instead.
        MyBase.New()

        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

        '初期設定
        年.Text = a1.Substring(0, 4)
        月.Text = a1.Substring(5, 2)
        日.Text = a1.Substring(8, 2)
        記録区分.Text = a2
        記録内容.Text = a3
        備考.Text = a4
        身長.Text = a5
        体重.Text = a6
        標準体重.Text = a7
        血圧.Text = a8
        添付ファイル.Text = a9
        添付ファイルLink.Links.Add(0, 添付ファイルLink.Text.Length, 添付ファイル.Text)

    End Sub

#End Region

    Private Sub RecordUp_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    Private Sub 記録区分_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 記録区分.SelectedIndexChanged


    End Sub

#Region "添付ファイル"

    Private Sub btnRefer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefer.Click
        OpenFileDialog1.InitialDirectory = "C:\StopB\Link"
        OpenFileDialog1.Filter = "全てのファイル(*.*)|*.*"
        ' Only OK replaces the path, so cancelling keeps whatever was already in the box.
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            添付ファイル.Text = OpenFileDialog1.FileName
        End If


    End Sub

    'ファイルのクリックイベント
    Private Sub 添付ファイルLink_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles 添付ファイルLink.LinkClicked
        Try

            ' This opens the path in the text box, so a file picked with btnRefer or typed in is the
            ' one opened.
            Process.Start(添付ファイル.Text)

        Catch ex As Exception
            ' Any failure from Process.Start, such as a missing file, an empty path or a file type
            ' with no associated program, ends here with the exception's own message.
            MessageBox.Show(ex.Message, "ファイルが有りません", MessageBoxButtons.OK, MessageBoxIcon.Stop)
        End Try
    End Sub

#End Region

    '記録区分
    Private Sub 記録区分_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 記録区分.Leave
        ' The whole text is replaced, not just the comma. The same rule is repeated for the
        ' content, remarks and attached-file boxes.
        If 記録区分.Text.Contains(",") = True Then
            MessageBox.Show("文字列に,(カンマ）は入力できません。" + "空白に置き換えます。", "文字列チェック")
            記録区分.Text = "　"
        End If

    End Sub

    Private Sub 記録内容_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 記録内容.Leave
        If 記録内容.Text.Contains(",") = True Then
            MessageBox.Show("文字列に,(カンマ）は入力できません。" + "空白に置き換えます。", "文字列チェック")
            記録内容.Text = "　"
        End If
    End Sub

    Private Sub 備考_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 備考.Leave
        If 備考.Text.Contains(",") = True Then
            MessageBox.Show("文字列に,(カンマ）は入力できません。" + "空白に置き換えます。", "文字列チェック")
            備考.Text = "　"
        End If
    End Sub

#Region "バリデーション入力(身長・体重)"
    '以下、身長・体重の入力を想定

    Private Sub 身長_leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 身長.Leave

        ' This parse only checks the text and its value is discarded. The reset to "0.0" makes
        ' sure the parses below cannot throw.
        Try
            'キャスト
            Dim ht As Decimal = Decimal.Parse(身長.Text)
        Catch ex As Exception
            ' Standard weight is (height/100)² × 22. For example, 170 gives 1.7 × 1.7 × 22 = 63.58
            ' and 150 gives "49.50". A height of 0 gives "00.00" because of the two-digit format.
            MsgBox("入力値が不正です。身長を0にします。")
            身長.Text = "0.0"
        End Try

        標準体重.Text = Format((Decimal.Parse(身長.Text) / 100) * (Decimal.Parse(身長.Text) / 100) * 22, "00.00")

    End Sub

    Private Sub 体重_leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 体重.Leave

        ' Weight is only checked here, and no other field depends on it.
        Try
            'キャスト
            Dim wt As Decimal = Decimal.Parse(体重.Text)
        Catch ex As Exception
            MsgBox("入力値が不正です。体重を0にします。")
            体重.Text = "0.0"
        End Try

    End Sub
#End Region

    '添付ファイルリンク
    Private Sub 添付ファイル_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 添付ファイル.Leave
        If 添付ファイル.Text.Contains(",") = True Then
            MessageBox.Show("文字列に,(カンマ）は入力できません。" + "空白に置き換えます。", "文字列チェック")
            添付ファイル.Text = "　"
        End If
    End Sub

#Region "日付入力"

    '年の入力時半角数字の数字であり、きちんと型が整えられている
    Private Sub 年_keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles 年.KeyPress
        ' Char.IsDigit also accepts full-width digits, which StrConv then turns into half-width
        ' ones. Any non-digit key, including Backspace, is swallowed.
        If Char.IsDigit(e.KeyChar) = False Then
            e.Handled = True
        End If
        '半角変換「2002」と入力・・・           
        e.KeyChar = StrConv(e.KeyChar, VbStrConv.Narrow)


    End Sub

    Private Sub 年_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 年.Leave

        ' The reset must come before the comparison below, because it compares the text as a
        ' number and would throw on text that is not numeric. There is no upper limit on the year.
        Try
            '最後にtry catch でインプットの段階でエラーを起こす原因の処理を行います
            Dim Y As Integer = Integer.Parse(年.Text)

        Catch ex As Exception
            MsgBox("入力値が不正です。年を2007にします。")
            年.Text = "2007"
        End Try

        ' The text is converted to a number here, so a short year such as "26" is set to 1900.
        If 年.Text < 1900 Then
            MsgBox("入力値が不正です。年を1900にします。")
            年.Text = "1900"
        End If

    End Sub

    '月の入力時半角数字の数字であり、きちんと型が整えられている
    Private Sub 月_keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles 月.KeyPress
        If Char.IsDigit(e.KeyChar) = False Then
            e.Handled = True
        End If
        '半角変換「2002」と入力・・・           
        e.KeyChar = StrConv(e.KeyChar, VbStrConv.Narrow)

    End Sub

    Private Sub 月_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 月.Leave

        Try
            ' Re-parsing and padding turns "3" into "03". A failed parse leaves "01", so the
            ' numeric comparisons below always see numeric text.
            Dim M As Integer = Integer.Parse(月.Text)
            '0埋めする 数値型ToStringメソッドを使用するとできます 
            月.Text = M.ToString("00")
        Catch ex As Exception
            MsgBox("入力値が不正です。月を01にします。")
            月.Text = "01"
        End Try

        ' The text is converted to a number for the comparison, so "13" becomes "12". In the same
        ' way, "00" is caught below and becomes "01".
        If 月.Text > 12 Then
            月.Text = 12
            MsgBox("入力値が不正です。月を12にします。")
        End If

        If 月.Text < 1 Then
            月.Text = "01"
            MsgBox("入力値が不正です。月を01にします。")
        End If

    End Sub

    '日の入力時半角数字の数字であり、きちんと型が整えられている
    Private Sub 日_keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles 日.KeyPress
        If Char.IsDigit(e.KeyChar) = False Then
            e.Handled = True
        End If
        '半角変換「2002」と入力・・・           
        e.KeyChar = StrConv(e.KeyChar, VbStrConv.Narrow)

    End Sub

    Private Sub 日_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 日.Leave

        Try
            ' Same padding as the month, so "7" becomes "07". The day is then held in the range
            ' 1–31 without reference to the month, so "45" becomes "31" and "0" becomes "01".
            Dim D As Integer = Integer.Parse(日.Text)
            '0埋めする 数値型ToStringメソッドを使用するとできます 
            日.Text = D.ToString("00")
        Catch ex As Exception
            MsgBox("入力値が不正です。日を01にします。")

            日.Text = "01"
        End Try
        '一応
        If 日.Text > 31 Then
            日.Text = 31
            MsgBox("入力値が不正です。日を31にします。")
        End If

        If 日.Text < 1 Then
            日.Text = "01"
            MsgBox("入力値が不正です。日を01にします。")
        End If
    End Sub

#End Region

End Class
