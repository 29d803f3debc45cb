<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SetupCustomerTypesForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SetupCustomerTypesForm))
        Me.CustomerTypesDataGridView = New System.Windows.Forms.DataGridView
        Me.CustomerTypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.InactiveDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.CustomerTypeItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.CustomerTypesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomerTypeItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CustomerTypesDataGridView
        '
        Me.CustomerTypesDataGridView.AutoGenerateColumns = False
        Me.CustomerTypesDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CustomerTypesDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.CustomerTypesDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CustomerTypesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CustomerTypeDataGridViewTextBoxColumn, Me.InactiveDataGridViewCheckBoxColumn})
        Me.CustomerTypesDataGridView.DataSource = Me.CustomerTypeItemBindingSource
        Me.CustomerTypesDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CustomerTypesDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.CustomerTypesDataGridView.MultiSelect = False
        Me.CustomerTypesDataGridView.Name = "CustomerTypesDataGridView"
        Me.CustomerTypesDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.CustomerTypesDataGridView.Size = New System.Drawing.Size(652, 383)
        Me.CustomerTypesDataGridView.TabIndex = 0
        '
        'CustomerTypeDataGridViewTextBoxColumn
        '
        Me.CustomerTypeDataGridViewTextBoxColumn.DataPropertyName = "CustomerType"
        Me.CustomerTypeDataGridViewTextBoxColumn.HeaderText = "Customer Type"
        Me.CustomerTypeDataGridViewTextBoxColumn.Name = "CustomerTypeDataGridViewTextBoxColumn"
        Me.CustomerTypeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'InactiveDataGridViewCheckBoxColumn
        '
        Me.InactiveDataGridViewCheckBoxColumn.DataPropertyName = "Inactive"
        Me.InactiveDataGridViewCheckBoxColumn.HeaderText = "Inactive"
        Me.InactiveDataGridViewCheckBoxColumn.Name = "InactiveDataGridViewCheckBoxColumn"
        Me.InactiveDataGridViewCheckBoxColumn.ReadOnly = True
        '
        'CustomerTypeItemBindingSource
        '
        Me.CustomerTypeItemBindingSource.DataSource = GetType(ObleVik.MelvatoOnlineWebService.CustomerTypeItem)
        '
        'SetupCustomerTypesForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(652, 383)
        Me.Controls.Add(Me.CustomerTypesDataGridView)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "SetupCustomerTypesForm"
        Me.Tag = "SetupCustomerTypesForm"
        Me.Text = "Customer Types"
        CType(Me.CustomerTypesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomerTypeItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CustomerTypesDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents CustomerTypeItemBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CustomerTypeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InactiveDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
End Class
