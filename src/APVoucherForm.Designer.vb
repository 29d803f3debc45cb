<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class APVoucherForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(APVoucherForm))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.VoucherDetailsGroupBox = New System.Windows.Forms.GroupBox()
        Me.ProjectComboBox = New System.Windows.Forms.ComboBox()
        Me.ProjectLabel = New System.Windows.Forms.Label()
        Me.DescriptionTextBox = New System.Windows.Forms.TextBox()
        Me.DescriptionLabel = New System.Windows.Forms.Label()
        Me.AccountLabel = New System.Windows.Forms.Label()
        Me.AccountComboBox = New System.Windows.Forms.ComboBox()
        Me.AmountLabel = New System.Windows.Forms.Label()
        Me.AmountTextBox = New System.Windows.Forms.TextBox()
        Me.RemoveButton = New System.Windows.Forms.Button()
        Me.ImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.ClearButton = New System.Windows.Forms.Button()
        Me.AddButton = New System.Windows.Forms.Button()
        Me.VoucherDetailsGridView = New System.Windows.Forms.DataGridView()
        Me.AccountDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProjectDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AmountDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MemoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VoucherDetailListBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VoucherItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VendorLabel = New System.Windows.Forms.Label()
        Me.VendorComboBox = New System.Windows.Forms.ComboBox()
        Me.MemoLabel = New System.Windows.Forms.Label()
        Me.MemoTextBox = New System.Windows.Forms.TextBox()
        Me.DateLabel = New System.Windows.Forms.Label()
        Me.DateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.ReferenceNumberLabel = New System.Windows.Forms.Label()
        Me.ReferenceNumberTextBox = New System.Windows.Forms.TextBox()
        Me.TermsComboBox = New System.Windows.Forms.ComboBox()
        Me.TermsLabel = New System.Windows.Forms.Label()
        Me.DueDateLabel = New System.Windows.Forms.Label()
        Me.DueDateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.VendorInvoiceLabel = New System.Windows.Forms.Label()
        Me.DiscountLabel = New System.Windows.Forms.Label()
        Me.DiscountTextBox = New System.Windows.Forms.TextBox()
        Me.SubtotalLabel = New System.Windows.Forms.Label()
        Me.SubtotalTextBox = New System.Windows.Forms.TextBox()
        Me.FreightLabel = New System.Windows.Forms.Label()
        Me.FreightTextBox = New System.Windows.Forms.TextBox()
        Me.MiscChargesLabel = New System.Windows.Forms.Label()
        Me.MiscChargesTextBox = New System.Windows.Forms.TextBox()
        Me.TotalLabel = New System.Windows.Forms.Label()
        Me.TotalTextBox = New System.Windows.Forms.TextBox()
        Me.VendorInvoiceTextBox = New System.Windows.Forms.TextBox()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.VoucherDetailsGroupBox.SuspendLayout()
        CType(Me.VoucherDetailsGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VoucherDetailListBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VoucherItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ErrorProvider
        '
        Me.ErrorProvider.ContainerControl = Me
        '
        'VoucherDetailsGroupBox
        '
        Me.VoucherDetailsGroupBox.Controls.Add(Me.ProjectComboBox)
        Me.VoucherDetailsGroupBox.Controls.Add(Me.ProjectLabel)
        Me.VoucherDetailsGroupBox.Controls.Add(Me.DescriptionTextBox)
        Me.VoucherDetailsGroupBox.Controls.Add(Me.DescriptionLabel)
        Me.VoucherDetailsGroupBox.Controls.Add(Me.AccountLabel)
        Me.VoucherDetailsGroupBox.Controls.Add(Me.AccountComboBox)
        Me.VoucherDetailsGroupBox.Controls.Add(Me.AmountLabel)
        Me.VoucherDetailsGroupBox.Controls.Add(Me.AmountTextBox)
        Me.VoucherDetailsGroupBox.Controls.Add(Me.RemoveButton)
        Me.VoucherDetailsGroupBox.Controls.Add(Me.ClearButton)
        Me.VoucherDetailsGroupBox.Controls.Add(Me.AddButton)
        Me.VoucherDetailsGroupBox.Controls.Add(Me.VoucherDetailsGridView)
        Me.VoucherDetailsGroupBox.Location = New System.Drawing.Point(16, 168)
        Me.VoucherDetailsGroupBox.Name = "VoucherDetailsGroupBox"
        Me.VoucherDetailsGroupBox.Size = New System.Drawing.Size(624, 214)
        Me.VoucherDetailsGroupBox.TabIndex = 124
        Me.VoucherDetailsGroupBox.TabStop = False
        Me.VoucherDetailsGroupBox.Text = "Voucher Details:"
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
        'DescriptionTextBox
        '
        Me.DescriptionTextBox.Location = New System.Drawing.Point(393, 20)
        Me.DescriptionTextBox.Name = "DescriptionTextBox"
        Me.DescriptionTextBox.Size = New System.Drawing.Size(200, 20)
        Me.DescriptionTextBox.TabIndex = 153
        '
        'DescriptionLabel
        '
        Me.DescriptionLabel.AutoSize = True
        Me.DescriptionLabel.Location = New System.Drawing.Point(348, 23)
        Me.DescriptionLabel.Name = "DescriptionLabel"
        Me.DescriptionLabel.Size = New System.Drawing.Size(39, 13)
        Me.DescriptionLabel.TabIndex = 152
        Me.DescriptionLabel.Text = "Memo:"
        '
        'AccountLabel
        '
        Me.AccountLabel.AutoSize = True
        Me.AccountLabel.Location = New System.Drawing.Point(36, 23)
        Me.AccountLabel.Name = "AccountLabel"
        Me.AccountLabel.Size = New System.Drawing.Size(50, 13)
        Me.AccountLabel.TabIndex = 149
        Me.AccountLabel.Text = "Account:"
        '
        'AccountComboBox
        '
        Me.AccountComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AccountComboBox.FormattingEnabled = True
        Me.AccountComboBox.Location = New System.Drawing.Point(92, 19)
        Me.AccountComboBox.Name = "AccountComboBox"
        Me.AccountComboBox.Size = New System.Drawing.Size(200, 21)
        Me.AccountComboBox.TabIndex = 147
        '
        'AmountLabel
        '
        Me.AmountLabel.AutoSize = True
        Me.AmountLabel.Location = New System.Drawing.Point(37, 49)
        Me.AmountLabel.Name = "AmountLabel"
        Me.AmountLabel.Size = New System.Drawing.Size(46, 13)
        Me.AmountLabel.TabIndex = 145
        Me.AmountLabel.Text = "Amount:"
        '
        'AmountTextBox
        '
        Me.AmountTextBox.Location = New System.Drawing.Point(92, 46)
        Me.AmountTextBox.Name = "AmountTextBox"
        Me.AmountTextBox.Size = New System.Drawing.Size(200, 20)
        Me.AmountTextBox.TabIndex = 144
        Me.AmountTextBox.Text = "0"
        '
        'RemoveButton
        '
        Me.RemoveButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RemoveButton.ImageIndex = 1
        Me.RemoveButton.ImageList = Me.ImageList
        Me.RemoveButton.Location = New System.Drawing.Point(204, 72)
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
        Me.ClearButton.Location = New System.Drawing.Point(108, 72)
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
        Me.AddButton.Location = New System.Drawing.Point(12, 72)
        Me.AddButton.Name = "AddButton"
        Me.AddButton.Size = New System.Drawing.Size(90, 23)
        Me.AddButton.TabIndex = 101
        Me.AddButton.Text = "Add"
        Me.AddButton.UseVisualStyleBackColor = True
        '
        'VoucherDetailsGridView
        '
        Me.VoucherDetailsGridView.AutoGenerateColumns = False
        Me.VoucherDetailsGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.VoucherDetailsGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.VoucherDetailsGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.AccountDataGridViewTextBoxColumn, Me.ProjectDataGridViewTextBoxColumn, Me.AmountDataGridViewTextBoxColumn, Me.MemoDataGridViewTextBoxColumn})
        Me.VoucherDetailsGridView.DataSource = Me.VoucherDetailListBindingSource
        Me.VoucherDetailsGridView.Location = New System.Drawing.Point(12, 101)
        Me.VoucherDetailsGridView.MultiSelect = False
        Me.VoucherDetailsGridView.Name = "VoucherDetailsGridView"
        Me.VoucherDetailsGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.VoucherDetailsGridView.Size = New System.Drawing.Size(611, 102)
        Me.VoucherDetailsGridView.TabIndex = 100
        '
        'AccountDataGridViewTextBoxColumn
        '
        Me.AccountDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.AccountDataGridViewTextBoxColumn.DataPropertyName = "Account"
        Me.AccountDataGridViewTextBoxColumn.HeaderText = "Account"
        Me.AccountDataGridViewTextBoxColumn.Name = "AccountDataGridViewTextBoxColumn"
        Me.AccountDataGridViewTextBoxColumn.ReadOnly = True
        Me.AccountDataGridViewTextBoxColumn.Width = 72
        '
        'ProjectDataGridViewTextBoxColumn
        '
        Me.ProjectDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.ProjectDataGridViewTextBoxColumn.DataPropertyName = "Project"
        Me.ProjectDataGridViewTextBoxColumn.HeaderText = "Project"
        Me.ProjectDataGridViewTextBoxColumn.Name = "ProjectDataGridViewTextBoxColumn"
        Me.ProjectDataGridViewTextBoxColumn.ReadOnly = True
        Me.ProjectDataGridViewTextBoxColumn.Width = 65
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
        'MemoDataGridViewTextBoxColumn
        '
        Me.MemoDataGridViewTextBoxColumn.DataPropertyName = "Memo"
        Me.MemoDataGridViewTextBoxColumn.HeaderText = "Memo"
        Me.MemoDataGridViewTextBoxColumn.Name = "MemoDataGridViewTextBoxColumn"
        Me.MemoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'VoucherDetailListBindingSource
        '
        Me.VoucherDetailListBindingSource.DataMember = "VoucherDetailList"
        Me.VoucherDetailListBindingSource.DataSource = Me.VoucherItemBindingSource
        '
        'VoucherItemBindingSource
        '
        Me.VoucherItemBindingSource.DataSource = GetType(ObleVik.MelvatoOnlineWebService.VoucherItem)
        '
        'VendorLabel
        '
        Me.VendorLabel.AutoSize = True
        Me.VendorLabel.Location = New System.Drawing.Point(58, 13)
        Me.VendorLabel.Name = "VendorLabel"
        Me.VendorLabel.Size = New System.Drawing.Size(44, 13)
        Me.VendorLabel.TabIndex = 130
        Me.VendorLabel.Text = "Vendor:"
        '
        'VendorComboBox
        '
        Me.VendorComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.VoucherItemBindingSource, "Vendor", True))
        Me.VendorComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.VendorComboBox.FormattingEnabled = True
        Me.VendorComboBox.Location = New System.Drawing.Point(108, 10)
        Me.VendorComboBox.Name = "VendorComboBox"
        Me.VendorComboBox.Size = New System.Drawing.Size(200, 21)
        Me.VendorComboBox.TabIndex = 148
        '
        'MemoLabel
        '
        Me.MemoLabel.AutoSize = True
        Me.MemoLabel.Location = New System.Drawing.Point(384, 64)
        Me.MemoLabel.Name = "MemoLabel"
        Me.MemoLabel.Size = New System.Drawing.Size(39, 13)
        Me.MemoLabel.TabIndex = 154
        Me.MemoLabel.Text = "Memo:"
        '
        'MemoTextBox
        '
        Me.MemoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherItemBindingSource, "Memo", True))
        Me.MemoTextBox.Location = New System.Drawing.Point(429, 61)
        Me.MemoTextBox.Name = "MemoTextBox"
        Me.MemoTextBox.Size = New System.Drawing.Size(200, 20)
        Me.MemoTextBox.TabIndex = 153
        '
        'DateLabel
        '
        Me.DateLabel.AutoSize = True
        Me.DateLabel.Location = New System.Drawing.Point(390, 13)
        Me.DateLabel.Name = "DateLabel"
        Me.DateLabel.Size = New System.Drawing.Size(33, 13)
        Me.DateLabel.TabIndex = 156
        Me.DateLabel.Text = "Date:"
        '
        'DateDateTimePicker
        '
        Me.DateDateTimePicker.CustomFormat = ""
        Me.DateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.VoucherItemBindingSource, "VoucherDate", True))
        Me.DateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateDateTimePicker.Location = New System.Drawing.Point(429, 9)
        Me.DateDateTimePicker.Name = "DateDateTimePicker"
        Me.DateDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.DateDateTimePicker.TabIndex = 155
        Me.DateDateTimePicker.Value = New Date(2007, 4, 16, 0, 0, 0, 0)
        '
        'ReferenceNumberLabel
        '
        Me.ReferenceNumberLabel.AutoSize = True
        Me.ReferenceNumberLabel.Location = New System.Drawing.Point(2, 40)
        Me.ReferenceNumberLabel.Name = "ReferenceNumberLabel"
        Me.ReferenceNumberLabel.Size = New System.Drawing.Size(100, 13)
        Me.ReferenceNumberLabel.TabIndex = 160
        Me.ReferenceNumberLabel.Text = "Reference Number:"
        '
        'ReferenceNumberTextBox
        '
        Me.ReferenceNumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherItemBindingSource, "Reference", True))
        Me.ReferenceNumberTextBox.Location = New System.Drawing.Point(108, 37)
        Me.ReferenceNumberTextBox.Name = "ReferenceNumberTextBox"
        Me.ReferenceNumberTextBox.ReadOnly = True
        Me.ReferenceNumberTextBox.Size = New System.Drawing.Size(200, 20)
        Me.ReferenceNumberTextBox.TabIndex = 159
        '
        'TermsComboBox
        '
        Me.TermsComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.VoucherItemBindingSource, "Term", True))
        Me.TermsComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TermsComboBox.FormattingEnabled = True
        Me.TermsComboBox.Location = New System.Drawing.Point(108, 63)
        Me.TermsComboBox.Name = "TermsComboBox"
        Me.TermsComboBox.Size = New System.Drawing.Size(200, 21)
        Me.TermsComboBox.TabIndex = 164
        '
        'TermsLabel
        '
        Me.TermsLabel.AutoSize = True
        Me.TermsLabel.Location = New System.Drawing.Point(63, 66)
        Me.TermsLabel.Name = "TermsLabel"
        Me.TermsLabel.Size = New System.Drawing.Size(39, 13)
        Me.TermsLabel.TabIndex = 163
        Me.TermsLabel.Text = "Terms:"
        '
        'DueDateLabel
        '
        Me.DueDateLabel.AutoSize = True
        Me.DueDateLabel.Location = New System.Drawing.Point(367, 39)
        Me.DueDateLabel.Name = "DueDateLabel"
        Me.DueDateLabel.Size = New System.Drawing.Size(56, 13)
        Me.DueDateLabel.TabIndex = 166
        Me.DueDateLabel.Text = "Due Date:"
        '
        'DueDateDateTimePicker
        '
        Me.DueDateDateTimePicker.CustomFormat = ""
        Me.DueDateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.VoucherItemBindingSource, "DueDate", True))
        Me.DueDateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DueDateDateTimePicker.Location = New System.Drawing.Point(429, 35)
        Me.DueDateDateTimePicker.Name = "DueDateDateTimePicker"
        Me.DueDateDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.DueDateDateTimePicker.TabIndex = 165
        Me.DueDateDateTimePicker.Value = New Date(2007, 4, 16, 0, 0, 0, 0)
        '
        'VendorInvoiceLabel
        '
        Me.VendorInvoiceLabel.AutoSize = True
        Me.VendorInvoiceLabel.Location = New System.Drawing.Point(20, 93)
        Me.VendorInvoiceLabel.Name = "VendorInvoiceLabel"
        Me.VendorInvoiceLabel.Size = New System.Drawing.Size(82, 13)
        Me.VendorInvoiceLabel.TabIndex = 169
        Me.VendorInvoiceLabel.Text = "Vendor Invoice:"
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
        Me.DiscountTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherItemBindingSource, "Discount", True) With {.FormattingEnabled = True, .FormatString = "0.00"})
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
        Me.SubtotalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherItemBindingSource, "Subtotal", True))
        Me.SubtotalTextBox.Location = New System.Drawing.Point(387, 90)
        Me.SubtotalTextBox.Name = "SubtotalTextBox"
        Me.SubtotalTextBox.ReadOnly = True
        Me.SubtotalTextBox.Size = New System.Drawing.Size(80, 20)
        Me.SubtotalTextBox.TabIndex = 171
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
        Me.FreightTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherItemBindingSource, "Freight", True) With {.FormattingEnabled = True, .FormatString = "0.00"})
        Me.FreightTextBox.Location = New System.Drawing.Point(549, 116)
        Me.FreightTextBox.Name = "FreightTextBox"
        Me.FreightTextBox.Size = New System.Drawing.Size(80, 20)
        Me.FreightTextBox.TabIndex = 179
        Me.FreightTextBox.Text = "0"
        '
        'MiscChargesLabel
        '
        Me.MiscChargesLabel.AutoSize = True
        Me.MiscChargesLabel.Location = New System.Drawing.Point(307, 119)
        Me.MiscChargesLabel.Name = "MiscChargesLabel"
        Me.MiscChargesLabel.Size = New System.Drawing.Size(74, 13)
        Me.MiscChargesLabel.TabIndex = 178
        Me.MiscChargesLabel.Text = "Misc Charges:"
        '
        'MiscChargesTextBox
        '
        Me.MiscChargesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherItemBindingSource, "OtherCharges", True) With {.FormattingEnabled = True, .FormatString = "0.00"})
        Me.MiscChargesTextBox.Location = New System.Drawing.Point(387, 116)
        Me.MiscChargesTextBox.Name = "MiscChargesTextBox"
        Me.MiscChargesTextBox.Size = New System.Drawing.Size(80, 20)
        Me.MiscChargesTextBox.TabIndex = 177
        Me.MiscChargesTextBox.Text = "0"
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
        Me.TotalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherItemBindingSource, "Amount", True))
        Me.TotalTextBox.Location = New System.Drawing.Point(549, 142)
        Me.TotalTextBox.Name = "TotalTextBox"
        Me.TotalTextBox.ReadOnly = True
        Me.TotalTextBox.Size = New System.Drawing.Size(80, 20)
        Me.TotalTextBox.TabIndex = 183
        '
        'VendorInvoiceTextBox
        '
        Me.VendorInvoiceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherItemBindingSource, "VendorInvoice", True))
        Me.VendorInvoiceTextBox.Location = New System.Drawing.Point(108, 90)
        Me.VendorInvoiceTextBox.Name = "VendorInvoiceTextBox"
        Me.VendorInvoiceTextBox.Size = New System.Drawing.Size(200, 20)
        Me.VendorInvoiceTextBox.TabIndex = 185
        '
        'APVoucherForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(652, 390)
        Me.Controls.Add(Me.VendorInvoiceTextBox)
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
        Me.Controls.Add(Me.VendorInvoiceLabel)
        Me.Controls.Add(Me.DueDateLabel)
        Me.Controls.Add(Me.DueDateDateTimePicker)
        Me.Controls.Add(Me.TermsComboBox)
        Me.Controls.Add(Me.TermsLabel)
        Me.Controls.Add(Me.ReferenceNumberLabel)
        Me.Controls.Add(Me.ReferenceNumberTextBox)
        Me.Controls.Add(Me.DateLabel)
        Me.Controls.Add(Me.DateDateTimePicker)
        Me.Controls.Add(Me.MemoLabel)
        Me.Controls.Add(Me.MemoTextBox)
        Me.Controls.Add(Me.VendorComboBox)
        Me.Controls.Add(Me.VendorLabel)
        Me.Controls.Add(Me.VoucherDetailsGroupBox)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "APVoucherForm"
        Me.Tag = "APVoucherForm"
        Me.Text = "Voucher"
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.VoucherDetailsGroupBox.ResumeLayout(False)
        Me.VoucherDetailsGroupBox.PerformLayout()
        CType(Me.VoucherDetailsGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VoucherDetailListBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VoucherItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents VoucherDetailsGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents VoucherDetailsGridView As System.Windows.Forms.DataGridView
    Friend WithEvents RemoveButton As System.Windows.Forms.Button
    Friend WithEvents ClearButton As System.Windows.Forms.Button
    Friend WithEvents AddButton As System.Windows.Forms.Button
    Friend WithEvents AccountLabel As System.Windows.Forms.Label
    Friend WithEvents AccountComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents AmountLabel As System.Windows.Forms.Label
    Friend WithEvents AmountTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VendorLabel As System.Windows.Forms.Label
    Friend WithEvents VendorComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents DescriptionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents TermsComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents TermsLabel As System.Windows.Forms.Label
    Friend WithEvents ReferenceNumberLabel As System.Windows.Forms.Label
    Friend WithEvents ReferenceNumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DateLabel As System.Windows.Forms.Label
    Friend WithEvents DateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents MemoLabel As System.Windows.Forms.Label
    Friend WithEvents MemoTextBox As System.Windows.Forms.TextBox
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
    Friend WithEvents VendorInvoiceLabel As System.Windows.Forms.Label
    Friend WithEvents DueDateLabel As System.Windows.Forms.Label
    Friend WithEvents DueDateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents VendorInvoiceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ProjectLabel As System.Windows.Forms.Label
    Friend WithEvents ProjectComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents VoucherItemBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VoucherDetailListBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AccountDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProjectDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AmountDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MemoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ImageList As System.Windows.Forms.ImageList
End Class
