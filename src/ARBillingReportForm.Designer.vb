<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ARBillingReportForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ARBillingReportForm))
        Me.BillingReportDataGridView = New System.Windows.Forms.DataGridView
        Me.OrderNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TotalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CCNumber = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CCExpDate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Customer = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ApprovalNumber = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OrderItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.BillingReportDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrderItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BillingReportDataGridView
        '
        Me.BillingReportDataGridView.AutoGenerateColumns = False
        Me.BillingReportDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.BillingReportDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.BillingReportDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BillingReportDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.OrderNoDataGridViewTextBoxColumn, Me.TotalDataGridViewTextBoxColumn, Me.CCNumber, Me.CCExpDate, Me.Customer, Me.ApprovalNumber})
        Me.BillingReportDataGridView.DataSource = Me.OrderItemBindingSource
        Me.BillingReportDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BillingReportDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.BillingReportDataGridView.MultiSelect = False
        Me.BillingReportDataGridView.Name = "BillingReportDataGridView"
        Me.BillingReportDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.BillingReportDataGridView.Size = New System.Drawing.Size(652, 383)
        Me.BillingReportDataGridView.TabIndex = 0
        '
        'OrderNoDataGridViewTextBoxColumn
        '
        Me.OrderNoDataGridViewTextBoxColumn.DataPropertyName = "OrderNo"
        Me.OrderNoDataGridViewTextBoxColumn.HeaderText = "Order No"
        Me.OrderNoDataGridViewTextBoxColumn.Name = "OrderNoDataGridViewTextBoxColumn"
        Me.OrderNoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TotalDataGridViewTextBoxColumn
        '
        Me.TotalDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TotalDataGridViewTextBoxColumn.DataPropertyName = "Total"
        DataGridViewCellStyle2.Format = "0.00 USD"
        DataGridViewCellStyle2.NullValue = "0.00 USD"
        Me.TotalDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.TotalDataGridViewTextBoxColumn.HeaderText = "Total"
        Me.TotalDataGridViewTextBoxColumn.Name = "TotalDataGridViewTextBoxColumn"
        Me.TotalDataGridViewTextBoxColumn.ReadOnly = True
        Me.TotalDataGridViewTextBoxColumn.Width = 56
        '
        'CCNumber
        '
        Me.CCNumber.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.CCNumber.DataPropertyName = "CCNumber"
        Me.CCNumber.HeaderText = "CC Number"
        Me.CCNumber.Name = "CCNumber"
        Me.CCNumber.ReadOnly = True
        Me.CCNumber.Width = 86
        '
        'CCExpDate
        '
        Me.CCExpDate.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.CCExpDate.DataPropertyName = "CCExpDate"
        DataGridViewCellStyle3.Format = "MM/dd/yyyy"
        Me.CCExpDate.DefaultCellStyle = DataGridViewCellStyle3
        Me.CCExpDate.HeaderText = "Exp"
        Me.CCExpDate.Name = "CCExpDate"
        Me.CCExpDate.ReadOnly = True
        Me.CCExpDate.Width = 50
        '
        'Customer
        '
        Me.Customer.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.Customer.DataPropertyName = "Customer"
        Me.Customer.HeaderText = "Zip"
        Me.Customer.Name = "Customer"
        Me.Customer.ReadOnly = True
        Me.Customer.Width = 47
        '
        'ApprovalNumber
        '
        Me.ApprovalNumber.DataPropertyName = "ApprovalNumber"
        Me.ApprovalNumber.HeaderText = "Approval"
        Me.ApprovalNumber.Name = "ApprovalNumber"
        Me.ApprovalNumber.ReadOnly = True
        '
        'OrderItemBindingSource
        '
        Me.OrderItemBindingSource.DataSource = GetType(ObleVik.MelvatoOnlineWebService.OrderItem)
        '
        'ARBillingReportForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(652, 383)
        Me.Controls.Add(Me.BillingReportDataGridView)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "ARBillingReportForm"
        Me.Tag = "ARBillingReportForm"
        Me.Text = "Billing Report"
        CType(Me.BillingReportDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrderItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BillingReportDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents OrderItemBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OrderNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CCNumber As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CCExpDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Customer As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ApprovalNumber As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
