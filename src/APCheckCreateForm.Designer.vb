<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class APCheckCreateForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(APCheckCreateForm))
        Me.ErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.PayToLabel = New System.Windows.Forms.Label
        Me.PayToComboBox = New System.Windows.Forms.ComboBox
        Me.CheckItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VendorRefLabel = New System.Windows.Forms.Label
        Me.VendorRefTextBox = New System.Windows.Forms.TextBox
        Me.DateLabel = New System.Windows.Forms.Label
        Me.DateDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.CheckNoLabel = New System.Windows.Forms.Label
        Me.CheckNoTextBox = New System.Windows.Forms.TextBox
        Me.AddressLabel = New System.Windows.Forms.Label
        Me.AmountLabel = New System.Windows.Forms.Label
        Me.AmountTextBox = New System.Windows.Forms.TextBox
        Me.AddressTextBox = New System.Windows.Forms.TextBox
        Me.DebitAccountComboBox = New System.Windows.Forms.ComboBox
        Me.DebitAccountLabel = New System.Windows.Forms.Label
        Me.AccountComboBox = New System.Windows.Forms.ComboBox
        Me.AccountLabel = New System.Windows.Forms.Label
        Me.PrintCheckBox = New System.Windows.Forms.CheckBox
        Me.PrintLabel = New System.Windows.Forms.Label
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ErrorProvider
        '
        Me.ErrorProvider.ContainerControl = Me
        '
        'PayToLabel
        '
        Me.PayToLabel.AutoSize = True
        Me.PayToLabel.Location = New System.Drawing.Point(58, 13)
        Me.PayToLabel.Name = "PayToLabel"
        Me.PayToLabel.Size = New System.Drawing.Size(44, 13)
        Me.PayToLabel.TabIndex = 130
        Me.PayToLabel.Text = "Pay To:"
        '
        'PayToComboBox
        '
        Me.PayToComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.CheckItemBindingSource, "Payee", True))
        Me.PayToComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PayToComboBox.FormattingEnabled = True
        Me.PayToComboBox.Location = New System.Drawing.Point(108, 10)
        Me.PayToComboBox.Name = "PayToComboBox"
        Me.PayToComboBox.Size = New System.Drawing.Size(200, 21)
        Me.PayToComboBox.TabIndex = 148
        '
        'CheckItemBindingSource
        '
        Me.CheckItemBindingSource.DataSource = GetType(ObleVik.MelvatoOnlineWebService.CheckItem)
        '
        'VendorRefLabel
        '
        Me.VendorRefLabel.AutoSize = True
        Me.VendorRefLabel.Location = New System.Drawing.Point(367, 145)
        Me.VendorRefLabel.Name = "VendorRefLabel"
        Me.VendorRefLabel.Size = New System.Drawing.Size(64, 13)
        Me.VendorRefLabel.TabIndex = 154
        Me.VendorRefLabel.Text = "Vendor Ref:"
        '
        'VendorRefTextBox
        '
        Me.VendorRefTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckItemBindingSource, "Memo", True))
        Me.VendorRefTextBox.Location = New System.Drawing.Point(437, 142)
        Me.VendorRefTextBox.Name = "VendorRefTextBox"
        Me.VendorRefTextBox.Size = New System.Drawing.Size(200, 20)
        Me.VendorRefTextBox.TabIndex = 153
        '
        'DateLabel
        '
        Me.DateLabel.AutoSize = True
        Me.DateLabel.Location = New System.Drawing.Point(398, 40)
        Me.DateLabel.Name = "DateLabel"
        Me.DateLabel.Size = New System.Drawing.Size(33, 13)
        Me.DateLabel.TabIndex = 156
        Me.DateLabel.Text = "Date:"
        '
        'DateDateTimePicker
        '
        Me.DateDateTimePicker.CustomFormat = ""
        Me.DateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CheckItemBindingSource, "CheckDate", True))
        Me.DateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateDateTimePicker.Location = New System.Drawing.Point(437, 36)
        Me.DateDateTimePicker.Name = "DateDateTimePicker"
        Me.DateDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.DateDateTimePicker.TabIndex = 155
        Me.DateDateTimePicker.Value = New Date(2007, 4, 16, 0, 0, 0, 0)
        '
        'CheckNoLabel
        '
        Me.CheckNoLabel.AutoSize = True
        Me.CheckNoLabel.Location = New System.Drawing.Point(373, 13)
        Me.CheckNoLabel.Name = "CheckNoLabel"
        Me.CheckNoLabel.Size = New System.Drawing.Size(58, 13)
        Me.CheckNoLabel.TabIndex = 160
        Me.CheckNoLabel.Text = "Check No:"
        '
        'CheckNoTextBox
        '
        Me.CheckNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckItemBindingSource, "CheckNo", True))
        Me.CheckNoTextBox.Location = New System.Drawing.Point(437, 10)
        Me.CheckNoTextBox.Name = "CheckNoTextBox"
        Me.CheckNoTextBox.ReadOnly = True
        Me.CheckNoTextBox.Size = New System.Drawing.Size(200, 20)
        Me.CheckNoTextBox.TabIndex = 159
        '
        'AddressLabel
        '
        Me.AddressLabel.AutoSize = True
        Me.AddressLabel.Location = New System.Drawing.Point(54, 43)
        Me.AddressLabel.Name = "AddressLabel"
        Me.AddressLabel.Size = New System.Drawing.Size(48, 13)
        Me.AddressLabel.TabIndex = 169
        Me.AddressLabel.Text = "Address:"
        '
        'AmountLabel
        '
        Me.AmountLabel.AutoSize = True
        Me.AmountLabel.Location = New System.Drawing.Point(385, 65)
        Me.AmountLabel.Name = "AmountLabel"
        Me.AmountLabel.Size = New System.Drawing.Size(46, 13)
        Me.AmountLabel.TabIndex = 174
        Me.AmountLabel.Text = "Amount:"
        '
        'AmountTextBox
        '
        Me.AmountTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckItemBindingSource, "Amount", True) With {.FormattingEnabled = True, .FormatString = "0.00"})
        Me.AmountTextBox.Location = New System.Drawing.Point(437, 62)
        Me.AmountTextBox.Name = "AmountTextBox"
        Me.AmountTextBox.Size = New System.Drawing.Size(200, 20)
        Me.AmountTextBox.TabIndex = 173
        Me.AmountTextBox.Text = "0"
        '
        'AddressTextBox
        '
        Me.AddressTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckItemBindingSource, "Address", True))
        Me.AddressTextBox.Location = New System.Drawing.Point(108, 40)
        Me.AddressTextBox.Multiline = True
        Me.AddressTextBox.Name = "AddressTextBox"
        Me.AddressTextBox.Size = New System.Drawing.Size(200, 64)
        Me.AddressTextBox.TabIndex = 185
        '
        'DebitAccountComboBox
        '
        Me.DebitAccountComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.CheckItemBindingSource, "DebitAccount", True))
        Me.DebitAccountComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DebitAccountComboBox.FormattingEnabled = True
        Me.DebitAccountComboBox.Location = New System.Drawing.Point(437, 88)
        Me.DebitAccountComboBox.Name = "DebitAccountComboBox"
        Me.DebitAccountComboBox.Size = New System.Drawing.Size(200, 21)
        Me.DebitAccountComboBox.TabIndex = 187
        '
        'DebitAccountLabel
        '
        Me.DebitAccountLabel.AutoSize = True
        Me.DebitAccountLabel.Location = New System.Drawing.Point(353, 91)
        Me.DebitAccountLabel.Name = "DebitAccountLabel"
        Me.DebitAccountLabel.Size = New System.Drawing.Size(78, 13)
        Me.DebitAccountLabel.TabIndex = 186
        Me.DebitAccountLabel.Text = "Debit Account:"
        '
        'AccountComboBox
        '
        Me.AccountComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.CheckItemBindingSource, "Account", True))
        Me.AccountComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AccountComboBox.FormattingEnabled = True
        Me.AccountComboBox.Location = New System.Drawing.Point(437, 115)
        Me.AccountComboBox.Name = "AccountComboBox"
        Me.AccountComboBox.Size = New System.Drawing.Size(200, 21)
        Me.AccountComboBox.TabIndex = 189
        '
        'AccountLabel
        '
        Me.AccountLabel.AutoSize = True
        Me.AccountLabel.Location = New System.Drawing.Point(381, 118)
        Me.AccountLabel.Name = "AccountLabel"
        Me.AccountLabel.Size = New System.Drawing.Size(50, 13)
        Me.AccountLabel.TabIndex = 188
        Me.AccountLabel.Text = "Account:"
        '
        'PrintCheckBox
        '
        Me.PrintCheckBox.AutoSize = True
        Me.PrintCheckBox.Location = New System.Drawing.Point(108, 119)
        Me.PrintCheckBox.Name = "PrintCheckBox"
        Me.PrintCheckBox.Size = New System.Drawing.Size(15, 14)
        Me.PrintCheckBox.TabIndex = 190
        Me.PrintCheckBox.UseVisualStyleBackColor = True
        '
        'PrintLabel
        '
        Me.PrintLabel.AutoSize = True
        Me.PrintLabel.Location = New System.Drawing.Point(37, 119)
        Me.PrintLabel.Name = "PrintLabel"
        Me.PrintLabel.Size = New System.Drawing.Size(65, 13)
        Me.PrintLabel.TabIndex = 191
        Me.PrintLabel.Text = "Print Check:"
        '
        'APCheckCreateForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(652, 316)
        Me.Controls.Add(Me.PrintLabel)
        Me.Controls.Add(Me.PrintCheckBox)
        Me.Controls.Add(Me.AccountComboBox)
        Me.Controls.Add(Me.AccountLabel)
        Me.Controls.Add(Me.DebitAccountComboBox)
        Me.Controls.Add(Me.DebitAccountLabel)
        Me.Controls.Add(Me.AddressTextBox)
        Me.Controls.Add(Me.AmountLabel)
        Me.Controls.Add(Me.AmountTextBox)
        Me.Controls.Add(Me.AddressLabel)
        Me.Controls.Add(Me.CheckNoLabel)
        Me.Controls.Add(Me.CheckNoTextBox)
        Me.Controls.Add(Me.DateLabel)
        Me.Controls.Add(Me.DateDateTimePicker)
        Me.Controls.Add(Me.VendorRefLabel)
        Me.Controls.Add(Me.VendorRefTextBox)
        Me.Controls.Add(Me.PayToComboBox)
        Me.Controls.Add(Me.PayToLabel)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "APCheckCreateForm"
        Me.Tag = "APCheckCreateForm"
        Me.Text = "Write Check"
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents PayToLabel As System.Windows.Forms.Label
    Friend WithEvents PayToComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents CheckNoLabel As System.Windows.Forms.Label
    Friend WithEvents CheckNoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DateLabel As System.Windows.Forms.Label
    Friend WithEvents DateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents VendorRefLabel As System.Windows.Forms.Label
    Friend WithEvents VendorRefTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AmountLabel As System.Windows.Forms.Label
    Friend WithEvents AmountTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AddressLabel As System.Windows.Forms.Label
    Friend WithEvents AddressTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AccountComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents AccountLabel As System.Windows.Forms.Label
    Friend WithEvents DebitAccountComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents DebitAccountLabel As System.Windows.Forms.Label
    Friend WithEvents CheckItemBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PrintLabel As System.Windows.Forms.Label
    Friend WithEvents PrintCheckBox As System.Windows.Forms.CheckBox
End Class
