<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SetupTaxGroupsForm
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
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SetupTaxGroupsForm))
        Me.TaxGroupsDataGridView = New System.Windows.Forms.DataGridView
        Me.TaxGroupIdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TaxGroupNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TaxGroupItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.TaxGroupsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TaxGroupItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TaxGroupsDataGridView
        '
        Me.TaxGroupsDataGridView.AutoGenerateColumns = False
        Me.TaxGroupsDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TaxGroupsDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.TaxGroupsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TaxGroupsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TaxGroupIdDataGridViewTextBoxColumn, Me.TaxGroupNameDataGridViewTextBoxColumn})
        Me.TaxGroupsDataGridView.DataSource = Me.TaxGroupItemBindingSource
        Me.TaxGroupsDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TaxGroupsDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.TaxGroupsDataGridView.MultiSelect = False
        Me.TaxGroupsDataGridView.Name = "TaxGroupsDataGridView"
        Me.TaxGroupsDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TaxGroupsDataGridView.Size = New System.Drawing.Size(652, 383)
        Me.TaxGroupsDataGridView.TabIndex = 0
        '
        'TaxGroupIdDataGridViewTextBoxColumn
        '
        Me.TaxGroupIdDataGridViewTextBoxColumn.DataPropertyName = "TaxGroupId"
        Me.TaxGroupIdDataGridViewTextBoxColumn.HeaderText = "Tax Group Id"
        Me.TaxGroupIdDataGridViewTextBoxColumn.Name = "TaxGroupIdDataGridViewTextBoxColumn"
        Me.TaxGroupIdDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TaxGroupNameDataGridViewTextBoxColumn
        '
        Me.TaxGroupNameDataGridViewTextBoxColumn.DataPropertyName = "TaxGroupName"
        Me.TaxGroupNameDataGridViewTextBoxColumn.HeaderText = "Tax Group Name"
        Me.TaxGroupNameDataGridViewTextBoxColumn.Name = "TaxGroupNameDataGridViewTextBoxColumn"
        Me.TaxGroupNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TaxGroupItemBindingSource
        '
        Me.TaxGroupItemBindingSource.DataSource = GetType(MelvatoOnlineWebService.TaxGroupItem)
        '
        'SetupTaxGroupsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(652, 383)
        Me.Controls.Add(Me.TaxGroupsDataGridView)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "SetupTaxGroupsForm"
        Me.Tag = "SetupTaxGroupsForm"
        Me.Text = "Tax Groups"
        CType(Me.TaxGroupsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TaxGroupItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TaxGroupsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents TaxGroupItemBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TaxGroupIdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TaxGroupNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
