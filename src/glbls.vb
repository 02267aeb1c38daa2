''' <summary>
''' The program's shared state: the order, its discounts, what the last window handed back, and the
''' promoted items' names and prices typed in the update windows.
''' </summary>
Module glbls
    ' True once a window closes through its OK or Back button.
    Public bOK As Boolean
    ' The percentage that the CategoryChange dialog hands back.
    Public iCatChange As Integer
    Public cDiscountDetails As New DiscountDetails
    Public cOrderDetails As New OrderDetails
    ' Row by row; Nothing keeps the name or price that the item window was designed with.
    Public sLightingNames(9), sLightingPrices(9) As String
    Public sCarpenteryNames(9), sCarpenteryPrices(9) As String
    Public sPlumbingNames(9), sPlumbingPrices(9) As String

    ''' <summary>
    ''' Stores the rows of an update window. A blank box keeps that item's name or price as it is.
    ''' Returns False, and stores nothing, when a price is not a number.
    ''' </summary>
    Public Function SavePromotedItems(frmUpdate As Form, sNames() As String, sPrices() As String) As Boolean
        For i As Integer = 1 To 10
            Dim sPrice As String = frmUpdate.Controls("tPrice" & i).Text
            If sPrice <> "" AndAlso Not IsNumeric(sPrice) Then
                MessageBox.Show("The price in row " & i & " is not a number.", frmUpdate.Text)
                Return False
            End If
        Next
        For i As Integer = 1 To 10
            If frmUpdate.Controls("tName" & i).Text <> "" Then sNames(i - 1) = frmUpdate.Controls("tName" & i).Text
            If frmUpdate.Controls("tPrice" & i).Text <> "" Then sPrices(i - 1) = frmUpdate.Controls("tPrice" & i).Text
        Next
        Return True
    End Function

    ''' <summary>
    ''' Shows the stored names and prices on an item window and works its line totals out again.
    ''' </summary>
    Public Sub ShowPromotedItems(frmItems As Form, sNames() As String, sPrices() As String)
        For i As Integer = 1 To 10
            If sNames(i - 1) IsNot Nothing Then frmItems.Controls.Find("lName" & i, True)(0).Text = sNames(i - 1)
            If sPrices(i - 1) IsNot Nothing Then frmItems.Controls.Find("lItem" & i, True)(0).Text = sPrices(i - 1)
            ' Typing the quantity again makes the window's own TextChanged handler price the row anew.
            Dim txtAmount As Control = frmItems.Controls.Find("txtItem" & i, True)(0)
            Dim sAmount As String = txtAmount.Text
            txtAmount.Text = ""
            txtAmount.Text = sAmount
        Next
    End Sub
End Module
