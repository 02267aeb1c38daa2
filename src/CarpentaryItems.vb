''' <summary>
''' Computes per-row and overall totals for ten item rows and passes them to shared order details.
''' On load, and again after the update dialog returns OK, ShowPromotedItems is given this form with
''' the name and price arrays. Each quantity box's TextChanged handler recomputes its row total
''' label through CalcTotal. Calc adds those row labels into iSum and the sum label, and CalcAmount
''' adds the raw quantities. The OK button runs both before writing to glbls and closing, so saved
''' figures are current even if the calculate button was never pressed.
''' </summary>
Public Class CarpentaryItems

    ''' <summary>
    ''' Grand total of the row totals. It is written only by Calc and read by btnOK_Click right
    ''' after Calc runs.
    ''' </summary>
    Private iSum As Integer
    Private iAmount As Integer

    Private Sub CarpentaryItems_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ShowPromotedItems(Me, sCarpenteryNames, sCarpenteryPrices)

    End Sub

    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click

        ' The dialog is modal. Rows are refreshed only when it returns OK, so a cancelled update
        ' leaves the displayed items as they were.
        Dim UpdateForm As New CarpenteryUpdate

        If UpdateForm.ShowDialog() = DialogResult.OK Then ShowPromotedItems(Me, sCarpenteryNames, sCarpenteryPrices)

    End Sub

    Private Sub txtItem1_TextChanged(sender As Object, e As EventArgs) Handles txtItem1.TextChanged

        ' Runs on every keystroke, so the row total tracks the quantity live. Clearing the box
        ' gives 0 rather than an error.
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

    ''' <summary>
    ''' Multiplies a quantity string by a price string. Quantity text that is not numeric counts as
    ''' 0. The price is converted implicitly, so the price label must hold numeric text. Example:
    ''' "3" and "25" give 75. A quantity of "2.5" converts to Integer with banker's rounding,
    ''' becoming 2 and giving 50.
    ''' </summary>
    Private Function CalcTotal(sAmount As String, sPrice As String) As Integer

        Dim iResult As Integer
        Dim iQuantity As Integer

        If IsNumeric(sAmount) Then
            iQuantity = sAmount
        Else
            iQuantity = 0
        End If

        iResult = iQuantity * sPrice

        Return iResult
    End Function

    Private Sub Calc()

        ' Reset on each call, so repeated clicks recompute the sum instead of accumulating.
        iSum = 0

        ' Row labels that are empty or not numeric are skipped. Rows 12, 0 and blank add up to 12.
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

        ' Shows the same value that btnOK_Click later stores.
        lSumTotal.Text = iSum

    End Sub

    Private Sub btnCalc_Click(sender As Object, e As EventArgs) Handles btnCalc.Click

        Calc()

    End Sub

    ''' <summary>
    ''' Counts items by adding the typed quantities, not by counting filled rows. Quantities 2,
    ''' blank and 3 return 5. Non-numeric boxes are skipped, as in Calc.
    ''' </summary>
    Private Function CalcAmount() As Integer

        iAmount = 0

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

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click

        ' Must run before iSum is read on the next lines. Otherwise a stale or zero sum would be
        ' stored.
        Calc()
        glbls.bOK = True
        glbls.cOrderDetails.iCarpenterBefore = iSum
        glbls.cOrderDetails.iCapenterItemCount = CalcAmount()

        ' The results are handed back only through glbls, not through a dialog result.
        Me.Close()

    End Sub

End Class
