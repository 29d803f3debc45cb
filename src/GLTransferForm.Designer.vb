<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GLTransferForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GLTransferForm))
        Me.ToAccountComboBox = New System.Windows.Forms.ComboBox
        Me.TransferItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ToAccountLabel = New System.Windows.Forms.Label
        Me.ErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.FromAccountComboBox = New System.Windows.Forms.ComboBox
        Me.FromAccountLabel = New System.Windows.Forms.Label
        Me.Ballance1Label = New System.Windows.Forms.Label
        Me.Ballance1TextBox = New System.Windows.Forms.TextBox
        Me.MemoTextBox = New System.Windows.Forms.TextBox
        Me.MemoLabel = New System.Windows.Forms.Label
        Me.ReferenceTextBox = New System.Windows.Forms.TextBox
        Me.ReferenceLabel = New System.Windows.Forms.Label
        Me.Ballance2TextBox = New System.Windows.Forms.TextBox
        Me.Ballance2Label = New System.Windows.Forms.Label
        Me.AmountTextBox = New System.Windows.Forms.TextBox
        Me.AmountLabel = New System.Windows.Forms.Label
        Me.DateLabel = New System.Windows.Forms.Label
        Me.DateDateTimePicker = New System.Windows.Forms.DateTimePicker
        CType(Me.TransferItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToAccountComboBox
        '
        Me.ToAccountComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TransferItemBindingSource, "ToAccount", True))
        Me.ToAccountComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ToAccountComboBox.FormattingEnabled = True
        Me.ToAccountComboBox.Location = New System.Drawing.Point(427, 11)
        Me.ToAccountComboBox.Name = "ToAccountComboBox"
        Me.ToAccountComboBox.Size = New System.Drawing.Size(200, 21)
        Me.ToAccountComboBox.TabIndex = 135
        '
        'TransferItemBindingSource
        '
        Me.TransferItemBindingSource.DataSource = GetType(ObleVik.MelvatoOnlineWebService.TransferItem)
        '
        'ToAccountLabel
        '
        Me.ToAccountLabel.AutoSize = True
        Me.ToAccountLabel.Location = New System.Drawing.Point(355, 14)
        Me.ToAccountLabel.Name = "ToAccountLabel"
        Me.ToAccountLabel.Size = New System.Drawing.Size(66, 13)
        Me.ToAccountLabel.TabIndex = 134
        Me.ToAccountLabel.Text = "To Account:"
        '
        'ErrorProvider
        '
        Me.ErrorProvider.ContainerControl = Me
        '
        'FromAccountComboBox
        '
        Me.FromAccountComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TransferItemBindingSource, "FromAccount", True))
        Me.FromAccountComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.FromAccountComboBox.FormattingEnabled = True
        Me.FromAccountComboBox.Location = New System.Drawing.Point(94, 11)
        Me.FromAccountComboBox.Name = "FromAccountComboBox"
        Me.FromAccountComboBox.Size = New System.Drawing.Size(200, 21)
        Me.FromAccountComboBox.TabIndex = 151
        '
        'FromAccountLabel
        '
        Me.FromAccountLabel.AutoSize = True
        Me.FromAccountLabel.Location = New System.Drawing.Point(12, 14)
        Me.FromAccountLabel.Name = "FromAccountLabel"
        Me.FromAccountLabel.Size = New System.Drawing.Size(76, 13)
        Me.FromAccountLabel.TabIndex = 150
        Me.FromAccountLabel.Text = "From Account:"
        '
        'Ballance1Label
        '
        Me.Ballance1Label.AutoSize = True
        Me.Ballance1Label.Location = New System.Drawing.Point(37, 41)
        Me.Ballance1Label.Name = "Ballance1Label"
        Me.Ballance1Label.Size = New System.Drawing.Size(51, 13)
        Me.Ballance1Label.TabIndex = 152
        Me.Ballance1Label.Text = "Ballance:"
        '
        'Ballance1TextBox
        '
        Me.Ballance1TextBox.Location = New System.Drawing.Point(94, 38)
        Me.Ballance1TextBox.Name = "Ballance1TextBox"
        Me.Ballance1TextBox.ReadOnly = True
        Me.Ballance1TextBox.Size = New System.Drawing.Size(200, 20)
        Me.Ballance1TextBox.TabIndex = 153
        '
        'MemoTextBox
        '
        Me.MemoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TransferItemBindingSource, "Memo", True))
        Me.MemoTextBox.Location = New System.Drawing.Point(94, 90)
        Me.MemoTextBox.Name = "MemoTextBox"
        Me.MemoTextBox.Size = New System.Drawing.Size(200, 20)
        Me.MemoTextBox.TabIndex = 155
        '
        'MemoLabel
        '
        Me.MemoLabel.AutoSize = True
        Me.MemoLabel.Location = New System.Drawing.Point(49, 93)
        Me.MemoLabel.Name = "MemoLabel"
        Me.MemoLabel.Size = New System.Drawing.Size(39, 13)
        Me.MemoLabel.TabIndex = 154
        Me.MemoLabel.Text = "Memo:"
        '
        'ReferenceTextBox
        '
        Me.ReferenceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TransferItemBindingSource, "Reference", True))
        Me.ReferenceTextBox.Location = New System.Drawing.Point(94, 64)
        Me.ReferenceTextBox.Name = "ReferenceTextBox"
        Me.ReferenceTextBox.Size = New System.Drawing.Size(200, 20)
        Me.ReferenceTextBox.TabIndex = 157
        '
        'ReferenceLabel
        '
        Me.ReferenceLabel.AutoSize = True
        Me.ReferenceLabel.Location = New System.Drawing.Point(28, 67)
        Me.ReferenceLabel.Name = "ReferenceLabel"
        Me.ReferenceLabel.Size = New System.Drawing.Size(60, 13)
        Me.ReferenceLabel.TabIndex = 156
        Me.ReferenceLabel.Text = "Reference:"
        '
        'Ballance2TextBox
        '
        Me.Ballance2TextBox.Location = New System.Drawing.Point(427, 38)
        Me.Ballance2TextBox.Name = "Ballance2TextBox"
        Me.Ballance2TextBox.ReadOnly = True
        Me.Ballance2TextBox.Size = New System.Drawing.Size(200, 20)
        Me.Ballance2TextBox.TabIndex = 159
        '
        'Ballance2Label
        '
        Me.Ballance2Label.AutoSize = True
        Me.Ballance2Label.Location = New System.Drawing.Point(370, 41)
        Me.Ballance2Label.Name = "Ballance2Label"
        Me.Ballance2Label.Size = New System.Drawing.Size(51, 13)
        Me.Ballance2Label.TabIndex = 158
        Me.Ballance2Label.Text = "Ballance:"
        '
        'AmountTextBox
        '
        Me.AmountTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TransferItemBindingSource, "Amount", True) With {.FormattingEnabled = True, .FormatString = "0.00"})
        Me.AmountTextBox.Location = New System.Drawing.Point(427, 90)
        Me.AmountTextBox.Name = "AmountTextBox"
        Me.AmountTextBox.Size = New System.Drawing.Size(200, 20)
        Me.AmountTextBox.TabIndex = 161
        '
        'AmountLabel
        '
        Me.AmountLabel.AutoSize = True
        Me.AmountLabel.Location = New System.Drawing.Point(375, 93)
        Me.AmountLabel.Name = "AmountLabel"
        Me.AmountLabel.Size = New System.Drawing.Size(46, 13)
        Me.AmountLabel.TabIndex = 160
        Me.AmountLabel.Text = "Amount:"
        '
        'DateLabel
        '
        Me.DateLabel.AutoSize = True
        Me.DateLabel.Location = New System.Drawing.Point(388, 67)
        Me.DateLabel.Name = "DateLabel"
        Me.DateLabel.Size = New System.Drawing.Size(33, 13)
        Me.DateLabel.TabIndex = 162
        Me.DateLabel.Text = "Date:"
        '
        'DateDateTimePicker
        '
        Me.DateDateTimePicker.CustomFormat = ""
        Me.DateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TransferItemBindingSource, "TransferDate", True))
        Me.DateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateDateTimePicker.Location = New System.Drawing.Point(427, 64)
        Me.DateDateTimePicker.Name = "DateDateTimePicker"
        Me.DateDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.DateDateTimePicker.TabIndex = 163
        Me.DateDateTimePicker.Value = New Date(2007, 4, 16, 0, 0, 0, 0)
        '
        'GLTransferForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(652, 383)
        Me.Controls.Add(Me.DateDateTimePicker)
        Me.Controls.Add(Me.DateLabel)
        Me.Controls.Add(Me.AmountTextBox)
        Me.Controls.Add(Me.AmountLabel)
        Me.Controls.Add(Me.Ballance2TextBox)
        Me.Controls.Add(Me.Ballance2Label)
        Me.Controls.Add(Me.ReferenceTextBox)
        Me.Controls.Add(Me.ReferenceLabel)
        Me.Controls.Add(Me.MemoTextBox)
        Me.Controls.Add(Me.MemoLabel)
        Me.Controls.Add(Me.Ballance1TextBox)
        Me.Controls.Add(Me.Ballance1Label)
        Me.Controls.Add(Me.FromAccountComboBox)
        Me.Controls.Add(Me.FromAccountLabel)
        Me.Controls.Add(Me.ToAccountComboBox)
        Me.Controls.Add(Me.ToAccountLabel)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "GLTransferForm"
        Me.Tag = "GLTransferForm"
        Me.Text = "Transfer"
        CType(Me.TransferItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToAccountComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ToAccountLabel As System.Windows.Forms.Label
    Friend WithEvents ErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents FromAccountComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents FromAccountLabel As System.Windows.Forms.Label
    Friend WithEvents DateLabel As System.Windows.Forms.Label
    Friend WithEvents AmountTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AmountLabel As System.Windows.Forms.Label
    Friend WithEvents Ballance2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Ballance2Label As System.Windows.Forms.Label
    Friend WithEvents ReferenceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ReferenceLabel As System.Windows.Forms.Label
    Friend WithEvents MemoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MemoLabel As System.Windows.Forms.Label
    Friend WithEvents Ballance1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Ballance1Label As System.Windows.Forms.Label
    Friend WithEvents DateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents TransferItemBindingSource As System.Windows.Forms.BindingSource
End Class
