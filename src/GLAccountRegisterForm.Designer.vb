<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GLAccountRegisterForm
    Inherits System.Windows.Forms.Form

    'Форма переопределяет dispose для очистки списка компонентов.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GLAccountRegisterForm))
        Me.TransfersDataGridView = New System.Windows.Forms.DataGridView()
        Me.TransferIdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TransferTypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TransferDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TransferNumDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MemoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SplitDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AmountDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AccountRegisterItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.TransfersDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccountRegisterItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TransfersDataGridView
        '
        Me.TransfersDataGridView.AutoGenerateColumns = False
        Me.TransfersDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TransfersDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.TransfersDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TransfersDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TransferIdDataGridViewTextBoxColumn, Me.TransferTypeDataGridViewTextBoxColumn, Me.TransferDateDataGridViewTextBoxColumn, Me.TransferNumDataGridViewTextBoxColumn, Me.MemoDataGridViewTextBoxColumn, Me.SplitDataGridViewTextBoxColumn, Me.AmountDataGridViewTextBoxColumn})
        Me.TransfersDataGridView.DataSource = Me.AccountRegisterItemBindingSource
        Me.TransfersDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TransfersDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.TransfersDataGridView.MultiSelect = False
        Me.TransfersDataGridView.Name = "TransfersDataGridView"
        Me.TransfersDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TransfersDataGridView.Size = New System.Drawing.Size(652, 383)
        Me.TransfersDataGridView.TabIndex = 0
        '
        'TransferIdDataGridViewTextBoxColumn
        '
        Me.TransferIdDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TransferIdDataGridViewTextBoxColumn.DataPropertyName = "TransferId"
        Me.TransferIdDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.TransferIdDataGridViewTextBoxColumn.Name = "TransferIdDataGridViewTextBoxColumn"
        Me.TransferIdDataGridViewTextBoxColumn.ReadOnly = True
        Me.TransferIdDataGridViewTextBoxColumn.Width = 43
        '
        'TransferTypeDataGridViewTextBoxColumn
        '
        Me.TransferTypeDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TransferTypeDataGridViewTextBoxColumn.DataPropertyName = "TransferType"
        Me.TransferTypeDataGridViewTextBoxColumn.HeaderText = "Type"
        Me.TransferTypeDataGridViewTextBoxColumn.Name = "TransferTypeDataGridViewTextBoxColumn"
        Me.TransferTypeDataGridViewTextBoxColumn.ReadOnly = True
        Me.TransferTypeDataGridViewTextBoxColumn.Width = 56
        '
        'TransferDateDataGridViewTextBoxColumn
        '
        Me.TransferDateDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TransferDateDataGridViewTextBoxColumn.DataPropertyName = "TransferDate"
        DataGridViewCellStyle2.Format = "MM/dd/yyyy"
        Me.TransferDateDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.TransferDateDataGridViewTextBoxColumn.HeaderText = "Date"
        Me.TransferDateDataGridViewTextBoxColumn.Name = "TransferDateDataGridViewTextBoxColumn"
        Me.TransferDateDataGridViewTextBoxColumn.ReadOnly = True
        Me.TransferDateDataGridViewTextBoxColumn.Width = 55
        '
        'TransferNumDataGridViewTextBoxColumn
        '
        Me.TransferNumDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TransferNumDataGridViewTextBoxColumn.DataPropertyName = "TransferNum"
        Me.TransferNumDataGridViewTextBoxColumn.HeaderText = "Num"
        Me.TransferNumDataGridViewTextBoxColumn.Name = "TransferNumDataGridViewTextBoxColumn"
        Me.TransferNumDataGridViewTextBoxColumn.ReadOnly = True
        Me.TransferNumDataGridViewTextBoxColumn.Width = 54
        '
        'MemoDataGridViewTextBoxColumn
        '
        Me.MemoDataGridViewTextBoxColumn.DataPropertyName = "Memo"
        Me.MemoDataGridViewTextBoxColumn.HeaderText = "Memo"
        Me.MemoDataGridViewTextBoxColumn.Name = "MemoDataGridViewTextBoxColumn"
        Me.MemoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SplitDataGridViewTextBoxColumn
        '
        Me.SplitDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.SplitDataGridViewTextBoxColumn.DataPropertyName = "Split"
        Me.SplitDataGridViewTextBoxColumn.HeaderText = "Split"
        Me.SplitDataGridViewTextBoxColumn.Name = "SplitDataGridViewTextBoxColumn"
        Me.SplitDataGridViewTextBoxColumn.ReadOnly = True
        Me.SplitDataGridViewTextBoxColumn.Width = 52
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
        'AccountRegisterItemBindingSource
        '
        Me.AccountRegisterItemBindingSource.DataSource = GetType(ObleVik.MelvatoOnlineWebService.AccountRegisterItem)
        '
        'GLAccountRegisterForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(652, 383)
        Me.Controls.Add(Me.TransfersDataGridView)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "GLAccountRegisterForm"
        Me.Tag = "GLAccountRegisterForm"
        Me.Text = "Account register"
        CType(Me.TransfersDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccountRegisterItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TransfersDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents AccountRegisterItemBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TransferIdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TransferTypeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TransferDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TransferNumDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MemoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SplitDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AmountDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
