<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SetupNonStockForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SetupNonStockForm))
        Me.CategoryComboBox = New System.Windows.Forms.ComboBox
        Me.NonStockItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CategoryLabel = New System.Windows.Forms.Label
        Me.ItemNameLabel = New System.Windows.Forms.Label
        Me.ItemNameTextBox = New System.Windows.Forms.TextBox
        Me.SubitemOfComboBox = New System.Windows.Forms.ComboBox
        Me.SubitemOfLabel = New System.Windows.Forms.Label
        Me.SubitemLabel = New System.Windows.Forms.Label
        Me.SubitemCheckBox = New System.Windows.Forms.CheckBox
        Me.DescriptionLabel = New System.Windows.Forms.Label
        Me.DescriptionTextBox = New System.Windows.Forms.TextBox
        Me.AccountComboBox = New System.Windows.Forms.ComboBox
        Me.AccountLabel = New System.Windows.Forms.Label
        Me.PictureURLLabel = New System.Windows.Forms.Label
        Me.PictureURLTextBox = New System.Windows.Forms.TextBox
        Me.SalesPriceLabel = New System.Windows.Forms.Label
        Me.SalesPriceTextBox = New System.Windows.Forms.TextBox
        Me.ItemIsInactiveLabel = New System.Windows.Forms.Label
        Me.ItemIsInactiveCheckBox = New System.Windows.Forms.CheckBox
        Me.ErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        CType(Me.NonStockItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CategoryComboBox
        '
        Me.CategoryComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.NonStockItemBindingSource, "Category", True))
        Me.CategoryComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CategoryComboBox.FormattingEnabled = True
        Me.CategoryComboBox.Location = New System.Drawing.Point(123, 137)
        Me.CategoryComboBox.Name = "CategoryComboBox"
        Me.CategoryComboBox.Size = New System.Drawing.Size(200, 21)
        Me.CategoryComboBox.TabIndex = 115
        '
        'NonStockItemBindingSource
        '
        Me.NonStockItemBindingSource.DataSource = GetType(ObleVik.MelvatoOnlineWebService.NonStockItem)
        '
        'CategoryLabel
        '
        Me.CategoryLabel.AutoSize = True
        Me.CategoryLabel.Location = New System.Drawing.Point(65, 141)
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
        Me.ItemNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NonStockItemBindingSource, "ItemName", True))
        Me.ItemNameTextBox.Location = New System.Drawing.Point(123, 12)
        Me.ItemNameTextBox.Name = "ItemNameTextBox"
        Me.ItemNameTextBox.Size = New System.Drawing.Size(200, 20)
        Me.ItemNameTextBox.TabIndex = 112
        '
        'SubitemOfComboBox
        '
        Me.SubitemOfComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.NonStockItemBindingSource, "SubitemOf", True))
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
        Me.SubitemCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.NonStockItemBindingSource, "Subitem", True))
        Me.SubitemCheckBox.Location = New System.Drawing.Point(123, 40)
        Me.SubitemCheckBox.Name = "SubitemCheckBox"
        Me.SubitemCheckBox.Size = New System.Drawing.Size(15, 14)
        Me.SubitemCheckBox.TabIndex = 122
        Me.SubitemCheckBox.UseVisualStyleBackColor = True
        '
        'DescriptionLabel
        '
        Me.DescriptionLabel.AutoSize = True
        Me.DescriptionLabel.Location = New System.Drawing.Point(54, 89)
        Me.DescriptionLabel.Name = "DescriptionLabel"
        Me.DescriptionLabel.Size = New System.Drawing.Size(63, 13)
        Me.DescriptionLabel.TabIndex = 125
        Me.DescriptionLabel.Text = "Description:"
        '
        'DescriptionTextBox
        '
        Me.DescriptionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NonStockItemBindingSource, "Description", True))
        Me.DescriptionTextBox.Location = New System.Drawing.Point(123, 86)
        Me.DescriptionTextBox.Multiline = True
        Me.DescriptionTextBox.Name = "DescriptionTextBox"
        Me.DescriptionTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DescriptionTextBox.Size = New System.Drawing.Size(200, 47)
        Me.DescriptionTextBox.TabIndex = 124
        '
        'AccountComboBox
        '
        Me.AccountComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.NonStockItemBindingSource, "Account", True))
        Me.AccountComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AccountComboBox.FormattingEnabled = True
        Me.AccountComboBox.Location = New System.Drawing.Point(427, 11)
        Me.AccountComboBox.Name = "AccountComboBox"
        Me.AccountComboBox.Size = New System.Drawing.Size(200, 21)
        Me.AccountComboBox.TabIndex = 135
        '
        'AccountLabel
        '
        Me.AccountLabel.AutoSize = True
        Me.AccountLabel.Location = New System.Drawing.Point(371, 14)
        Me.AccountLabel.Name = "AccountLabel"
        Me.AccountLabel.Size = New System.Drawing.Size(50, 13)
        Me.AccountLabel.TabIndex = 134
        Me.AccountLabel.Text = "Account:"
        '
        'PictureURLLabel
        '
        Me.PictureURLLabel.AutoSize = True
        Me.PictureURLLabel.Location = New System.Drawing.Point(353, 66)
        Me.PictureURLLabel.Name = "PictureURLLabel"
        Me.PictureURLLabel.Size = New System.Drawing.Size(68, 13)
        Me.PictureURLLabel.TabIndex = 147
        Me.PictureURLLabel.Text = "Picture URL:"
        '
        'PictureURLTextBox
        '
        Me.PictureURLTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NonStockItemBindingSource, "PictureURL", True))
        Me.PictureURLTextBox.Location = New System.Drawing.Point(427, 63)
        Me.PictureURLTextBox.Name = "PictureURLTextBox"
        Me.PictureURLTextBox.Size = New System.Drawing.Size(200, 20)
        Me.PictureURLTextBox.TabIndex = 146
        '
        'SalesPriceLabel
        '
        Me.SalesPriceLabel.AutoSize = True
        Me.SalesPriceLabel.Location = New System.Drawing.Point(358, 40)
        Me.SalesPriceLabel.Name = "SalesPriceLabel"
        Me.SalesPriceLabel.Size = New System.Drawing.Size(63, 13)
        Me.SalesPriceLabel.TabIndex = 145
        Me.SalesPriceLabel.Text = "Sales Price:"
        '
        'SalesPriceTextBox
        '
        Me.SalesPriceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NonStockItemBindingSource, "SalesPrice", True) With {.FormattingEnabled = True, .FormatString = "0.00"})
        Me.SalesPriceTextBox.Location = New System.Drawing.Point(427, 37)
        Me.SalesPriceTextBox.Name = "SalesPriceTextBox"
        Me.SalesPriceTextBox.Size = New System.Drawing.Size(200, 20)
        Me.SalesPriceTextBox.TabIndex = 144
        '
        'ItemIsInactiveLabel
        '
        Me.ItemIsInactiveLabel.AutoSize = True
        Me.ItemIsInactiveLabel.Location = New System.Drawing.Point(341, 141)
        Me.ItemIsInactiveLabel.Name = "ItemIsInactiveLabel"
        Me.ItemIsInactiveLabel.Size = New System.Drawing.Size(80, 13)
        Me.ItemIsInactiveLabel.TabIndex = 149
        Me.ItemIsInactiveLabel.Text = "Item is inactive:"
        '
        'ItemIsInactiveCheckBox
        '
        Me.ItemIsInactiveCheckBox.AutoSize = True
        Me.ItemIsInactiveCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.NonStockItemBindingSource, "ItemIsInactive", True))
        Me.ItemIsInactiveCheckBox.Location = New System.Drawing.Point(429, 141)
        Me.ItemIsInactiveCheckBox.Name = "ItemIsInactiveCheckBox"
        Me.ItemIsInactiveCheckBox.Size = New System.Drawing.Size(15, 14)
        Me.ItemIsInactiveCheckBox.TabIndex = 148
        Me.ItemIsInactiveCheckBox.UseVisualStyleBackColor = True
        '
        'ErrorProvider
        '
        Me.ErrorProvider.ContainerControl = Me
        '
        'SetupNonStockForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(652, 383)
        Me.Controls.Add(Me.ItemIsInactiveLabel)
        Me.Controls.Add(Me.ItemIsInactiveCheckBox)
        Me.Controls.Add(Me.PictureURLLabel)
        Me.Controls.Add(Me.PictureURLTextBox)
        Me.Controls.Add(Me.SalesPriceLabel)
        Me.Controls.Add(Me.SalesPriceTextBox)
        Me.Controls.Add(Me.AccountComboBox)
        Me.Controls.Add(Me.AccountLabel)
        Me.Controls.Add(Me.DescriptionLabel)
        Me.Controls.Add(Me.DescriptionTextBox)
        Me.Controls.Add(Me.SubitemLabel)
        Me.Controls.Add(Me.SubitemCheckBox)
        Me.Controls.Add(Me.SubitemOfComboBox)
        Me.Controls.Add(Me.SubitemOfLabel)
        Me.Controls.Add(Me.CategoryComboBox)
        Me.Controls.Add(Me.CategoryLabel)
        Me.Controls.Add(Me.ItemNameLabel)
        Me.Controls.Add(Me.ItemNameTextBox)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "SetupNonStockForm"
        Me.Tag = "SetupNonStockForm"
        Me.Text = "Non Inventory Item"
        CType(Me.NonStockItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents SubitemLabel As System.Windows.Forms.Label
    Friend WithEvents SubitemCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents DescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents DescriptionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AccountComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents AccountLabel As System.Windows.Forms.Label
    Friend WithEvents PictureURLLabel As System.Windows.Forms.Label
    Friend WithEvents PictureURLTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SalesPriceLabel As System.Windows.Forms.Label
    Friend WithEvents SalesPriceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ItemIsInactiveLabel As System.Windows.Forms.Label
    Friend WithEvents ItemIsInactiveCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents NonStockItemBindingSource As System.Windows.Forms.BindingSource

End Class
