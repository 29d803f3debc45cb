<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ARCreditsForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ARCreditsForm))
        Me.CreditsDataGridView = New System.Windows.Forms.DataGridView
        Me.CreditNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CreditDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TotalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MemoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CreditItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.CreditsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CreditItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.CreditsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CreditNoDataGridViewTextBoxColumn, Me.CreditDateDataGridViewTextBoxColumn, Me.TotalDataGridViewTextBoxColumn, Me.MemoDataGridViewTextBoxColumn})
        Me.CreditsDataGridView.DataSource = Me.CreditItemBindingSource
        Me.CreditsDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CreditsDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.CreditsDataGridView.MultiSelect = False
        Me.CreditsDataGridView.Name = "CreditsDataGridView"
        Me.CreditsDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.CreditsDataGridView.Size = New System.Drawing.Size(652, 383)
        Me.CreditsDataGridView.TabIndex = 0
        '
        'CreditNoDataGridViewTextBoxColumn
        '
        Me.CreditNoDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.CreditNoDataGridViewTextBoxColumn.DataPropertyName = "CreditNo"
        Me.CreditNoDataGridViewTextBoxColumn.HeaderText = "Credit"
        Me.CreditNoDataGridViewTextBoxColumn.Name = "CreditNoDataGridViewTextBoxColumn"
        Me.CreditNoDataGridViewTextBoxColumn.ReadOnly = True
        Me.CreditNoDataGridViewTextBoxColumn.Width = 59
        '
        'CreditDateDataGridViewTextBoxColumn
        '
        Me.CreditDateDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.CreditDateDataGridViewTextBoxColumn.DataPropertyName = "CreditDate"
        DataGridViewCellStyle2.Format = "MM/dd/yyyy"
        Me.CreditDateDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.CreditDateDataGridViewTextBoxColumn.HeaderText = "Date"
        Me.CreditDateDataGridViewTextBoxColumn.Name = "CreditDateDataGridViewTextBoxColumn"
        Me.CreditDateDataGridViewTextBoxColumn.ReadOnly = True
        Me.CreditDateDataGridViewTextBoxColumn.Width = 55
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
        'MemoDataGridViewTextBoxColumn
        '
        Me.MemoDataGridViewTextBoxColumn.DataPropertyName = "Memo"
        Me.MemoDataGridViewTextBoxColumn.HeaderText = "Memo"
        Me.MemoDataGridViewTextBoxColumn.Name = "MemoDataGridViewTextBoxColumn"
        Me.MemoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CreditItemBindingSource
        '
        Me.CreditItemBindingSource.DataSource = GetType(ObleVik.MelvatoOnlineWebService.CreditItem)
        '
        'ARCreditsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(652, 383)
        Me.Controls.Add(Me.CreditsDataGridView)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "ARCreditsForm"
        Me.Tag = "ARCreditsForm"
        Me.Text = "Customer Credits"
        CType(Me.CreditsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CreditItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CreditsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents CreditItemBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CreditNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CreditDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MemoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
