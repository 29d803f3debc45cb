<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class APPayEmployeesForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(APPayEmployeesForm))
        Me.ErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.DateLabel = New System.Windows.Forms.Label
        Me.DateDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.AmountLabel = New System.Windows.Forms.Label
        Me.AmountTextBox = New System.Windows.Forms.TextBox
        Me.AccountComboBox = New System.Windows.Forms.ComboBox
        Me.AccountLabel = New System.Windows.Forms.Label
        Me.BalanceLabel = New System.Windows.Forms.Label
        Me.BalanceTextBox = New System.Windows.Forms.TextBox
        Me.PayEmployeesGridView = New System.Windows.Forms.DataGridView
        Me.CheckedDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.PayDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AmountDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AmountToPayDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PayEmployeeDetailItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EmployeeComboBox = New System.Windows.Forms.ComboBox
        Me.EmployeeLabel = New System.Windows.Forms.Label
        Me.CheckNumberLabel = New System.Windows.Forms.Label
        Me.CheckNumberTextBox = New System.Windows.Forms.TextBox
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PayEmployeesGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PayEmployeeDetailItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ErrorProvider
        '
        Me.ErrorProvider.ContainerControl = Me
        '
        'DateLabel
        '
        Me.DateLabel.AutoSize = True
        Me.DateLabel.Location = New System.Drawing.Point(387, 42)
        Me.DateLabel.Name = "DateLabel"
        Me.DateLabel.Size = New System.Drawing.Size(33, 13)
        Me.DateLabel.TabIndex = 156
        Me.DateLabel.Text = "Date:"
        '
        'DateDateTimePicker
        '
        Me.DateDateTimePicker.CustomFormat = ""
        Me.DateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateDateTimePicker.Location = New System.Drawing.Point(426, 38)
        Me.DateDateTimePicker.Name = "DateDateTimePicker"
        Me.DateDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.DateDateTimePicker.TabIndex = 155
        Me.DateDateTimePicker.Value = New Date(2007, 4, 16, 0, 0, 0, 0)
        '
        'AmountLabel
        '
        Me.AmountLabel.AutoSize = True
        Me.AmountLabel.Location = New System.Drawing.Point(374, 67)
        Me.AmountLabel.Name = "AmountLabel"
        Me.AmountLabel.Size = New System.Drawing.Size(46, 13)
        Me.AmountLabel.TabIndex = 174
        Me.AmountLabel.Text = "Amount:"
        '
        'AmountTextBox
        '
        Me.AmountTextBox.Location = New System.Drawing.Point(426, 64)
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
        Me.AccountComboBox.Location = New System.Drawing.Point(106, 12)
        Me.AccountComboBox.Name = "AccountComboBox"
        Me.AccountComboBox.Size = New System.Drawing.Size(200, 21)
        Me.AccountComboBox.TabIndex = 189
        '
        'AccountLabel
        '
        Me.AccountLabel.AutoSize = True
        Me.AccountLabel.Location = New System.Drawing.Point(50, 15)
        Me.AccountLabel.Name = "AccountLabel"
        Me.AccountLabel.Size = New System.Drawing.Size(50, 13)
        Me.AccountLabel.TabIndex = 188
        Me.AccountLabel.Text = "Account:"
        '
        'BalanceLabel
        '
        Me.BalanceLabel.AutoSize = True
        Me.BalanceLabel.Location = New System.Drawing.Point(371, 15)
        Me.BalanceLabel.Name = "BalanceLabel"
        Me.BalanceLabel.Size = New System.Drawing.Size(49, 13)
        Me.BalanceLabel.TabIndex = 195
        Me.BalanceLabel.Text = "Balance:"
        '
        'BalanceTextBox
        '
        Me.BalanceTextBox.Location = New System.Drawing.Point(426, 12)
        Me.BalanceTextBox.Name = "BalanceTextBox"
        Me.BalanceTextBox.ReadOnly = True
        Me.BalanceTextBox.Size = New System.Drawing.Size(200, 20)
        Me.BalanceTextBox.TabIndex = 194
        Me.BalanceTextBox.Text = "0"
        '
        'PayEmployeesGridView
        '
        Me.PayEmployeesGridView.AutoGenerateColumns = False
        Me.PayEmployeesGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.PayEmployeesGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PayEmployeesGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CheckedDataGridViewCheckBoxColumn, Me.PayDateDataGridViewTextBoxColumn, Me.AmountDataGridViewTextBoxColumn, Me.AmountToPayDataGridViewTextBoxColumn})
        Me.PayEmployeesGridView.DataSource = Me.PayEmployeeDetailItemBindingSource
        Me.PayEmployeesGridView.Location = New System.Drawing.Point(12, 102)
        Me.PayEmployeesGridView.MultiSelect = False
        Me.PayEmployeesGridView.Name = "PayEmployeesGridView"
        Me.PayEmployeesGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.PayEmployeesGridView.Size = New System.Drawing.Size(628, 188)
        Me.PayEmployeesGridView.TabIndex = 196
        '
        'CheckedDataGridViewCheckBoxColumn
        '
        Me.CheckedDataGridViewCheckBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.CheckedDataGridViewCheckBoxColumn.DataPropertyName = "Checked"
        Me.CheckedDataGridViewCheckBoxColumn.HeaderText = "Pay"
        Me.CheckedDataGridViewCheckBoxColumn.Name = "CheckedDataGridViewCheckBoxColumn"
        Me.CheckedDataGridViewCheckBoxColumn.Width = 31
        '
        'PayDateDataGridViewTextBoxColumn
        '
        Me.PayDateDataGridViewTextBoxColumn.DataPropertyName = "PayDate"
        DataGridViewCellStyle1.Format = "MM/dd/yyyy"
        Me.PayDateDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle1
        Me.PayDateDataGridViewTextBoxColumn.HeaderText = "Date"
        Me.PayDateDataGridViewTextBoxColumn.Name = "PayDateDataGridViewTextBoxColumn"
        Me.PayDateDataGridViewTextBoxColumn.ReadOnly = True
        '
        'AmountDataGridViewTextBoxColumn
        '
        Me.AmountDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.AmountDataGridViewTextBoxColumn.DataPropertyName = "Amount"
        DataGridViewCellStyle2.Format = "0.00 USD"
        DataGridViewCellStyle2.NullValue = "0.00 USD"
        Me.AmountDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.AmountDataGridViewTextBoxColumn.HeaderText = "Amount"
        Me.AmountDataGridViewTextBoxColumn.Name = "AmountDataGridViewTextBoxColumn"
        Me.AmountDataGridViewTextBoxColumn.ReadOnly = True
        Me.AmountDataGridViewTextBoxColumn.Width = 68
        '
        'AmountToPayDataGridViewTextBoxColumn
        '
        Me.AmountToPayDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.AmountToPayDataGridViewTextBoxColumn.DataPropertyName = "Amount"
        DataGridViewCellStyle3.Format = "0.00 USD"
        DataGridViewCellStyle3.NullValue = "0.00 USD"
        Me.AmountToPayDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.AmountToPayDataGridViewTextBoxColumn.HeaderText = "Amount To Pay"
        Me.AmountToPayDataGridViewTextBoxColumn.Name = "AmountToPayDataGridViewTextBoxColumn"
        Me.AmountToPayDataGridViewTextBoxColumn.ReadOnly = True
        Me.AmountToPayDataGridViewTextBoxColumn.Width = 80
        '
        'PayEmployeeDetailItemBindingSource
        '
        Me.PayEmployeeDetailItemBindingSource.DataSource = GetType(MelvatoOnlineWebService.PayEmployeeDetailItem)
        '
        'EmployeeComboBox
        '
        Me.EmployeeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EmployeeComboBox.FormattingEnabled = True
        Me.EmployeeComboBox.Location = New System.Drawing.Point(106, 39)
        Me.EmployeeComboBox.Name = "EmployeeComboBox"
        Me.EmployeeComboBox.Size = New System.Drawing.Size(200, 21)
        Me.EmployeeComboBox.TabIndex = 198
        '
        'EmployeeLabel
        '
        Me.EmployeeLabel.AutoSize = True
        Me.EmployeeLabel.Location = New System.Drawing.Point(44, 42)
        Me.EmployeeLabel.Name = "EmployeeLabel"
        Me.EmployeeLabel.Size = New System.Drawing.Size(56, 13)
        Me.EmployeeLabel.TabIndex = 197
        Me.EmployeeLabel.Text = "Employee:"
        '
        'CheckNumberLabel
        '
        Me.CheckNumberLabel.AutoSize = True
        Me.CheckNumberLabel.Location = New System.Drawing.Point(19, 70)
        Me.CheckNumberLabel.Name = "CheckNumberLabel"
        Me.CheckNumberLabel.Size = New System.Drawing.Size(81, 13)
        Me.CheckNumberLabel.TabIndex = 200
        Me.CheckNumberLabel.Text = "Check Number:"
        '
        'CheckNumberTextBox
        '
        Me.CheckNumberTextBox.Location = New System.Drawing.Point(106, 67)
        Me.CheckNumberTextBox.Name = "CheckNumberTextBox"
        Me.CheckNumberTextBox.ReadOnly = True
        Me.CheckNumberTextBox.Size = New System.Drawing.Size(200, 20)
        Me.CheckNumberTextBox.TabIndex = 199
        Me.CheckNumberTextBox.Text = "0"
        '
        'APPayEmployeesForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(652, 300)
        Me.Controls.Add(Me.CheckNumberLabel)
        Me.Controls.Add(Me.CheckNumberTextBox)
        Me.Controls.Add(Me.EmployeeComboBox)
        Me.Controls.Add(Me.EmployeeLabel)
        Me.Controls.Add(Me.PayEmployeesGridView)
        Me.Controls.Add(Me.BalanceLabel)
        Me.Controls.Add(Me.BalanceTextBox)
        Me.Controls.Add(Me.AccountComboBox)
        Me.Controls.Add(Me.AccountLabel)
        Me.Controls.Add(Me.AmountLabel)
        Me.Controls.Add(Me.AmountTextBox)
        Me.Controls.Add(Me.DateLabel)
        Me.Controls.Add(Me.DateDateTimePicker)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "APPayEmployeesForm"
        Me.Tag = "APPayMultipleVendorsForm"
        Me.Text = "Pay Employees"
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PayEmployeesGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PayEmployeeDetailItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents PayEmployeesGridView As System.Windows.Forms.DataGridView
    Friend WithEvents CheckNumberLabel As System.Windows.Forms.Label
    Friend WithEvents CheckNumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EmployeeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents EmployeeLabel As System.Windows.Forms.Label
    Friend WithEvents PayEmployeeDetailItemBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CheckedDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents PayDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AmountDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AmountToPayDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
