<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class APBillPaymentForm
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(APBillPaymentForm))
        Me.ErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.VendorLabel = New System.Windows.Forms.Label
        Me.VendorComboBox = New System.Windows.Forms.ComboBox
        Me.CheckItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MemoLabel = New System.Windows.Forms.Label
        Me.MemoTextBox = New System.Windows.Forms.TextBox
        Me.DateLabel = New System.Windows.Forms.Label
        Me.DateDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.CheckNumberLabel = New System.Windows.Forms.Label
        Me.CheckNumberTextBox = New System.Windows.Forms.TextBox
        Me.AddressLabel = New System.Windows.Forms.Label
        Me.AmountLabel = New System.Windows.Forms.Label
        Me.AmountTextBox = New System.Windows.Forms.TextBox
        Me.AddressTextBox = New System.Windows.Forms.TextBox
        Me.AccountComboBox = New System.Windows.Forms.ComboBox
        Me.AccountLabel = New System.Windows.Forms.Label
        Me.ReferenceLabel = New System.Windows.Forms.Label
        Me.ReferenceTextBox = New System.Windows.Forms.TextBox
        Me.BalanceLabel = New System.Windows.Forms.Label
        Me.BalanceTextBox = New System.Windows.Forms.TextBox
        Me.BillDetailsGridView = New System.Windows.Forms.DataGridView
        Me.CheckedDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.ItemDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ItemTypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RefDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AmountDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AmountToPayDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BillPaymentDetailItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BillDetailsGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BillPaymentDetailItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ErrorProvider
        '
        Me.ErrorProvider.ContainerControl = Me
        '
        'VendorLabel
        '
        Me.VendorLabel.AutoSize = True
        Me.VendorLabel.Location = New System.Drawing.Point(56, 43)
        Me.VendorLabel.Name = "VendorLabel"
        Me.VendorLabel.Size = New System.Drawing.Size(44, 13)
        Me.VendorLabel.TabIndex = 130
        Me.VendorLabel.Text = "Vendor:"
        '
        'VendorComboBox
        '
        Me.VendorComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.CheckItemBindingSource, "Payee", True))
        Me.VendorComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.VendorComboBox.FormattingEnabled = True
        Me.VendorComboBox.Location = New System.Drawing.Point(106, 40)
        Me.VendorComboBox.Name = "VendorComboBox"
        Me.VendorComboBox.Size = New System.Drawing.Size(200, 21)
        Me.VendorComboBox.TabIndex = 148
        '
        'CheckItemBindingSource
        '
        Me.CheckItemBindingSource.DataSource = GetType(ObleVik.MelvatoOnlineWebService.CheckItem)
        '
        'MemoLabel
        '
        Me.MemoLabel.AutoSize = True
        Me.MemoLabel.Location = New System.Drawing.Point(381, 120)
        Me.MemoLabel.Name = "MemoLabel"
        Me.MemoLabel.Size = New System.Drawing.Size(39, 13)
        Me.MemoLabel.TabIndex = 154
        Me.MemoLabel.Text = "Memo:"
        '
        'MemoTextBox
        '
        Me.MemoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckItemBindingSource, "Memo", True))
        Me.MemoTextBox.Location = New System.Drawing.Point(426, 117)
        Me.MemoTextBox.Name = "MemoTextBox"
        Me.MemoTextBox.Size = New System.Drawing.Size(200, 20)
        Me.MemoTextBox.TabIndex = 153
        '
        'DateLabel
        '
        Me.DateLabel.AutoSize = True
        Me.DateLabel.Location = New System.Drawing.Point(387, 43)
        Me.DateLabel.Name = "DateLabel"
        Me.DateLabel.Size = New System.Drawing.Size(33, 13)
        Me.DateLabel.TabIndex = 156
        Me.DateLabel.Text = "Date:"
        '
        'DateDateTimePicker
        '
        Me.DateDateTimePicker.CustomFormat = ""
        Me.DateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CheckItemBindingSource, "CheckDate", True))
        Me.DateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateDateTimePicker.Location = New System.Drawing.Point(426, 39)
        Me.DateDateTimePicker.Name = "DateDateTimePicker"
        Me.DateDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.DateDateTimePicker.TabIndex = 155
        Me.DateDateTimePicker.Value = New Date(2007, 4, 16, 0, 0, 0, 0)
        '
        'CheckNumberLabel
        '
        Me.CheckNumberLabel.AutoSize = True
        Me.CheckNumberLabel.Location = New System.Drawing.Point(339, 68)
        Me.CheckNumberLabel.Name = "CheckNumberLabel"
        Me.CheckNumberLabel.Size = New System.Drawing.Size(81, 13)
        Me.CheckNumberLabel.TabIndex = 160
        Me.CheckNumberLabel.Text = "Check Number:"
        '
        'CheckNumberTextBox
        '
        Me.CheckNumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckItemBindingSource, "CheckNo", True))
        Me.CheckNumberTextBox.Location = New System.Drawing.Point(426, 65)
        Me.CheckNumberTextBox.Name = "CheckNumberTextBox"
        Me.CheckNumberTextBox.ReadOnly = True
        Me.CheckNumberTextBox.Size = New System.Drawing.Size(200, 20)
        Me.CheckNumberTextBox.TabIndex = 159
        '
        'AddressLabel
        '
        Me.AddressLabel.AutoSize = True
        Me.AddressLabel.Location = New System.Drawing.Point(52, 73)
        Me.AddressLabel.Name = "AddressLabel"
        Me.AddressLabel.Size = New System.Drawing.Size(48, 13)
        Me.AddressLabel.TabIndex = 169
        Me.AddressLabel.Text = "Address:"
        '
        'AmountLabel
        '
        Me.AmountLabel.AutoSize = True
        Me.AmountLabel.Location = New System.Drawing.Point(374, 94)
        Me.AmountLabel.Name = "AmountLabel"
        Me.AmountLabel.Size = New System.Drawing.Size(46, 13)
        Me.AmountLabel.TabIndex = 174
        Me.AmountLabel.Text = "Amount:"
        '
        'AmountTextBox
        '
        Me.AmountTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckItemBindingSource, "Amount", True))
        Me.AmountTextBox.Location = New System.Drawing.Point(426, 91)
        Me.AmountTextBox.Name = "AmountTextBox"
        Me.AmountTextBox.ReadOnly = True
        Me.AmountTextBox.Size = New System.Drawing.Size(200, 20)
        Me.AmountTextBox.TabIndex = 173
        Me.AmountTextBox.Text = "0"
        '
        'AddressTextBox
        '
        Me.AddressTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckItemBindingSource, "Address", True))
        Me.AddressTextBox.Location = New System.Drawing.Point(106, 70)
        Me.AddressTextBox.Multiline = True
        Me.AddressTextBox.Name = "AddressTextBox"
        Me.AddressTextBox.ReadOnly = True
        Me.AddressTextBox.Size = New System.Drawing.Size(200, 64)
        Me.AddressTextBox.TabIndex = 185
        '
        'AccountComboBox
        '
        Me.AccountComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.CheckItemBindingSource, "Account", True))
        Me.AccountComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AccountComboBox.FormattingEnabled = True
        Me.AccountComboBox.Location = New System.Drawing.Point(106, 9)
        Me.AccountComboBox.Name = "AccountComboBox"
        Me.AccountComboBox.Size = New System.Drawing.Size(200, 21)
        Me.AccountComboBox.TabIndex = 189
        '
        'AccountLabel
        '
        Me.AccountLabel.AutoSize = True
        Me.AccountLabel.Location = New System.Drawing.Point(50, 12)
        Me.AccountLabel.Name = "AccountLabel"
        Me.AccountLabel.Size = New System.Drawing.Size(50, 13)
        Me.AccountLabel.TabIndex = 188
        Me.AccountLabel.Text = "Account:"
        '
        'ReferenceLabel
        '
        Me.ReferenceLabel.AutoSize = True
        Me.ReferenceLabel.Location = New System.Drawing.Point(42, 148)
        Me.ReferenceLabel.Name = "ReferenceLabel"
        Me.ReferenceLabel.Size = New System.Drawing.Size(60, 13)
        Me.ReferenceLabel.TabIndex = 193
        Me.ReferenceLabel.Text = "Reference:"
        '
        'ReferenceTextBox
        '
        Me.ReferenceTextBox.Location = New System.Drawing.Point(106, 145)
        Me.ReferenceTextBox.Name = "ReferenceTextBox"
        Me.ReferenceTextBox.ReadOnly = True
        Me.ReferenceTextBox.Size = New System.Drawing.Size(200, 20)
        Me.ReferenceTextBox.TabIndex = 192
        '
        'BalanceLabel
        '
        Me.BalanceLabel.AutoSize = True
        Me.BalanceLabel.Location = New System.Drawing.Point(371, 12)
        Me.BalanceLabel.Name = "BalanceLabel"
        Me.BalanceLabel.Size = New System.Drawing.Size(49, 13)
        Me.BalanceLabel.TabIndex = 195
        Me.BalanceLabel.Text = "Balance:"
        '
        'BalanceTextBox
        '
        Me.BalanceTextBox.Location = New System.Drawing.Point(426, 9)
        Me.BalanceTextBox.Name = "BalanceTextBox"
        Me.BalanceTextBox.ReadOnly = True
        Me.BalanceTextBox.Size = New System.Drawing.Size(200, 20)
        Me.BalanceTextBox.TabIndex = 194
        Me.BalanceTextBox.Text = "0"
        '
        'BillDetailsGridView
        '
        Me.BillDetailsGridView.AutoGenerateColumns = False
        Me.BillDetailsGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.BillDetailsGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BillDetailsGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CheckedDataGridViewCheckBoxColumn, Me.ItemDateDataGridViewTextBoxColumn, Me.ItemTypeDataGridViewTextBoxColumn, Me.RefDataGridViewTextBoxColumn, Me.AmountDataGridViewTextBoxColumn, Me.AmountToPayDataGridViewTextBoxColumn})
        Me.BillDetailsGridView.DataSource = Me.BillPaymentDetailItemBindingSource
        Me.BillDetailsGridView.Location = New System.Drawing.Point(12, 180)
        Me.BillDetailsGridView.MultiSelect = False
        Me.BillDetailsGridView.Name = "BillDetailsGridView"
        Me.BillDetailsGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.BillDetailsGridView.Size = New System.Drawing.Size(628, 188)
        Me.BillDetailsGridView.TabIndex = 196
        '
        'CheckedDataGridViewCheckBoxColumn
        '
        Me.CheckedDataGridViewCheckBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.CheckedDataGridViewCheckBoxColumn.DataPropertyName = "Checked"
        Me.CheckedDataGridViewCheckBoxColumn.HeaderText = "Pay"
        Me.CheckedDataGridViewCheckBoxColumn.Name = "CheckedDataGridViewCheckBoxColumn"
        Me.CheckedDataGridViewCheckBoxColumn.Width = 31
        '
        'ItemDateDataGridViewTextBoxColumn
        '
        Me.ItemDateDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.ItemDateDataGridViewTextBoxColumn.DataPropertyName = "ItemDate"
        DataGridViewCellStyle1.Format = "MM/dd/yyyy"
        Me.ItemDateDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle1
        Me.ItemDateDataGridViewTextBoxColumn.HeaderText = "Date"
        Me.ItemDateDataGridViewTextBoxColumn.Name = "ItemDateDataGridViewTextBoxColumn"
        Me.ItemDateDataGridViewTextBoxColumn.ReadOnly = True
        Me.ItemDateDataGridViewTextBoxColumn.Width = 55
        '
        'ItemTypeDataGridViewTextBoxColumn
        '
        Me.ItemTypeDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.ItemTypeDataGridViewTextBoxColumn.DataPropertyName = "ItemType"
        Me.ItemTypeDataGridViewTextBoxColumn.HeaderText = "Type"
        Me.ItemTypeDataGridViewTextBoxColumn.Name = "ItemTypeDataGridViewTextBoxColumn"
        Me.ItemTypeDataGridViewTextBoxColumn.ReadOnly = True
        Me.ItemTypeDataGridViewTextBoxColumn.Width = 56
        '
        'RefDataGridViewTextBoxColumn
        '
        Me.RefDataGridViewTextBoxColumn.DataPropertyName = "Ref"
        Me.RefDataGridViewTextBoxColumn.HeaderText = "Ref"
        Me.RefDataGridViewTextBoxColumn.Name = "RefDataGridViewTextBoxColumn"
        Me.RefDataGridViewTextBoxColumn.ReadOnly = True
        '
        'AmountDataGridViewTextBoxColumn
        '
        Me.AmountDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.AmountDataGridViewTextBoxColumn.DataPropertyName = "Amount"
        DataGridViewCellStyle2.Format = "0.00 USD"
        DataGridViewCellStyle2.NullValue = "0.00 USD"
        Me.AmountDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.AmountDataGridViewTextBoxColumn.HeaderText = "Amount Due"
        Me.AmountDataGridViewTextBoxColumn.Name = "AmountDataGridViewTextBoxColumn"
        Me.AmountDataGridViewTextBoxColumn.ReadOnly = True
        Me.AmountDataGridViewTextBoxColumn.Width = 84
        '
        'AmountToPayDataGridViewTextBoxColumn
        '
        Me.AmountToPayDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.AmountToPayDataGridViewTextBoxColumn.DataPropertyName = "AmountToPay"
        DataGridViewCellStyle3.Format = "0.00 USD"
        DataGridViewCellStyle3.NullValue = "0.00 USD"
        Me.AmountToPayDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.AmountToPayDataGridViewTextBoxColumn.HeaderText = "Amount To Pay"
        Me.AmountToPayDataGridViewTextBoxColumn.Name = "AmountToPayDataGridViewTextBoxColumn"
        Me.AmountToPayDataGridViewTextBoxColumn.Width = 80
        '
        'BillPaymentDetailItemBindingSource
        '
        Me.BillPaymentDetailItemBindingSource.DataSource = GetType(ObleVik.MelvatoOnlineWebService.BillPaymentDetailItem)
        '
        'APBillPaymentForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(652, 380)
        Me.Controls.Add(Me.BillDetailsGridView)
        Me.Controls.Add(Me.BalanceLabel)
        Me.Controls.Add(Me.BalanceTextBox)
        Me.Controls.Add(Me.ReferenceLabel)
        Me.Controls.Add(Me.ReferenceTextBox)
        Me.Controls.Add(Me.AccountComboBox)
        Me.Controls.Add(Me.AccountLabel)
        Me.Controls.Add(Me.AddressTextBox)
        Me.Controls.Add(Me.AmountLabel)
        Me.Controls.Add(Me.AmountTextBox)
        Me.Controls.Add(Me.AddressLabel)
        Me.Controls.Add(Me.CheckNumberLabel)
        Me.Controls.Add(Me.CheckNumberTextBox)
        Me.Controls.Add(Me.DateLabel)
        Me.Controls.Add(Me.DateDateTimePicker)
        Me.Controls.Add(Me.MemoLabel)
        Me.Controls.Add(Me.MemoTextBox)
        Me.Controls.Add(Me.VendorComboBox)
        Me.Controls.Add(Me.VendorLabel)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "APBillPaymentForm"
        Me.Tag = "APBillPaymentForm"
        Me.Text = "Bill Payment"
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BillDetailsGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BillPaymentDetailItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents VendorLabel As System.Windows.Forms.Label
    Friend WithEvents VendorComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents CheckNumberLabel As System.Windows.Forms.Label
    Friend WithEvents CheckNumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DateLabel As System.Windows.Forms.Label
    Friend WithEvents DateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents MemoLabel As System.Windows.Forms.Label
    Friend WithEvents MemoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AmountLabel As System.Windows.Forms.Label
    Friend WithEvents AmountTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AddressLabel As System.Windows.Forms.Label
    Friend WithEvents AddressTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AccountComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents AccountLabel As System.Windows.Forms.Label
    Friend WithEvents ReferenceLabel As System.Windows.Forms.Label
    Friend WithEvents ReferenceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BalanceLabel As System.Windows.Forms.Label
    Friend WithEvents BalanceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CheckItemBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BillDetailsGridView As System.Windows.Forms.DataGridView
    Friend WithEvents BillPaymentDetailItemBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CheckedDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ItemDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemTypeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RefDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AmountDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AmountToPayDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
