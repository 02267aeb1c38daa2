<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class PlumbingItems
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
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lTotel10 = New System.Windows.Forms.Label()
        Me.lTotel9 = New System.Windows.Forms.Label()
        Me.lTotel8 = New System.Windows.Forms.Label()
        Me.lTotel7 = New System.Windows.Forms.Label()
        Me.lTotel6 = New System.Windows.Forms.Label()
        Me.lTotel5 = New System.Windows.Forms.Label()
        Me.lTotel4 = New System.Windows.Forms.Label()
        Me.lTotel3 = New System.Windows.Forms.Label()
        Me.lTotel2 = New System.Windows.Forms.Label()
        Me.lTotel1 = New System.Windows.Forms.Label()
        Me.lItem10 = New System.Windows.Forms.Label()
        Me.lItem9 = New System.Windows.Forms.Label()
        Me.lItem8 = New System.Windows.Forms.Label()
        Me.lItem7 = New System.Windows.Forms.Label()
        Me.lItem6 = New System.Windows.Forms.Label()
        Me.lItem5 = New System.Windows.Forms.Label()
        Me.lItem4 = New System.Windows.Forms.Label()
        Me.lItem3 = New System.Windows.Forms.Label()
        Me.lItem2 = New System.Windows.Forms.Label()
        Me.lItem1 = New System.Windows.Forms.Label()
        Me.lName10 = New System.Windows.Forms.Label()
        Me.lName9 = New System.Windows.Forms.Label()
        Me.lName8 = New System.Windows.Forms.Label()
        Me.lName7 = New System.Windows.Forms.Label()
        Me.lName6 = New System.Windows.Forms.Label()
        Me.lName5 = New System.Windows.Forms.Label()
        Me.lName4 = New System.Windows.Forms.Label()
        Me.lName3 = New System.Windows.Forms.Label()
        Me.lName2 = New System.Windows.Forms.Label()
        Me.lName1 = New System.Windows.Forms.Label()
        Me.txtItem10 = New System.Windows.Forms.TextBox()
        Me.txtItem9 = New System.Windows.Forms.TextBox()
        Me.txtItem8 = New System.Windows.Forms.TextBox()
        Me.txtItem7 = New System.Windows.Forms.TextBox()
        Me.txtItem6 = New System.Windows.Forms.TextBox()
        Me.txtItem5 = New System.Windows.Forms.TextBox()
        Me.txtItem4 = New System.Windows.Forms.TextBox()
        Me.txtItem3 = New System.Windows.Forms.TextBox()
        Me.txtItem2 = New System.Windows.Forms.TextBox()
        Me.btnCalc = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lSumTotal = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.txtItem1 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.btnUpdate = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(190, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 15)
        Me.Label3.TabIndex = 49
        Me.Label3.Text = "Price"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(77, 15)
        Me.Label1.TabIndex = 48
        Me.Label1.Text = "Item Name"
        '
        'lTotel10
        '
        Me.lTotel10.AutoSize = True
        Me.lTotel10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTotel10.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lTotel10.Location = New System.Drawing.Point(561, 386)
        Me.lTotel10.Name = "lTotel10"
        Me.lTotel10.Size = New System.Drawing.Size(52, 13)
        Me.lTotel10.TabIndex = 144
        Me.lTotel10.Text = "Label23"
        '
        'lTotel9
        '
        Me.lTotel9.AutoSize = True
        Me.lTotel9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTotel9.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lTotel9.Location = New System.Drawing.Point(561, 348)
        Me.lTotel9.Name = "lTotel9"
        Me.lTotel9.Size = New System.Drawing.Size(52, 13)
        Me.lTotel9.TabIndex = 143
        Me.lTotel9.Text = "Label22"
        '
        'lTotel8
        '
        Me.lTotel8.AutoSize = True
        Me.lTotel8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTotel8.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lTotel8.Location = New System.Drawing.Point(561, 310)
        Me.lTotel8.Name = "lTotel8"
        Me.lTotel8.Size = New System.Drawing.Size(52, 13)
        Me.lTotel8.TabIndex = 142
        Me.lTotel8.Text = "Label21"
        '
        'lTotel7
        '
        Me.lTotel7.AutoSize = True
        Me.lTotel7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTotel7.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lTotel7.Location = New System.Drawing.Point(561, 272)
        Me.lTotel7.Name = "lTotel7"
        Me.lTotel7.Size = New System.Drawing.Size(52, 13)
        Me.lTotel7.TabIndex = 141
        Me.lTotel7.Text = "Label20"
        '
        'lTotel6
        '
        Me.lTotel6.AutoSize = True
        Me.lTotel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTotel6.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lTotel6.Location = New System.Drawing.Point(561, 234)
        Me.lTotel6.Name = "lTotel6"
        Me.lTotel6.Size = New System.Drawing.Size(52, 13)
        Me.lTotel6.TabIndex = 140
        Me.lTotel6.Text = "Label19"
        '
        'lTotel5
        '
        Me.lTotel5.AutoSize = True
        Me.lTotel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTotel5.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lTotel5.Location = New System.Drawing.Point(561, 196)
        Me.lTotel5.Name = "lTotel5"
        Me.lTotel5.Size = New System.Drawing.Size(52, 13)
        Me.lTotel5.TabIndex = 139
        Me.lTotel5.Text = "Label18"
        '
        'lTotel4
        '
        Me.lTotel4.AutoSize = True
        Me.lTotel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTotel4.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lTotel4.Location = New System.Drawing.Point(561, 158)
        Me.lTotel4.Name = "lTotel4"
        Me.lTotel4.Size = New System.Drawing.Size(52, 13)
        Me.lTotel4.TabIndex = 138
        Me.lTotel4.Text = "Label17"
        '
        'lTotel3
        '
        Me.lTotel3.AutoSize = True
        Me.lTotel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTotel3.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lTotel3.Location = New System.Drawing.Point(561, 120)
        Me.lTotel3.Name = "lTotel3"
        Me.lTotel3.Size = New System.Drawing.Size(52, 13)
        Me.lTotel3.TabIndex = 137
        Me.lTotel3.Text = "Label16"
        '
        'lTotel2
        '
        Me.lTotel2.AutoSize = True
        Me.lTotel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTotel2.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lTotel2.Location = New System.Drawing.Point(561, 82)
        Me.lTotel2.Name = "lTotel2"
        Me.lTotel2.Size = New System.Drawing.Size(52, 13)
        Me.lTotel2.TabIndex = 136
        Me.lTotel2.Text = "Label15"
        '
        'lTotel1
        '
        Me.lTotel1.AutoSize = True
        Me.lTotel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTotel1.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lTotel1.Location = New System.Drawing.Point(561, 44)
        Me.lTotel1.Name = "lTotel1"
        Me.lTotel1.Size = New System.Drawing.Size(52, 13)
        Me.lTotel1.TabIndex = 135
        Me.lTotel1.Text = "Label14"
        '
        'lItem10
        '
        Me.lItem10.AutoSize = True
        Me.lItem10.Location = New System.Drawing.Point(190, 400)
        Me.lItem10.Name = "lItem10"
        Me.lItem10.Size = New System.Drawing.Size(31, 13)
        Me.lItem10.TabIndex = 134
        Me.lItem10.Text = "1200"
        '
        'lItem9
        '
        Me.lItem9.AutoSize = True
        Me.lItem9.Location = New System.Drawing.Point(190, 362)
        Me.lItem9.Name = "lItem9"
        Me.lItem9.Size = New System.Drawing.Size(19, 13)
        Me.lItem9.TabIndex = 133
        Me.lItem9.Text = "33"
        '
        'lItem8
        '
        Me.lItem8.AutoSize = True
        Me.lItem8.Location = New System.Drawing.Point(190, 324)
        Me.lItem8.Name = "lItem8"
        Me.lItem8.Size = New System.Drawing.Size(25, 13)
        Me.lItem8.TabIndex = 132
        Me.lItem8.Text = "300"
        '
        'lItem7
        '
        Me.lItem7.AutoSize = True
        Me.lItem7.Location = New System.Drawing.Point(190, 286)
        Me.lItem7.Name = "lItem7"
        Me.lItem7.Size = New System.Drawing.Size(19, 13)
        Me.lItem7.TabIndex = 131
        Me.lItem7.Text = "60"
        '
        'lItem6
        '
        Me.lItem6.AutoSize = True
        Me.lItem6.Location = New System.Drawing.Point(190, 248)
        Me.lItem6.Name = "lItem6"
        Me.lItem6.Size = New System.Drawing.Size(25, 13)
        Me.lItem6.TabIndex = 130
        Me.lItem6.Text = "450"
        '
        'lItem5
        '
        Me.lItem5.AutoSize = True
        Me.lItem5.Location = New System.Drawing.Point(190, 210)
        Me.lItem5.Name = "lItem5"
        Me.lItem5.Size = New System.Drawing.Size(19, 13)
        Me.lItem5.TabIndex = 129
        Me.lItem5.Text = "90"
        '
        'lItem4
        '
        Me.lItem4.AutoSize = True
        Me.lItem4.Location = New System.Drawing.Point(190, 172)
        Me.lItem4.Name = "lItem4"
        Me.lItem4.Size = New System.Drawing.Size(25, 13)
        Me.lItem4.TabIndex = 128
        Me.lItem4.Text = "180"
        '
        'lItem3
        '
        Me.lItem3.AutoSize = True
        Me.lItem3.Location = New System.Drawing.Point(190, 134)
        Me.lItem3.Name = "lItem3"
        Me.lItem3.Size = New System.Drawing.Size(19, 13)
        Me.lItem3.TabIndex = 127
        Me.lItem3.Text = "12"
        '
        'lItem2
        '
        Me.lItem2.AutoSize = True
        Me.lItem2.Location = New System.Drawing.Point(190, 96)
        Me.lItem2.Name = "lItem2"
        Me.lItem2.Size = New System.Drawing.Size(19, 13)
        Me.lItem2.TabIndex = 126
        Me.lItem2.Text = "35"
        '
        'lItem1
        '
        Me.lItem1.AutoSize = True
        Me.lItem1.Location = New System.Drawing.Point(190, 55)
        Me.lItem1.Name = "lItem1"
        Me.lItem1.Size = New System.Drawing.Size(19, 13)
        Me.lItem1.TabIndex = 125
        Me.lItem1.Text = "75"
        '
        'lName10
        '
        Me.lName10.AutoSize = True
        Me.lName10.Location = New System.Drawing.Point(12, 400)
        Me.lName10.Name = "lName10"
        Me.lName10.Size = New System.Drawing.Size(139, 13)
        Me.lName10.TabIndex = 124
        Me.lName10.Text = "Drain Opener drum machine"
        '
        'lName9
        '
        Me.lName9.AutoSize = True
        Me.lName9.Location = New System.Drawing.Point(12, 362)
        Me.lName9.Name = "lName9"
        Me.lName9.Size = New System.Drawing.Size(116, 13)
        Me.lName9.TabIndex = 123
        Me.lName9.Text = "Push to Connect Fiiting"
        '
        'lName8
        '
        Me.lName8.AutoSize = True
        Me.lName8.Location = New System.Drawing.Point(12, 324)
        Me.lName8.Name = "lName8"
        Me.lName8.Size = New System.Drawing.Size(106, 13)
        Me.lName8.TabIndex = 122
        Me.lName8.Tag = ""
        Me.lName8.Text = "Irrigation Smart Timer"
        '
        'lName7
        '
        Me.lName7.AutoSize = True
        Me.lName7.Location = New System.Drawing.Point(12, 286)
        Me.lName7.Name = "lName7"
        Me.lName7.Size = New System.Drawing.Size(63, 13)
        Me.lName7.TabIndex = 121
        Me.lName7.Text = "Tube Cutter"
        '
        'lName6
        '
        Me.lName6.AutoSize = True
        Me.lName6.Location = New System.Drawing.Point(12, 248)
        Me.lName6.Name = "lName6"
        Me.lName6.Size = New System.Drawing.Size(65, 13)
        Me.lName6.TabIndex = 120
        Me.lName6.Text = "Pipe Bender"
        '
        'lName5
        '
        Me.lName5.AutoSize = True
        Me.lName5.Location = New System.Drawing.Point(12, 210)
        Me.lName5.Name = "lName5"
        Me.lName5.Size = New System.Drawing.Size(71, 13)
        Me.lName5.TabIndex = 119
        Me.lName5.Text = "Faucet Spout"
        '
        'lName4
        '
        Me.lName4.AutoSize = True
        Me.lName4.Location = New System.Drawing.Point(12, 172)
        Me.lName4.Name = "lName4"
        Me.lName4.Size = New System.Drawing.Size(45, 13)
        Me.lName4.TabIndex = 118
        Me.lName4.Text = "Wrench"
        '
        'lName3
        '
        Me.lName3.AutoSize = True
        Me.lName3.Location = New System.Drawing.Point(12, 134)
        Me.lName3.Name = "lName3"
        Me.lName3.Size = New System.Drawing.Size(80, 13)
        Me.lName3.TabIndex = 117
        Me.lName3.Text = "PVC Pipe 3/4"" "
        '
        'lName2
        '
        Me.lName2.AutoSize = True
        Me.lName2.Location = New System.Drawing.Point(12, 96)
        Me.lName2.Name = "lName2"
        Me.lName2.Size = New System.Drawing.Size(95, 13)
        Me.lName2.TabIndex = 116
        Me.lName2.Text = "Brass arm connect"
        '
        'lName1
        '
        Me.lName1.AutoSize = True
        Me.lName1.Location = New System.Drawing.Point(12, 58)
        Me.lName1.Name = "lName1"
        Me.lName1.Size = New System.Drawing.Size(79, 13)
        Me.lName1.TabIndex = 115
        Me.lName1.Text = "Copper Pipe 1"""
        '
        'txtItem10
        '
        Me.txtItem10.Location = New System.Drawing.Point(384, 386)
        Me.txtItem10.Name = "txtItem10"
        Me.txtItem10.Size = New System.Drawing.Size(87, 20)
        Me.txtItem10.TabIndex = 114
        '
        'txtItem9
        '
        Me.txtItem9.Location = New System.Drawing.Point(384, 348)
        Me.txtItem9.Name = "txtItem9"
        Me.txtItem9.Size = New System.Drawing.Size(87, 20)
        Me.txtItem9.TabIndex = 113
        '
        'txtItem8
        '
        Me.txtItem8.Location = New System.Drawing.Point(384, 310)
        Me.txtItem8.Name = "txtItem8"
        Me.txtItem8.Size = New System.Drawing.Size(87, 20)
        Me.txtItem8.TabIndex = 112
        '
        'txtItem7
        '
        Me.txtItem7.Location = New System.Drawing.Point(384, 272)
        Me.txtItem7.Name = "txtItem7"
        Me.txtItem7.Size = New System.Drawing.Size(87, 20)
        Me.txtItem7.TabIndex = 111
        '
        'txtItem6
        '
        Me.txtItem6.Location = New System.Drawing.Point(384, 234)
        Me.txtItem6.Name = "txtItem6"
        Me.txtItem6.Size = New System.Drawing.Size(87, 20)
        Me.txtItem6.TabIndex = 110
        '
        'txtItem5
        '
        Me.txtItem5.Location = New System.Drawing.Point(384, 196)
        Me.txtItem5.Name = "txtItem5"
        Me.txtItem5.Size = New System.Drawing.Size(87, 20)
        Me.txtItem5.TabIndex = 109
        '
        'txtItem4
        '
        Me.txtItem4.Location = New System.Drawing.Point(384, 158)
        Me.txtItem4.Name = "txtItem4"
        Me.txtItem4.Size = New System.Drawing.Size(87, 20)
        Me.txtItem4.TabIndex = 108
        '
        'txtItem3
        '
        Me.txtItem3.Location = New System.Drawing.Point(384, 120)
        Me.txtItem3.Name = "txtItem3"
        Me.txtItem3.Size = New System.Drawing.Size(87, 20)
        Me.txtItem3.TabIndex = 107
        '
        'txtItem2
        '
        Me.txtItem2.Location = New System.Drawing.Point(384, 78)
        Me.txtItem2.Name = "txtItem2"
        Me.txtItem2.Size = New System.Drawing.Size(87, 20)
        Me.txtItem2.TabIndex = 106
        '
        'btnCalc
        '
        Me.btnCalc.Location = New System.Drawing.Point(721, 440)
        Me.btnCalc.Name = "btnCalc"
        Me.btnCalc.Size = New System.Drawing.Size(59, 29)
        Me.btnCalc.TabIndex = 105
        Me.btnCalc.Text = "Calculate"
        Me.btnCalc.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.lSumTotal)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Location = New System.Drawing.Point(721, 184)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(141, 66)
        Me.Panel1.TabIndex = 104
        '
        'lSumTotal
        '
        Me.lSumTotal.AutoSize = True
        Me.lSumTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lSumTotal.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lSumTotal.Location = New System.Drawing.Point(7, 36)
        Me.lSumTotal.Name = "lSumTotal"
        Me.lSumTotal.Size = New System.Drawing.Size(59, 15)
        Me.lSumTotal.TabIndex = 57
        Me.lSumTotal.Text = "Label16"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(7, 11)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(52, 13)
        Me.Label15.TabIndex = 56
        Me.Label15.Text = "SumTotal"
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(795, 440)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(54, 30)
        Me.btnOK.TabIndex = 103
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'txtItem1
        '
        Me.txtItem1.Location = New System.Drawing.Point(384, 41)
        Me.txtItem1.Name = "txtItem1"
        Me.txtItem1.Size = New System.Drawing.Size(87, 20)
        Me.txtItem1.TabIndex = 102
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(574, 22)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(39, 15)
        Me.Label14.TabIndex = 147
        Me.Label14.Text = "Total"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(381, 20)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(55, 15)
        Me.Label4.TabIndex = 145
        Me.Label4.Text = "Amount"
        '
        'btnUpdate
        '
        Me.btnUpdate.Location = New System.Drawing.Point(65, 443)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(122, 27)
        Me.btnUpdate.TabIndex = 148
        Me.btnUpdate.Text = "Update Items"
        Me.btnUpdate.UseVisualStyleBackColor = True
        '
        'PlumbingItems
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(904, 513)
        Me.Controls.Add(Me.btnUpdate)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lTotel10)
        Me.Controls.Add(Me.lTotel9)
        Me.Controls.Add(Me.lTotel8)
        Me.Controls.Add(Me.lTotel7)
        Me.Controls.Add(Me.lTotel6)
        Me.Controls.Add(Me.lTotel5)
        Me.Controls.Add(Me.lTotel4)
        Me.Controls.Add(Me.lTotel3)
        Me.Controls.Add(Me.lTotel2)
        Me.Controls.Add(Me.lTotel1)
        Me.Controls.Add(Me.lItem10)
        Me.Controls.Add(Me.lItem9)
        Me.Controls.Add(Me.lItem8)
        Me.Controls.Add(Me.lItem7)
        Me.Controls.Add(Me.lItem6)
        Me.Controls.Add(Me.lItem5)
        Me.Controls.Add(Me.lItem4)
        Me.Controls.Add(Me.lItem3)
        Me.Controls.Add(Me.lItem2)
        Me.Controls.Add(Me.lItem1)
        Me.Controls.Add(Me.lName10)
        Me.Controls.Add(Me.lName9)
        Me.Controls.Add(Me.lName8)
        Me.Controls.Add(Me.lName7)
        Me.Controls.Add(Me.lName6)
        Me.Controls.Add(Me.lName5)
        Me.Controls.Add(Me.lName4)
        Me.Controls.Add(Me.lName3)
        Me.Controls.Add(Me.lName2)
        Me.Controls.Add(Me.lName1)
        Me.Controls.Add(Me.txtItem10)
        Me.Controls.Add(Me.txtItem9)
        Me.Controls.Add(Me.txtItem8)
        Me.Controls.Add(Me.txtItem7)
        Me.Controls.Add(Me.txtItem6)
        Me.Controls.Add(Me.txtItem5)
        Me.Controls.Add(Me.txtItem4)
        Me.Controls.Add(Me.txtItem3)
        Me.Controls.Add(Me.txtItem2)
        Me.Controls.Add(Me.btnCalc)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.txtItem1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Name = "PlumbingItems"
        Me.Text = "Plumbing Promoted Items"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label3 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents lTotel10 As Label
    Friend WithEvents lTotel9 As Label
    Friend WithEvents lTotel8 As Label
    Friend WithEvents lTotel7 As Label
    Friend WithEvents lTotel6 As Label
    Friend WithEvents lTotel5 As Label
    Friend WithEvents lTotel4 As Label
    Friend WithEvents lTotel3 As Label
    Friend WithEvents lTotel2 As Label
    Friend WithEvents lTotel1 As Label
    Friend WithEvents lItem10 As Label
    Friend WithEvents lItem9 As Label
    Friend WithEvents lItem8 As Label
    Friend WithEvents lItem7 As Label
    Friend WithEvents lItem6 As Label
    Friend WithEvents lItem5 As Label
    Friend WithEvents lItem4 As Label
    Friend WithEvents lItem3 As Label
    Friend WithEvents lItem2 As Label
    Friend WithEvents lItem1 As Label
    Friend WithEvents lName10 As Label
    Friend WithEvents lName9 As Label
    Friend WithEvents lName8 As Label
    Friend WithEvents lName7 As Label
    Friend WithEvents lName6 As Label
    Friend WithEvents lName5 As Label
    Friend WithEvents lName4 As Label
    Friend WithEvents lName3 As Label
    Friend WithEvents lName2 As Label
    Friend WithEvents lName1 As Label
    Friend WithEvents txtItem10 As TextBox
    Friend WithEvents txtItem9 As TextBox
    Friend WithEvents txtItem8 As TextBox
    Friend WithEvents txtItem7 As TextBox
    Friend WithEvents txtItem6 As TextBox
    Friend WithEvents txtItem5 As TextBox
    Friend WithEvents txtItem4 As TextBox
    Friend WithEvents txtItem3 As TextBox
    Friend WithEvents txtItem2 As TextBox
    Friend WithEvents btnCalc As Button
    Friend WithEvents Panel1 As Panel
    Friend WithEvents lSumTotal As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents btnOK As Button
    Friend WithEvents txtItem1 As TextBox
    Friend WithEvents Label14 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents btnUpdate As Button
End Class
