<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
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
        Me.CustomerGroupBox = New System.Windows.Forms.GroupBox()
        Me.RetailCheckBox = New System.Windows.Forms.CheckBox()
        Me.StateTextBox = New System.Windows.Forms.TextBox()
        Me.NameTextBox = New System.Windows.Forms.TextBox()
        Me.CustomerIDMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ShippingGroupBox = New System.Windows.Forms.GroupBox()
        Me.FedExAirRadioButton = New System.Windows.Forms.RadioButton()
        Me.FedExGroundRadioButton = New System.Windows.Forms.RadioButton()
        Me.PostalAirRadioButton = New System.Windows.Forms.RadioButton()
        Me.UPSRadioButton = New System.Windows.Forms.RadioButton()
        Me.PartOrderedGroupBox = New System.Windows.Forms.GroupBox()
        Me.OversizeCheckBox = New System.Windows.Forms.CheckBox()
        Me.QuantityTextBox = New System.Windows.Forms.TextBox()
        Me.PriceTextBox = New System.Windows.Forms.TextBox()
        Me.DescriptionTextBox = New System.Windows.Forms.TextBox()
        Me.PartNoTextBox = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.OutputGroupBox = New System.Windows.Forms.GroupBox()
        Me.TotalTextBox = New System.Windows.Forms.TextBox()
        Me.ShippingTextBox = New System.Windows.Forms.TextBox()
        Me.TaxTextBox = New System.Windows.Forms.TextBox()
        Me.CostTextBox = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ComputeButton = New System.Windows.Forms.Button()
        Me.NewOrderButton = New System.Windows.Forms.Button()
        Me.ExitButton = New System.Windows.Forms.Button()
        Me.CustomerGroupBox.SuspendLayout()
        Me.ShippingGroupBox.SuspendLayout()
        Me.PartOrderedGroupBox.SuspendLayout()
        Me.OutputGroupBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'CustomerGroupBox
        '
        Me.CustomerGroupBox.BackColor = System.Drawing.Color.Fuchsia
        Me.CustomerGroupBox.Controls.Add(Me.RetailCheckBox)
        Me.CustomerGroupBox.Controls.Add(Me.StateTextBox)
        Me.CustomerGroupBox.Controls.Add(Me.NameTextBox)
        Me.CustomerGroupBox.Controls.Add(Me.CustomerIDMaskedTextBox)
        Me.CustomerGroupBox.Controls.Add(Me.Label3)
        Me.CustomerGroupBox.Controls.Add(Me.Label2)
        Me.CustomerGroupBox.Controls.Add(Me.Label1)
        Me.CustomerGroupBox.Location = New System.Drawing.Point(12, 12)
        Me.CustomerGroupBox.Name = "CustomerGroupBox"
        Me.CustomerGroupBox.Size = New System.Drawing.Size(371, 185)
        Me.CustomerGroupBox.TabIndex = 0
        Me.CustomerGroupBox.TabStop = False
        Me.CustomerGroupBox.Text = "Customer Information"
        '
        'RetailCheckBox
        '
        Me.RetailCheckBox.AutoSize = True
        Me.RetailCheckBox.Checked = True
        Me.RetailCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.RetailCheckBox.Location = New System.Drawing.Point(198, 109)
        Me.RetailCheckBox.Name = "RetailCheckBox"
        Me.RetailCheckBox.Size = New System.Drawing.Size(100, 17)
        Me.RetailCheckBox.TabIndex = 6
        Me.RetailCheckBox.Text = "Retail Customer"
        Me.RetailCheckBox.UseVisualStyleBackColor = True
        '
        'StateTextBox
        '
        Me.StateTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.StateTextBox.Location = New System.Drawing.Point(94, 105)
        Me.StateTextBox.Name = "StateTextBox"
        Me.StateTextBox.Size = New System.Drawing.Size(50, 20)
        Me.StateTextBox.TabIndex = 5
        '
        'NameTextBox
        '
        Me.NameTextBox.Location = New System.Drawing.Point(94, 66)
        Me.NameTextBox.Name = "NameTextBox"
        Me.NameTextBox.Size = New System.Drawing.Size(256, 20)
        Me.NameTextBox.TabIndex = 3
        '
        'CustomerIDMaskedTextBox
        '
        Me.CustomerIDMaskedTextBox.Location = New System.Drawing.Point(94, 19)
        Me.CustomerIDMaskedTextBox.Mask = "000-00-0000"
        Me.CustomerIDMaskedTextBox.Name = "CustomerIDMaskedTextBox"
        Me.CustomerIDMaskedTextBox.Size = New System.Drawing.Size(100, 20)
        Me.CustomerIDMaskedTextBox.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(22, 109)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(35, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "State:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(22, 75)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(38, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Name:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(22, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(68, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Customer ID:"
        '
        'ShippingGroupBox
        '
        Me.ShippingGroupBox.BackColor = System.Drawing.Color.Fuchsia
        Me.ShippingGroupBox.Controls.Add(Me.FedExAirRadioButton)
        Me.ShippingGroupBox.Controls.Add(Me.FedExGroundRadioButton)
        Me.ShippingGroupBox.Controls.Add(Me.PostalAirRadioButton)
        Me.ShippingGroupBox.Controls.Add(Me.UPSRadioButton)
        Me.ShippingGroupBox.Location = New System.Drawing.Point(389, 12)
        Me.ShippingGroupBox.Name = "ShippingGroupBox"
        Me.ShippingGroupBox.Size = New System.Drawing.Size(361, 185)
        Me.ShippingGroupBox.TabIndex = 1
        Me.ShippingGroupBox.TabStop = False
        Me.ShippingGroupBox.Text = "Shipping"
        '
        'FedExAirRadioButton
        '
        Me.FedExAirRadioButton.AutoSize = True
        Me.FedExAirRadioButton.Location = New System.Drawing.Point(139, 73)
        Me.FedExAirRadioButton.Name = "FedExAirRadioButton"
        Me.FedExAirRadioButton.Size = New System.Drawing.Size(73, 17)
        Me.FedExAirRadioButton.TabIndex = 3
        Me.FedExAirRadioButton.TabStop = True
        Me.FedExAirRadioButton.Text = "Fed Ex Air"
        Me.FedExAirRadioButton.UseVisualStyleBackColor = True
        '
        'FedExGroundRadioButton
        '
        Me.FedExGroundRadioButton.AutoSize = True
        Me.FedExGroundRadioButton.Location = New System.Drawing.Point(139, 19)
        Me.FedExGroundRadioButton.Name = "FedExGroundRadioButton"
        Me.FedExGroundRadioButton.Size = New System.Drawing.Size(96, 17)
        Me.FedExGroundRadioButton.TabIndex = 1
        Me.FedExGroundRadioButton.TabStop = True
        Me.FedExGroundRadioButton.Text = "Fed Ex Ground"
        Me.FedExGroundRadioButton.UseVisualStyleBackColor = True
        '
        'PostalAirRadioButton
        '
        Me.PostalAirRadioButton.AutoSize = True
        Me.PostalAirRadioButton.Location = New System.Drawing.Point(25, 73)
        Me.PostalAirRadioButton.Name = "PostalAirRadioButton"
        Me.PostalAirRadioButton.Size = New System.Drawing.Size(87, 17)
        Me.PostalAirRadioButton.TabIndex = 2
        Me.PostalAirRadioButton.TabStop = True
        Me.PostalAirRadioButton.Text = "US Postal Air"
        Me.PostalAirRadioButton.UseVisualStyleBackColor = True
        '
        'UPSRadioButton
        '
        Me.UPSRadioButton.AutoSize = True
        Me.UPSRadioButton.Checked = True
        Me.UPSRadioButton.Location = New System.Drawing.Point(25, 20)
        Me.UPSRadioButton.Name = "UPSRadioButton"
        Me.UPSRadioButton.Size = New System.Drawing.Size(47, 17)
        Me.UPSRadioButton.TabIndex = 0
        Me.UPSRadioButton.TabStop = True
        Me.UPSRadioButton.Text = "UPS"
        Me.UPSRadioButton.UseVisualStyleBackColor = True
        '
        'PartOrderedGroupBox
        '
        Me.PartOrderedGroupBox.BackColor = System.Drawing.Color.Fuchsia
        Me.PartOrderedGroupBox.Controls.Add(Me.OversizeCheckBox)
        Me.PartOrderedGroupBox.Controls.Add(Me.QuantityTextBox)
        Me.PartOrderedGroupBox.Controls.Add(Me.PriceTextBox)
        Me.PartOrderedGroupBox.Controls.Add(Me.DescriptionTextBox)
        Me.PartOrderedGroupBox.Controls.Add(Me.PartNoTextBox)
        Me.PartOrderedGroupBox.Controls.Add(Me.Label5)
        Me.PartOrderedGroupBox.Controls.Add(Me.Label8)
        Me.PartOrderedGroupBox.Controls.Add(Me.Label7)
        Me.PartOrderedGroupBox.Controls.Add(Me.Label6)
        Me.PartOrderedGroupBox.Location = New System.Drawing.Point(12, 222)
        Me.PartOrderedGroupBox.Name = "PartOrderedGroupBox"
        Me.PartOrderedGroupBox.Size = New System.Drawing.Size(371, 179)
        Me.PartOrderedGroupBox.TabIndex = 2
        Me.PartOrderedGroupBox.TabStop = False
        Me.PartOrderedGroupBox.Text = "Part Ordered"
        '
        'OversizeCheckBox
        '
        Me.OversizeCheckBox.AutoSize = True
        Me.OversizeCheckBox.Location = New System.Drawing.Point(94, 143)
        Me.OversizeCheckBox.Name = "OversizeCheckBox"
        Me.OversizeCheckBox.Size = New System.Drawing.Size(124, 17)
        Me.OversizeCheckBox.TabIndex = 8
        Me.OversizeCheckBox.Text = "Oversize Container ?"
        Me.OversizeCheckBox.UseVisualStyleBackColor = True
        '
        'QuantityTextBox
        '
        Me.QuantityTextBox.Location = New System.Drawing.Point(287, 103)
        Me.QuantityTextBox.Name = "QuantityTextBox"
        Me.QuantityTextBox.Size = New System.Drawing.Size(63, 20)
        Me.QuantityTextBox.TabIndex = 7
        Me.QuantityTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PriceTextBox
        '
        Me.PriceTextBox.Location = New System.Drawing.Point(94, 103)
        Me.PriceTextBox.Name = "PriceTextBox"
        Me.PriceTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PriceTextBox.TabIndex = 5
        Me.PriceTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DescriptionTextBox
        '
        Me.DescriptionTextBox.Location = New System.Drawing.Point(94, 64)
        Me.DescriptionTextBox.Name = "DescriptionTextBox"
        Me.DescriptionTextBox.Size = New System.Drawing.Size(256, 20)
        Me.DescriptionTextBox.TabIndex = 3
        '
        'PartNoTextBox
        '
        Me.PartNoTextBox.Location = New System.Drawing.Point(94, 25)
        Me.PartNoTextBox.Name = "PartNoTextBox"
        Me.PartNoTextBox.Size = New System.Drawing.Size(256, 20)
        Me.PartNoTextBox.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(22, 32)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(69, 13)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Part Number:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(232, 110)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(49, 13)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = "Quantity:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(22, 110)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(70, 13)
        Me.Label7.TabIndex = 4
        Me.Label7.Text = "Price per part"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(22, 71)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(63, 13)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "Description:"
        '
        'OutputGroupBox
        '
        Me.OutputGroupBox.BackColor = System.Drawing.Color.Fuchsia
        Me.OutputGroupBox.Controls.Add(Me.TotalTextBox)
        Me.OutputGroupBox.Controls.Add(Me.ShippingTextBox)
        Me.OutputGroupBox.Controls.Add(Me.TaxTextBox)
        Me.OutputGroupBox.Controls.Add(Me.CostTextBox)
        Me.OutputGroupBox.Controls.Add(Me.Label12)
        Me.OutputGroupBox.Controls.Add(Me.Label11)
        Me.OutputGroupBox.Controls.Add(Me.Label10)
        Me.OutputGroupBox.Controls.Add(Me.Label9)
        Me.OutputGroupBox.Location = New System.Drawing.Point(389, 222)
        Me.OutputGroupBox.Name = "OutputGroupBox"
        Me.OutputGroupBox.Size = New System.Drawing.Size(361, 179)
        Me.OutputGroupBox.TabIndex = 3
        Me.OutputGroupBox.TabStop = False
        Me.OutputGroupBox.Text = "Output"
        '
        'TotalTextBox
        '
        Me.TotalTextBox.Location = New System.Drawing.Point(168, 131)
        Me.TotalTextBox.Name = "TotalTextBox"
        Me.TotalTextBox.ReadOnly = True
        Me.TotalTextBox.Size = New System.Drawing.Size(175, 20)
        Me.TotalTextBox.TabIndex = 7
        Me.TotalTextBox.TabStop = False
        Me.TotalTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ShippingTextBox
        '
        Me.ShippingTextBox.Location = New System.Drawing.Point(168, 96)
        Me.ShippingTextBox.Name = "ShippingTextBox"
        Me.ShippingTextBox.ReadOnly = True
        Me.ShippingTextBox.Size = New System.Drawing.Size(175, 20)
        Me.ShippingTextBox.TabIndex = 5
        Me.ShippingTextBox.TabStop = False
        Me.ShippingTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxTextBox
        '
        Me.TaxTextBox.Location = New System.Drawing.Point(168, 64)
        Me.TaxTextBox.Name = "TaxTextBox"
        Me.TaxTextBox.ReadOnly = True
        Me.TaxTextBox.Size = New System.Drawing.Size(175, 20)
        Me.TaxTextBox.TabIndex = 3
        Me.TaxTextBox.TabStop = False
        Me.TaxTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CostTextBox
        '
        Me.CostTextBox.Location = New System.Drawing.Point(168, 25)
        Me.CostTextBox.Name = "CostTextBox"
        Me.CostTextBox.ReadOnly = True
        Me.CostTextBox.Size = New System.Drawing.Size(175, 20)
        Me.CostTextBox.TabIndex = 1
        Me.CostTextBox.TabStop = False
        Me.CostTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(22, 134)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(34, 13)
        Me.Label12.TabIndex = 6
        Me.Label12.Text = "Total:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(22, 103)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(105, 13)
        Me.Label11.TabIndex = 4
        Me.Label11.Text = "Shipping && Handling:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(22, 71)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(57, 13)
        Me.Label10.TabIndex = 2
        Me.Label10.Text = "Sales Tax:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(22, 32)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(31, 13)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "Cost:"
        '
        'ComputeButton
        '
        Me.ComputeButton.BackColor = System.Drawing.Color.Fuchsia
        Me.ComputeButton.Location = New System.Drawing.Point(12, 429)
        Me.ComputeButton.Name = "ComputeButton"
        Me.ComputeButton.Size = New System.Drawing.Size(75, 23)
        Me.ComputeButton.TabIndex = 4
        Me.ComputeButton.Text = "Compute"
        Me.ComputeButton.UseVisualStyleBackColor = False
        '
        'NewOrderButton
        '
        Me.NewOrderButton.BackColor = System.Drawing.Color.Fuchsia
        Me.NewOrderButton.Location = New System.Drawing.Point(106, 429)
        Me.NewOrderButton.Name = "NewOrderButton"
        Me.NewOrderButton.Size = New System.Drawing.Size(75, 23)
        Me.NewOrderButton.TabIndex = 5
        Me.NewOrderButton.Text = "New Order"
        Me.NewOrderButton.UseVisualStyleBackColor = False
        '
        'ExitButton
        '
        Me.ExitButton.BackColor = System.Drawing.Color.Fuchsia
        Me.ExitButton.Location = New System.Drawing.Point(675, 429)
        Me.ExitButton.Name = "ExitButton"
        Me.ExitButton.Size = New System.Drawing.Size(75, 23)
        Me.ExitButton.TabIndex = 6
        Me.ExitButton.Text = "Exit"
        Me.ExitButton.UseVisualStyleBackColor = False
        '
        'MainForm
        '
        Me.AcceptButton = Me.ComputeButton
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(775, 461)
        Me.Controls.Add(Me.ExitButton)
        Me.Controls.Add(Me.NewOrderButton)
        Me.Controls.Add(Me.ComputeButton)
        Me.Controls.Add(Me.OutputGroupBox)
        Me.Controls.Add(Me.PartOrderedGroupBox)
        Me.Controls.Add(Me.ShippingGroupBox)
        Me.Controls.Add(Me.CustomerGroupBox)
        Me.Name = "MainForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "WelvaNia"
        Me.CustomerGroupBox.ResumeLayout(False)
        Me.CustomerGroupBox.PerformLayout()
        Me.ShippingGroupBox.ResumeLayout(False)
        Me.ShippingGroupBox.PerformLayout()
        Me.PartOrderedGroupBox.ResumeLayout(False)
        Me.PartOrderedGroupBox.PerformLayout()
        Me.OutputGroupBox.ResumeLayout(False)
        Me.OutputGroupBox.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CustomerGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents ShippingGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents PartOrderedGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents OutputGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents StateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CustomerIDMaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents FedExAirRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents FedExGroundRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents PostalAirRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents UPSRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents PriceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DescriptionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PartNoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ComputeButton As System.Windows.Forms.Button
    Friend WithEvents NewOrderButton As System.Windows.Forms.Button
    Friend WithEvents ExitButton As System.Windows.Forms.Button
    Friend WithEvents RetailCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents OversizeCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents QuantityTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TotalTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ShippingTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TaxTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CostTextBox As System.Windows.Forms.TextBox
End Class
