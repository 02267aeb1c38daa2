''' <summary>
''' Checks the main window's starting figures and Calculate on both panels, then the discount and
''' order classes on their own. Calculate fills the special panel while the sale label holds a
''' percentage and the regular panel once it reads no, and the tests expect the other panel to be
''' empty. Ticking membership adds its percentage of what is left. The last tests call
''' DiscountDetails and OrderDetails directly with small numbers, so each rule can be traced by
''' hand.
''' </summary>
Public Class MainPageTests

    <Fact>
    Sub Start_LoadsTheStartingFigures()
        Using frmMain = NewMainPage()
            Assert.Equal("Retail Discount Calculator", frmMain.Text)
            ' General 500 over 11 items plus departments of 101, 200 and 300 at 10%, 20% and 30%
            ' make 1101. The sale starts at 50%.
            Assert.Equal({"11", "500", "2", "101", "10%", "1", "200", "20%", "3", "300", "30%", "50%"},
                         {frmMain.txtRegAmount.Text, frmMain.txtRegSum.Text, frmMain.LightingItems.Text, frmMain.LightingSum.Text, frmMain.LightingDiscount.Text,
                          frmMain.electricityitems.Text, frmMain.ElectricitySum.Text, frmMain.ElectricityDiscount.Text,
                          frmMain.PlumbingItems.Text, frmMain.PlumbingSum.Text, frmMain.PlumbingDiscount.Text, frmMain.SpecialDiscount.Text})
            Assert.Equal("5% discount for over 5 items", frmMain.NumberOfItemsOne.Text)
            Assert.Equal("10% discount for over 15 items", frmMain.NumberOfItemsDiscountTwo.Text)
            ' Load read the labels into the order: 17 items, so the high item-count discount.
            Assert.Equal(17, cOrderDetails.iTotalItemCount)
            ' The 17 items are 11 + 2 + 1 + 3, which is over the high threshold of 15, so the 10
            ' read from the second label applies.
            Assert.Equal(10, cDiscountDetails.iItemDiscount)
            Assert.True(cDiscountDetails.bHasSpecial)
        End Using
    End Sub

    <Fact>
    Sub Calculate_WithSpecial_FillsTheSpecialPanel()
        Using frmMain = NewMainPage()
            frmMain.btnCalc.PerformClick()
            ' 50% of 1101 is 550.5 for both the discount and the total, and the regular panel
            ' stays empty.
            Assert.Equal({"sum: 1101", "Discount: 550.5", "Total: 550.5", "", "", ""},
                         {frmMain.lSumSpecial.Text, frmMain.lDiscountSpecial.Text, frmMain.lTotalSpecial.Text, frmMain.sum.Text, frmMain.discount.Text, frmMain.SumAfterDiscount.Text})
            frmMain.membership.Checked = True
            frmMain.btnCalc.PerformClick()
            ' The member's 10% is taken from what is left: 550.5 plus 55.05 is 605.55, leaving
            ' 495.45.
            Assert.Equal({"Discount: 605.55", "Total: 495.45"}, {frmMain.lDiscountSpecial.Text, frmMain.lTotalSpecial.Text})
        End Using
    End Sub

    <Fact>
    Sub Calculate_WithoutSpecial_FillsTheRegularPanel()
        Using frmMain = NewMainPage()
            frmMain.SpecialDiscount.Text = "no"
            frmMain.btnCalc.PerformClick()
            ' Department discounts of 10.1 + 40 + 90 = 140.1 leave 960.9. The 10% for 17 items is
            ' 96.09, so 236.19 in all.
            Assert.Equal({"Sum: 1101", "Discount: 236.19", "Total: 864.81", "", "", ""},
                         {frmMain.sum.Text, frmMain.discount.Text, frmMain.SumAfterDiscount.Text, frmMain.lSumSpecial.Text, frmMain.lDiscountSpecial.Text, frmMain.lTotalSpecial.Text})
            Assert.Equal({"90.9", "160", "210"}, {frmMain.LightingTotal.Text, frmMain.ElectricityTotal.Text, frmMain.PlumbingTotal.Text})
            frmMain.membership.Checked = True
            frmMain.btnCalc.PerformClick()
            ' The member's 10% of the 864.81 left is 86.481, giving 322.671 and 778.329.
            Assert.Equal({"Discount: 322.671", "Total: 778.329"}, {frmMain.discount.Text, frmMain.SumAfterDiscount.Text})
        End Using
    End Sub

    <Theory>
    <InlineData(5, 0)>
    <InlineData(15, 5)>
    <InlineData(16, 10)>
    Sub SetItemDiscount_TakesAPercentageOnlyOverItsThreshold(iItems As Integer, iExpected As Integer)
        ' SetItemDiscount reads the shared cOrderDetails, so the count is set there. The
        ' thresholds keep their initial 5 and 15.
        cOrderDetails = New OrderDetails With {.iTotalItemCount = iItems}
        Dim cDiscounts As New DiscountDetails With {.iItemsLowDiscount = 5, .iItemHighDiscount = 10}
        cDiscounts.SetItemDiscount()
        ' Both comparisons are strict: 5 is not over 5, and 15 is not over 15.
        Assert.Equal(iExpected, cDiscounts.iItemDiscount)
    End Sub

    <Fact>
    Sub LabelWords_GivePercentages()
        Dim cDiscounts As New DiscountDetails
        Assert.Equal(30, cDiscounts.NoPrecentMark("30%"))
        Assert.Equal("5%", cDiscounts.GetFirstWord("5% discount for over 5 items"))
    End Sub

    <Fact>
    Sub SetDepartments_KeepsEachValueWithItsDepartment()
        Dim cOrder As New OrderDetails
        ' Sums and counts: Lighting, Plumbing, Carpentery; percentages: Lighting, Carpentery, Plumbing.
        cOrder.SetDepartments(100, 200, 300, 1, 2, 3, 10, 20, 30)
        Assert.Equal({1, 2, 3}, {cOrder.iLightItemCount, cOrder.iPlumbingItemCount, cOrder.iCapenterItemCount})
        ' 10% of 100, 30% of 200 and 20% of 300 give discounts of 10, 60 and 60, which add up to
        ' 130.
        Assert.Equal({90D, 140D, 240D}, {cOrder.iLightSumAfter, cOrder.iPlumbingAfter, cOrder.iCarpenterAfter})
        Assert.Equal({10D, 60D, 60D, 130D}, {cOrder.iLightningDiscount, cOrder.iPlumbingDiscount, cOrder.iCarpenterDiscount, cOrder.iDepartmentDiscount})
    End Sub
End Class
