''' <summary>
''' Drives the department-change, discount-setting, special-sale and about dialogs through their
''' buttons and checks what reaches the main window, the departments window and the shared discount
''' details. A click that opens a modal dialog returns only after the dialog closes, so each test
''' queues its answers with WhenShown before that click. The answers note what they see in locals,
''' and the asserts run after the click returns. A refused entry is tested by queuing
''' CloseNextMessage before pressing OK, reading Visible to show the dialog stayed open, and then
''' cancelling.
''' </summary>
Public Class DialogTests

    <Fact>
    Sub ChangeButtons_SetTheirOwnDepartmentsDiscount()
        Using frmMain = NewMainPage()
            Dim sShown As String = Nothing
            ' The departments window is answered inside the main window's menu click, and each
            ' CategoryChange answer is queued just before the button that opens it, so the two
            ' answers go to the two dialogs in turn.
            WhenShown(Of ItemPickCategories)(
                Sub(frmDepartments)
                    WhenShown(Of CategoryChange)(Sub(dlg)
                                                     dlg.txtDiscount.Text = "15"
                                                     dlg.btnOK.PerformClick()
                                                 End Sub)
                    frmDepartments.LightingChange.PerformClick()
                    ' Read as soon as the first change returns, before the second change or Back
                    ' can touch the label.
                    sShown = frmDepartments.LightingDiscount.Text
                    WhenShown(Of CategoryChange)(Sub(dlg)
                                                     dlg.txtDiscount.Text = "25"
                                                     dlg.btnOK.PerformClick()
                                                 End Sub)
                    frmDepartments.ElectricityChange.PerformClick()
                    frmDepartments.Back.PerformClick()
                End Sub)
            frmMain.ByDepartmentToolStripMenuItem.PerformClick()
            Assert.Equal("15%", sShown)
            ' Lighting 101 less 15% (15.15) is 85.85 and electricity 200 less 25% (50) is 150;
            ' plumbing keeps its 30%, so 300 gives 210.
            Assert.Equal({"15%", "85.85", "25%", "150", "30%", "210"},
                         {frmMain.LightingDiscount.Text, frmMain.LightingTotal.Text, frmMain.ElectricityDiscount.Text, frmMain.ElectricityTotal.Text, frmMain.PlumbingDiscount.Text, frmMain.PlumbingTotal.Text})
        End Using
    End Sub

    <Fact>
    Sub CategoryChange_RefusesText_AndCancelChangesNothing()
        ' Here the departments window is shown directly rather than from the menu, so its change
        ' button can be clicked from the test itself.
        Using frmMain = NewMainPage(), frmDepartments As New ItemPickCategories
            frmDepartments.Show()
            Dim bStillOpen As Boolean
            WhenShown(Of CategoryChange)(Sub(dlg)
                                             dlg.txtDiscount.Text = "abc"
                                             CloseNextMessage()
                                             ' OK with text shows the message but sets no
                                             ' DialogResult, so once the message is closed the
                                             ' dialog is still visible when Visible is read.
                                             dlg.btnOK.PerformClick()
                                             bStillOpen = dlg.Visible
                                             dlg.btnCancel.PerformClick()
                                         End Sub)
            frmDepartments.PlumbingChange.PerformClick()
            Assert.Equal(1, iMessagesClosed)
            Assert.True(bStillOpen)
            ' Cancel stores nothing, so the departments window's plumbing label still reads 25%
            ' and the shared plumbing percentage keeps its 30.
            Assert.Equal("25%", frmDepartments.PlumbingDiscount.Text)
            Assert.Equal(30, cDiscountDetails.iPlumbingDiscount)
        End Using
    End Sub

    <Fact>
    Sub SetDiscounts_RewritesTheLabels_AndCalculateUsesThem()
        Using frmMain = NewMainPage()
            ' All five boxes hold numbers, so OK stores every one of them before the menu click
            ' returns.
            WhenShown(Of SetDiscounts)(Sub(dlg)
                                           dlg.txtLowDiscount.Text = "8"
                                           dlg.txtLowItems.Text = "3"
                                           dlg.txtHighDiscount.Text = "12"
                                           dlg.txtHighItems.Text = "10"
                                           dlg.txtMembership.Text = "20"
                                           dlg.btnOK.PerformClick()
                                       End Sub)
            frmMain.ByItemNumberToolStripMenuItem.PerformClick()
            Assert.Equal({"8% discount for over 3 Items", "12% discount for over 10 Items", "20% discount for memberships card holders"},
                         {frmMain.NumberOfItemsOne.Text, frmMain.NumberOfItemsDiscountTwo.Text, frmMain.Memebership.Text})
            ' 1101 less 140.1 by department is 960.9; 12% of it for 17 items, then 20% for a member.
            frmMain.SpecialDiscount.Text = "no"
            frmMain.membership.Checked = True
            ' Department discounts of 140.1, plus 12% of 960.9 (115.308), make 255.408 and leave
            ' 845.592. The member's 20% of that is 169.1184, so the discount is 424.5264.
            frmMain.btnCalc.PerformClick()
            Assert.Equal({"Discount: 424.5264", "Total: 676.4736"}, {frmMain.discount.Text, frmMain.SumAfterDiscount.Text})
        End Using
    End Sub

    <Fact>
    Sub SetDiscounts_RefusesAnEmptyBox_AndStoresNothing()
        Using frmMain = NewMainPage()
            Dim bStillOpen As Boolean
            WhenShown(Of SetDiscounts)(Sub(dlg)
                                           dlg.txtLowDiscount.Text = "8"
                                           dlg.txtLowItems.Text = ""
                                           CloseNextMessage()
                                           ' SetDiscounts checks every box before it writes any
                                           ' field, so the empty threshold stops it and the 8
                                           ' typed above is not stored either.
                                           dlg.btnOK.PerformClick()
                                           bStillOpen = dlg.Visible
                                           dlg.btnCancel.PerformClick()
                                       End Sub)
            frmMain.SetItemNumber.PerformClick()
            Assert.Equal(1, iMessagesClosed)
            Assert.True(bStillOpen)
            ' Both fives predate the dialog: the percentage read from the main window's label at
            ' start, and the threshold's initial value.
            Assert.Equal({5, 5}, {cDiscountDetails.iItemsLowDiscount, cDiscountDetails.iItemsLowThreshold})
        End Using
    End Sub

    <Fact>
    Sub SetSale_OnAndOff_ChoosesThePanel()
        Using frmMain = NewMainPage()
            ' The sale is on at start, so Load checks the box and only the percentage needs
            ' typing.
            WhenShown(Of SetSale)(Sub(dlg)
                                      dlg.txtSpecial.Text = "30"
                                      dlg.btnOK.PerformClick()
                                  End Sub)
            frmMain.SetSpecial.PerformClick()
            Assert.Equal("30%", frmMain.SpecialDiscount.Text)
            frmMain.btnCalc.PerformClick()
            ' 30% of 1101 is 330.3, leaving 770.7. The special panel's sum label starts with a
            ' lower-case s.
            Assert.Equal({"sum: 1101", "Discount: 330.3", "Total: 770.7"}, {frmMain.lSumSpecial.Text, frmMain.lDiscountSpecial.Text, frmMain.lTotalSpecial.Text})
            WhenShown(Of SetSale)(Sub(dlg)
                                      ' Load checked the box from the stored flag, so it is
                                      ' unchecked here to turn the sale off.
                                      dlg.chkSpecial.Checked = False
                                      dlg.btnOK.PerformClick()
                                  End Sub)
            frmMain.SpecialSaleToolStripMenuItem.PerformClick()
            Assert.Equal("no", frmMain.SpecialDiscount.Text)
            frmMain.btnCalc.PerformClick()
            ' Without the sale, the regular panel shows the same 236.19 as a plain calculation,
            ' and the special panel's sum label is cleared.
            Assert.Equal({"Sum: 1101", "Discount: 236.19", "Total: 864.81", ""}, {frmMain.sum.Text, frmMain.discount.Text, frmMain.SumAfterDiscount.Text, frmMain.lSumSpecial.Text})
        End Using
    End Sub

    <Fact>
    Sub SetSale_RefusesText_AndCancelKeepsTheLabel()
        Using frmMain = NewMainPage()
            Dim bStillOpen As Boolean
            WhenShown(Of SetSale)(Sub(dlg)
                                      dlg.txtSpecial.Text = "abc"
                                      CloseNextMessage()
                                      dlg.btnOK.PerformClick()
                                      bStillOpen = dlg.Visible
                                      ' With the box unchecked, OK would skip the number check, so
                                      ' the dialog is cancelled and nothing is stored.
                                      dlg.chkSpecial.Checked = False
                                      dlg.btnCancel.PerformClick()
                                  End Sub)
            frmMain.SetSpecial.PerformClick()
            Assert.Equal(1, iMessagesClosed)
            Assert.True(bStillOpen)
            ' Cancel never reaches the code in btnOK_Click, so the label keeps its starting 50%
            ' and the sale flag stays on.
            Assert.Equal("50%", frmMain.SpecialDiscount.Text)
            Assert.True(cDiscountDetails.bHasSpecial)
        End Using
    End Sub

    <Fact>
    Sub About_ShowsTheNameAndVersion()
        ' Show rather than ShowDialog runs Load and returns at once, so the labels can be read
        ' straight away.
        Using frmAbout As New AboutBox1
            frmAbout.Show()
            Assert.Equal(FinalProjectCalc.My.Application.Info.ProductName, frmAbout.LabelProductName.Text)
            Assert.Equal("Version " & FinalProjectCalc.My.Application.Info.Version.ToString, frmAbout.LabelVersion.Text)
        End Using
    End Sub
End Class
