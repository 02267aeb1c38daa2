''' <summary>
''' The order: the regular items, each department's promoted items, and the totals. Money keeps its
''' fractions, so 101 less 10% is 90.9.
''' </summary>
Public Class OrderDetails
    Public iGenItemCount As Integer
    Public iGenSum As Decimal
    Public iLightItemCount, iPlumbingItemCount, iCapenterItemCount As Integer
    Public iLightSumBefore, iPlumbingBefore, iCarpenterBefore As Decimal
    Public iLightSumAfter, iPlumbingAfter, iCarpenterAfter As Decimal
    Public iLightningDiscount, iPlumbingDiscount, iCarpenterDiscount As Decimal
    Public iTotalItemCount As Integer
    Public iDepartmentDiscount As Decimal
    Public iSumNoDiscount As Decimal
    Public iTotalDiscount As Decimal
    Public iSumAfterDiscount As Decimal
    Private iItemPercent As Integer
    Private bHasSpecial As Boolean
    Private iSpecialPercent As Integer

    Public Sub SetGeneral(iSum As Decimal, iCount As Integer)
        iGenSum = iSum
        iGenItemCount = iCount
    End Sub

    ''' <summary>
    ''' Sums and counts come in the order Lighting, Plumbing, Carpentery; the percentages in the
    ''' order Lighting, Carpentery, Plumbing.
    ''' </summary>
    Public Sub SetDepartments(iLightSum As Decimal, iPlumbingSum As Decimal, iCarpenterSum As Decimal,
                              iLightCount As Integer, iPlumbingCount As Integer, iCarpenterCount As Integer,
                              iLightPercent As Integer, iCarpenterPercent As Integer, iPlumbingPercent As Integer)
        iLightSumBefore = iLightSum
        iPlumbingBefore = iPlumbingSum
        iCarpenterBefore = iCarpenterSum
        iLightItemCount = iLightCount
        iPlumbingItemCount = iPlumbingCount
        iCapenterItemCount = iCarpenterCount
        iLightningDiscount = iLightSum * iLightPercent / 100
        iPlumbingDiscount = iPlumbingSum * iPlumbingPercent / 100
        iCarpenterDiscount = iCarpenterSum * iCarpenterPercent / 100
        iLightSumAfter = iLightSum - iLightningDiscount
        iPlumbingAfter = iPlumbingSum - iPlumbingDiscount
        iCarpenterAfter = iCarpenterSum - iCarpenterDiscount
        iDepartmentDiscount = iLightningDiscount + iPlumbingDiscount + iCarpenterDiscount
    End Sub

    Public Sub SetItems(iItemDiscount As Integer, bSpecial As Boolean)
        iItemPercent = iItemDiscount
        bHasSpecial = bSpecial
    End Sub

    Public Sub SetSpecials(iSpecialDiscount As Integer)
        iSpecialPercent = iSpecialDiscount
    End Sub

    ''' <summary>
    ''' Works out the totals. With a special sale, its percentage of the whole sum; without one, the
    ''' department discounts and then the item-count percentage of what is left. A member then gets
    ''' the membership percentage of what is left after that.
    ''' </summary>
    Public Sub SetMember(bMember As Boolean, iMembership As Integer)
        iSumNoDiscount = iGenSum + iLightSumBefore + iPlumbingBefore + iCarpenterBefore
        If bHasSpecial Then
            iTotalDiscount = iSumNoDiscount * iSpecialPercent / 100
        Else
            iTotalDiscount = iDepartmentDiscount
            iTotalDiscount += (iSumNoDiscount - iTotalDiscount) * iItemPercent / 100
        End If
        If bMember Then iTotalDiscount += (iSumNoDiscount - iTotalDiscount) * iMembership / 100
        iSumAfterDiscount = iSumNoDiscount - iTotalDiscount
    End Sub
End Class
