<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UpdateLightning
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UpdateLightning))
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tName1 = New System.Windows.Forms.TextBox()
        Me.tName2 = New System.Windows.Forms.TextBox()
        Me.tName3 = New System.Windows.Forms.TextBox()
        Me.tName4 = New System.Windows.Forms.TextBox()
        Me.tName5 = New System.Windows.Forms.TextBox()
        Me.tName6 = New System.Windows.Forms.TextBox()
        Me.tName7 = New System.Windows.Forms.TextBox()
        Me.tName8 = New System.Windows.Forms.TextBox()
        Me.tName9 = New System.Windows.Forms.TextBox()
        Me.tName10 = New System.Windows.Forms.TextBox()
        Me.tPrice1 = New System.Windows.Forms.TextBox()
        Me.tPrice2 = New System.Windows.Forms.TextBox()
        Me.tPrice3 = New System.Windows.Forms.TextBox()
        Me.tPrice4 = New System.Windows.Forms.TextBox()
        Me.tPrice5 = New System.Windows.Forms.TextBox()
        Me.tPrice6 = New System.Windows.Forms.TextBox()
        Me.tPrice7 = New System.Windows.Forms.TextBox()
        Me.tPrice8 = New System.Windows.Forms.TextBox()
        Me.tPrice9 = New System.Windows.Forms.TextBox()
        Me.tPrice10 = New System.Windows.Forms.TextBox()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(241, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 15)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Price"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(77, 15)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Item Name"
        '
        'tName1
        '
        Me.tName1.Location = New System.Drawing.Point(16, 38)
        Me.tName1.Name = "tName1"
        Me.tName1.Size = New System.Drawing.Size(156, 20)
        Me.tName1.TabIndex = 5
        '
        'tName2
        '
        Me.tName2.Location = New System.Drawing.Point(16, 78)
        Me.tName2.Name = "tName2"
        Me.tName2.Size = New System.Drawing.Size(156, 20)
        Me.tName2.TabIndex = 6
        '
        'tName3
        '
        Me.tName3.Location = New System.Drawing.Point(16, 118)
        Me.tName3.Name = "tName3"
        Me.tName3.Size = New System.Drawing.Size(156, 20)
        Me.tName3.TabIndex = 7
        '
        'tName4
        '
        Me.tName4.Location = New System.Drawing.Point(16, 158)
        Me.tName4.Name = "tName4"
        Me.tName4.Size = New System.Drawing.Size(156, 20)
        Me.tName4.TabIndex = 8
        '
        'tName5
        '
        Me.tName5.Location = New System.Drawing.Point(16, 198)
        Me.tName5.Name = "tName5"
        Me.tName5.Size = New System.Drawing.Size(156, 20)
        Me.tName5.TabIndex = 9
        '
        'tName6
        '
        Me.tName6.Location = New System.Drawing.Point(16, 238)
        Me.tName6.Name = "tName6"
        Me.tName6.Size = New System.Drawing.Size(156, 20)
        Me.tName6.TabIndex = 10
        '
        'tName7
        '
        Me.tName7.Location = New System.Drawing.Point(16, 278)
        Me.tName7.Name = "tName7"
        Me.tName7.Size = New System.Drawing.Size(156, 20)
        Me.tName7.TabIndex = 11
        '
        'tName8
        '
        Me.tName8.Location = New System.Drawing.Point(16, 318)
        Me.tName8.Name = "tName8"
        Me.tName8.Size = New System.Drawing.Size(156, 20)
        Me.tName8.TabIndex = 12
        '
        'tName9
        '
        Me.tName9.Location = New System.Drawing.Point(16, 358)
        Me.tName9.Name = "tName9"
        Me.tName9.Size = New System.Drawing.Size(156, 20)
        Me.tName9.TabIndex = 13
        '
        'tName10
        '
        Me.tName10.Location = New System.Drawing.Point(16, 398)
        Me.tName10.Name = "tName10"
        Me.tName10.Size = New System.Drawing.Size(156, 20)
        Me.tName10.TabIndex = 14
        '
        'tPrice1
        '
        Me.tPrice1.Location = New System.Drawing.Point(244, 38)
        Me.tPrice1.Name = "tPrice1"
        Me.tPrice1.Size = New System.Drawing.Size(105, 20)
        Me.tPrice1.TabIndex = 15
        '
        'tPrice2
        '
        Me.tPrice2.Location = New System.Drawing.Point(244, 78)
        Me.tPrice2.Name = "tPrice2"
        Me.tPrice2.Size = New System.Drawing.Size(105, 20)
        Me.tPrice2.TabIndex = 16
        '
        'tPrice3
        '
        Me.tPrice3.Location = New System.Drawing.Point(244, 118)
        Me.tPrice3.Name = "tPrice3"
        Me.tPrice3.Size = New System.Drawing.Size(105, 20)
        Me.tPrice3.TabIndex = 17
        '
        'tPrice4
        '
        Me.tPrice4.Location = New System.Drawing.Point(244, 158)
        Me.tPrice4.Name = "tPrice4"
        Me.tPrice4.Size = New System.Drawing.Size(105, 20)
        Me.tPrice4.TabIndex = 18
        '
        'tPrice5
        '
        Me.tPrice5.Location = New System.Drawing.Point(244, 198)
        Me.tPrice5.Name = "tPrice5"
        Me.tPrice5.Size = New System.Drawing.Size(105, 20)
        Me.tPrice5.TabIndex = 19
        '
        'tPrice6
        '
        Me.tPrice6.Location = New System.Drawing.Point(244, 238)
        Me.tPrice6.Name = "tPrice6"
        Me.tPrice6.Size = New System.Drawing.Size(105, 20)
        Me.tPrice6.TabIndex = 20
        '
        'tPrice7
        '
        Me.tPrice7.Location = New System.Drawing.Point(244, 278)
        Me.tPrice7.Name = "tPrice7"
        Me.tPrice7.Size = New System.Drawing.Size(105, 20)
        Me.tPrice7.TabIndex = 21
        '
        'tPrice8
        '
        Me.tPrice8.Location = New System.Drawing.Point(244, 318)
        Me.tPrice8.Name = "tPrice8"
        Me.tPrice8.Size = New System.Drawing.Size(105, 20)
        Me.tPrice8.TabIndex = 22
        '
        'tPrice9
        '
        Me.tPrice9.Location = New System.Drawing.Point(244, 358)
        Me.tPrice9.Name = "tPrice9"
        Me.tPrice9.Size = New System.Drawing.Size(105, 20)
        Me.tPrice9.TabIndex = 23
        '
        'tPrice10
        '
        Me.tPrice10.Location = New System.Drawing.Point(244, 398)
        Me.tPrice10.Name = "tPrice10"
        Me.tPrice10.Size = New System.Drawing.Size(105, 20)
        Me.tPrice10.TabIndex = 24
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(295, 459)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(54, 30)
        Me.btnOK.TabIndex = 104
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'UpdateLightning
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(413, 513)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.tPrice10)
        Me.Controls.Add(Me.tPrice9)
        Me.Controls.Add(Me.tPrice8)
        Me.Controls.Add(Me.tPrice7)
        Me.Controls.Add(Me.tPrice6)
        Me.Controls.Add(Me.tPrice5)
        Me.Controls.Add(Me.tPrice4)
        Me.Controls.Add(Me.tPrice3)
        Me.Controls.Add(Me.tPrice2)
        Me.Controls.Add(Me.tPrice1)
        Me.Controls.Add(Me.tName10)
        Me.Controls.Add(Me.tName9)
        Me.Controls.Add(Me.tName8)
        Me.Controls.Add(Me.tName7)
        Me.Controls.Add(Me.tName6)
        Me.Controls.Add(Me.tName5)
        Me.Controls.Add(Me.tName4)
        Me.Controls.Add(Me.tName3)
        Me.Controls.Add(Me.tName2)
        Me.Controls.Add(Me.tName1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "UpdateLightning"
        Me.Text = "UpdateLightning"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tName1 As System.Windows.Forms.TextBox
    Friend WithEvents tName2 As System.Windows.Forms.TextBox
    Friend WithEvents tName3 As System.Windows.Forms.TextBox
    Friend WithEvents tName4 As System.Windows.Forms.TextBox
    Friend WithEvents tName5 As System.Windows.Forms.TextBox
    Friend WithEvents tName6 As System.Windows.Forms.TextBox
    Friend WithEvents tName7 As System.Windows.Forms.TextBox
    Friend WithEvents tName8 As System.Windows.Forms.TextBox
    Friend WithEvents tName9 As System.Windows.Forms.TextBox
    Friend WithEvents tName10 As System.Windows.Forms.TextBox
    Friend WithEvents tPrice1 As System.Windows.Forms.TextBox
    Friend WithEvents tPrice2 As System.Windows.Forms.TextBox
    Friend WithEvents tPrice3 As System.Windows.Forms.TextBox
    Friend WithEvents tPrice4 As System.Windows.Forms.TextBox
    Friend WithEvents tPrice5 As System.Windows.Forms.TextBox
    Friend WithEvents tPrice6 As System.Windows.Forms.TextBox
    Friend WithEvents tPrice7 As System.Windows.Forms.TextBox
    Friend WithEvents tPrice8 As System.Windows.Forms.TextBox
    Friend WithEvents tPrice9 As System.Windows.Forms.TextBox
    Friend WithEvents tPrice10 As System.Windows.Forms.TextBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
End Class
