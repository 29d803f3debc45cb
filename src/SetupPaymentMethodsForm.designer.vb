<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SetupPaymentMethodsForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SetupPaymentMethodsForm))
        Me.PaymentMethodsDataGridView = New System.Windows.Forms.DataGridView
        Me.PaymentMethodDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PaymentMethodItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.PaymentMethodsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaymentMethodItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PaymentMethodsDataGridView
        '
        Me.PaymentMethodsDataGridView.AutoGenerateColumns = False
        Me.PaymentMethodsDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PaymentMethodsDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.PaymentMethodsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PaymentMethodsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PaymentMethodDataGridViewTextBoxColumn})
        Me.PaymentMethodsDataGridView.DataSource = Me.PaymentMethodItemBindingSource
        Me.PaymentMethodsDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PaymentMethodsDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.PaymentMethodsDataGridView.MultiSelect = False
        Me.PaymentMethodsDataGridView.Name = "PaymentMethodsDataGridView"
        Me.PaymentMethodsDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.PaymentMethodsDataGridView.Size = New System.Drawing.Size(652, 383)
        Me.PaymentMethodsDataGridView.TabIndex = 0
        '
        'PaymentMethodDataGridViewTextBoxColumn
        '
        Me.PaymentMethodDataGridViewTextBoxColumn.DataPropertyName = "PaymentMethod"
        Me.PaymentMethodDataGridViewTextBoxColumn.HeaderText = "Payment Method"
        Me.PaymentMethodDataGridViewTextBoxColumn.Name = "PaymentMethodDataGridViewTextBoxColumn"
        Me.PaymentMethodDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PaymentMethodItemBindingSource
        '
        Me.PaymentMethodItemBindingSource.DataSource = GetType(ObleVik.MelvatoOnlineWebService.PaymentMethodItem)
        '
        'SetupPaymentMethodsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(652, 383)
        Me.Controls.Add(Me.PaymentMethodsDataGridView)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "SetupPaymentMethodsForm"
        Me.Tag = "SetupPaymentMethodsForm"
        Me.Text = "Payment Methods"
        CType(Me.PaymentMethodsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaymentMethodItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PaymentMethodsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents PaymentMethodDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PaymentMethodItemBindingSource As System.Windows.Forms.BindingSource
End Class
