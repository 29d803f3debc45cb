<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SetupVendorForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SetupVendorForm))
        Me.CountryLabel = New System.Windows.Forms.Label
        Me.CountryTextBox = New System.Windows.Forms.TextBox
        Me.VendorItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CompanyLabel = New System.Windows.Forms.Label
        Me.CompanyTextBox = New System.Windows.Forms.TextBox
        Me.Address2Label = New System.Windows.Forms.Label
        Me.Address2TextBox = New System.Windows.Forms.TextBox
        Me.ContactLabel = New System.Windows.Forms.Label
        Me.ContactTextBox = New System.Windows.Forms.TextBox
        Me.Address1Label = New System.Windows.Forms.Label
        Me.Address1TextBox = New System.Windows.Forms.TextBox
        Me.VendorLabel = New System.Windows.Forms.Label
        Me.VendorTextBox = New System.Windows.Forms.TextBox
        Me.TaxIDLabel = New System.Windows.Forms.Label
        Me.TaxIDTextBox = New System.Windows.Forms.TextBox
        Me.AltPhoneLabel = New System.Windows.Forms.Label
        Me.AltPhoneTextBox = New System.Windows.Forms.TextBox
        Me.InitialLabel = New System.Windows.Forms.Label
        Me.InitialTextBox = New System.Windows.Forms.TextBox
        Me.AltContactLabel = New System.Windows.Forms.Label
        Me.AltContactTextBox = New System.Windows.Forms.TextBox
        Me.LastNameLabel = New System.Windows.Forms.Label
        Me.LastNameTextBox = New System.Windows.Forms.TextBox
        Me.FaxLabel = New System.Windows.Forms.Label
        Me.FaxTextBox = New System.Windows.Forms.TextBox
        Me.FirstNameLabel = New System.Windows.Forms.Label
        Me.FirstNameTextBox = New System.Windows.Forms.TextBox
        Me.ZipLabel = New System.Windows.Forms.Label
        Me.ZipTextBox = New System.Windows.Forms.TextBox
        Me.PhoneLabel = New System.Windows.Forms.Label
        Me.PhoneTextBox = New System.Windows.Forms.TextBox
        Me.CityLabel = New System.Windows.Forms.Label
        Me.CityTextBox = New System.Windows.Forms.TextBox
        Me.Mr_MsLabel = New System.Windows.Forms.Label
        Me.Mr_MsTextBox = New System.Windows.Forms.TextBox
        Me.StateLabel = New System.Windows.Forms.Label
        Me.StateTextBox = New System.Windows.Forms.TextBox
        Me.EmailLabel = New System.Windows.Forms.Label
        Me.EmailTextBox = New System.Windows.Forms.TextBox
        Me.CreditLimitLabel = New System.Windows.Forms.Label
        Me.CreditLimitTextBox = New System.Windows.Forms.TextBox
        Me.OpeningBalanceLabel = New System.Windows.Forms.Label
        Me.OpeningBalanceTextBox = New System.Windows.Forms.TextBox
        Me.CustomerIsInactiveLabel = New System.Windows.Forms.Label
        Me.CustomerIsInactiveCheckBox = New System.Windows.Forms.CheckBox
        Me.DefaultExpenseAccountComboBox = New System.Windows.Forms.ComboBox
        Me.DefaultExpenseAccountLabel = New System.Windows.Forms.Label
        Me.TermsComboBox = New System.Windows.Forms.ComboBox
        Me.TermsLabel = New System.Windows.Forms.Label
        Me.TypeComboBox = New System.Windows.Forms.ComboBox
        Me.TypeLabel = New System.Windows.Forms.Label
        Me.AccountNumberComboBox = New System.Windows.Forms.ComboBox
        Me.AccountNumberLabel = New System.Windows.Forms.Label
        Me.EligibleLabel = New System.Windows.Forms.Label
        Me.EligibleCheckBox = New System.Windows.Forms.CheckBox
        Me.OpeningBalanceDateLabel = New System.Windows.Forms.Label
        Me.OpeningBalanceDateDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.ErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.PrintOnCheckAsLabel = New System.Windows.Forms.Label
        Me.PrintOnCheckAsTextBox = New System.Windows.Forms.TextBox
        CType(Me.VendorItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CountryLabel
        '
        Me.CountryLabel.AutoSize = True
        Me.CountryLabel.Location = New System.Drawing.Point(389, 67)
        Me.CountryLabel.Name = "CountryLabel"
        Me.CountryLabel.Size = New System.Drawing.Size(46, 13)
        Me.CountryLabel.TabIndex = 55
        Me.CountryLabel.Text = "Country:"
        '
        'CountryTextBox
        '
        Me.CountryTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorItemBindingSource, "Country", True))
        Me.CountryTextBox.Location = New System.Drawing.Point(440, 64)
        Me.CountryTextBox.Name = "CountryTextBox"
        Me.CountryTextBox.Size = New System.Drawing.Size(200, 20)
        Me.CountryTextBox.TabIndex = 54
        '
        'VendorItemBindingSource
        '
        Me.VendorItemBindingSource.DataSource = GetType(ObleVik.MelvatoOnlineWebService.VendorItem)
        '
        'CompanyLabel
        '
        Me.CompanyLabel.AutoSize = True
        Me.CompanyLabel.Location = New System.Drawing.Point(39, 67)
        Me.CompanyLabel.Name = "CompanyLabel"
        Me.CompanyLabel.Size = New System.Drawing.Size(54, 13)
        Me.CompanyLabel.TabIndex = 53
        Me.CompanyLabel.Text = "Company:"
        '
        'CompanyTextBox
        '
        Me.CompanyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorItemBindingSource, "Company", True))
        Me.CompanyTextBox.Location = New System.Drawing.Point(99, 64)
        Me.CompanyTextBox.Name = "CompanyTextBox"
        Me.CompanyTextBox.Size = New System.Drawing.Size(200, 20)
        Me.CompanyTextBox.TabIndex = 52
        '
        'Address2Label
        '
        Me.Address2Label.AutoSize = True
        Me.Address2Label.Location = New System.Drawing.Point(378, 41)
        Me.Address2Label.Name = "Address2Label"
        Me.Address2Label.Size = New System.Drawing.Size(57, 13)
        Me.Address2Label.TabIndex = 59
        Me.Address2Label.Text = "Address 2:"
        '
        'Address2TextBox
        '
        Me.Address2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorItemBindingSource, "Address2", True))
        Me.Address2TextBox.Location = New System.Drawing.Point(440, 38)
        Me.Address2TextBox.Name = "Address2TextBox"
        Me.Address2TextBox.Size = New System.Drawing.Size(200, 20)
        Me.Address2TextBox.TabIndex = 58
        '
        'ContactLabel
        '
        Me.ContactLabel.AutoSize = True
        Me.ContactLabel.Location = New System.Drawing.Point(46, 38)
        Me.ContactLabel.Name = "ContactLabel"
        Me.ContactLabel.Size = New System.Drawing.Size(47, 13)
        Me.ContactLabel.TabIndex = 57
        Me.ContactLabel.Text = "Contact:"
        '
        'ContactTextBox
        '
        Me.ContactTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorItemBindingSource, "Contact", True))
        Me.ContactTextBox.Location = New System.Drawing.Point(99, 38)
        Me.ContactTextBox.Name = "ContactTextBox"
        Me.ContactTextBox.Size = New System.Drawing.Size(200, 20)
        Me.ContactTextBox.TabIndex = 56
        '
        'Address1Label
        '
        Me.Address1Label.AutoSize = True
        Me.Address1Label.Location = New System.Drawing.Point(378, 15)
        Me.Address1Label.Name = "Address1Label"
        Me.Address1Label.Size = New System.Drawing.Size(57, 13)
        Me.Address1Label.TabIndex = 63
        Me.Address1Label.Text = "Address 1:"
        '
        'Address1TextBox
        '
        Me.Address1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorItemBindingSource, "Address1", True))
        Me.Address1TextBox.Location = New System.Drawing.Point(440, 12)
        Me.Address1TextBox.Name = "Address1TextBox"
        Me.Address1TextBox.Size = New System.Drawing.Size(200, 20)
        Me.Address1TextBox.TabIndex = 62
        '
        'VendorLabel
        '
        Me.VendorLabel.AutoSize = True
        Me.VendorLabel.Location = New System.Drawing.Point(39, 15)
        Me.VendorLabel.Name = "VendorLabel"
        Me.VendorLabel.Size = New System.Drawing.Size(44, 13)
        Me.VendorLabel.TabIndex = 61
        Me.VendorLabel.Text = "Vendor:"
        '
        'VendorTextBox
        '
        Me.VendorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorItemBindingSource, "Vendor", True))
        Me.VendorTextBox.Location = New System.Drawing.Point(99, 12)
        Me.VendorTextBox.Name = "VendorTextBox"
        Me.VendorTextBox.Size = New System.Drawing.Size(200, 20)
        Me.VendorTextBox.TabIndex = 60
        '
        'TaxIDLabel
        '
        Me.TaxIDLabel.AutoSize = True
        Me.TaxIDLabel.Location = New System.Drawing.Point(393, 274)
        Me.TaxIDLabel.Name = "TaxIDLabel"
        Me.TaxIDLabel.Size = New System.Drawing.Size(42, 13)
        Me.TaxIDLabel.TabIndex = 75
        Me.TaxIDLabel.Text = "Tax ID:"
        '
        'TaxIDTextBox
        '
        Me.TaxIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorItemBindingSource, "TaxId", True))
        Me.TaxIDTextBox.Location = New System.Drawing.Point(440, 271)
        Me.TaxIDTextBox.Name = "TaxIDTextBox"
        Me.TaxIDTextBox.Size = New System.Drawing.Size(200, 20)
        Me.TaxIDTextBox.TabIndex = 74
        '
        'AltPhoneLabel
        '
        Me.AltPhoneLabel.AutoSize = True
        Me.AltPhoneLabel.Location = New System.Drawing.Point(376, 197)
        Me.AltPhoneLabel.Name = "AltPhoneLabel"
        Me.AltPhoneLabel.Size = New System.Drawing.Size(59, 13)
        Me.AltPhoneLabel.TabIndex = 79
        Me.AltPhoneLabel.Text = "Alt. Phone:"
        '
        'AltPhoneTextBox
        '
        Me.AltPhoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorItemBindingSource, "AltPhone", True))
        Me.AltPhoneTextBox.Location = New System.Drawing.Point(440, 194)
        Me.AltPhoneTextBox.Name = "AltPhoneTextBox"
        Me.AltPhoneTextBox.Size = New System.Drawing.Size(200, 20)
        Me.AltPhoneTextBox.TabIndex = 78
        '
        'InitialLabel
        '
        Me.InitialLabel.AutoSize = True
        Me.InitialLabel.Location = New System.Drawing.Point(59, 249)
        Me.InitialLabel.Name = "InitialLabel"
        Me.InitialLabel.Size = New System.Drawing.Size(34, 13)
        Me.InitialLabel.TabIndex = 77
        Me.InitialLabel.Text = "Initial:"
        '
        'InitialTextBox
        '
        Me.InitialTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorItemBindingSource, "Initial", True))
        Me.InitialTextBox.Location = New System.Drawing.Point(99, 246)
        Me.InitialTextBox.Name = "InitialTextBox"
        Me.InitialTextBox.Size = New System.Drawing.Size(200, 20)
        Me.InitialTextBox.TabIndex = 76
        '
        'AltContactLabel
        '
        Me.AltContactLabel.AutoSize = True
        Me.AltContactLabel.Location = New System.Drawing.Point(370, 171)
        Me.AltContactLabel.Name = "AltContactLabel"
        Me.AltContactLabel.Size = New System.Drawing.Size(65, 13)
        Me.AltContactLabel.TabIndex = 83
        Me.AltContactLabel.Text = "Alt. Contact:"
        '
        'AltContactTextBox
        '
        Me.AltContactTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorItemBindingSource, "AltContact", True))
        Me.AltContactTextBox.Location = New System.Drawing.Point(440, 168)
        Me.AltContactTextBox.Name = "AltContactTextBox"
        Me.AltContactTextBox.Size = New System.Drawing.Size(200, 20)
        Me.AltContactTextBox.TabIndex = 82
        '
        'LastNameLabel
        '
        Me.LastNameLabel.AutoSize = True
        Me.LastNameLabel.Location = New System.Drawing.Point(32, 223)
        Me.LastNameLabel.Name = "LastNameLabel"
        Me.LastNameLabel.Size = New System.Drawing.Size(61, 13)
        Me.LastNameLabel.TabIndex = 81
        Me.LastNameLabel.Text = "Last Name:"
        '
        'LastNameTextBox
        '
        Me.LastNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorItemBindingSource, "LastName", True))
        Me.LastNameTextBox.Location = New System.Drawing.Point(99, 220)
        Me.LastNameTextBox.Name = "LastNameTextBox"
        Me.LastNameTextBox.Size = New System.Drawing.Size(200, 20)
        Me.LastNameTextBox.TabIndex = 80
        '
        'FaxLabel
        '
        Me.FaxLabel.AutoSize = True
        Me.FaxLabel.Location = New System.Drawing.Point(67, 171)
        Me.FaxLabel.Name = "FaxLabel"
        Me.FaxLabel.Size = New System.Drawing.Size(27, 13)
        Me.FaxLabel.TabIndex = 87
        Me.FaxLabel.Text = "Fax:"
        '
        'FaxTextBox
        '
        Me.FaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorItemBindingSource, "Fax", True))
        Me.FaxTextBox.Location = New System.Drawing.Point(99, 168)
        Me.FaxTextBox.Name = "FaxTextBox"
        Me.FaxTextBox.Size = New System.Drawing.Size(200, 20)
        Me.FaxTextBox.TabIndex = 86
        '
        'FirstNameLabel
        '
        Me.FirstNameLabel.AutoSize = True
        Me.FirstNameLabel.Location = New System.Drawing.Point(33, 194)
        Me.FirstNameLabel.Name = "FirstNameLabel"
        Me.FirstNameLabel.Size = New System.Drawing.Size(60, 13)
        Me.FirstNameLabel.TabIndex = 85
        Me.FirstNameLabel.Text = "First Name:"
        '
        'FirstNameTextBox
        '
        Me.FirstNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorItemBindingSource, "FirstName", True))
        Me.FirstNameTextBox.Location = New System.Drawing.Point(99, 194)
        Me.FirstNameTextBox.Name = "FirstNameTextBox"
        Me.FirstNameTextBox.Size = New System.Drawing.Size(200, 20)
        Me.FirstNameTextBox.TabIndex = 84
        '
        'ZipLabel
        '
        Me.ZipLabel.AutoSize = True
        Me.ZipLabel.Location = New System.Drawing.Point(410, 145)
        Me.ZipLabel.Name = "ZipLabel"
        Me.ZipLabel.Size = New System.Drawing.Size(25, 13)
        Me.ZipLabel.TabIndex = 91
        Me.ZipLabel.Text = "Zip:"
        '
        'ZipTextBox
        '
        Me.ZipTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorItemBindingSource, "Zip", True))
        Me.ZipTextBox.Location = New System.Drawing.Point(440, 142)
        Me.ZipTextBox.Name = "ZipTextBox"
        Me.ZipTextBox.Size = New System.Drawing.Size(200, 20)
        Me.ZipTextBox.TabIndex = 90
        '
        'PhoneLabel
        '
        Me.PhoneLabel.AutoSize = True
        Me.PhoneLabel.Location = New System.Drawing.Point(52, 145)
        Me.PhoneLabel.Name = "PhoneLabel"
        Me.PhoneLabel.Size = New System.Drawing.Size(41, 13)
        Me.PhoneLabel.TabIndex = 89
        Me.PhoneLabel.Text = "Phone:"
        '
        'PhoneTextBox
        '
        Me.PhoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorItemBindingSource, "Phone", True))
        Me.PhoneTextBox.Location = New System.Drawing.Point(99, 142)
        Me.PhoneTextBox.Name = "PhoneTextBox"
        Me.PhoneTextBox.Size = New System.Drawing.Size(200, 20)
        Me.PhoneTextBox.TabIndex = 88
        '
        'CityLabel
        '
        Me.CityLabel.AutoSize = True
        Me.CityLabel.Location = New System.Drawing.Point(408, 119)
        Me.CityLabel.Name = "CityLabel"
        Me.CityLabel.Size = New System.Drawing.Size(27, 13)
        Me.CityLabel.TabIndex = 95
        Me.CityLabel.Text = "City:"
        '
        'CityTextBox
        '
        Me.CityTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorItemBindingSource, "City", True))
        Me.CityTextBox.Location = New System.Drawing.Point(440, 116)
        Me.CityTextBox.Name = "CityTextBox"
        Me.CityTextBox.Size = New System.Drawing.Size(200, 20)
        Me.CityTextBox.TabIndex = 94
        '
        'Mr_MsLabel
        '
        Me.Mr_MsLabel.AutoSize = True
        Me.Mr_MsLabel.Location = New System.Drawing.Point(46, 119)
        Me.Mr_MsLabel.Name = "Mr_MsLabel"
        Me.Mr_MsLabel.Size = New System.Drawing.Size(47, 13)
        Me.Mr_MsLabel.TabIndex = 93
        Me.Mr_MsLabel.Text = "Mr./Ms.:"
        '
        'Mr_MsTextBox
        '
        Me.Mr_MsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorItemBindingSource, "Mr_ms", True))
        Me.Mr_MsTextBox.Location = New System.Drawing.Point(99, 116)
        Me.Mr_MsTextBox.Name = "Mr_MsTextBox"
        Me.Mr_MsTextBox.Size = New System.Drawing.Size(200, 20)
        Me.Mr_MsTextBox.TabIndex = 92
        '
        'StateLabel
        '
        Me.StateLabel.AutoSize = True
        Me.StateLabel.Location = New System.Drawing.Point(400, 93)
        Me.StateLabel.Name = "StateLabel"
        Me.StateLabel.Size = New System.Drawing.Size(35, 13)
        Me.StateLabel.TabIndex = 99
        Me.StateLabel.Text = "State:"
        '
        'StateTextBox
        '
        Me.StateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorItemBindingSource, "State", True))
        Me.StateTextBox.Location = New System.Drawing.Point(440, 90)
        Me.StateTextBox.Name = "StateTextBox"
        Me.StateTextBox.Size = New System.Drawing.Size(200, 20)
        Me.StateTextBox.TabIndex = 98
        '
        'EmailLabel
        '
        Me.EmailLabel.AutoSize = True
        Me.EmailLabel.Location = New System.Drawing.Point(58, 93)
        Me.EmailLabel.Name = "EmailLabel"
        Me.EmailLabel.Size = New System.Drawing.Size(35, 13)
        Me.EmailLabel.TabIndex = 97
        Me.EmailLabel.Text = "Email:"
        '
        'EmailTextBox
        '
        Me.EmailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorItemBindingSource, "Email", True))
        Me.EmailTextBox.Location = New System.Drawing.Point(99, 90)
        Me.EmailTextBox.Name = "EmailTextBox"
        Me.EmailTextBox.Size = New System.Drawing.Size(200, 20)
        Me.EmailTextBox.TabIndex = 96
        '
        'CreditLimitLabel
        '
        Me.CreditLimitLabel.AutoSize = True
        Me.CreditLimitLabel.Location = New System.Drawing.Point(32, 353)
        Me.CreditLimitLabel.Name = "CreditLimitLabel"
        Me.CreditLimitLabel.Size = New System.Drawing.Size(61, 13)
        Me.CreditLimitLabel.TabIndex = 101
        Me.CreditLimitLabel.Text = "Credit Limit:"
        '
        'CreditLimitTextBox
        '
        Me.CreditLimitTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorItemBindingSource, "CreditLimit", True) With {.FormattingEnabled = True, .FormatString = "0.00"})
        Me.CreditLimitTextBox.Location = New System.Drawing.Point(99, 350)
        Me.CreditLimitTextBox.Name = "CreditLimitTextBox"
        Me.CreditLimitTextBox.Size = New System.Drawing.Size(200, 20)
        Me.CreditLimitTextBox.TabIndex = 100
        '
        'OpeningBalanceLabel
        '
        Me.OpeningBalanceLabel.AutoSize = True
        Me.OpeningBalanceLabel.Location = New System.Drawing.Point(342, 326)
        Me.OpeningBalanceLabel.Name = "OpeningBalanceLabel"
        Me.OpeningBalanceLabel.Size = New System.Drawing.Size(92, 13)
        Me.OpeningBalanceLabel.TabIndex = 107
        Me.OpeningBalanceLabel.Text = "Opening Balance:"
        '
        'OpeningBalanceTextBox
        '
        Me.OpeningBalanceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorItemBindingSource, "OpeningBalance", True) With {.FormattingEnabled = True, .FormatString = "0.00"})
        Me.OpeningBalanceTextBox.Location = New System.Drawing.Point(440, 323)
        Me.OpeningBalanceTextBox.Name = "OpeningBalanceTextBox"
        Me.OpeningBalanceTextBox.Size = New System.Drawing.Size(200, 20)
        Me.OpeningBalanceTextBox.TabIndex = 106
        '
        'CustomerIsInactiveLabel
        '
        Me.CustomerIsInactiveLabel.AutoSize = True
        Me.CustomerIsInactiveLabel.Location = New System.Drawing.Point(330, 380)
        Me.CustomerIsInactiveLabel.Name = "CustomerIsInactiveLabel"
        Me.CustomerIsInactiveLabel.Size = New System.Drawing.Size(104, 13)
        Me.CustomerIsInactiveLabel.TabIndex = 109
        Me.CustomerIsInactiveLabel.Text = "Customer is inactive:"
        '
        'CustomerIsInactiveCheckBox
        '
        Me.CustomerIsInactiveCheckBox.AutoSize = True
        Me.CustomerIsInactiveCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.VendorItemBindingSource, "VendorIsInactive", True))
        Me.CustomerIsInactiveCheckBox.Location = New System.Drawing.Point(441, 380)
        Me.CustomerIsInactiveCheckBox.Name = "CustomerIsInactiveCheckBox"
        Me.CustomerIsInactiveCheckBox.Size = New System.Drawing.Size(15, 14)
        Me.CustomerIsInactiveCheckBox.TabIndex = 108
        Me.CustomerIsInactiveCheckBox.UseVisualStyleBackColor = True
        '
        'DefaultExpenseAccountComboBox
        '
        Me.DefaultExpenseAccountComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.VendorItemBindingSource, "DefaultExpenceAccount", True))
        Me.DefaultExpenseAccountComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DefaultExpenseAccountComboBox.FormattingEnabled = True
        Me.DefaultExpenseAccountComboBox.Location = New System.Drawing.Point(440, 219)
        Me.DefaultExpenseAccountComboBox.Name = "DefaultExpenseAccountComboBox"
        Me.DefaultExpenseAccountComboBox.Size = New System.Drawing.Size(200, 21)
        Me.DefaultExpenseAccountComboBox.TabIndex = 111
        '
        'DefaultExpenseAccountLabel
        '
        Me.DefaultExpenseAccountLabel.AutoSize = True
        Me.DefaultExpenseAccountLabel.Location = New System.Drawing.Point(304, 222)
        Me.DefaultExpenseAccountLabel.Name = "DefaultExpenseAccountLabel"
        Me.DefaultExpenseAccountLabel.Size = New System.Drawing.Size(131, 13)
        Me.DefaultExpenseAccountLabel.TabIndex = 110
        Me.DefaultExpenseAccountLabel.Text = "Default Expense Account:"
        '
        'TermsComboBox
        '
        Me.TermsComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.VendorItemBindingSource, "Terms", True))
        Me.TermsComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TermsComboBox.FormattingEnabled = True
        Me.TermsComboBox.Location = New System.Drawing.Point(100, 323)
        Me.TermsComboBox.Name = "TermsComboBox"
        Me.TermsComboBox.Size = New System.Drawing.Size(200, 21)
        Me.TermsComboBox.TabIndex = 113
        '
        'TermsLabel
        '
        Me.TermsLabel.AutoSize = True
        Me.TermsLabel.Location = New System.Drawing.Point(54, 326)
        Me.TermsLabel.Name = "TermsLabel"
        Me.TermsLabel.Size = New System.Drawing.Size(39, 13)
        Me.TermsLabel.TabIndex = 112
        Me.TermsLabel.Text = "Terms:"
        '
        'TypeComboBox
        '
        Me.TypeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.VendorItemBindingSource, "VendorType", True))
        Me.TypeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TypeComboBox.FormattingEnabled = True
        Me.TypeComboBox.Location = New System.Drawing.Point(99, 297)
        Me.TypeComboBox.Name = "TypeComboBox"
        Me.TypeComboBox.Size = New System.Drawing.Size(200, 21)
        Me.TypeComboBox.TabIndex = 115
        '
        'TypeLabel
        '
        Me.TypeLabel.AutoSize = True
        Me.TypeLabel.Location = New System.Drawing.Point(59, 300)
        Me.TypeLabel.Name = "TypeLabel"
        Me.TypeLabel.Size = New System.Drawing.Size(34, 13)
        Me.TypeLabel.TabIndex = 114
        Me.TypeLabel.Text = "Type:"
        '
        'AccountNumberComboBox
        '
        Me.AccountNumberComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.VendorItemBindingSource, "AccountNumber", True))
        Me.AccountNumberComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AccountNumberComboBox.FormattingEnabled = True
        Me.AccountNumberComboBox.Location = New System.Drawing.Point(99, 271)
        Me.AccountNumberComboBox.Name = "AccountNumberComboBox"
        Me.AccountNumberComboBox.Size = New System.Drawing.Size(200, 21)
        Me.AccountNumberComboBox.TabIndex = 117
        '
        'AccountNumberLabel
        '
        Me.AccountNumberLabel.AutoSize = True
        Me.AccountNumberLabel.Location = New System.Drawing.Point(3, 274)
        Me.AccountNumberLabel.Name = "AccountNumberLabel"
        Me.AccountNumberLabel.Size = New System.Drawing.Size(90, 13)
        Me.AccountNumberLabel.TabIndex = 116
        Me.AccountNumberLabel.Text = "Account Number:"
        '
        'EligibleLabel
        '
        Me.EligibleLabel.AutoSize = True
        Me.EligibleLabel.Location = New System.Drawing.Point(364, 297)
        Me.EligibleLabel.Name = "EligibleLabel"
        Me.EligibleLabel.Size = New System.Drawing.Size(70, 13)
        Me.EligibleLabel.TabIndex = 121
        Me.EligibleLabel.Text = "1099 Eligible:"
        '
        'EligibleCheckBox
        '
        Me.EligibleCheckBox.AutoSize = True
        Me.EligibleCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.VendorItemBindingSource, "Eligible", True))
        Me.EligibleCheckBox.Location = New System.Drawing.Point(441, 298)
        Me.EligibleCheckBox.Name = "EligibleCheckBox"
        Me.EligibleCheckBox.Size = New System.Drawing.Size(15, 14)
        Me.EligibleCheckBox.TabIndex = 120
        Me.EligibleCheckBox.UseVisualStyleBackColor = True
        '
        'OpeningBalanceDateLabel
        '
        Me.OpeningBalanceDateLabel.AutoSize = True
        Me.OpeningBalanceDateLabel.Location = New System.Drawing.Point(316, 353)
        Me.OpeningBalanceDateLabel.Name = "OpeningBalanceDateLabel"
        Me.OpeningBalanceDateLabel.Size = New System.Drawing.Size(118, 13)
        Me.OpeningBalanceDateLabel.TabIndex = 123
        Me.OpeningBalanceDateLabel.Text = "Opening Balance Date:"
        '
        'OpeningBalanceDateDateTimePicker
        '
        Me.OpeningBalanceDateDateTimePicker.CustomFormat = ""
        Me.OpeningBalanceDateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.VendorItemBindingSource, "OpeningBalanceDate", True))
        Me.OpeningBalanceDateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.OpeningBalanceDateDateTimePicker.Location = New System.Drawing.Point(440, 349)
        Me.OpeningBalanceDateDateTimePicker.Name = "OpeningBalanceDateDateTimePicker"
        Me.OpeningBalanceDateDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.OpeningBalanceDateDateTimePicker.TabIndex = 122
        Me.OpeningBalanceDateDateTimePicker.Value = New Date(2007, 4, 16, 0, 0, 0, 0)
        '
        'ErrorProvider
        '
        Me.ErrorProvider.ContainerControl = Me
        '
        'PrintOnCheckAsLabel
        '
        Me.PrintOnCheckAsLabel.AutoSize = True
        Me.PrintOnCheckAsLabel.Location = New System.Drawing.Point(337, 248)
        Me.PrintOnCheckAsLabel.Name = "PrintOnCheckAsLabel"
        Me.PrintOnCheckAsLabel.Size = New System.Drawing.Size(97, 13)
        Me.PrintOnCheckAsLabel.TabIndex = 125
        Me.PrintOnCheckAsLabel.Text = "Print On Check As:"
        '
        'PrintOnCheckAsTextBox
        '
        Me.PrintOnCheckAsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorItemBindingSource, "PrintOnCheckAs", True))
        Me.PrintOnCheckAsTextBox.Location = New System.Drawing.Point(440, 245)
        Me.PrintOnCheckAsTextBox.Name = "PrintOnCheckAsTextBox"
        Me.PrintOnCheckAsTextBox.Size = New System.Drawing.Size(200, 20)
        Me.PrintOnCheckAsTextBox.TabIndex = 124
        '
        'SetupVendorForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(652, 401)
        Me.Controls.Add(Me.PrintOnCheckAsLabel)
        Me.Controls.Add(Me.PrintOnCheckAsTextBox)
        Me.Controls.Add(Me.OpeningBalanceDateLabel)
        Me.Controls.Add(Me.OpeningBalanceDateDateTimePicker)
        Me.Controls.Add(Me.EligibleLabel)
        Me.Controls.Add(Me.EligibleCheckBox)
        Me.Controls.Add(Me.AccountNumberComboBox)
        Me.Controls.Add(Me.AccountNumberLabel)
        Me.Controls.Add(Me.TypeComboBox)
        Me.Controls.Add(Me.TypeLabel)
        Me.Controls.Add(Me.TermsComboBox)
        Me.Controls.Add(Me.TermsLabel)
        Me.Controls.Add(Me.DefaultExpenseAccountComboBox)
        Me.Controls.Add(Me.DefaultExpenseAccountLabel)
        Me.Controls.Add(Me.CustomerIsInactiveLabel)
        Me.Controls.Add(Me.CustomerIsInactiveCheckBox)
        Me.Controls.Add(Me.OpeningBalanceLabel)
        Me.Controls.Add(Me.OpeningBalanceTextBox)
        Me.Controls.Add(Me.CreditLimitLabel)
        Me.Controls.Add(Me.CreditLimitTextBox)
        Me.Controls.Add(Me.StateLabel)
        Me.Controls.Add(Me.StateTextBox)
        Me.Controls.Add(Me.EmailLabel)
        Me.Controls.Add(Me.EmailTextBox)
        Me.Controls.Add(Me.CityLabel)
        Me.Controls.Add(Me.CityTextBox)
        Me.Controls.Add(Me.Mr_MsLabel)
        Me.Controls.Add(Me.Mr_MsTextBox)
        Me.Controls.Add(Me.ZipLabel)
        Me.Controls.Add(Me.ZipTextBox)
        Me.Controls.Add(Me.PhoneLabel)
        Me.Controls.Add(Me.PhoneTextBox)
        Me.Controls.Add(Me.FaxLabel)
        Me.Controls.Add(Me.FaxTextBox)
        Me.Controls.Add(Me.FirstNameLabel)
        Me.Controls.Add(Me.FirstNameTextBox)
        Me.Controls.Add(Me.AltContactLabel)
        Me.Controls.Add(Me.AltContactTextBox)
        Me.Controls.Add(Me.LastNameLabel)
        Me.Controls.Add(Me.LastNameTextBox)
        Me.Controls.Add(Me.AltPhoneLabel)
        Me.Controls.Add(Me.AltPhoneTextBox)
        Me.Controls.Add(Me.InitialLabel)
        Me.Controls.Add(Me.InitialTextBox)
        Me.Controls.Add(Me.TaxIDLabel)
        Me.Controls.Add(Me.TaxIDTextBox)
        Me.Controls.Add(Me.Address1Label)
        Me.Controls.Add(Me.Address1TextBox)
        Me.Controls.Add(Me.VendorLabel)
        Me.Controls.Add(Me.VendorTextBox)
        Me.Controls.Add(Me.Address2Label)
        Me.Controls.Add(Me.Address2TextBox)
        Me.Controls.Add(Me.ContactLabel)
        Me.Controls.Add(Me.ContactTextBox)
        Me.Controls.Add(Me.CountryLabel)
        Me.Controls.Add(Me.CountryTextBox)
        Me.Controls.Add(Me.CompanyLabel)
        Me.Controls.Add(Me.CompanyTextBox)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "SetupVendorForm"
        Me.Tag = "SetupVendorForm"
        Me.Text = "Vendor"
        CType(Me.VendorItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CountryLabel As System.Windows.Forms.Label
    Friend WithEvents CountryTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CompanyLabel As System.Windows.Forms.Label
    Friend WithEvents CompanyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Address2Label As System.Windows.Forms.Label
    Friend WithEvents Address2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ContactLabel As System.Windows.Forms.Label
    Friend WithEvents ContactTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Address1Label As System.Windows.Forms.Label
    Friend WithEvents Address1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents VendorLabel As System.Windows.Forms.Label
    Friend WithEvents VendorTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TaxIDLabel As System.Windows.Forms.Label
    Friend WithEvents TaxIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AltPhoneLabel As System.Windows.Forms.Label
    Friend WithEvents AltPhoneTextBox As System.Windows.Forms.TextBox
    Friend WithEvents InitialLabel As System.Windows.Forms.Label
    Friend WithEvents InitialTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AltContactLabel As System.Windows.Forms.Label
    Friend WithEvents AltContactTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LastNameLabel As System.Windows.Forms.Label
    Friend WithEvents LastNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FaxLabel As System.Windows.Forms.Label
    Friend WithEvents FaxTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FirstNameLabel As System.Windows.Forms.Label
    Friend WithEvents FirstNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ZipLabel As System.Windows.Forms.Label
    Friend WithEvents ZipTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PhoneLabel As System.Windows.Forms.Label
    Friend WithEvents PhoneTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CityLabel As System.Windows.Forms.Label
    Friend WithEvents CityTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Mr_MsLabel As System.Windows.Forms.Label
    Friend WithEvents Mr_MsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StateLabel As System.Windows.Forms.Label
    Friend WithEvents StateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EmailLabel As System.Windows.Forms.Label
    Friend WithEvents EmailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CreditLimitLabel As System.Windows.Forms.Label
    Friend WithEvents CreditLimitTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OpeningBalanceLabel As System.Windows.Forms.Label
    Friend WithEvents OpeningBalanceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CustomerIsInactiveLabel As System.Windows.Forms.Label
    Friend WithEvents CustomerIsInactiveCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents DefaultExpenseAccountComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents DefaultExpenseAccountLabel As System.Windows.Forms.Label
    Friend WithEvents TermsComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents TermsLabel As System.Windows.Forms.Label
    Friend WithEvents TypeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents TypeLabel As System.Windows.Forms.Label
    Friend WithEvents AccountNumberComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents AccountNumberLabel As System.Windows.Forms.Label
    Friend WithEvents EligibleLabel As System.Windows.Forms.Label
    Friend WithEvents EligibleCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents OpeningBalanceDateLabel As System.Windows.Forms.Label
    Friend WithEvents OpeningBalanceDateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents ErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents PrintOnCheckAsLabel As System.Windows.Forms.Label
    Friend WithEvents PrintOnCheckAsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VendorItemBindingSource As System.Windows.Forms.BindingSource
End Class
