''' <summary>
''' Runs the main window of a discount calculator. Dialogs opened from buttons or menus leave
''' percentages, counts and sums in the shared cDiscountDetails and cOrderDetails objects, and this
''' window copies them into its labels. The labels then act as the working store: SetDiscountClass
''' parses them back into cDiscountDetails, SetOrderDetails pushes them into cOrderDetails, and
''' UpdateDepartments computes each department's discounted total. calcDiscount repeats that chain
''' for the Calculate button and shows the sum, discount and total in either the regular or the
''' special-sale labels. The Electricity controls hold the carpentry department's values throughout.
''' </summary>
Public Class mainPage

    Private Sub SetCategories_Click(sender As Object, e As EventArgs) Handles SetCategories.Click
        Dim CategoriesForm As New ItemPickCategories
        CategoriesForm.Activate()
        CategoriesForm.ShowDialog()
        ' bOK is read as the dialog left it, and ShowDepartments runs only when it is True.
        If bOK Then ShowDepartments()
    End Sub
    ''' <summary>
    ''' Shows in each department's row what the Departments window or an item window handed back.
    ''' </summary>
    Private Sub ShowDepartments()
        ' UpdateDepartments parses these labels back, so they must be filled before it runs. The
        ' Electricity label takes the carpentry discount, matching how SetDiscountClass reads it.
        LightingDiscount.Text = glbls.cDiscountDetails.iLightingDiscount & "%"
        ElectricityDiscount.Text = glbls.cDiscountDetails.iCarpenteryDiscount & "%"
        PlumbingDiscount.Text = glbls.cDiscountDetails.iPlumbingDiscount & "%"
        LightingItems.Text = glbls.cOrderDetails.iLightItemCount
        LightingSum.Text = glbls.cOrderDetails.iLightSumBefore
        PlumbingItems.Text = glbls.cOrderDetails.iPlumbingItemCount
        PlumbingSum.Text = glbls.cOrderDetails.iPlumbingBefore
        electricityitems.Text = glbls.cOrderDetails.iCapenterItemCount
        ElectricitySum.Text = glbls.cOrderDetails.iCarpenterBefore
        UpdateDepartments()
        glbls.cOrderDetails.SetGeneral(txtRegSum.Text, txtRegAmount.Text)
    End Sub
    Private Sub SetItemNumber_Click(sender As Object, e As EventArgs) Handles SetItemNumber.Click
        Dim ItemNumberForm As New SetDiscounts
        ItemNumberForm.Activate()
        ItemNumberForm.ShowDialog()
        UpdateDiscounts()
    End Sub
    Private Sub UpdateDiscounts()
        ' SetDiscountClass recovers both tier percentages from these labels through GetFirstWord
        ' and NoPrecentMark, so the percentage has to stay the first word of the text.
        NumberOfItemsOne.Text = glbls.cDiscountDetails.iItemsLowDiscount & "% discount" & " for over " & glbls.cDiscountDetails.iItemsLowThreshold & " Items"
        NumberOfItemsDiscountTwo.Text = glbls.cDiscountDetails.iItemHighDiscount & "% discount" & " for over " & glbls.cDiscountDetails.iItemsHighThreshold & " Items"
        ' This label is display only. SetMember takes iMembership straight from cDiscountDetails.
        Memebership.Text = glbls.cDiscountDetails.iMembership & "% discount for memberships card holders"
    End Sub
    Private Sub SetSpecial_Click(sender As Object, e As EventArgs) Handles SetSpecial.Click
        Dim SpecialForm As New SetSale
        SpecialForm.Activate()
        ' On Cancel the label keeps its previous value.
        If SpecialForm.ShowDialog = DialogResult.OK Then
            If glbls.cDiscountDetails.bHasSpecial Then
                SpecialDiscount.Text = glbls.cDiscountDetails.iSpecialDiscount & "%"
            Else
                ' The literal "no" is the marker SetDiscountClass tests to clear the special, so
                ' both texts must match exactly.
                SpecialDiscount.Text = "no"
            End If
        End If
    End Sub
    Private Sub ByDepartmentToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ByDepartmentToolStripMenuItem.Click
        SetCategories_Click(sender, e)
    End Sub
    Private Sub ByItemNumberToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ByItemNumberToolStripMenuItem.Click
        SetItemNumber_Click(sender, e)
    End Sub
    Private Sub SpecialSaleToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SpecialSaleToolStripMenuItem.Click
        SetSpecial_Click(sender, e)

    End Sub
    Private Sub LightingToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LightingToolStripMenuItem.Click
        ShowItems(New LightningItems)
    End Sub
    Private Sub PlumbingToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PlumbingToolStripMenuItem.Click
        ShowItems(New PlumbingItems)
    End Sub
    Private Sub CarpernteryToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CarpernteryToolStripMenuItem.Click
        ShowItems(New CarpentaryItems)
    End Sub
    ''' <summary>
    ''' Shared by the three department menus. The form is modal, so ShowDepartments runs only after
    ''' it closes.
    ''' </summary>
    Private Sub ShowItems(frmItems As Form)
        ' Only the item window's OK sets bOK, and with it hands over the department's count and sum.
        bOK = False
        frmItems.ShowDialog()
        If bOK Then ShowDepartments()
    End Sub
    Private Sub UpdateLightingToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UpdateLightingToolStripMenuItem.Click
        ' The update dialogs hand nothing back to this window, and no labels are refreshed after
        ' they close.
        Dim frmUpdate As New UpdateLightning
        frmUpdate.ShowDialog()
    End Sub
    Private Sub UpdateCarpenteryToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UpdateCarpenteryToolStripMenuItem.Click
        Dim frmUpdate As New CarpenteryUpdate
        frmUpdate.ShowDialog()
    End Sub
    Private Sub UpdatePlumbingToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles UpdatePlumbingToolStripMenuItem1.Click
        Dim frmUpdate As New UpdatePlumbing
        frmUpdate.ShowDialog()
    End Sub
    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem.Click
        Dim frmAbout As New AboutBox1
        frmAbout.Activate()
        frmAbout.ShowDialog()
    End Sub
    Private Sub SetDiscountClass()
        With cDiscountDetails

            .iLightingDiscount = .NoPrecentMark(LightingDiscount.Text)
            .iPlumbingDiscount = .NoPrecentMark(PlumbingDiscount.Text)
            .iCarpenteryDiscount = .NoPrecentMark(ElectricityDiscount.Text)
            ' The total is the general amount plus the three department counts, e.g. 2 + 3 + 1 + 4
            ' = 10. CInt throws if any of these texts is empty or not a number.
            cOrderDetails.iGenItemCount = txtRegAmount.Text
            cOrderDetails.iTotalItemCount = CInt(txtRegAmount.Text) + CInt(LightingItems.Text) + CInt(PlumbingItems.Text) + CInt(electricityitems.Text)
            ' Any text other than "no" is treated as a percentage and parsed.
            If SpecialDiscount.Text = "no" Then
                .bHasSpecial = False
                .iSpecialDiscount = 0
            Else
                .bHasSpecial = True
                .iSpecialDiscount = .NoPrecentMark(SpecialDiscount.Text)
            End If
            .bMembership = membership.Checked
            ' The tier percentages come from the label text, not from the dialog's stored values.
            .iItemsLowDiscount = .NoPrecentMark(.GetFirstWord(NumberOfItemsOne.Text))
            .iItemHighDiscount = .NoPrecentMark(.GetFirstWord(NumberOfItemsDiscountTwo.Text))

            ' Called last, once the total item count and both tier percentages are stored.
            ' SetOrderDetails then passes on its iItemDiscount.
            .SetItemDiscount()
        End With
    End Sub
    Private Sub SetOrderDetails()
        ' The sums and counts go in the order lighting, plumbing, carpentry, but the discounts go
        ' lighting, carpentry, plumbing.
        cOrderDetails.SetDepartments(LightingSum.Text, PlumbingSum.Text, ElectricitySum.Text, LightingItems.Text, PlumbingItems.Text, electricityitems.Text, cDiscountDetails.iLightingDiscount, cDiscountDetails.iCarpenteryDiscount, cDiscountDetails.iPlumbingDiscount)
        cOrderDetails.SetGeneral(txtRegSum.Text, txtRegAmount.Text)
        cOrderDetails.SetItems(cDiscountDetails.iItemDiscount, cDiscountDetails.bHasSpecial)
        cOrderDetails.SetSpecials(cDiscountDetails.iSpecialDiscount)

    End Sub
    Private Sub UpdateDepartments()
        SetDiscountClass()
        SetOrderDetails()
        ' Label text is converted implicitly to numbers here. For example, a sum of 200 with a 15%
        ' discount gives 200 - 30 = 170.
        LightingTotal.Text = LightingSum.Text - (LightingSum.Text * cDiscountDetails.iLightingDiscount / 100)
        PlumbingTotal.Text = PlumbingSum.Text - (PlumbingSum.Text * cDiscountDetails.iPlumbingDiscount / 100)
        ElectricityTotal.Text = ElectricitySum.Text - (ElectricitySum.Text * cDiscountDetails.iCarpenteryDiscount / 100)
        cOrderDetails.iLightSumAfter = LightingTotal.Text
        cOrderDetails.iPlumbingAfter = PlumbingTotal.Text
        cOrderDetails.iCarpenterAfter = ElectricityTotal.Text
        ' A department's discount is its sum before minus its sum after, e.g. 200 - 170 = 30. The
        ' three are added into iDepartmentDiscount.
        cOrderDetails.iLightningDiscount = cOrderDetails.iLightSumBefore - cOrderDetails.iLightSumAfter
        cOrderDetails.iPlumbingDiscount = cOrderDetails.iPlumbingBefore - cOrderDetails.iPlumbingAfter
        cOrderDetails.iCarpenterDiscount = cOrderDetails.iCarpenterBefore - cOrderDetails.iCarpenterAfter
        cOrderDetails.iDepartmentDiscount = cOrderDetails.iLightningDiscount + cOrderDetails.iPlumbingDiscount + cOrderDetails.iCarpenterDiscount
        cOrderDetails.SetGeneral(txtRegSum.Text, txtRegAmount.Text)
    End Sub
    Private Sub calcDiscount()

        SetDiscountClass()
        SetOrderDetails()
        ' Without a special, the department totals are recomputed and the result goes to the
        ' regular labels, while the special labels are cleared.
        If cDiscountDetails.bHasSpecial = False Then    ''a special is not selected
            lDiscountSpecial.Text = ""
            lSumSpecial.Text = ""
            lTotalSpecial.Text = ""
            UpdateDepartments()
            cOrderDetails.SetItems(cDiscountDetails.iItemDiscount, cDiscountDetails.bHasSpecial)
            cOrderDetails.SetMember(membership.Checked, cDiscountDetails.iMembership)
            sum.Text = "Sum: " & cOrderDetails.iSumNoDiscount
            discount.Text = "Discount: " & cOrderDetails.iTotalDiscount
            SumAfterDiscount.Text = "Total: " & cOrderDetails.iSumAfterDiscount
        Else
            sum.Text = ""
            discount.Text = ""
            SumAfterDiscount.Text = ""
            ' Parses the special percentage again from the label before handing it to SetSpecials.
            cDiscountDetails.iSpecialDiscount = cDiscountDetails.NoPrecentMark(SpecialDiscount.Text)
            cOrderDetails.SetSpecials(cDiscountDetails.iSpecialDiscount)
            cOrderDetails.SetMember(membership.Checked, cDiscountDetails.iMembership)
            lSumSpecial.Text = "sum: " & cOrderDetails.iSumNoDiscount
            lDiscountSpecial.Text = "Discount: " & cOrderDetails.iTotalDiscount
            lTotalSpecial.Text = "Total: " & cOrderDetails.iSumAfterDiscount
        End If

    End Sub
    Private Sub btnCalc_Click(sender As Object, e As EventArgs) Handles btnCalc.Click
        calcDiscount()
    End Sub

    Private Sub mainPage_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Loads the shared objects from the labels' initial texts, so those texts must already
        ' parse as numbers.
        SetDiscountClass()
        SetOrderDetails()
    End Sub
End Class
