<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ARPaymentForm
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
        Dim CheckedDataGridViewCellStyle As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim TextboxAmountDataGridViewCellStyle As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim CustomerChangeDateDataGridViewCellStyle As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ARPaymentForm))
        Me.ErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.CustomerBalanceLabel = New System.Windows.Forms.Label
        Me.CustomerBalanceTextBox = New System.Windows.Forms.TextBox
        Me.CustomerLabel = New System.Windows.Forms.Label
        Me.CustomerComboBox = New System.Windows.Forms.ComboBox
        Me.PaymentItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MemoLabel = New System.Windows.Forms.Label
        Me.MemoTextBox = New System.Windows.Forms.TextBox
        Me.DateLabel = New System.Windows.Forms.Label
        Me.DateDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.PaymentAmountLabel = New System.Windows.Forms.Label
        Me.PaymentAmountTextBox = New System.Windows.Forms.TextBox
        Me.ReferenceLabel = New System.Windows.Forms.Label
        Me.ReferenceTextBox = New System.Windows.Forms.TextBox
        Me.ApplyExistingCreditsTextBox = New System.Windows.Forms.TextBox
        Me.PaymentMethodComboBox = New System.Windows.Forms.ComboBox
        Me.PaymentMethodLabel = New System.Windows.Forms.Label
        Me.ApplyExistingCreditsCheckBox = New System.Windows.Forms.CheckBox
        Me.ApplyExistingCreditsLabel = New System.Windows.Forms.Label
        Me.TotalAppliedLabel = New System.Windows.Forms.Label
        Me.TotalAppliedTextBox = New System.Windows.Forms.TextBox
        Me.CheckNumberLabel = New System.Windows.Forms.Label
        Me.CheckNumberTextBox = New System.Windows.Forms.TextBox
        Me.CreditCardNumberLabel = New System.Windows.Forms.Label
        Me.CreditCardNumberTextBox = New System.Windows.Forms.TextBox
        Me.CardExpiresLabel = New System.Windows.Forms.Label
        Me.CardExpiresDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.NameOnCardLabel = New System.Windows.Forms.Label
        Me.NameOnCardTextBox = New System.Windows.Forms.TextBox
        Me.CardZipCodeLabel = New System.Windows.Forms.Label
        Me.CardZipCodeTextBox = New System.Windows.Forms.TextBox
        Me.CardApprovedLabel = New System.Windows.Forms.Label
        Me.CardApprovedCheckBox = New System.Windows.Forms.CheckBox
        Me.DepositToComboBox = New System.Windows.Forms.ComboBox
        Me.DepositToLabel = New System.Windows.Forms.Label
        Me.UnappliedAmountLabel = New System.Windows.Forms.Label
        Me.UnappliedAmountTextBox = New System.Windows.Forms.TextBox
        Me.TotalToApplyLabel = New System.Windows.Forms.Label
        Me.TotalToApplyTextBox = New System.Windows.Forms.TextBox
        Me.CustomerInvoicesGroupBox = New System.Windows.Forms.GroupBox
        Me.PaymentDetailsDataGridView = New System.Windows.Forms.DataGridView
        Me.CheckedDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.FIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ToPayDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TextboxAmountDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PaymentDetailListBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaymentItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CustomerInvoicesGroupBox.SuspendLayout()
        CType(Me.PaymentDetailsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaymentDetailListBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ErrorProvider
        '
        Me.ErrorProvider.ContainerControl = Me
        '
        'CustomerBalanceLabel
        '
        Me.CustomerBalanceLabel.AutoSize = True
        Me.CustomerBalanceLabel.Location = New System.Drawing.Point(17, 39)
        Me.CustomerBalanceLabel.Name = "CustomerBalanceLabel"
        Me.CustomerBalanceLabel.Size = New System.Drawing.Size(96, 13)
        Me.CustomerBalanceLabel.TabIndex = 128
        Me.CustomerBalanceLabel.Text = "Customer Balance:"
        '
        'CustomerBalanceTextBox
        '
        Me.CustomerBalanceTextBox.Location = New System.Drawing.Point(119, 36)
        Me.CustomerBalanceTextBox.Name = "CustomerBalanceTextBox"
        Me.CustomerBalanceTextBox.ReadOnly = True
        Me.CustomerBalanceTextBox.Size = New System.Drawing.Size(200, 20)
        Me.CustomerBalanceTextBox.TabIndex = 127
        '
        'CustomerLabel
        '
        Me.CustomerLabel.AutoSize = True
        Me.CustomerLabel.Location = New System.Drawing.Point(59, 13)
        Me.CustomerLabel.Name = "CustomerLabel"
        Me.CustomerLabel.Size = New System.Drawing.Size(54, 13)
        Me.CustomerLabel.TabIndex = 130
        Me.CustomerLabel.Text = "Customer:"
        '
        'CustomerComboBox
        '
        Me.CustomerComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.PaymentItemBindingSource, "Customer", True))
        Me.CustomerComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CustomerComboBox.FormattingEnabled = True
        Me.CustomerComboBox.Location = New System.Drawing.Point(119, 10)
        Me.CustomerComboBox.Name = "CustomerComboBox"
        Me.CustomerComboBox.Size = New System.Drawing.Size(200, 21)
        Me.CustomerComboBox.TabIndex = 148
        '
        'PaymentItemBindingSource
        '
        Me.PaymentItemBindingSource.DataSource = GetType(ObleVik.MelvatoOnlineWebService.PaymentItem)
        '
        'MemoLabel
        '
        Me.MemoLabel.AutoSize = True
        Me.MemoLabel.Location = New System.Drawing.Point(74, 143)
        Me.MemoLabel.Name = "MemoLabel"
        Me.MemoLabel.Size = New System.Drawing.Size(39, 13)
        Me.MemoLabel.TabIndex = 154
        Me.MemoLabel.Text = "Memo:"
        '
        'MemoTextBox
        '
        Me.MemoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PaymentItemBindingSource, "Memo", True))
        Me.MemoTextBox.Location = New System.Drawing.Point(119, 140)
        Me.MemoTextBox.Name = "MemoTextBox"
        Me.MemoTextBox.Size = New System.Drawing.Size(200, 20)
        Me.MemoTextBox.TabIndex = 153
        '
        'DateLabel
        '
        Me.DateLabel.AutoSize = True
        Me.DateLabel.Location = New System.Drawing.Point(80, 92)
        Me.DateLabel.Name = "DateLabel"
        Me.DateLabel.Size = New System.Drawing.Size(33, 13)
        Me.DateLabel.TabIndex = 156
        Me.DateLabel.Text = "Date:"
        '
        'DateDateTimePicker
        '
        Me.DateDateTimePicker.CustomFormat = ""
        Me.DateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PaymentItemBindingSource, "PaymentDate", True))
        Me.DateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateDateTimePicker.Location = New System.Drawing.Point(119, 88)
        Me.DateDateTimePicker.Name = "DateDateTimePicker"
        Me.DateDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.DateDateTimePicker.TabIndex = 155
        Me.DateDateTimePicker.Value = New Date(2007, 4, 16, 0, 0, 0, 0)
        '
        'PaymentAmountLabel
        '
        Me.PaymentAmountLabel.AutoSize = True
        Me.PaymentAmountLabel.Location = New System.Drawing.Point(23, 65)
        Me.PaymentAmountLabel.Name = "PaymentAmountLabel"
        Me.PaymentAmountLabel.Size = New System.Drawing.Size(90, 13)
        Me.PaymentAmountLabel.TabIndex = 158
        Me.PaymentAmountLabel.Text = "Payment Amount:"
        '
        'PaymentAmountTextBox
        '
        Me.PaymentAmountTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PaymentItemBindingSource, "PaymentAmount", True))
        Me.PaymentAmountTextBox.Location = New System.Drawing.Point(119, 62)
        Me.PaymentAmountTextBox.Name = "PaymentAmountTextBox"
        Me.PaymentAmountTextBox.ReadOnly = True
        Me.PaymentAmountTextBox.Size = New System.Drawing.Size(200, 20)
        Me.PaymentAmountTextBox.TabIndex = 157
        '
        'ReferenceLabel
        '
        Me.ReferenceLabel.AutoSize = True
        Me.ReferenceLabel.Location = New System.Drawing.Point(53, 169)
        Me.ReferenceLabel.Name = "ReferenceLabel"
        Me.ReferenceLabel.Size = New System.Drawing.Size(60, 13)
        Me.ReferenceLabel.TabIndex = 160
        Me.ReferenceLabel.Text = "Reference:"
        '
        'ReferenceTextBox
        '
        Me.ReferenceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PaymentItemBindingSource, "Reference", True))
        Me.ReferenceTextBox.Location = New System.Drawing.Point(119, 166)
        Me.ReferenceTextBox.Name = "ReferenceTextBox"
        Me.ReferenceTextBox.ReadOnly = True
        Me.ReferenceTextBox.Size = New System.Drawing.Size(200, 20)
        Me.ReferenceTextBox.TabIndex = 159
        '
        'ApplyExistingCreditsTextBox
        '
        Me.ApplyExistingCreditsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PaymentItemBindingSource, "Apply", True))
        Me.ApplyExistingCreditsTextBox.Location = New System.Drawing.Point(140, 189)
        Me.ApplyExistingCreditsTextBox.Name = "ApplyExistingCreditsTextBox"
        Me.ApplyExistingCreditsTextBox.ReadOnly = True
        Me.ApplyExistingCreditsTextBox.Size = New System.Drawing.Size(179, 20)
        Me.ApplyExistingCreditsTextBox.TabIndex = 167
        '
        'PaymentMethodComboBox
        '
        Me.PaymentMethodComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.PaymentItemBindingSource, "PaymentMethod", True))
        Me.PaymentMethodComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PaymentMethodComboBox.FormattingEnabled = True
        Me.PaymentMethodComboBox.Location = New System.Drawing.Point(119, 114)
        Me.PaymentMethodComboBox.Name = "PaymentMethodComboBox"
        Me.PaymentMethodComboBox.Size = New System.Drawing.Size(200, 21)
        Me.PaymentMethodComboBox.TabIndex = 170
        '
        'PaymentMethodLabel
        '
        Me.PaymentMethodLabel.AutoSize = True
        Me.PaymentMethodLabel.Location = New System.Drawing.Point(23, 117)
        Me.PaymentMethodLabel.Name = "PaymentMethodLabel"
        Me.PaymentMethodLabel.Size = New System.Drawing.Size(90, 13)
        Me.PaymentMethodLabel.TabIndex = 169
        Me.PaymentMethodLabel.Text = "Payment Method:"
        '
        'ApplyExistingCreditsCheckBox
        '
        Me.ApplyExistingCreditsCheckBox.AutoSize = True
        Me.ApplyExistingCreditsCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.PaymentItemBindingSource, "ApplyExistingCredits", True))
        Me.ApplyExistingCreditsCheckBox.Location = New System.Drawing.Point(119, 192)
        Me.ApplyExistingCreditsCheckBox.Name = "ApplyExistingCreditsCheckBox"
        Me.ApplyExistingCreditsCheckBox.Size = New System.Drawing.Size(15, 14)
        Me.ApplyExistingCreditsCheckBox.TabIndex = 185
        Me.ApplyExistingCreditsCheckBox.UseVisualStyleBackColor = True
        '
        'ApplyExistingCreditsLabel
        '
        Me.ApplyExistingCreditsLabel.AutoSize = True
        Me.ApplyExistingCreditsLabel.Location = New System.Drawing.Point(3, 192)
        Me.ApplyExistingCreditsLabel.Name = "ApplyExistingCreditsLabel"
        Me.ApplyExistingCreditsLabel.Size = New System.Drawing.Size(110, 13)
        Me.ApplyExistingCreditsLabel.TabIndex = 186
        Me.ApplyExistingCreditsLabel.Text = "Apply Existing Credits:"
        '
        'TotalAppliedLabel
        '
        Me.TotalAppliedLabel.AutoSize = True
        Me.TotalAppliedLabel.Location = New System.Drawing.Point(41, 218)
        Me.TotalAppliedLabel.Name = "TotalAppliedLabel"
        Me.TotalAppliedLabel.Size = New System.Drawing.Size(72, 13)
        Me.TotalAppliedLabel.TabIndex = 188
        Me.TotalAppliedLabel.Text = "Total Applied:"
        '
        'TotalAppliedTextBox
        '
        Me.TotalAppliedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PaymentItemBindingSource, "TotalApplied", True))
        Me.TotalAppliedTextBox.Location = New System.Drawing.Point(119, 215)
        Me.TotalAppliedTextBox.Name = "TotalAppliedTextBox"
        Me.TotalAppliedTextBox.ReadOnly = True
        Me.TotalAppliedTextBox.Size = New System.Drawing.Size(200, 20)
        Me.TotalAppliedTextBox.TabIndex = 187
        '
        'CheckNumberLabel
        '
        Me.CheckNumberLabel.AutoSize = True
        Me.CheckNumberLabel.Location = New System.Drawing.Point(342, 13)
        Me.CheckNumberLabel.Name = "CheckNumberLabel"
        Me.CheckNumberLabel.Size = New System.Drawing.Size(81, 13)
        Me.CheckNumberLabel.TabIndex = 190
        Me.CheckNumberLabel.Text = "Check Number:"
        '
        'CheckNumberTextBox
        '
        Me.CheckNumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PaymentItemBindingSource, "CheckNo", True))
        Me.CheckNumberTextBox.Location = New System.Drawing.Point(429, 10)
        Me.CheckNumberTextBox.Name = "CheckNumberTextBox"
        Me.CheckNumberTextBox.Size = New System.Drawing.Size(200, 20)
        Me.CheckNumberTextBox.TabIndex = 189
        '
        'CreditCardNumberLabel
        '
        Me.CreditCardNumberLabel.AutoSize = True
        Me.CreditCardNumberLabel.Location = New System.Drawing.Point(321, 39)
        Me.CreditCardNumberLabel.Name = "CreditCardNumberLabel"
        Me.CreditCardNumberLabel.Size = New System.Drawing.Size(102, 13)
        Me.CreditCardNumberLabel.TabIndex = 192
        Me.CreditCardNumberLabel.Text = "Credit Card Number:"
        '
        'CreditCardNumberTextBox
        '
        Me.CreditCardNumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PaymentItemBindingSource, "CreditCardNo", True))
        Me.CreditCardNumberTextBox.Location = New System.Drawing.Point(429, 36)
        Me.CreditCardNumberTextBox.Name = "CreditCardNumberTextBox"
        Me.CreditCardNumberTextBox.Size = New System.Drawing.Size(200, 20)
        Me.CreditCardNumberTextBox.TabIndex = 191
        '
        'CardExpiresLabel
        '
        Me.CardExpiresLabel.AutoSize = True
        Me.CardExpiresLabel.Location = New System.Drawing.Point(354, 66)
        Me.CardExpiresLabel.Name = "CardExpiresLabel"
        Me.CardExpiresLabel.Size = New System.Drawing.Size(69, 13)
        Me.CardExpiresLabel.TabIndex = 194
        Me.CardExpiresLabel.Text = "Card Expires:"
        '
        'CardExpiresDateTimePicker
        '
        Me.CardExpiresDateTimePicker.CustomFormat = ""
        Me.CardExpiresDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PaymentItemBindingSource, "CardExpires", True))
        Me.CardExpiresDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.CardExpiresDateTimePicker.Location = New System.Drawing.Point(429, 62)
        Me.CardExpiresDateTimePicker.Name = "CardExpiresDateTimePicker"
        Me.CardExpiresDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.CardExpiresDateTimePicker.TabIndex = 193
        Me.CardExpiresDateTimePicker.Value = New Date(2007, 4, 16, 0, 0, 0, 0)
        '
        'NameOnCardLabel
        '
        Me.NameOnCardLabel.AutoSize = True
        Me.NameOnCardLabel.Location = New System.Drawing.Point(343, 92)
        Me.NameOnCardLabel.Name = "NameOnCardLabel"
        Me.NameOnCardLabel.Size = New System.Drawing.Size(80, 13)
        Me.NameOnCardLabel.TabIndex = 196
        Me.NameOnCardLabel.Text = "Name On Card:"
        '
        'NameOnCardTextBox
        '
        Me.NameOnCardTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PaymentItemBindingSource, "NameOnCard", True))
        Me.NameOnCardTextBox.Location = New System.Drawing.Point(429, 88)
        Me.NameOnCardTextBox.Name = "NameOnCardTextBox"
        Me.NameOnCardTextBox.Size = New System.Drawing.Size(200, 20)
        Me.NameOnCardTextBox.TabIndex = 195
        '
        'CardZipCodeLabel
        '
        Me.CardZipCodeLabel.AutoSize = True
        Me.CardZipCodeLabel.Location = New System.Drawing.Point(345, 117)
        Me.CardZipCodeLabel.Name = "CardZipCodeLabel"
        Me.CardZipCodeLabel.Size = New System.Drawing.Size(78, 13)
        Me.CardZipCodeLabel.TabIndex = 198
        Me.CardZipCodeLabel.Text = "Card Zip Code:"
        '
        'CardZipCodeTextBox
        '
        Me.CardZipCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PaymentItemBindingSource, "CardZipCode", True))
        Me.CardZipCodeTextBox.Location = New System.Drawing.Point(429, 114)
        Me.CardZipCodeTextBox.Name = "CardZipCodeTextBox"
        Me.CardZipCodeTextBox.Size = New System.Drawing.Size(200, 20)
        Me.CardZipCodeTextBox.TabIndex = 197
        '
        'CardApprovedLabel
        '
        Me.CardApprovedLabel.AutoSize = True
        Me.CardApprovedLabel.Location = New System.Drawing.Point(342, 143)
        Me.CardApprovedLabel.Name = "CardApprovedLabel"
        Me.CardApprovedLabel.Size = New System.Drawing.Size(81, 13)
        Me.CardApprovedLabel.TabIndex = 200
        Me.CardApprovedLabel.Text = "Card Approved:"
        '
        'CardApprovedCheckBox
        '
        Me.CardApprovedCheckBox.AutoSize = True
        Me.CardApprovedCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.PaymentItemBindingSource, "CardApproved", True))
        Me.CardApprovedCheckBox.Location = New System.Drawing.Point(429, 143)
        Me.CardApprovedCheckBox.Name = "CardApprovedCheckBox"
        Me.CardApprovedCheckBox.Size = New System.Drawing.Size(15, 14)
        Me.CardApprovedCheckBox.TabIndex = 199
        Me.CardApprovedCheckBox.UseVisualStyleBackColor = True
        '
        'DepositToComboBox
        '
        Me.DepositToComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.PaymentItemBindingSource, "Account", True))
        Me.DepositToComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DepositToComboBox.FormattingEnabled = True
        Me.DepositToComboBox.Location = New System.Drawing.Point(429, 163)
        Me.DepositToComboBox.Name = "DepositToComboBox"
        Me.DepositToComboBox.Size = New System.Drawing.Size(200, 21)
        Me.DepositToComboBox.TabIndex = 202
        '
        'DepositToLabel
        '
        Me.DepositToLabel.AutoSize = True
        Me.DepositToLabel.Location = New System.Drawing.Point(361, 166)
        Me.DepositToLabel.Name = "DepositToLabel"
        Me.DepositToLabel.Size = New System.Drawing.Size(62, 13)
        Me.DepositToLabel.TabIndex = 201
        Me.DepositToLabel.Text = "Deposit To:"
        '
        'UnappliedAmountLabel
        '
        Me.UnappliedAmountLabel.AutoSize = True
        Me.UnappliedAmountLabel.Location = New System.Drawing.Point(326, 218)
        Me.UnappliedAmountLabel.Name = "UnappliedAmountLabel"
        Me.UnappliedAmountLabel.Size = New System.Drawing.Size(97, 13)
        Me.UnappliedAmountLabel.TabIndex = 206
        Me.UnappliedAmountLabel.Text = "Unapplied Amount:"
        '
        'UnappliedAmountTextBox
        '
        Me.UnappliedAmountTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PaymentItemBindingSource, "UnappliedAmount", True))
        Me.UnappliedAmountTextBox.Location = New System.Drawing.Point(429, 215)
        Me.UnappliedAmountTextBox.Name = "UnappliedAmountTextBox"
        Me.UnappliedAmountTextBox.ReadOnly = True
        Me.UnappliedAmountTextBox.Size = New System.Drawing.Size(200, 20)
        Me.UnappliedAmountTextBox.TabIndex = 205
        '
        'TotalToApplyLabel
        '
        Me.TotalToApplyLabel.AutoSize = True
        Me.TotalToApplyLabel.Location = New System.Drawing.Point(344, 192)
        Me.TotalToApplyLabel.Name = "TotalToApplyLabel"
        Me.TotalToApplyLabel.Size = New System.Drawing.Size(79, 13)
        Me.TotalToApplyLabel.TabIndex = 204
        Me.TotalToApplyLabel.Text = "Total To Apply:"
        '
        'TotalToApplyTextBox
        '
        Me.TotalToApplyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PaymentItemBindingSource, "TotalToApply", True))
        Me.TotalToApplyTextBox.Location = New System.Drawing.Point(429, 189)
        Me.TotalToApplyTextBox.Name = "TotalToApplyTextBox"
        Me.TotalToApplyTextBox.ReadOnly = True
        Me.TotalToApplyTextBox.Size = New System.Drawing.Size(200, 20)
        Me.TotalToApplyTextBox.TabIndex = 203
        '
        'CustomerInvoicesGroupBox
        '
        Me.CustomerInvoicesGroupBox.Controls.Add(Me.PaymentDetailsDataGridView)
        Me.CustomerInvoicesGroupBox.Location = New System.Drawing.Point(16, 241)
        Me.CustomerInvoicesGroupBox.Name = "CustomerInvoicesGroupBox"
        Me.CustomerInvoicesGroupBox.Size = New System.Drawing.Size(624, 246)
        Me.CustomerInvoicesGroupBox.TabIndex = 124
        Me.CustomerInvoicesGroupBox.TabStop = False
        Me.CustomerInvoicesGroupBox.Text = "Customer Invoices:"
        '
        'PaymentDetailsDataGridView
        '
        Me.PaymentDetailsDataGridView.AutoGenerateColumns = False
        Me.PaymentDetailsDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.PaymentDetailsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PaymentDetailsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CheckedDataGridViewCheckBoxColumn, Me.FIDDataGridViewTextBoxColumn, Me.FDateDataGridViewTextBoxColumn, Me.ToPayDataGridViewTextBoxColumn, Me.TextboxAmountDataGridViewTextBoxColumn})
        Me.PaymentDetailsDataGridView.DataSource = Me.PaymentDetailListBindingSource
        Me.PaymentDetailsDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PaymentDetailsDataGridView.Location = New System.Drawing.Point(3, 16)
        Me.PaymentDetailsDataGridView.MultiSelect = False
        Me.PaymentDetailsDataGridView.Name = "PaymentDetailsDataGridView"
        Me.PaymentDetailsDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.PaymentDetailsDataGridView.Size = New System.Drawing.Size(618, 227)
        Me.PaymentDetailsDataGridView.TabIndex = 101
        '
        'CheckedDataGridViewCheckBoxColumn
        '
        Me.CheckedDataGridViewCheckBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.CheckedDataGridViewCheckBoxColumn.DataPropertyName = "Checked"
        Me.CheckedDataGridViewCheckBoxColumn.HeaderText = "Pay"
        Me.CheckedDataGridViewCheckBoxColumn.Name = "CheckedDataGridViewCheckBoxColumn"
        Me.CheckedDataGridViewCheckBoxColumn.Width = 31
        '
        'FIDDataGridViewTextBoxColumn
        '
        Me.FIDDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.FIDDataGridViewTextBoxColumn.DataPropertyName = "FID"
        Me.FIDDataGridViewTextBoxColumn.HeaderText = "Invoice"
        Me.FIDDataGridViewTextBoxColumn.Name = "FIDDataGridViewTextBoxColumn"
        Me.FIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.FIDDataGridViewTextBoxColumn.Width = 67
        '
        'FDateDataGridViewTextBoxColumn
        '
        Me.FDateDataGridViewTextBoxColumn.DataPropertyName = "FDate"
        CustomerChangeDateDataGridViewCellStyle.Format = "MM/dd/yyyy"
        Me.FDateDataGridViewTextBoxColumn.DefaultCellStyle = CustomerChangeDateDataGridViewCellStyle
        Me.FDateDataGridViewTextBoxColumn.HeaderText = "Date"
        Me.FDateDataGridViewTextBoxColumn.Name = "FDateDataGridViewTextBoxColumn"
        Me.FDateDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ToPayDataGridViewTextBoxColumn
        '
        Me.ToPayDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.ToPayDataGridViewTextBoxColumn.DataPropertyName = "ToPay"
        CheckedDataGridViewCellStyle.Format = "0.00 USD"
        CheckedDataGridViewCellStyle.NullValue = "0.00 USD"
        Me.ToPayDataGridViewTextBoxColumn.DefaultCellStyle = CheckedDataGridViewCellStyle
        Me.ToPayDataGridViewTextBoxColumn.HeaderText = "Payment Amount"
        Me.ToPayDataGridViewTextBoxColumn.Name = "ToPayDataGridViewTextBoxColumn"
        Me.ToPayDataGridViewTextBoxColumn.ReadOnly = True
        Me.ToPayDataGridViewTextBoxColumn.Width = 103
        '
        'TextboxAmountDataGridViewTextBoxColumn
        '
        Me.TextboxAmountDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TextboxAmountDataGridViewTextBoxColumn.DataPropertyName = "TextboxAmount"
        TextboxAmountDataGridViewCellStyle.Format = "0.00 USD"
        TextboxAmountDataGridViewCellStyle.NullValue = "0.00 USD"
        Me.TextboxAmountDataGridViewTextBoxColumn.DefaultCellStyle = TextboxAmountDataGridViewCellStyle
        Me.TextboxAmountDataGridViewTextBoxColumn.HeaderText = "Amount To Pay"
        Me.TextboxAmountDataGridViewTextBoxColumn.Name = "TextboxAmountDataGridViewTextBoxColumn"
        Me.TextboxAmountDataGridViewTextBoxColumn.Width = 80
        '
        'PaymentDetailListBindingSource
        '
        Me.PaymentDetailListBindingSource.DataMember = "PaymentDetailList"
        Me.PaymentDetailListBindingSource.DataSource = Me.PaymentItemBindingSource
        '
        'ARPaymentForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(652, 494)
        Me.Controls.Add(Me.UnappliedAmountLabel)
        Me.Controls.Add(Me.UnappliedAmountTextBox)
        Me.Controls.Add(Me.TotalToApplyLabel)
        Me.Controls.Add(Me.TotalToApplyTextBox)
        Me.Controls.Add(Me.DepositToComboBox)
        Me.Controls.Add(Me.DepositToLabel)
        Me.Controls.Add(Me.CardApprovedLabel)
        Me.Controls.Add(Me.CardApprovedCheckBox)
        Me.Controls.Add(Me.CardZipCodeLabel)
        Me.Controls.Add(Me.CardZipCodeTextBox)
        Me.Controls.Add(Me.NameOnCardLabel)
        Me.Controls.Add(Me.NameOnCardTextBox)
        Me.Controls.Add(Me.CardExpiresLabel)
        Me.Controls.Add(Me.CardExpiresDateTimePicker)
        Me.Controls.Add(Me.CreditCardNumberLabel)
        Me.Controls.Add(Me.CreditCardNumberTextBox)
        Me.Controls.Add(Me.CheckNumberLabel)
        Me.Controls.Add(Me.CheckNumberTextBox)
        Me.Controls.Add(Me.TotalAppliedLabel)
        Me.Controls.Add(Me.TotalAppliedTextBox)
        Me.Controls.Add(Me.ApplyExistingCreditsLabel)
        Me.Controls.Add(Me.ApplyExistingCreditsCheckBox)
        Me.Controls.Add(Me.PaymentMethodComboBox)
        Me.Controls.Add(Me.PaymentMethodLabel)
        Me.Controls.Add(Me.ApplyExistingCreditsTextBox)
        Me.Controls.Add(Me.ReferenceLabel)
        Me.Controls.Add(Me.ReferenceTextBox)
        Me.Controls.Add(Me.PaymentAmountLabel)
        Me.Controls.Add(Me.PaymentAmountTextBox)
        Me.Controls.Add(Me.DateLabel)
        Me.Controls.Add(Me.DateDateTimePicker)
        Me.Controls.Add(Me.MemoLabel)
        Me.Controls.Add(Me.MemoTextBox)
        Me.Controls.Add(Me.CustomerComboBox)
        Me.Controls.Add(Me.CustomerLabel)
        Me.Controls.Add(Me.CustomerBalanceLabel)
        Me.Controls.Add(Me.CustomerBalanceTextBox)
        Me.Controls.Add(Me.CustomerInvoicesGroupBox)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "ARPaymentForm"
        Me.Tag = "ARPaymentForm"
        Me.Text = "Customer Payment"
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaymentItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CustomerInvoicesGroupBox.ResumeLayout(False)
        CType(Me.PaymentDetailsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaymentDetailListBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents CustomerLabel As System.Windows.Forms.Label
    Friend WithEvents CustomerBalanceLabel As System.Windows.Forms.Label
    Friend WithEvents CustomerBalanceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CustomerComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ReferenceLabel As System.Windows.Forms.Label
    Friend WithEvents ReferenceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PaymentAmountLabel As System.Windows.Forms.Label
    Friend WithEvents PaymentAmountTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DateLabel As System.Windows.Forms.Label
    Friend WithEvents DateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents MemoLabel As System.Windows.Forms.Label
    Friend WithEvents MemoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ApplyExistingCreditsCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents PaymentMethodComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents PaymentMethodLabel As System.Windows.Forms.Label
    Friend WithEvents ApplyExistingCreditsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ApplyExistingCreditsLabel As System.Windows.Forms.Label
    Friend WithEvents UnappliedAmountLabel As System.Windows.Forms.Label
    Friend WithEvents UnappliedAmountTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TotalToApplyLabel As System.Windows.Forms.Label
    Friend WithEvents TotalToApplyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DepositToComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents DepositToLabel As System.Windows.Forms.Label
    Friend WithEvents CardApprovedLabel As System.Windows.Forms.Label
    Friend WithEvents CardApprovedCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents CardZipCodeLabel As System.Windows.Forms.Label
    Friend WithEvents CardZipCodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NameOnCardLabel As System.Windows.Forms.Label
    Friend WithEvents NameOnCardTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CardExpiresLabel As System.Windows.Forms.Label
    Friend WithEvents CardExpiresDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents CreditCardNumberLabel As System.Windows.Forms.Label
    Friend WithEvents CreditCardNumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CheckNumberLabel As System.Windows.Forms.Label
    Friend WithEvents CheckNumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TotalAppliedLabel As System.Windows.Forms.Label
    Friend WithEvents TotalAppliedTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CustomerInvoicesGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents InvoiceNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PaymentItemBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PaymentDetailsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents PaymentDetailListBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CheckedDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents FIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToPayDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextboxAmountDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
