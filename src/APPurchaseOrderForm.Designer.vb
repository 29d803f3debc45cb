<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class APPurchaseOrderForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(APPurchaseOrderForm))
        Dim DataGridViewCellStyle As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.ErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.PurchaseOrderDetailsGroupBox = New System.Windows.Forms.GroupBox
        Me.ProjectComboBox = New System.Windows.Forms.ComboBox
        Me.ProjectLabel = New System.Windows.Forms.Label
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
        Me.PurchaseOrderDetailsGridView = New System.Windows.Forms.DataGridView
        Me.ItemDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.QuantityDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DescriptionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AmountDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PurchaseOrderDetailListBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PurchaseOrderItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BillToLabel = New System.Windows.Forms.Label
        Me.BillToTextBox = New System.Windows.Forms.TextBox
        Me.VendorLabel = New System.Windows.Forms.Label
        Me.VendorComboBox = New System.Windows.Forms.ComboBox
        Me.ClassComboBox = New System.Windows.Forms.ComboBox
        Me.ClassLabel = New System.Windows.Forms.Label
        Me.MemoLabel = New System.Windows.Forms.Label
        Me.MemoTextBox = New System.Windows.Forms.TextBox
        Me.DateLabel = New System.Windows.Forms.Label
        Me.DateDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.PONumberLabel = New System.Windows.Forms.Label
        Me.PONumberTextBox = New System.Windows.Forms.TextBox
        Me.ShipToLabel = New System.Windows.Forms.Label
        Me.ShipViaComboBox = New System.Windows.Forms.ComboBox
        Me.ShipViaLabel = New System.Windows.Forms.Label
        Me.ReceiveByLabel = New System.Windows.Forms.Label
        Me.ReceiveByDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.TrackingNumberLabel = New System.Windows.Forms.Label
        Me.TrackingNumberTextBox = New System.Windows.Forms.TextBox
        Me.VendorMessageLabel = New System.Windows.Forms.Label
        Me.DiscountLabel = New System.Windows.Forms.Label
        Me.DiscountTextBox = New System.Windows.Forms.TextBox
        Me.SubtotalLabel = New System.Windows.Forms.Label
        Me.SubtotalTextBox = New System.Windows.Forms.TextBox
        Me.FreightLabel = New System.Windows.Forms.Label
        Me.FreightTextBox = New System.Windows.Forms.TextBox
        Me.MiscChargesLabel = New System.Windows.Forms.Label
        Me.MiscChargesTextBox = New System.Windows.Forms.TextBox
        Me.TotalLabel = New System.Windows.Forms.Label
        Me.TotalTextBox = New System.Windows.Forms.TextBox
        Me.VendorMessageTextBox = New System.Windows.Forms.TextBox
        Me.ShipToTextBox = New System.Windows.Forms.TextBox
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PurchaseOrderDetailsGroupBox.SuspendLayout()
        CType(Me.ItemItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PurchaseOrderDetailsGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PurchaseOrderDetailListBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PurchaseOrderItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ErrorProvider
        '
        Me.ErrorProvider.ContainerControl = Me
        '
        'PurchaseOrderDetailsGroupBox
        '
        Me.PurchaseOrderDetailsGroupBox.Controls.Add(Me.ProjectComboBox)
        Me.PurchaseOrderDetailsGroupBox.Controls.Add(Me.ProjectLabel)
        Me.PurchaseOrderDetailsGroupBox.Controls.Add(Me.AmountLabel)
        Me.PurchaseOrderDetailsGroupBox.Controls.Add(Me.AmountTextBox)
        Me.PurchaseOrderDetailsGroupBox.Controls.Add(Me.RateLabel)
        Me.PurchaseOrderDetailsGroupBox.Controls.Add(Me.RateTextBox)
        Me.PurchaseOrderDetailsGroupBox.Controls.Add(Me.CurrentValueTextBox)
        Me.PurchaseOrderDetailsGroupBox.Controls.Add(Me.DescriptionLabel)
        Me.PurchaseOrderDetailsGroupBox.Controls.Add(Me.ItemLabel)
        Me.PurchaseOrderDetailsGroupBox.Controls.Add(Me.ItemComboBox)
        Me.PurchaseOrderDetailsGroupBox.Controls.Add(Me.QuantityLabel)
        Me.PurchaseOrderDetailsGroupBox.Controls.Add(Me.QuantityTextBox)
        Me.PurchaseOrderDetailsGroupBox.Controls.Add(Me.RemoveButton)
        Me.PurchaseOrderDetailsGroupBox.Controls.Add(Me.ClearButton)
        Me.PurchaseOrderDetailsGroupBox.Controls.Add(Me.AddButton)
        Me.PurchaseOrderDetailsGroupBox.Controls.Add(Me.PurchaseOrderDetailsGridView)
        Me.PurchaseOrderDetailsGroupBox.Location = New System.Drawing.Point(16, 194)
        Me.PurchaseOrderDetailsGroupBox.Name = "PurchaseOrderDetailsGroupBox"
        Me.PurchaseOrderDetailsGroupBox.Size = New System.Drawing.Size(624, 214)
        Me.PurchaseOrderDetailsGroupBox.TabIndex = 124
        Me.PurchaseOrderDetailsGroupBox.TabStop = False
        Me.PurchaseOrderDetailsGroupBox.Text = "Purchase Order Details:"
        '
        'ProjectComboBox
        '
        Me.ProjectComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ProjectComboBox.FormattingEnabled = True
        Me.ProjectComboBox.Location = New System.Drawing.Point(394, 46)
        Me.ProjectComboBox.Name = "ProjectComboBox"
        Me.ProjectComboBox.Size = New System.Drawing.Size(200, 21)
        Me.ProjectComboBox.TabIndex = 187
        '
        'ProjectLabel
        '
        Me.ProjectLabel.AutoSize = True
        Me.ProjectLabel.Location = New System.Drawing.Point(345, 49)
        Me.ProjectLabel.Name = "ProjectLabel"
        Me.ProjectLabel.Size = New System.Drawing.Size(43, 13)
        Me.ProjectLabel.TabIndex = 158
        Me.ProjectLabel.Text = "Project:"
        '
        'AmountLabel
        '
        Me.AmountLabel.AutoSize = True
        Me.AmountLabel.Location = New System.Drawing.Point(481, 22)
        Me.AmountLabel.Name = "AmountLabel"
        Me.AmountLabel.Size = New System.Drawing.Size(46, 13)
        Me.AmountLabel.TabIndex = 157
        Me.AmountLabel.Text = "Amount:"
        '
        'AmountTextBox
        '
        Me.AmountTextBox.Location = New System.Drawing.Point(533, 19)
        Me.AmountTextBox.Name = "AmountTextBox"
        Me.AmountTextBox.ReadOnly = True
        Me.AmountTextBox.Size = New System.Drawing.Size(60, 20)
        Me.AmountTextBox.TabIndex = 156
        '
        'RateLabel
        '
        Me.RateLabel.AutoSize = True
        Me.RateLabel.Location = New System.Drawing.Point(355, 23)
        Me.RateLabel.Name = "RateLabel"
        Me.RateLabel.Size = New System.Drawing.Size(33, 13)
        Me.RateLabel.TabIndex = 155
        Me.RateLabel.Text = "Rate:"
        '
        'RateTextBox
        '
        Me.RateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemItemBindingSource, "SalesPrice", True))
        Me.RateTextBox.Location = New System.Drawing.Point(394, 20)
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
        '
        'ClearButton
        '
        Me.ClearButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ClearButton.ImageIndex = 2
        Me.ClearButton.ImageList = Me.ImageList
        Me.ClearButton.Location = New System.Drawing.Point(422, 72)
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
        Me.AddButton.Location = New System.Drawing.Point(326, 73)
        Me.AddButton.Name = "AddButton"
        Me.AddButton.Size = New System.Drawing.Size(90, 23)
        Me.AddButton.TabIndex = 101
        Me.AddButton.Text = "Add"
        Me.AddButton.UseVisualStyleBackColor = True
        '
        'PurchaseOrderDetailsGridView
        '
        Me.PurchaseOrderDetailsGridView.AutoGenerateColumns = False
        Me.PurchaseOrderDetailsGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.PurchaseOrderDetailsGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PurchaseOrderDetailsGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ItemDataGridViewTextBoxColumn, Me.QuantityDataGridViewTextBoxColumn, Me.DescriptionDataGridViewTextBoxColumn, Me.RateDataGridViewTextBoxColumn, Me.AmountDataGridViewTextBoxColumn})
        Me.PurchaseOrderDetailsGridView.DataSource = Me.PurchaseOrderDetailListBindingSource
        Me.PurchaseOrderDetailsGridView.Location = New System.Drawing.Point(12, 101)
        Me.PurchaseOrderDetailsGridView.MultiSelect = False
        Me.PurchaseOrderDetailsGridView.Name = "PurchaseOrderDetailsGridView"
        Me.PurchaseOrderDetailsGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.PurchaseOrderDetailsGridView.Size = New System.Drawing.Size(611, 102)
        Me.PurchaseOrderDetailsGridView.TabIndex = 100
        '
        'ItemDataGridViewTextBoxColumn
        '
        Me.ItemDataGridViewTextBoxColumn.DataPropertyName = "Item"
        Me.ItemDataGridViewTextBoxColumn.HeaderText = "Item"
        Me.ItemDataGridViewTextBoxColumn.Name = "ItemDataGridViewTextBoxColumn"
        Me.ItemDataGridViewTextBoxColumn.ReadOnly = True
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
        'DescriptionDataGridViewTextBoxColumn
        '
        Me.DescriptionDataGridViewTextBoxColumn.DataPropertyName = "Description"
        Me.DescriptionDataGridViewTextBoxColumn.HeaderText = "Description"
        Me.DescriptionDataGridViewTextBoxColumn.Name = "DescriptionDataGridViewTextBoxColumn"
        Me.DescriptionDataGridViewTextBoxColumn.ReadOnly = True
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
        DataGridViewCellStyle.Format = "0.00 USD"
        DataGridViewCellStyle.NullValue = "0.00 USD"
        Me.AmountDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle
        Me.AmountDataGridViewTextBoxColumn.HeaderText = "Amount"
        Me.AmountDataGridViewTextBoxColumn.Name = "AmountDataGridViewTextBoxColumn"
        Me.AmountDataGridViewTextBoxColumn.ReadOnly = True
        Me.AmountDataGridViewTextBoxColumn.Width = 68
        '
        'PurchaseOrderDetailListBindingSource
        '
        Me.PurchaseOrderDetailListBindingSource.DataMember = "PurchaseOrderDetailList"
        Me.PurchaseOrderDetailListBindingSource.DataSource = Me.PurchaseOrderItemBindingSource
        '
        'PurchaseOrderItemBindingSource
        '
        Me.PurchaseOrderItemBindingSource.DataSource = GetType(ObleVik.MelvatoOnlineWebService.PurchaseOrderItem)
        '
        'BillToLabel
        '
        Me.BillToLabel.AutoSize = True
        Me.BillToLabel.Location = New System.Drawing.Point(54, 40)
        Me.BillToLabel.Name = "BillToLabel"
        Me.BillToLabel.Size = New System.Drawing.Size(39, 13)
        Me.BillToLabel.TabIndex = 128
        Me.BillToLabel.Text = "Bill To:"
        '
        'BillToTextBox
        '
        Me.BillToTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PurchaseOrderItemBindingSource, "BillTo", True))
        Me.BillToTextBox.Location = New System.Drawing.Point(99, 36)
        Me.BillToTextBox.Name = "BillToTextBox"
        Me.BillToTextBox.Size = New System.Drawing.Size(200, 20)
        Me.BillToTextBox.TabIndex = 127
        '
        'VendorLabel
        '
        Me.VendorLabel.AutoSize = True
        Me.VendorLabel.Location = New System.Drawing.Point(49, 13)
        Me.VendorLabel.Name = "VendorLabel"
        Me.VendorLabel.Size = New System.Drawing.Size(44, 13)
        Me.VendorLabel.TabIndex = 130
        Me.VendorLabel.Text = "Vendor:"
        '
        'VendorComboBox
        '
        Me.VendorComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.PurchaseOrderItemBindingSource, "Vendor", True))
        Me.VendorComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.VendorComboBox.FormattingEnabled = True
        Me.VendorComboBox.Location = New System.Drawing.Point(99, 10)
        Me.VendorComboBox.Name = "VendorComboBox"
        Me.VendorComboBox.Size = New System.Drawing.Size(200, 21)
        Me.VendorComboBox.TabIndex = 148
        '
        'ClassComboBox
        '
        Me.ClassComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.PurchaseOrderItemBindingSource, "POClass", True))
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
        Me.MemoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PurchaseOrderItemBindingSource, "Memo", True))
        Me.MemoTextBox.Location = New System.Drawing.Point(429, 37)
        Me.MemoTextBox.Name = "MemoTextBox"
        Me.MemoTextBox.Size = New System.Drawing.Size(200, 20)
        Me.MemoTextBox.TabIndex = 153
        '
        'DateLabel
        '
        Me.DateLabel.AutoSize = True
        Me.DateLabel.Location = New System.Drawing.Point(60, 92)
        Me.DateLabel.Name = "DateLabel"
        Me.DateLabel.Size = New System.Drawing.Size(33, 13)
        Me.DateLabel.TabIndex = 156
        Me.DateLabel.Text = "Date:"
        '
        'DateDateTimePicker
        '
        Me.DateDateTimePicker.CustomFormat = ""
        Me.DateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PurchaseOrderItemBindingSource, "PODate", True))
        Me.DateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateDateTimePicker.Location = New System.Drawing.Point(99, 88)
        Me.DateDateTimePicker.Name = "DateDateTimePicker"
        Me.DateDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.DateDateTimePicker.TabIndex = 155
        Me.DateDateTimePicker.Value = New Date(2007, 4, 16, 0, 0, 0, 0)
        '
        'PONumberLabel
        '
        Me.PONumberLabel.AutoSize = True
        Me.PONumberLabel.Location = New System.Drawing.Point(28, 66)
        Me.PONumberLabel.Name = "PONumberLabel"
        Me.PONumberLabel.Size = New System.Drawing.Size(65, 13)
        Me.PONumberLabel.TabIndex = 160
        Me.PONumberLabel.Text = "PO Number:"
        '
        'PONumberTextBox
        '
        Me.PONumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PurchaseOrderItemBindingSource, "PORef", True))
        Me.PONumberTextBox.Location = New System.Drawing.Point(99, 62)
        Me.PONumberTextBox.Name = "PONumberTextBox"
        Me.PONumberTextBox.ReadOnly = True
        Me.PONumberTextBox.Size = New System.Drawing.Size(200, 20)
        Me.PONumberTextBox.TabIndex = 159
        '
        'ShipToLabel
        '
        Me.ShipToLabel.AutoSize = True
        Me.ShipToLabel.Location = New System.Drawing.Point(46, 144)
        Me.ShipToLabel.Name = "ShipToLabel"
        Me.ShipToLabel.Size = New System.Drawing.Size(47, 13)
        Me.ShipToLabel.TabIndex = 161
        Me.ShipToLabel.Text = "Ship To:"
        '
        'ShipViaComboBox
        '
        Me.ShipViaComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.PurchaseOrderItemBindingSource, "ShipVia", True))
        Me.ShipViaComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ShipViaComboBox.FormattingEnabled = True
        Me.ShipViaComboBox.Location = New System.Drawing.Point(99, 167)
        Me.ShipViaComboBox.Name = "ShipViaComboBox"
        Me.ShipViaComboBox.Size = New System.Drawing.Size(200, 21)
        Me.ShipViaComboBox.TabIndex = 164
        '
        'ShipViaLabel
        '
        Me.ShipViaLabel.AutoSize = True
        Me.ShipViaLabel.Location = New System.Drawing.Point(44, 170)
        Me.ShipViaLabel.Name = "ShipViaLabel"
        Me.ShipViaLabel.Size = New System.Drawing.Size(49, 13)
        Me.ShipViaLabel.TabIndex = 163
        Me.ShipViaLabel.Text = "Ship Via:"
        '
        'ReceiveByLabel
        '
        Me.ReceiveByLabel.AutoSize = True
        Me.ReceiveByLabel.Location = New System.Drawing.Point(28, 118)
        Me.ReceiveByLabel.Name = "ReceiveByLabel"
        Me.ReceiveByLabel.Size = New System.Drawing.Size(65, 13)
        Me.ReceiveByLabel.TabIndex = 166
        Me.ReceiveByLabel.Text = "Receive By:"
        '
        'ReceiveByDateTimePicker
        '
        Me.ReceiveByDateTimePicker.CustomFormat = ""
        Me.ReceiveByDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PurchaseOrderItemBindingSource, "ReceiveBy", True))
        Me.ReceiveByDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.ReceiveByDateTimePicker.Location = New System.Drawing.Point(99, 114)
        Me.ReceiveByDateTimePicker.Name = "ReceiveByDateTimePicker"
        Me.ReceiveByDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.ReceiveByDateTimePicker.TabIndex = 165
        Me.ReceiveByDateTimePicker.Value = New Date(2007, 4, 16, 0, 0, 0, 0)
        '
        'TrackingNumberLabel
        '
        Me.TrackingNumberLabel.AutoSize = True
        Me.TrackingNumberLabel.Location = New System.Drawing.Point(331, 66)
        Me.TrackingNumberLabel.Name = "TrackingNumberLabel"
        Me.TrackingNumberLabel.Size = New System.Drawing.Size(92, 13)
        Me.TrackingNumberLabel.TabIndex = 168
        Me.TrackingNumberLabel.Text = "Tracking Number:"
        '
        'TrackingNumberTextBox
        '
        Me.TrackingNumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PurchaseOrderItemBindingSource, "TrackingNumber", True))
        Me.TrackingNumberTextBox.Location = New System.Drawing.Point(429, 63)
        Me.TrackingNumberTextBox.Name = "TrackingNumberTextBox"
        Me.TrackingNumberTextBox.Size = New System.Drawing.Size(200, 20)
        Me.TrackingNumberTextBox.TabIndex = 167
        '
        'VendorMessageLabel
        '
        Me.VendorMessageLabel.AutoSize = True
        Me.VendorMessageLabel.Location = New System.Drawing.Point(333, 92)
        Me.VendorMessageLabel.Name = "VendorMessageLabel"
        Me.VendorMessageLabel.Size = New System.Drawing.Size(90, 13)
        Me.VendorMessageLabel.TabIndex = 169
        Me.VendorMessageLabel.Text = "Vendor Message:"
        '
        'DiscountLabel
        '
        Me.DiscountLabel.AutoSize = True
        Me.DiscountLabel.Location = New System.Drawing.Point(491, 118)
        Me.DiscountLabel.Name = "DiscountLabel"
        Me.DiscountLabel.Size = New System.Drawing.Size(52, 13)
        Me.DiscountLabel.TabIndex = 174
        Me.DiscountLabel.Text = "Discount:"
        '
        'DiscountTextBox
        '
        Me.DiscountTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PurchaseOrderItemBindingSource, "Discount", True) With {.FormattingEnabled = True, .FormatString = "0.00"})
        Me.DiscountTextBox.Location = New System.Drawing.Point(549, 115)
        Me.DiscountTextBox.Name = "DiscountTextBox"
        Me.DiscountTextBox.Size = New System.Drawing.Size(80, 20)
        Me.DiscountTextBox.TabIndex = 173
        Me.DiscountTextBox.Text = "0"
        '
        'SubtotalLabel
        '
        Me.SubtotalLabel.AutoSize = True
        Me.SubtotalLabel.Location = New System.Drawing.Point(332, 117)
        Me.SubtotalLabel.Name = "SubtotalLabel"
        Me.SubtotalLabel.Size = New System.Drawing.Size(49, 13)
        Me.SubtotalLabel.TabIndex = 172
        Me.SubtotalLabel.Text = "Subtotal:"
        '
        'SubtotalTextBox
        '
        Me.SubtotalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PurchaseOrderItemBindingSource, "Subtotal", True))
        Me.SubtotalTextBox.Location = New System.Drawing.Point(387, 115)
        Me.SubtotalTextBox.Name = "SubtotalTextBox"
        Me.SubtotalTextBox.ReadOnly = True
        Me.SubtotalTextBox.Size = New System.Drawing.Size(80, 20)
        Me.SubtotalTextBox.TabIndex = 171
        '
        'FreightLabel
        '
        Me.FreightLabel.AutoSize = True
        Me.FreightLabel.Location = New System.Drawing.Point(501, 144)
        Me.FreightLabel.Name = "FreightLabel"
        Me.FreightLabel.Size = New System.Drawing.Size(42, 13)
        Me.FreightLabel.TabIndex = 180
        Me.FreightLabel.Text = "Freight:"
        '
        'FreightTextBox
        '
        Me.FreightTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PurchaseOrderItemBindingSource, "Freight", True) With {.FormattingEnabled = True, .FormatString = "0.00"})
        Me.FreightTextBox.Location = New System.Drawing.Point(549, 141)
        Me.FreightTextBox.Name = "FreightTextBox"
        Me.FreightTextBox.Size = New System.Drawing.Size(80, 20)
        Me.FreightTextBox.TabIndex = 179
        Me.FreightTextBox.Text = "0"
        '
        'MiscChargesLabel
        '
        Me.MiscChargesLabel.AutoSize = True
        Me.MiscChargesLabel.Location = New System.Drawing.Point(307, 144)
        Me.MiscChargesLabel.Name = "MiscChargesLabel"
        Me.MiscChargesLabel.Size = New System.Drawing.Size(74, 13)
        Me.MiscChargesLabel.TabIndex = 178
        Me.MiscChargesLabel.Text = "Misc Charges:"
        '
        'MiscChargesTextBox
        '
        Me.MiscChargesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PurchaseOrderItemBindingSource, "OtherCharges", True) With {.FormattingEnabled = True, .FormatString = "0.00"})
        Me.MiscChargesTextBox.Location = New System.Drawing.Point(387, 141)
        Me.MiscChargesTextBox.Name = "MiscChargesTextBox"
        Me.MiscChargesTextBox.Size = New System.Drawing.Size(80, 20)
        Me.MiscChargesTextBox.TabIndex = 177
        Me.MiscChargesTextBox.Text = "0"
        '
        'TotalLabel
        '
        Me.TotalLabel.AutoSize = True
        Me.TotalLabel.Location = New System.Drawing.Point(509, 170)
        Me.TotalLabel.Name = "TotalLabel"
        Me.TotalLabel.Size = New System.Drawing.Size(34, 13)
        Me.TotalLabel.TabIndex = 184
        Me.TotalLabel.Text = "Total:"
        '
        'TotalTextBox
        '
        Me.TotalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PurchaseOrderItemBindingSource, "Total", True))
        Me.TotalTextBox.Location = New System.Drawing.Point(549, 167)
        Me.TotalTextBox.Name = "TotalTextBox"
        Me.TotalTextBox.ReadOnly = True
        Me.TotalTextBox.Size = New System.Drawing.Size(80, 20)
        Me.TotalTextBox.TabIndex = 183
        '
        'VendorMessageTextBox
        '
        Me.VendorMessageTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PurchaseOrderItemBindingSource, "VendorMessage", True))
        Me.VendorMessageTextBox.Location = New System.Drawing.Point(429, 89)
        Me.VendorMessageTextBox.Name = "VendorMessageTextBox"
        Me.VendorMessageTextBox.Size = New System.Drawing.Size(200, 20)
        Me.VendorMessageTextBox.TabIndex = 185
        '
        'ShipToTextBox
        '
        Me.ShipToTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PurchaseOrderItemBindingSource, "ShipTo", True))
        Me.ShipToTextBox.Location = New System.Drawing.Point(99, 140)
        Me.ShipToTextBox.Name = "ShipToTextBox"
        Me.ShipToTextBox.Size = New System.Drawing.Size(200, 20)
        Me.ShipToTextBox.TabIndex = 186
        '
        'APPurchaseOrderForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(652, 416)
        Me.Controls.Add(Me.ShipToTextBox)
        Me.Controls.Add(Me.VendorMessageTextBox)
        Me.Controls.Add(Me.TotalLabel)
        Me.Controls.Add(Me.TotalTextBox)
        Me.Controls.Add(Me.FreightLabel)
        Me.Controls.Add(Me.FreightTextBox)
        Me.Controls.Add(Me.MiscChargesLabel)
        Me.Controls.Add(Me.MiscChargesTextBox)
        Me.Controls.Add(Me.DiscountLabel)
        Me.Controls.Add(Me.DiscountTextBox)
        Me.Controls.Add(Me.SubtotalLabel)
        Me.Controls.Add(Me.SubtotalTextBox)
        Me.Controls.Add(Me.VendorMessageLabel)
        Me.Controls.Add(Me.TrackingNumberLabel)
        Me.Controls.Add(Me.TrackingNumberTextBox)
        Me.Controls.Add(Me.ReceiveByLabel)
        Me.Controls.Add(Me.ReceiveByDateTimePicker)
        Me.Controls.Add(Me.ShipViaComboBox)
        Me.Controls.Add(Me.ShipViaLabel)
        Me.Controls.Add(Me.ShipToLabel)
        Me.Controls.Add(Me.PONumberLabel)
        Me.Controls.Add(Me.PONumberTextBox)
        Me.Controls.Add(Me.DateLabel)
        Me.Controls.Add(Me.DateDateTimePicker)
        Me.Controls.Add(Me.MemoLabel)
        Me.Controls.Add(Me.MemoTextBox)
        Me.Controls.Add(Me.ClassComboBox)
        Me.Controls.Add(Me.ClassLabel)
        Me.Controls.Add(Me.VendorComboBox)
        Me.Controls.Add(Me.VendorLabel)
        Me.Controls.Add(Me.BillToLabel)
        Me.Controls.Add(Me.BillToTextBox)
        Me.Controls.Add(Me.PurchaseOrderDetailsGroupBox)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "APPurchaseOrderForm"
        Me.Tag = "APPurchaseOrderForm"
        Me.Text = "Purchase Order"
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PurchaseOrderDetailsGroupBox.ResumeLayout(False)
        Me.PurchaseOrderDetailsGroupBox.PerformLayout()
        CType(Me.ItemItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PurchaseOrderDetailsGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PurchaseOrderDetailListBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PurchaseOrderItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents PurchaseOrderDetailsGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents PurchaseOrderDetailsGridView As System.Windows.Forms.DataGridView
    Friend WithEvents RemoveButton As System.Windows.Forms.Button
    Friend WithEvents ClearButton As System.Windows.Forms.Button
    Friend WithEvents AddButton As System.Windows.Forms.Button
    Friend WithEvents ItemLabel As System.Windows.Forms.Label
    Friend WithEvents ItemComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents QuantityLabel As System.Windows.Forms.Label
    Friend WithEvents QuantityTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VendorLabel As System.Windows.Forms.Label
    Friend WithEvents BillToLabel As System.Windows.Forms.Label
    Friend WithEvents BillToTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VendorComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents AmountLabel As System.Windows.Forms.Label
    Friend WithEvents AmountTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RateLabel As System.Windows.Forms.Label
    Friend WithEvents RateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CurrentValueTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents ShipViaComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ShipViaLabel As System.Windows.Forms.Label
    Friend WithEvents ShipToLabel As System.Windows.Forms.Label
    Friend WithEvents PONumberLabel As System.Windows.Forms.Label
    Friend WithEvents PONumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DateLabel As System.Windows.Forms.Label
    Friend WithEvents DateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents MemoLabel As System.Windows.Forms.Label
    Friend WithEvents MemoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ClassComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ClassLabel As System.Windows.Forms.Label
    Friend WithEvents TotalLabel As System.Windows.Forms.Label
    Friend WithEvents TotalTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FreightLabel As System.Windows.Forms.Label
    Friend WithEvents FreightTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MiscChargesLabel As System.Windows.Forms.Label
    Friend WithEvents MiscChargesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DiscountLabel As System.Windows.Forms.Label
    Friend WithEvents DiscountTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SubtotalLabel As System.Windows.Forms.Label
    Friend WithEvents SubtotalTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VendorMessageLabel As System.Windows.Forms.Label
    Friend WithEvents TrackingNumberLabel As System.Windows.Forms.Label
    Friend WithEvents TrackingNumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ReceiveByLabel As System.Windows.Forms.Label
    Friend WithEvents ReceiveByDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents ItemItemBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VendorMessageTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PurchaseOrderItemBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ShipToTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ProjectLabel As System.Windows.Forms.Label
    Friend WithEvents PurchaseOrderDetailListBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProjectComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ItemDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QuantityDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescriptionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AmountDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ImageList As System.Windows.Forms.ImageList
End Class
