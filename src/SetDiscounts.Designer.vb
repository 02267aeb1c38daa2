<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class SetDiscounts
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
        Me.lLow = New System.Windows.Forms.Label()
        Me.txtLowDiscount = New System.Windows.Forms.TextBox()
        Me.lLowItems = New System.Windows.Forms.Label()
        Me.txtLowItems = New System.Windows.Forms.TextBox()
        Me.lHigh = New System.Windows.Forms.Label()
        Me.txtHighDiscount = New System.Windows.Forms.TextBox()
        Me.lHighItems = New System.Windows.Forms.Label()
        Me.txtHighItems = New System.Windows.Forms.TextBox()
        Me.lMembership = New System.Windows.Forms.Label()
        Me.txtMembership = New System.Windows.Forms.TextBox()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lLow
        '
        Me.lLow.AutoSize = True
        Me.lLow.Location = New System.Drawing.Point(12, 15)
        Me.lLow.Name = "lLow"
        Me.lLow.Size = New System.Drawing.Size(70, 13)
        Me.lLow.TabIndex = 0
        Me.lLow.Text = "Low discount (%):"
        '
        'txtLowDiscount
        '
        Me.txtLowDiscount.Location = New System.Drawing.Point(110, 12)
        Me.txtLowDiscount.Name = "txtLowDiscount"
        Me.txtLowDiscount.Size = New System.Drawing.Size(40, 20)
        Me.txtLowDiscount.TabIndex = 1
        '
        'lLowItems
        '
        Me.lLowItems.AutoSize = True
        Me.lLowItems.Location = New System.Drawing.Point(156, 15)
        Me.lLowItems.Name = "lLowItems"
        Me.lLowItems.Size = New System.Drawing.Size(52, 13)
        Me.lLowItems.TabIndex = 2
        Me.lLowItems.Text = "over items:"
        '
        'txtLowItems
        '
        Me.txtLowItems.Location = New System.Drawing.Point(216, 12)
        Me.txtLowItems.Name = "txtLowItems"
        Me.txtLowItems.Size = New System.Drawing.Size(40, 20)
        Me.txtLowItems.TabIndex = 3
        '
        'lHigh
        '
        Me.lHigh.AutoSize = True
        Me.lHigh.Location = New System.Drawing.Point(12, 41)
        Me.lHigh.Name = "lHigh"
        Me.lHigh.Size = New System.Drawing.Size(70, 13)
        Me.lHigh.TabIndex = 4
        Me.lHigh.Text = "High discount (%):"
        '
        'txtHighDiscount
        '
        Me.txtHighDiscount.Location = New System.Drawing.Point(110, 38)
        Me.txtHighDiscount.Name = "txtHighDiscount"
        Me.txtHighDiscount.Size = New System.Drawing.Size(40, 20)
        Me.txtHighDiscount.TabIndex = 5
        '
        'lHighItems
        '
        Me.lHighItems.AutoSize = True
        Me.lHighItems.Location = New System.Drawing.Point(156, 41)
        Me.lHighItems.Name = "lHighItems"
        Me.lHighItems.Size = New System.Drawing.Size(52, 13)
        Me.lHighItems.TabIndex = 6
        Me.lHighItems.Text = "over items:"
        '
        'txtHighItems
        '
        Me.txtHighItems.Location = New System.Drawing.Point(216, 38)
        Me.txtHighItems.Name = "txtHighItems"
        Me.txtHighItems.Size = New System.Drawing.Size(40, 20)
        Me.txtHighItems.TabIndex = 7
        '
        'lMembership
        '
        Me.lMembership.AutoSize = True
        Me.lMembership.Location = New System.Drawing.Point(12, 67)
        Me.lMembership.Name = "lMembership"
        Me.lMembership.Size = New System.Drawing.Size(72, 13)
        Me.lMembership.TabIndex = 8
        Me.lMembership.Text = "Membership (%):"
        '
        'txtMembership
        '
        Me.txtMembership.Location = New System.Drawing.Point(110, 64)
        Me.txtMembership.Name = "txtMembership"
        Me.txtMembership.Size = New System.Drawing.Size(40, 20)
        Me.txtMembership.TabIndex = 9
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(100, 110)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 10
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(181, 110)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 11
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'SetDiscounts
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(280, 150)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.txtMembership)
        Me.Controls.Add(Me.lMembership)
        Me.Controls.Add(Me.txtHighItems)
        Me.Controls.Add(Me.lHighItems)
        Me.Controls.Add(Me.txtHighDiscount)
        Me.Controls.Add(Me.lHigh)
        Me.Controls.Add(Me.txtLowItems)
        Me.Controls.Add(Me.lLowItems)
        Me.Controls.Add(Me.txtLowDiscount)
        Me.Controls.Add(Me.lLow)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SetDiscounts"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Set Discounts"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lLow As Label
    Friend WithEvents txtLowDiscount As TextBox
    Friend WithEvents lLowItems As Label
    Friend WithEvents txtLowItems As TextBox
    Friend WithEvents lHigh As Label
    Friend WithEvents txtHighDiscount As TextBox
    Friend WithEvents lHighItems As Label
    Friend WithEvents txtHighItems As TextBox
    Friend WithEvents lMembership As Label
    Friend WithEvents txtMembership As TextBox
    Friend WithEvents btnOK As Button
    Friend WithEvents btnCancel As Button
End Class
