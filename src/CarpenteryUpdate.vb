''' <summary>
''' Passes this form with sCarpenteryNames and sCarpenteryPrices to SavePromotedItems on OK, and
''' sets DialogResult.OK when that call returns True.
''' </summary>
Public Class CarpenteryUpdate

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        If SavePromotedItems(Me, sCarpenteryNames, sCarpenteryPrices) Then DialogResult = DialogResult.OK
    End Sub
End Class
