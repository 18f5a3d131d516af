''' <summary>
''' A form with a single handler, which closes it when return is clicked.
''' </summary>
Public Class Suji2Manu

    '戻るボタン押下
    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Close()
    End Sub
End Class
