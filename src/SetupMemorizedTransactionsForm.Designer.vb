<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SetupMemorizedTransactionsForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SetupMemorizedTransactionsForm))
        Me.MemorizedTransactionsDataGridView = New System.Windows.Forms.DataGridView()
        Me.NameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TrTypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TransIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MemorizedTransactionItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.MemorizedTransactionsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemorizedTransactionItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MemorizedTransactionsDataGridView
        '
        Me.MemorizedTransactionsDataGridView.AutoGenerateColumns = False
        Me.MemorizedTransactionsDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.MemorizedTransactionsDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.MemorizedTransactionsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MemorizedTransactionsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NameDataGridViewTextBoxColumn, Me.TrTypeDataGridViewTextBoxColumn, Me.TransIDDataGridViewTextBoxColumn})
        Me.MemorizedTransactionsDataGridView.DataSource = Me.MemorizedTransactionItemBindingSource
        Me.MemorizedTransactionsDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MemorizedTransactionsDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.MemorizedTransactionsDataGridView.MultiSelect = False
        Me.MemorizedTransactionsDataGridView.Name = "MemorizedTransactionsDataGridView"
        Me.MemorizedTransactionsDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.MemorizedTransactionsDataGridView.Size = New System.Drawing.Size(652, 383)
        Me.MemorizedTransactionsDataGridView.TabIndex = 0
        '
        'NameDataGridViewTextBoxColumn
        '
        Me.NameDataGridViewTextBoxColumn.DataPropertyName = "Name"
        Me.NameDataGridViewTextBoxColumn.HeaderText = "Name"
        Me.NameDataGridViewTextBoxColumn.Name = "NameDataGridViewTextBoxColumn"
        Me.NameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TrTypeDataGridViewTextBoxColumn
        '
        Me.TrTypeDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TrTypeDataGridViewTextBoxColumn.DataPropertyName = "TrType"
        Me.TrTypeDataGridViewTextBoxColumn.HeaderText = "TrType"
        Me.TrTypeDataGridViewTextBoxColumn.Name = "TrTypeDataGridViewTextBoxColumn"
        Me.TrTypeDataGridViewTextBoxColumn.ReadOnly = True
        Me.TrTypeDataGridViewTextBoxColumn.Width = 66
        '
        'TransIDDataGridViewTextBoxColumn
        '
        Me.TransIDDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TransIDDataGridViewTextBoxColumn.DataPropertyName = "TransID"
        Me.TransIDDataGridViewTextBoxColumn.HeaderText = "TransID"
        Me.TransIDDataGridViewTextBoxColumn.Name = "TransIDDataGridViewTextBoxColumn"
        Me.TransIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.TransIDDataGridViewTextBoxColumn.Width = 70
        '
        'MemorizedTransactionItemBindingSource
        '
        Me.MemorizedTransactionItemBindingSource.DataSource = GetType(ObleVik.MelvatoOnlineWebService.MemorizedTransactionItem)
        '
        'SetupMemorizedTransactionsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(652, 383)
        Me.Controls.Add(Me.MemorizedTransactionsDataGridView)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "SetupMemorizedTransactionsForm"
        Me.Tag = "SetupMemorizedTransactionsForm"
        Me.Text = "Memorized Transactions"
        CType(Me.MemorizedTransactionsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemorizedTransactionItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MemorizedTransactionsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents MemorizedTransactionItemBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents NameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TrTypeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TransIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
