''' <summary>
''' Form for entering or editing one asset record, with the date split across year, month and day
''' boxes and text boxes for category, value, unit, content and notes. The parameterless constructor
''' fills in today's date, while the six-argument constructor loads all fields from the caller's
''' strings. Each field is validated on its Leave event: the date boxes accept only digits, are
''' normalised and clamped with a message, and the text boxes are blanked if they contain a comma.
''' The value box is rechecked through InputChkFunc both when it loses focus and when the category
''' box does.
''' </summary>
Public Class AssetUp
    '新規登録用コンストラクタ（フィールドに当日の年月日を表示する
    Public Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Me.年.Text = Date.Today.ToString("yyyy/MM/dd").Substring(0, 4)
        ' Today's date is taken as yyyy/MM/dd, whatever the culture, and cut into its parts.
        Me.月.Text = Date.Today.ToString("yyyy/MM/dd").Substring(5, 2)
        Me.日.Text = Date.Today.ToString("yyyy/MM/dd").Substring(8, 2)
    End Sub

    '更新処理用コンストラクタ（フィールドにデータベースから取得した値を表示する
    Public Sub New(ByVal a1 As String, ByVal a2 As String, ByVal a3 As String, ByVal a4 As String, ByVal a5 As String, ByVal a6 As String)
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Me.年.Text = a1.Substring(0, 4)
        Me.月.Text = a1.Substring(5, 2)
        Me.日.Text = a1.Substring(8, 2)
        Me.資産区分.Text = a2
        Me.資産価値.Text = a3
        Me.資産単位.Text = a4
        Me.資産内容.Text = a5
        Me.備考.Text = a6

    End Sub
    Private Sub AssetUp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
    Private Sub btnUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUp.Click

    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
    Private Sub 資産価値_Leave1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 資産価値.Leave
        Dim a As Integer

        ' The initial value of a is ignored because TryParse overwrites chkValue; the Integer
        ' result is turned back into text, so "007" becomes "7".
        a = InputChkFunc(資産価値.Text, a)

        'InputChkFuncでチェックした値を資産価値に代入する
        資産価値.Text = a

    End Sub
    ''' <summary>
    ''' Returns the parsed value, or 0 with a message when the text is not a plain Int32 or is
    ''' negative, whichever category is set. For example, "1,000" fails because the default integer
    ''' style allows no group separators, and "-5" becomes 0.
    ''' </summary>
    Private Function InputChkFunc(ByVal textValue As String, ByVal chkValue As Integer) As Integer
        '１・入力内容が数値に変換できるかチェック
        If Int32.TryParse(textValue, chkValue) Then

            '２・変換ができた場合、数値に変換する
            chkValue = Int32.Parse(textValue)

            '３・資産区分と入力内容の符号をチェックする
            If 資産区分.Text = "負債" Then

                If chkValue < 0 Then
                    MsgBox("入力値が不正です。ゼロをセットしました。")

                    chkValue = 0
                End If
            Else        '資産区分＝資産
                If chkValue < 0 Then
                    MsgBox("入力値が不正です。ゼロをセットしました。")

                    chkValue = 0
                End If
            End If
        Else
            MsgBox("入力値が不正です。ゼロをセットしました。")

            chkValue = 0
        End If
        Return chkValue
    End Function
    'カンマチェック追加分
    Private Sub 資産区分_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 資産区分.Leave

        ' The entire text is replaced by a single space, not only the comma.
        If 資産区分.Text.Contains(",") = True Then

            MessageBox.Show("文字列に,(カンマ）は入力できません。空白に置き換えます。", "文字列チェック")
            '文字列の置き換え
            資産区分.Text = " "

        End If

        Dim a As Integer
        ' The value is checked again here so that it is validated against the category as it now
        ' stands.
        a = InputChkFunc(資産価値.Text, a)

        'InputChkFuncでチェックした値を資産価値に代入する
        資産価値.Text = a

    End Sub
    Private Sub 資産単位_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 資産単位.Leave

        If 資産単位.Text.Contains(",") = True Then

            MessageBox.Show("文字列に,(カンマ）は入力できません。空白に置き換えます。", "文字列チェック")
            '文字列の置き換え
            資産単位.Text = " "

        End If
    End Sub
    Private Sub 資産内容_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 資産内容.Leave

        If 資産内容.Text.Contains(",") = True Then

            MessageBox.Show("文字列に,(カンマ）は入力できません。空白に置き換えます。", "文字列チェック")
            '文字列の置き換え
            資産内容.Text = " "

        End If
    End Sub

    Private Sub 備考_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 備考.Leave

        If 備考.Text.Contains(",") = True Then

            MessageBox.Show("文字列に,(カンマ）は入力できません。空白に置き換えます。", "文字列チェック")
            '文字列の置き換え
            備考.Text = " "

        End If
    End Sub
    Private Sub 年_keypress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles 年.KeyPress
        '数値以外でキーを押し下げする事が出来ないようにする
        If Char.IsDigit(e.KeyChar) = False Then
            ' Marking the event handled drops the key, but the narrowing below still runs;
            ' full-width digits such as "５" pass IsDigit and are narrowed to "5".
            e.Handled = True
        End If

        '全角で入力された数字を半角に変換する
        e.KeyChar = StrConv(e.KeyChar, VbStrConv.Narrow)
    End Sub
    Private Sub 年_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 年.Leave

        Try
            ' Only whether the parse succeeds matters here; i itself is not used. An empty box
            ' throws and is set to 2007.
            Dim i As Integer
            i = Int32.Parse(年.Text)
        Catch ex As Exception
            '入力されたテキストが数値に変換できないときはメッセージを表示する
            MsgBox("入力値が不正です。年を2007にします。")
            年.Text = "2007"
        End Try

        '年の最小値は1900なのでそれ以下の値ならメッセージを表示する（数値として比較する）
        If 年.Text < 1900 Then
            ' The text is converted to a number for the comparison, so "0999" is treated as 999
            ' and replaced by 1900.
            MsgBox("入力値が不正です。年を1900にします。")
            年.Text = "1900"
        End If

    End Sub
    Private Sub 月_keypress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles 月.KeyPress
        '数値以外でキーを押し下げする事が出来ないようにする
        If Char.IsDigit(e.KeyChar) = False Then
            e.Handled = True
        End If

        '全角で入力された数字を半角に変換する
        e.KeyChar = StrConv(e.KeyChar, VbStrConv.Narrow)
    End Sub

    Private Sub 月_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 月.Leave
        Try
            Dim i As Integer
            ' Padding to two digits turns "3" into "03" before the range checks below.
            i = Int32.Parse(月.Text)
            月.Text = i.ToString("00")
        Catch ex As Exception
            '入力されたテキストが数値に変換できないときはメッセージを表示する
            MsgBox("入力値が不正です。月を01にします。")
            月.Text = "01"
        End Try

        ' The string is converted to a number before comparing, so "13" is clamped to 12.
        If 月.Text > 12 Then
            月.Text = 12
            MsgBox("入力値が不正です。月を12にします。")
        End If

        ' "00" parses to 0 and ends up as "01".
        If 月.Text < 1 Then
            月.Text = "01"
            MsgBox("入力値が不正です。月を01にします。")
        End If

    End Sub
    Private Sub 日_keypress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles 日.KeyPress
        '数値以外でキーを押し下げする事が出来ないようにする
        If Char.IsDigit(e.KeyChar) = False Then
            e.Handled = True
        End If

        '全角で入力された数字を半角に変換する
        e.KeyChar = StrConv(e.KeyChar, VbStrConv.Narrow)
    End Sub

    Private Sub 日_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 日.Leave
        Try
            Dim i As Integer
            ' "7" becomes "07"; text that will not parse falls back to "01".
            i = Int32.Parse(日.Text)
            日.Text = i.ToString("00")
        Catch ex As Exception
            '入力されたテキストが数値に変換できないときはメッセージを表示する
            MsgBox("入力値が不正です。日を01にします。")
            日.Text = "01"
        End Try

        '日の最大値は31なのでそれ以上の値ならメッセージを表示する
        If 日.Text > 31 Then
            日.Text = 31
            MsgBox("入力値が不正です。日を31にします。")
        End If

        ' The day is limited to 1 to 31 only, without regard to the month or year.
        If 日.Text < 1 Then
            日.Text = "01"
            MsgBox("入力値が不正です。日を01にします。")
        End If

    End Sub

End Class
