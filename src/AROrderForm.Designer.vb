<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AROrderForm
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AROrderForm))
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.OrderDetailsGroupBox = New System.Windows.Forms.GroupBox()
        Me.AmountLabel = New System.Windows.Forms.Label()
        Me.AmountTextBox = New System.Windows.Forms.TextBox()
        Me.RateLabel = New System.Windows.Forms.Label()
        Me.RateTextBox = New System.Windows.Forms.TextBox()
        Me.ItemItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CurrentValueTextBox = New System.Windows.Forms.TextBox()
        Me.DescriptionLabel = New System.Windows.Forms.Label()
        Me.ItemWeightLabel = New System.Windows.Forms.Label()
        Me.ItemWeightTextBox = New System.Windows.Forms.TextBox()
        Me.ItemLabel = New System.Windows.Forms.Label()
        Me.ShipTextBox = New System.Windows.Forms.TextBox()
        Me.ItemComboBox = New System.Windows.Forms.ComboBox()
        Me.ShipLabel = New System.Windows.Forms.Label()
        Me.QuantityLabel = New System.Windows.Forms.Label()
        Me.QuantityTextBox = New System.Windows.Forms.TextBox()
        Me.RemoveButton = New System.Windows.Forms.Button()
        Me.ImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.ClearButton = New System.Windows.Forms.Button()
        Me.AddButton = New System.Windows.Forms.Button()
        Me.OrderDetailsGridView = New System.Windows.Forms.DataGridView()
        Me.ItemDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DescriptionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QuantityDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ShipDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemWeightDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AmountDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OrderDetailListBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OrderItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DueDateLabel = New System.Windows.Forms.Label()
        Me.DueDateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.BillToLabel = New System.Windows.Forms.Label()
        Me.BillToTextBox = New System.Windows.Forms.TextBox()
        Me.CustomerLabel = New System.Windows.Forms.Label()
        Me.CustomerComboBox = New System.Windows.Forms.ComboBox()
        Me.TermsComboBox = New System.Windows.Forms.ComboBox()
        Me.TermsLabel = New System.Windows.Forms.Label()
        Me.ClassComboBox = New System.Windows.Forms.ComboBox()
        Me.ClassLabel = New System.Windows.Forms.Label()
        Me.MemoLabel = New System.Windows.Forms.Label()
        Me.MemoTextBox = New System.Windows.Forms.TextBox()
        Me.DateLabel = New System.Windows.Forms.Label()
        Me.DateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.PoNumberLabel = New System.Windows.Forms.Label()
        Me.PoNumberTextBox = New System.Windows.Forms.TextBox()
        Me.OrderNumberLabel = New System.Windows.Forms.Label()
        Me.OrderNumberTextBox = New System.Windows.Forms.TextBox()
        Me.ShipToComboBox = New System.Windows.Forms.ComboBox()
        Me.ShipToLabel = New System.Windows.Forms.Label()
        Me.ShipViaComboBox = New System.Windows.Forms.ComboBox()
        Me.ShipViaLabel = New System.Windows.Forms.Label()
        Me.ShipDateLabel = New System.Windows.Forms.Label()
        Me.ShipDateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.TrackingNumberLabel = New System.Windows.Forms.Label()
        Me.TrackingNumberTextBox = New System.Windows.Forms.TextBox()
        Me.CustomerMessageComboBox = New System.Windows.Forms.ComboBox()
        Me.CustomerMessageLabel = New System.Windows.Forms.Label()
        Me.DiscountLabel = New System.Windows.Forms.Label()
        Me.DiscountTextBox = New System.Windows.Forms.TextBox()
        Me.SubtotalLabel = New System.Windows.Forms.Label()
        Me.SubtotalTextBox = New System.Windows.Forms.TextBox()
        Me.SalesTaxComboBox = New System.Windows.Forms.ComboBox()
        Me.SalesTaxLabel = New System.Windows.Forms.Label()
        Me.FreightLabel = New System.Windows.Forms.Label()
        Me.FreightTextBox = New System.Windows.Forms.TextBox()
        Me.HandlingLabel = New System.Windows.Forms.Label()
        Me.HandlingTextBox = New System.Windows.Forms.TextBox()
        Me.TotalLabel = New System.Windows.Forms.Label()
        Me.TotalTextBox = New System.Windows.Forms.TextBox()
        Me.TaxTotalLabel = New System.Windows.Forms.Label()
        Me.TaxTotalTextBox = New System.Windows.Forms.TextBox()
        Me.PickedCheckBox = New System.Windows.Forms.CheckBox()
        Me.InvoicedCheckBox = New System.Windows.Forms.CheckBox()
        Me.BilledCheckBox = New System.Windows.Forms.CheckBox()
        Me.PrintedCheckBox = New System.Windows.Forms.CheckBox()
        Me.ShippedCheckBox = New System.Windows.Forms.CheckBox()
        Me.BackOrdCheckBox = New System.Windows.Forms.CheckBox()
        Me.CCTypeComboBox = New System.Windows.Forms.ComboBox()
        Me.CCTypeLabel = New System.Windows.Forms.Label()
        Me.AppNumberLabel = New System.Windows.Forms.Label()
        Me.AppNumberTextBox = New System.Windows.Forms.TextBox()
        Me.CCNumberLabel = New System.Windows.Forms.Label()
        Me.CCNumberTextBox = New System.Windows.Forms.TextBox()
        Me.CCNameLabel = New System.Windows.Forms.Label()
        Me.CCNameTextBox = New System.Windows.Forms.TextBox()
        Me.CCExpDateLabel = New System.Windows.Forms.Label()
        Me.CCExpDateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OrderDetailsGroupBox.SuspendLayout()
        CType(Me.ItemItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrderDetailsGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrderDetailListBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrderItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ErrorProvider
        '
        Me.ErrorProvider.ContainerControl = Me
        '
        'OrderDetailsGroupBox
        '
        Me.OrderDetailsGroupBox.Controls.Add(Me.AmountLabel)
        Me.OrderDetailsGroupBox.Controls.Add(Me.AmountTextBox)
        Me.OrderDetailsGroupBox.Controls.Add(Me.RateLabel)
        Me.OrderDetailsGroupBox.Controls.Add(Me.RateTextBox)
        Me.OrderDetailsGroupBox.Controls.Add(Me.CurrentValueTextBox)
        Me.OrderDetailsGroupBox.Controls.Add(Me.DescriptionLabel)
        Me.OrderDetailsGroupBox.Controls.Add(Me.ItemWeightLabel)
        Me.OrderDetailsGroupBox.Controls.Add(Me.ItemWeightTextBox)
        Me.OrderDetailsGroupBox.Controls.Add(Me.ItemLabel)
        Me.OrderDetailsGroupBox.Controls.Add(Me.ShipTextBox)
        Me.OrderDetailsGroupBox.Controls.Add(Me.ItemComboBox)
        Me.OrderDetailsGroupBox.Controls.Add(Me.ShipLabel)
        Me.OrderDetailsGroupBox.Controls.Add(Me.QuantityLabel)
        Me.OrderDetailsGroupBox.Controls.Add(Me.QuantityTextBox)
        Me.OrderDetailsGroupBox.Controls.Add(Me.RemoveButton)
        Me.OrderDetailsGroupBox.Controls.Add(Me.ClearButton)
        Me.OrderDetailsGroupBox.Controls.Add(Me.AddButton)
        Me.OrderDetailsGroupBox.Controls.Add(Me.OrderDetailsGridView)
        Me.OrderDetailsGroupBox.Location = New System.Drawing.Point(15, 342)
        Me.OrderDetailsGroupBox.Name = "OrderDetailsGroupBox"
        Me.OrderDetailsGroupBox.Size = New System.Drawing.Size(624, 214)
        Me.OrderDetailsGroupBox.TabIndex = 124
        Me.OrderDetailsGroupBox.TabStop = False
        Me.OrderDetailsGroupBox.Text = "Order Details:"
        '
        'AmountLabel
        '
        Me.AmountLabel.AutoSize = True
        Me.AmountLabel.Location = New System.Drawing.Point(342, 49)
        Me.AmountLabel.Name = "AmountLabel"
        Me.AmountLabel.Size = New System.Drawing.Size(46, 13)
        Me.AmountLabel.TabIndex = 157
        Me.AmountLabel.Text = "Amount:"
        '
        'AmountTextBox
        '
        Me.AmountTextBox.Location = New System.Drawing.Point(394, 46)
        Me.AmountTextBox.Name = "AmountTextBox"
        Me.AmountTextBox.ReadOnly = True
        Me.AmountTextBox.Size = New System.Drawing.Size(200, 20)
        Me.AmountTextBox.TabIndex = 156
        '
        'RateLabel
        '
        Me.RateLabel.AutoSize = True
        Me.RateLabel.Location = New System.Drawing.Point(495, 22)
        Me.RateLabel.Name = "RateLabel"
        Me.RateLabel.Size = New System.Drawing.Size(33, 13)
        Me.RateLabel.TabIndex = 155
        Me.RateLabel.Text = "Rate:"
        '
        'RateTextBox
        '
        Me.RateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemItemBindingSource, "SalesPrice", True))
        Me.RateTextBox.Location = New System.Drawing.Point(534, 19)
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
        'ItemWeightLabel
        '
        Me.ItemWeightLabel.AutoSize = True
        Me.ItemWeightLabel.Location = New System.Drawing.Point(321, 23)
        Me.ItemWeightLabel.Name = "ItemWeightLabel"
        Me.ItemWeightLabel.Size = New System.Drawing.Size(67, 13)
        Me.ItemWeightLabel.TabIndex = 151
        Me.ItemWeightLabel.Text = "Item Weight:"
        '
        'ItemWeightTextBox
        '
        Me.ItemWeightTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemItemBindingSource, "Weight", True))
        Me.ItemWeightTextBox.Location = New System.Drawing.Point(394, 20)
        Me.ItemWeightTextBox.Name = "ItemWeightTextBox"
        Me.ItemWeightTextBox.ReadOnly = True
        Me.ItemWeightTextBox.Size = New System.Drawing.Size(60, 20)
        Me.ItemWeightTextBox.TabIndex = 150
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
        'ShipTextBox
        '
        Me.ShipTextBox.Location = New System.Drawing.Point(232, 46)
        Me.ShipTextBox.Name = "ShipTextBox"
        Me.ShipTextBox.ReadOnly = True
        Me.ShipTextBox.Size = New System.Drawing.Size(60, 20)
        Me.ShipTextBox.TabIndex = 148
        Me.ShipTextBox.Text = "1"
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
        'ShipLabel
        '
        Me.ShipLabel.AutoSize = True
        Me.ShipLabel.Location = New System.Drawing.Point(195, 50)
        Me.ShipLabel.Name = "ShipLabel"
        Me.ShipLabel.Size = New System.Drawing.Size(31, 13)
        Me.ShipLabel.TabIndex = 146
        Me.ShipLabel.Text = "Ship:"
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
        Me.RemoveButton.Location = New System.Drawing.Point(518, 72)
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
        Me.ImageList.Images.SetKeyName(3, "FIELDSET.gif")
        '
        'ClearButton
        '
        Me.ClearButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ClearButton.ImageIndex = 2
        Me.ClearButton.ImageList = Me.ImageList
        Me.ClearButton.Location = New System.Drawing.Point(423, 72)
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
        Me.AddButton.Location = New System.Drawing.Point(327, 72)
        Me.AddButton.Name = "AddButton"
        Me.AddButton.Size = New System.Drawing.Size(90, 23)
        Me.AddButton.TabIndex = 101
        Me.AddButton.Text = "Add"
        Me.AddButton.UseVisualStyleBackColor = True
        '
        'OrderDetailsGridView
        '
        Me.OrderDetailsGridView.AutoGenerateColumns = False
        Me.OrderDetailsGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.OrderDetailsGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.OrderDetailsGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ItemDataGridViewTextBoxColumn, Me.DescriptionDataGridViewTextBoxColumn, Me.QuantityDataGridViewTextBoxColumn, Me.ShipDataGridViewTextBoxColumn, Me.ItemWeightDataGridViewTextBoxColumn, Me.RateDataGridViewTextBoxColumn, Me.AmountDataGridViewTextBoxColumn})
        Me.OrderDetailsGridView.DataSource = Me.OrderDetailListBindingSource
        Me.OrderDetailsGridView.Location = New System.Drawing.Point(12, 101)
        Me.OrderDetailsGridView.MultiSelect = False
        Me.OrderDetailsGridView.Name = "OrderDetailsGridView"
        Me.OrderDetailsGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.OrderDetailsGridView.Size = New System.Drawing.Size(611, 102)
        Me.OrderDetailsGridView.TabIndex = 100
        '
        'ItemDataGridViewTextBoxColumn
        '
        Me.ItemDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.ItemDataGridViewTextBoxColumn.DataPropertyName = "Item"
        Me.ItemDataGridViewTextBoxColumn.HeaderText = "Item"
        Me.ItemDataGridViewTextBoxColumn.Name = "ItemDataGridViewTextBoxColumn"
        Me.ItemDataGridViewTextBoxColumn.Width = 52
        '
        'DescriptionDataGridViewTextBoxColumn
        '
        Me.DescriptionDataGridViewTextBoxColumn.DataPropertyName = "Description"
        Me.DescriptionDataGridViewTextBoxColumn.HeaderText = "Description"
        Me.DescriptionDataGridViewTextBoxColumn.Name = "DescriptionDataGridViewTextBoxColumn"
        '
        'QuantityDataGridViewTextBoxColumn
        '
        Me.QuantityDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.QuantityDataGridViewTextBoxColumn.DataPropertyName = "Quantity"
        Me.QuantityDataGridViewTextBoxColumn.HeaderText = "Quantity"
        Me.QuantityDataGridViewTextBoxColumn.Name = "QuantityDataGridViewTextBoxColumn"
        Me.QuantityDataGridViewTextBoxColumn.Width = 71
        '
        'ShipDataGridViewTextBoxColumn
        '
        Me.ShipDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.ShipDataGridViewTextBoxColumn.DataPropertyName = "Ship"
        Me.ShipDataGridViewTextBoxColumn.HeaderText = "Ship"
        Me.ShipDataGridViewTextBoxColumn.Name = "ShipDataGridViewTextBoxColumn"
        Me.ShipDataGridViewTextBoxColumn.Width = 53
        '
        'ItemWeightDataGridViewTextBoxColumn
        '
        Me.ItemWeightDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.ItemWeightDataGridViewTextBoxColumn.DataPropertyName = "ItemWeight"
        Me.ItemWeightDataGridViewTextBoxColumn.HeaderText = "ItemWeight"
        Me.ItemWeightDataGridViewTextBoxColumn.Name = "ItemWeightDataGridViewTextBoxColumn"
        Me.ItemWeightDataGridViewTextBoxColumn.Width = 86
        '
        'RateDataGridViewTextBoxColumn
        '
        Me.RateDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.RateDataGridViewTextBoxColumn.DataPropertyName = "Rate"
        Me.RateDataGridViewTextBoxColumn.HeaderText = "Rate"
        Me.RateDataGridViewTextBoxColumn.Name = "RateDataGridViewTextBoxColumn"
        Me.RateDataGridViewTextBoxColumn.Width = 55
        '
        'AmountDataGridViewTextBoxColumn
        '
        Me.AmountDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.AmountDataGridViewTextBoxColumn.DataPropertyName = "Amount"
        DataGridViewCellStyle11.Format = "0.00 USD"
        DataGridViewCellStyle11.NullValue = "0.00 USD"
        Me.AmountDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle11
        Me.AmountDataGridViewTextBoxColumn.HeaderText = "Amount"
        Me.AmountDataGridViewTextBoxColumn.Name = "AmountDataGridViewTextBoxColumn"
        Me.AmountDataGridViewTextBoxColumn.Width = 68
        '
        'OrderDetailListBindingSource
        '
        Me.OrderDetailListBindingSource.DataMember = "OrderDetailList"
        Me.OrderDetailListBindingSource.DataSource = Me.OrderItemBindingSource
        '
        'OrderItemBindingSource
        '
        Me.OrderItemBindingSource.DataSource = GetType(ObleVik.MelvatoOnlineWebService.OrderItem)
        '
        'DueDateLabel
        '
        Me.DueDateLabel.AutoSize = True
        Me.DueDateLabel.Location = New System.Drawing.Point(25, 93)
        Me.DueDateLabel.Name = "DueDateLabel"
        Me.DueDateLabel.Size = New System.Drawing.Size(56, 13)
        Me.DueDateLabel.TabIndex = 126
        Me.DueDateLabel.Text = "Due Date:"
        '
        'DueDateDateTimePicker
        '
        Me.DueDateDateTimePicker.CustomFormat = ""
        Me.DueDateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OrderItemBindingSource, "DueDate", True))
        Me.DueDateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DueDateDateTimePicker.Location = New System.Drawing.Point(87, 89)
        Me.DueDateDateTimePicker.Name = "DueDateDateTimePicker"
        Me.DueDateDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.DueDateDateTimePicker.TabIndex = 125
        Me.DueDateDateTimePicker.Value = New Date(2007, 4, 16, 0, 0, 0, 0)
        '
        'BillToLabel
        '
        Me.BillToLabel.AutoSize = True
        Me.BillToLabel.Location = New System.Drawing.Point(42, 40)
        Me.BillToLabel.Name = "BillToLabel"
        Me.BillToLabel.Size = New System.Drawing.Size(39, 13)
        Me.BillToLabel.TabIndex = 128
        Me.BillToLabel.Text = "Bill To:"
        '
        'BillToTextBox
        '
        Me.BillToTextBox.Location = New System.Drawing.Point(87, 36)
        Me.BillToTextBox.Name = "BillToTextBox"
        Me.BillToTextBox.Size = New System.Drawing.Size(200, 20)
        Me.BillToTextBox.TabIndex = 127
        '
        'CustomerLabel
        '
        Me.CustomerLabel.AutoSize = True
        Me.CustomerLabel.Location = New System.Drawing.Point(27, 13)
        Me.CustomerLabel.Name = "CustomerLabel"
        Me.CustomerLabel.Size = New System.Drawing.Size(54, 13)
        Me.CustomerLabel.TabIndex = 130
        Me.CustomerLabel.Text = "Customer:"
        '
        'CustomerComboBox
        '
        Me.CustomerComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.OrderItemBindingSource, "Customer", True))
        Me.CustomerComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CustomerComboBox.FormattingEnabled = True
        Me.CustomerComboBox.Location = New System.Drawing.Point(87, 10)
        Me.CustomerComboBox.Name = "CustomerComboBox"
        Me.CustomerComboBox.Size = New System.Drawing.Size(200, 21)
        Me.CustomerComboBox.TabIndex = 148
        '
        'TermsComboBox
        '
        Me.TermsComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.OrderItemBindingSource, "Term", True))
        Me.TermsComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TermsComboBox.FormattingEnabled = True
        Me.TermsComboBox.Location = New System.Drawing.Point(87, 62)
        Me.TermsComboBox.Name = "TermsComboBox"
        Me.TermsComboBox.Size = New System.Drawing.Size(200, 21)
        Me.TermsComboBox.TabIndex = 150
        '
        'TermsLabel
        '
        Me.TermsLabel.AutoSize = True
        Me.TermsLabel.Location = New System.Drawing.Point(42, 65)
        Me.TermsLabel.Name = "TermsLabel"
        Me.TermsLabel.Size = New System.Drawing.Size(39, 13)
        Me.TermsLabel.TabIndex = 149
        Me.TermsLabel.Text = "Terms:"
        '
        'ClassComboBox
        '
        Me.ClassComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.OrderItemBindingSource, "OrderClass", True))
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
        Me.MemoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrderItemBindingSource, "Memo", True))
        Me.MemoTextBox.Location = New System.Drawing.Point(429, 37)
        Me.MemoTextBox.Name = "MemoTextBox"
        Me.MemoTextBox.Size = New System.Drawing.Size(200, 20)
        Me.MemoTextBox.TabIndex = 153
        '
        'DateLabel
        '
        Me.DateLabel.AutoSize = True
        Me.DateLabel.Location = New System.Drawing.Point(390, 93)
        Me.DateLabel.Name = "DateLabel"
        Me.DateLabel.Size = New System.Drawing.Size(33, 13)
        Me.DateLabel.TabIndex = 156
        Me.DateLabel.Text = "Date:"
        '
        'DateDateTimePicker
        '
        Me.DateDateTimePicker.CustomFormat = ""
        Me.DateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OrderItemBindingSource, "OrderDate", True))
        Me.DateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateDateTimePicker.Location = New System.Drawing.Point(429, 89)
        Me.DateDateTimePicker.Name = "DateDateTimePicker"
        Me.DateDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.DateDateTimePicker.TabIndex = 155
        Me.DateDateTimePicker.Value = New Date(2007, 4, 16, 0, 0, 0, 0)
        '
        'PoNumberLabel
        '
        Me.PoNumberLabel.AutoSize = True
        Me.PoNumberLabel.Location = New System.Drawing.Point(360, 118)
        Me.PoNumberLabel.Name = "PoNumberLabel"
        Me.PoNumberLabel.Size = New System.Drawing.Size(63, 13)
        Me.PoNumberLabel.TabIndex = 158
        Me.PoNumberLabel.Text = "Po Number:"
        '
        'PoNumberTextBox
        '
        Me.PoNumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrderItemBindingSource, "POID", True))
        Me.PoNumberTextBox.Location = New System.Drawing.Point(429, 115)
        Me.PoNumberTextBox.Name = "PoNumberTextBox"
        Me.PoNumberTextBox.Size = New System.Drawing.Size(200, 20)
        Me.PoNumberTextBox.TabIndex = 157
        '
        'OrderNumberLabel
        '
        Me.OrderNumberLabel.AutoSize = True
        Me.OrderNumberLabel.Location = New System.Drawing.Point(347, 67)
        Me.OrderNumberLabel.Name = "OrderNumberLabel"
        Me.OrderNumberLabel.Size = New System.Drawing.Size(76, 13)
        Me.OrderNumberLabel.TabIndex = 160
        Me.OrderNumberLabel.Text = "Order Number:"
        '
        'OrderNumberTextBox
        '
        Me.OrderNumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrderItemBindingSource, "OrderNo", True))
        Me.OrderNumberTextBox.Location = New System.Drawing.Point(429, 63)
        Me.OrderNumberTextBox.Name = "OrderNumberTextBox"
        Me.OrderNumberTextBox.ReadOnly = True
        Me.OrderNumberTextBox.Size = New System.Drawing.Size(200, 20)
        Me.OrderNumberTextBox.TabIndex = 159
        '
        'ShipToComboBox
        '
        Me.ShipToComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.OrderItemBindingSource, "ShipToID", True))
        Me.ShipToComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ShipToComboBox.FormattingEnabled = True
        Me.ShipToComboBox.Location = New System.Drawing.Point(87, 115)
        Me.ShipToComboBox.Name = "ShipToComboBox"
        Me.ShipToComboBox.Size = New System.Drawing.Size(200, 21)
        Me.ShipToComboBox.TabIndex = 162
        '
        'ShipToLabel
        '
        Me.ShipToLabel.AutoSize = True
        Me.ShipToLabel.Location = New System.Drawing.Point(34, 119)
        Me.ShipToLabel.Name = "ShipToLabel"
        Me.ShipToLabel.Size = New System.Drawing.Size(47, 13)
        Me.ShipToLabel.TabIndex = 161
        Me.ShipToLabel.Text = "Ship To:"
        '
        'ShipViaComboBox
        '
        Me.ShipViaComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.OrderItemBindingSource, "ShipVia", True))
        Me.ShipViaComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ShipViaComboBox.FormattingEnabled = True
        Me.ShipViaComboBox.Location = New System.Drawing.Point(87, 142)
        Me.ShipViaComboBox.Name = "ShipViaComboBox"
        Me.ShipViaComboBox.Size = New System.Drawing.Size(200, 21)
        Me.ShipViaComboBox.TabIndex = 164
        '
        'ShipViaLabel
        '
        Me.ShipViaLabel.AutoSize = True
        Me.ShipViaLabel.Location = New System.Drawing.Point(32, 145)
        Me.ShipViaLabel.Name = "ShipViaLabel"
        Me.ShipViaLabel.Size = New System.Drawing.Size(49, 13)
        Me.ShipViaLabel.TabIndex = 163
        Me.ShipViaLabel.Text = "Ship Via:"
        '
        'ShipDateLabel
        '
        Me.ShipDateLabel.AutoSize = True
        Me.ShipDateLabel.Location = New System.Drawing.Point(24, 173)
        Me.ShipDateLabel.Name = "ShipDateLabel"
        Me.ShipDateLabel.Size = New System.Drawing.Size(57, 13)
        Me.ShipDateLabel.TabIndex = 166
        Me.ShipDateLabel.Text = "Ship Date:"
        '
        'ShipDateDateTimePicker
        '
        Me.ShipDateDateTimePicker.CustomFormat = ""
        Me.ShipDateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OrderItemBindingSource, "ShipDate", True))
        Me.ShipDateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.ShipDateDateTimePicker.Location = New System.Drawing.Point(87, 169)
        Me.ShipDateDateTimePicker.Name = "ShipDateDateTimePicker"
        Me.ShipDateDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.ShipDateDateTimePicker.TabIndex = 165
        Me.ShipDateDateTimePicker.Value = New Date(2007, 4, 16, 0, 0, 0, 0)
        '
        'TrackingNumberLabel
        '
        Me.TrackingNumberLabel.AutoSize = True
        Me.TrackingNumberLabel.Location = New System.Drawing.Point(331, 142)
        Me.TrackingNumberLabel.Name = "TrackingNumberLabel"
        Me.TrackingNumberLabel.Size = New System.Drawing.Size(92, 13)
        Me.TrackingNumberLabel.TabIndex = 168
        Me.TrackingNumberLabel.Text = "Tracking Number:"
        '
        'TrackingNumberTextBox
        '
        Me.TrackingNumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrderItemBindingSource, "TrackingNumber", True))
        Me.TrackingNumberTextBox.Location = New System.Drawing.Point(429, 139)
        Me.TrackingNumberTextBox.Name = "TrackingNumberTextBox"
        Me.TrackingNumberTextBox.Size = New System.Drawing.Size(200, 20)
        Me.TrackingNumberTextBox.TabIndex = 167
        '
        'CustomerMessageComboBox
        '
        Me.CustomerMessageComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.OrderItemBindingSource, "CustomerMessage", True))
        Me.CustomerMessageComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CustomerMessageComboBox.FormattingEnabled = True
        Me.CustomerMessageComboBox.Location = New System.Drawing.Point(429, 165)
        Me.CustomerMessageComboBox.Name = "CustomerMessageComboBox"
        Me.CustomerMessageComboBox.Size = New System.Drawing.Size(200, 21)
        Me.CustomerMessageComboBox.TabIndex = 170
        '
        'CustomerMessageLabel
        '
        Me.CustomerMessageLabel.AutoSize = True
        Me.CustomerMessageLabel.Location = New System.Drawing.Point(323, 168)
        Me.CustomerMessageLabel.Name = "CustomerMessageLabel"
        Me.CustomerMessageLabel.Size = New System.Drawing.Size(100, 13)
        Me.CustomerMessageLabel.TabIndex = 169
        Me.CustomerMessageLabel.Text = "Customer Message:"
        '
        'DiscountLabel
        '
        Me.DiscountLabel.AutoSize = True
        Me.DiscountLabel.Location = New System.Drawing.Point(491, 222)
        Me.DiscountLabel.Name = "DiscountLabel"
        Me.DiscountLabel.Size = New System.Drawing.Size(52, 13)
        Me.DiscountLabel.TabIndex = 174
        Me.DiscountLabel.Text = "Discount:"
        '
        'DiscountTextBox
        '
        Me.DiscountTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrderItemBindingSource, "Discount", True) With {.FormattingEnabled = True, .FormatString = "0.00"})
        Me.DiscountTextBox.Location = New System.Drawing.Point(549, 219)
        Me.DiscountTextBox.Name = "DiscountTextBox"
        Me.DiscountTextBox.Size = New System.Drawing.Size(80, 20)
        Me.DiscountTextBox.TabIndex = 173
        Me.DiscountTextBox.Text = "0"
        '
        'SubtotalLabel
        '
        Me.SubtotalLabel.AutoSize = True
        Me.SubtotalLabel.Location = New System.Drawing.Point(332, 221)
        Me.SubtotalLabel.Name = "SubtotalLabel"
        Me.SubtotalLabel.Size = New System.Drawing.Size(49, 13)
        Me.SubtotalLabel.TabIndex = 172
        Me.SubtotalLabel.Text = "Subtotal:"
        '
        'SubtotalTextBox
        '
        Me.SubtotalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrderItemBindingSource, "Subtotal", True))
        Me.SubtotalTextBox.Location = New System.Drawing.Point(387, 219)
        Me.SubtotalTextBox.Name = "SubtotalTextBox"
        Me.SubtotalTextBox.ReadOnly = True
        Me.SubtotalTextBox.Size = New System.Drawing.Size(80, 20)
        Me.SubtotalTextBox.TabIndex = 171
        '
        'SalesTaxComboBox
        '
        Me.SalesTaxComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.OrderItemBindingSource, "SalesTax", True))
        Me.SalesTaxComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SalesTaxComboBox.FormattingEnabled = True
        Me.SalesTaxComboBox.Location = New System.Drawing.Point(429, 192)
        Me.SalesTaxComboBox.Name = "SalesTaxComboBox"
        Me.SalesTaxComboBox.Size = New System.Drawing.Size(200, 21)
        Me.SalesTaxComboBox.TabIndex = 176
        '
        'SalesTaxLabel
        '
        Me.SalesTaxLabel.AutoSize = True
        Me.SalesTaxLabel.Location = New System.Drawing.Point(366, 195)
        Me.SalesTaxLabel.Name = "SalesTaxLabel"
        Me.SalesTaxLabel.Size = New System.Drawing.Size(57, 13)
        Me.SalesTaxLabel.TabIndex = 175
        Me.SalesTaxLabel.Text = "Sales Tax:"
        '
        'FreightLabel
        '
        Me.FreightLabel.AutoSize = True
        Me.FreightLabel.Location = New System.Drawing.Point(501, 248)
        Me.FreightLabel.Name = "FreightLabel"
        Me.FreightLabel.Size = New System.Drawing.Size(42, 13)
        Me.FreightLabel.TabIndex = 180
        Me.FreightLabel.Text = "Freight:"
        '
        'FreightTextBox
        '
        Me.FreightTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrderItemBindingSource, "Freight", True) With {.FormattingEnabled = True, .FormatString = "0.00"})
        Me.FreightTextBox.Location = New System.Drawing.Point(549, 245)
        Me.FreightTextBox.Name = "FreightTextBox"
        Me.FreightTextBox.Size = New System.Drawing.Size(80, 20)
        Me.FreightTextBox.TabIndex = 179
        Me.FreightTextBox.Text = "0"
        '
        'HandlingLabel
        '
        Me.HandlingLabel.AutoSize = True
        Me.HandlingLabel.Location = New System.Drawing.Point(329, 248)
        Me.HandlingLabel.Name = "HandlingLabel"
        Me.HandlingLabel.Size = New System.Drawing.Size(52, 13)
        Me.HandlingLabel.TabIndex = 178
        Me.HandlingLabel.Text = "Handling:"
        '
        'HandlingTextBox
        '
        Me.HandlingTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrderItemBindingSource, "Handling", True) With {.FormattingEnabled = True, .FormatString = "0.00"})
        Me.HandlingTextBox.Location = New System.Drawing.Point(387, 245)
        Me.HandlingTextBox.Name = "HandlingTextBox"
        Me.HandlingTextBox.Size = New System.Drawing.Size(80, 20)
        Me.HandlingTextBox.TabIndex = 177
        Me.HandlingTextBox.Text = "0"
        '
        'TotalLabel
        '
        Me.TotalLabel.AutoSize = True
        Me.TotalLabel.Location = New System.Drawing.Point(509, 274)
        Me.TotalLabel.Name = "TotalLabel"
        Me.TotalLabel.Size = New System.Drawing.Size(34, 13)
        Me.TotalLabel.TabIndex = 184
        Me.TotalLabel.Text = "Total:"
        '
        'TotalTextBox
        '
        Me.TotalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrderItemBindingSource, "Total", True))
        Me.TotalTextBox.Location = New System.Drawing.Point(549, 271)
        Me.TotalTextBox.Name = "TotalTextBox"
        Me.TotalTextBox.ReadOnly = True
        Me.TotalTextBox.Size = New System.Drawing.Size(80, 20)
        Me.TotalTextBox.TabIndex = 183
        '
        'TaxTotalLabel
        '
        Me.TaxTotalLabel.AutoSize = True
        Me.TaxTotalLabel.Location = New System.Drawing.Point(326, 274)
        Me.TaxTotalLabel.Name = "TaxTotalLabel"
        Me.TaxTotalLabel.Size = New System.Drawing.Size(55, 13)
        Me.TaxTotalLabel.TabIndex = 182
        Me.TaxTotalLabel.Text = "Tax Total:"
        '
        'TaxTotalTextBox
        '
        Me.TaxTotalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrderItemBindingSource, "TaxTotal", True))
        Me.TaxTotalTextBox.Location = New System.Drawing.Point(387, 271)
        Me.TaxTotalTextBox.Name = "TaxTotalTextBox"
        Me.TaxTotalTextBox.ReadOnly = True
        Me.TaxTotalTextBox.Size = New System.Drawing.Size(80, 20)
        Me.TaxTotalTextBox.TabIndex = 181
        '
        'PickedCheckBox
        '
        Me.PickedCheckBox.AutoSize = True
        Me.PickedCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.OrderItemBindingSource, "Picked", True))
        Me.PickedCheckBox.Location = New System.Drawing.Point(349, 303)
        Me.PickedCheckBox.Name = "PickedCheckBox"
        Me.PickedCheckBox.Size = New System.Drawing.Size(59, 17)
        Me.PickedCheckBox.TabIndex = 185
        Me.PickedCheckBox.Text = "Picked"
        Me.PickedCheckBox.UseVisualStyleBackColor = True
        '
        'InvoicedCheckBox
        '
        Me.InvoicedCheckBox.AutoSize = True
        Me.InvoicedCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.OrderItemBindingSource, "Invoiced", True))
        Me.InvoicedCheckBox.Location = New System.Drawing.Point(562, 325)
        Me.InvoicedCheckBox.Name = "InvoicedCheckBox"
        Me.InvoicedCheckBox.Size = New System.Drawing.Size(67, 17)
        Me.InvoicedCheckBox.TabIndex = 186
        Me.InvoicedCheckBox.Text = "Invoiced"
        Me.InvoicedCheckBox.UseVisualStyleBackColor = True
        '
        'BilledCheckBox
        '
        Me.BilledCheckBox.AutoSize = True
        Me.BilledCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.OrderItemBindingSource, "Billed", True))
        Me.BilledCheckBox.Location = New System.Drawing.Point(457, 325)
        Me.BilledCheckBox.Name = "BilledCheckBox"
        Me.BilledCheckBox.Size = New System.Drawing.Size(51, 17)
        Me.BilledCheckBox.TabIndex = 187
        Me.BilledCheckBox.Text = "Billed"
        Me.BilledCheckBox.UseVisualStyleBackColor = True
        '
        'PrintedCheckBox
        '
        Me.PrintedCheckBox.AutoSize = True
        Me.PrintedCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.OrderItemBindingSource, "Printed", True))
        Me.PrintedCheckBox.Location = New System.Drawing.Point(350, 325)
        Me.PrintedCheckBox.Name = "PrintedCheckBox"
        Me.PrintedCheckBox.Size = New System.Drawing.Size(59, 17)
        Me.PrintedCheckBox.TabIndex = 188
        Me.PrintedCheckBox.Text = "Printed"
        Me.PrintedCheckBox.UseVisualStyleBackColor = True
        '
        'ShippedCheckBox
        '
        Me.ShippedCheckBox.AutoSize = True
        Me.ShippedCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.OrderItemBindingSource, "Shipped", True))
        Me.ShippedCheckBox.Location = New System.Drawing.Point(562, 303)
        Me.ShippedCheckBox.Name = "ShippedCheckBox"
        Me.ShippedCheckBox.Size = New System.Drawing.Size(65, 17)
        Me.ShippedCheckBox.TabIndex = 189
        Me.ShippedCheckBox.Text = "Shipped"
        Me.ShippedCheckBox.UseVisualStyleBackColor = True
        '
        'BackOrdCheckBox
        '
        Me.BackOrdCheckBox.AutoSize = True
        Me.BackOrdCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.OrderItemBindingSource, "Backordered", True))
        Me.BackOrdCheckBox.Location = New System.Drawing.Point(457, 303)
        Me.BackOrdCheckBox.Name = "BackOrdCheckBox"
        Me.BackOrdCheckBox.Size = New System.Drawing.Size(71, 17)
        Me.BackOrdCheckBox.TabIndex = 190
        Me.BackOrdCheckBox.Text = "Back Ord"
        Me.BackOrdCheckBox.UseVisualStyleBackColor = True
        '
        'CCTypeComboBox
        '
        Me.CCTypeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.OrderItemBindingSource, "CCType", True))
        Me.CCTypeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CCTypeComboBox.FormattingEnabled = True
        Me.CCTypeComboBox.Location = New System.Drawing.Point(87, 194)
        Me.CCTypeComboBox.Name = "CCTypeComboBox"
        Me.CCTypeComboBox.Size = New System.Drawing.Size(200, 21)
        Me.CCTypeComboBox.TabIndex = 192
        '
        'CCTypeLabel
        '
        Me.CCTypeLabel.AutoSize = True
        Me.CCTypeLabel.Location = New System.Drawing.Point(30, 198)
        Me.CCTypeLabel.Name = "CCTypeLabel"
        Me.CCTypeLabel.Size = New System.Drawing.Size(51, 13)
        Me.CCTypeLabel.TabIndex = 191
        Me.CCTypeLabel.Text = "CC Type:"
        '
        'AppNumberLabel
        '
        Me.AppNumberLabel.AutoSize = True
        Me.AppNumberLabel.Location = New System.Drawing.Point(12, 276)
        Me.AppNumberLabel.Name = "AppNumberLabel"
        Me.AppNumberLabel.Size = New System.Drawing.Size(69, 13)
        Me.AppNumberLabel.TabIndex = 198
        Me.AppNumberLabel.Text = "App Number:"
        '
        'AppNumberTextBox
        '
        Me.AppNumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrderItemBindingSource, "ApprovalNumber", True))
        Me.AppNumberTextBox.Location = New System.Drawing.Point(87, 273)
        Me.AppNumberTextBox.Name = "AppNumberTextBox"
        Me.AppNumberTextBox.Size = New System.Drawing.Size(200, 20)
        Me.AppNumberTextBox.TabIndex = 197
        '
        'CCNumberLabel
        '
        Me.CCNumberLabel.AutoSize = True
        Me.CCNumberLabel.Location = New System.Drawing.Point(17, 250)
        Me.CCNumberLabel.Name = "CCNumberLabel"
        Me.CCNumberLabel.Size = New System.Drawing.Size(64, 13)
        Me.CCNumberLabel.TabIndex = 196
        Me.CCNumberLabel.Text = "CC Number:"
        '
        'CCNumberTextBox
        '
        Me.CCNumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrderItemBindingSource, "CCNumber", True))
        Me.CCNumberTextBox.Location = New System.Drawing.Point(87, 247)
        Me.CCNumberTextBox.Name = "CCNumberTextBox"
        Me.CCNumberTextBox.Size = New System.Drawing.Size(200, 20)
        Me.CCNumberTextBox.TabIndex = 195
        '
        'CCNameLabel
        '
        Me.CCNameLabel.AutoSize = True
        Me.CCNameLabel.Location = New System.Drawing.Point(26, 224)
        Me.CCNameLabel.Name = "CCNameLabel"
        Me.CCNameLabel.Size = New System.Drawing.Size(55, 13)
        Me.CCNameLabel.TabIndex = 194
        Me.CCNameLabel.Text = "CC Name:"
        '
        'CCNameTextBox
        '
        Me.CCNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrderItemBindingSource, "CCName", True))
        Me.CCNameTextBox.Location = New System.Drawing.Point(87, 221)
        Me.CCNameTextBox.Name = "CCNameTextBox"
        Me.CCNameTextBox.Size = New System.Drawing.Size(200, 20)
        Me.CCNameTextBox.TabIndex = 193
        '
        'CCExpDateLabel
        '
        Me.CCExpDateLabel.AutoSize = True
        Me.CCExpDateLabel.Location = New System.Drawing.Point(13, 303)
        Me.CCExpDateLabel.Name = "CCExpDateLabel"
        Me.CCExpDateLabel.Size = New System.Drawing.Size(68, 13)
        Me.CCExpDateLabel.TabIndex = 200
        Me.CCExpDateLabel.Text = "CC Exp Date"
        '
        'CCExpDateDateTimePicker
        '
        Me.CCExpDateDateTimePicker.CustomFormat = ""
        Me.CCExpDateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OrderItemBindingSource, "CCExpDate", True))
        Me.CCExpDateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.CCExpDateDateTimePicker.Location = New System.Drawing.Point(87, 299)
        Me.CCExpDateDateTimePicker.Name = "CCExpDateDateTimePicker"
        Me.CCExpDateDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.CCExpDateDateTimePicker.TabIndex = 199
        Me.CCExpDateDateTimePicker.Value = New Date(2007, 4, 16, 0, 0, 0, 0)
        '
        'AROrderForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(652, 570)
        Me.Controls.Add(Me.CCExpDateLabel)
        Me.Controls.Add(Me.CCExpDateDateTimePicker)
        Me.Controls.Add(Me.AppNumberLabel)
        Me.Controls.Add(Me.AppNumberTextBox)
        Me.Controls.Add(Me.CCNumberLabel)
        Me.Controls.Add(Me.CCNumberTextBox)
        Me.Controls.Add(Me.CCNameLabel)
        Me.Controls.Add(Me.CCNameTextBox)
        Me.Controls.Add(Me.CCTypeComboBox)
        Me.Controls.Add(Me.CCTypeLabel)
        Me.Controls.Add(Me.BackOrdCheckBox)
        Me.Controls.Add(Me.ShippedCheckBox)
        Me.Controls.Add(Me.PrintedCheckBox)
        Me.Controls.Add(Me.BilledCheckBox)
        Me.Controls.Add(Me.InvoicedCheckBox)
        Me.Controls.Add(Me.PickedCheckBox)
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
        Me.Controls.Add(Me.TrackingNumberLabel)
        Me.Controls.Add(Me.TrackingNumberTextBox)
        Me.Controls.Add(Me.ShipDateLabel)
        Me.Controls.Add(Me.ShipDateDateTimePicker)
        Me.Controls.Add(Me.ShipViaComboBox)
        Me.Controls.Add(Me.ShipViaLabel)
        Me.Controls.Add(Me.ShipToComboBox)
        Me.Controls.Add(Me.ShipToLabel)
        Me.Controls.Add(Me.OrderNumberLabel)
        Me.Controls.Add(Me.OrderNumberTextBox)
        Me.Controls.Add(Me.PoNumberLabel)
        Me.Controls.Add(Me.PoNumberTextBox)
        Me.Controls.Add(Me.DateLabel)
        Me.Controls.Add(Me.DateDateTimePicker)
        Me.Controls.Add(Me.MemoLabel)
        Me.Controls.Add(Me.MemoTextBox)
        Me.Controls.Add(Me.ClassComboBox)
        Me.Controls.Add(Me.ClassLabel)
        Me.Controls.Add(Me.TermsComboBox)
        Me.Controls.Add(Me.TermsLabel)
        Me.Controls.Add(Me.CustomerComboBox)
        Me.Controls.Add(Me.CustomerLabel)
        Me.Controls.Add(Me.BillToLabel)
        Me.Controls.Add(Me.BillToTextBox)
        Me.Controls.Add(Me.DueDateLabel)
        Me.Controls.Add(Me.DueDateDateTimePicker)
        Me.Controls.Add(Me.OrderDetailsGroupBox)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "AROrderForm"
        Me.Tag = "AROrderForm"
        Me.Text = "Order"
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OrderDetailsGroupBox.ResumeLayout(False)
        Me.OrderDetailsGroupBox.PerformLayout()
        CType(Me.ItemItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrderDetailsGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrderDetailListBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrderItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents OrderDetailsGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents OrderDetailsGridView As System.Windows.Forms.DataGridView
    Friend WithEvents RemoveButton As System.Windows.Forms.Button
    Friend WithEvents ClearButton As System.Windows.Forms.Button
    Friend WithEvents AddButton As System.Windows.Forms.Button
    Friend WithEvents ItemWeightLabel As System.Windows.Forms.Label
    Friend WithEvents ItemWeightTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ItemLabel As System.Windows.Forms.Label
    Friend WithEvents ShipTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ItemComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ShipLabel As System.Windows.Forms.Label
    Friend WithEvents QuantityLabel As System.Windows.Forms.Label
    Friend WithEvents QuantityTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DueDateLabel As System.Windows.Forms.Label
    Friend WithEvents DueDateDateTimePicker As System.Windows.Forms.DateTimePicker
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
    Friend WithEvents ShipViaComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ShipViaLabel As System.Windows.Forms.Label
    Friend WithEvents ShipToComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ShipToLabel As System.Windows.Forms.Label
    Friend WithEvents OrderNumberLabel As System.Windows.Forms.Label
    Friend WithEvents OrderNumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PoNumberLabel As System.Windows.Forms.Label
    Friend WithEvents PoNumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DateLabel As System.Windows.Forms.Label
    Friend WithEvents DateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents MemoLabel As System.Windows.Forms.Label
    Friend WithEvents MemoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ClassComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ClassLabel As System.Windows.Forms.Label
    Friend WithEvents TermsComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents TermsLabel As System.Windows.Forms.Label
    Friend WithEvents CCExpDateLabel As System.Windows.Forms.Label
    Friend WithEvents CCExpDateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents AppNumberLabel As System.Windows.Forms.Label
    Friend WithEvents AppNumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CCNumberLabel As System.Windows.Forms.Label
    Friend WithEvents CCNumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CCNameLabel As System.Windows.Forms.Label
    Friend WithEvents CCNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CCTypeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents CCTypeLabel As System.Windows.Forms.Label
    Friend WithEvents BackOrdCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ShippedCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents PrintedCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents BilledCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents InvoicedCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents PickedCheckBox As System.Windows.Forms.CheckBox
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
    Friend WithEvents TrackingNumberLabel As System.Windows.Forms.Label
    Friend WithEvents TrackingNumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ShipDateLabel As System.Windows.Forms.Label
    Friend WithEvents ShipDateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents OrderItemBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ItemItemBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OrderDetailListBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ItemDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescriptionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QuantityDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ShipDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemWeightDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AmountDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ImageList As System.Windows.Forms.ImageList
End Class
