''' <summary>
''' Builds a lighting order from ten rows, each a quantity text box next to a price label. Typing in
''' a quantity box refreshes that row's total label through CalcTotal. Calc then adds up the ten
''' total labels, not the quantities and prices. OK runs Calc, writes the sum and the item count
''' from CalcAmount into cOrderDetails, and sets bOK so the caller can tell a confirmed close from
''' any other close.
''' </summary>
Public Class LightningItems
    Private iSum As Integer
    Private iAmount As Integer
    Private Sub LightningItems_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Sets OK flag off
        bOK = False
        ' Runs after bOK is cleared, so the rows show the names and prices from sLightingNames and
        ' sLightingPrices before any quantity is typed.
        ShowPromotedItems(Me, sLightingNames, sLightingPrices)
    End Sub

    'changes the items' names and prices
    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click
        Dim UpdateForm As New UpdateLightning
        ' The rows are refreshed only when the dialog returns OK; on cancel the form keeps what it
        ' showed.
        If UpdateForm.ShowDialog() = DialogResult.OK Then ShowPromotedItems(Me, sLightingNames, sLightingPrices)
    End Sub

    'updates total of the item
    Private Sub txtItem1_TextChanged(sender As Object, e As EventArgs) Handles txtItem1.TextChanged
        ' Runs on every keystroke, so the row total is always current, but lSumTotal changes only
        ' when Calc runs.
        lTotel1.Text = CalcTotal(txtItem1.Text, lItem1.Text)
    End Sub

    Private Sub txtItem2_TextChanged(sender As Object, e As EventArgs) Handles txtItem2.TextChanged
        lTotel2.Text = CalcTotal(txtItem2.Text, lItem2.Text)
    End Sub

    Private Sub txtItem3_TextChanged(sender As Object, e As EventArgs) Handles txtItem3.TextChanged
        lTotel3.Text = CalcTotal(txtItem3.Text, lItem3.Text)
    End Sub

    Private Sub txtItem4_TextChanged(sender As Object, e As EventArgs) Handles txtItem4.TextChanged
        lTotel4.Text = CalcTotal(txtItem4.Text, lItem4.Text)
    End Sub


    Private Sub txtItem5_TextChanged(sender As Object, e As EventArgs) Handles txtItem5.TextChanged
        lTotel5.Text = CalcTotal(txtItem5.Text, lItem5.Text)
    End Sub

    Private Sub txtItem6_TextChanged(sender As Object, e As EventArgs) Handles txtItem6.TextChanged
        lTotel6.Text = CalcTotal(txtItem6.Text, lItem6.Text)
    End Sub


    Private Sub txtItem7_TextChanged(sender As Object, e As EventArgs) Handles txtItem7.TextChanged
        lTotel7.Text = CalcTotal(txtItem7.Text, lItem7.Text)
    End Sub


    Private Sub txtItem8_TextChanged(sender As Object, e As EventArgs) Handles txtItem8.TextChanged
        lTotel8.Text = CalcTotal(txtItem8.Text, lItem8.Text)
    End Sub


    Private Sub txtItem9_TextChanged(sender As Object, e As EventArgs) Handles txtItem9.TextChanged
        lTotel9.Text = CalcTotal(txtItem9.Text, lItem9.Text)
    End Sub

    Private Sub txtItem10_TextChanged(sender As Object, e As EventArgs) Handles txtItem10.TextChanged
        lTotel10.Text = CalcTotal(txtItem10.Text, lItem10.Text)
    End Sub


    'price by amount
    Private Function CalcTotal(sAmount As String, sPrice As String) As Integer
        Dim iRes As Integer
        Dim iQuantity As Integer

        ' A blank or non-numeric quantity counts as 0, so the row total becomes 0 instead of
        ' raising an error. A numeric string is rounded to Integer on assignment, so "2.5" becomes
        ' 2.
        If IsNumeric(sAmount) Then iQuantity = sAmount Else iQuantity = 0

        ' The price text is taken as a Double, and the product is rounded back to Integer on
        ' assignment. Whole prices give exact products, so 3 * 520 = 1560.
        iRes = iQuantity * sPrice

        ' The Integer result becomes the label's text, which Calc later reads back as a number.
        CalcTotal = iRes
    End Function

    'Show amount of items
    Private Function CalcAmount() As Integer
        ' The field is reset on each call, so repeated calls never add to an earlier count.
        iAmount = 0

        ' Quantities that are not numeric are skipped, so "2", "abc" and "3" in three rows give 5.
        If IsNumeric(txtItem1.Text) Then iAmount += txtItem1.Text
        If IsNumeric(txtItem2.Text) Then iAmount += txtItem2.Text
        If IsNumeric(txtItem3.Text) Then iAmount += txtItem3.Text
        If IsNumeric(txtItem4.Text) Then iAmount += txtItem4.Text
        If IsNumeric(txtItem5.Text) Then iAmount += txtItem5.Text
        If IsNumeric(txtItem6.Text) Then iAmount += txtItem6.Text
        If IsNumeric(txtItem7.Text) Then iAmount += txtItem7.Text
        If IsNumeric(txtItem8.Text) Then iAmount += txtItem8.Text
        If IsNumeric(txtItem9.Text) Then iAmount += txtItem9.Text
        If IsNumeric(txtItem10.Text) Then iAmount += txtItem10.Text

        CalcAmount = iAmount
    End Function

    Private Sub Calc()
        'Sum the price of all the items
        iSum = 0

        ' Each total label was filled by CalcTotal, so it normally holds a number. The check skips
        ' a label that still has non-numeric text.
        If IsNumeric(lTotel1.Text) Then
            iSum += lTotel1.Text
        End If
        If IsNumeric(lTotel2.Text) Then
            iSum += lTotel2.Text
        End If

        If IsNumeric(lTotel3.Text) Then
            iSum += lTotel3.Text
        End If

        If IsNumeric(lTotel4.Text) Then
            iSum += lTotel4.Text
        End If
        If IsNumeric(lTotel5.Text) Then
            iSum += lTotel5.Text
        End If
        If IsNumeric(lTotel6.Text) Then
            iSum += lTotel6.Text
        End If
        If IsNumeric(lTotel7.Text) Then
            iSum += lTotel7.Text
        End If
        If IsNumeric(lTotel8.Text) Then
            iSum += lTotel8.Text
        End If
        If IsNumeric(lTotel9.Text) Then
            iSum += lTotel9.Text
        End If
        If IsNumeric(lTotel10.Text) Then
            iSum += lTotel10.Text
        End If

        lSumTotal.Text = iSum
    End Sub

    'calculate the items prices by hand
    Private Sub btnCalc_Click(sender As Object, e As EventArgs) Handles btnCalc.Click
        Call Calc()
    End Sub

    'Ok button that saves all the information
    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        ' Calc runs first so iSum matches the current totals even if the user never pressed the
        ' Calc button.
        Call Calc()
        bOK = True
        cOrderDetails.iLightSumBefore = iSum
        cOrderDetails.iLightItemCount = CalcAmount()
        ' bOK and cOrderDetails are set before closing, so they are in place when the caller reads
        ' them.
        Me.Close()
    End Sub
End Class
