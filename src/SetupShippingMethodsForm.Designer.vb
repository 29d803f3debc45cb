<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SetupShippingMethodsForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SetupShippingMethodsForm))
        Me.ShippingMethodsDataGridView = New System.Windows.Forms.DataGridView
        Me.ShippingMethodDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ShippingMethodItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.ShippingMethodsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShippingMethodItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ShippingMethodsDataGridView
        '
        Me.ShippingMethodsDataGridView.AutoGenerateColumns = False
        Me.ShippingMethodsDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ShippingMethodsDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.ShippingMethodsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ShippingMethodsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ShippingMethodDataGridViewTextBoxColumn})
        Me.ShippingMethodsDataGridView.DataSource = Me.ShippingMethodItemBindingSource
        Me.ShippingMethodsDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ShippingMethodsDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.ShippingMethodsDataGridView.MultiSelect = False
        Me.ShippingMethodsDataGridView.Name = "ShippingMethodsDataGridView"
        Me.ShippingMethodsDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ShippingMethodsDataGridView.Size = New System.Drawing.Size(652, 383)
        Me.ShippingMethodsDataGridView.TabIndex = 0
        '
        'ShippingMethodDataGridViewTextBoxColumn
        '
        Me.ShippingMethodDataGridViewTextBoxColumn.DataPropertyName = "ShippingMethod"
        Me.ShippingMethodDataGridViewTextBoxColumn.HeaderText = "Shipping Method"
        Me.ShippingMethodDataGridViewTextBoxColumn.Name = "ShippingMethodDataGridViewTextBoxColumn"
        Me.ShippingMethodDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ShippingMethodItemBindingSource
        '
        Me.ShippingMethodItemBindingSource.DataSource = GetType(ObleVik.MelvatoOnlineWebService.ShippingMethodItem)
        '
        'SetupShippingMethodsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(652, 383)
        Me.Controls.Add(Me.ShippingMethodsDataGridView)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "SetupShippingMethodsForm"
        Me.Tag = "SetupShippingMethodsForm"
        Me.Text = "Shipping Methods"
        CType(Me.ShippingMethodsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShippingMethodItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ShippingMethodsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ShippingMethodDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ShippingMethodItemBindingSource As System.Windows.Forms.BindingSource
End Class
