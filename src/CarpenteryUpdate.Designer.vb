<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CarpenteryUpdate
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CarpenteryUpdate))
        Me.btnOK = New System.Windows.Forms.Button()
        Me.tPrice10 = New System.Windows.Forms.TextBox()
        Me.tPrice9 = New System.Windows.Forms.TextBox()
        Me.tPrice8 = New System.Windows.Forms.TextBox()
        Me.tPrice7 = New System.Windows.Forms.TextBox()
        Me.tPrice6 = New System.Windows.Forms.TextBox()
        Me.tPrice5 = New System.Windows.Forms.TextBox()
        Me.tPrice4 = New System.Windows.Forms.TextBox()
        Me.tPrice3 = New System.Windows.Forms.TextBox()
        Me.tPrice2 = New System.Windows.Forms.TextBox()
        Me.tPrice1 = New System.Windows.Forms.TextBox()
        Me.tName10 = New System.Windows.Forms.TextBox()
        Me.tName9 = New System.Windows.Forms.TextBox()
        Me.tName8 = New System.Windows.Forms.TextBox()
        Me.tName7 = New System.Windows.Forms.TextBox()
        Me.tName6 = New System.Windows.Forms.TextBox()
        Me.tName5 = New System.Windows.Forms.TextBox()
        Me.tName4 = New System.Windows.Forms.TextBox()
        Me.tName3 = New System.Windows.Forms.TextBox()
        Me.tName2 = New System.Windows.Forms.TextBox()
        Me.tName1 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(305, 468)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(54, 30)
        Me.btnOK.TabIndex = 127
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'tPrice10
        '
        Me.tPrice10.Location = New System.Drawing.Point(254, 407)
        Me.tPrice10.Name = "tPrice10"
        Me.tPrice10.Size = New System.Drawing.Size(105, 20)
        Me.tPrice10.TabIndex = 126
        '
        'tPrice9
        '
        Me.tPrice9.Location = New System.Drawing.Point(254, 367)
        Me.tPrice9.Name = "tPrice9"
        Me.tPrice9.Size = New System.Drawing.Size(105, 20)
        Me.tPrice9.TabIndex = 125
        '
        'tPrice8
        '
        Me.tPrice8.Location = New System.Drawing.Point(254, 327)
        Me.tPrice8.Name = "tPrice8"
        Me.tPrice8.Size = New System.Drawing.Size(105, 20)
        Me.tPrice8.TabIndex = 124
        '
        'tPrice7
        '
        Me.tPrice7.Location = New System.Drawing.Point(254, 287)
        Me.tPrice7.Name = "tPrice7"
        Me.tPrice7.Size = New System.Drawing.Size(105, 20)
        Me.tPrice7.TabIndex = 123
        '
        'tPrice6
        '
        Me.tPrice6.Location = New System.Drawing.Point(254, 247)
        Me.tPrice6.Name = "tPrice6"
        Me.tPrice6.Size = New System.Drawing.Size(105, 20)
        Me.tPrice6.TabIndex = 122
        '
        'tPrice5
        '
        Me.tPrice5.Location = New System.Drawing.Point(254, 207)
        Me.tPrice5.Name = "tPrice5"
        Me.tPrice5.Size = New System.Drawing.Size(105, 20)
        Me.tPrice5.TabIndex = 121
        '
        'tPrice4
        '
        Me.tPrice4.Location = New System.Drawing.Point(254, 167)
        Me.tPrice4.Name = "tPrice4"
        Me.tPrice4.Size = New System.Drawing.Size(105, 20)
        Me.tPrice4.TabIndex = 120
        '
        'tPrice3
        '
        Me.tPrice3.Location = New System.Drawing.Point(254, 127)
        Me.tPrice3.Name = "tPrice3"
        Me.tPrice3.Size = New System.Drawing.Size(105, 20)
        Me.tPrice3.TabIndex = 119
        '
        'tPrice2
        '
        Me.tPrice2.Location = New System.Drawing.Point(254, 87)
        Me.tPrice2.Name = "tPrice2"
        Me.tPrice2.Size = New System.Drawing.Size(105, 20)
        Me.tPrice2.TabIndex = 118
        '
        'tPrice1
        '
        Me.tPrice1.Location = New System.Drawing.Point(254, 47)
        Me.tPrice1.Name = "tPrice1"
        Me.tPrice1.Size = New System.Drawing.Size(105, 20)
        Me.tPrice1.TabIndex = 117
        '
        'tName10
        '
        Me.tName10.Location = New System.Drawing.Point(26, 407)
        Me.tName10.Name = "tName10"
        Me.tName10.Size = New System.Drawing.Size(156, 20)
        Me.tName10.TabIndex = 116
        '
        'tName9
        '
        Me.tName9.Location = New System.Drawing.Point(26, 367)
        Me.tName9.Name = "tName9"
        Me.tName9.Size = New System.Drawing.Size(156, 20)
        Me.tName9.TabIndex = 115
        '
        'tName8
        '
        Me.tName8.Location = New System.Drawing.Point(26, 327)
        Me.tName8.Name = "tName8"
        Me.tName8.Size = New System.Drawing.Size(156, 20)
        Me.tName8.TabIndex = 114
        '
        'tName7
        '
        Me.tName7.Location = New System.Drawing.Point(26, 287)
        Me.tName7.Name = "tName7"
        Me.tName7.Size = New System.Drawing.Size(156, 20)
        Me.tName7.TabIndex = 113
        '
        'tName6
        '
        Me.tName6.Location = New System.Drawing.Point(26, 247)
        Me.tName6.Name = "tName6"
        Me.tName6.Size = New System.Drawing.Size(156, 20)
        Me.tName6.TabIndex = 112
        '
        'tName5
        '
        Me.tName5.Location = New System.Drawing.Point(26, 207)
        Me.tName5.Name = "tName5"
        Me.tName5.Size = New System.Drawing.Size(156, 20)
        Me.tName5.TabIndex = 111
        '
        'tName4
        '
        Me.tName4.Location = New System.Drawing.Point(26, 167)
        Me.tName4.Name = "tName4"
        Me.tName4.Size = New System.Drawing.Size(156, 20)
        Me.tName4.TabIndex = 110
        '
        'tName3
        '
        Me.tName3.Location = New System.Drawing.Point(26, 127)
        Me.tName3.Name = "tName3"
        Me.tName3.Size = New System.Drawing.Size(156, 20)
        Me.tName3.TabIndex = 109
        '
        'tName2
        '
        Me.tName2.Location = New System.Drawing.Point(26, 87)
        Me.tName2.Name = "tName2"
        Me.tName2.Size = New System.Drawing.Size(156, 20)
        Me.tName2.TabIndex = 108
        '
        'tName1
        '
        Me.tName1.Location = New System.Drawing.Point(26, 47)
        Me.tName1.Name = "tName1"
        Me.tName1.Size = New System.Drawing.Size(156, 20)
        Me.tName1.TabIndex = 107
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(251, 18)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 15)
        Me.Label3.TabIndex = 106
        Me.Label3.Text = "Price"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(22, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(77, 15)
        Me.Label1.TabIndex = 105
        Me.Label1.Text = "Item Name"
        '
        'CarpenteryUpdate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(408, 527)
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
        Me.Name = "CarpenteryUpdate"
        Me.Text = "Carpentery Update"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents btnOK As Button
    Friend WithEvents tPrice10 As TextBox
    Friend WithEvents tPrice9 As TextBox
    Friend WithEvents tPrice8 As TextBox
    Friend WithEvents tPrice7 As TextBox
    Friend WithEvents tPrice6 As TextBox
    Friend WithEvents tPrice5 As TextBox
    Friend WithEvents tPrice4 As TextBox
    Friend WithEvents tPrice3 As TextBox
    Friend WithEvents tPrice2 As TextBox
    Friend WithEvents tPrice1 As TextBox
    Friend WithEvents tName10 As TextBox
    Friend WithEvents tName9 As TextBox
    Friend WithEvents tName8 As TextBox
    Friend WithEvents tName7 As TextBox
    Friend WithEvents tName6 As TextBox
    Friend WithEvents tName5 As TextBox
    Friend WithEvents tName4 As TextBox
    Friend WithEvents tName3 As TextBox
    Friend WithEvents tName2 As TextBox
    Friend WithEvents tName1 As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label1 As Label
End Class
