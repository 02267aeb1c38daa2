''' <summary>
''' Asks for a department's new discount. OK hands it back in iCatChange.
''' </summary>
Public Class CategoryChange

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        If IsNumeric(txtDiscount.Text) Then
            iCatChange = txtDiscount.Text
            DialogResult = DialogResult.OK
        Else
            MessageBox.Show("Please enter the discount as a number.", Text)
        End If
    End Sub
End Class
