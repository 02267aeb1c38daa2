<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ItemPickCategories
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ItemPickCategories))
        Me.Lighting = New System.Windows.Forms.Button()
        Me.electricity = New System.Windows.Forms.Button()
        Me.Plumbing = New System.Windows.Forms.Button()
        Me.LightingDiscount = New System.Windows.Forms.Label()
        Me.ElectricityDiscount = New System.Windows.Forms.Label()
        Me.PlumbingDiscount = New System.Windows.Forms.Label()
        Me.LightingChange = New System.Windows.Forms.Button()
        Me.ElectricityChange = New System.Windows.Forms.Button()
        Me.PlumbingChange = New System.Windows.Forms.Button()
        Me.Back = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Lighting
        '
        Me.Lighting.Location = New System.Drawing.Point(27, 41)
        Me.Lighting.Name = "Lighting"
        Me.Lighting.Size = New System.Drawing.Size(134, 25)
        Me.Lighting.TabIndex = 0
        Me.Lighting.Text = "Lighting"
        Me.Lighting.UseVisualStyleBackColor = True
        '
        'electricity
        '
        Me.electricity.Location = New System.Drawing.Point(201, 41)
        Me.electricity.Name = "electricity"
        Me.electricity.Size = New System.Drawing.Size(134, 25)
        Me.electricity.TabIndex = 1
        Me.electricity.Text = "Electricity"
        Me.electricity.UseVisualStyleBackColor = True
        '
        'Plumbing
        '
        Me.Plumbing.Location = New System.Drawing.Point(379, 41)
        Me.Plumbing.Name = "Plumbing"
        Me.Plumbing.Size = New System.Drawing.Size(134, 25)
        Me.Plumbing.TabIndex = 2
        Me.Plumbing.TabStop = False
        Me.Plumbing.Text = "plumbing"
        Me.Plumbing.UseVisualStyleBackColor = True
        '
        'LightingDiscount
        '
        Me.LightingDiscount.AutoSize = True
        Me.LightingDiscount.Location = New System.Drawing.Point(30, 76)
        Me.LightingDiscount.Name = "LightingDiscount"
        Me.LightingDiscount.Size = New System.Drawing.Size(27, 13)
        Me.LightingDiscount.TabIndex = 3
        Me.LightingDiscount.Text = "10%"
        '
        'ElectricityDiscount
        '
        Me.ElectricityDiscount.AutoSize = True
        Me.ElectricityDiscount.Location = New System.Drawing.Point(209, 76)
        Me.ElectricityDiscount.Name = "ElectricityDiscount"
        Me.ElectricityDiscount.Size = New System.Drawing.Size(21, 13)
        Me.ElectricityDiscount.TabIndex = 4
        Me.ElectricityDiscount.Text = "0%"
        '
        'PlumbingDiscount
        '
        Me.PlumbingDiscount.AutoSize = True
        Me.PlumbingDiscount.Location = New System.Drawing.Point(389, 76)
        Me.PlumbingDiscount.Name = "PlumbingDiscount"
        Me.PlumbingDiscount.Size = New System.Drawing.Size(27, 13)
        Me.PlumbingDiscount.TabIndex = 5
        Me.PlumbingDiscount.Text = "25%"
        '
        'LightingChange
        '
        Me.LightingChange.Location = New System.Drawing.Point(41, 110)
        Me.LightingChange.Name = "LightingChange"
        Me.LightingChange.Size = New System.Drawing.Size(69, 38)
        Me.LightingChange.TabIndex = 6
        Me.LightingChange.Text = "Change"
        Me.LightingChange.UseVisualStyleBackColor = True
        '
        'ElectricityChange
        '
        Me.ElectricityChange.Location = New System.Drawing.Point(201, 110)
        Me.ElectricityChange.Name = "ElectricityChange"
        Me.ElectricityChange.Size = New System.Drawing.Size(69, 38)
        Me.ElectricityChange.TabIndex = 7
        Me.ElectricityChange.Text = "Change"
        Me.ElectricityChange.UseVisualStyleBackColor = True
        '
        'PlumbingChange
        '
        Me.PlumbingChange.Location = New System.Drawing.Point(379, 110)
        Me.PlumbingChange.Name = "PlumbingChange"
        Me.PlumbingChange.Size = New System.Drawing.Size(69, 38)
        Me.PlumbingChange.TabIndex = 8
        Me.PlumbingChange.Text = "Change"
        Me.PlumbingChange.UseVisualStyleBackColor = True
        '
        'Back
        '
        Me.Back.Location = New System.Drawing.Point(173, 190)
        Me.Back.Name = "Back"
        Me.Back.Size = New System.Drawing.Size(178, 31)
        Me.Back.TabIndex = 9
        Me.Back.Text = "Back"
        Me.Back.UseVisualStyleBackColor = True
        '
        'ItemPickCategories
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(535, 233)
        Me.Controls.Add(Me.Back)
        Me.Controls.Add(Me.PlumbingChange)
        Me.Controls.Add(Me.ElectricityChange)
        Me.Controls.Add(Me.LightingChange)
        Me.Controls.Add(Me.PlumbingDiscount)
        Me.Controls.Add(Me.ElectricityDiscount)
        Me.Controls.Add(Me.LightingDiscount)
        Me.Controls.Add(Me.Plumbing)
        Me.Controls.Add(Me.electricity)
        Me.Controls.Add(Me.Lighting)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "ItemPickCategories"
        Me.Text = "Departments"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Lighting As Button
    Friend WithEvents electricity As Button
    Friend WithEvents Plumbing As Button
    Friend WithEvents LightingDiscount As Label
    Friend WithEvents ElectricityDiscount As Label
    Friend WithEvents PlumbingDiscount As Label
    Friend WithEvents LightingChange As Button
    Friend WithEvents ElectricityChange As Button
    Friend WithEvents PlumbingChange As Button
    Friend WithEvents Back As Button
End Class
