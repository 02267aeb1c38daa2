''' <summary>
''' Lets the user enter quantities for ten plumbing items and turns them into line totals, a grand
''' total and an item count. Each quantity box recalculates its own line label as it changes, using
''' the matching item label as the price. The grand total in lSumTotal is rebuilt only when Calc or
''' OK is pressed. Calc and CalcAmount reset and refill the fields iSum and iAmount, and the OK
''' handler copies them into cOrderDetails after calling Calc, so the stored total matches the
''' labels at that moment.
''' </summary>
Public Class PlumbingItems
    Dim iSum As Integer
    Dim iAmount As Integer
    Private Sub PlumbingItems_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ShowPromotedItems(Me, sPlumbingNames, sPlumbingPrices)
    End Sub
    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click
        Dim UpdateForm As New UpdatePlumbing
        ' The list is refreshed only when the update dialog returns OK; cancelling leaves the
        ' shown names and prices as they were, and existing line totals are not recalculated in
        ' either case.
        If UpdateForm.ShowDialog() = DialogResult.OK Then ShowPromotedItems(Me, sPlumbingNames, sPlumbingPrices)
    End Sub
    Private Sub txtItem1_TextChanged(sender As Object, e As EventArgs) Handles txtItem1.TextChanged
        ' Each quantity box has a handler like this one; the line total updates on every
        ' keystroke, while the grand total waits for Calc.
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
    '******************************************************************
    '              function to calculate the total per item
    '******************************************************************
    Private Function CalcTotal(sAmount As String, sPrice As String) As Integer
        ' Blank or non-numeric quantities give a total of 0, so clearing a box resets its line.
        If Not IsNumeric(sAmount) Then
            Return 0
        End If
        ' The implicit conversion rounds a decimal quantity to the nearest integer, with halves
        ' going to the even number, so "2.5" becomes 2.
        Dim iQuantity As Integer = sAmount
        Dim iCalc As Integer
        ' The price text is converted when it is multiplied, and the product is stored as an
        ' Integer; for example, quantity 3 and price "15" give 45.
        iCalc = iQuantity * sPrice
        Return iCalc
    End Function
    '*************************************************************
    '               Calc Amount, count every item
    '*******************************************************************
    Private Function CalcAmount() As Integer
        ' The reset is needed because iAmount is a field kept between calls; without it, a
        ' repeated call would add to the previous count.
        iAmount = 0
        ' Non-numeric boxes are skipped, so empty items add nothing; quantities 2, blank and 5
        ' give 7.
        If IsNumeric(txtItem1.Text) Then
            iAmount += txtItem1.Text
        End If
        If IsNumeric(txtItem2.Text) Then
            iAmount += txtItem2.Text
        End If
        If IsNumeric(txtItem3.Text) Then
            iAmount += txtItem3.Text
        End If
        If IsNumeric(txtItem4.Text) Then
            iAmount += txtItem4.Text
        End If
        If IsNumeric(txtItem5.Text) Then
            iAmount += txtItem5.Text
        End If
        If IsNumeric(txtItem6.Text) Then
            iAmount += txtItem6.Text
        End If
        If IsNumeric(txtItem7.Text) Then
            iAmount += txtItem7.Text
        End If
        If IsNumeric(txtItem8.Text) Then
            iAmount += txtItem8.Text
        End If
        If IsNumeric(txtItem9.Text) Then
            iAmount += txtItem9.Text
        End If
        If IsNumeric(txtItem10.Text) Then
            iAmount += txtItem10.Text
        End If
        Return iAmount
    End Function
    '***************************************************************************
    '                          calc total for every item
    '***************************************************************************
    Private Sub Calc()
        ' The reset makes pressing Calc again rebuild the sum instead of adding to the last one.
        iSum = 0
        ' The sum is read back from the line labels, so it uses whatever CalcTotal last wrote
        ' there; labels without a number are skipped.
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
    Private Sub btnCalc_Click(sender As Object, e As EventArgs) Handles btnCalc.Click
        Call Calc()
    End Sub
    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        ' Calc runs first so that iSum matches the current line labels before it is copied.
        Call Calc()
        ' bOK is set to True only on this path in this form.
        bOK = True
        cOrderDetails.iPlumbingBefore = iSum
        ' The item count is the sum of all quantities, not the number of filled lines, so
        ' quantities 2 and 3 give 5.
        cOrderDetails.iPlumbingItemCount = CalcAmount()
        Me.Close()
    End Sub

End Class
