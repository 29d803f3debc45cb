<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class APPayMultipleVendorsForm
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
        Dim AmountDataGridViewTextBoxColumnCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim AmountToPayDataGridViewTextBoxColumnCellStyle As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(APPayMultipleVendorsForm))
        Me.ErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.DateLabel = New System.Windows.Forms.Label()
        Me.DateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.AmountLabel = New System.Windows.Forms.Label()
        Me.AmountTextBox = New System.Windows.Forms.TextBox()
        Me.AccountComboBox = New System.Windows.Forms.ComboBox()
        Me.AccountLabel = New System.Windows.Forms.Label()
        Me.BalanceLabel = New System.Windows.Forms.Label()
        Me.BalanceTextBox = New System.Windows.Forms.TextBox()
        Me.PayMultipleVendorsGridView = New System.Windows.Forms.DataGridView()
        Me.CheckedDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.VendorDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AmountDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AmountToPayDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PayMultipleVendorDetailItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PayMultipleVendorsGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PayMultipleVendorDetailItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ErrorProvider
        '
        Me.ErrorProvider.ContainerControl = Me
        '
        'DateLabel
        '
        Me.DateLabel.AutoSize = True
        Me.DateLabel.Location = New System.Drawing.Point(387, 13)
        Me.DateLabel.Name = "DateLabel"
        Me.DateLabel.Size = New System.Drawing.Size(33, 13)
        Me.DateLabel.TabIndex = 156
        Me.DateLabel.Text = "Date:"
        '
        'DateDateTimePicker
        '
        Me.DateDateTimePicker.CustomFormat = ""
        Me.DateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateDateTimePicker.Location = New System.Drawing.Point(426, 9)
        Me.DateDateTimePicker.Name = "DateDateTimePicker"
        Me.DateDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.DateDateTimePicker.TabIndex = 155
        Me.DateDateTimePicker.Value = New Date(2007, 4, 16, 0, 0, 0, 0)
        '
        'AmountLabel
        '
        Me.AmountLabel.AutoSize = True
        Me.AmountLabel.Location = New System.Drawing.Point(54, 12)
        Me.AmountLabel.Name = "AmountLabel"
        Me.AmountLabel.Size = New System.Drawing.Size(46, 13)
        Me.AmountLabel.TabIndex = 174
        Me.AmountLabel.Text = "Amount:"
        '
        'AmountTextBox
        '
        Me.AmountTextBox.Location = New System.Drawing.Point(106, 9)
        Me.AmountTextBox.Name = "AmountTextBox"
        Me.AmountTextBox.ReadOnly = True
        Me.AmountTextBox.Size = New System.Drawing.Size(200, 20)
        Me.AmountTextBox.TabIndex = 173
        Me.AmountTextBox.Text = "0"
        '
        'AccountComboBox
        '
        Me.AccountComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AccountComboBox.FormattingEnabled = True
        Me.AccountComboBox.Location = New System.Drawing.Point(106, 35)
        Me.AccountComboBox.Name = "AccountComboBox"
        Me.AccountComboBox.Size = New System.Drawing.Size(200, 21)
        Me.AccountComboBox.TabIndex = 189
        '
        'AccountLabel
        '
        Me.AccountLabel.AutoSize = True
        Me.AccountLabel.Location = New System.Drawing.Point(50, 38)
        Me.AccountLabel.Name = "AccountLabel"
        Me.AccountLabel.Size = New System.Drawing.Size(50, 13)
        Me.AccountLabel.TabIndex = 188
        Me.AccountLabel.Text = "Account:"
        '
        'BalanceLabel
        '
        Me.BalanceLabel.AutoSize = True
        Me.BalanceLabel.Location = New System.Drawing.Point(371, 38)
        Me.BalanceLabel.Name = "BalanceLabel"
        Me.BalanceLabel.Size = New System.Drawing.Size(49, 13)
        Me.BalanceLabel.TabIndex = 195
        Me.BalanceLabel.Text = "Balance:"
        '
        'BalanceTextBox
        '
        Me.BalanceTextBox.Location = New System.Drawing.Point(426, 35)
        Me.BalanceTextBox.Name = "BalanceTextBox"
        Me.BalanceTextBox.ReadOnly = True
        Me.BalanceTextBox.Size = New System.Drawing.Size(200, 20)
        Me.BalanceTextBox.TabIndex = 194
        Me.BalanceTextBox.Text = "0"
        '
        'PayMultipleVendorsGridView
        '
        Me.PayMultipleVendorsGridView.AutoGenerateColumns = False
        Me.PayMultipleVendorsGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.PayMultipleVendorsGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PayMultipleVendorsGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CheckedDataGridViewCheckBoxColumn, Me.VendorDataGridViewTextBoxColumn, Me.AmountDataGridViewTextBoxColumn, Me.AmountToPayDataGridViewTextBoxColumn})
        Me.PayMultipleVendorsGridView.DataSource = Me.PayMultipleVendorDetailItemBindingSource
        Me.PayMultipleVendorsGridView.Location = New System.Drawing.Point(12, 76)
        Me.PayMultipleVendorsGridView.MultiSelect = False
        Me.PayMultipleVendorsGridView.Name = "PayMultipleVendorsGridView"
        Me.PayMultipleVendorsGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.PayMultipleVendorsGridView.Size = New System.Drawing.Size(628, 188)
        Me.PayMultipleVendorsGridView.TabIndex = 196
        '
        'CheckedDataGridViewCheckBoxColumn
        '
        Me.CheckedDataGridViewCheckBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.CheckedDataGridViewCheckBoxColumn.DataPropertyName = "Checked"
        Me.CheckedDataGridViewCheckBoxColumn.HeaderText = "Pay"
        Me.CheckedDataGridViewCheckBoxColumn.Name = "CheckedDataGridViewCheckBoxColumn"
        Me.CheckedDataGridViewCheckBoxColumn.Width = 31
        '
        'VendorDataGridViewTextBoxColumn
        '
        Me.VendorDataGridViewTextBoxColumn.DataPropertyName = "Vendor"
        Me.VendorDataGridViewTextBoxColumn.HeaderText = "Vendor"
        Me.VendorDataGridViewTextBoxColumn.Name = "VendorDataGridViewTextBoxColumn"
        Me.VendorDataGridViewTextBoxColumn.ReadOnly = True
        '
        'AmountDataGridViewTextBoxColumn
        '
        Me.AmountDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.AmountDataGridViewTextBoxColumn.DataPropertyName = "Amount"
        AmountDataGridViewTextBoxColumnCellStyle1.Format = "0.00 USD"
        AmountDataGridViewTextBoxColumnCellStyle1.NullValue = "0.00 USD"
        Me.AmountDataGridViewTextBoxColumn.DefaultCellStyle = AmountDataGridViewTextBoxColumnCellStyle1
        Me.AmountDataGridViewTextBoxColumn.HeaderText = "Amount"
        Me.AmountDataGridViewTextBoxColumn.Name = "AmountDataGridViewTextBoxColumn"
        Me.AmountDataGridViewTextBoxColumn.ReadOnly = True
        Me.AmountDataGridViewTextBoxColumn.Width = 68
        '
        'AmountToPayDataGridViewTextBoxColumn
        '
        Me.AmountToPayDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.AmountToPayDataGridViewTextBoxColumn.DataPropertyName = "AmountToPay"
        AmountToPayDataGridViewTextBoxColumnCellStyle.Format = "0.00"
        AmountToPayDataGridViewTextBoxColumnCellStyle.NullValue = "0.00"
        Me.AmountToPayDataGridViewTextBoxColumn.DefaultCellStyle = AmountToPayDataGridViewTextBoxColumnCellStyle
        Me.AmountToPayDataGridViewTextBoxColumn.HeaderText = "Amount To Pay"
        Me.AmountToPayDataGridViewTextBoxColumn.Name = "AmountToPayDataGridViewTextBoxColumn"
        Me.AmountToPayDataGridViewTextBoxColumn.Width = 80
        '
        'PayMultipleVendorDetailItemBindingSource
        '
        Me.PayMultipleVendorDetailItemBindingSource.DataSource = GetType(ObleVik.MelvatoOnlineWebService.PayMultipleVendorDetailItem)
        '
        'APPayMultipleVendorsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(652, 275)
        Me.Controls.Add(Me.PayMultipleVendorsGridView)
        Me.Controls.Add(Me.BalanceLabel)
        Me.Controls.Add(Me.BalanceTextBox)
        Me.Controls.Add(Me.AccountComboBox)
        Me.Controls.Add(Me.AccountLabel)
        Me.Controls.Add(Me.AmountLabel)
        Me.Controls.Add(Me.AmountTextBox)
        Me.Controls.Add(Me.DateLabel)
        Me.Controls.Add(Me.DateDateTimePicker)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "APPayMultipleVendorsForm"
        Me.Tag = "APPayMultipleVendorsForm"
        Me.Text = "Pay Multiple Vendors"
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PayMultipleVendorsGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PayMultipleVendorDetailItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents DateLabel As System.Windows.Forms.Label
    Friend WithEvents DateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents AmountLabel As System.Windows.Forms.Label
    Friend WithEvents AmountTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AccountComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents AccountLabel As System.Windows.Forms.Label
    Friend WithEvents BalanceLabel As System.Windows.Forms.Label
    Friend WithEvents BalanceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PayMultipleVendorsGridView As System.Windows.Forms.DataGridView
    Friend WithEvents PayMultipleVendorDetailItemBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CheckedDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents VendorDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AmountDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AmountToPayDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
