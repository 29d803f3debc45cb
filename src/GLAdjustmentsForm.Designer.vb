<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GLAdjustmentsForm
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
        Dim DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GLAdjustmentsForm))
        Me.AdjustmentsDataGridView = New System.Windows.Forms.DataGridView
        Me.ReferenceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AdjDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TotalValueDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MemoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AdjustmentItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.AdjustmentsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AdjustmentItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AdjustmentsDataGridView
        '
        Me.AdjustmentsDataGridView.AutoGenerateColumns = False
        Me.AdjustmentsDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.AdjustmentsDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.AdjustmentsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.AdjustmentsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ReferenceDataGridViewTextBoxColumn, Me.AdjDateDataGridViewTextBoxColumn, Me.TotalValueDataGridViewTextBoxColumn, Me.MemoDataGridViewTextBoxColumn})
        Me.AdjustmentsDataGridView.DataSource = Me.AdjustmentItemBindingSource
        Me.AdjustmentsDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AdjustmentsDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.AdjustmentsDataGridView.MultiSelect = False
        Me.AdjustmentsDataGridView.Name = "AdjustmentsDataGridView"
        Me.AdjustmentsDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.AdjustmentsDataGridView.Size = New System.Drawing.Size(652, 383)
        Me.AdjustmentsDataGridView.TabIndex = 0
        '
        'ReferenceDataGridViewTextBoxColumn
        '
        Me.ReferenceDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.ReferenceDataGridViewTextBoxColumn.DataPropertyName = "Reference"
        Me.ReferenceDataGridViewTextBoxColumn.HeaderText = "Reference"
        Me.ReferenceDataGridViewTextBoxColumn.Name = "ReferenceDataGridViewTextBoxColumn"
        Me.ReferenceDataGridViewTextBoxColumn.ReadOnly = True
        Me.ReferenceDataGridViewTextBoxColumn.Width = 82
        '
        'AdjDateDataGridViewTextBoxColumn
        '
        Me.AdjDateDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.AdjDateDataGridViewTextBoxColumn.DataPropertyName = "AdjDate"
        DataGridViewCellStyle2.Format = "MM/dd/yyyy"
        Me.AdjDateDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.AdjDateDataGridViewTextBoxColumn.HeaderText = "Date"
        Me.AdjDateDataGridViewTextBoxColumn.Name = "AdjDateDataGridViewTextBoxColumn"
        Me.AdjDateDataGridViewTextBoxColumn.ReadOnly = True
        Me.AdjDateDataGridViewTextBoxColumn.Width = 55
        '
        'TotalValueDataGridViewTextBoxColumn
        '
        Me.TotalValueDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TotalValueDataGridViewTextBoxColumn.DataPropertyName = "TotalValue"
        DataGridViewCellStyle.Format = "0.00 USD"
        DataGridViewCellStyle.NullValue = "0.00 USD"
        Me.TotalValueDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle
        Me.TotalValueDataGridViewTextBoxColumn.HeaderText = "Total Value"
        Me.TotalValueDataGridViewTextBoxColumn.Name = "TotalValueDataGridViewTextBoxColumn"
        Me.TotalValueDataGridViewTextBoxColumn.ReadOnly = True
        Me.TotalValueDataGridViewTextBoxColumn.Width = 86
        '
        'MemoDataGridViewTextBoxColumn
        '
        Me.MemoDataGridViewTextBoxColumn.DataPropertyName = "Memo"
        Me.MemoDataGridViewTextBoxColumn.HeaderText = "Memo"
        Me.MemoDataGridViewTextBoxColumn.Name = "MemoDataGridViewTextBoxColumn"
        Me.MemoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'AdjustmentItemBindingSource
        '
        Me.AdjustmentItemBindingSource.DataSource = GetType(ObleVik.MelvatoOnlineWebService.AdjustmentItem)
        '
        'GLAdjustmentsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(652, 383)
        Me.Controls.Add(Me.AdjustmentsDataGridView)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "GLAdjustmentsForm"
        Me.Tag = "GLAdjustmentsForm"
        Me.Text = "Inventory Adjustments"
        CType(Me.AdjustmentsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AdjustmentItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents AdjustmentsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents AdjustmentItemBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ReferenceDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AdjDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalValueDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MemoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
