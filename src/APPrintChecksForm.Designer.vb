<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class APPrintChecksForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(APPrintChecksForm))
        Me.ChecksDataGridView = New System.Windows.Forms.DataGridView()
        Me.CheckNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CheckDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AmountDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MemoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CheckItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.ChecksDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ChecksDataGridView
        '
        Me.ChecksDataGridView.AutoGenerateColumns = False
        Me.ChecksDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ChecksDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.ChecksDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ChecksDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CheckNoDataGridViewTextBoxColumn, Me.CheckDateDataGridViewTextBoxColumn, Me.AmountDataGridViewTextBoxColumn, Me.MemoDataGridViewTextBoxColumn})
        Me.ChecksDataGridView.DataSource = Me.CheckItemBindingSource
        Me.ChecksDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ChecksDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.ChecksDataGridView.MultiSelect = False
        Me.ChecksDataGridView.Name = "ChecksDataGridView"
        Me.ChecksDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ChecksDataGridView.Size = New System.Drawing.Size(652, 383)
        Me.ChecksDataGridView.TabIndex = 0
        '
        'CheckNoDataGridViewTextBoxColumn
        '
        Me.CheckNoDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.CheckNoDataGridViewTextBoxColumn.DataPropertyName = "CheckNo"
        Me.CheckNoDataGridViewTextBoxColumn.HeaderText = "Check No"
        Me.CheckNoDataGridViewTextBoxColumn.Name = "CheckNoDataGridViewTextBoxColumn"
        Me.CheckNoDataGridViewTextBoxColumn.ReadOnly = True
        Me.CheckNoDataGridViewTextBoxColumn.Width = 80
        '
        'CheckDateDataGridViewTextBoxColumn
        '
        Me.CheckDateDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.CheckDateDataGridViewTextBoxColumn.DataPropertyName = "CheckDate"
        DataGridViewCellStyle2.Format = "MM/dd/yyyy"
        Me.CheckDateDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.CheckDateDataGridViewTextBoxColumn.HeaderText = "Date"
        Me.CheckDateDataGridViewTextBoxColumn.Name = "CheckDateDataGridViewTextBoxColumn"
        Me.CheckDateDataGridViewTextBoxColumn.ReadOnly = True
        Me.CheckDateDataGridViewTextBoxColumn.Width = 55
        '
        'AmountDataGridViewTextBoxColumn
        '
        Me.AmountDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.AmountDataGridViewTextBoxColumn.DataPropertyName = "Amount"
        DataGridViewCellStyle3.Format = "0.00 USD"
        DataGridViewCellStyle3.NullValue = "0.00 USD"
        Me.AmountDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.AmountDataGridViewTextBoxColumn.HeaderText = "Amount"
        Me.AmountDataGridViewTextBoxColumn.Name = "AmountDataGridViewTextBoxColumn"
        Me.AmountDataGridViewTextBoxColumn.ReadOnly = True
        Me.AmountDataGridViewTextBoxColumn.Width = 68
        '
        'MemoDataGridViewTextBoxColumn
        '
        Me.MemoDataGridViewTextBoxColumn.DataPropertyName = "Memo"
        Me.MemoDataGridViewTextBoxColumn.HeaderText = "Memo"
        Me.MemoDataGridViewTextBoxColumn.Name = "MemoDataGridViewTextBoxColumn"
        Me.MemoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CheckItemBindingSource
        '
        Me.CheckItemBindingSource.DataSource = GetType(ObleVik.MelvatoOnlineWebService.CheckItem)
        '
        'APPrintChecksForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(652, 383)
        Me.Controls.Add(Me.ChecksDataGridView)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "APPrintChecksForm"
        Me.Tag = "APChecksForm"
        Me.Text = "Checks"
        CType(Me.ChecksDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ChecksDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents CheckItemBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CheckNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CheckDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AmountDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MemoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
