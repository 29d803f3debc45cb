<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SetupItemForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SetupItemForm))
        Me.CategoryComboBox = New System.Windows.Forms.ComboBox
        Me.ItemItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CategoryLabel = New System.Windows.Forms.Label
        Me.ItemNameLabel = New System.Windows.Forms.Label
        Me.ItemNameTextBox = New System.Windows.Forms.TextBox
        Me.SubitemOfComboBox = New System.Windows.Forms.ComboBox
        Me.SubitemOfLabel = New System.Windows.Forms.Label
        Me.WeightLabel = New System.Windows.Forms.Label
        Me.WeightTextBox = New System.Windows.Forms.TextBox
        Me.SubitemLabel = New System.Windows.Forms.Label
        Me.SubitemCheckBox = New System.Windows.Forms.CheckBox
        Me.SalesDescriptionLabel = New System.Windows.Forms.Label
        Me.SalesDescriptionTextBox = New System.Windows.Forms.TextBox
        Me.PurchaseDescriptionLabel = New System.Windows.Forms.Label
        Me.PurchaseDescriptionTextBox = New System.Windows.Forms.TextBox
        Me.AssetAccountComboBox = New System.Windows.Forms.ComboBox
        Me.AssetAccountLabel = New System.Windows.Forms.Label
        Me.CostLabel = New System.Windows.Forms.Label
        Me.CostTextBox = New System.Windows.Forms.TextBox
        Me.COGSAccountComboBox = New System.Windows.Forms.ComboBox
        Me.COGSAccountLabel = New System.Windows.Forms.Label
        Me.QuantityOnHandLabel = New System.Windows.Forms.Label
        Me.QuantityOnHandTextBox = New System.Windows.Forms.TextBox
        Me.IncomeAccountComboBox = New System.Windows.Forms.ComboBox
        Me.IncomeAccountLabel = New System.Windows.Forms.Label
        Me.ReorderPointLabel = New System.Windows.Forms.Label
        Me.ReorderPointTextBox = New System.Windows.Forms.TextBox
        Me.PreferredVendorComboBox = New System.Windows.Forms.ComboBox
        Me.PreferredVendorLabel = New System.Windows.Forms.Label
        Me.TotalValueLabel = New System.Windows.Forms.Label
        Me.TotalValueTextBox = New System.Windows.Forms.TextBox
        Me.PictureURLLabel = New System.Windows.Forms.Label
        Me.PictureURLTextBox = New System.Windows.Forms.TextBox
        Me.SalesPriceLabel = New System.Windows.Forms.Label
        Me.SalesPriceTextBox = New System.Windows.Forms.TextBox
        Me.ItemIsInactiveLabel = New System.Windows.Forms.Label
        Me.ItemIsInactiveCheckBox = New System.Windows.Forms.CheckBox
        Me.ErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        CType(Me.ItemItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CategoryComboBox
        '
        Me.CategoryComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ItemItemBindingSource, "Category", True))
        Me.CategoryComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CategoryComboBox.FormattingEnabled = True
        Me.CategoryComboBox.Location = New System.Drawing.Point(439, 11)
        Me.CategoryComboBox.Name = "CategoryComboBox"
        Me.CategoryComboBox.Size = New System.Drawing.Size(200, 21)
        Me.CategoryComboBox.TabIndex = 115
        '
        'ItemItemBindingSource
        '
        Me.ItemItemBindingSource.DataSource = GetType(ObleVik.MelvatoOnlineWebService.ItemItem)
        '
        'CategoryLabel
        '
        Me.CategoryLabel.AutoSize = True
        Me.CategoryLabel.Location = New System.Drawing.Point(381, 15)
        Me.CategoryLabel.Name = "CategoryLabel"
        Me.CategoryLabel.Size = New System.Drawing.Size(52, 13)
        Me.CategoryLabel.TabIndex = 114
        Me.CategoryLabel.Text = "Category:"
        '
        'ItemNameLabel
        '
        Me.ItemNameLabel.AutoSize = True
        Me.ItemNameLabel.Location = New System.Drawing.Point(14, 14)
        Me.ItemNameLabel.Name = "ItemNameLabel"
        Me.ItemNameLabel.Size = New System.Drawing.Size(103, 13)
        Me.ItemNameLabel.TabIndex = 113
        Me.ItemNameLabel.Text = "Item Name/Number:"
        '
        'ItemNameTextBox
        '
        Me.ItemNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemItemBindingSource, "ItemName", True))
        Me.ItemNameTextBox.Location = New System.Drawing.Point(123, 12)
        Me.ItemNameTextBox.Name = "ItemNameTextBox"
        Me.ItemNameTextBox.Size = New System.Drawing.Size(200, 20)
        Me.ItemNameTextBox.TabIndex = 112
        '
        'SubitemOfComboBox
        '
        Me.SubitemOfComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ItemItemBindingSource, "SubitemOf", True) With {.DataSourceNullValue = Nothing})
        Me.SubitemOfComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SubitemOfComboBox.FormattingEnabled = True
        Me.SubitemOfComboBox.Location = New System.Drawing.Point(124, 60)
        Me.SubitemOfComboBox.Name = "SubitemOfComboBox"
        Me.SubitemOfComboBox.Size = New System.Drawing.Size(200, 21)
        Me.SubitemOfComboBox.TabIndex = 121
        '
        'SubitemOfLabel
        '
        Me.SubitemOfLabel.AutoSize = True
        Me.SubitemOfLabel.Location = New System.Drawing.Point(55, 63)
        Me.SubitemOfLabel.Name = "SubitemOfLabel"
        Me.SubitemOfLabel.Size = New System.Drawing.Size(62, 13)
        Me.SubitemOfLabel.TabIndex = 120
        Me.SubitemOfLabel.Text = "Subitem Of:"
        '
        'WeightLabel
        '
        Me.WeightLabel.AutoSize = True
        Me.WeightLabel.Location = New System.Drawing.Point(389, 63)
        Me.WeightLabel.Name = "WeightLabel"
        Me.WeightLabel.Size = New System.Drawing.Size(44, 13)
        Me.WeightLabel.TabIndex = 119
        Me.WeightLabel.Text = "Weight:"
        '
        'WeightTextBox
        '
        Me.WeightTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemItemBindingSource, "Weight", True) With {.FormattingEnabled = True, .FormatString = "0.00"})
        Me.WeightTextBox.Location = New System.Drawing.Point(440, 60)
        Me.WeightTextBox.Name = "WeightTextBox"
        Me.WeightTextBox.Size = New System.Drawing.Size(200, 20)
        Me.WeightTextBox.TabIndex = 118
        '
        'SubitemLabel
        '
        Me.SubitemLabel.AutoSize = True
        Me.SubitemLabel.Location = New System.Drawing.Point(69, 40)
        Me.SubitemLabel.Name = "SubitemLabel"
        Me.SubitemLabel.Size = New System.Drawing.Size(48, 13)
        Me.SubitemLabel.TabIndex = 123
        Me.SubitemLabel.Text = "Subitem:"
        '
        'SubitemCheckBox
        '
        Me.SubitemCheckBox.AutoSize = True
        Me.SubitemCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ItemItemBindingSource, "Subitem", True))
        Me.SubitemCheckBox.Location = New System.Drawing.Point(123, 40)
        Me.SubitemCheckBox.Name = "SubitemCheckBox"
        Me.SubitemCheckBox.Size = New System.Drawing.Size(15, 14)
        Me.SubitemCheckBox.TabIndex = 122
        Me.SubitemCheckBox.UseVisualStyleBackColor = True
        '
        'SalesDescriptionLabel
        '
        Me.SalesDescriptionLabel.AutoSize = True
        Me.SalesDescriptionLabel.Location = New System.Drawing.Point(341, 89)
        Me.SalesDescriptionLabel.Name = "SalesDescriptionLabel"
        Me.SalesDescriptionLabel.Size = New System.Drawing.Size(92, 13)
        Me.SalesDescriptionLabel.TabIndex = 127
        Me.SalesDescriptionLabel.Text = "Sales Description:"
        '
        'SalesDescriptionTextBox
        '
        Me.SalesDescriptionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemItemBindingSource, "SalesDescription", True))
        Me.SalesDescriptionTextBox.Location = New System.Drawing.Point(439, 86)
        Me.SalesDescriptionTextBox.Multiline = True
        Me.SalesDescriptionTextBox.Name = "SalesDescriptionTextBox"
        Me.SalesDescriptionTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.SalesDescriptionTextBox.Size = New System.Drawing.Size(200, 46)
        Me.SalesDescriptionTextBox.TabIndex = 126
        '
        'PurchaseDescriptionLabel
        '
        Me.PurchaseDescriptionLabel.AutoSize = True
        Me.PurchaseDescriptionLabel.Location = New System.Drawing.Point(6, 89)
        Me.PurchaseDescriptionLabel.Name = "PurchaseDescriptionLabel"
        Me.PurchaseDescriptionLabel.Size = New System.Drawing.Size(111, 13)
        Me.PurchaseDescriptionLabel.TabIndex = 125
        Me.PurchaseDescriptionLabel.Text = "Purchase Description:"
        '
        'PurchaseDescriptionTextBox
        '
        Me.PurchaseDescriptionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemItemBindingSource, "PurchaseDescription", True))
        Me.PurchaseDescriptionTextBox.Location = New System.Drawing.Point(123, 86)
        Me.PurchaseDescriptionTextBox.Multiline = True
        Me.PurchaseDescriptionTextBox.Name = "PurchaseDescriptionTextBox"
        Me.PurchaseDescriptionTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.PurchaseDescriptionTextBox.Size = New System.Drawing.Size(200, 47)
        Me.PurchaseDescriptionTextBox.TabIndex = 124
        '
        'AssetAccountComboBox
        '
        Me.AssetAccountComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ItemItemBindingSource, "AssetAccount", True))
        Me.AssetAccountComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AssetAccountComboBox.FormattingEnabled = True
        Me.AssetAccountComboBox.Location = New System.Drawing.Point(439, 138)
        Me.AssetAccountComboBox.Name = "AssetAccountComboBox"
        Me.AssetAccountComboBox.Size = New System.Drawing.Size(200, 21)
        Me.AssetAccountComboBox.TabIndex = 131
        '
        'AssetAccountLabel
        '
        Me.AssetAccountLabel.AutoSize = True
        Me.AssetAccountLabel.Location = New System.Drawing.Point(354, 141)
        Me.AssetAccountLabel.Name = "AssetAccountLabel"
        Me.AssetAccountLabel.Size = New System.Drawing.Size(79, 13)
        Me.AssetAccountLabel.TabIndex = 130
        Me.AssetAccountLabel.Text = "Asset Account:"
        '
        'CostLabel
        '
        Me.CostLabel.AutoSize = True
        Me.CostLabel.Location = New System.Drawing.Point(86, 141)
        Me.CostLabel.Name = "CostLabel"
        Me.CostLabel.Size = New System.Drawing.Size(31, 13)
        Me.CostLabel.TabIndex = 129
        Me.CostLabel.Text = "Cost:"
        '
        'CostTextBox
        '
        Me.CostTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemItemBindingSource, "Cost", True) With {.FormattingEnabled = True, .FormatString = "0.00"})
        Me.CostTextBox.Location = New System.Drawing.Point(123, 138)
        Me.CostTextBox.Name = "CostTextBox"
        Me.CostTextBox.Size = New System.Drawing.Size(200, 20)
        Me.CostTextBox.TabIndex = 128
        '
        'COGSAccountComboBox
        '
        Me.COGSAccountComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ItemItemBindingSource, "AccountCOGS", True))
        Me.COGSAccountComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.COGSAccountComboBox.FormattingEnabled = True
        Me.COGSAccountComboBox.Location = New System.Drawing.Point(123, 164)
        Me.COGSAccountComboBox.Name = "COGSAccountComboBox"
        Me.COGSAccountComboBox.Size = New System.Drawing.Size(200, 21)
        Me.COGSAccountComboBox.TabIndex = 135
        '
        'COGSAccountLabel
        '
        Me.COGSAccountLabel.AutoSize = True
        Me.COGSAccountLabel.Location = New System.Drawing.Point(34, 167)
        Me.COGSAccountLabel.Name = "COGSAccountLabel"
        Me.COGSAccountLabel.Size = New System.Drawing.Size(83, 13)
        Me.COGSAccountLabel.TabIndex = 134
        Me.COGSAccountLabel.Text = "COGS Account:"
        '
        'QuantityOnHandLabel
        '
        Me.QuantityOnHandLabel.AutoSize = True
        Me.QuantityOnHandLabel.Location = New System.Drawing.Point(338, 168)
        Me.QuantityOnHandLabel.Name = "QuantityOnHandLabel"
        Me.QuantityOnHandLabel.Size = New System.Drawing.Size(95, 13)
        Me.QuantityOnHandLabel.TabIndex = 133
        Me.QuantityOnHandLabel.Text = "Quantity On Hand:"
        '
        'QuantityOnHandTextBox
        '
        Me.QuantityOnHandTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemItemBindingSource, "QuantityOnHand", True))
        Me.QuantityOnHandTextBox.Location = New System.Drawing.Point(439, 165)
        Me.QuantityOnHandTextBox.Name = "QuantityOnHandTextBox"
        Me.QuantityOnHandTextBox.Size = New System.Drawing.Size(200, 20)
        Me.QuantityOnHandTextBox.TabIndex = 132
        '
        'IncomeAccountComboBox
        '
        Me.IncomeAccountComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ItemItemBindingSource, "IncomeAccount", True))
        Me.IncomeAccountComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.IncomeAccountComboBox.FormattingEnabled = True
        Me.IncomeAccountComboBox.Location = New System.Drawing.Point(123, 216)
        Me.IncomeAccountComboBox.Name = "IncomeAccountComboBox"
        Me.IncomeAccountComboBox.Size = New System.Drawing.Size(200, 21)
        Me.IncomeAccountComboBox.TabIndex = 139
        '
        'IncomeAccountLabel
        '
        Me.IncomeAccountLabel.AutoSize = True
        Me.IncomeAccountLabel.Location = New System.Drawing.Point(29, 219)
        Me.IncomeAccountLabel.Name = "IncomeAccountLabel"
        Me.IncomeAccountLabel.Size = New System.Drawing.Size(88, 13)
        Me.IncomeAccountLabel.TabIndex = 138
        Me.IncomeAccountLabel.Text = "Income Account:"
        '
        'ReorderPointLabel
        '
        Me.ReorderPointLabel.AutoSize = True
        Me.ReorderPointLabel.Location = New System.Drawing.Point(358, 220)
        Me.ReorderPointLabel.Name = "ReorderPointLabel"
        Me.ReorderPointLabel.Size = New System.Drawing.Size(75, 13)
        Me.ReorderPointLabel.TabIndex = 137
        Me.ReorderPointLabel.Text = "Reorder Point:"
        '
        'ReorderPointTextBox
        '
        Me.ReorderPointTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemItemBindingSource, "ReorderPoint", True))
        Me.ReorderPointTextBox.Location = New System.Drawing.Point(439, 217)
        Me.ReorderPointTextBox.Name = "ReorderPointTextBox"
        Me.ReorderPointTextBox.Size = New System.Drawing.Size(200, 20)
        Me.ReorderPointTextBox.TabIndex = 136
        '
        'PreferredVendorComboBox
        '
        Me.PreferredVendorComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ItemItemBindingSource, "PreferredVendor", True))
        Me.PreferredVendorComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PreferredVendorComboBox.FormattingEnabled = True
        Me.PreferredVendorComboBox.Location = New System.Drawing.Point(123, 190)
        Me.PreferredVendorComboBox.Name = "PreferredVendorComboBox"
        Me.PreferredVendorComboBox.Size = New System.Drawing.Size(200, 21)
        Me.PreferredVendorComboBox.TabIndex = 143
        '
        'PreferredVendorLabel
        '
        Me.PreferredVendorLabel.AutoSize = True
        Me.PreferredVendorLabel.Location = New System.Drawing.Point(27, 193)
        Me.PreferredVendorLabel.Name = "PreferredVendorLabel"
        Me.PreferredVendorLabel.Size = New System.Drawing.Size(90, 13)
        Me.PreferredVendorLabel.TabIndex = 142
        Me.PreferredVendorLabel.Text = "Preferred Vendor:"
        '
        'TotalValueLabel
        '
        Me.TotalValueLabel.AutoSize = True
        Me.TotalValueLabel.Location = New System.Drawing.Point(369, 194)
        Me.TotalValueLabel.Name = "TotalValueLabel"
        Me.TotalValueLabel.Size = New System.Drawing.Size(64, 13)
        Me.TotalValueLabel.TabIndex = 141
        Me.TotalValueLabel.Text = "Total Value:"
        '
        'TotalValueTextBox
        '
        Me.TotalValueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemItemBindingSource, "TotalValue", True))
        Me.TotalValueTextBox.Location = New System.Drawing.Point(439, 191)
        Me.TotalValueTextBox.Name = "TotalValueTextBox"
        Me.TotalValueTextBox.ReadOnly = True
        Me.TotalValueTextBox.Size = New System.Drawing.Size(200, 20)
        Me.TotalValueTextBox.TabIndex = 140
        '
        'PictureURLLabel
        '
        Me.PictureURLLabel.AutoSize = True
        Me.PictureURLLabel.Location = New System.Drawing.Point(365, 246)
        Me.PictureURLLabel.Name = "PictureURLLabel"
        Me.PictureURLLabel.Size = New System.Drawing.Size(68, 13)
        Me.PictureURLLabel.TabIndex = 147
        Me.PictureURLLabel.Text = "Picture URL:"
        '
        'PictureURLTextBox
        '
        Me.PictureURLTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemItemBindingSource, "PictureURL", True))
        Me.PictureURLTextBox.Location = New System.Drawing.Point(439, 243)
        Me.PictureURLTextBox.Name = "PictureURLTextBox"
        Me.PictureURLTextBox.Size = New System.Drawing.Size(200, 20)
        Me.PictureURLTextBox.TabIndex = 146
        '
        'SalesPriceLabel
        '
        Me.SalesPriceLabel.AutoSize = True
        Me.SalesPriceLabel.Location = New System.Drawing.Point(54, 245)
        Me.SalesPriceLabel.Name = "SalesPriceLabel"
        Me.SalesPriceLabel.Size = New System.Drawing.Size(63, 13)
        Me.SalesPriceLabel.TabIndex = 145
        Me.SalesPriceLabel.Text = "Sales Price:"
        '
        'SalesPriceTextBox
        '
        Me.SalesPriceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemItemBindingSource, "SalesPrice", True) With {.FormattingEnabled = True, .FormatString = "0.00"})
        Me.SalesPriceTextBox.Location = New System.Drawing.Point(123, 242)
        Me.SalesPriceTextBox.Name = "SalesPriceTextBox"
        Me.SalesPriceTextBox.Size = New System.Drawing.Size(200, 20)
        Me.SalesPriceTextBox.TabIndex = 144
        '
        'ItemIsInactiveLabel
        '
        Me.ItemIsInactiveLabel.AutoSize = True
        Me.ItemIsInactiveLabel.Location = New System.Drawing.Point(353, 268)
        Me.ItemIsInactiveLabel.Name = "ItemIsInactiveLabel"
        Me.ItemIsInactiveLabel.Size = New System.Drawing.Size(80, 13)
        Me.ItemIsInactiveLabel.TabIndex = 149
        Me.ItemIsInactiveLabel.Text = "Item is inactive:"
        '
        'ItemIsInactiveCheckBox
        '
        Me.ItemIsInactiveCheckBox.AutoSize = True
        Me.ItemIsInactiveCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ItemItemBindingSource, "ItemIsInactive", True))
        Me.ItemIsInactiveCheckBox.Location = New System.Drawing.Point(441, 268)
        Me.ItemIsInactiveCheckBox.Name = "ItemIsInactiveCheckBox"
        Me.ItemIsInactiveCheckBox.Size = New System.Drawing.Size(15, 14)
        Me.ItemIsInactiveCheckBox.TabIndex = 148
        Me.ItemIsInactiveCheckBox.UseVisualStyleBackColor = True
        '
        'ErrorProvider
        '
        Me.ErrorProvider.ContainerControl = Me
        '
        'SetupItemForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(659, 383)
        Me.Controls.Add(Me.ItemIsInactiveLabel)
        Me.Controls.Add(Me.ItemIsInactiveCheckBox)
        Me.Controls.Add(Me.PictureURLLabel)
        Me.Controls.Add(Me.PictureURLTextBox)
        Me.Controls.Add(Me.SalesPriceLabel)
        Me.Controls.Add(Me.SalesPriceTextBox)
        Me.Controls.Add(Me.PreferredVendorComboBox)
        Me.Controls.Add(Me.PreferredVendorLabel)
        Me.Controls.Add(Me.TotalValueLabel)
        Me.Controls.Add(Me.TotalValueTextBox)
        Me.Controls.Add(Me.IncomeAccountComboBox)
        Me.Controls.Add(Me.IncomeAccountLabel)
        Me.Controls.Add(Me.ReorderPointLabel)
        Me.Controls.Add(Me.ReorderPointTextBox)
        Me.Controls.Add(Me.COGSAccountComboBox)
        Me.Controls.Add(Me.COGSAccountLabel)
        Me.Controls.Add(Me.QuantityOnHandLabel)
        Me.Controls.Add(Me.QuantityOnHandTextBox)
        Me.Controls.Add(Me.AssetAccountComboBox)
        Me.Controls.Add(Me.AssetAccountLabel)
        Me.Controls.Add(Me.CostLabel)
        Me.Controls.Add(Me.CostTextBox)
        Me.Controls.Add(Me.SalesDescriptionLabel)
        Me.Controls.Add(Me.SalesDescriptionTextBox)
        Me.Controls.Add(Me.PurchaseDescriptionLabel)
        Me.Controls.Add(Me.PurchaseDescriptionTextBox)
        Me.Controls.Add(Me.SubitemLabel)
        Me.Controls.Add(Me.SubitemCheckBox)
        Me.Controls.Add(Me.SubitemOfComboBox)
        Me.Controls.Add(Me.SubitemOfLabel)
        Me.Controls.Add(Me.WeightLabel)
        Me.Controls.Add(Me.WeightTextBox)
        Me.Controls.Add(Me.CategoryComboBox)
        Me.Controls.Add(Me.CategoryLabel)
        Me.Controls.Add(Me.ItemNameLabel)
        Me.Controls.Add(Me.ItemNameTextBox)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "SetupItemForm"
        Me.Tag = "SetupItemForm"
        Me.Text = "Item"
        CType(Me.ItemItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CategoryComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents CategoryLabel As System.Windows.Forms.Label
    Friend WithEvents ItemNameLabel As System.Windows.Forms.Label
    Friend WithEvents ItemNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SubitemOfComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents SubitemOfLabel As System.Windows.Forms.Label
    Friend WithEvents WeightLabel As System.Windows.Forms.Label
    Friend WithEvents WeightTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SubitemLabel As System.Windows.Forms.Label
    Friend WithEvents SubitemCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents SalesDescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents SalesDescriptionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PurchaseDescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents PurchaseDescriptionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AssetAccountComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents AssetAccountLabel As System.Windows.Forms.Label
    Friend WithEvents CostLabel As System.Windows.Forms.Label
    Friend WithEvents CostTextBox As System.Windows.Forms.TextBox
    Friend WithEvents COGSAccountComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents COGSAccountLabel As System.Windows.Forms.Label
    Friend WithEvents QuantityOnHandLabel As System.Windows.Forms.Label
    Friend WithEvents QuantityOnHandTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IncomeAccountComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents IncomeAccountLabel As System.Windows.Forms.Label
    Friend WithEvents ReorderPointLabel As System.Windows.Forms.Label
    Friend WithEvents ReorderPointTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PreferredVendorComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents PreferredVendorLabel As System.Windows.Forms.Label
    Friend WithEvents TotalValueLabel As System.Windows.Forms.Label
    Friend WithEvents TotalValueTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PictureURLLabel As System.Windows.Forms.Label
    Friend WithEvents PictureURLTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SalesPriceLabel As System.Windows.Forms.Label
    Friend WithEvents SalesPriceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ItemIsInactiveLabel As System.Windows.Forms.Label
    Friend WithEvents ItemIsInactiveCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ItemItemBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ErrorProvider As System.Windows.Forms.ErrorProvider
End Class
