''' <summary>
''' Turns the special sale on or off and sets its percentage.
''' </summary>
Public Class SetSale

    Private Sub SetSale_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        chkSpecial.Checked = cDiscountDetails.bHasSpecial
        txtSpecial.Text = cDiscountDetails.iSpecialDiscount
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        ' A non-number is refused only while the sale box is checked.
        If chkSpecial.Checked AndAlso Not IsNumeric(txtSpecial.Text) Then
            MessageBox.Show("Please enter the special discount as a number.", Text)
            Return
        End If
        cDiscountDetails.bHasSpecial = chkSpecial.Checked
        ' Turning the sale off leaves iSpecialDiscount as it was, so Load shows that percentage
        ' again the next time the dialog opens.
        If chkSpecial.Checked Then cDiscountDetails.iSpecialDiscount = txtSpecial.Text
        DialogResult = DialogResult.OK
    End Sub
End Class
