''' <summary>
''' The discounts in force, as whole percentages.
''' </summary>
Public Class DiscountDetails
    Public iLightingDiscount As Integer
    Public iCarpenteryDiscount As Integer
    Public iPlumbingDiscount As Integer
    ' "5% discount for over 5 items" and "10% discount for over 15 items". The percentages are read
    ' back from the labels; the thresholds are not, so they start here.
    Public iItemsLowDiscount As Integer
    Public iItemsLowThreshold As Integer = 5
    Public iItemHighDiscount As Integer
    Public iItemsHighThreshold As Integer = 15
    ' "10% discount for memberships card holders"
    Public iMembership As Integer = 10
    Public bMembership As Boolean
    Public bHasSpecial As Boolean
    Public iSpecialDiscount As Integer
    ' The item-count percentage that applies to the order, set by SetItemDiscount.
    Public iItemDiscount As Integer

    ''' <summary>
    ''' "30%" gives 30.
    ''' </summary>
    Public Function NoPrecentMark(sPercent As String) As Integer
        Return sPercent.Replace("%", "")
    End Function

    ''' <summary>
    ''' "5% discount for over 5 items" gives "5%".
    ''' </summary>
    Public Function GetFirstWord(sText As String) As String
        Return sText.Split(" "c)(0)
    End Function

    ''' <summary>
    ''' The high percentage for more items than the high threshold, else the low one for more than
    ''' the low threshold, else none.
    ''' </summary>
    Public Sub SetItemDiscount()
        If cOrderDetails.iTotalItemCount > iItemsHighThreshold Then
            iItemDiscount = iItemHighDiscount
        ElseIf cOrderDetails.iTotalItemCount > iItemsLowThreshold Then
            iItemDiscount = iItemsLowDiscount
        Else
            iItemDiscount = 0
        End If
    End Sub
End Class
