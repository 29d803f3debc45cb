<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class APCheckForm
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(APCheckForm))
        Me.ErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.VoucherDetailsGridView = New System.Windows.Forms.DataGridView()
        Me.InvRefDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InvDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InvOrigAmountDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AmountDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CheckDetailListBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CheckItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MemoLabel = New System.Windows.Forms.Label()
        Me.CheckNumberLabel = New System.Windows.Forms.Label()
        Me.CheckNumberTextBox = New System.Windows.Forms.TextBox()
        Me.DateLabel = New System.Windows.Forms.Label()
        Me.DateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.AddressLabel = New System.Windows.Forms.Label()
        Me.AmountLabel = New System.Windows.Forms.Label()
        Me.AmountTextBox = New System.Windows.Forms.TextBox()
        Me.AddressTextBox = New System.Windows.Forms.TextBox()
        Me.AccountTextBox = New System.Windows.Forms.TextBox()
        Me.AccountLabel = New System.Windows.Forms.Label()
        Me.PayeeTextBox = New System.Windows.Forms.TextBox()
        Me.PayeeLabel = New System.Windows.Forms.Label()
        Me.MemoTextBox = New System.Windows.Forms.TextBox()
        Me.BalanceLabel = New System.Windows.Forms.Label()
        Me.BalanceTextBox = New System.Windows.Forms.TextBox()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VoucherDetailsGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckDetailListBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ErrorProvider
        '
        Me.ErrorProvider.ContainerControl = Me
        '
        'VoucherDetailsGridView
        '
        Me.VoucherDetailsGridView.AutoGenerateColumns = False
        Me.VoucherDetailsGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.VoucherDetailsGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.VoucherDetailsGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.InvRefDataGridViewTextBoxColumn, Me.InvDateDataGridViewTextBoxColumn, Me.InvOrigAmountDataGridViewTextBoxColumn, Me.AmountDataGridViewTextBoxColumn})
        Me.VoucherDetailsGridView.DataSource = Me.CheckDetailListBindingSource
        Me.VoucherDetailsGridView.Location = New System.Drawing.Point(12, 154)
        Me.VoucherDetailsGridView.MultiSelect = False
        Me.VoucherDetailsGridView.Name = "VoucherDetailsGridView"
        Me.VoucherDetailsGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.VoucherDetailsGridView.Size = New System.Drawing.Size(628, 145)
        Me.VoucherDetailsGridView.TabIndex = 100
        '
        'InvRefDataGridViewTextBoxColumn
        '
        Me.InvRefDataGridViewTextBoxColumn.DataPropertyName = "InvRef"
        Me.InvRefDataGridViewTextBoxColumn.HeaderText = "InvRef"
        Me.InvRefDataGridViewTextBoxColumn.Name = "InvRefDataGridViewTextBoxColumn"
        Me.InvRefDataGridViewTextBoxColumn.ReadOnly = True
        '
        'InvDateDataGridViewTextBoxColumn
        '
        Me.InvDateDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.InvDateDataGridViewTextBoxColumn.DataPropertyName = "InvDate"
        DataGridViewCellStyle1.Format = "MM/dd/yyyy"
        Me.InvDateDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle1
        Me.InvDateDataGridViewTextBoxColumn.HeaderText = "Date"
        Me.InvDateDataGridViewTextBoxColumn.Name = "InvDateDataGridViewTextBoxColumn"
        Me.InvDateDataGridViewTextBoxColumn.ReadOnly = True
        Me.InvDateDataGridViewTextBoxColumn.Width = 55
        '
        'InvOrigAmountDataGridViewTextBoxColumn
        '
        Me.InvOrigAmountDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.InvOrigAmountDataGridViewTextBoxColumn.DataPropertyName = "InvOrigAmount"
        DataGridViewCellStyle2.Format = "0.00 USD"
        DataGridViewCellStyle2.NullValue = "0.00 USD"
        Me.InvOrigAmountDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.InvOrigAmountDataGridViewTextBoxColumn.HeaderText = "Original Amount"
        Me.InvOrigAmountDataGridViewTextBoxColumn.Name = "InvOrigAmountDataGridViewTextBoxColumn"
        Me.InvOrigAmountDataGridViewTextBoxColumn.ReadOnly = True
        Me.InvOrigAmountDataGridViewTextBoxColumn.Width = 97
        '
        'AmountDataGridViewTextBoxColumn
        '
        Me.AmountDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.AmountDataGridViewTextBoxColumn.DataPropertyName = "Amount"
        DataGridViewCellStyle3.Format = "0.00 USD"
        DataGridViewCellStyle3.NullValue = "0.00 USD"
        Me.AmountDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.AmountDataGridViewTextBoxColumn.HeaderText = "Amount"
        Me.AmountDataGridViewTextBoxColumn.Name = "AmountDataGridViewTextBoxColumn"
        Me.AmountDataGridViewTextBoxColumn.ReadOnly = True
        Me.AmountDataGridViewTextBoxColumn.Width = 68
        '
        'CheckDetailListBindingSource
        '
        Me.CheckDetailListBindingSource.DataMember = "CheckDetailList"
        Me.CheckDetailListBindingSource.DataSource = Me.CheckItemBindingSource
        '
        'CheckItemBindingSource
        '
        Me.CheckItemBindingSource.DataSource = GetType(ObleVik.MelvatoOnlineWebService.CheckItem)
        '
        'MemoLabel
        '
        Me.MemoLabel.AutoSize = True
        Me.MemoLabel.Location = New System.Drawing.Point(384, 116)
        Me.MemoLabel.Name = "MemoLabel"
        Me.MemoLabel.Size = New System.Drawing.Size(39, 13)
        Me.MemoLabel.TabIndex = 154
        Me.MemoLabel.Text = "Memo:"
        '
        'CheckNumberLabel
        '
        Me.CheckNumberLabel.AutoSize = True
        Me.CheckNumberLabel.Location = New System.Drawing.Point(342, 64)
        Me.CheckNumberLabel.Name = "CheckNumberLabel"
        Me.CheckNumberLabel.Size = New System.Drawing.Size(81, 13)
        Me.CheckNumberLabel.TabIndex = 160
        Me.CheckNumberLabel.Text = "Check Number:"
        '
        'CheckNumberTextBox
        '
        Me.CheckNumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckItemBindingSource, "CheckNo", True))
        Me.CheckNumberTextBox.Location = New System.Drawing.Point(429, 61)
        Me.CheckNumberTextBox.Name = "CheckNumberTextBox"
        Me.CheckNumberTextBox.Size = New System.Drawing.Size(200, 20)
        Me.CheckNumberTextBox.TabIndex = 159
        '
        'DateLabel
        '
        Me.DateLabel.AutoSize = True
        Me.DateLabel.Location = New System.Drawing.Point(390, 39)
        Me.DateLabel.Name = "DateLabel"
        Me.DateLabel.Size = New System.Drawing.Size(33, 13)
        Me.DateLabel.TabIndex = 166
        Me.DateLabel.Text = "Date:"
        '
        'DateDateTimePicker
        '
        Me.DateDateTimePicker.CustomFormat = ""
        Me.DateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CheckItemBindingSource, "CheckDate", True))
        Me.DateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateDateTimePicker.Location = New System.Drawing.Point(429, 35)
        Me.DateDateTimePicker.Name = "DateDateTimePicker"
        Me.DateDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.DateDateTimePicker.TabIndex = 165
        Me.DateDateTimePicker.Value = New Date(2007, 4, 16, 0, 0, 0, 0)
        '
        'AddressLabel
        '
        Me.AddressLabel.AutoSize = True
        Me.AddressLabel.Location = New System.Drawing.Point(54, 66)
        Me.AddressLabel.Name = "AddressLabel"
        Me.AddressLabel.Size = New System.Drawing.Size(48, 13)
        Me.AddressLabel.TabIndex = 169
        Me.AddressLabel.Text = "Address:"
        '
        'AmountLabel
        '
        Me.AmountLabel.AutoSize = True
        Me.AmountLabel.Location = New System.Drawing.Point(377, 90)
        Me.AmountLabel.Name = "AmountLabel"
        Me.AmountLabel.Size = New System.Drawing.Size(46, 13)
        Me.AmountLabel.TabIndex = 174
        Me.AmountLabel.Text = "Amount:"
        '
        'AmountTextBox
        '
        Me.AmountTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckItemBindingSource, "Amount", True))
        Me.AmountTextBox.Location = New System.Drawing.Point(429, 87)
        Me.AmountTextBox.Name = "AmountTextBox"
        Me.AmountTextBox.Size = New System.Drawing.Size(200, 20)
        Me.AmountTextBox.TabIndex = 173
        Me.AmountTextBox.Text = "0"
        '
        'AddressTextBox
        '
        Me.AddressTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckItemBindingSource, "Address", True))
        Me.AddressTextBox.Location = New System.Drawing.Point(108, 63)
        Me.AddressTextBox.Multiline = True
        Me.AddressTextBox.Name = "AddressTextBox"
        Me.AddressTextBox.Size = New System.Drawing.Size(200, 73)
        Me.AddressTextBox.TabIndex = 185
        '
        'AccountTextBox
        '
        Me.AccountTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckItemBindingSource, "Account", True))
        Me.AccountTextBox.Location = New System.Drawing.Point(108, 11)
        Me.AccountTextBox.Name = "AccountTextBox"
        Me.AccountTextBox.Size = New System.Drawing.Size(200, 20)
        Me.AccountTextBox.TabIndex = 187
        '
        'AccountLabel
        '
        Me.AccountLabel.AutoSize = True
        Me.AccountLabel.Location = New System.Drawing.Point(52, 14)
        Me.AccountLabel.Name = "AccountLabel"
        Me.AccountLabel.Size = New System.Drawing.Size(50, 13)
        Me.AccountLabel.TabIndex = 186
        Me.AccountLabel.Text = "Account:"
        '
        'PayeeTextBox
        '
        Me.PayeeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckItemBindingSource, "Payee", True))
        Me.PayeeTextBox.Location = New System.Drawing.Point(108, 37)
        Me.PayeeTextBox.Name = "PayeeTextBox"
        Me.PayeeTextBox.Size = New System.Drawing.Size(200, 20)
        Me.PayeeTextBox.TabIndex = 189
        '
        'PayeeLabel
        '
        Me.PayeeLabel.AutoSize = True
        Me.PayeeLabel.Location = New System.Drawing.Point(62, 40)
        Me.PayeeLabel.Name = "PayeeLabel"
        Me.PayeeLabel.Size = New System.Drawing.Size(40, 13)
        Me.PayeeLabel.TabIndex = 188
        Me.PayeeLabel.Text = "Payee:"
        '
        'MemoTextBox
        '
        Me.MemoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckItemBindingSource, "Memo", True))
        Me.MemoTextBox.Location = New System.Drawing.Point(429, 113)
        Me.MemoTextBox.Name = "MemoTextBox"
        Me.MemoTextBox.Size = New System.Drawing.Size(200, 20)
        Me.MemoTextBox.TabIndex = 153
        '
        'BalanceLabel
        '
        Me.BalanceLabel.AutoSize = True
        Me.BalanceLabel.Location = New System.Drawing.Point(374, 12)
        Me.BalanceLabel.Name = "BalanceLabel"
        Me.BalanceLabel.Size = New System.Drawing.Size(49, 13)
        Me.BalanceLabel.TabIndex = 191
        Me.BalanceLabel.Text = "Balance:"
        '
        'BalanceTextBox
        '
        Me.BalanceTextBox.Location = New System.Drawing.Point(429, 9)
        Me.BalanceTextBox.Name = "BalanceTextBox"
        Me.BalanceTextBox.Size = New System.Drawing.Size(200, 20)
        Me.BalanceTextBox.TabIndex = 190
        '
        'APCheckForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(652, 310)
        Me.Controls.Add(Me.VoucherDetailsGridView)
        Me.Controls.Add(Me.BalanceLabel)
        Me.Controls.Add(Me.BalanceTextBox)
        Me.Controls.Add(Me.PayeeTextBox)
        Me.Controls.Add(Me.PayeeLabel)
        Me.Controls.Add(Me.AccountTextBox)
        Me.Controls.Add(Me.AccountLabel)
        Me.Controls.Add(Me.AddressTextBox)
        Me.Controls.Add(Me.AmountLabel)
        Me.Controls.Add(Me.AmountTextBox)
        Me.Controls.Add(Me.AddressLabel)
        Me.Controls.Add(Me.DateLabel)
        Me.Controls.Add(Me.DateDateTimePicker)
        Me.Controls.Add(Me.CheckNumberLabel)
        Me.Controls.Add(Me.CheckNumberTextBox)
        Me.Controls.Add(Me.MemoLabel)
        Me.Controls.Add(Me.MemoTextBox)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "APCheckForm"
        Me.Tag = "APCheckForm"
        Me.Text = "Check"
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VoucherDetailsGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckDetailListBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents VoucherDetailsGridView As System.Windows.Forms.DataGridView
    Friend WithEvents CheckNumberLabel As System.Windows.Forms.Label
    Friend WithEvents CheckNumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MemoLabel As System.Windows.Forms.Label
    Friend WithEvents AmountLabel As System.Windows.Forms.Label
    Friend WithEvents AmountTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AddressLabel As System.Windows.Forms.Label
    Friend WithEvents DateLabel As System.Windows.Forms.Label
    Friend WithEvents DateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents AddressTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BalanceLabel As System.Windows.Forms.Label
    Friend WithEvents BalanceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PayeeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PayeeLabel As System.Windows.Forms.Label
    Friend WithEvents AccountTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AccountLabel As System.Windows.Forms.Label
    Friend WithEvents MemoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CheckDetailListBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CheckItemBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InvRefDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InvDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InvOrigAmountDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AmountDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
