<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ARBillOrdersForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ARBillOrdersForm))
        Me.BillOrdersDataGridView = New System.Windows.Forms.DataGridView()
        Me.OrdeNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CCNumberDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ExpDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZipDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AppNumberDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CheckedDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.BillOrderItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.BillOrdersDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BillOrderItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BillOrdersDataGridView
        '
        Me.BillOrdersDataGridView.AutoGenerateColumns = False
        Me.BillOrdersDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.BillOrdersDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.BillOrdersDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BillOrdersDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.OrdeNoDataGridViewTextBoxColumn, Me.TotalDataGridViewTextBoxColumn, Me.CCNumberDataGridViewTextBoxColumn, Me.ExpDataGridViewTextBoxColumn, Me.ZipDataGridViewTextBoxColumn, Me.AppNumberDataGridViewTextBoxColumn, Me.CheckedDataGridViewCheckBoxColumn})
        Me.BillOrdersDataGridView.DataSource = Me.BillOrderItemBindingSource
        Me.BillOrdersDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BillOrdersDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.BillOrdersDataGridView.MultiSelect = False
        Me.BillOrdersDataGridView.Name = "BillOrdersDataGridView"
        Me.BillOrdersDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.BillOrdersDataGridView.Size = New System.Drawing.Size(652, 383)
        Me.BillOrdersDataGridView.TabIndex = 0
        '
        'OrdeNoDataGridViewTextBoxColumn
        '
        Me.OrdeNoDataGridViewTextBoxColumn.DataPropertyName = "OrdeNo"
        Me.OrdeNoDataGridViewTextBoxColumn.HeaderText = "Orde No"
        Me.OrdeNoDataGridViewTextBoxColumn.Name = "OrdeNoDataGridViewTextBoxColumn"
        Me.OrdeNoDataGridViewTextBoxColumn.ReadOnly = True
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
        'CCNumberDataGridViewTextBoxColumn
        '
        Me.CCNumberDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.CCNumberDataGridViewTextBoxColumn.DataPropertyName = "CCNumber"
        Me.CCNumberDataGridViewTextBoxColumn.HeaderText = "CC Number"
        Me.CCNumberDataGridViewTextBoxColumn.Name = "CCNumberDataGridViewTextBoxColumn"
        Me.CCNumberDataGridViewTextBoxColumn.ReadOnly = True
        Me.CCNumberDataGridViewTextBoxColumn.Width = 79
        '
        'ExpDataGridViewTextBoxColumn
        '
        Me.ExpDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.ExpDataGridViewTextBoxColumn.DataPropertyName = "Exp"
        DataGridViewCellStyle3.Format = "MM/dd/yyyy"
        Me.ExpDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.ExpDataGridViewTextBoxColumn.HeaderText = "Exp"
        Me.ExpDataGridViewTextBoxColumn.Name = "ExpDataGridViewTextBoxColumn"
        Me.ExpDataGridViewTextBoxColumn.ReadOnly = True
        Me.ExpDataGridViewTextBoxColumn.Width = 50
        '
        'ZipDataGridViewTextBoxColumn
        '
        Me.ZipDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.ZipDataGridViewTextBoxColumn.DataPropertyName = "Zip"
        Me.ZipDataGridViewTextBoxColumn.HeaderText = "Zip"
        Me.ZipDataGridViewTextBoxColumn.Name = "ZipDataGridViewTextBoxColumn"
        Me.ZipDataGridViewTextBoxColumn.ReadOnly = True
        Me.ZipDataGridViewTextBoxColumn.Width = 47
        '
        'AppNumberDataGridViewTextBoxColumn
        '
        Me.AppNumberDataGridViewTextBoxColumn.DataPropertyName = "AppNumber"
        Me.AppNumberDataGridViewTextBoxColumn.HeaderText = "App Number"
        Me.AppNumberDataGridViewTextBoxColumn.Name = "AppNumberDataGridViewTextBoxColumn"
        '
        'CheckedDataGridViewCheckBoxColumn
        '
        Me.CheckedDataGridViewCheckBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.CheckedDataGridViewCheckBoxColumn.DataPropertyName = "Checked"
        Me.CheckedDataGridViewCheckBoxColumn.HeaderText = "OK"
        Me.CheckedDataGridViewCheckBoxColumn.Name = "CheckedDataGridViewCheckBoxColumn"
        Me.CheckedDataGridViewCheckBoxColumn.Width = 28
        '
        'BillOrderItemBindingSource
        '
        Me.BillOrderItemBindingSource.DataSource = GetType(ObleVik.MelvatoOnlineWebService.BillOrderItem)
        '
        'ARBillOrdersForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(652, 383)
        Me.Controls.Add(Me.BillOrdersDataGridView)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "ARBillOrdersForm"
        Me.Tag = "ARBillOrdersForm"
        Me.Text = "Bill Orders"
        CType(Me.BillOrdersDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BillOrderItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BillOrdersDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents BillOrderItemBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OrdeNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CCNumberDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ExpDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ZipDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AppNumberDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CheckedDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
End Class
