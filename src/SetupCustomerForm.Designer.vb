<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SetupCustomerForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SetupCustomerForm))
        Me.CountryLabel = New System.Windows.Forms.Label()
        Me.CountryTextBox = New System.Windows.Forms.TextBox()
        Me.CustomerItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CompanyLabel = New System.Windows.Forms.Label()
        Me.CompanyTextBox = New System.Windows.Forms.TextBox()
        Me.Address2Label = New System.Windows.Forms.Label()
        Me.Address2TextBox = New System.Windows.Forms.TextBox()
        Me.ContactLabel = New System.Windows.Forms.Label()
        Me.ContactTextBox = New System.Windows.Forms.TextBox()
        Me.Address1Label = New System.Windows.Forms.Label()
        Me.Address1TextBox = New System.Windows.Forms.TextBox()
        Me.CustomerLabel = New System.Windows.Forms.Label()
        Me.CustomerTextBox = New System.Windows.Forms.TextBox()
        Me.PasswordLabel = New System.Windows.Forms.Label()
        Me.PasswordTextBox = New System.Windows.Forms.TextBox()
        Me.LoginLabel = New System.Windows.Forms.Label()
        Me.LoginTextBox = New System.Windows.Forms.TextBox()
        Me.ResaleNumberLabel = New System.Windows.Forms.Label()
        Me.ResaleNumberTextBox = New System.Windows.Forms.TextBox()
        Me.AltPhoneLabel = New System.Windows.Forms.Label()
        Me.AltPhoneTextBox = New System.Windows.Forms.TextBox()
        Me.InitialLabel = New System.Windows.Forms.Label()
        Me.InitialTextBox = New System.Windows.Forms.TextBox()
        Me.AltContactLabel = New System.Windows.Forms.Label()
        Me.AltContactTextBox = New System.Windows.Forms.TextBox()
        Me.LastNameLabel = New System.Windows.Forms.Label()
        Me.LastNameTextBox = New System.Windows.Forms.TextBox()
        Me.FaxLabel = New System.Windows.Forms.Label()
        Me.FaxTextBox = New System.Windows.Forms.TextBox()
        Me.FirstNameLabel = New System.Windows.Forms.Label()
        Me.FirstNameTextBox = New System.Windows.Forms.TextBox()
        Me.ZipLabel = New System.Windows.Forms.Label()
        Me.ZipTextBox = New System.Windows.Forms.TextBox()
        Me.PhoneLabel = New System.Windows.Forms.Label()
        Me.PhoneTextBox = New System.Windows.Forms.TextBox()
        Me.CityLabel = New System.Windows.Forms.Label()
        Me.CityTextBox = New System.Windows.Forms.TextBox()
        Me.Mr_MsLabel = New System.Windows.Forms.Label()
        Me.Mr_MsTextBox = New System.Windows.Forms.TextBox()
        Me.StateLabel = New System.Windows.Forms.Label()
        Me.StateTextBox = New System.Windows.Forms.TextBox()
        Me.EmailLabel = New System.Windows.Forms.Label()
        Me.EmailTextBox = New System.Windows.Forms.TextBox()
        Me.CreditLimitLabel = New System.Windows.Forms.Label()
        Me.CreditLimitTextBox = New System.Windows.Forms.TextBox()
        Me.OpeningBalanceLabel = New System.Windows.Forms.Label()
        Me.OpeningBalanceTextBox = New System.Windows.Forms.TextBox()
        Me.CustomerIsInactiveLabel = New System.Windows.Forms.Label()
        Me.CustomerIsInactiveCheckBox = New System.Windows.Forms.CheckBox()
        Me.RepComboBox = New System.Windows.Forms.ComboBox()
        Me.RepLabel = New System.Windows.Forms.Label()
        Me.TermsComboBox = New System.Windows.Forms.ComboBox()
        Me.TermsLabel = New System.Windows.Forms.Label()
        Me.TypeComboBox = New System.Windows.Forms.ComboBox()
        Me.TypeLabel = New System.Windows.Forms.Label()
        Me.AccountComboBox = New System.Windows.Forms.ComboBox()
        Me.AccountLabel = New System.Windows.Forms.Label()
        Me.TaxGroupComboBox = New System.Windows.Forms.ComboBox()
        Me.TaxGroupLabel = New System.Windows.Forms.Label()
        Me.TaxableLabel = New System.Windows.Forms.Label()
        Me.TaxableCheckBox = New System.Windows.Forms.CheckBox()
        Me.OpeningBalanceDateLabel = New System.Windows.Forms.Label()
        Me.OpeningBalanceDateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.ErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ShipToGroupBox = New System.Windows.Forms.GroupBox()
        Me.RemoveButton = New System.Windows.Forms.Button()
        Me.ImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.ClearButton = New System.Windows.Forms.Button()
        Me.AddButton = New System.Windows.Forms.Button()
        Me.ShipToDataGridView = New System.Windows.Forms.DataGridView()
        Me.ShippingAddressDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CountryDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CityDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZipDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustomerShipToListBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ShipToCityLabel = New System.Windows.Forms.Label()
        Me.ShipToCityTextBox = New System.Windows.Forms.TextBox()
        Me.ShipToCountryLabel = New System.Windows.Forms.Label()
        Me.ShipToCountryTextBox = New System.Windows.Forms.TextBox()
        Me.ShipToShippimgAddressLabel = New System.Windows.Forms.Label()
        Me.ShipToShippimgAddressTextBox = New System.Windows.Forms.TextBox()
        Me.ShipToZipLabel = New System.Windows.Forms.Label()
        Me.ShipToZipTextBox = New System.Windows.Forms.TextBox()
        Me.ShipToSateLabel = New System.Windows.Forms.Label()
        Me.ShipToSateTextBox = New System.Windows.Forms.TextBox()
        CType(Me.CustomerItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ShipToGroupBox.SuspendLayout()
        CType(Me.ShipToDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomerShipToListBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CountryLabel
        '
        Me.CountryLabel.AutoSize = True
        Me.CountryLabel.Location = New System.Drawing.Point(382, 92)
        Me.CountryLabel.Name = "CountryLabel"
        Me.CountryLabel.Size = New System.Drawing.Size(46, 13)
        Me.CountryLabel.TabIndex = 55
        Me.CountryLabel.Text = "Country:"
        '
        'CountryTextBox
        '
        Me.CountryTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomerItemBindingSource, "Country", True))
        Me.CountryTextBox.Location = New System.Drawing.Point(434, 89)
        Me.CountryTextBox.Name = "CountryTextBox"
        Me.CountryTextBox.Size = New System.Drawing.Size(200, 20)
        Me.CountryTextBox.TabIndex = 54
        '
        'CustomerItemBindingSource
        '
        Me.CustomerItemBindingSource.DataSource = GetType(ObleVik.MelvatoOnlineWebService.CustomerItem)
        '
        'CompanyLabel
        '
        Me.CompanyLabel.AutoSize = True
        Me.CompanyLabel.Location = New System.Drawing.Point(20, 92)
        Me.CompanyLabel.Name = "CompanyLabel"
        Me.CompanyLabel.Size = New System.Drawing.Size(54, 13)
        Me.CompanyLabel.TabIndex = 53
        Me.CompanyLabel.Text = "Company:"
        '
        'CompanyTextBox
        '
        Me.CompanyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomerItemBindingSource, "Company", True))
        Me.CompanyTextBox.Location = New System.Drawing.Point(80, 89)
        Me.CompanyTextBox.Name = "CompanyTextBox"
        Me.CompanyTextBox.Size = New System.Drawing.Size(200, 20)
        Me.CompanyTextBox.TabIndex = 52
        '
        'Address2Label
        '
        Me.Address2Label.AutoSize = True
        Me.Address2Label.Location = New System.Drawing.Point(371, 66)
        Me.Address2Label.Name = "Address2Label"
        Me.Address2Label.Size = New System.Drawing.Size(57, 13)
        Me.Address2Label.TabIndex = 59
        Me.Address2Label.Text = "Address 2:"
        '
        'Address2TextBox
        '
        Me.Address2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomerItemBindingSource, "Address2", True))
        Me.Address2TextBox.Location = New System.Drawing.Point(434, 63)
        Me.Address2TextBox.Name = "Address2TextBox"
        Me.Address2TextBox.Size = New System.Drawing.Size(200, 20)
        Me.Address2TextBox.TabIndex = 58
        '
        'ContactLabel
        '
        Me.ContactLabel.AutoSize = True
        Me.ContactLabel.Location = New System.Drawing.Point(27, 63)
        Me.ContactLabel.Name = "ContactLabel"
        Me.ContactLabel.Size = New System.Drawing.Size(47, 13)
        Me.ContactLabel.TabIndex = 57
        Me.ContactLabel.Text = "Contact:"
        '
        'ContactTextBox
        '
        Me.ContactTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomerItemBindingSource, "Contact", True))
        Me.ContactTextBox.Location = New System.Drawing.Point(80, 63)
        Me.ContactTextBox.Name = "ContactTextBox"
        Me.ContactTextBox.Size = New System.Drawing.Size(200, 20)
        Me.ContactTextBox.TabIndex = 56
        '
        'Address1Label
        '
        Me.Address1Label.AutoSize = True
        Me.Address1Label.Location = New System.Drawing.Point(371, 40)
        Me.Address1Label.Name = "Address1Label"
        Me.Address1Label.Size = New System.Drawing.Size(57, 13)
        Me.Address1Label.TabIndex = 63
        Me.Address1Label.Text = "Address 1:"
        '
        'Address1TextBox
        '
        Me.Address1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomerItemBindingSource, "Address1", True))
        Me.Address1TextBox.Location = New System.Drawing.Point(434, 37)
        Me.Address1TextBox.Name = "Address1TextBox"
        Me.Address1TextBox.Size = New System.Drawing.Size(200, 20)
        Me.Address1TextBox.TabIndex = 62
        '
        'CustomerLabel
        '
        Me.CustomerLabel.AutoSize = True
        Me.CustomerLabel.Location = New System.Drawing.Point(20, 40)
        Me.CustomerLabel.Name = "CustomerLabel"
        Me.CustomerLabel.Size = New System.Drawing.Size(54, 13)
        Me.CustomerLabel.TabIndex = 61
        Me.CustomerLabel.Text = "Customer:"
        '
        'CustomerTextBox
        '
        Me.CustomerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomerItemBindingSource, "Customer", True))
        Me.CustomerTextBox.Location = New System.Drawing.Point(80, 37)
        Me.CustomerTextBox.Name = "CustomerTextBox"
        Me.CustomerTextBox.Size = New System.Drawing.Size(200, 20)
        Me.CustomerTextBox.TabIndex = 60
        '
        'PasswordLabel
        '
        Me.PasswordLabel.AutoSize = True
        Me.PasswordLabel.Location = New System.Drawing.Point(372, 14)
        Me.PasswordLabel.Name = "PasswordLabel"
        Me.PasswordLabel.Size = New System.Drawing.Size(56, 13)
        Me.PasswordLabel.TabIndex = 67
        Me.PasswordLabel.Text = "Password:"
        '
        'PasswordTextBox
        '
        Me.PasswordTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomerItemBindingSource, "Password", True))
        Me.PasswordTextBox.Location = New System.Drawing.Point(434, 11)
        Me.PasswordTextBox.Name = "PasswordTextBox"
        Me.PasswordTextBox.Size = New System.Drawing.Size(200, 20)
        Me.PasswordTextBox.TabIndex = 66
        '
        'LoginLabel
        '
        Me.LoginLabel.AutoSize = True
        Me.LoginLabel.Location = New System.Drawing.Point(38, 14)
        Me.LoginLabel.Name = "LoginLabel"
        Me.LoginLabel.Size = New System.Drawing.Size(36, 13)
        Me.LoginLabel.TabIndex = 65
        Me.LoginLabel.Text = "Login:"
        '
        'LoginTextBox
        '
        Me.LoginTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomerItemBindingSource, "Login", True))
        Me.LoginTextBox.Location = New System.Drawing.Point(80, 11)
        Me.LoginTextBox.Name = "LoginTextBox"
        Me.LoginTextBox.Size = New System.Drawing.Size(200, 20)
        Me.LoginTextBox.TabIndex = 64
        '
        'ResaleNumberLabel
        '
        Me.ResaleNumberLabel.AutoSize = True
        Me.ResaleNumberLabel.Location = New System.Drawing.Point(345, 326)
        Me.ResaleNumberLabel.Name = "ResaleNumberLabel"
        Me.ResaleNumberLabel.Size = New System.Drawing.Size(83, 13)
        Me.ResaleNumberLabel.TabIndex = 75
        Me.ResaleNumberLabel.Text = "Resale Number:"
        '
        'ResaleNumberTextBox
        '
        Me.ResaleNumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomerItemBindingSource, "ResaleNumber", True))
        Me.ResaleNumberTextBox.Location = New System.Drawing.Point(434, 323)
        Me.ResaleNumberTextBox.Name = "ResaleNumberTextBox"
        Me.ResaleNumberTextBox.Size = New System.Drawing.Size(200, 20)
        Me.ResaleNumberTextBox.TabIndex = 74
        '
        'AltPhoneLabel
        '
        Me.AltPhoneLabel.AutoSize = True
        Me.AltPhoneLabel.Location = New System.Drawing.Point(369, 248)
        Me.AltPhoneLabel.Name = "AltPhoneLabel"
        Me.AltPhoneLabel.Size = New System.Drawing.Size(59, 13)
        Me.AltPhoneLabel.TabIndex = 79
        Me.AltPhoneLabel.Text = "Alt. Phone:"
        '
        'AltPhoneTextBox
        '
        Me.AltPhoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomerItemBindingSource, "AltPhone", True))
        Me.AltPhoneTextBox.Location = New System.Drawing.Point(434, 245)
        Me.AltPhoneTextBox.Name = "AltPhoneTextBox"
        Me.AltPhoneTextBox.Size = New System.Drawing.Size(200, 20)
        Me.AltPhoneTextBox.TabIndex = 78
        '
        'InitialLabel
        '
        Me.InitialLabel.AutoSize = True
        Me.InitialLabel.Location = New System.Drawing.Point(40, 248)
        Me.InitialLabel.Name = "InitialLabel"
        Me.InitialLabel.Size = New System.Drawing.Size(34, 13)
        Me.InitialLabel.TabIndex = 77
        Me.InitialLabel.Text = "Initial:"
        '
        'InitialTextBox
        '
        Me.InitialTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomerItemBindingSource, "Initial", True))
        Me.InitialTextBox.Location = New System.Drawing.Point(80, 245)
        Me.InitialTextBox.Name = "InitialTextBox"
        Me.InitialTextBox.Size = New System.Drawing.Size(200, 20)
        Me.InitialTextBox.TabIndex = 76
        '
        'AltContactLabel
        '
        Me.AltContactLabel.AutoSize = True
        Me.AltContactLabel.Location = New System.Drawing.Point(363, 222)
        Me.AltContactLabel.Name = "AltContactLabel"
        Me.AltContactLabel.Size = New System.Drawing.Size(65, 13)
        Me.AltContactLabel.TabIndex = 83
        Me.AltContactLabel.Text = "Alt. Contact:"
        '
        'AltContactTextBox
        '
        Me.AltContactTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomerItemBindingSource, "AltContact", True))
        Me.AltContactTextBox.Location = New System.Drawing.Point(434, 219)
        Me.AltContactTextBox.Name = "AltContactTextBox"
        Me.AltContactTextBox.Size = New System.Drawing.Size(200, 20)
        Me.AltContactTextBox.TabIndex = 82
        '
        'LastNameLabel
        '
        Me.LastNameLabel.AutoSize = True
        Me.LastNameLabel.Location = New System.Drawing.Point(13, 222)
        Me.LastNameLabel.Name = "LastNameLabel"
        Me.LastNameLabel.Size = New System.Drawing.Size(61, 13)
        Me.LastNameLabel.TabIndex = 81
        Me.LastNameLabel.Text = "Last Name:"
        '
        'LastNameTextBox
        '
        Me.LastNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomerItemBindingSource, "LastName", True))
        Me.LastNameTextBox.Location = New System.Drawing.Point(80, 219)
        Me.LastNameTextBox.Name = "LastNameTextBox"
        Me.LastNameTextBox.Size = New System.Drawing.Size(200, 20)
        Me.LastNameTextBox.TabIndex = 80
        '
        'FaxLabel
        '
        Me.FaxLabel.AutoSize = True
        Me.FaxLabel.Location = New System.Drawing.Point(401, 196)
        Me.FaxLabel.Name = "FaxLabel"
        Me.FaxLabel.Size = New System.Drawing.Size(27, 13)
        Me.FaxLabel.TabIndex = 87
        Me.FaxLabel.Text = "Fax:"
        '
        'FaxTextBox
        '
        Me.FaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomerItemBindingSource, "Fax", True))
        Me.FaxTextBox.Location = New System.Drawing.Point(434, 193)
        Me.FaxTextBox.Name = "FaxTextBox"
        Me.FaxTextBox.Size = New System.Drawing.Size(200, 20)
        Me.FaxTextBox.TabIndex = 86
        '
        'FirstNameLabel
        '
        Me.FirstNameLabel.AutoSize = True
        Me.FirstNameLabel.Location = New System.Drawing.Point(14, 193)
        Me.FirstNameLabel.Name = "FirstNameLabel"
        Me.FirstNameLabel.Size = New System.Drawing.Size(60, 13)
        Me.FirstNameLabel.TabIndex = 85
        Me.FirstNameLabel.Text = "First Name:"
        '
        'FirstNameTextBox
        '
        Me.FirstNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomerItemBindingSource, "FirstName", True))
        Me.FirstNameTextBox.Location = New System.Drawing.Point(80, 193)
        Me.FirstNameTextBox.Name = "FirstNameTextBox"
        Me.FirstNameTextBox.Size = New System.Drawing.Size(200, 20)
        Me.FirstNameTextBox.TabIndex = 84
        '
        'ZipLabel
        '
        Me.ZipLabel.AutoSize = True
        Me.ZipLabel.Location = New System.Drawing.Point(403, 170)
        Me.ZipLabel.Name = "ZipLabel"
        Me.ZipLabel.Size = New System.Drawing.Size(25, 13)
        Me.ZipLabel.TabIndex = 91
        Me.ZipLabel.Text = "Zip:"
        '
        'ZipTextBox
        '
        Me.ZipTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomerItemBindingSource, "Zip", True))
        Me.ZipTextBox.Location = New System.Drawing.Point(434, 167)
        Me.ZipTextBox.Name = "ZipTextBox"
        Me.ZipTextBox.Size = New System.Drawing.Size(200, 20)
        Me.ZipTextBox.TabIndex = 90
        '
        'PhoneLabel
        '
        Me.PhoneLabel.AutoSize = True
        Me.PhoneLabel.Location = New System.Drawing.Point(33, 170)
        Me.PhoneLabel.Name = "PhoneLabel"
        Me.PhoneLabel.Size = New System.Drawing.Size(41, 13)
        Me.PhoneLabel.TabIndex = 89
        Me.PhoneLabel.Text = "Phone:"
        '
        'PhoneTextBox
        '
        Me.PhoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomerItemBindingSource, "Phone", True))
        Me.PhoneTextBox.Location = New System.Drawing.Point(80, 167)
        Me.PhoneTextBox.Name = "PhoneTextBox"
        Me.PhoneTextBox.Size = New System.Drawing.Size(200, 20)
        Me.PhoneTextBox.TabIndex = 88
        '
        'CityLabel
        '
        Me.CityLabel.AutoSize = True
        Me.CityLabel.Location = New System.Drawing.Point(401, 144)
        Me.CityLabel.Name = "CityLabel"
        Me.CityLabel.Size = New System.Drawing.Size(27, 13)
        Me.CityLabel.TabIndex = 95
        Me.CityLabel.Text = "City:"
        '
        'CityTextBox
        '
        Me.CityTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomerItemBindingSource, "City", True))
        Me.CityTextBox.Location = New System.Drawing.Point(434, 141)
        Me.CityTextBox.Name = "CityTextBox"
        Me.CityTextBox.Size = New System.Drawing.Size(200, 20)
        Me.CityTextBox.TabIndex = 94
        '
        'Mr_MsLabel
        '
        Me.Mr_MsLabel.AutoSize = True
        Me.Mr_MsLabel.Location = New System.Drawing.Point(27, 144)
        Me.Mr_MsLabel.Name = "Mr_MsLabel"
        Me.Mr_MsLabel.Size = New System.Drawing.Size(47, 13)
        Me.Mr_MsLabel.TabIndex = 93
        Me.Mr_MsLabel.Text = "Mr./Ms.:"
        '
        'Mr_MsTextBox
        '
        Me.Mr_MsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomerItemBindingSource, "Mr_ms", True))
        Me.Mr_MsTextBox.Location = New System.Drawing.Point(80, 141)
        Me.Mr_MsTextBox.Name = "Mr_MsTextBox"
        Me.Mr_MsTextBox.Size = New System.Drawing.Size(200, 20)
        Me.Mr_MsTextBox.TabIndex = 92
        '
        'StateLabel
        '
        Me.StateLabel.AutoSize = True
        Me.StateLabel.Location = New System.Drawing.Point(393, 118)
        Me.StateLabel.Name = "StateLabel"
        Me.StateLabel.Size = New System.Drawing.Size(35, 13)
        Me.StateLabel.TabIndex = 99
        Me.StateLabel.Text = "State:"
        '
        'StateTextBox
        '
        Me.StateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomerItemBindingSource, "State", True))
        Me.StateTextBox.Location = New System.Drawing.Point(434, 115)
        Me.StateTextBox.Name = "StateTextBox"
        Me.StateTextBox.Size = New System.Drawing.Size(200, 20)
        Me.StateTextBox.TabIndex = 98
        '
        'EmailLabel
        '
        Me.EmailLabel.AutoSize = True
        Me.EmailLabel.Location = New System.Drawing.Point(39, 118)
        Me.EmailLabel.Name = "EmailLabel"
        Me.EmailLabel.Size = New System.Drawing.Size(35, 13)
        Me.EmailLabel.TabIndex = 97
        Me.EmailLabel.Text = "Email:"
        '
        'EmailTextBox
        '
        Me.EmailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomerItemBindingSource, "Email", True))
        Me.EmailTextBox.Location = New System.Drawing.Point(80, 115)
        Me.EmailTextBox.Name = "EmailTextBox"
        Me.EmailTextBox.Size = New System.Drawing.Size(200, 20)
        Me.EmailTextBox.TabIndex = 96
        '
        'CreditLimitLabel
        '
        Me.CreditLimitLabel.AutoSize = True
        Me.CreditLimitLabel.Location = New System.Drawing.Point(13, 378)
        Me.CreditLimitLabel.Name = "CreditLimitLabel"
        Me.CreditLimitLabel.Size = New System.Drawing.Size(61, 13)
        Me.CreditLimitLabel.TabIndex = 101
        Me.CreditLimitLabel.Text = "Credit Limit:"
        '
        'CreditLimitTextBox
        '
        Me.CreditLimitTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomerItemBindingSource, "CreditLimit", True) With {.FormattingEnabled = True, .FormatString = "0.00"})
        Me.CreditLimitTextBox.Location = New System.Drawing.Point(80, 375)
        Me.CreditLimitTextBox.Name = "CreditLimitTextBox"
        Me.CreditLimitTextBox.Size = New System.Drawing.Size(200, 20)
        Me.CreditLimitTextBox.TabIndex = 100
        '
        'OpeningBalanceLabel
        '
        Me.OpeningBalanceLabel.AutoSize = True
        Me.OpeningBalanceLabel.Location = New System.Drawing.Point(336, 352)
        Me.OpeningBalanceLabel.Name = "OpeningBalanceLabel"
        Me.OpeningBalanceLabel.Size = New System.Drawing.Size(92, 13)
        Me.OpeningBalanceLabel.TabIndex = 107
        Me.OpeningBalanceLabel.Text = "Opening Balance:"
        '
        'OpeningBalanceTextBox
        '
        Me.OpeningBalanceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomerItemBindingSource, "OpeningBalance", True) With {.FormattingEnabled = True, .FormatString = "0.00"})
        Me.OpeningBalanceTextBox.Location = New System.Drawing.Point(434, 349)
        Me.OpeningBalanceTextBox.Name = "OpeningBalanceTextBox"
        Me.OpeningBalanceTextBox.Size = New System.Drawing.Size(200, 20)
        Me.OpeningBalanceTextBox.TabIndex = 106
        '
        'CustomerIsInactiveLabel
        '
        Me.CustomerIsInactiveLabel.AutoSize = True
        Me.CustomerIsInactiveLabel.Location = New System.Drawing.Point(324, 406)
        Me.CustomerIsInactiveLabel.Name = "CustomerIsInactiveLabel"
        Me.CustomerIsInactiveLabel.Size = New System.Drawing.Size(104, 13)
        Me.CustomerIsInactiveLabel.TabIndex = 109
        Me.CustomerIsInactiveLabel.Text = "Customer is inactive:"
        '
        'CustomerIsInactiveCheckBox
        '
        Me.CustomerIsInactiveCheckBox.AutoSize = True
        Me.CustomerIsInactiveCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.CustomerItemBindingSource, "CustomerIsInactive", True))
        Me.CustomerIsInactiveCheckBox.Location = New System.Drawing.Point(435, 406)
        Me.CustomerIsInactiveCheckBox.Name = "CustomerIsInactiveCheckBox"
        Me.CustomerIsInactiveCheckBox.Size = New System.Drawing.Size(15, 14)
        Me.CustomerIsInactiveCheckBox.TabIndex = 108
        Me.CustomerIsInactiveCheckBox.UseVisualStyleBackColor = True
        '
        'RepComboBox
        '
        Me.RepComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.CustomerItemBindingSource, "Rep", True))
        Me.RepComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RepComboBox.FormattingEnabled = True
        Me.RepComboBox.Location = New System.Drawing.Point(80, 348)
        Me.RepComboBox.Name = "RepComboBox"
        Me.RepComboBox.Size = New System.Drawing.Size(200, 21)
        Me.RepComboBox.TabIndex = 111
        '
        'RepLabel
        '
        Me.RepLabel.AutoSize = True
        Me.RepLabel.Location = New System.Drawing.Point(44, 351)
        Me.RepLabel.Name = "RepLabel"
        Me.RepLabel.Size = New System.Drawing.Size(30, 13)
        Me.RepLabel.TabIndex = 110
        Me.RepLabel.Text = "Rep:"
        '
        'TermsComboBox
        '
        Me.TermsComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.CustomerItemBindingSource, "Terms", True))
        Me.TermsComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TermsComboBox.FormattingEnabled = True
        Me.TermsComboBox.Location = New System.Drawing.Point(81, 322)
        Me.TermsComboBox.Name = "TermsComboBox"
        Me.TermsComboBox.Size = New System.Drawing.Size(200, 21)
        Me.TermsComboBox.TabIndex = 113
        '
        'TermsLabel
        '
        Me.TermsLabel.AutoSize = True
        Me.TermsLabel.Location = New System.Drawing.Point(35, 325)
        Me.TermsLabel.Name = "TermsLabel"
        Me.TermsLabel.Size = New System.Drawing.Size(39, 13)
        Me.TermsLabel.TabIndex = 112
        Me.TermsLabel.Text = "Terms:"
        '
        'TypeComboBox
        '
        Me.TypeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.CustomerItemBindingSource, "CustomerType", True))
        Me.TypeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TypeComboBox.FormattingEnabled = True
        Me.TypeComboBox.Location = New System.Drawing.Point(80, 296)
        Me.TypeComboBox.Name = "TypeComboBox"
        Me.TypeComboBox.Size = New System.Drawing.Size(200, 21)
        Me.TypeComboBox.TabIndex = 115
        '
        'TypeLabel
        '
        Me.TypeLabel.AutoSize = True
        Me.TypeLabel.Location = New System.Drawing.Point(40, 299)
        Me.TypeLabel.Name = "TypeLabel"
        Me.TypeLabel.Size = New System.Drawing.Size(34, 13)
        Me.TypeLabel.TabIndex = 114
        Me.TypeLabel.Text = "Type:"
        '
        'AccountComboBox
        '
        Me.AccountComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.CustomerItemBindingSource, "Account", True))
        Me.AccountComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AccountComboBox.FormattingEnabled = True
        Me.AccountComboBox.Location = New System.Drawing.Point(80, 270)
        Me.AccountComboBox.Name = "AccountComboBox"
        Me.AccountComboBox.Size = New System.Drawing.Size(200, 21)
        Me.AccountComboBox.TabIndex = 117
        '
        'AccountLabel
        '
        Me.AccountLabel.AutoSize = True
        Me.AccountLabel.Location = New System.Drawing.Point(24, 273)
        Me.AccountLabel.Name = "AccountLabel"
        Me.AccountLabel.Size = New System.Drawing.Size(50, 13)
        Me.AccountLabel.TabIndex = 116
        Me.AccountLabel.Text = "Account:"
        '
        'TaxGroupComboBox
        '
        Me.TaxGroupComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.CustomerItemBindingSource, "TaxGroup", True))
        Me.TaxGroupComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TaxGroupComboBox.FormattingEnabled = True
        Me.TaxGroupComboBox.Location = New System.Drawing.Point(434, 297)
        Me.TaxGroupComboBox.Name = "TaxGroupComboBox"
        Me.TaxGroupComboBox.Size = New System.Drawing.Size(200, 21)
        Me.TaxGroupComboBox.TabIndex = 119
        '
        'TaxGroupLabel
        '
        Me.TaxGroupLabel.AutoSize = True
        Me.TaxGroupLabel.Location = New System.Drawing.Point(368, 300)
        Me.TaxGroupLabel.Name = "TaxGroupLabel"
        Me.TaxGroupLabel.Size = New System.Drawing.Size(60, 13)
        Me.TaxGroupLabel.TabIndex = 118
        Me.TaxGroupLabel.Text = "Tax Group:"
        '
        'TaxableLabel
        '
        Me.TaxableLabel.AutoSize = True
        Me.TaxableLabel.Location = New System.Drawing.Point(380, 273)
        Me.TaxableLabel.Name = "TaxableLabel"
        Me.TaxableLabel.Size = New System.Drawing.Size(48, 13)
        Me.TaxableLabel.TabIndex = 121
        Me.TaxableLabel.Text = "Taxable:"
        '
        'TaxableCheckBox
        '
        Me.TaxableCheckBox.AutoSize = True
        Me.TaxableCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.CustomerItemBindingSource, "Taxable", True))
        Me.TaxableCheckBox.Location = New System.Drawing.Point(435, 273)
        Me.TaxableCheckBox.Name = "TaxableCheckBox"
        Me.TaxableCheckBox.Size = New System.Drawing.Size(15, 14)
        Me.TaxableCheckBox.TabIndex = 120
        Me.TaxableCheckBox.UseVisualStyleBackColor = True
        '
        'OpeningBalanceDateLabel
        '
        Me.OpeningBalanceDateLabel.AutoSize = True
        Me.OpeningBalanceDateLabel.Location = New System.Drawing.Point(310, 379)
        Me.OpeningBalanceDateLabel.Name = "OpeningBalanceDateLabel"
        Me.OpeningBalanceDateLabel.Size = New System.Drawing.Size(118, 13)
        Me.OpeningBalanceDateLabel.TabIndex = 123
        Me.OpeningBalanceDateLabel.Text = "Opening Balance Date:"
        '
        'OpeningBalanceDateDateTimePicker
        '
        Me.OpeningBalanceDateDateTimePicker.CustomFormat = ""
        Me.OpeningBalanceDateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CustomerItemBindingSource, "OpeningBalanceDate", True))
        Me.OpeningBalanceDateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.OpeningBalanceDateDateTimePicker.Location = New System.Drawing.Point(434, 375)
        Me.OpeningBalanceDateDateTimePicker.Name = "OpeningBalanceDateDateTimePicker"
        Me.OpeningBalanceDateDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.OpeningBalanceDateDateTimePicker.TabIndex = 122
        Me.OpeningBalanceDateDateTimePicker.Value = New Date(2007, 4, 16, 0, 0, 0, 0)
        '
        'ErrorProvider
        '
        Me.ErrorProvider.ContainerControl = Me
        '
        'ShipToGroupBox
        '
        Me.ShipToGroupBox.Controls.Add(Me.RemoveButton)
        Me.ShipToGroupBox.Controls.Add(Me.ClearButton)
        Me.ShipToGroupBox.Controls.Add(Me.AddButton)
        Me.ShipToGroupBox.Controls.Add(Me.ShipToDataGridView)
        Me.ShipToGroupBox.Controls.Add(Me.ShipToCityLabel)
        Me.ShipToGroupBox.Controls.Add(Me.ShipToCityTextBox)
        Me.ShipToGroupBox.Controls.Add(Me.ShipToCountryLabel)
        Me.ShipToGroupBox.Controls.Add(Me.ShipToCountryTextBox)
        Me.ShipToGroupBox.Controls.Add(Me.ShipToShippimgAddressLabel)
        Me.ShipToGroupBox.Controls.Add(Me.ShipToShippimgAddressTextBox)
        Me.ShipToGroupBox.Controls.Add(Me.ShipToZipLabel)
        Me.ShipToGroupBox.Controls.Add(Me.ShipToZipTextBox)
        Me.ShipToGroupBox.Controls.Add(Me.ShipToSateLabel)
        Me.ShipToGroupBox.Controls.Add(Me.ShipToSateTextBox)
        Me.ShipToGroupBox.Location = New System.Drawing.Point(16, 426)
        Me.ShipToGroupBox.Name = "ShipToGroupBox"
        Me.ShipToGroupBox.Size = New System.Drawing.Size(624, 234)
        Me.ShipToGroupBox.TabIndex = 124
        Me.ShipToGroupBox.TabStop = False
        Me.ShipToGroupBox.Text = "Customer ship to:"
        '
        'RemoveButton
        '
        Me.RemoveButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RemoveButton.ImageIndex = 1
        Me.RemoveButton.ImageList = Me.ImageList
        Me.RemoveButton.Location = New System.Drawing.Point(199, 97)
        Me.RemoveButton.Name = "RemoveButton"
        Me.RemoveButton.Size = New System.Drawing.Size(90, 23)
        Me.RemoveButton.TabIndex = 103
        Me.RemoveButton.Text = "Remove"
        Me.RemoveButton.UseVisualStyleBackColor = True
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList.Images.SetKeyName(0, "selectall.gif")
        Me.ImageList.Images.SetKeyName(1, "DELETE.gif")
        Me.ImageList.Images.SetKeyName(2, "clear.gif")
        Me.ImageList.Images.SetKeyName(3, "FIELDSET.gif")
        '
        'ClearButton
        '
        Me.ClearButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ClearButton.ImageIndex = 2
        Me.ClearButton.ImageList = Me.ImageList
        Me.ClearButton.Location = New System.Drawing.Point(103, 97)
        Me.ClearButton.Name = "ClearButton"
        Me.ClearButton.Size = New System.Drawing.Size(90, 23)
        Me.ClearButton.TabIndex = 102
        Me.ClearButton.Text = "Clear"
        Me.ClearButton.UseVisualStyleBackColor = True
        '
        'AddButton
        '
        Me.AddButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.AddButton.ImageIndex = 0
        Me.AddButton.ImageList = Me.ImageList
        Me.AddButton.Location = New System.Drawing.Point(7, 97)
        Me.AddButton.Name = "AddButton"
        Me.AddButton.Size = New System.Drawing.Size(90, 23)
        Me.AddButton.TabIndex = 101
        Me.AddButton.Text = "Add"
        Me.AddButton.UseVisualStyleBackColor = True
        '
        'ShipToDataGridView
        '
        Me.ShipToDataGridView.AutoGenerateColumns = False
        Me.ShipToDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.ShipToDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ShipToDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ShippingAddressDataGridViewTextBoxColumn, Me.CountryDataGridViewTextBoxColumn, Me.StateDataGridViewTextBoxColumn, Me.CityDataGridViewTextBoxColumn, Me.ZipDataGridViewTextBoxColumn})
        Me.ShipToDataGridView.DataSource = Me.CustomerShipToListBindingSource
        Me.ShipToDataGridView.Location = New System.Drawing.Point(7, 126)
        Me.ShipToDataGridView.MultiSelect = False
        Me.ShipToDataGridView.Name = "ShipToDataGridView"
        Me.ShipToDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ShipToDataGridView.Size = New System.Drawing.Size(611, 102)
        Me.ShipToDataGridView.TabIndex = 100
        '
        'ShippingAddressDataGridViewTextBoxColumn
        '
        Me.ShippingAddressDataGridViewTextBoxColumn.DataPropertyName = "ShippingAddress"
        Me.ShippingAddressDataGridViewTextBoxColumn.HeaderText = "ShippingAddress"
        Me.ShippingAddressDataGridViewTextBoxColumn.Name = "ShippingAddressDataGridViewTextBoxColumn"
        Me.ShippingAddressDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CountryDataGridViewTextBoxColumn
        '
        Me.CountryDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.CountryDataGridViewTextBoxColumn.DataPropertyName = "Country"
        Me.CountryDataGridViewTextBoxColumn.HeaderText = "Country"
        Me.CountryDataGridViewTextBoxColumn.Name = "CountryDataGridViewTextBoxColumn"
        Me.CountryDataGridViewTextBoxColumn.ReadOnly = True
        Me.CountryDataGridViewTextBoxColumn.Width = 68
        '
        'StateDataGridViewTextBoxColumn
        '
        Me.StateDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.StateDataGridViewTextBoxColumn.DataPropertyName = "State"
        Me.StateDataGridViewTextBoxColumn.HeaderText = "State"
        Me.StateDataGridViewTextBoxColumn.Name = "StateDataGridViewTextBoxColumn"
        Me.StateDataGridViewTextBoxColumn.ReadOnly = True
        Me.StateDataGridViewTextBoxColumn.Width = 57
        '
        'CityDataGridViewTextBoxColumn
        '
        Me.CityDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.CityDataGridViewTextBoxColumn.DataPropertyName = "City"
        Me.CityDataGridViewTextBoxColumn.HeaderText = "City"
        Me.CityDataGridViewTextBoxColumn.Name = "CityDataGridViewTextBoxColumn"
        Me.CityDataGridViewTextBoxColumn.ReadOnly = True
        Me.CityDataGridViewTextBoxColumn.Width = 49
        '
        'ZipDataGridViewTextBoxColumn
        '
        Me.ZipDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.ZipDataGridViewTextBoxColumn.DataPropertyName = "Zip"
        Me.ZipDataGridViewTextBoxColumn.HeaderText = "Zip"
        Me.ZipDataGridViewTextBoxColumn.Name = "ZipDataGridViewTextBoxColumn"
        Me.ZipDataGridViewTextBoxColumn.ReadOnly = True
        Me.ZipDataGridViewTextBoxColumn.Width = 47
        '
        'CustomerShipToListBindingSource
        '
        Me.CustomerShipToListBindingSource.DataSource = GetType(ObleVik.MelvatoOnlineWebService.CustomerShipToItem)
        '
        'ShipToCityLabel
        '
        Me.ShipToCityLabel.AutoSize = True
        Me.ShipToCityLabel.Location = New System.Drawing.Point(385, 74)
        Me.ShipToCityLabel.Name = "ShipToCityLabel"
        Me.ShipToCityLabel.Size = New System.Drawing.Size(27, 13)
        Me.ShipToCityLabel.TabIndex = 99
        Me.ShipToCityLabel.Text = "City:"
        '
        'ShipToCityTextBox
        '
        Me.ShipToCityTextBox.Location = New System.Drawing.Point(418, 71)
        Me.ShipToCityTextBox.Name = "ShipToCityTextBox"
        Me.ShipToCityTextBox.Size = New System.Drawing.Size(200, 20)
        Me.ShipToCityTextBox.TabIndex = 98
        '
        'ShipToCountryLabel
        '
        Me.ShipToCountryLabel.AutoSize = True
        Me.ShipToCountryLabel.Location = New System.Drawing.Point(59, 74)
        Me.ShipToCountryLabel.Name = "ShipToCountryLabel"
        Me.ShipToCountryLabel.Size = New System.Drawing.Size(46, 13)
        Me.ShipToCountryLabel.TabIndex = 97
        Me.ShipToCountryLabel.Text = "Country:"
        '
        'ShipToCountryTextBox
        '
        Me.ShipToCountryTextBox.Location = New System.Drawing.Point(111, 71)
        Me.ShipToCountryTextBox.Name = "ShipToCountryTextBox"
        Me.ShipToCountryTextBox.Size = New System.Drawing.Size(200, 20)
        Me.ShipToCountryTextBox.TabIndex = 96
        '
        'ShipToShippimgAddressLabel
        '
        Me.ShipToShippimgAddressLabel.AutoSize = True
        Me.ShipToShippimgAddressLabel.Location = New System.Drawing.Point(11, 19)
        Me.ShipToShippimgAddressLabel.Name = "ShipToShippimgAddressLabel"
        Me.ShipToShippimgAddressLabel.Size = New System.Drawing.Size(94, 13)
        Me.ShipToShippimgAddressLabel.TabIndex = 93
        Me.ShipToShippimgAddressLabel.Text = "Shippimg Address:"
        '
        'ShipToShippimgAddressTextBox
        '
        Me.ShipToShippimgAddressTextBox.Location = New System.Drawing.Point(111, 19)
        Me.ShipToShippimgAddressTextBox.Name = "ShipToShippimgAddressTextBox"
        Me.ShipToShippimgAddressTextBox.Size = New System.Drawing.Size(200, 20)
        Me.ShipToShippimgAddressTextBox.TabIndex = 92
        '
        'ShipToZipLabel
        '
        Me.ShipToZipLabel.AutoSize = True
        Me.ShipToZipLabel.Location = New System.Drawing.Point(387, 48)
        Me.ShipToZipLabel.Name = "ShipToZipLabel"
        Me.ShipToZipLabel.Size = New System.Drawing.Size(25, 13)
        Me.ShipToZipLabel.TabIndex = 91
        Me.ShipToZipLabel.Text = "Zip:"
        '
        'ShipToZipTextBox
        '
        Me.ShipToZipTextBox.Location = New System.Drawing.Point(418, 45)
        Me.ShipToZipTextBox.Name = "ShipToZipTextBox"
        Me.ShipToZipTextBox.Size = New System.Drawing.Size(200, 20)
        Me.ShipToZipTextBox.TabIndex = 90
        '
        'ShipToSateLabel
        '
        Me.ShipToSateLabel.AutoSize = True
        Me.ShipToSateLabel.Location = New System.Drawing.Point(70, 48)
        Me.ShipToSateLabel.Name = "ShipToSateLabel"
        Me.ShipToSateLabel.Size = New System.Drawing.Size(35, 13)
        Me.ShipToSateLabel.TabIndex = 89
        Me.ShipToSateLabel.Text = "State:"
        '
        'ShipToSateTextBox
        '
        Me.ShipToSateTextBox.Location = New System.Drawing.Point(111, 45)
        Me.ShipToSateTextBox.Name = "ShipToSateTextBox"
        Me.ShipToSateTextBox.Size = New System.Drawing.Size(200, 20)
        Me.ShipToSateTextBox.TabIndex = 88
        '
        'SetupCustomerForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(652, 668)
        Me.Controls.Add(Me.ShipToGroupBox)
        Me.Controls.Add(Me.OpeningBalanceDateLabel)
        Me.Controls.Add(Me.OpeningBalanceDateDateTimePicker)
        Me.Controls.Add(Me.TaxableLabel)
        Me.Controls.Add(Me.TaxableCheckBox)
        Me.Controls.Add(Me.TaxGroupComboBox)
        Me.Controls.Add(Me.TaxGroupLabel)
        Me.Controls.Add(Me.AccountComboBox)
        Me.Controls.Add(Me.AccountLabel)
        Me.Controls.Add(Me.TypeComboBox)
        Me.Controls.Add(Me.TypeLabel)
        Me.Controls.Add(Me.TermsComboBox)
        Me.Controls.Add(Me.TermsLabel)
        Me.Controls.Add(Me.RepComboBox)
        Me.Controls.Add(Me.RepLabel)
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
        Me.Controls.Add(Me.ResaleNumberLabel)
        Me.Controls.Add(Me.ResaleNumberTextBox)
        Me.Controls.Add(Me.PasswordLabel)
        Me.Controls.Add(Me.PasswordTextBox)
        Me.Controls.Add(Me.LoginLabel)
        Me.Controls.Add(Me.LoginTextBox)
        Me.Controls.Add(Me.Address1Label)
        Me.Controls.Add(Me.Address1TextBox)
        Me.Controls.Add(Me.CustomerLabel)
        Me.Controls.Add(Me.CustomerTextBox)
        Me.Controls.Add(Me.Address2Label)
        Me.Controls.Add(Me.Address2TextBox)
        Me.Controls.Add(Me.ContactLabel)
        Me.Controls.Add(Me.ContactTextBox)
        Me.Controls.Add(Me.CountryLabel)
        Me.Controls.Add(Me.CountryTextBox)
        Me.Controls.Add(Me.CompanyLabel)
        Me.Controls.Add(Me.CompanyTextBox)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "SetupCustomerForm"
        Me.Tag = "SetupCustomerForm"
        Me.Text = "Customer"
        CType(Me.CustomerItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ShipToGroupBox.ResumeLayout(False)
        Me.ShipToGroupBox.PerformLayout()
        CType(Me.ShipToDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomerShipToListBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents CustomerLabel As System.Windows.Forms.Label
    Friend WithEvents CustomerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PasswordLabel As System.Windows.Forms.Label
    Friend WithEvents PasswordTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LoginLabel As System.Windows.Forms.Label
    Friend WithEvents LoginTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ResaleNumberLabel As System.Windows.Forms.Label
    Friend WithEvents ResaleNumberTextBox As System.Windows.Forms.TextBox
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
    Friend WithEvents RepComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents RepLabel As System.Windows.Forms.Label
    Friend WithEvents TermsComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents TermsLabel As System.Windows.Forms.Label
    Friend WithEvents TypeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents TypeLabel As System.Windows.Forms.Label
    Friend WithEvents AccountComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents AccountLabel As System.Windows.Forms.Label
    Friend WithEvents TaxGroupComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents TaxGroupLabel As System.Windows.Forms.Label
    Friend WithEvents TaxableLabel As System.Windows.Forms.Label
    Friend WithEvents TaxableCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents OpeningBalanceDateLabel As System.Windows.Forms.Label
    Friend WithEvents OpeningBalanceDateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents CustomerItemBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents ShipToGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents ShipToCityLabel As System.Windows.Forms.Label
    Friend WithEvents ShipToCityTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ShipToCountryLabel As System.Windows.Forms.Label
    Friend WithEvents ShipToCountryTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ShipToShippimgAddressLabel As System.Windows.Forms.Label
    Friend WithEvents ShipToShippimgAddressTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ShipToZipLabel As System.Windows.Forms.Label
    Friend WithEvents ShipToZipTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ShipToSateLabel As System.Windows.Forms.Label
    Friend WithEvents ShipToSateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ShipToDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents CustomerShipToListBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RemoveButton As System.Windows.Forms.Button
    Friend WithEvents ClearButton As System.Windows.Forms.Button
    Friend WithEvents AddButton As System.Windows.Forms.Button
    Friend WithEvents ShippingAddressDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CountryDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CityDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ZipDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ImageList As System.Windows.Forms.ImageList
End Class
