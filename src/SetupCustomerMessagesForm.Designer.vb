<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SetupCustomerMessagesForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SetupCustomerMessagesForm))
        Me.CustomerMessagesDataGridView = New System.Windows.Forms.DataGridView
        Me.MessageDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CustomerMessageItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.CustomerMessagesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomerMessageItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CustomerMessagesDataGridView
        '
        Me.CustomerMessagesDataGridView.AutoGenerateColumns = False
        Me.CustomerMessagesDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CustomerMessagesDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.CustomerMessagesDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CustomerMessagesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.MessageDataGridViewTextBoxColumn})
        Me.CustomerMessagesDataGridView.DataSource = Me.CustomerMessageItemBindingSource
        Me.CustomerMessagesDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CustomerMessagesDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.CustomerMessagesDataGridView.MultiSelect = False
        Me.CustomerMessagesDataGridView.Name = "CustomerMessagesDataGridView"
        Me.CustomerMessagesDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.CustomerMessagesDataGridView.Size = New System.Drawing.Size(652, 383)
        Me.CustomerMessagesDataGridView.TabIndex = 0
        '
        'MessageDataGridViewTextBoxColumn
        '
        Me.MessageDataGridViewTextBoxColumn.DataPropertyName = "Message"
        Me.MessageDataGridViewTextBoxColumn.HeaderText = "Message"
        Me.MessageDataGridViewTextBoxColumn.Name = "MessageDataGridViewTextBoxColumn"
        Me.MessageDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CustomerMessageItemBindingSource
        '
        Me.CustomerMessageItemBindingSource.DataSource = GetType(ObleVik.MelvatoOnlineWebService.CustomerMessageItem)
        '
        'SetupCustomerMessagesForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(652, 383)
        Me.Controls.Add(Me.CustomerMessagesDataGridView)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "SetupCustomerMessagesForm"
        Me.Tag = "SetupCustomerMessagesForm"
        Me.Text = "Customer Messages"
        CType(Me.CustomerMessagesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomerMessageItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CustomerMessagesDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents MessageDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustomerMessageItemBindingSource As System.Windows.Forms.BindingSource
End Class
