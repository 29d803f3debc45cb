<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SetupTermsForm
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
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SetupTermsForm))
        Me.TermsDataGridView = New System.Windows.Forms.DataGridView
        Me.TermDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TermItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.TermsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TermItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TermsDataGridView
        '
        Me.TermsDataGridView.AutoGenerateColumns = False
        Me.TermsDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TermsDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.TermsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TermsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TermDataGridViewTextBoxColumn})
        Me.TermsDataGridView.DataSource = Me.TermItemBindingSource
        Me.TermsDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TermsDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.TermsDataGridView.MultiSelect = False
        Me.TermsDataGridView.Name = "TermsDataGridView"
        Me.TermsDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TermsDataGridView.Size = New System.Drawing.Size(652, 383)
        Me.TermsDataGridView.TabIndex = 0
        '
        'TermDataGridViewTextBoxColumn
        '
        Me.TermDataGridViewTextBoxColumn.DataPropertyName = "Term"
        Me.TermDataGridViewTextBoxColumn.HeaderText = "Term"
        Me.TermDataGridViewTextBoxColumn.Name = "TermDataGridViewTextBoxColumn"
        Me.TermDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TermItemBindingSource
        '
        Me.TermItemBindingSource.DataSource = GetType(Global.ObleVik.MelvatoOnlineWebService.TermItem)
        '
        'SetupTermsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(652, 383)
        Me.Controls.Add(Me.TermsDataGridView)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "SetupTermsForm"
        Me.Tag = "SetupTermsForm"
        Me.Text = "Terms"
        CType(Me.TermsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TermItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TermsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents TermDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TermItemBindingSource As System.Windows.Forms.BindingSource
End Class
