<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GLAccountsSummaryForm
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
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GLAccountsSummaryForm))
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.BankAccountsTabPage = New System.Windows.Forms.TabPage
        Me.BankAccountsDataGridView = New System.Windows.Forms.DataGridView
        Me.AccountNumberDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AccountNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BalanceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AccountItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AccountsReceivableTabPage = New System.Windows.Forms.TabPage
        Me.AccountsReceivableDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AccountsPayableTabPage = New System.Windows.Forms.TabPage
        Me.AccountsPayableDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TabControl1.SuspendLayout()
        Me.BankAccountsTabPage.SuspendLayout()
        CType(Me.BankAccountsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccountItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AccountsReceivableTabPage.SuspendLayout()
        CType(Me.AccountsReceivableDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AccountsPayableTabPage.SuspendLayout()
        CType(Me.AccountsPayableDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.BankAccountsTabPage)
        Me.TabControl1.Controls.Add(Me.AccountsReceivableTabPage)
        Me.TabControl1.Controls.Add(Me.AccountsPayableTabPage)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(652, 383)
        Me.TabControl1.TabIndex = 0
        '
        'BankAccountsTabPage
        '
        Me.BankAccountsTabPage.Controls.Add(Me.BankAccountsDataGridView)
        Me.BankAccountsTabPage.Location = New System.Drawing.Point(4, 22)
        Me.BankAccountsTabPage.Name = "BankAccountsTabPage"
        Me.BankAccountsTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.BankAccountsTabPage.Size = New System.Drawing.Size(644, 357)
        Me.BankAccountsTabPage.TabIndex = 0
        Me.BankAccountsTabPage.Text = "Bank Accounts"
        Me.BankAccountsTabPage.UseVisualStyleBackColor = True
        '
        'BankAccountsDataGridView
        '
        Me.BankAccountsDataGridView.AutoGenerateColumns = False
        Me.BankAccountsDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.BankAccountsDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.BankAccountsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BankAccountsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.AccountNumberDataGridViewTextBoxColumn, Me.AccountNameDataGridViewTextBoxColumn, Me.BalanceDataGridViewTextBoxColumn})
        Me.BankAccountsDataGridView.DataSource = Me.AccountItemBindingSource
        Me.BankAccountsDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BankAccountsDataGridView.Location = New System.Drawing.Point(3, 3)
        Me.BankAccountsDataGridView.MultiSelect = False
        Me.BankAccountsDataGridView.Name = "BankAccountsDataGridView"
        Me.BankAccountsDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.BankAccountsDataGridView.Size = New System.Drawing.Size(638, 351)
        Me.BankAccountsDataGridView.TabIndex = 1
        '
        'AccountNumberDataGridViewTextBoxColumn
        '
        Me.AccountNumberDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.AccountNumberDataGridViewTextBoxColumn.DataPropertyName = "AccountNumber"
        Me.AccountNumberDataGridViewTextBoxColumn.HeaderText = "Account Number"
        Me.AccountNumberDataGridViewTextBoxColumn.Name = "AccountNumberDataGridViewTextBoxColumn"
        Me.AccountNumberDataGridViewTextBoxColumn.ReadOnly = True
        Me.AccountNumberDataGridViewTextBoxColumn.Width = 103
        '
        'AccountNameDataGridViewTextBoxColumn
        '
        Me.AccountNameDataGridViewTextBoxColumn.DataPropertyName = "AccountName"
        Me.AccountNameDataGridViewTextBoxColumn.HeaderText = "Account Name"
        Me.AccountNameDataGridViewTextBoxColumn.Name = "AccountNameDataGridViewTextBoxColumn"
        Me.AccountNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'BalanceDataGridViewTextBoxColumn
        '
        Me.BalanceDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.BalanceDataGridViewTextBoxColumn.DataPropertyName = "Balance"
        DataGridViewCellStyle2.Format = "0.00 USD"
        DataGridViewCellStyle2.NullValue = "0.00 USD"
        Me.BalanceDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.BalanceDataGridViewTextBoxColumn.HeaderText = "Balance"
        Me.BalanceDataGridViewTextBoxColumn.Name = "BalanceDataGridViewTextBoxColumn"
        Me.BalanceDataGridViewTextBoxColumn.ReadOnly = True
        Me.BalanceDataGridViewTextBoxColumn.Width = 71
        '
        'AccountItemBindingSource
        '
        Me.AccountItemBindingSource.DataSource = GetType(ObleVik.MelvatoOnlineWebService.AccountItem)
        '
        'AccountsReceivableTabPage
        '
        Me.AccountsReceivableTabPage.Controls.Add(Me.AccountsReceivableDataGridView)
        Me.AccountsReceivableTabPage.Location = New System.Drawing.Point(4, 22)
        Me.AccountsReceivableTabPage.Name = "AccountsReceivableTabPage"
        Me.AccountsReceivableTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.AccountsReceivableTabPage.Size = New System.Drawing.Size(644, 357)
        Me.AccountsReceivableTabPage.TabIndex = 1
        Me.AccountsReceivableTabPage.Text = "Accounts Receivable"
        Me.AccountsReceivableTabPage.UseVisualStyleBackColor = True
        '
        'AccountsReceivableDataGridView
        '
        Me.AccountsReceivableDataGridView.AutoGenerateColumns = False
        Me.AccountsReceivableDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.AccountsReceivableDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.AccountsReceivableDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.AccountsReceivableDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3})
        Me.AccountsReceivableDataGridView.DataSource = Me.AccountItemBindingSource
        Me.AccountsReceivableDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AccountsReceivableDataGridView.Location = New System.Drawing.Point(3, 3)
        Me.AccountsReceivableDataGridView.MultiSelect = False
        Me.AccountsReceivableDataGridView.Name = "AccountsReceivableDataGridView"
        Me.AccountsReceivableDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.AccountsReceivableDataGridView.Size = New System.Drawing.Size(638, 351)
        Me.AccountsReceivableDataGridView.TabIndex = 2
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "AccountNumber"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Account Number"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "AccountName"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Account Name"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Balance"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Balance"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'AccountsPayableTabPage
        '
        Me.AccountsPayableTabPage.Controls.Add(Me.AccountsPayableDataGridView)
        Me.AccountsPayableTabPage.Location = New System.Drawing.Point(4, 22)
        Me.AccountsPayableTabPage.Name = "AccountsPayableTabPage"
        Me.AccountsPayableTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.AccountsPayableTabPage.Size = New System.Drawing.Size(644, 357)
        Me.AccountsPayableTabPage.TabIndex = 2
        Me.AccountsPayableTabPage.Text = "Accounts Payable"
        Me.AccountsPayableTabPage.UseVisualStyleBackColor = True
        '
        'AccountsPayableDataGridView
        '
        Me.AccountsPayableDataGridView.AutoGenerateColumns = False
        Me.AccountsPayableDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.AccountsPayableDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.AccountsPayableDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.AccountsPayableDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6})
        Me.AccountsPayableDataGridView.DataSource = Me.AccountItemBindingSource
        Me.AccountsPayableDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AccountsPayableDataGridView.Location = New System.Drawing.Point(3, 3)
        Me.AccountsPayableDataGridView.MultiSelect = False
        Me.AccountsPayableDataGridView.Name = "AccountsPayableDataGridView"
        Me.AccountsPayableDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.AccountsPayableDataGridView.Size = New System.Drawing.Size(638, 351)
        Me.AccountsPayableDataGridView.TabIndex = 3
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "AccountNumber"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Account Number"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "AccountName"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Account Name"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Balance"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Balance"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'GLAccountsSummaryForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(652, 383)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "GLAccountsSummaryForm"
        Me.Tag = "GLAccountsSummaryForm"
        Me.Text = "Accounts Summary"
        Me.TabControl1.ResumeLayout(False)
        Me.BankAccountsTabPage.ResumeLayout(False)
        CType(Me.BankAccountsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccountItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AccountsReceivableTabPage.ResumeLayout(False)
        CType(Me.AccountsReceivableDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AccountsPayableTabPage.ResumeLayout(False)
        CType(Me.AccountsPayableDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents BankAccountsTabPage As System.Windows.Forms.TabPage
    Friend WithEvents AccountsReceivableTabPage As System.Windows.Forms.TabPage
    Friend WithEvents AccountsPayableTabPage As System.Windows.Forms.TabPage
    Friend WithEvents BankAccountsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents AccountItemBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AccountsReceivableDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AccountsPayableDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AccountNumberDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AccountNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BalanceDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
