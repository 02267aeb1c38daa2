''' <summary>
''' Sets the item-count discounts, their thresholds, and the membership discount.
''' </summary>
Public Class SetDiscounts

    ''' <summary>
    ''' Each box shows the current shared figure, so a box left as it is stores its old value again
    ''' on OK.
    ''' </summary>
    Private Sub SetDiscounts_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        With cDiscountDetails
            txtLowDiscount.Text = .iItemsLowDiscount
            txtLowItems.Text = .iItemsLowThreshold
            txtHighDiscount.Text = .iItemHighDiscount
            txtHighItems.Text = .iItemsHighThreshold
            txtMembership.Text = .iMembership
        End With
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        ' No field is written until every box passes. A bad or empty box leaves all five values
        ' unchanged, and the dialog stays open because DialogResult is not set.
        For Each txtBox As TextBox In {txtLowDiscount, txtLowItems, txtHighDiscount, txtHighItems, txtMembership}
            If Not IsNumeric(txtBox.Text) Then
                MessageBox.Show("Please enter every discount and item count as a number.", Text)
                Return
            End If
        Next
        With cDiscountDetails
            ' Text goes into the Integer fields by implicit conversion, so a fractional entry that
            ' passes IsNumeric is rounded.
            .iItemsLowDiscount = txtLowDiscount.Text
            .iItemsLowThreshold = txtLowItems.Text
            .iItemHighDiscount = txtHighDiscount.Text
            .iItemsHighThreshold = txtHighItems.Text
            .iMembership = txtMembership.Text
        End With
        DialogResult = DialogResult.OK
    End Sub
End Class
