<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SetupTaxesForm
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SetupTaxesForm))
        Me.TaxesDataGridView = New System.Windows.Forms.DataGridView
        Me.TaxIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PercentDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TaxItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.TaxesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TaxItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TaxesDataGridView
        '
        Me.TaxesDataGridView.AutoGenerateColumns = False
        Me.TaxesDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TaxesDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.TaxesDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TaxesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TaxIDDataGridViewTextBoxColumn, Me.PercentDataGridViewTextBoxColumn})
        Me.TaxesDataGridView.DataSource = Me.TaxItemBindingSource
        Me.TaxesDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TaxesDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.TaxesDataGridView.MultiSelect = False
        Me.TaxesDataGridView.Name = "TaxesDataGridView"
        Me.TaxesDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TaxesDataGridView.Size = New System.Drawing.Size(652, 383)
        Me.TaxesDataGridView.TabIndex = 0
        '
        'TaxIDDataGridViewTextBoxColumn
        '
        Me.TaxIDDataGridViewTextBoxColumn.DataPropertyName = "TaxID"
        Me.TaxIDDataGridViewTextBoxColumn.HeaderText = "TaxID"
        Me.TaxIDDataGridViewTextBoxColumn.Name = "TaxIDDataGridViewTextBoxColumn"
        Me.TaxIDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PercentDataGridViewTextBoxColumn
        '
        Me.PercentDataGridViewTextBoxColumn.DataPropertyName = "Percent"
        Me.PercentDataGridViewTextBoxColumn.HeaderText = "Percent"
        Me.PercentDataGridViewTextBoxColumn.Name = "PercentDataGridViewTextBoxColumn"
        Me.PercentDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TaxItemBindingSource
        '
        Me.TaxItemBindingSource.DataSource = GetType(ObleVik.MelvatoOnlineWebService.TaxItem)
        '
        'SetupTaxesForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(652, 383)
        Me.Controls.Add(Me.TaxesDataGridView)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "SetupTaxesForm"
        Me.Tag = "SetupTaxesForm"
        Me.Text = "Tax Authorities"
        CType(Me.TaxesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TaxItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TaxesDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents TaxIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PercentDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TaxItemBindingSource As System.Windows.Forms.BindingSource
End Class
