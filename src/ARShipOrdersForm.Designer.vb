<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ARShipOrdersForm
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
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ARShipOrdersForm))
        Me.ShipOrdersDataGridView = New System.Windows.Forms.DataGridView
        Me.OrdeNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OrderDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TotalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TrackingNumberDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CheckedDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.ShipOrderItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.ShipOrdersDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShipOrderItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ShipOrdersDataGridView
        '
        Me.ShipOrdersDataGridView.AutoGenerateColumns = False
        Me.ShipOrdersDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ShipOrdersDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.ShipOrdersDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ShipOrdersDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.OrdeNoDataGridViewTextBoxColumn, Me.OrderDateDataGridViewTextBoxColumn, Me.TotalDataGridViewTextBoxColumn, Me.TrackingNumberDataGridViewTextBoxColumn, Me.CheckedDataGridViewCheckBoxColumn})
        Me.ShipOrdersDataGridView.DataSource = Me.ShipOrderItemBindingSource
        Me.ShipOrdersDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ShipOrdersDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.ShipOrdersDataGridView.MultiSelect = False
        Me.ShipOrdersDataGridView.Name = "ShipOrdersDataGridView"
        Me.ShipOrdersDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ShipOrdersDataGridView.Size = New System.Drawing.Size(652, 383)
        Me.ShipOrdersDataGridView.TabIndex = 0
        '
        'OrdeNoDataGridViewTextBoxColumn
        '
        Me.OrdeNoDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.OrdeNoDataGridViewTextBoxColumn.DataPropertyName = "OrdeNo"
        Me.OrdeNoDataGridViewTextBoxColumn.HeaderText = "Orde No"
        Me.OrdeNoDataGridViewTextBoxColumn.Name = "OrdeNoDataGridViewTextBoxColumn"
        Me.OrdeNoDataGridViewTextBoxColumn.ReadOnly = True
        Me.OrdeNoDataGridViewTextBoxColumn.Width = 67
        '
        'OrderDateDataGridViewTextBoxColumn
        '
        Me.OrderDateDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.OrderDateDataGridViewTextBoxColumn.DataPropertyName = "OrderDate"
        DataGridViewCellStyle5.Format = "MM/dd/yyyy"
        Me.OrderDateDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.OrderDateDataGridViewTextBoxColumn.HeaderText = " Date"
        Me.OrderDateDataGridViewTextBoxColumn.Name = "OrderDateDataGridViewTextBoxColumn"
        Me.OrderDateDataGridViewTextBoxColumn.ReadOnly = True
        Me.OrderDateDataGridViewTextBoxColumn.Width = 58
        '
        'TotalDataGridViewTextBoxColumn
        '
        Me.TotalDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TotalDataGridViewTextBoxColumn.DataPropertyName = "Total"
        DataGridViewCellStyle6.Format = "0.00 USD"
        DataGridViewCellStyle6.NullValue = "0.00 USD"
        Me.TotalDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle6
        Me.TotalDataGridViewTextBoxColumn.HeaderText = "Total"
        Me.TotalDataGridViewTextBoxColumn.Name = "TotalDataGridViewTextBoxColumn"
        Me.TotalDataGridViewTextBoxColumn.ReadOnly = True
        Me.TotalDataGridViewTextBoxColumn.Width = 56
        '
        'TrackingNumberDataGridViewTextBoxColumn
        '
        Me.TrackingNumberDataGridViewTextBoxColumn.DataPropertyName = "TrackingNumber"
        Me.TrackingNumberDataGridViewTextBoxColumn.HeaderText = "Tracking Number"
        Me.TrackingNumberDataGridViewTextBoxColumn.Name = "TrackingNumberDataGridViewTextBoxColumn"
        '
        'CheckedDataGridViewCheckBoxColumn
        '
        Me.CheckedDataGridViewCheckBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.CheckedDataGridViewCheckBoxColumn.DataPropertyName = "Checked"
        Me.CheckedDataGridViewCheckBoxColumn.HeaderText = "OK"
        Me.CheckedDataGridViewCheckBoxColumn.Name = "CheckedDataGridViewCheckBoxColumn"
        Me.CheckedDataGridViewCheckBoxColumn.Width = 28
        '
        'ShipOrderItemBindingSource
        '
        Me.ShipOrderItemBindingSource.DataSource = GetType(ObleVik.MelvatoOnlineWebService.ShipOrderItem)
        '
        'ARShipOrdersForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(652, 383)
        Me.Controls.Add(Me.ShipOrdersDataGridView)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "ARShipOrdersForm"
        Me.Tag = "ARShipOrdersForm"
        Me.Text = "Ship Orders"
        CType(Me.ShipOrdersDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShipOrderItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ShipOrdersDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ShipOrderItemBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OrdeNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OrderDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TrackingNumberDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CheckedDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
End Class
