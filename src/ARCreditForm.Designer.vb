<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ARCreditForm
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ARCreditForm))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.ErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.CreditDetailsGroupBox = New System.Windows.Forms.GroupBox
        Me.AmountLabel = New System.Windows.Forms.Label
        Me.AmountTextBox = New System.Windows.Forms.TextBox
        Me.RateLabel = New System.Windows.Forms.Label
        Me.RateTextBox = New System.Windows.Forms.TextBox
        Me.ItemItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CurrentValueTextBox = New System.Windows.Forms.TextBox
        Me.DescriptionLabel = New System.Windows.Forms.Label
        Me.ItemLabel = New System.Windows.Forms.Label
        Me.ItemComboBox = New System.Windows.Forms.ComboBox
        Me.QuantityLabel = New System.Windows.Forms.Label
        Me.QuantityTextBox = New System.Windows.Forms.TextBox
        Me.RemoveButton = New System.Windows.Forms.Button
        Me.ImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.ClearButton = New System.Windows.Forms.Button
        Me.AddButton = New System.Windows.Forms.Button
        Me.CreditDetailsGridView = New System.Windows.Forms.DataGridView
        Me.ItemDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DescriptionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.QuantityDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AmountDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CreditDetailListBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CreditItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BillToLabel = New System.Windows.Forms.Label
        Me.BillToTextBox = New System.Windows.Forms.TextBox
        Me.CustomerLabel = New System.Windows.Forms.Label
        Me.CustomerComboBox = New System.Windows.Forms.ComboBox
        Me.ClassComboBox = New System.Windows.Forms.ComboBox
        Me.ClassLabel = New System.Windows.Forms.Label
        Me.MemoLabel = New System.Windows.Forms.Label
        Me.MemoTextBox = New System.Windows.Forms.TextBox
        Me.DateLabel = New System.Windows.Forms.Label
        Me.DateDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.PoNumberLabel = New System.Windows.Forms.Label
        Me.PoNumberTextBox = New System.Windows.Forms.TextBox
        Me.CreditNumberLabel = New System.Windows.Forms.Label
        Me.CreditNumberTextBox = New System.Windows.Forms.TextBox
        Me.CustomerMessageComboBox = New System.Windows.Forms.ComboBox
        Me.CustomerMessageLabel = New System.Windows.Forms.Label
        Me.DiscountLabel = New System.Windows.Forms.Label
        Me.DiscountTextBox = New System.Windows.Forms.TextBox
        Me.SubtotalLabel = New System.Windows.Forms.Label
        Me.SubtotalTextBox = New System.Windows.Forms.TextBox
        Me.SalesTaxComboBox = New System.Windows.Forms.ComboBox
        Me.SalesTaxLabel = New System.Windows.Forms.Label
        Me.FreightLabel = New System.Windows.Forms.Label
        Me.FreightTextBox = New System.Windows.Forms.TextBox
        Me.HandlingLabel = New System.Windows.Forms.Label
        Me.HandlingTextBox = New System.Windows.Forms.TextBox
        Me.TotalLabel = New System.Windows.Forms.Label
        Me.TotalTextBox = New System.Windows.Forms.TextBox
        Me.TaxTotalLabel = New System.Windows.Forms.Label
        Me.TaxTotalTextBox = New System.Windows.Forms.TextBox
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CreditDetailsGroupBox.SuspendLayout()
        CType(Me.ItemItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CreditDetailsGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CreditDetailListBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CreditItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ErrorProvider
        '
        Me.ErrorProvider.ContainerControl = Me
        '
        'CreditDetailsGroupBox
        '
        Me.CreditDetailsGroupBox.Controls.Add(Me.AmountLabel)
        Me.CreditDetailsGroupBox.Controls.Add(Me.AmountTextBox)
        Me.CreditDetailsGroupBox.Controls.Add(Me.RateLabel)
        Me.CreditDetailsGroupBox.Controls.Add(Me.RateTextBox)
        Me.CreditDetailsGroupBox.Controls.Add(Me.CurrentValueTextBox)
        Me.CreditDetailsGroupBox.Controls.Add(Me.DescriptionLabel)
        Me.CreditDetailsGroupBox.Controls.Add(Me.ItemLabel)
        Me.CreditDetailsGroupBox.Controls.Add(Me.ItemComboBox)
        Me.CreditDetailsGroupBox.Controls.Add(Me.QuantityLabel)
        Me.CreditDetailsGroupBox.Controls.Add(Me.QuantityTextBox)
        Me.CreditDetailsGroupBox.Controls.Add(Me.RemoveButton)
        Me.CreditDetailsGroupBox.Controls.Add(Me.ClearButton)
        Me.CreditDetailsGroupBox.Controls.Add(Me.AddButton)
        Me.CreditDetailsGroupBox.Controls.Add(Me.CreditDetailsGridView)
        Me.CreditDetailsGroupBox.Location = New System.Drawing.Point(12, 168)
        Me.CreditDetailsGroupBox.Name = "CreditDetailsGroupBox"
        Me.CreditDetailsGroupBox.Size = New System.Drawing.Size(624, 214)
        Me.CreditDetailsGroupBox.TabIndex = 124
        Me.CreditDetailsGroupBox.TabStop = False
        Me.CreditDetailsGroupBox.Text = "Credit Details:"
        '
        'AmountLabel
        '
        Me.AmountLabel.AutoSize = True
        Me.AmountLabel.Location = New System.Drawing.Point(485, 22)
        Me.AmountLabel.Name = "AmountLabel"
        Me.AmountLabel.Size = New System.Drawing.Size(46, 13)
        Me.AmountLabel.TabIndex = 157
        Me.AmountLabel.Text = "Amount:"
        '
        'AmountTextBox
        '
        Me.AmountTextBox.Location = New System.Drawing.Point(537, 19)
        Me.AmountTextBox.Name = "AmountTextBox"
        Me.AmountTextBox.ReadOnly = True
        Me.AmountTextBox.Size = New System.Drawing.Size(60, 20)
        Me.AmountTextBox.TabIndex = 156
        '
        'RateLabel
        '
        Me.RateLabel.AutoSize = True
        Me.RateLabel.Location = New System.Drawing.Point(355, 22)
        Me.RateLabel.Name = "RateLabel"
        Me.RateLabel.Size = New System.Drawing.Size(33, 13)
        Me.RateLabel.TabIndex = 155
        Me.RateLabel.Text = "Rate:"
        '
        'RateTextBox
        '
        Me.RateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemItemBindingSource, "SalesPrice", True))
        Me.RateTextBox.Location = New System.Drawing.Point(394, 19)
        Me.RateTextBox.Name = "RateTextBox"
        Me.RateTextBox.ReadOnly = True
        Me.RateTextBox.Size = New System.Drawing.Size(60, 20)
        Me.RateTextBox.TabIndex = 154
        '
        'ItemItemBindingSource
        '
        Me.ItemItemBindingSource.DataSource = GetType(ObleVik.MelvatoOnlineWebService.ItemItem)
        '
        'CurrentValueTextBox
        '
        Me.CurrentValueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemItemBindingSource, "SalesDescription", True))
        Me.CurrentValueTextBox.Location = New System.Drawing.Point(92, 72)
        Me.CurrentValueTextBox.Name = "CurrentValueTextBox"
        Me.CurrentValueTextBox.ReadOnly = True
        Me.CurrentValueTextBox.Size = New System.Drawing.Size(200, 20)
        Me.CurrentValueTextBox.TabIndex = 153
        '
        'DescriptionLabel
        '
        Me.DescriptionLabel.AutoSize = True
        Me.DescriptionLabel.Location = New System.Drawing.Point(23, 75)
        Me.DescriptionLabel.Name = "DescriptionLabel"
        Me.DescriptionLabel.Size = New System.Drawing.Size(63, 13)
        Me.DescriptionLabel.TabIndex = 152
        Me.DescriptionLabel.Text = "Description:"
        '
        'ItemLabel
        '
        Me.ItemLabel.AutoSize = True
        Me.ItemLabel.Location = New System.Drawing.Point(56, 23)
        Me.ItemLabel.Name = "ItemLabel"
        Me.ItemLabel.Size = New System.Drawing.Size(30, 13)
        Me.ItemLabel.TabIndex = 149
        Me.ItemLabel.Text = "Item:"
        '
        'ItemComboBox
        '
        Me.ItemComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ItemComboBox.FormattingEnabled = True
        Me.ItemComboBox.Location = New System.Drawing.Point(92, 19)
        Me.ItemComboBox.Name = "ItemComboBox"
        Me.ItemComboBox.Size = New System.Drawing.Size(200, 21)
        Me.ItemComboBox.TabIndex = 147
        '
        'QuantityLabel
        '
        Me.QuantityLabel.AutoSize = True
        Me.QuantityLabel.Location = New System.Drawing.Point(37, 49)
        Me.QuantityLabel.Name = "QuantityLabel"
        Me.QuantityLabel.Size = New System.Drawing.Size(49, 13)
        Me.QuantityLabel.TabIndex = 145
        Me.QuantityLabel.Text = "Quantity:"
        '
        'QuantityTextBox
        '
        Me.QuantityTextBox.Location = New System.Drawing.Point(92, 46)
        Me.QuantityTextBox.Name = "QuantityTextBox"
        Me.QuantityTextBox.Size = New System.Drawing.Size(60, 20)
        Me.QuantityTextBox.TabIndex = 144
        Me.QuantityTextBox.Text = "1"
        '
        'RemoveButton
        '
        Me.RemoveButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RemoveButton.ImageIndex = 1
        Me.RemoveButton.ImageList = Me.ImageList
        Me.RemoveButton.Location = New System.Drawing.Point(507, 72)
        Me.RemoveButton.Name = "RemoveButton"
        Me.RemoveButton.Size = New System.Drawing.Size(90, 23)
        Me.RemoveButton.TabIndex = 103
        Me.RemoveButton.Text = "Remove"
        Me.RemoveButton.UseVisualStyleBackColor = True
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList.Images.SetKeyName(0, "selectall.gif")
        Me.ImageList.Images.SetKeyName(1, "DELETE.gif")
        Me.ImageList.Images.SetKeyName(2, "clear.gif")
        '
        'ClearButton
        '
        Me.ClearButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ClearButton.ImageIndex = 2
        Me.ClearButton.ImageList = Me.ImageList
        Me.ClearButton.Location = New System.Drawing.Point(413, 72)
        Me.ClearButton.Name = "ClearButton"
        Me.ClearButton.Size = New System.Drawing.Size(90, 23)
        Me.ClearButton.TabIndex = 102
        Me.ClearButton.Text = "Clear"
        Me.ClearButton.UseVisualStyleBackColor = True
        '
        'AddButton
        '
        Me.AddButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.AddButton.ImageIndex = 0
        Me.AddButton.ImageList = Me.ImageList
        Me.AddButton.Location = New System.Drawing.Point(317, 72)
        Me.AddButton.Name = "AddButton"
        Me.AddButton.Size = New System.Drawing.Size(90, 23)
        Me.AddButton.TabIndex = 101
        Me.AddButton.Text = "Add"
        Me.AddButton.UseVisualStyleBackColor = True
        '
        'CreditDetailsGridView
        '
        Me.CreditDetailsGridView.AutoGenerateColumns = False
        Me.CreditDetailsGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.CreditDetailsGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CreditDetailsGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ItemDataGridViewTextBoxColumn, Me.DescriptionDataGridViewTextBoxColumn, Me.QuantityDataGridViewTextBoxColumn, Me.RateDataGridViewTextBoxColumn, Me.AmountDataGridViewTextBoxColumn})
        Me.CreditDetailsGridView.DataSource = Me.CreditDetailListBindingSource
        Me.CreditDetailsGridView.Location = New System.Drawing.Point(12, 101)
        Me.CreditDetailsGridView.MultiSelect = False
        Me.CreditDetailsGridView.Name = "CreditDetailsGridView"
        Me.CreditDetailsGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.CreditDetailsGridView.Size = New System.Drawing.Size(611, 102)
        Me.CreditDetailsGridView.TabIndex = 100
        '
        'ItemDataGridViewTextBoxColumn
        '
        Me.ItemDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.ItemDataGridViewTextBoxColumn.DataPropertyName = "Item"
        Me.ItemDataGridViewTextBoxColumn.HeaderText = "Item"
        Me.ItemDataGridViewTextBoxColumn.Name = "ItemDataGridViewTextBoxColumn"
        Me.ItemDataGridViewTextBoxColumn.ReadOnly = True
        Me.ItemDataGridViewTextBoxColumn.Width = 52
        '
        'DescriptionDataGridViewTextBoxColumn
        '
        Me.DescriptionDataGridViewTextBoxColumn.DataPropertyName = "Description"
        Me.DescriptionDataGridViewTextBoxColumn.HeaderText = "Description"
        Me.DescriptionDataGridViewTextBoxColumn.Name = "DescriptionDataGridViewTextBoxColumn"
        Me.DescriptionDataGridViewTextBoxColumn.ReadOnly = True
        '
        'QuantityDataGridViewTextBoxColumn
        '
        Me.QuantityDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.QuantityDataGridViewTextBoxColumn.DataPropertyName = "Quantity"
        Me.QuantityDataGridViewTextBoxColumn.HeaderText = "Quantity"
        Me.QuantityDataGridViewTextBoxColumn.Name = "QuantityDataGridViewTextBoxColumn"
        Me.QuantityDataGridViewTextBoxColumn.ReadOnly = True
        Me.QuantityDataGridViewTextBoxColumn.Width = 71
        '
        'RateDataGridViewTextBoxColumn
        '
        Me.RateDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.RateDataGridViewTextBoxColumn.DataPropertyName = "Rate"
        Me.RateDataGridViewTextBoxColumn.HeaderText = "Rate"
        Me.RateDataGridViewTextBoxColumn.Name = "RateDataGridViewTextBoxColumn"
        Me.RateDataGridViewTextBoxColumn.ReadOnly = True
        Me.RateDataGridViewTextBoxColumn.Width = 55
        '
        'AmountDataGridViewTextBoxColumn
        '
        Me.AmountDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.AmountDataGridViewTextBoxColumn.DataPropertyName = "Amount"
        DataGridViewCellStyle1.Format = "0.00 USD"
        DataGridViewCellStyle1.NullValue = "0.00 USD"
        Me.AmountDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle1
        Me.AmountDataGridViewTextBoxColumn.HeaderText = "Amount"
        Me.AmountDataGridViewTextBoxColumn.Name = "AmountDataGridViewTextBoxColumn"
        Me.AmountDataGridViewTextBoxColumn.ReadOnly = True
        Me.AmountDataGridViewTextBoxColumn.Width = 68
        '
        'CreditDetailListBindingSource
        '
        Me.CreditDetailListBindingSource.DataMember = "creditDetailList"
        Me.CreditDetailListBindingSource.DataSource = Me.CreditItemBindingSource
        '
        'CreditItemBindingSource
        '
        Me.CreditItemBindingSource.DataSource = GetType(ObleVik.MelvatoOnlineWebService.CreditItem)
        '
        'BillToLabel
        '
        Me.BillToLabel.AutoSize = True
        Me.BillToLabel.Location = New System.Drawing.Point(62, 40)
        Me.BillToLabel.Name = "BillToLabel"
        Me.BillToLabel.Size = New System.Drawing.Size(39, 13)
        Me.BillToLabel.TabIndex = 128
        Me.BillToLabel.Text = "Bill To:"
        '
        'BillToTextBox
        '
        Me.BillToTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CreditItemBindingSource, "BillTo", True))
        Me.BillToTextBox.Location = New System.Drawing.Point(107, 36)
        Me.BillToTextBox.Name = "BillToTextBox"
        Me.BillToTextBox.Size = New System.Drawing.Size(200, 20)
        Me.BillToTextBox.TabIndex = 127
        '
        'CustomerLabel
        '
        Me.CustomerLabel.AutoSize = True
        Me.CustomerLabel.Location = New System.Drawing.Point(47, 13)
        Me.CustomerLabel.Name = "CustomerLabel"
        Me.CustomerLabel.Size = New System.Drawing.Size(54, 13)
        Me.CustomerLabel.TabIndex = 130
        Me.CustomerLabel.Text = "Customer:"
        '
        'CustomerComboBox
        '
        Me.CustomerComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.CreditItemBindingSource, "Customer", True))
        Me.CustomerComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CustomerComboBox.FormattingEnabled = True
        Me.CustomerComboBox.Location = New System.Drawing.Point(107, 10)
        Me.CustomerComboBox.Name = "CustomerComboBox"
        Me.CustomerComboBox.Size = New System.Drawing.Size(200, 21)
        Me.CustomerComboBox.TabIndex = 148
        '
        'ClassComboBox
        '
        Me.ClassComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.CreditItemBindingSource, "CreditClass", True))
        Me.ClassComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ClassComboBox.FormattingEnabled = True
        Me.ClassComboBox.Location = New System.Drawing.Point(429, 10)
        Me.ClassComboBox.Name = "ClassComboBox"
        Me.ClassComboBox.Size = New System.Drawing.Size(200, 21)
        Me.ClassComboBox.TabIndex = 152
        '
        'ClassLabel
        '
        Me.ClassLabel.AutoSize = True
        Me.ClassLabel.Location = New System.Drawing.Point(388, 13)
        Me.ClassLabel.Name = "ClassLabel"
        Me.ClassLabel.Size = New System.Drawing.Size(35, 13)
        Me.ClassLabel.TabIndex = 151
        Me.ClassLabel.Text = "Class:"
        '
        'MemoLabel
        '
        Me.MemoLabel.AutoSize = True
        Me.MemoLabel.Location = New System.Drawing.Point(384, 40)
        Me.MemoLabel.Name = "MemoLabel"
        Me.MemoLabel.Size = New System.Drawing.Size(39, 13)
        Me.MemoLabel.TabIndex = 154
        Me.MemoLabel.Text = "Memo:"
        '
        'MemoTextBox
        '
        Me.MemoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CreditItemBindingSource, "Memo", True))
        Me.MemoTextBox.Location = New System.Drawing.Point(429, 37)
        Me.MemoTextBox.Name = "MemoTextBox"
        Me.MemoTextBox.Size = New System.Drawing.Size(200, 20)
        Me.MemoTextBox.TabIndex = 153
        '
        'DateLabel
        '
        Me.DateLabel.AutoSize = True
        Me.DateLabel.Location = New System.Drawing.Point(68, 92)
        Me.DateLabel.Name = "DateLabel"
        Me.DateLabel.Size = New System.Drawing.Size(33, 13)
        Me.DateLabel.TabIndex = 156
        Me.DateLabel.Text = "Date:"
        '
        'DateDateTimePicker
        '
        Me.DateDateTimePicker.CustomFormat = ""
        Me.DateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CreditItemBindingSource, "CreditDate", True))
        Me.DateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateDateTimePicker.Location = New System.Drawing.Point(107, 88)
        Me.DateDateTimePicker.Name = "DateDateTimePicker"
        Me.DateDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.DateDateTimePicker.TabIndex = 155
        Me.DateDateTimePicker.Value = New Date(2007, 4, 16, 0, 0, 0, 0)
        '
        'PoNumberLabel
        '
        Me.PoNumberLabel.AutoSize = True
        Me.PoNumberLabel.Location = New System.Drawing.Point(38, 117)
        Me.PoNumberLabel.Name = "PoNumberLabel"
        Me.PoNumberLabel.Size = New System.Drawing.Size(63, 13)
        Me.PoNumberLabel.TabIndex = 158
        Me.PoNumberLabel.Text = "Po Number:"
        '
        'PoNumberTextBox
        '
        Me.PoNumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CreditItemBindingSource, "POID", True))
        Me.PoNumberTextBox.Location = New System.Drawing.Point(107, 114)
        Me.PoNumberTextBox.Name = "PoNumberTextBox"
        Me.PoNumberTextBox.Size = New System.Drawing.Size(200, 20)
        Me.PoNumberTextBox.TabIndex = 157
        '
        'CreditNumberLabel
        '
        Me.CreditNumberLabel.AutoSize = True
        Me.CreditNumberLabel.Location = New System.Drawing.Point(25, 66)
        Me.CreditNumberLabel.Name = "CreditNumberLabel"
        Me.CreditNumberLabel.Size = New System.Drawing.Size(77, 13)
        Me.CreditNumberLabel.TabIndex = 160
        Me.CreditNumberLabel.Text = "Credit Number:"
        '
        'CreditNumberTextBox
        '
        Me.CreditNumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CreditItemBindingSource, "CreditNo", True))
        Me.CreditNumberTextBox.Location = New System.Drawing.Point(107, 62)
        Me.CreditNumberTextBox.Name = "CreditNumberTextBox"
        Me.CreditNumberTextBox.ReadOnly = True
        Me.CreditNumberTextBox.Size = New System.Drawing.Size(200, 20)
        Me.CreditNumberTextBox.TabIndex = 159
        '
        'CustomerMessageComboBox
        '
        Me.CustomerMessageComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.CreditItemBindingSource, "CustomerMessage", True))
        Me.CustomerMessageComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CustomerMessageComboBox.FormattingEnabled = True
        Me.CustomerMessageComboBox.Location = New System.Drawing.Point(107, 140)
        Me.CustomerMessageComboBox.Name = "CustomerMessageComboBox"
        Me.CustomerMessageComboBox.Size = New System.Drawing.Size(200, 21)
        Me.CustomerMessageComboBox.TabIndex = 170
        '
        'CustomerMessageLabel
        '
        Me.CustomerMessageLabel.AutoSize = True
        Me.CustomerMessageLabel.Location = New System.Drawing.Point(1, 143)
        Me.CustomerMessageLabel.Name = "CustomerMessageLabel"
        Me.CustomerMessageLabel.Size = New System.Drawing.Size(100, 13)
        Me.CustomerMessageLabel.TabIndex = 169
        Me.CustomerMessageLabel.Text = "Customer Message:"
        '
        'DiscountLabel
        '
        Me.DiscountLabel.AutoSize = True
        Me.DiscountLabel.Location = New System.Drawing.Point(491, 93)
        Me.DiscountLabel.Name = "DiscountLabel"
        Me.DiscountLabel.Size = New System.Drawing.Size(52, 13)
        Me.DiscountLabel.TabIndex = 174
        Me.DiscountLabel.Text = "Discount:"
        '
        'DiscountTextBox
        '
        Me.DiscountTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CreditItemBindingSource, "Discount", True) With {.FormattingEnabled = True, .FormatString = "0.00"})
        Me.DiscountTextBox.Location = New System.Drawing.Point(549, 90)
        Me.DiscountTextBox.Name = "DiscountTextBox"
        Me.DiscountTextBox.Size = New System.Drawing.Size(80, 20)
        Me.DiscountTextBox.TabIndex = 173
        Me.DiscountTextBox.Text = "0"
        '
        'SubtotalLabel
        '
        Me.SubtotalLabel.AutoSize = True
        Me.SubtotalLabel.Location = New System.Drawing.Point(332, 92)
        Me.SubtotalLabel.Name = "SubtotalLabel"
        Me.SubtotalLabel.Size = New System.Drawing.Size(49, 13)
        Me.SubtotalLabel.TabIndex = 172
        Me.SubtotalLabel.Text = "Subtotal:"
        '
        'SubtotalTextBox
        '
        Me.SubtotalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CreditItemBindingSource, "Subtotal", True))
        Me.SubtotalTextBox.Location = New System.Drawing.Point(387, 90)
        Me.SubtotalTextBox.Name = "SubtotalTextBox"
        Me.SubtotalTextBox.ReadOnly = True
        Me.SubtotalTextBox.Size = New System.Drawing.Size(80, 20)
        Me.SubtotalTextBox.TabIndex = 171
        '
        'SalesTaxComboBox
        '
        Me.SalesTaxComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.CreditItemBindingSource, "SalesTax", True))
        Me.SalesTaxComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SalesTaxComboBox.FormattingEnabled = True
        Me.SalesTaxComboBox.Location = New System.Drawing.Point(429, 63)
        Me.SalesTaxComboBox.Name = "SalesTaxComboBox"
        Me.SalesTaxComboBox.Size = New System.Drawing.Size(200, 21)
        Me.SalesTaxComboBox.TabIndex = 176
        '
        'SalesTaxLabel
        '
        Me.SalesTaxLabel.AutoSize = True
        Me.SalesTaxLabel.Location = New System.Drawing.Point(366, 66)
        Me.SalesTaxLabel.Name = "SalesTaxLabel"
        Me.SalesTaxLabel.Size = New System.Drawing.Size(57, 13)
        Me.SalesTaxLabel.TabIndex = 175
        Me.SalesTaxLabel.Text = "Sales Tax:"
        '
        'FreightLabel
        '
        Me.FreightLabel.AutoSize = True
        Me.FreightLabel.Location = New System.Drawing.Point(501, 119)
        Me.FreightLabel.Name = "FreightLabel"
        Me.FreightLabel.Size = New System.Drawing.Size(42, 13)
        Me.FreightLabel.TabIndex = 180
        Me.FreightLabel.Text = "Freight:"
        '
        'FreightTextBox
        '
        Me.FreightTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CreditItemBindingSource, "Freight", True) With {.FormattingEnabled = True, .FormatString = "0.00"})
        Me.FreightTextBox.Location = New System.Drawing.Point(549, 116)
        Me.FreightTextBox.Name = "FreightTextBox"
        Me.FreightTextBox.Size = New System.Drawing.Size(80, 20)
        Me.FreightTextBox.TabIndex = 179
        Me.FreightTextBox.Text = "0"
        '
        'HandlingLabel
        '
        Me.HandlingLabel.AutoSize = True
        Me.HandlingLabel.Location = New System.Drawing.Point(329, 119)
        Me.HandlingLabel.Name = "HandlingLabel"
        Me.HandlingLabel.Size = New System.Drawing.Size(52, 13)
        Me.HandlingLabel.TabIndex = 178
        Me.HandlingLabel.Text = "Handling:"
        '
        'HandlingTextBox
        '
        Me.HandlingTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CreditItemBindingSource, "Handling", True) With {.FormattingEnabled = True, .FormatString = "0.00"})
        Me.HandlingTextBox.Location = New System.Drawing.Point(387, 116)
        Me.HandlingTextBox.Name = "HandlingTextBox"
        Me.HandlingTextBox.Size = New System.Drawing.Size(80, 20)
        Me.HandlingTextBox.TabIndex = 177
        Me.HandlingTextBox.Text = "0"
        '
        'TotalLabel
        '
        Me.TotalLabel.AutoSize = True
        Me.TotalLabel.Location = New System.Drawing.Point(509, 145)
        Me.TotalLabel.Name = "TotalLabel"
        Me.TotalLabel.Size = New System.Drawing.Size(34, 13)
        Me.TotalLabel.TabIndex = 184
        Me.TotalLabel.Text = "Total:"
        '
        'TotalTextBox
        '
        Me.TotalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CreditItemBindingSource, "Total", True))
        Me.TotalTextBox.Location = New System.Drawing.Point(549, 142)
        Me.TotalTextBox.Name = "TotalTextBox"
        Me.TotalTextBox.ReadOnly = True
        Me.TotalTextBox.Size = New System.Drawing.Size(80, 20)
        Me.TotalTextBox.TabIndex = 183
        '
        'TaxTotalLabel
        '
        Me.TaxTotalLabel.AutoSize = True
        Me.TaxTotalLabel.Location = New System.Drawing.Point(326, 145)
        Me.TaxTotalLabel.Name = "TaxTotalLabel"
        Me.TaxTotalLabel.Size = New System.Drawing.Size(55, 13)
        Me.TaxTotalLabel.TabIndex = 182
        Me.TaxTotalLabel.Text = "Tax Total:"
        '
        'TaxTotalTextBox
        '
        Me.TaxTotalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CreditItemBindingSource, "TaxTotal", True))
        Me.TaxTotalTextBox.Location = New System.Drawing.Point(387, 142)
        Me.TaxTotalTextBox.Name = "TaxTotalTextBox"
        Me.TaxTotalTextBox.ReadOnly = True
        Me.TaxTotalTextBox.Size = New System.Drawing.Size(80, 20)
        Me.TaxTotalTextBox.TabIndex = 181
        '
        'ARCreditForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(652, 392)
        Me.Controls.Add(Me.TotalLabel)
        Me.Controls.Add(Me.TotalTextBox)
        Me.Controls.Add(Me.TaxTotalLabel)
        Me.Controls.Add(Me.TaxTotalTextBox)
        Me.Controls.Add(Me.FreightLabel)
        Me.Controls.Add(Me.FreightTextBox)
        Me.Controls.Add(Me.HandlingLabel)
        Me.Controls.Add(Me.HandlingTextBox)
        Me.Controls.Add(Me.SalesTaxComboBox)
        Me.Controls.Add(Me.SalesTaxLabel)
        Me.Controls.Add(Me.DiscountLabel)
        Me.Controls.Add(Me.DiscountTextBox)
        Me.Controls.Add(Me.SubtotalLabel)
        Me.Controls.Add(Me.SubtotalTextBox)
        Me.Controls.Add(Me.CustomerMessageComboBox)
        Me.Controls.Add(Me.CustomerMessageLabel)
        Me.Controls.Add(Me.CreditNumberLabel)
        Me.Controls.Add(Me.CreditNumberTextBox)
        Me.Controls.Add(Me.PoNumberLabel)
        Me.Controls.Add(Me.PoNumberTextBox)
        Me.Controls.Add(Me.DateLabel)
        Me.Controls.Add(Me.DateDateTimePicker)
        Me.Controls.Add(Me.MemoLabel)
        Me.Controls.Add(Me.MemoTextBox)
        Me.Controls.Add(Me.ClassComboBox)
        Me.Controls.Add(Me.ClassLabel)
        Me.Controls.Add(Me.CustomerComboBox)
        Me.Controls.Add(Me.CustomerLabel)
        Me.Controls.Add(Me.BillToLabel)
        Me.Controls.Add(Me.BillToTextBox)
        Me.Controls.Add(Me.CreditDetailsGroupBox)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "ARCreditForm"
        Me.Tag = "ARCreditForm"
        Me.Text = "Credit"
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CreditDetailsGroupBox.ResumeLayout(False)
        Me.CreditDetailsGroupBox.PerformLayout()
        CType(Me.ItemItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CreditDetailsGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CreditDetailListBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CreditItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents CreditDetailsGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents CreditDetailsGridView As System.Windows.Forms.DataGridView
    Friend WithEvents RemoveButton As System.Windows.Forms.Button
    Friend WithEvents ClearButton As System.Windows.Forms.Button
    Friend WithEvents AddButton As System.Windows.Forms.Button
    Friend WithEvents ItemLabel As System.Windows.Forms.Label
    Friend WithEvents ItemComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents QuantityLabel As System.Windows.Forms.Label
    Friend WithEvents QuantityTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CustomerLabel As System.Windows.Forms.Label
    Friend WithEvents BillToLabel As System.Windows.Forms.Label
    Friend WithEvents BillToTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CustomerComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents AmountLabel As System.Windows.Forms.Label
    Friend WithEvents AmountTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RateLabel As System.Windows.Forms.Label
    Friend WithEvents RateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CurrentValueTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents CreditNumberLabel As System.Windows.Forms.Label
    Friend WithEvents CreditNumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PoNumberLabel As System.Windows.Forms.Label
    Friend WithEvents PoNumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DateLabel As System.Windows.Forms.Label
    Friend WithEvents DateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents MemoLabel As System.Windows.Forms.Label
    Friend WithEvents MemoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ClassComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ClassLabel As System.Windows.Forms.Label
    Friend WithEvents TotalLabel As System.Windows.Forms.Label
    Friend WithEvents TotalTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TaxTotalLabel As System.Windows.Forms.Label
    Friend WithEvents TaxTotalTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FreightLabel As System.Windows.Forms.Label
    Friend WithEvents FreightTextBox As System.Windows.Forms.TextBox
    Friend WithEvents HandlingLabel As System.Windows.Forms.Label
    Friend WithEvents HandlingTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SalesTaxComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents SalesTaxLabel As System.Windows.Forms.Label
    Friend WithEvents DiscountLabel As System.Windows.Forms.Label
    Friend WithEvents DiscountTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SubtotalLabel As System.Windows.Forms.Label
    Friend WithEvents SubtotalTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CustomerMessageComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents CustomerMessageLabel As System.Windows.Forms.Label
    Friend WithEvents ItemItemBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CreditItemBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CreditDetailListBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ItemDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescriptionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QuantityDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AmountDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ImageList As System.Windows.Forms.ImageList
End Class
