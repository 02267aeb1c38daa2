Public Class ItemWindowTests

    <Fact>
    Sub SelectItems_HandsTheDepartmentsItemsToTheMainWindow()
        Using frmMain = NewMainPage()
            Dim sLineTotal As String = Nothing, sSum As String = Nothing
            WhenShown(Of ItemPickCategories)(
                Sub(frmDepartments)
                    frmDepartments.Lighting.PerformClick()
                    Dim frmItems = Application.OpenForms.OfType(Of LightningItems)().Single()
                    frmItems.txtItem1.Text = "3"
                    frmItems.txtItem4.Text = "1"
                    frmItems.btnCalc.PerformClick()
                    sLineTotal = frmItems.lTotel1.Text
                    sSum = frmItems.lSumTotal.Text
                    frmItems.btnOK.PerformClick()
                    frmDepartments.Back.PerformClick()
                End Sub)
            frmMain.SetCategories.PerformClick()
            Assert.Equal({"1560", "1649"}, {sLineTotal, sSum})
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
            Assert.Equal({"3", "330", "30%", "231"}, {frmMain.PlumbingItems.Text, frmMain.PlumbingSum.Text, frmMain.PlumbingDiscount.Text, frmMain.PlumbingTotal.Text})
            frmMain.btnCalc.PerformClick()
            Assert.Equal("sum: 1131", frmMain.lSumSpecial.Text)
        End Using
    End Sub
End Class
