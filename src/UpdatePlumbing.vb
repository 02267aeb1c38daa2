''' <summary>
''' Dialog closes with OK only after SavePromotedItems reports success; otherwise it stays open.
''' </summary>
Public Class UpdatePlumbing

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        If SavePromotedItems(Me, sPlumbingNames, sPlumbingPrices) Then DialogResult = DialogResult.OK
    End Sub

End Class
