<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GLJournalEntriesForm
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
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GLJournalEntriesForm))
        Me.JournalEntriesDataGridView = New System.Windows.Forms.DataGridView()
        Me.EntryNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EntryDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JournalEntryItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.JournalEntriesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JournalEntryItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'JournalEntriesDataGridView
        '
        Me.JournalEntriesDataGridView.AutoGenerateColumns = False
        Me.JournalEntriesDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.JournalEntriesDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.JournalEntriesDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.JournalEntriesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.EntryNoDataGridViewTextBoxColumn, Me.EntryDateDataGridViewTextBoxColumn})
        Me.JournalEntriesDataGridView.DataSource = Me.JournalEntryItemBindingSource
        Me.JournalEntriesDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.JournalEntriesDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.JournalEntriesDataGridView.MultiSelect = False
        Me.JournalEntriesDataGridView.Name = "JournalEntriesDataGridView"
        Me.JournalEntriesDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.JournalEntriesDataGridView.Size = New System.Drawing.Size(652, 383)
        Me.JournalEntriesDataGridView.TabIndex = 0
        '
        'EntryNoDataGridViewTextBoxColumn
        '
        Me.EntryNoDataGridViewTextBoxColumn.DataPropertyName = "EntryNo"
        Me.EntryNoDataGridViewTextBoxColumn.HeaderText = "Entry No"
        Me.EntryNoDataGridViewTextBoxColumn.Name = "EntryNoDataGridViewTextBoxColumn"
        Me.EntryNoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'EntryDateDataGridViewTextBoxColumn
        '
        Me.EntryDateDataGridViewTextBoxColumn.DataPropertyName = "EntryDate"
        DataGridViewCellStyle5.Format = "MM/dd/yyyy"
        Me.EntryDateDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.EntryDateDataGridViewTextBoxColumn.HeaderText = "Date"
        Me.EntryDateDataGridViewTextBoxColumn.Name = "EntryDateDataGridViewTextBoxColumn"
        Me.EntryDateDataGridViewTextBoxColumn.ReadOnly = True
        '
        'JournalEntryItemBindingSource
        '
        Me.JournalEntryItemBindingSource.DataSource = GetType(ObleVik.MelvatoOnlineWebService.JournalEntryItem)
        '
        'GLJournalEntriesForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(652, 383)
        Me.Controls.Add(Me.JournalEntriesDataGridView)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "GLJournalEntriesForm"
        Me.Tag = "GLJournalEntriesForm"
        Me.Text = "Journal Entries"
        CType(Me.JournalEntriesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JournalEntryItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents JournalEntriesDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents JournalEntryItemBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EntryNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EntryDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
