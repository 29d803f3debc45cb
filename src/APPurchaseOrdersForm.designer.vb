<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class APPurchaseOrdersForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(APPurchaseOrdersForm))
        Me.PurchaseOrdersDataGridView = New System.Windows.Forms.DataGridView
        Me.PORefDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PODateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TotalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.VendorDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PurchaseOrderItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.PurchaseOrdersDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PurchaseOrderItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.PurchaseOrdersDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PORefDataGridViewTextBoxColumn, Me.PODateDataGridViewTextBoxColumn, Me.TotalDataGridViewTextBoxColumn, Me.VendorDataGridViewTextBoxColumn})
        Me.PurchaseOrdersDataGridView.DataSource = Me.PurchaseOrderItemBindingSource
        Me.PurchaseOrdersDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PurchaseOrdersDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.PurchaseOrdersDataGridView.MultiSelect = False
        Me.PurchaseOrdersDataGridView.Name = "PurchaseOrdersDataGridView"
        Me.PurchaseOrdersDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.PurchaseOrdersDataGridView.Size = New System.Drawing.Size(652, 383)
        Me.PurchaseOrdersDataGridView.TabIndex = 0
        '
        'PORefDataGridViewTextBoxColumn
        '
        Me.PORefDataGridViewTextBoxColumn.DataPropertyName = "PORef"
        Me.PORefDataGridViewTextBoxColumn.HeaderText = "PO Number"
        Me.PORefDataGridViewTextBoxColumn.Name = "PORefDataGridViewTextBoxColumn"
        Me.PORefDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PODateDataGridViewTextBoxColumn
        '
        Me.PODateDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.PODateDataGridViewTextBoxColumn.DataPropertyName = "PODate"
        DataGridViewCellStyle2.Format = "MM/dd/yyyy"
        Me.PODateDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.PODateDataGridViewTextBoxColumn.HeaderText = "Date"
        Me.PODateDataGridViewTextBoxColumn.Name = "PODateDataGridViewTextBoxColumn"
        Me.PODateDataGridViewTextBoxColumn.ReadOnly = True
        Me.PODateDataGridViewTextBoxColumn.Width = 55
        '
        'TotalDataGridViewTextBoxColumn
        '
        Me.TotalDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TotalDataGridViewTextBoxColumn.DataPropertyName = "Total"
        DataGridViewCellStyle3.Format = "0.00 USD"
        DataGridViewCellStyle3.NullValue = "0.00 USD"
        Me.TotalDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.TotalDataGridViewTextBoxColumn.HeaderText = "Total"
        Me.TotalDataGridViewTextBoxColumn.Name = "TotalDataGridViewTextBoxColumn"
        Me.TotalDataGridViewTextBoxColumn.ReadOnly = True
        Me.TotalDataGridViewTextBoxColumn.Width = 56
        '
        'VendorDataGridViewTextBoxColumn
        '
        Me.VendorDataGridViewTextBoxColumn.DataPropertyName = "Vendor"
        Me.VendorDataGridViewTextBoxColumn.HeaderText = "Vendor"
        Me.VendorDataGridViewTextBoxColumn.Name = "VendorDataGridViewTextBoxColumn"
        Me.VendorDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PurchaseOrderItemBindingSource
        '
        Me.PurchaseOrderItemBindingSource.DataSource = GetType(ObleVik.MelvatoOnlineWebService.PurchaseOrderItem)
        '
        'APPurchaseOrdersForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(652, 383)
        Me.Controls.Add(Me.PurchaseOrdersDataGridView)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "APPurchaseOrdersForm"
        Me.Tag = "APPurchaseOrdersForm"
        Me.Text = "Open Purchase Orders"
        CType(Me.PurchaseOrdersDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PurchaseOrderItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PurchaseOrdersDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents PurchaseOrderItemBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PORefDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PODateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VendorDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
