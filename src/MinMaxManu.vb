''' <summary>
''' Closes this window when its return button is clicked, ending the dialog.
''' </summary>
Public Class MinMaxManu

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Close()
    End Sub
End Class
