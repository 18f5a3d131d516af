''' <summary>
''' A form whose return button closes it; its load handler does nothing.
''' </summary>
Public Class EijiManu

    '戻るボタン押下
    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Close()
    End Sub

    Private Sub EijiManu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
