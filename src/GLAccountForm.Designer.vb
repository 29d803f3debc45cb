<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GLAccountForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GLAccountForm))
        Me.TypeComboBox = New System.Windows.Forms.ComboBox()
        Me.AccountBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TypeLabel = New System.Windows.Forms.Label()
        Me.SubaccountLabel = New System.Windows.Forms.Label()
        Me.SubaccountCheckBox = New System.Windows.Forms.CheckBox()
        Me.NumberLabel = New System.Windows.Forms.Label()
        Me.NameLabel = New System.Windows.Forms.Label()
        Me.NumberTextBox = New System.Windows.Forms.TextBox()
        Me.NameTextBox = New System.Windows.Forms.TextBox()
        Me.BalanceTypeComboBox = New System.Windows.Forms.ComboBox()
        Me.BalanceTypeLabel = New System.Windows.Forms.Label()
        Me.SubaccountOfLabel = New System.Windows.Forms.Label()
        Me.SubaccountOfComboBox = New System.Windows.Forms.ComboBox()
        Me.OpeningBalanceLabel = New System.Windows.Forms.Label()
        Me.OpeningBalanceTextBox = New System.Windows.Forms.TextBox()
        Me.DateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.DateLabel = New System.Windows.Forms.Label()
        Me.DescriptionLabel = New System.Windows.Forms.Label()
        Me.DescriptionTextBox = New System.Windows.Forms.TextBox()
        Me.AccountIsInactiveLabel = New System.Windows.Forms.Label()
        Me.AccountIsInactiveCheckBox = New System.Windows.Forms.CheckBox()
        Me.ErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        CType(Me.AccountBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TypeComboBox
        '
        Me.TypeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.AccountBindingSource, "AccountType", True))
        Me.TypeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TypeComboBox.FormattingEnabled = True
        Me.TypeComboBox.Location = New System.Drawing.Point(90, 35)
        Me.TypeComboBox.Name = "TypeComboBox"
        Me.TypeComboBox.Size = New System.Drawing.Size(200, 21)
        Me.TypeComboBox.TabIndex = 37
        '
        'AccountBindingSource
        '
        Me.AccountBindingSource.DataSource = GetType(ObleVik.MelvatoOnlineWebService.AccountItem)
        '
        'TypeLabel
        '
        Me.TypeLabel.AutoSize = True
        Me.TypeLabel.Location = New System.Drawing.Point(50, 38)
        Me.TypeLabel.Name = "TypeLabel"
        Me.TypeLabel.Size = New System.Drawing.Size(34, 13)
        Me.TypeLabel.TabIndex = 36
        Me.TypeLabel.Text = "Type:"
        '
        'SubaccountLabel
        '
        Me.SubaccountLabel.AutoSize = True
        Me.SubaccountLabel.Location = New System.Drawing.Point(16, 11)
        Me.SubaccountLabel.Name = "SubaccountLabel"
        Me.SubaccountLabel.Size = New System.Drawing.Size(68, 13)
        Me.SubaccountLabel.TabIndex = 35
        Me.SubaccountLabel.Text = "Subaccount:"
        '
        'SubaccountCheckBox
        '
        Me.SubaccountCheckBox.AutoSize = True
        Me.SubaccountCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.AccountBindingSource, "Subaccount", True))
        Me.SubaccountCheckBox.Location = New System.Drawing.Point(90, 11)
        Me.SubaccountCheckBox.Name = "SubaccountCheckBox"
        Me.SubaccountCheckBox.Size = New System.Drawing.Size(15, 14)
        Me.SubaccountCheckBox.TabIndex = 34
        Me.SubaccountCheckBox.UseVisualStyleBackColor = True
        '
        'NumberLabel
        '
        Me.NumberLabel.AutoSize = True
        Me.NumberLabel.Location = New System.Drawing.Point(37, 65)
        Me.NumberLabel.Name = "NumberLabel"
        Me.NumberLabel.Size = New System.Drawing.Size(47, 13)
        Me.NumberLabel.TabIndex = 41
        Me.NumberLabel.Text = "Number:"
        '
        'NameLabel
        '
        Me.NameLabel.AutoSize = True
        Me.NameLabel.Location = New System.Drawing.Point(46, 90)
        Me.NameLabel.Name = "NameLabel"
        Me.NameLabel.Size = New System.Drawing.Size(38, 13)
        Me.NameLabel.TabIndex = 40
        Me.NameLabel.Text = "Name:"
        '
        'NumberTextBox
        '
        Me.NumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AccountBindingSource, "AccountNumber", True))
        Me.NumberTextBox.Location = New System.Drawing.Point(90, 62)
        Me.NumberTextBox.Name = "NumberTextBox"
        Me.NumberTextBox.Size = New System.Drawing.Size(200, 20)
        Me.NumberTextBox.TabIndex = 39
        '
        'NameTextBox
        '
        Me.NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AccountBindingSource, "AccountName", True))
        Me.NameTextBox.Location = New System.Drawing.Point(90, 88)
        Me.NameTextBox.Name = "NameTextBox"
        Me.NameTextBox.Size = New System.Drawing.Size(200, 20)
        Me.NameTextBox.TabIndex = 38
        '
        'BalanceTypeComboBox
        '
        Me.BalanceTypeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.AccountBindingSource, "BalanceType", True))
        Me.BalanceTypeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BalanceTypeComboBox.FormattingEnabled = True
        Me.BalanceTypeComboBox.Location = New System.Drawing.Point(90, 114)
        Me.BalanceTypeComboBox.Name = "BalanceTypeComboBox"
        Me.BalanceTypeComboBox.Size = New System.Drawing.Size(200, 21)
        Me.BalanceTypeComboBox.TabIndex = 43
        '
        'BalanceTypeLabel
        '
        Me.BalanceTypeLabel.AutoSize = True
        Me.BalanceTypeLabel.Location = New System.Drawing.Point(12, 117)
        Me.BalanceTypeLabel.Name = "BalanceTypeLabel"
        Me.BalanceTypeLabel.Size = New System.Drawing.Size(72, 13)
        Me.BalanceTypeLabel.TabIndex = 42
        Me.BalanceTypeLabel.Text = "Balance type:"
        '
        'SubaccountOfLabel
        '
        Me.SubaccountOfLabel.AutoSize = True
        Me.SubaccountOfLabel.Location = New System.Drawing.Point(345, 11)
        Me.SubaccountOfLabel.Name = "SubaccountOfLabel"
        Me.SubaccountOfLabel.Size = New System.Drawing.Size(82, 13)
        Me.SubaccountOfLabel.TabIndex = 45
        Me.SubaccountOfLabel.Text = "Subaccount Of:"
        '
        'SubaccountOfComboBox
        '
        Me.SubaccountOfComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.AccountBindingSource, "SubaccountOf", True) With {.DataSourceNullValue = Nothing})
        Me.SubaccountOfComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SubaccountOfComboBox.FormattingEnabled = True
        Me.SubaccountOfComboBox.Items.AddRange(New Object() {"January", "February", "March", "April", "May", "June", "July", "August", "September", "October", "November", "December"})
        Me.SubaccountOfComboBox.Location = New System.Drawing.Point(433, 8)
        Me.SubaccountOfComboBox.Name = "SubaccountOfComboBox"
        Me.SubaccountOfComboBox.Size = New System.Drawing.Size(200, 21)
        Me.SubaccountOfComboBox.TabIndex = 44
        '
        'OpeningBalanceLabel
        '
        Me.OpeningBalanceLabel.AutoSize = True
        Me.OpeningBalanceLabel.Location = New System.Drawing.Point(336, 38)
        Me.OpeningBalanceLabel.Name = "OpeningBalanceLabel"
        Me.OpeningBalanceLabel.Size = New System.Drawing.Size(91, 13)
        Me.OpeningBalanceLabel.TabIndex = 47
        Me.OpeningBalanceLabel.Text = "Opening balance:"
        '
        'OpeningBalanceTextBox
        '
        Me.OpeningBalanceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AccountBindingSource, "OpeningBalance", True) With {.FormattingEnabled = True, .FormatString = "0.00"})
        Me.OpeningBalanceTextBox.Location = New System.Drawing.Point(433, 35)
        Me.OpeningBalanceTextBox.Name = "OpeningBalanceTextBox"
        Me.OpeningBalanceTextBox.Size = New System.Drawing.Size(200, 20)
        Me.OpeningBalanceTextBox.TabIndex = 46
        '
        'DateDateTimePicker
        '
        Me.DateDateTimePicker.CustomFormat = ""
        Me.DateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.AccountBindingSource, "AccountDate", True))
        Me.DateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateDateTimePicker.Location = New System.Drawing.Point(433, 61)
        Me.DateDateTimePicker.Name = "DateDateTimePicker"
        Me.DateDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.DateDateTimePicker.TabIndex = 48
        Me.DateDateTimePicker.Value = New Date(2007, 4, 16, 0, 0, 0, 0)
        '
        'DateLabel
        '
        Me.DateLabel.AutoSize = True
        Me.DateLabel.Location = New System.Drawing.Point(394, 65)
        Me.DateLabel.Name = "DateLabel"
        Me.DateLabel.Size = New System.Drawing.Size(33, 13)
        Me.DateLabel.TabIndex = 49
        Me.DateLabel.Text = "Date:"
        '
        'DescriptionLabel
        '
        Me.DescriptionLabel.AutoSize = True
        Me.DescriptionLabel.Location = New System.Drawing.Point(364, 90)
        Me.DescriptionLabel.Name = "DescriptionLabel"
        Me.DescriptionLabel.Size = New System.Drawing.Size(63, 13)
        Me.DescriptionLabel.TabIndex = 51
        Me.DescriptionLabel.Text = "Description:"
        '
        'DescriptionTextBox
        '
        Me.DescriptionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AccountBindingSource, "Description", True))
        Me.DescriptionTextBox.Location = New System.Drawing.Point(433, 87)
        Me.DescriptionTextBox.Name = "DescriptionTextBox"
        Me.DescriptionTextBox.Size = New System.Drawing.Size(200, 20)
        Me.DescriptionTextBox.TabIndex = 50
        '
        'AccountIsInactiveLabel
        '
        Me.AccountIsInactiveLabel.AutoSize = True
        Me.AccountIsInactiveLabel.Location = New System.Drawing.Point(327, 117)
        Me.AccountIsInactiveLabel.Name = "AccountIsInactiveLabel"
        Me.AccountIsInactiveLabel.Size = New System.Drawing.Size(100, 13)
        Me.AccountIsInactiveLabel.TabIndex = 53
        Me.AccountIsInactiveLabel.Text = "Account is inactive:"
        '
        'AccountIsInactiveCheckBox
        '
        Me.AccountIsInactiveCheckBox.AutoSize = True
        Me.AccountIsInactiveCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.AccountBindingSource, "AccountIsInactive", True))
        Me.AccountIsInactiveCheckBox.Location = New System.Drawing.Point(434, 117)
        Me.AccountIsInactiveCheckBox.Name = "AccountIsInactiveCheckBox"
        Me.AccountIsInactiveCheckBox.Size = New System.Drawing.Size(15, 14)
        Me.AccountIsInactiveCheckBox.TabIndex = 52
        Me.AccountIsInactiveCheckBox.UseVisualStyleBackColor = True
        '
        'ErrorProvider
        '
        Me.ErrorProvider.ContainerControl = Me
        '
        'GLAccountForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(652, 383)
        Me.Controls.Add(Me.AccountIsInactiveLabel)
        Me.Controls.Add(Me.AccountIsInactiveCheckBox)
        Me.Controls.Add(Me.DescriptionLabel)
        Me.Controls.Add(Me.DescriptionTextBox)
        Me.Controls.Add(Me.DateLabel)
        Me.Controls.Add(Me.DateDateTimePicker)
        Me.Controls.Add(Me.OpeningBalanceLabel)
        Me.Controls.Add(Me.OpeningBalanceTextBox)
        Me.Controls.Add(Me.SubaccountOfLabel)
        Me.Controls.Add(Me.SubaccountOfComboBox)
        Me.Controls.Add(Me.BalanceTypeComboBox)
        Me.Controls.Add(Me.BalanceTypeLabel)
        Me.Controls.Add(Me.NumberLabel)
        Me.Controls.Add(Me.NameLabel)
        Me.Controls.Add(Me.NumberTextBox)
        Me.Controls.Add(Me.NameTextBox)
        Me.Controls.Add(Me.TypeComboBox)
        Me.Controls.Add(Me.TypeLabel)
        Me.Controls.Add(Me.SubaccountLabel)
        Me.Controls.Add(Me.SubaccountCheckBox)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "LedgerAccountForm"
        Me.Tag = "LedgerAccountForm"
        Me.Text = "Account"
        CType(Me.AccountBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TypeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents TypeLabel As System.Windows.Forms.Label
    Friend WithEvents SubaccountLabel As System.Windows.Forms.Label
    Friend WithEvents SubaccountCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents NumberLabel As System.Windows.Forms.Label
    Friend WithEvents NameLabel As System.Windows.Forms.Label
    Friend WithEvents NumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BalanceTypeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents BalanceTypeLabel As System.Windows.Forms.Label
    Friend WithEvents SubaccountOfLabel As System.Windows.Forms.Label
    Friend WithEvents SubaccountOfComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents OpeningBalanceLabel As System.Windows.Forms.Label
    Friend WithEvents OpeningBalanceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateLabel As System.Windows.Forms.Label
    Friend WithEvents DescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents DescriptionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AccountIsInactiveLabel As System.Windows.Forms.Label
    Friend WithEvents AccountIsInactiveCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents AccountBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ErrorProvider As System.Windows.Forms.ErrorProvider
End Class
