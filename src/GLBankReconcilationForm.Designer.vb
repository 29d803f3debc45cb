<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GLBankReconcilationForm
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
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GLBankReconcilationForm))
        Me.InterestEarnedLabel = New System.Windows.Forms.Label()
        Me.InterestEarnedTextBox = New System.Windows.Forms.TextBox()
        Me.StatementBalanceLabel = New System.Windows.Forms.Label()
        Me.StatementBalanceTextBox = New System.Windows.Forms.TextBox()
        Me.AccountLabel = New System.Windows.Forms.Label()
        Me.AccountComboBox = New System.Windows.Forms.ComboBox()
        Me.EndBookBalanceLabel = New System.Windows.Forms.Label()
        Me.EndBookBalanceTextBox = New System.Windows.Forms.TextBox()
        Me.AdjBookBalanceLabel = New System.Windows.Forms.Label()
        Me.AdjBookBalanceTextBox = New System.Windows.Forms.TextBox()
        Me.ClearedCreditsOSLabel = New System.Windows.Forms.Label()
        Me.ClearedCreditsOSTextBox = New System.Windows.Forms.TextBox()
        Me.PosDebitsOSLabel = New System.Windows.Forms.Label()
        Me.PosDebitsOSTextBox = New System.Windows.Forms.TextBox()
        Me.PosTotalCreditsLabel = New System.Windows.Forms.Label()
        Me.PosTotalCreditsTextBox = New System.Windows.Forms.TextBox()
        Me.BookStartingBalanceLabel = New System.Windows.Forms.Label()
        Me.BookStartingBalanceTextBox = New System.Windows.Forms.TextBox()
        Me.BankStartingBalanceLabel = New System.Windows.Forms.Label()
        Me.BankStartingBalanceTextBox = New System.Windows.Forms.TextBox()
        Me.NegTotalDebitsLabel = New System.Windows.Forms.Label()
        Me.NegTotalDebitsTextBox = New System.Windows.Forms.TextBox()
        Me.NegCreditsOSLabel = New System.Windows.Forms.Label()
        Me.NegCreditsOSTextBox = New System.Windows.Forms.TextBox()
        Me.ClearedDebitsOSLabel = New System.Windows.Forms.Label()
        Me.ClearedDebitsOSTextBox = New System.Windows.Forms.TextBox()
        Me.BankBalanceLabel = New System.Windows.Forms.Label()
        Me.BankBalanceTextBox = New System.Windows.Forms.TextBox()
        Me.UnreconciledLabel = New System.Windows.Forms.Label()
        Me.UnreconciledTextBox = New System.Windows.Forms.TextBox()
        Me.BankChargesLabel = New System.Windows.Forms.Label()
        Me.BankChargesTextBox = New System.Windows.Forms.TextBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.CreditsTabPage = New System.Windows.Forms.TabPage()
        Me.CreditsDataGridView = New System.Windows.Forms.DataGridView()
        Me.ClearYN = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.RecDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RecTypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AmountDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BankReconcilationCreditItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DebitsTabPage = New System.Windows.Forms.TabPage()
        Me.DebitsDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BankReconcilationDebitItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.ErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.TabControl1.SuspendLayout()
        Me.CreditsTabPage.SuspendLayout()
        CType(Me.CreditsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BankReconcilationCreditItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DebitsTabPage.SuspendLayout()
        CType(Me.DebitsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BankReconcilationDebitItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'InterestEarnedLabel
        '
        Me.InterestEarnedLabel.AutoSize = True
        Me.InterestEarnedLabel.Location = New System.Drawing.Point(39, 40)
        Me.InterestEarnedLabel.Name = "InterestEarnedLabel"
        Me.InterestEarnedLabel.Size = New System.Drawing.Size(82, 13)
        Me.InterestEarnedLabel.TabIndex = 65
        Me.InterestEarnedLabel.Text = "Interest Earned:"
        '
        'InterestEarnedTextBox
        '
        Me.InterestEarnedTextBox.Location = New System.Drawing.Point(127, 37)
        Me.InterestEarnedTextBox.Name = "InterestEarnedTextBox"
        Me.InterestEarnedTextBox.Size = New System.Drawing.Size(170, 20)
        Me.InterestEarnedTextBox.TabIndex = 64
        Me.InterestEarnedTextBox.Text = "0.00"
        '
        'StatementBalanceLabel
        '
        Me.StatementBalanceLabel.AutoSize = True
        Me.StatementBalanceLabel.Location = New System.Drawing.Point(355, 14)
        Me.StatementBalanceLabel.Name = "StatementBalanceLabel"
        Me.StatementBalanceLabel.Size = New System.Drawing.Size(100, 13)
        Me.StatementBalanceLabel.TabIndex = 128
        Me.StatementBalanceLabel.Text = "Statement Balance:"
        '
        'StatementBalanceTextBox
        '
        Me.StatementBalanceTextBox.Location = New System.Drawing.Point(461, 11)
        Me.StatementBalanceTextBox.Name = "StatementBalanceTextBox"
        Me.StatementBalanceTextBox.Size = New System.Drawing.Size(170, 20)
        Me.StatementBalanceTextBox.TabIndex = 127
        Me.StatementBalanceTextBox.Text = "0.00"
        '
        'AccountLabel
        '
        Me.AccountLabel.AutoSize = True
        Me.AccountLabel.Location = New System.Drawing.Point(71, 14)
        Me.AccountLabel.Name = "AccountLabel"
        Me.AccountLabel.Size = New System.Drawing.Size(50, 13)
        Me.AccountLabel.TabIndex = 130
        Me.AccountLabel.Text = "Account:"
        '
        'AccountComboBox
        '
        Me.AccountComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AccountComboBox.FormattingEnabled = True
        Me.AccountComboBox.Location = New System.Drawing.Point(127, 10)
        Me.AccountComboBox.Name = "AccountComboBox"
        Me.AccountComboBox.Size = New System.Drawing.Size(170, 21)
        Me.AccountComboBox.TabIndex = 148
        '
        'EndBookBalanceLabel
        '
        Me.EndBookBalanceLabel.AutoSize = True
        Me.EndBookBalanceLabel.Location = New System.Drawing.Point(22, 196)
        Me.EndBookBalanceLabel.Name = "EndBookBalanceLabel"
        Me.EndBookBalanceLabel.Size = New System.Drawing.Size(99, 13)
        Me.EndBookBalanceLabel.TabIndex = 150
        Me.EndBookBalanceLabel.Text = "End Book Balance:"
        '
        'EndBookBalanceTextBox
        '
        Me.EndBookBalanceTextBox.Location = New System.Drawing.Point(127, 193)
        Me.EndBookBalanceTextBox.Name = "EndBookBalanceTextBox"
        Me.EndBookBalanceTextBox.ReadOnly = True
        Me.EndBookBalanceTextBox.Size = New System.Drawing.Size(170, 20)
        Me.EndBookBalanceTextBox.TabIndex = 149
        Me.EndBookBalanceTextBox.Text = "0.00"
        '
        'AdjBookBalanceLabel
        '
        Me.AdjBookBalanceLabel.AutoSize = True
        Me.AdjBookBalanceLabel.Location = New System.Drawing.Point(23, 170)
        Me.AdjBookBalanceLabel.Name = "AdjBookBalanceLabel"
        Me.AdjBookBalanceLabel.Size = New System.Drawing.Size(98, 13)
        Me.AdjBookBalanceLabel.TabIndex = 152
        Me.AdjBookBalanceLabel.Text = "Adj. Book Balance:"
        '
        'AdjBookBalanceTextBox
        '
        Me.AdjBookBalanceTextBox.Location = New System.Drawing.Point(127, 167)
        Me.AdjBookBalanceTextBox.Name = "AdjBookBalanceTextBox"
        Me.AdjBookBalanceTextBox.ReadOnly = True
        Me.AdjBookBalanceTextBox.Size = New System.Drawing.Size(170, 20)
        Me.AdjBookBalanceTextBox.TabIndex = 151
        Me.AdjBookBalanceTextBox.Text = "0.00"
        '
        'ClearedCreditsOSLabel
        '
        Me.ClearedCreditsOSLabel.AutoSize = True
        Me.ClearedCreditsOSLabel.Location = New System.Drawing.Point(17, 144)
        Me.ClearedCreditsOSLabel.Name = "ClearedCreditsOSLabel"
        Me.ClearedCreditsOSLabel.Size = New System.Drawing.Size(104, 13)
        Me.ClearedCreditsOSLabel.TabIndex = 154
        Me.ClearedCreditsOSLabel.Text = "Cleared Credits O/S:"
        '
        'ClearedCreditsOSTextBox
        '
        Me.ClearedCreditsOSTextBox.Location = New System.Drawing.Point(127, 141)
        Me.ClearedCreditsOSTextBox.Name = "ClearedCreditsOSTextBox"
        Me.ClearedCreditsOSTextBox.ReadOnly = True
        Me.ClearedCreditsOSTextBox.Size = New System.Drawing.Size(170, 20)
        Me.ClearedCreditsOSTextBox.TabIndex = 153
        Me.ClearedCreditsOSTextBox.Text = "0.00"
        '
        'PosDebitsOSLabel
        '
        Me.PosDebitsOSLabel.AutoSize = True
        Me.PosDebitsOSLabel.Location = New System.Drawing.Point(54, 118)
        Me.PosDebitsOSLabel.Name = "PosDebitsOSLabel"
        Me.PosDebitsOSLabel.Size = New System.Drawing.Size(67, 13)
        Me.PosDebitsOSLabel.TabIndex = 156
        Me.PosDebitsOSLabel.Text = "+ Debits OS:"
        '
        'PosDebitsOSTextBox
        '
        Me.PosDebitsOSTextBox.Location = New System.Drawing.Point(127, 115)
        Me.PosDebitsOSTextBox.Name = "PosDebitsOSTextBox"
        Me.PosDebitsOSTextBox.ReadOnly = True
        Me.PosDebitsOSTextBox.Size = New System.Drawing.Size(170, 20)
        Me.PosDebitsOSTextBox.TabIndex = 155
        Me.PosDebitsOSTextBox.Text = "0.00"
        '
        'PosTotalCreditsLabel
        '
        Me.PosTotalCreditsLabel.AutoSize = True
        Me.PosTotalCreditsLabel.Location = New System.Drawing.Point(43, 92)
        Me.PosTotalCreditsLabel.Name = "PosTotalCreditsLabel"
        Me.PosTotalCreditsLabel.Size = New System.Drawing.Size(78, 13)
        Me.PosTotalCreditsLabel.TabIndex = 158
        Me.PosTotalCreditsLabel.Text = "+ Total Credits:"
        '
        'PosTotalCreditsTextBox
        '
        Me.PosTotalCreditsTextBox.Location = New System.Drawing.Point(127, 89)
        Me.PosTotalCreditsTextBox.Name = "PosTotalCreditsTextBox"
        Me.PosTotalCreditsTextBox.ReadOnly = True
        Me.PosTotalCreditsTextBox.Size = New System.Drawing.Size(170, 20)
        Me.PosTotalCreditsTextBox.TabIndex = 157
        Me.PosTotalCreditsTextBox.Text = "0.00"
        '
        'BookStartingBalanceLabel
        '
        Me.BookStartingBalanceLabel.AutoSize = True
        Me.BookStartingBalanceLabel.Location = New System.Drawing.Point(5, 66)
        Me.BookStartingBalanceLabel.Name = "BookStartingBalanceLabel"
        Me.BookStartingBalanceLabel.Size = New System.Drawing.Size(116, 13)
        Me.BookStartingBalanceLabel.TabIndex = 160
        Me.BookStartingBalanceLabel.Text = "Book Starting Balance:"
        '
        'BookStartingBalanceTextBox
        '
        Me.BookStartingBalanceTextBox.Location = New System.Drawing.Point(127, 63)
        Me.BookStartingBalanceTextBox.Name = "BookStartingBalanceTextBox"
        Me.BookStartingBalanceTextBox.ReadOnly = True
        Me.BookStartingBalanceTextBox.Size = New System.Drawing.Size(170, 20)
        Me.BookStartingBalanceTextBox.TabIndex = 159
        Me.BookStartingBalanceTextBox.Text = "0.00"
        '
        'BankStartingBalanceLabel
        '
        Me.BankStartingBalanceLabel.AutoSize = True
        Me.BankStartingBalanceLabel.Location = New System.Drawing.Point(339, 66)
        Me.BankStartingBalanceLabel.Name = "BankStartingBalanceLabel"
        Me.BankStartingBalanceLabel.Size = New System.Drawing.Size(116, 13)
        Me.BankStartingBalanceLabel.TabIndex = 174
        Me.BankStartingBalanceLabel.Text = "Bank Starting Balance:"
        '
        'BankStartingBalanceTextBox
        '
        Me.BankStartingBalanceTextBox.Location = New System.Drawing.Point(461, 63)
        Me.BankStartingBalanceTextBox.Name = "BankStartingBalanceTextBox"
        Me.BankStartingBalanceTextBox.ReadOnly = True
        Me.BankStartingBalanceTextBox.Size = New System.Drawing.Size(170, 20)
        Me.BankStartingBalanceTextBox.TabIndex = 173
        Me.BankStartingBalanceTextBox.Text = "0.00"
        '
        'NegTotalDebitsLabel
        '
        Me.NegTotalDebitsLabel.AutoSize = True
        Me.NegTotalDebitsLabel.Location = New System.Drawing.Point(382, 92)
        Me.NegTotalDebitsLabel.Name = "NegTotalDebitsLabel"
        Me.NegTotalDebitsLabel.Size = New System.Drawing.Size(73, 13)
        Me.NegTotalDebitsLabel.TabIndex = 172
        Me.NegTotalDebitsLabel.Text = "- Total Debits:"
        '
        'NegTotalDebitsTextBox
        '
        Me.NegTotalDebitsTextBox.Location = New System.Drawing.Point(461, 89)
        Me.NegTotalDebitsTextBox.Name = "NegTotalDebitsTextBox"
        Me.NegTotalDebitsTextBox.ReadOnly = True
        Me.NegTotalDebitsTextBox.Size = New System.Drawing.Size(170, 20)
        Me.NegTotalDebitsTextBox.TabIndex = 171
        Me.NegTotalDebitsTextBox.Text = "0.00"
        '
        'NegCreditsOSLabel
        '
        Me.NegCreditsOSLabel.AutoSize = True
        Me.NegCreditsOSLabel.Location = New System.Drawing.Point(389, 118)
        Me.NegCreditsOSLabel.Name = "NegCreditsOSLabel"
        Me.NegCreditsOSLabel.Size = New System.Drawing.Size(66, 13)
        Me.NegCreditsOSLabel.TabIndex = 170
        Me.NegCreditsOSLabel.Text = "- Credits OS:"
        '
        'NegCreditsOSTextBox
        '
        Me.NegCreditsOSTextBox.Location = New System.Drawing.Point(461, 115)
        Me.NegCreditsOSTextBox.Name = "NegCreditsOSTextBox"
        Me.NegCreditsOSTextBox.ReadOnly = True
        Me.NegCreditsOSTextBox.Size = New System.Drawing.Size(170, 20)
        Me.NegCreditsOSTextBox.TabIndex = 169
        Me.NegCreditsOSTextBox.Text = "0.00"
        '
        'ClearedDebitsOSLabel
        '
        Me.ClearedDebitsOSLabel.AutoSize = True
        Me.ClearedDebitsOSLabel.Location = New System.Drawing.Point(353, 144)
        Me.ClearedDebitsOSLabel.Name = "ClearedDebitsOSLabel"
        Me.ClearedDebitsOSLabel.Size = New System.Drawing.Size(102, 13)
        Me.ClearedDebitsOSLabel.TabIndex = 168
        Me.ClearedDebitsOSLabel.Text = "Cleared Debits O/S:"
        '
        'ClearedDebitsOSTextBox
        '
        Me.ClearedDebitsOSTextBox.Location = New System.Drawing.Point(461, 141)
        Me.ClearedDebitsOSTextBox.Name = "ClearedDebitsOSTextBox"
        Me.ClearedDebitsOSTextBox.ReadOnly = True
        Me.ClearedDebitsOSTextBox.Size = New System.Drawing.Size(170, 20)
        Me.ClearedDebitsOSTextBox.TabIndex = 167
        Me.ClearedDebitsOSTextBox.Text = "0.00"
        '
        'BankBalanceLabel
        '
        Me.BankBalanceLabel.AutoSize = True
        Me.BankBalanceLabel.Location = New System.Drawing.Point(378, 170)
        Me.BankBalanceLabel.Name = "BankBalanceLabel"
        Me.BankBalanceLabel.Size = New System.Drawing.Size(77, 13)
        Me.BankBalanceLabel.TabIndex = 166
        Me.BankBalanceLabel.Text = "Bank Balance:"
        '
        'BankBalanceTextBox
        '
        Me.BankBalanceTextBox.Location = New System.Drawing.Point(461, 167)
        Me.BankBalanceTextBox.Name = "BankBalanceTextBox"
        Me.BankBalanceTextBox.ReadOnly = True
        Me.BankBalanceTextBox.Size = New System.Drawing.Size(170, 20)
        Me.BankBalanceTextBox.TabIndex = 165
        Me.BankBalanceTextBox.Text = "0.00"
        '
        'UnreconciledLabel
        '
        Me.UnreconciledLabel.AutoSize = True
        Me.UnreconciledLabel.Location = New System.Drawing.Point(382, 196)
        Me.UnreconciledLabel.Name = "UnreconciledLabel"
        Me.UnreconciledLabel.Size = New System.Drawing.Size(73, 13)
        Me.UnreconciledLabel.TabIndex = 164
        Me.UnreconciledLabel.Text = "Unreconciled:"
        '
        'UnreconciledTextBox
        '
        Me.UnreconciledTextBox.Location = New System.Drawing.Point(461, 193)
        Me.UnreconciledTextBox.Name = "UnreconciledTextBox"
        Me.UnreconciledTextBox.ReadOnly = True
        Me.UnreconciledTextBox.Size = New System.Drawing.Size(170, 20)
        Me.UnreconciledTextBox.TabIndex = 163
        Me.UnreconciledTextBox.Text = "0.00"
        '
        'BankChargesLabel
        '
        Me.BankChargesLabel.AutoSize = True
        Me.BankChargesLabel.Location = New System.Drawing.Point(378, 40)
        Me.BankChargesLabel.Name = "BankChargesLabel"
        Me.BankChargesLabel.Size = New System.Drawing.Size(77, 13)
        Me.BankChargesLabel.TabIndex = 162
        Me.BankChargesLabel.Text = "Bank Charges:"
        '
        'BankChargesTextBox
        '
        Me.BankChargesTextBox.Location = New System.Drawing.Point(461, 37)
        Me.BankChargesTextBox.Name = "BankChargesTextBox"
        Me.BankChargesTextBox.Size = New System.Drawing.Size(170, 20)
        Me.BankChargesTextBox.TabIndex = 161
        Me.BankChargesTextBox.Text = "0.00"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.CreditsTabPage)
        Me.TabControl1.Controls.Add(Me.DebitsTabPage)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TabControl1.Location = New System.Drawing.Point(0, 219)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(652, 191)
        Me.TabControl1.TabIndex = 175
        '
        'CreditsTabPage
        '
        Me.CreditsTabPage.Controls.Add(Me.CreditsDataGridView)
        Me.CreditsTabPage.Location = New System.Drawing.Point(4, 22)
        Me.CreditsTabPage.Name = "CreditsTabPage"
        Me.CreditsTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.CreditsTabPage.Size = New System.Drawing.Size(644, 165)
        Me.CreditsTabPage.TabIndex = 0
        Me.CreditsTabPage.Text = "Credits"
        Me.CreditsTabPage.UseVisualStyleBackColor = True
        '
        'CreditsDataGridView
        '
        Me.CreditsDataGridView.AutoGenerateColumns = False
        Me.CreditsDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CreditsDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.CreditsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CreditsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ClearYN, Me.RecDateDataGridViewTextBoxColumn, Me.RecTypeDataGridViewTextBoxColumn, Me.AmountDataGridViewTextBoxColumn})
        Me.CreditsDataGridView.DataSource = Me.BankReconcilationCreditItemBindingSource
        Me.CreditsDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CreditsDataGridView.Location = New System.Drawing.Point(3, 3)
        Me.CreditsDataGridView.MultiSelect = False
        Me.CreditsDataGridView.Name = "CreditsDataGridView"
        Me.CreditsDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.CreditsDataGridView.Size = New System.Drawing.Size(638, 159)
        Me.CreditsDataGridView.TabIndex = 1
        '
        'ClearYN
        '
        Me.ClearYN.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.ClearYN.DataPropertyName = "Checked"
        Me.ClearYN.HeaderText = "ClearYN"
        Me.ClearYN.Name = "ClearYN"
        Me.ClearYN.Width = 52
        '
        'RecDateDataGridViewTextBoxColumn
        '
        Me.RecDateDataGridViewTextBoxColumn.DataPropertyName = "RecDate"
        Me.RecDateDataGridViewTextBoxColumn.HeaderText = "Date"
        Me.RecDateDataGridViewTextBoxColumn.Name = "RecDateDataGridViewTextBoxColumn"
        Me.RecDateDataGridViewTextBoxColumn.ReadOnly = True
        '
        'RecTypeDataGridViewTextBoxColumn
        '
        Me.RecTypeDataGridViewTextBoxColumn.DataPropertyName = "RecType"
        Me.RecTypeDataGridViewTextBoxColumn.HeaderText = "Type"
        Me.RecTypeDataGridViewTextBoxColumn.Name = "RecTypeDataGridViewTextBoxColumn"
        Me.RecTypeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'AmountDataGridViewTextBoxColumn
        '
        Me.AmountDataGridViewTextBoxColumn.DataPropertyName = "Amount"
        DataGridViewCellStyle2.Format = "0.00 USD"
        DataGridViewCellStyle2.NullValue = "0.00 USD"
        Me.AmountDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.AmountDataGridViewTextBoxColumn.HeaderText = "Amount"
        Me.AmountDataGridViewTextBoxColumn.Name = "AmountDataGridViewTextBoxColumn"
        Me.AmountDataGridViewTextBoxColumn.ReadOnly = True
        '
        'BankReconcilationCreditItemBindingSource
        '
        Me.BankReconcilationCreditItemBindingSource.DataSource = GetType(ObleVik.MelvatoOnlineWebService.BankReconcilationItem)
        '
        'DebitsTabPage
        '
        Me.DebitsTabPage.Controls.Add(Me.DebitsDataGridView)
        Me.DebitsTabPage.Controls.Add(Me.DataGridView2)
        Me.DebitsTabPage.Location = New System.Drawing.Point(4, 22)
        Me.DebitsTabPage.Name = "DebitsTabPage"
        Me.DebitsTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.DebitsTabPage.Size = New System.Drawing.Size(644, 165)
        Me.DebitsTabPage.TabIndex = 1
        Me.DebitsTabPage.Text = "Debits"
        Me.DebitsTabPage.UseVisualStyleBackColor = True
        '
        'DebitsDataGridView
        '
        Me.DebitsDataGridView.AutoGenerateColumns = False
        Me.DebitsDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DebitsDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DebitsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DebitsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewCheckBoxColumn1, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn2})
        Me.DebitsDataGridView.DataSource = Me.BankReconcilationDebitItemBindingSource
        Me.DebitsDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DebitsDataGridView.Location = New System.Drawing.Point(3, 3)
        Me.DebitsDataGridView.MultiSelect = False
        Me.DebitsDataGridView.Name = "DebitsDataGridView"
        Me.DebitsDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DebitsDataGridView.Size = New System.Drawing.Size(638, 159)
        Me.DebitsDataGridView.TabIndex = 2
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "Checked"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "ClearYN"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.Width = 52
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "RecDate"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "RecType"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Type"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Amount"
        DataGridViewCellStyle4.Format = "0.00 USD"
        DataGridViewCellStyle4.NullValue = "0.00 USD"
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn2.HeaderText = "Amount"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'BankReconcilationDebitItemBindingSource
        '
        Me.BankReconcilationDebitItemBindingSource.DataSource = GetType(ObleVik.MelvatoOnlineWebService.BankReconcilationItem)
        '
        'DataGridView2
        '
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView2.Location = New System.Drawing.Point(3, 3)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(638, 159)
        Me.DataGridView2.TabIndex = 0
        '
        'ErrorProvider
        '
        Me.ErrorProvider.ContainerControl = Me
        '
        'GLBankReconcilationForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(652, 410)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.BankStartingBalanceLabel)
        Me.Controls.Add(Me.BankStartingBalanceTextBox)
        Me.Controls.Add(Me.NegTotalDebitsLabel)
        Me.Controls.Add(Me.NegTotalDebitsTextBox)
        Me.Controls.Add(Me.NegCreditsOSLabel)
        Me.Controls.Add(Me.NegCreditsOSTextBox)
        Me.Controls.Add(Me.ClearedDebitsOSLabel)
        Me.Controls.Add(Me.ClearedDebitsOSTextBox)
        Me.Controls.Add(Me.BankBalanceLabel)
        Me.Controls.Add(Me.BankBalanceTextBox)
        Me.Controls.Add(Me.UnreconciledLabel)
        Me.Controls.Add(Me.UnreconciledTextBox)
        Me.Controls.Add(Me.BankChargesLabel)
        Me.Controls.Add(Me.BankChargesTextBox)
        Me.Controls.Add(Me.BookStartingBalanceLabel)
        Me.Controls.Add(Me.BookStartingBalanceTextBox)
        Me.Controls.Add(Me.PosTotalCreditsLabel)
        Me.Controls.Add(Me.PosTotalCreditsTextBox)
        Me.Controls.Add(Me.PosDebitsOSLabel)
        Me.Controls.Add(Me.PosDebitsOSTextBox)
        Me.Controls.Add(Me.ClearedCreditsOSLabel)
        Me.Controls.Add(Me.ClearedCreditsOSTextBox)
        Me.Controls.Add(Me.AdjBookBalanceLabel)
        Me.Controls.Add(Me.AdjBookBalanceTextBox)
        Me.Controls.Add(Me.EndBookBalanceLabel)
        Me.Controls.Add(Me.EndBookBalanceTextBox)
        Me.Controls.Add(Me.AccountComboBox)
        Me.Controls.Add(Me.AccountLabel)
        Me.Controls.Add(Me.StatementBalanceLabel)
        Me.Controls.Add(Me.StatementBalanceTextBox)
        Me.Controls.Add(Me.InterestEarnedLabel)
        Me.Controls.Add(Me.InterestEarnedTextBox)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "GLBankReconcilationForm"
        Me.Tag = "GLBankReconcilationForm"
        Me.Text = "Bank Reconcilation"
        Me.TabControl1.ResumeLayout(False)
        Me.CreditsTabPage.ResumeLayout(False)
        CType(Me.CreditsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BankReconcilationCreditItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DebitsTabPage.ResumeLayout(False)
        CType(Me.DebitsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BankReconcilationDebitItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents InterestEarnedLabel As System.Windows.Forms.Label
    Friend WithEvents InterestEarnedTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AccountLabel As System.Windows.Forms.Label
    Friend WithEvents StatementBalanceLabel As System.Windows.Forms.Label
    Friend WithEvents StatementBalanceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AccountComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents BankStartingBalanceLabel As System.Windows.Forms.Label
    Friend WithEvents BankStartingBalanceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NegTotalDebitsLabel As System.Windows.Forms.Label
    Friend WithEvents NegTotalDebitsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NegCreditsOSLabel As System.Windows.Forms.Label
    Friend WithEvents NegCreditsOSTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ClearedDebitsOSLabel As System.Windows.Forms.Label
    Friend WithEvents ClearedDebitsOSTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BankBalanceLabel As System.Windows.Forms.Label
    Friend WithEvents BankBalanceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UnreconciledLabel As System.Windows.Forms.Label
    Friend WithEvents UnreconciledTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BankChargesLabel As System.Windows.Forms.Label
    Friend WithEvents BankChargesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BookStartingBalanceLabel As System.Windows.Forms.Label
    Friend WithEvents BookStartingBalanceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PosTotalCreditsLabel As System.Windows.Forms.Label
    Friend WithEvents PosTotalCreditsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PosDebitsOSLabel As System.Windows.Forms.Label
    Friend WithEvents PosDebitsOSTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ClearedCreditsOSLabel As System.Windows.Forms.Label
    Friend WithEvents ClearedCreditsOSTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AdjBookBalanceLabel As System.Windows.Forms.Label
    Friend WithEvents AdjBookBalanceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EndBookBalanceLabel As System.Windows.Forms.Label
    Friend WithEvents EndBookBalanceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents CreditsTabPage As System.Windows.Forms.TabPage
    Friend WithEvents DebitsTabPage As System.Windows.Forms.TabPage
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents CreditsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents BankReconcilationCreditItemBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DebitsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents BankReconcilationDebitItemBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents ClearYN As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents RecDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RecTypeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AmountDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
