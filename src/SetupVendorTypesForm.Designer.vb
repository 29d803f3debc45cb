<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SetupVendorTypesForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SetupVendorTypesForm))
        Me.VendorTypesDataGridView = New System.Windows.Forms.DataGridView()
        Me.VendorTypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InactiveDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.VendorTypeItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.VendorTypesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VendorTypeItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'VendorTypesDataGridView
        '
        Me.VendorTypesDataGridView.AutoGenerateColumns = False
        Me.VendorTypesDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.VendorTypesDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.VendorTypesDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.VendorTypesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.VendorTypeDataGridViewTextBoxColumn, Me.InactiveDataGridViewCheckBoxColumn})
        Me.VendorTypesDataGridView.DataSource = Me.VendorTypeItemBindingSource
        Me.VendorTypesDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VendorTypesDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.VendorTypesDataGridView.MultiSelect = False
        Me.VendorTypesDataGridView.Name = "VendorTypesDataGridView"
        Me.VendorTypesDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.VendorTypesDataGridView.Size = New System.Drawing.Size(652, 383)
        Me.VendorTypesDataGridView.TabIndex = 0
        '
        'VendorTypeDataGridViewTextBoxColumn
        '
        Me.VendorTypeDataGridViewTextBoxColumn.DataPropertyName = "VendorType"
        Me.VendorTypeDataGridViewTextBoxColumn.HeaderText = "Vendor Type"
        Me.VendorTypeDataGridViewTextBoxColumn.Name = "VendorTypeDataGridViewTextBoxColumn"
        Me.VendorTypeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'InactiveDataGridViewCheckBoxColumn
        '
        Me.InactiveDataGridViewCheckBoxColumn.DataPropertyName = "Inactive"
        Me.InactiveDataGridViewCheckBoxColumn.HeaderText = "Inactive"
        Me.InactiveDataGridViewCheckBoxColumn.Name = "InactiveDataGridViewCheckBoxColumn"
        Me.InactiveDataGridViewCheckBoxColumn.ReadOnly = True
        '
        'VendorTypeItemBindingSource
        '
        Me.VendorTypeItemBindingSource.DataSource = GetType(ObleVik.MelvatoOnlineWebService.VendorTypeItem)
        '
        'SetupVendorTypesForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(652, 383)
        Me.Controls.Add(Me.VendorTypesDataGridView)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "SetupVendorTypesForm"
        Me.Tag = "SetupVendorTypesForm"
        Me.Text = "Vendor Types"
        CType(Me.VendorTypesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VendorTypeItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents VendorTypesDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents VendorTypeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InactiveDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents VendorTypeItemBindingSource As System.Windows.Forms.BindingSource

End Class
