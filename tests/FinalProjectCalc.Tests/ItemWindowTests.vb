''' <summary>
''' Checks the department item windows and their update dialogs. Quantities typed into the rows give
''' line totals and a sum. OK hands the item count and sum to the main window, which takes the
''' department percentage off. The update dialogs rename and reprice rows through the shared name
''' and price arrays. The item windows are reached either from the departments window or straight
''' from the main menus, and each modal window is answered from a WhenShown callback.
''' </summary>
Public Class ItemWindowTests

    <Fact>
    Sub SelectItems_HandsTheDepartmentsItemsToTheMainWindow()
        Using frmMain = NewMainPage()
            Dim sLineTotal As String = Nothing, sSum As String = Nothing
            WhenShown(Of ItemPickCategories)(
                Sub(frmDepartments)
                    frmDepartments.Lighting.PerformClick()
                    ' Once the Lighting click returns, exactly one LightningItems window is
                    ' expected to be open.
                    Dim frmItems = Application.OpenForms.OfType(Of LightningItems)().Single()
                    frmItems.txtItem1.Text = "3"
                    frmItems.txtItem4.Text = "1"
                    frmItems.btnCalc.PerformClick()
                    ' Three of row one give 1560, so that item costs 520. One of row four brings
                    ' the sum to 1649, so that item costs 89.
                    sLineTotal = frmItems.lTotel1.Text
                    sSum = frmItems.lSumTotal.Text
                    frmItems.btnOK.PerformClick()
                    frmDepartments.Back.PerformClick()
                End Sub)
            frmMain.SetCategories.PerformClick()
            Assert.Equal({"1560", "1649"}, {sLineTotal, sSum})
            ' Four items and 1649 replace the starting 2 and 101, and 10% off 1649 (164.9) leaves
            ' 1484.1.
            Assert.Equal({"4", "1649", "1484.1"}, {frmMain.LightingItems.Text, frmMain.LightingSum.Text, frmMain.LightingTotal.Text})
        End Using
    End Sub

    <Fact>
    Sub PromotedItemsMenu_ShowsWhatTheItemWindowHandsBack()
        Using frmMain = NewMainPage()
            WhenShown(Of PlumbingItems)(Sub(frmItems)
                                            frmItems.txtItem1.Text = "2"
                                            frmItems.txtItem4.Text = "1"
                                            frmItems.btnOK.PerformClick()
                                        End Sub)
            frmMain.PlumbingToolStripMenuItem.PerformClick()
            ' Two of row one and one of row four come to 330 over 3 items; 30% of that is 99,
            ' which leaves 231.
            Assert.Equal({"3", "330", "30%", "231"}, {frmMain.PlumbingItems.Text, frmMain.PlumbingSum.Text, frmMain.PlumbingDiscount.Text, frmMain.PlumbingTotal.Text})
            frmMain.btnCalc.PerformClick()
            ' 500 general, 101 lighting, 200 electricity and the new 330 make 1131. The sale is
            ' still on, so the special panel shows it.
            Assert.Equal("sum: 1131", frmMain.lSumSpecial.Text)
        End Using
    End Sub

    <Fact>
    Sub UpdateItems_RepricesTheOpenItemWindow()
        Using frmMain = NewMainPage()
            Dim sRow As String() = Nothing
            WhenShown(Of LightningItems)(
                Sub(frmItems)
                    frmItems.txtItem1.Text = "2"
                    WhenShown(Of UpdateLightning)(Sub(dlg)
                                                      dlg.tName1.Text = "Desk lamp"
                                                      dlg.tPrice1.Text = "600"
                                                      dlg.btnOK.PerformClick()
                                                  End Sub)
                    ' This opens the update dialog over the item window. Its answer was queued
                    ' just above, while the quantity 2 is already in row one.
                    frmItems.btnUpdate.PerformClick()
                    ' Row one takes the new name and price. Because ShowPromotedItems re-types the
                    ' quantity 2, its line total becomes 1200. Row two was left blank in the
                    ' dialog, so it keeps its name and its price of 110.
                    sRow = {frmItems.lName1.Text, frmItems.lItem1.Text, frmItems.lTotel1.Text, frmItems.lName2.Text, frmItems.lItem2.Text}
                    frmItems.btnOK.PerformClick()
                End Sub)
            frmMain.LightingToolStripMenuItem.PerformClick()
            Assert.Equal({"Desk lamp", "600", "1200", "Outdoor solar Led Strip", "110"}, sRow)
            ' Only row one has a quantity, so the sum handed back is 2 × 600.
            Assert.Equal("1200", frmMain.LightingSum.Text)
        End Using
    End Sub

    <Fact>
    Sub UpdateMenu_StoresForLaterWindows_AndRefusesAPriceThatIsNoNumber()
        Using frmMain = NewMainPage()
            Dim bStillOpen As Boolean
            WhenShown(Of UpdatePlumbing)(Sub(dlg)
                                             dlg.tPrice3.Text = "x"
                                             CloseNextMessage()
                                             ' The price x fails the check, so SavePromotedItems
                                             ' stores nothing and returns False. The dialog stays
                                             ' open for the second try with 20.
                                             dlg.btnOK.PerformClick()
                                             bStillOpen = dlg.Visible
                                             dlg.tPrice3.Text = "20"
                                             dlg.btnOK.PerformClick()
                                         End Sub)
            frmMain.UpdatePlumbingToolStripMenuItem1.PerformClick()
            Assert.Equal(1, iMessagesClosed)
            Assert.True(bStillOpen)
            Dim sRow As String() = Nothing
            WhenShown(Of PlumbingItems)(Sub(frmItems)
                                            frmItems.txtItem3.Text = "2"
                                            ' Read right after typing 2. The row's name is still
                                            ' the one the window was designed with, because no
                                            ' name was stored for it. The stored price 20 shows,
                                            ' and 2 × 20 gives 40.
                                            sRow = {frmItems.lName3.Text, frmItems.lItem3.Text, frmItems.lTotel3.Text}
                                            frmItems.Close()
                                        End Sub)
            frmMain.PlumbingToolStripMenuItem.PerformClick()
            Assert.Equal({"PVC Pipe 3/4"" ", "20", "40"}, sRow)
            ' Closed without OK, the window hands nothing back.
            Assert.Equal("300", frmMain.PlumbingSum.Text)
        End Using
    End Sub
End Class
