<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GLFindTransactionBillingResultForm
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
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GLFindTransactionBillingResultForm))
        Me.ResultTabControl = New System.Windows.Forms.TabControl()
        Me.PurchaseOrdersTabPage = New System.Windows.Forms.TabPage()
        Me.PurchaseOrdersDataGridView = New System.Windows.Forms.DataGridView()
        Me.PORefDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PODateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MemoDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PurchaseOrderItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InvoicesTabPage = New System.Windows.Forms.TabPage()
        Me.InvoicesDataGridView = New System.Windows.Forms.DataGridView()
        Me.InvoiceNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InvoiceDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MemoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InvoiceItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ResultTabControl.SuspendLayout()
        Me.PurchaseOrdersTabPage.SuspendLayout()
        CType(Me.PurchaseOrdersDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PurchaseOrderItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InvoicesTabPage.SuspendLayout()
        CType(Me.InvoicesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ResultTabControl
        '
        Me.ResultTabControl.Controls.Add(Me.PurchaseOrdersTabPage)
        Me.ResultTabControl.Controls.Add(Me.InvoicesTabPage)
        Me.ResultTabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ResultTabControl.Location = New System.Drawing.Point(0, 0)
        Me.ResultTabControl.Name = "ResultTabControl"
        Me.ResultTabControl.SelectedIndex = 0
        Me.ResultTabControl.Size = New System.Drawing.Size(652, 410)
        Me.ResultTabControl.TabIndex = 0
        '
        'PurchaseOrdersTabPage
        '
        Me.PurchaseOrdersTabPage.Controls.Add(Me.PurchaseOrdersDataGridView)
        Me.PurchaseOrdersTabPage.Location = New System.Drawing.Point(4, 22)
        Me.PurchaseOrdersTabPage.Name = "PurchaseOrdersTabPage"
        Me.PurchaseOrdersTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.PurchaseOrdersTabPage.Size = New System.Drawing.Size(644, 384)
        Me.PurchaseOrdersTabPage.TabIndex = 8
        Me.PurchaseOrdersTabPage.Text = "Purchase Orders"
        Me.PurchaseOrdersTabPage.UseVisualStyleBackColor = True
        '
        'PurchaseOrdersDataGridView
        '
        Me.PurchaseOrdersDataGridView.AutoGenerateColumns = False
        Me.PurchaseOrdersDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PurchaseOrdersDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.PurchaseOrdersDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PurchaseOrdersDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PORefDataGridViewTextBoxColumn, Me.PODateDataGridViewTextBoxColumn, Me.TotalDataGridViewTextBoxColumn1, Me.MemoDataGridViewTextBoxColumn1})
        Me.PurchaseOrdersDataGridView.DataSource = Me.PurchaseOrderItemBindingSource
        Me.PurchaseOrdersDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PurchaseOrdersDataGridView.Location = New System.Drawing.Point(3, 3)
        Me.PurchaseOrdersDataGridView.MultiSelect = False
        Me.PurchaseOrdersDataGridView.Name = "PurchaseOrdersDataGridView"
        Me.PurchaseOrdersDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.PurchaseOrdersDataGridView.Size = New System.Drawing.Size(638, 378)
        Me.PurchaseOrdersDataGridView.TabIndex = 8
        '
        'PORefDataGridViewTextBoxColumn
        '
        Me.PORefDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.PORefDataGridViewTextBoxColumn.DataPropertyName = "PORef"
        Me.PORefDataGridViewTextBoxColumn.HeaderText = "PO Ref"
        Me.PORefDataGridViewTextBoxColumn.Name = "PORefDataGridViewTextBoxColumn"
        Me.PORefDataGridViewTextBoxColumn.ReadOnly = True
        Me.PORefDataGridViewTextBoxColumn.Width = 67
        '
        'PODateDataGridViewTextBoxColumn
        '
        Me.PODateDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.PODateDataGridViewTextBoxColumn.DataPropertyName = "PODate"
        DataGridViewCellStyle3.Format = "MM/dd/yyyy"
        Me.PODateDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.PODateDataGridViewTextBoxColumn.HeaderText = "Date"
        Me.PODateDataGridViewTextBoxColumn.Name = "PODateDataGridViewTextBoxColumn"
        Me.PODateDataGridViewTextBoxColumn.ReadOnly = True
        Me.PODateDataGridViewTextBoxColumn.Width = 55
        '
        'TotalDataGridViewTextBoxColumn1
        '
        Me.TotalDataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TotalDataGridViewTextBoxColumn1.DataPropertyName = "Total"
        DataGridViewCellStyle4.Format = "0.00 USD"
        DataGridViewCellStyle4.NullValue = "0.00 USD"
        Me.TotalDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle4
        Me.TotalDataGridViewTextBoxColumn1.HeaderText = "Total"
        Me.TotalDataGridViewTextBoxColumn1.Name = "TotalDataGridViewTextBoxColumn1"
        Me.TotalDataGridViewTextBoxColumn1.ReadOnly = True
        Me.TotalDataGridViewTextBoxColumn1.Width = 56
        '
        'MemoDataGridViewTextBoxColumn1
        '
        Me.MemoDataGridViewTextBoxColumn1.DataPropertyName = "Memo"
        Me.MemoDataGridViewTextBoxColumn1.HeaderText = "Memo"
        Me.MemoDataGridViewTextBoxColumn1.Name = "MemoDataGridViewTextBoxColumn1"
        Me.MemoDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'PurchaseOrderItemBindingSource
        '
        Me.PurchaseOrderItemBindingSource.DataSource = GetType(ObleVik.MelvatoOnlineWebService.PurchaseOrderItem)
        '
        'InvoicesTabPage
        '
        Me.InvoicesTabPage.Controls.Add(Me.InvoicesDataGridView)
        Me.InvoicesTabPage.Location = New System.Drawing.Point(4, 22)
        Me.InvoicesTabPage.Name = "InvoicesTabPage"
        Me.InvoicesTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.InvoicesTabPage.Size = New System.Drawing.Size(644, 384)
        Me.InvoicesTabPage.TabIndex = 9
        Me.InvoicesTabPage.Text = "Invoices"
        Me.InvoicesTabPage.UseVisualStyleBackColor = True
        '
        'InvoicesDataGridView
        '
        Me.InvoicesDataGridView.AutoGenerateColumns = False
        Me.InvoicesDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.InvoicesDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.InvoicesDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.InvoicesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.InvoiceNoDataGridViewTextBoxColumn, Me.InvoiceDateDataGridViewTextBoxColumn, Me.TotalDataGridViewTextBoxColumn, Me.MemoDataGridViewTextBoxColumn})
        Me.InvoicesDataGridView.DataSource = Me.InvoiceItemBindingSource
        Me.InvoicesDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.InvoicesDataGridView.Location = New System.Drawing.Point(3, 3)
        Me.InvoicesDataGridView.MultiSelect = False
        Me.InvoicesDataGridView.Name = "InvoicesDataGridView"
        Me.InvoicesDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.InvoicesDataGridView.Size = New System.Drawing.Size(638, 378)
        Me.InvoicesDataGridView.TabIndex = 9
        '
        'InvoiceNoDataGridViewTextBoxColumn
        '
        Me.InvoiceNoDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.InvoiceNoDataGridViewTextBoxColumn.DataPropertyName = "InvoiceNo"
        Me.InvoiceNoDataGridViewTextBoxColumn.HeaderText = "Invoice No"
        Me.InvoiceNoDataGridViewTextBoxColumn.Name = "InvoiceNoDataGridViewTextBoxColumn"
        Me.InvoiceNoDataGridViewTextBoxColumn.ReadOnly = True
        Me.InvoiceNoDataGridViewTextBoxColumn.Width = 84
        '
        'InvoiceDateDataGridViewTextBoxColumn
        '
        Me.InvoiceDateDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.InvoiceDateDataGridViewTextBoxColumn.DataPropertyName = "InvoiceDate"
        DataGridViewCellStyle6.Format = "MM/dd/yyyy"
        Me.InvoiceDateDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle6
        Me.InvoiceDateDataGridViewTextBoxColumn.HeaderText = "Date"
        Me.InvoiceDateDataGridViewTextBoxColumn.Name = "InvoiceDateDataGridViewTextBoxColumn"
        Me.InvoiceDateDataGridViewTextBoxColumn.ReadOnly = True
        Me.InvoiceDateDataGridViewTextBoxColumn.Width = 55
        '
        'TotalDataGridViewTextBoxColumn
        '
        Me.TotalDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TotalDataGridViewTextBoxColumn.DataPropertyName = "Total"
        DataGridViewCellStyle7.Format = "0.00 USD"
        DataGridViewCellStyle7.NullValue = "0.00 USD"
        Me.TotalDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle7
        Me.TotalDataGridViewTextBoxColumn.HeaderText = "Total"
        Me.TotalDataGridViewTextBoxColumn.Name = "TotalDataGridViewTextBoxColumn"
        Me.TotalDataGridViewTextBoxColumn.ReadOnly = True
        Me.TotalDataGridViewTextBoxColumn.Width = 56
        '
        'MemoDataGridViewTextBoxColumn
        '
        Me.MemoDataGridViewTextBoxColumn.DataPropertyName = "Memo"
        Me.MemoDataGridViewTextBoxColumn.HeaderText = "Memo"
        Me.MemoDataGridViewTextBoxColumn.Name = "MemoDataGridViewTextBoxColumn"
        Me.MemoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'InvoiceItemBindingSource
        '
        Me.InvoiceItemBindingSource.DataSource = GetType(ObleVik.MelvatoOnlineWebService.InvoiceItem)
        '
        'GLFindTransactionBillingResultForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(652, 410)
        Me.Controls.Add(Me.ResultTabControl)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "GLFindTransactionBillingResultForm"
        Me.Tag = "GLFindTransactionGeneralResultForm"
        Me.Text = "Find Transaction Result"
        Me.ResultTabControl.ResumeLayout(False)
        Me.PurchaseOrdersTabPage.ResumeLayout(False)
        CType(Me.PurchaseOrdersDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PurchaseOrderItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InvoicesTabPage.ResumeLayout(False)
        CType(Me.InvoicesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ResultTabControl As System.Windows.Forms.TabControl
    Friend WithEvents PurchaseOrdersTabPage As System.Windows.Forms.TabPage
    Friend WithEvents PurchaseOrdersDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents InvoicesTabPage As System.Windows.Forms.TabPage
    Friend WithEvents InvoicesDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents InvoiceItemBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PurchaseOrderItemBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PORefDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PODateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MemoDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InvoiceNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InvoiceDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MemoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
