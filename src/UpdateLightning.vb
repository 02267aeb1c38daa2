''' <summary>
''' Clicking OK sets DialogResult to OK only when SavePromotedItems, given this form, sLightingNames
''' and sLightingPrices, returns True.
''' </summary>
Public Class UpdateLightning

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        If SavePromotedItems(Me, sLightingNames, sLightingPrices) Then DialogResult = DialogResult.OK
    End Sub
End Class
