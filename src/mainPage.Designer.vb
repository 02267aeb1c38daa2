<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class mainPage
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(mainPage))
        Me.TypeOfDiscount = New System.Windows.Forms.Label()
        Me.Lighting = New System.Windows.Forms.Label()
        Me.electricity = New System.Windows.Forms.Label()
        Me.Plumbing = New System.Windows.Forms.Label()
        Me.NumberOfItemsOne = New System.Windows.Forms.Label()
        Me.NumberOfItemsDiscountTwo = New System.Windows.Forms.Label()
        Me.Memebership = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.SetSpecial = New System.Windows.Forms.Button()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.lTotalSpecial = New System.Windows.Forms.Label()
        Me.lDiscountSpecial = New System.Windows.Forms.Label()
        Me.lSumSpecial = New System.Windows.Forms.Label()
        Me.SpecialDiscount = New System.Windows.Forms.Label()
        Me.SpecialDiscountsLabel = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.PlumbingTotal = New System.Windows.Forms.Label()
        Me.ElectricityTotal = New System.Windows.Forms.Label()
        Me.LightingTotal = New System.Windows.Forms.Label()
        Me.PlumbingDiscount = New System.Windows.Forms.Label()
        Me.ElectricityDiscount = New System.Windows.Forms.Label()
        Me.LightingDiscount = New System.Windows.Forms.Label()
        Me.PlumbingSum = New System.Windows.Forms.Label()
        Me.ElectricitySum = New System.Windows.Forms.Label()
        Me.LightingSum = New System.Windows.Forms.Label()
        Me.PlumbingItems = New System.Windows.Forms.Label()
        Me.electricityitems = New System.Windows.Forms.Label()
        Me.LightingItems = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.lItemNumberDiscount = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.SumAfterDiscount = New System.Windows.Forms.Label()
        Me.discount = New System.Windows.Forms.Label()
        Me.sum = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.membership = New System.Windows.Forms.CheckBox()
        Me.AmountAfterItemCountDiscount = New System.Windows.Forms.Label()
        Me.ItemNumber = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.SetCategories = New System.Windows.Forms.Button()
        Me.SetItemNumber = New System.Windows.Forms.Button()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtRegAmount = New System.Windows.Forms.TextBox()
        Me.txtRegSum = New System.Windows.Forms.TextBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.mnMain = New System.Windows.Forms.MenuStrip()
        Me.mnSetDiscount = New System.Windows.Forms.ToolStripMenuItem()
        Me.ByDepartmentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ByItemNumberToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SpecialSaleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnEnterItems = New System.Windows.Forms.ToolStripMenuItem()
        Me.LightingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PlumbingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CarpernteryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnUpdatePromoted = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpdateLightingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpdateCarpenteryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpdatePlumbingToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnCalc = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.mnMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'TypeOfDiscount
        '
        Me.TypeOfDiscount.AutoSize = True
        Me.TypeOfDiscount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TypeOfDiscount.Location = New System.Drawing.Point(12, 22)
        Me.TypeOfDiscount.Name = "TypeOfDiscount"
        Me.TypeOfDiscount.Size = New System.Drawing.Size(111, 13)
        Me.TypeOfDiscount.TabIndex = 0
        Me.TypeOfDiscount.Text = "Regular Discounts"
        '
        'Lighting
        '
        Me.Lighting.AutoSize = True
        Me.Lighting.Location = New System.Drawing.Point(12, 50)
        Me.Lighting.Name = "Lighting"
        Me.Lighting.Size = New System.Drawing.Size(44, 13)
        Me.Lighting.TabIndex = 1
        Me.Lighting.Text = "Lighting"
        '
        'electricity
        '
        Me.electricity.AutoSize = True
        Me.electricity.Location = New System.Drawing.Point(12, 75)
        Me.electricity.Name = "electricity"
        Me.electricity.Size = New System.Drawing.Size(58, 13)
        Me.electricity.TabIndex = 2
        Me.electricity.Text = "Carpentery"
        '
        'Plumbing
        '
        Me.Plumbing.AutoSize = True
        Me.Plumbing.Location = New System.Drawing.Point(12, 99)
        Me.Plumbing.Name = "Plumbing"
        Me.Plumbing.Size = New System.Drawing.Size(50, 13)
        Me.Plumbing.TabIndex = 3
        Me.Plumbing.Text = "Plumbing"
        '
        'NumberOfItemsOne
        '
        Me.NumberOfItemsOne.AutoSize = True
        Me.NumberOfItemsOne.Location = New System.Drawing.Point(12, 140)
        Me.NumberOfItemsOne.Name = "NumberOfItemsOne"
        Me.NumberOfItemsOne.Size = New System.Drawing.Size(139, 13)
        Me.NumberOfItemsOne.TabIndex = 4
        Me.NumberOfItemsOne.Text = "5% discount for over 5 items"
        '
        'NumberOfItemsDiscountTwo
        '
        Me.NumberOfItemsDiscountTwo.AutoSize = True
        Me.NumberOfItemsDiscountTwo.Location = New System.Drawing.Point(12, 164)
        Me.NumberOfItemsDiscountTwo.Name = "NumberOfItemsDiscountTwo"
        Me.NumberOfItemsDiscountTwo.Size = New System.Drawing.Size(151, 13)
        Me.NumberOfItemsDiscountTwo.TabIndex = 5
        Me.NumberOfItemsDiscountTwo.Text = "10% discount for over 15 items"
        '
        'Memebership
        '
        Me.Memebership.AutoSize = True
        Me.Memebership.Location = New System.Drawing.Point(12, 193)
        Me.Memebership.Name = "Memebership"
        Me.Memebership.Size = New System.Drawing.Size(210, 13)
        Me.Memebership.TabIndex = 6
        Me.Memebership.Text = "10% discount for memberships card holders"
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.SetSpecial)
        Me.Panel1.Controls.Add(Me.Panel5)
        Me.Panel1.Controls.Add(Me.SpecialDiscount)
        Me.Panel1.Controls.Add(Me.SpecialDiscountsLabel)
        Me.Panel1.Location = New System.Drawing.Point(253, 26)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(192, 214)
        Me.Panel1.TabIndex = 7
        '
        'SetSpecial
        '
        Me.SetSpecial.Location = New System.Drawing.Point(15, 32)
        Me.SetSpecial.Name = "SetSpecial"
        Me.SetSpecial.Size = New System.Drawing.Size(117, 25)
        Me.SetSpecial.TabIndex = 13
        Me.SetSpecial.Text = "Set Special Discount"
        Me.SetSpecial.UseVisualStyleBackColor = True
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel5.Controls.Add(Me.lTotalSpecial)
        Me.Panel5.Controls.Add(Me.lDiscountSpecial)
        Me.Panel5.Controls.Add(Me.lSumSpecial)
        Me.Panel5.Location = New System.Drawing.Point(-1, 137)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(191, 75)
        Me.Panel5.TabIndex = 12
        '
        'lTotalSpecial
        '
        Me.lTotalSpecial.AutoSize = True
        Me.lTotalSpecial.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTotalSpecial.Location = New System.Drawing.Point(78, 55)
        Me.lTotalSpecial.Name = "lTotalSpecial"
        Me.lTotalSpecial.Size = New System.Drawing.Size(55, 15)
        Me.lTotalSpecial.TabIndex = 11
        Me.lTotalSpecial.Text = "Total: 0"
        '
        'lDiscountSpecial
        '
        Me.lDiscountSpecial.AutoSize = True
        Me.lDiscountSpecial.Location = New System.Drawing.Point(78, 29)
        Me.lDiscountSpecial.Name = "lDiscountSpecial"
        Me.lDiscountSpecial.Size = New System.Drawing.Size(61, 13)
        Me.lDiscountSpecial.TabIndex = 10
        Me.lDiscountSpecial.Text = "Discount: 0"
        '
        'lSumSpecial
        '
        Me.lSumSpecial.AutoSize = True
        Me.lSumSpecial.Location = New System.Drawing.Point(78, 3)
        Me.lSumSpecial.Name = "lSumSpecial"
        Me.lSumSpecial.Size = New System.Drawing.Size(38, 13)
        Me.lSumSpecial.TabIndex = 9
        Me.lSumSpecial.Text = "sum: 0"
        '
        'SpecialDiscount
        '
        Me.SpecialDiscount.AutoSize = True
        Me.SpecialDiscount.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpecialDiscount.Location = New System.Drawing.Point(115, 114)
        Me.SpecialDiscount.Name = "SpecialDiscount"
        Me.SpecialDiscount.Size = New System.Drawing.Size(37, 16)
        Me.SpecialDiscount.TabIndex = 1
        Me.SpecialDiscount.Text = "50%"
        '
        'SpecialDiscountsLabel
        '
        Me.SpecialDiscountsLabel.AutoSize = True
        Me.SpecialDiscountsLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpecialDiscountsLabel.Location = New System.Drawing.Point(17, 73)
        Me.SpecialDiscountsLabel.Name = "SpecialDiscountsLabel"
        Me.SpecialDiscountsLabel.Size = New System.Drawing.Size(137, 16)
        Me.SpecialDiscountsLabel.TabIndex = 0
        Me.SpecialDiscountsLabel.Text = "Special Discounts:"
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.PlumbingTotal)
        Me.Panel2.Controls.Add(Me.ElectricityTotal)
        Me.Panel2.Controls.Add(Me.LightingTotal)
        Me.Panel2.Controls.Add(Me.PlumbingDiscount)
        Me.Panel2.Controls.Add(Me.ElectricityDiscount)
        Me.Panel2.Controls.Add(Me.LightingDiscount)
        Me.Panel2.Controls.Add(Me.PlumbingSum)
        Me.Panel2.Controls.Add(Me.ElectricitySum)
        Me.Panel2.Controls.Add(Me.LightingSum)
        Me.Panel2.Controls.Add(Me.PlumbingItems)
        Me.Panel2.Controls.Add(Me.electricityitems)
        Me.Panel2.Controls.Add(Me.LightingItems)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Location = New System.Drawing.Point(461, 28)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(518, 125)
        Me.Panel2.TabIndex = 8
        '
        'PlumbingTotal
        '
        Me.PlumbingTotal.AutoSize = True
        Me.PlumbingTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlumbingTotal.Location = New System.Drawing.Point(364, 85)
        Me.PlumbingTotal.Name = "PlumbingTotal"
        Me.PlumbingTotal.Size = New System.Drawing.Size(14, 13)
        Me.PlumbingTotal.TabIndex = 18
        Me.PlumbingTotal.Text = "0"
        '
        'ElectricityTotal
        '
        Me.ElectricityTotal.AutoSize = True
        Me.ElectricityTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ElectricityTotal.Location = New System.Drawing.Point(364, 61)
        Me.ElectricityTotal.Name = "ElectricityTotal"
        Me.ElectricityTotal.Size = New System.Drawing.Size(14, 13)
        Me.ElectricityTotal.TabIndex = 17
        Me.ElectricityTotal.Text = "0"
        '
        'LightingTotal
        '
        Me.LightingTotal.AutoSize = True
        Me.LightingTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LightingTotal.Location = New System.Drawing.Point(364, 36)
        Me.LightingTotal.Name = "LightingTotal"
        Me.LightingTotal.Size = New System.Drawing.Size(14, 13)
        Me.LightingTotal.TabIndex = 16
        Me.LightingTotal.Text = "0"
        '
        'PlumbingDiscount
        '
        Me.PlumbingDiscount.AutoSize = True
        Me.PlumbingDiscount.Location = New System.Drawing.Point(272, 85)
        Me.PlumbingDiscount.Name = "PlumbingDiscount"
        Me.PlumbingDiscount.Size = New System.Drawing.Size(27, 13)
        Me.PlumbingDiscount.TabIndex = 15
        Me.PlumbingDiscount.Text = "30%"
        '
        'ElectricityDiscount
        '
        Me.ElectricityDiscount.AutoSize = True
        Me.ElectricityDiscount.Location = New System.Drawing.Point(272, 61)
        Me.ElectricityDiscount.Name = "ElectricityDiscount"
        Me.ElectricityDiscount.Size = New System.Drawing.Size(27, 13)
        Me.ElectricityDiscount.TabIndex = 14
        Me.ElectricityDiscount.Text = "20%"
        '
        'LightingDiscount
        '
        Me.LightingDiscount.AutoSize = True
        Me.LightingDiscount.Location = New System.Drawing.Point(272, 34)
        Me.LightingDiscount.Name = "LightingDiscount"
        Me.LightingDiscount.Size = New System.Drawing.Size(27, 13)
        Me.LightingDiscount.TabIndex = 13
        Me.LightingDiscount.Text = "10%"
        '
        'PlumbingSum
        '
        Me.PlumbingSum.AutoSize = True
        Me.PlumbingSum.Location = New System.Drawing.Point(199, 85)
        Me.PlumbingSum.Name = "PlumbingSum"
        Me.PlumbingSum.Size = New System.Drawing.Size(25, 13)
        Me.PlumbingSum.TabIndex = 12
        Me.PlumbingSum.Text = "300"
        '
        'ElectricitySum
        '
        Me.ElectricitySum.AutoSize = True
        Me.ElectricitySum.Location = New System.Drawing.Point(199, 61)
        Me.ElectricitySum.Name = "ElectricitySum"
        Me.ElectricitySum.Size = New System.Drawing.Size(25, 13)
        Me.ElectricitySum.TabIndex = 11
        Me.ElectricitySum.Text = "200"
        '
        'LightingSum
        '
        Me.LightingSum.AutoSize = True
        Me.LightingSum.Location = New System.Drawing.Point(199, 34)
        Me.LightingSum.Name = "LightingSum"
        Me.LightingSum.Size = New System.Drawing.Size(25, 13)
        Me.LightingSum.TabIndex = 10
        Me.LightingSum.Text = "101"
        '
        'PlumbingItems
        '
        Me.PlumbingItems.AutoSize = True
        Me.PlumbingItems.Location = New System.Drawing.Point(137, 85)
        Me.PlumbingItems.Name = "PlumbingItems"
        Me.PlumbingItems.Size = New System.Drawing.Size(13, 13)
        Me.PlumbingItems.TabIndex = 9
        Me.PlumbingItems.Text = "3"
        '
        'electricityitems
        '
        Me.electricityitems.AutoSize = True
        Me.electricityitems.Location = New System.Drawing.Point(137, 61)
        Me.electricityitems.Name = "electricityitems"
        Me.electricityitems.Size = New System.Drawing.Size(13, 13)
        Me.electricityitems.TabIndex = 8
        Me.electricityitems.Text = "1"
        '
        'LightingItems
        '
        Me.LightingItems.AutoSize = True
        Me.LightingItems.Location = New System.Drawing.Point(137, 36)
        Me.LightingItems.Name = "LightingItems"
        Me.LightingItems.Size = New System.Drawing.Size(13, 13)
        Me.LightingItems.TabIndex = 7
        Me.LightingItems.Text = "2"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(364, 12)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(96, 13)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Sum After discount"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(254, 10)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(94, 13)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Category Discount"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(206, 9)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(28, 13)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Sum"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(132, 9)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(54, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "# of Items"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(16, 85)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(96, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Plumbing Summary"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(16, 61)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Carpentery Summary"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(16, 34)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(90, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Lighting Summary"
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.lItemNumberDiscount)
        Me.Panel3.Controls.Add(Me.Panel4)
        Me.Panel3.Controls.Add(Me.membership)
        Me.Panel3.Controls.Add(Me.AmountAfterItemCountDiscount)
        Me.Panel3.Controls.Add(Me.ItemNumber)
        Me.Panel3.Location = New System.Drawing.Point(460, 160)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(519, 79)
        Me.Panel3.TabIndex = 9
        '
        'lItemNumberDiscount
        '
        Me.lItemNumberDiscount.AutoSize = True
        Me.lItemNumberDiscount.Location = New System.Drawing.Point(186, 8)
        Me.lItemNumberDiscount.Name = "lItemNumberDiscount"
        Me.lItemNumberDiscount.Size = New System.Drawing.Size(85, 13)
        Me.lItemNumberDiscount.TabIndex = 9
        Me.lItemNumberDiscount.Text = "Item # Discount:"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel4.Controls.Add(Me.SumAfterDiscount)
        Me.Panel4.Controls.Add(Me.discount)
        Me.Panel4.Controls.Add(Me.sum)
        Me.Panel4.Controls.Add(Me.Label8)
        Me.Panel4.Location = New System.Drawing.Point(0, 52)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(518, 27)
        Me.Panel4.TabIndex = 8
        '
        'SumAfterDiscount
        '
        Me.SumAfterDiscount.AutoSize = True
        Me.SumAfterDiscount.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SumAfterDiscount.Location = New System.Drawing.Point(295, 4)
        Me.SumAfterDiscount.Name = "SumAfterDiscount"
        Me.SumAfterDiscount.Size = New System.Drawing.Size(55, 15)
        Me.SumAfterDiscount.TabIndex = 7
        Me.SumAfterDiscount.Text = "Total: 0"
        '
        'discount
        '
        Me.discount.AutoSize = True
        Me.discount.Location = New System.Drawing.Point(182, 7)
        Me.discount.Name = "discount"
        Me.discount.Size = New System.Drawing.Size(61, 13)
        Me.discount.TabIndex = 6
        Me.discount.Text = "Discount: 0"
        '
        'sum
        '
        Me.sum.AutoSize = True
        Me.sum.Location = New System.Drawing.Point(89, 6)
        Me.sum.Name = "sum"
        Me.sum.Size = New System.Drawing.Size(38, 13)
        Me.sum.TabIndex = 5
        Me.sum.Text = "sum: 0"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(18, 7)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(39, 13)
        Me.Label8.TabIndex = 4
        Me.Label8.Text = "Totals:"
        '
        'membership
        '
        Me.membership.AutoSize = True
        Me.membership.Location = New System.Drawing.Point(29, 32)
        Me.membership.Name = "membership"
        Me.membership.Size = New System.Drawing.Size(91, 17)
        Me.membership.TabIndex = 3
        Me.membership.Text = "MemberShip?"
        Me.membership.UseVisualStyleBackColor = True
        '
        'AmountAfterItemCountDiscount
        '
        Me.AmountAfterItemCountDiscount.AutoSize = True
        Me.AmountAfterItemCountDiscount.Location = New System.Drawing.Point(305, 8)
        Me.AmountAfterItemCountDiscount.Name = "AmountAfterItemCountDiscount"
        Me.AmountAfterItemCountDiscount.Size = New System.Drawing.Size(137, 13)
        Me.AmountAfterItemCountDiscount.TabIndex = 2
        Me.AmountAfterItemCountDiscount.Tag = ""
        Me.AmountAfterItemCountDiscount.Text = "Sum After Item # Discount: "
        '
        'ItemNumber
        '
        Me.ItemNumber.AutoSize = True
        Me.ItemNumber.Location = New System.Drawing.Point(25, 8)
        Me.ItemNumber.Name = "ItemNumber"
        Me.ItemNumber.Size = New System.Drawing.Size(87, 13)
        Me.ItemNumber.TabIndex = 0
        Me.ItemNumber.Text = "Number of Items:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(266, 169)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(34, 13)
        Me.Label12.TabIndex = 8
        Me.Label12.Text = "Total:"
        '
        'SetCategories
        '
        Me.SetCategories.Location = New System.Drawing.Point(167, 58)
        Me.SetCategories.Name = "SetCategories"
        Me.SetCategories.Size = New System.Drawing.Size(80, 47)
        Me.SetCategories.TabIndex = 10
        Me.SetCategories.Text = "Select Items"
        Me.SetCategories.UseVisualStyleBackColor = True
        '
        'SetItemNumber
        '
        Me.SetItemNumber.Location = New System.Drawing.Point(167, 134)
        Me.SetItemNumber.Name = "SetItemNumber"
        Me.SetItemNumber.Size = New System.Drawing.Size(80, 47)
        Me.SetItemNumber.TabIndex = 11
        Me.SetItemNumber.Text = "Set Discounts"
        Me.SetItemNumber.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(5, 11)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(145, 13)
        Me.Label13.TabIndex = 12
        Me.Label13.Text = "Number of Reg. Item Bought:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(5, 35)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(127, 13)
        Me.Label14.TabIndex = 13
        Me.Label14.Text = "Sum Totoal of Reg Items:"
        '
        'txtRegAmount
        '
        Me.txtRegAmount.Location = New System.Drawing.Point(160, 8)
        Me.txtRegAmount.Name = "txtRegAmount"
        Me.txtRegAmount.Size = New System.Drawing.Size(61, 20)
        Me.txtRegAmount.TabIndex = 14
        Me.txtRegAmount.Text = "11"
        '
        'txtRegSum
        '
        Me.txtRegSum.Location = New System.Drawing.Point(160, 32)
        Me.txtRegSum.Name = "txtRegSum"
        Me.txtRegSum.Size = New System.Drawing.Size(61, 20)
        Me.txtRegSum.TabIndex = 15
        Me.txtRegSum.Text = "500"
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.txtRegSum)
        Me.Panel6.Controls.Add(Me.txtRegAmount)
        Me.Panel6.Controls.Add(Me.Label14)
        Me.Panel6.Controls.Add(Me.Label13)
        Me.Panel6.Location = New System.Drawing.Point(7, 226)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(239, 62)
        Me.Panel6.TabIndex = 16
        '
        'mnMain
        '
        Me.mnMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnSetDiscount, Me.mnEnterItems, Me.mnUpdatePromoted, Me.mnHelp})
        Me.mnMain.Location = New System.Drawing.Point(0, 0)
        Me.mnMain.Name = "mnMain"
        Me.mnMain.Size = New System.Drawing.Size(1014, 24)
        Me.mnMain.TabIndex = 17
        Me.mnMain.Text = "MenuStrip1"
        '
        'mnSetDiscount
        '
        Me.mnSetDiscount.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ByDepartmentToolStripMenuItem, Me.ByItemNumberToolStripMenuItem, Me.SpecialSaleToolStripMenuItem})
        Me.mnSetDiscount.Name = "mnSetDiscount"
        Me.mnSetDiscount.Size = New System.Drawing.Size(90, 20)
        Me.mnSetDiscount.Text = "Set Discounts"
        '
        'ByDepartmentToolStripMenuItem
        '
        Me.ByDepartmentToolStripMenuItem.Name = "ByDepartmentToolStripMenuItem"
        Me.ByDepartmentToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.ByDepartmentToolStripMenuItem.Text = "By Department"
        '
        'ByItemNumberToolStripMenuItem
        '
        Me.ByItemNumberToolStripMenuItem.Name = "ByItemNumberToolStripMenuItem"
        Me.ByItemNumberToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.ByItemNumberToolStripMenuItem.Text = "By Item Number"
        '
        'SpecialSaleToolStripMenuItem
        '
        Me.SpecialSaleToolStripMenuItem.Name = "SpecialSaleToolStripMenuItem"
        Me.SpecialSaleToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.SpecialSaleToolStripMenuItem.Text = "Special Sale"
        '
        'mnEnterItems
        '
        Me.mnEnterItems.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LightingToolStripMenuItem, Me.PlumbingToolStripMenuItem, Me.CarpernteryToolStripMenuItem})
        Me.mnEnterItems.Name = "mnEnterItems"
        Me.mnEnterItems.Size = New System.Drawing.Size(104, 20)
        Me.mnEnterItems.Text = "Promoted Items"
        '
        'LightingToolStripMenuItem
        '
        Me.LightingToolStripMenuItem.Name = "LightingToolStripMenuItem"
        Me.LightingToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.LightingToolStripMenuItem.Text = "Lighting"
        '
        'PlumbingToolStripMenuItem
        '
        Me.PlumbingToolStripMenuItem.Name = "PlumbingToolStripMenuItem"
        Me.PlumbingToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.PlumbingToolStripMenuItem.Text = "Plumbing"
        '
        'CarpernteryToolStripMenuItem
        '
        Me.CarpernteryToolStripMenuItem.Name = "CarpernteryToolStripMenuItem"
        Me.CarpernteryToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.CarpernteryToolStripMenuItem.Text = "Carperntery"
        '
        'mnUpdatePromoted
        '
        Me.mnUpdatePromoted.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UpdateLightingToolStripMenuItem, Me.UpdateCarpenteryToolStripMenuItem, Me.UpdatePlumbingToolStripMenuItem1})
        Me.mnUpdatePromoted.Name = "mnUpdatePromoted"
        Me.mnUpdatePromoted.Size = New System.Drawing.Size(145, 20)
        Me.mnUpdatePromoted.Text = "Update Promoted Items"
        '
        'UpdateLightingToolStripMenuItem
        '
        Me.UpdateLightingToolStripMenuItem.Name = "UpdateLightingToolStripMenuItem"
        Me.UpdateLightingToolStripMenuItem.Size = New System.Drawing.Size(132, 22)
        Me.UpdateLightingToolStripMenuItem.Text = "Lighting"
        '
        'UpdateCarpenteryToolStripMenuItem
        '
        Me.UpdateCarpenteryToolStripMenuItem.Name = "UpdateCarpenteryToolStripMenuItem"
        Me.UpdateCarpenteryToolStripMenuItem.Size = New System.Drawing.Size(132, 22)
        Me.UpdateCarpenteryToolStripMenuItem.Text = "Carpentery"
        '
        'UpdatePlumbingToolStripMenuItem1
        '
        Me.UpdatePlumbingToolStripMenuItem1.Name = "UpdatePlumbingToolStripMenuItem1"
        Me.UpdatePlumbingToolStripMenuItem1.Size = New System.Drawing.Size(132, 22)
        Me.UpdatePlumbingToolStripMenuItem1.Text = "Plumbing"
        '
        'mnHelp
        '
        Me.mnHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem})
        Me.mnHelp.Name = "mnHelp"
        Me.mnHelp.Size = New System.Drawing.Size(44, 20)
        Me.mnHelp.Text = "Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(107, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'btnCalc
        '
        Me.btnCalc.Location = New System.Drawing.Point(897, 265)
        Me.btnCalc.Name = "btnCalc"
        Me.btnCalc.Size = New System.Drawing.Size(82, 23)
        Me.btnCalc.TabIndex = 18
        Me.btnCalc.Text = "Calculate"
        Me.btnCalc.UseVisualStyleBackColor = True
        '
        'mainPage
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1014, 303)
        Me.Controls.Add(Me.btnCalc)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.SetItemNumber)
        Me.Controls.Add(Me.SetCategories)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Memebership)
        Me.Controls.Add(Me.NumberOfItemsDiscountTwo)
        Me.Controls.Add(Me.NumberOfItemsOne)
        Me.Controls.Add(Me.Plumbing)
        Me.Controls.Add(Me.electricity)
        Me.Controls.Add(Me.Lighting)
        Me.Controls.Add(Me.TypeOfDiscount)
        Me.Controls.Add(Me.mnMain)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.mnMain
        Me.Name = "mainPage"
        Me.Text = "Retail Discount Calculator"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.mnMain.ResumeLayout(False)
        Me.mnMain.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TypeOfDiscount As Label
    Friend WithEvents Lighting As Label
    Friend WithEvents electricity As Label
    Friend WithEvents Plumbing As Label
    Friend WithEvents NumberOfItemsOne As Label
    Friend WithEvents NumberOfItemsDiscountTwo As Label
    Friend WithEvents Memebership As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents SpecialDiscount As Label
    Friend WithEvents SpecialDiscountsLabel As Label
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Label7 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Panel4 As Panel
    Friend WithEvents SumAfterDiscount As Label
    Friend WithEvents discount As Label
    Friend WithEvents sum As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents membership As CheckBox
    Friend WithEvents AmountAfterItemCountDiscount As Label
    Friend WithEvents ItemNumber As Label
    Friend WithEvents lTotalSpecial As Label
    Friend WithEvents lDiscountSpecial As Label
    Friend WithEvents lSumSpecial As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Panel5 As Panel
    Friend WithEvents SetCategories As Button
    Friend WithEvents SetItemNumber As Button
    Friend WithEvents PlumbingTotal As Label
    Friend WithEvents ElectricityTotal As Label
    Friend WithEvents LightingTotal As Label
    Friend WithEvents PlumbingDiscount As Label
    Friend WithEvents ElectricityDiscount As Label
    Friend WithEvents LightingDiscount As Label
    Friend WithEvents PlumbingSum As Label
    Friend WithEvents ElectricitySum As Label
    Friend WithEvents LightingSum As Label
    Friend WithEvents PlumbingItems As Label
    Friend WithEvents electricityitems As Label
    Friend WithEvents LightingItems As Label
    Friend WithEvents SetSpecial As Button
    Friend WithEvents lItemNumberDiscount As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents txtRegAmount As TextBox
    Friend WithEvents txtRegSum As TextBox
    Friend WithEvents Panel6 As Panel
    Friend WithEvents mnMain As MenuStrip
    Friend WithEvents mnSetDiscount As ToolStripMenuItem
    Friend WithEvents ByDepartmentToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ByItemNumberToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SpecialSaleToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents mnEnterItems As ToolStripMenuItem
    Friend WithEvents LightingToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PlumbingToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CarpernteryToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents mnUpdatePromoted As ToolStripMenuItem
    Friend WithEvents UpdateLightingToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents UpdateCarpenteryToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents UpdatePlumbingToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents mnHelp As ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents btnCalc As Button
End Class
