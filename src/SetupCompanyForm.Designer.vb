<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SetupCompanyForm
    Inherits System.Windows.Forms.Form

    'Форма переопределяет dispose для очистки списка компонентов.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SetupCompanyForm))
        Me.CompanyNameTextBox = New System.Windows.Forms.TextBox
        Me.CompanyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CompanyNameLabel = New System.Windows.Forms.Label
        Me.LegalNameTextBox = New System.Windows.Forms.TextBox
        Me.PhoneTextBox = New System.Windows.Forms.TextBox
        Me.FaxTextBox = New System.Windows.Forms.TextBox
        Me.Address2TextBox = New System.Windows.Forms.TextBox
        Me.Address1TextBox = New System.Windows.Forms.TextBox
        Me.LegalNameLabel = New System.Windows.Forms.Label
        Me.PhoneLabel = New System.Windows.Forms.Label
        Me.FaxLabel = New System.Windows.Forms.Label
        Me.Address1Label = New System.Windows.Forms.Label
        Me.Address2Label = New System.Windows.Forms.Label
        Me.CompanyLogoTextBox = New System.Windows.Forms.TextBox
        Me.WebSiteTextBox = New System.Windows.Forms.TextBox
        Me.EmailTextBox = New System.Windows.Forms.TextBox
        Me.CompanyLogoLabel = New System.Windows.Forms.Label
        Me.WebSiteLabel = New System.Windows.Forms.Label
        Me.EmailLabel = New System.Windows.Forms.Label
        Me.ZipTextBox = New System.Windows.Forms.TextBox
        Me.CityTextBox = New System.Windows.Forms.TextBox
        Me.StateTextBox = New System.Windows.Forms.TextBox
        Me.CountryTextBox = New System.Windows.Forms.TextBox
        Me.CityLabel = New System.Windows.Forms.Label
        Me.StateLabel = New System.Windows.Forms.Label
        Me.CountryLabel = New System.Windows.Forms.Label
        Me.ZipLabel = New System.Windows.Forms.Label
        Me.FirstFiscalMonthComboBox = New System.Windows.Forms.ComboBox
        Me.FirstFiscalMonthLabel = New System.Windows.Forms.Label
        Me.ConfirmRecordDeletionCheckBox = New System.Windows.Forms.CheckBox
        Me.ConfirmRecordDeletionLabel = New System.Windows.Forms.Label
        Me.CurrencySymbolLabel = New System.Windows.Forms.Label
        Me.SalesTaxforShoppingCartLabel = New System.Windows.Forms.Label
        Me.SalesTaxforShoppingCartComboBox = New System.Windows.Forms.ComboBox
        Me.CurrencySymbolTextBox = New System.Windows.Forms.TextBox
        Me.UseAccountNumbersLabel = New System.Windows.Forms.Label
        Me.UseAccountNumbersCheckBox = New System.Windows.Forms.CheckBox
        Me.TaxFreightLabel = New System.Windows.Forms.Label
        Me.TaxFreightCheckBox = New System.Windows.Forms.CheckBox
        Me.DefaultShippingMethodComboBox = New System.Windows.Forms.ComboBox
        Me.DefaultShippingMethodLabel = New System.Windows.Forms.Label
        Me.HandlingAsPercentLabel = New System.Windows.Forms.Label
        Me.HandlingAsPercentCheckBox = New System.Windows.Forms.CheckBox
        Me.ChargeHandlingLabel = New System.Windows.Forms.Label
        Me.ChargeHandlingCheckBox = New System.Windows.Forms.CheckBox
        Me.HandlingRateTextBox = New System.Windows.Forms.TextBox
        Me.HandlingRateLabel = New System.Windows.Forms.Label
        Me.AgingReportUseLabel = New System.Windows.Forms.Label
        Me.DueDateRadioButton = New System.Windows.Forms.RadioButton
        Me.TrxDateRadioButton = New System.Windows.Forms.RadioButton
        Me.ErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        CType(Me.CompanyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CompanyNameTextBox
        '
        Me.CompanyNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyBindingSource, "CompanyName", True))
        Me.CompanyNameTextBox.Location = New System.Drawing.Point(104, 13)
        Me.CompanyNameTextBox.Name = "CompanyNameTextBox"
        Me.CompanyNameTextBox.Size = New System.Drawing.Size(200, 20)
        Me.CompanyNameTextBox.TabIndex = 0
        '
        'CompanyBindingSource
        '
        Me.CompanyBindingSource.DataSource = GetType(ObleVik.MelvatoOnlineWebService.CompanyItem)
        '
        'CompanyNameLabel
        '
        Me.CompanyNameLabel.AutoSize = True
        Me.CompanyNameLabel.Location = New System.Drawing.Point(11, 16)
        Me.CompanyNameLabel.Name = "CompanyNameLabel"
        Me.CompanyNameLabel.Size = New System.Drawing.Size(85, 13)
        Me.CompanyNameLabel.TabIndex = 1
        Me.CompanyNameLabel.Text = "Company Name:"
        '
        'LegalNameTextBox
        '
        Me.LegalNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyBindingSource, "LegalName", True))
        Me.LegalNameTextBox.Location = New System.Drawing.Point(104, 39)
        Me.LegalNameTextBox.Name = "LegalNameTextBox"
        Me.LegalNameTextBox.Size = New System.Drawing.Size(200, 20)
        Me.LegalNameTextBox.TabIndex = 2
        '
        'PhoneTextBox
        '
        Me.PhoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyBindingSource, "Phone", True))
        Me.PhoneTextBox.Location = New System.Drawing.Point(104, 65)
        Me.PhoneTextBox.Name = "PhoneTextBox"
        Me.PhoneTextBox.Size = New System.Drawing.Size(200, 20)
        Me.PhoneTextBox.TabIndex = 3
        '
        'FaxTextBox
        '
        Me.FaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyBindingSource, "Fax", True))
        Me.FaxTextBox.Location = New System.Drawing.Point(104, 91)
        Me.FaxTextBox.Name = "FaxTextBox"
        Me.FaxTextBox.Size = New System.Drawing.Size(200, 20)
        Me.FaxTextBox.TabIndex = 4
        '
        'Address2TextBox
        '
        Me.Address2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyBindingSource, "Address2", True))
        Me.Address2TextBox.Location = New System.Drawing.Point(432, 35)
        Me.Address2TextBox.Name = "Address2TextBox"
        Me.Address2TextBox.Size = New System.Drawing.Size(200, 20)
        Me.Address2TextBox.TabIndex = 5
        '
        'Address1TextBox
        '
        Me.Address1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyBindingSource, "Address1", True))
        Me.Address1TextBox.Location = New System.Drawing.Point(432, 9)
        Me.Address1TextBox.Name = "Address1TextBox"
        Me.Address1TextBox.Size = New System.Drawing.Size(200, 20)
        Me.Address1TextBox.TabIndex = 6
        '
        'LegalNameLabel
        '
        Me.LegalNameLabel.AutoSize = True
        Me.LegalNameLabel.Location = New System.Drawing.Point(29, 42)
        Me.LegalNameLabel.Name = "LegalNameLabel"
        Me.LegalNameLabel.Size = New System.Drawing.Size(67, 13)
        Me.LegalNameLabel.TabIndex = 7
        Me.LegalNameLabel.Text = "Legal Name:"
        '
        'PhoneLabel
        '
        Me.PhoneLabel.AutoSize = True
        Me.PhoneLabel.Location = New System.Drawing.Point(55, 68)
        Me.PhoneLabel.Name = "PhoneLabel"
        Me.PhoneLabel.Size = New System.Drawing.Size(38, 13)
        Me.PhoneLabel.TabIndex = 8
        Me.PhoneLabel.Text = "Phone"
        '
        'FaxLabel
        '
        Me.FaxLabel.AutoSize = True
        Me.FaxLabel.Location = New System.Drawing.Point(69, 94)
        Me.FaxLabel.Name = "FaxLabel"
        Me.FaxLabel.Size = New System.Drawing.Size(27, 13)
        Me.FaxLabel.TabIndex = 9
        Me.FaxLabel.Text = "Fax:"
        '
        'Address1Label
        '
        Me.Address1Label.AutoSize = True
        Me.Address1Label.Location = New System.Drawing.Point(369, 16)
        Me.Address1Label.Name = "Address1Label"
        Me.Address1Label.Size = New System.Drawing.Size(57, 13)
        Me.Address1Label.TabIndex = 10
        Me.Address1Label.Text = "Address 1:"
        '
        'Address2Label
        '
        Me.Address2Label.AutoSize = True
        Me.Address2Label.Location = New System.Drawing.Point(369, 42)
        Me.Address2Label.Name = "Address2Label"
        Me.Address2Label.Size = New System.Drawing.Size(57, 13)
        Me.Address2Label.TabIndex = 11
        Me.Address2Label.Text = "Address 2:"
        '
        'CompanyLogoTextBox
        '
        Me.CompanyLogoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyBindingSource, "CompanyLogo", True))
        Me.CompanyLogoTextBox.Location = New System.Drawing.Point(104, 169)
        Me.CompanyLogoTextBox.Name = "CompanyLogoTextBox"
        Me.CompanyLogoTextBox.Size = New System.Drawing.Size(200, 20)
        Me.CompanyLogoTextBox.TabIndex = 12
        '
        'WebSiteTextBox
        '
        Me.WebSiteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyBindingSource, "WebSite", True))
        Me.WebSiteTextBox.Location = New System.Drawing.Point(104, 143)
        Me.WebSiteTextBox.Name = "WebSiteTextBox"
        Me.WebSiteTextBox.Size = New System.Drawing.Size(200, 20)
        Me.WebSiteTextBox.TabIndex = 13
        '
        'EmailTextBox
        '
        Me.EmailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyBindingSource, "Email", True))
        Me.EmailTextBox.Location = New System.Drawing.Point(104, 117)
        Me.EmailTextBox.Name = "EmailTextBox"
        Me.EmailTextBox.Size = New System.Drawing.Size(200, 20)
        Me.EmailTextBox.TabIndex = 14
        '
        'CompanyLogoLabel
        '
        Me.CompanyLogoLabel.AutoSize = True
        Me.CompanyLogoLabel.Location = New System.Drawing.Point(15, 172)
        Me.CompanyLogoLabel.Name = "CompanyLogoLabel"
        Me.CompanyLogoLabel.Size = New System.Drawing.Size(81, 13)
        Me.CompanyLogoLabel.TabIndex = 15
        Me.CompanyLogoLabel.Text = "Company Logo:"
        '
        'WebSiteLabel
        '
        Me.WebSiteLabel.AutoSize = True
        Me.WebSiteLabel.Location = New System.Drawing.Point(44, 146)
        Me.WebSiteLabel.Name = "WebSiteLabel"
        Me.WebSiteLabel.Size = New System.Drawing.Size(52, 13)
        Me.WebSiteLabel.TabIndex = 16
        Me.WebSiteLabel.Text = "Web site:"
        '
        'EmailLabel
        '
        Me.EmailLabel.AutoSize = True
        Me.EmailLabel.Location = New System.Drawing.Point(58, 120)
        Me.EmailLabel.Name = "EmailLabel"
        Me.EmailLabel.Size = New System.Drawing.Size(38, 13)
        Me.EmailLabel.TabIndex = 17
        Me.EmailLabel.Text = "E-mail:"
        '
        'ZipTextBox
        '
        Me.ZipTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyBindingSource, "Zip", True))
        Me.ZipTextBox.Location = New System.Drawing.Point(432, 139)
        Me.ZipTextBox.Name = "ZipTextBox"
        Me.ZipTextBox.Size = New System.Drawing.Size(200, 20)
        Me.ZipTextBox.TabIndex = 19
        '
        'CityTextBox
        '
        Me.CityTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyBindingSource, "City", True))
        Me.CityTextBox.Location = New System.Drawing.Point(432, 113)
        Me.CityTextBox.Name = "CityTextBox"
        Me.CityTextBox.Size = New System.Drawing.Size(200, 20)
        Me.CityTextBox.TabIndex = 20
        '
        'StateTextBox
        '
        Me.StateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyBindingSource, "State", True))
        Me.StateTextBox.Location = New System.Drawing.Point(432, 87)
        Me.StateTextBox.Name = "StateTextBox"
        Me.StateTextBox.Size = New System.Drawing.Size(200, 20)
        Me.StateTextBox.TabIndex = 21
        '
        'CountryTextBox
        '
        Me.CountryTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyBindingSource, "Country", True))
        Me.CountryTextBox.Location = New System.Drawing.Point(432, 61)
        Me.CountryTextBox.Name = "CountryTextBox"
        Me.CountryTextBox.Size = New System.Drawing.Size(200, 20)
        Me.CountryTextBox.TabIndex = 22
        '
        'CityLabel
        '
        Me.CityLabel.AutoSize = True
        Me.CityLabel.Location = New System.Drawing.Point(399, 116)
        Me.CityLabel.Name = "CityLabel"
        Me.CityLabel.Size = New System.Drawing.Size(27, 13)
        Me.CityLabel.TabIndex = 23
        Me.CityLabel.Text = "City:"
        '
        'StateLabel
        '
        Me.StateLabel.AutoSize = True
        Me.StateLabel.Location = New System.Drawing.Point(391, 90)
        Me.StateLabel.Name = "StateLabel"
        Me.StateLabel.Size = New System.Drawing.Size(35, 13)
        Me.StateLabel.TabIndex = 24
        Me.StateLabel.Text = "State:"
        '
        'CountryLabel
        '
        Me.CountryLabel.AutoSize = True
        Me.CountryLabel.Location = New System.Drawing.Point(380, 64)
        Me.CountryLabel.Name = "CountryLabel"
        Me.CountryLabel.Size = New System.Drawing.Size(46, 13)
        Me.CountryLabel.TabIndex = 25
        Me.CountryLabel.Text = "Country:"
        '
        'ZipLabel
        '
        Me.ZipLabel.AutoSize = True
        Me.ZipLabel.Location = New System.Drawing.Point(401, 142)
        Me.ZipLabel.Name = "ZipLabel"
        Me.ZipLabel.Size = New System.Drawing.Size(25, 13)
        Me.ZipLabel.TabIndex = 26
        Me.ZipLabel.Text = "Zip:"
        '
        'FirstFiscalMonthComboBox
        '
        Me.FirstFiscalMonthComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyBindingSource, "FirstFiscalMonth", True))
        Me.FirstFiscalMonthComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.FirstFiscalMonthComboBox.FormattingEnabled = True
        Me.FirstFiscalMonthComboBox.Items.AddRange(New Object() {"January", "February", "March", "April", "May", "June", "July", "August", "September", "October", "November", "December"})
        Me.FirstFiscalMonthComboBox.Location = New System.Drawing.Point(432, 165)
        Me.FirstFiscalMonthComboBox.Name = "FirstFiscalMonthComboBox"
        Me.FirstFiscalMonthComboBox.Size = New System.Drawing.Size(200, 21)
        Me.FirstFiscalMonthComboBox.TabIndex = 27
        '
        'FirstFiscalMonthLabel
        '
        Me.FirstFiscalMonthLabel.AutoSize = True
        Me.FirstFiscalMonthLabel.Location = New System.Drawing.Point(338, 168)
        Me.FirstFiscalMonthLabel.Name = "FirstFiscalMonthLabel"
        Me.FirstFiscalMonthLabel.Size = New System.Drawing.Size(88, 13)
        Me.FirstFiscalMonthLabel.TabIndex = 28
        Me.FirstFiscalMonthLabel.Text = "First fiscal month:"
        '
        'ConfirmRecordDeletionCheckBox
        '
        Me.ConfirmRecordDeletionCheckBox.AutoSize = True
        Me.ConfirmRecordDeletionCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.CompanyBindingSource, "ConfirmRecordDeletion", True))
        Me.ConfirmRecordDeletionCheckBox.Location = New System.Drawing.Point(160, 214)
        Me.ConfirmRecordDeletionCheckBox.Name = "ConfirmRecordDeletionCheckBox"
        Me.ConfirmRecordDeletionCheckBox.Size = New System.Drawing.Size(15, 14)
        Me.ConfirmRecordDeletionCheckBox.TabIndex = 29
        Me.ConfirmRecordDeletionCheckBox.UseVisualStyleBackColor = True
        '
        'ConfirmRecordDeletionLabel
        '
        Me.ConfirmRecordDeletionLabel.AutoSize = True
        Me.ConfirmRecordDeletionLabel.Location = New System.Drawing.Point(28, 214)
        Me.ConfirmRecordDeletionLabel.Name = "ConfirmRecordDeletionLabel"
        Me.ConfirmRecordDeletionLabel.Size = New System.Drawing.Size(125, 13)
        Me.ConfirmRecordDeletionLabel.TabIndex = 30
        Me.ConfirmRecordDeletionLabel.Text = "Confirm Record Deletion:"
        '
        'CurrencySymbolLabel
        '
        Me.CurrencySymbolLabel.AutoSize = True
        Me.CurrencySymbolLabel.Location = New System.Drawing.Point(64, 263)
        Me.CurrencySymbolLabel.Name = "CurrencySymbolLabel"
        Me.CurrencySymbolLabel.Size = New System.Drawing.Size(89, 13)
        Me.CurrencySymbolLabel.TabIndex = 31
        Me.CurrencySymbolLabel.Text = "Currency Symbol:"
        '
        'SalesTaxforShoppingCartLabel
        '
        Me.SalesTaxforShoppingCartLabel.AutoSize = True
        Me.SalesTaxforShoppingCartLabel.Location = New System.Drawing.Point(11, 236)
        Me.SalesTaxforShoppingCartLabel.Name = "SalesTaxforShoppingCartLabel"
        Me.SalesTaxforShoppingCartLabel.Size = New System.Drawing.Size(142, 13)
        Me.SalesTaxforShoppingCartLabel.TabIndex = 32
        Me.SalesTaxforShoppingCartLabel.Text = "Sales Tax for Shopping Cart:"
        '
        'SalesTaxforShoppingCartComboBox
        '
        Me.SalesTaxforShoppingCartComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.CompanyBindingSource, "SalesTaxForShoppingCart", True) With {.DataSourceNullValue = Nothing})
        Me.SalesTaxforShoppingCartComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SalesTaxforShoppingCartComboBox.FormattingEnabled = True
        Me.SalesTaxforShoppingCartComboBox.Location = New System.Drawing.Point(159, 233)
        Me.SalesTaxforShoppingCartComboBox.Name = "SalesTaxforShoppingCartComboBox"
        Me.SalesTaxforShoppingCartComboBox.Size = New System.Drawing.Size(145, 21)
        Me.SalesTaxforShoppingCartComboBox.TabIndex = 33
        '
        'CurrencySymbolTextBox
        '
        Me.CurrencySymbolTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyBindingSource, "CurrencySymbol", True))
        Me.CurrencySymbolTextBox.Location = New System.Drawing.Point(159, 260)
        Me.CurrencySymbolTextBox.Name = "CurrencySymbolTextBox"
        Me.CurrencySymbolTextBox.Size = New System.Drawing.Size(67, 20)
        Me.CurrencySymbolTextBox.TabIndex = 34
        '
        'UseAccountNumbersLabel
        '
        Me.UseAccountNumbersLabel.AutoSize = True
        Me.UseAccountNumbersLabel.Location = New System.Drawing.Point(379, 215)
        Me.UseAccountNumbersLabel.Name = "UseAccountNumbersLabel"
        Me.UseAccountNumbersLabel.Size = New System.Drawing.Size(117, 13)
        Me.UseAccountNumbersLabel.TabIndex = 36
        Me.UseAccountNumbersLabel.Text = "Use Account Numbers:"
        '
        'UseAccountNumbersCheckBox
        '
        Me.UseAccountNumbersCheckBox.AutoSize = True
        Me.UseAccountNumbersCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.CompanyBindingSource, "UseAccountNumbers", True))
        Me.UseAccountNumbersCheckBox.Location = New System.Drawing.Point(502, 214)
        Me.UseAccountNumbersCheckBox.Name = "UseAccountNumbersCheckBox"
        Me.UseAccountNumbersCheckBox.Size = New System.Drawing.Size(15, 14)
        Me.UseAccountNumbersCheckBox.TabIndex = 35
        Me.UseAccountNumbersCheckBox.UseVisualStyleBackColor = True
        '
        'TaxFreightLabel
        '
        Me.TaxFreightLabel.AutoSize = True
        Me.TaxFreightLabel.Location = New System.Drawing.Point(433, 236)
        Me.TaxFreightLabel.Name = "TaxFreightLabel"
        Me.TaxFreightLabel.Size = New System.Drawing.Size(63, 13)
        Me.TaxFreightLabel.TabIndex = 38
        Me.TaxFreightLabel.Text = "Tax Freight:"
        '
        'TaxFreightCheckBox
        '
        Me.TaxFreightCheckBox.AutoSize = True
        Me.TaxFreightCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.CompanyBindingSource, "TaxFreight", True))
        Me.TaxFreightCheckBox.Location = New System.Drawing.Point(502, 236)
        Me.TaxFreightCheckBox.Name = "TaxFreightCheckBox"
        Me.TaxFreightCheckBox.Size = New System.Drawing.Size(15, 14)
        Me.TaxFreightCheckBox.TabIndex = 37
        Me.TaxFreightCheckBox.UseVisualStyleBackColor = True
        '
        'DefaultShippingMethodComboBox
        '
        Me.DefaultShippingMethodComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.CompanyBindingSource, "DefaultShippingMethod", True) With {.DataSourceNullValue = Nothing})
        Me.DefaultShippingMethodComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DefaultShippingMethodComboBox.FormattingEnabled = True
        Me.DefaultShippingMethodComboBox.Location = New System.Drawing.Point(502, 259)
        Me.DefaultShippingMethodComboBox.Name = "DefaultShippingMethodComboBox"
        Me.DefaultShippingMethodComboBox.Size = New System.Drawing.Size(145, 21)
        Me.DefaultShippingMethodComboBox.TabIndex = 40
        '
        'DefaultShippingMethodLabel
        '
        Me.DefaultShippingMethodLabel.AutoSize = True
        Me.DefaultShippingMethodLabel.Location = New System.Drawing.Point(369, 263)
        Me.DefaultShippingMethodLabel.Name = "DefaultShippingMethodLabel"
        Me.DefaultShippingMethodLabel.Size = New System.Drawing.Size(127, 13)
        Me.DefaultShippingMethodLabel.TabIndex = 39
        Me.DefaultShippingMethodLabel.Text = "Default Shipping Method:"
        '
        'HandlingAsPercentLabel
        '
        Me.HandlingAsPercentLabel.AutoSize = True
        Me.HandlingAsPercentLabel.Location = New System.Drawing.Point(389, 330)
        Me.HandlingAsPercentLabel.Name = "HandlingAsPercentLabel"
        Me.HandlingAsPercentLabel.Size = New System.Drawing.Size(107, 13)
        Me.HandlingAsPercentLabel.TabIndex = 44
        Me.HandlingAsPercentLabel.Text = "Handling As Percent:"
        '
        'HandlingAsPercentCheckBox
        '
        Me.HandlingAsPercentCheckBox.AutoSize = True
        Me.HandlingAsPercentCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.CompanyBindingSource, "HandlingAsPercent", True))
        Me.HandlingAsPercentCheckBox.Location = New System.Drawing.Point(502, 329)
        Me.HandlingAsPercentCheckBox.Name = "HandlingAsPercentCheckBox"
        Me.HandlingAsPercentCheckBox.Size = New System.Drawing.Size(15, 14)
        Me.HandlingAsPercentCheckBox.TabIndex = 43
        Me.HandlingAsPercentCheckBox.UseVisualStyleBackColor = True
        '
        'ChargeHandlingLabel
        '
        Me.ChargeHandlingLabel.AutoSize = True
        Me.ChargeHandlingLabel.Location = New System.Drawing.Point(407, 310)
        Me.ChargeHandlingLabel.Name = "ChargeHandlingLabel"
        Me.ChargeHandlingLabel.Size = New System.Drawing.Size(89, 13)
        Me.ChargeHandlingLabel.TabIndex = 42
        Me.ChargeHandlingLabel.Text = "Charge Handling:"
        '
        'ChargeHandlingCheckBox
        '
        Me.ChargeHandlingCheckBox.AutoSize = True
        Me.ChargeHandlingCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.CompanyBindingSource, "ChargeHandling", True))
        Me.ChargeHandlingCheckBox.Location = New System.Drawing.Point(502, 309)
        Me.ChargeHandlingCheckBox.Name = "ChargeHandlingCheckBox"
        Me.ChargeHandlingCheckBox.Size = New System.Drawing.Size(15, 14)
        Me.ChargeHandlingCheckBox.TabIndex = 41
        Me.ChargeHandlingCheckBox.UseVisualStyleBackColor = True
        '
        'HandlingRateTextBox
        '
        Me.HandlingRateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyBindingSource, "HandlingRate", True))
        Me.HandlingRateTextBox.Location = New System.Drawing.Point(502, 349)
        Me.HandlingRateTextBox.Name = "HandlingRateTextBox"
        Me.HandlingRateTextBox.Size = New System.Drawing.Size(67, 20)
        Me.HandlingRateTextBox.TabIndex = 46
        '
        'HandlingRateLabel
        '
        Me.HandlingRateLabel.AutoSize = True
        Me.HandlingRateLabel.Location = New System.Drawing.Point(418, 352)
        Me.HandlingRateLabel.Name = "HandlingRateLabel"
        Me.HandlingRateLabel.Size = New System.Drawing.Size(78, 13)
        Me.HandlingRateLabel.TabIndex = 45
        Me.HandlingRateLabel.Text = "Handling Rate:"
        '
        'AgingReportUseLabel
        '
        Me.AgingReportUseLabel.AutoSize = True
        Me.AgingReportUseLabel.Location = New System.Drawing.Point(402, 288)
        Me.AgingReportUseLabel.Name = "AgingReportUseLabel"
        Me.AgingReportUseLabel.Size = New System.Drawing.Size(94, 13)
        Me.AgingReportUseLabel.TabIndex = 47
        Me.AgingReportUseLabel.Text = "Aging Report Use:"
        '
        'DueDateRadioButton
        '
        Me.DueDateRadioButton.AutoSize = True
        Me.DueDateRadioButton.Checked = True
        Me.DueDateRadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.CompanyBindingSource, "AgingReportsUse", True))
        Me.DueDateRadioButton.Location = New System.Drawing.Point(502, 286)
        Me.DueDateRadioButton.Name = "DueDateRadioButton"
        Me.DueDateRadioButton.Size = New System.Drawing.Size(69, 17)
        Me.DueDateRadioButton.TabIndex = 48
        Me.DueDateRadioButton.TabStop = True
        Me.DueDateRadioButton.Text = "Due date"
        Me.DueDateRadioButton.UseVisualStyleBackColor = True
        '
        'TrxDateRadioButton
        '
        Me.TrxDateRadioButton.AutoSize = True
        Me.TrxDateRadioButton.Location = New System.Drawing.Point(583, 286)
        Me.TrxDateRadioButton.Name = "TrxDateRadioButton"
        Me.TrxDateRadioButton.Size = New System.Drawing.Size(64, 17)
        Me.TrxDateRadioButton.TabIndex = 49
        Me.TrxDateRadioButton.Text = "Trx date"
        Me.TrxDateRadioButton.UseVisualStyleBackColor = True
        '
        'ErrorProvider
        '
        Me.ErrorProvider.ContainerControl = Me
        '
        'SetupCompanyForm
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(654, 385)
        Me.Controls.Add(Me.TrxDateRadioButton)
        Me.Controls.Add(Me.DueDateRadioButton)
        Me.Controls.Add(Me.AgingReportUseLabel)
        Me.Controls.Add(Me.HandlingRateTextBox)
        Me.Controls.Add(Me.HandlingRateLabel)
        Me.Controls.Add(Me.HandlingAsPercentLabel)
        Me.Controls.Add(Me.HandlingAsPercentCheckBox)
        Me.Controls.Add(Me.ChargeHandlingLabel)
        Me.Controls.Add(Me.ChargeHandlingCheckBox)
        Me.Controls.Add(Me.DefaultShippingMethodComboBox)
        Me.Controls.Add(Me.DefaultShippingMethodLabel)
        Me.Controls.Add(Me.TaxFreightLabel)
        Me.Controls.Add(Me.TaxFreightCheckBox)
        Me.Controls.Add(Me.UseAccountNumbersLabel)
        Me.Controls.Add(Me.UseAccountNumbersCheckBox)
        Me.Controls.Add(Me.CurrencySymbolTextBox)
        Me.Controls.Add(Me.SalesTaxforShoppingCartComboBox)
        Me.Controls.Add(Me.SalesTaxforShoppingCartLabel)
        Me.Controls.Add(Me.CurrencySymbolLabel)
        Me.Controls.Add(Me.ConfirmRecordDeletionLabel)
        Me.Controls.Add(Me.ConfirmRecordDeletionCheckBox)
        Me.Controls.Add(Me.FirstFiscalMonthLabel)
        Me.Controls.Add(Me.FirstFiscalMonthComboBox)
        Me.Controls.Add(Me.ZipLabel)
        Me.Controls.Add(Me.CountryLabel)
        Me.Controls.Add(Me.StateLabel)
        Me.Controls.Add(Me.CityLabel)
        Me.Controls.Add(Me.CountryTextBox)
        Me.Controls.Add(Me.StateTextBox)
        Me.Controls.Add(Me.CityTextBox)
        Me.Controls.Add(Me.ZipTextBox)
        Me.Controls.Add(Me.EmailLabel)
        Me.Controls.Add(Me.WebSiteLabel)
        Me.Controls.Add(Me.CompanyLogoLabel)
        Me.Controls.Add(Me.EmailTextBox)
        Me.Controls.Add(Me.WebSiteTextBox)
        Me.Controls.Add(Me.CompanyLogoTextBox)
        Me.Controls.Add(Me.Address2Label)
        Me.Controls.Add(Me.Address1Label)
        Me.Controls.Add(Me.FaxLabel)
        Me.Controls.Add(Me.PhoneLabel)
        Me.Controls.Add(Me.LegalNameLabel)
        Me.Controls.Add(Me.Address1TextBox)
        Me.Controls.Add(Me.Address2TextBox)
        Me.Controls.Add(Me.FaxTextBox)
        Me.Controls.Add(Me.PhoneTextBox)
        Me.Controls.Add(Me.LegalNameTextBox)
        Me.Controls.Add(Me.CompanyNameLabel)
        Me.Controls.Add(Me.CompanyNameTextBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "SetupCompanyForm"
        Me.Tag = "SetupCompanyForm"
        Me.Text = "Setup Company"
        CType(Me.CompanyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CompanyNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CompanyNameLabel As System.Windows.Forms.Label
    Friend WithEvents LegalNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PhoneTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FaxTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Address2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Address1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents LegalNameLabel As System.Windows.Forms.Label
    Friend WithEvents PhoneLabel As System.Windows.Forms.Label
    Friend WithEvents FaxLabel As System.Windows.Forms.Label
    Friend WithEvents Address1Label As System.Windows.Forms.Label
    Friend WithEvents Address2Label As System.Windows.Forms.Label
    Friend WithEvents CompanyLogoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents WebSiteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EmailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CompanyLogoLabel As System.Windows.Forms.Label
    Friend WithEvents WebSiteLabel As System.Windows.Forms.Label
    Friend WithEvents EmailLabel As System.Windows.Forms.Label
    Friend WithEvents ZipTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CityTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CountryTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CityLabel As System.Windows.Forms.Label
    Friend WithEvents StateLabel As System.Windows.Forms.Label
    Friend WithEvents CountryLabel As System.Windows.Forms.Label
    Friend WithEvents ZipLabel As System.Windows.Forms.Label
    Friend WithEvents FirstFiscalMonthComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents FirstFiscalMonthLabel As System.Windows.Forms.Label
    Friend WithEvents ConfirmRecordDeletionCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ConfirmRecordDeletionLabel As System.Windows.Forms.Label
    Friend WithEvents CurrencySymbolLabel As System.Windows.Forms.Label
    Friend WithEvents SalesTaxforShoppingCartLabel As System.Windows.Forms.Label
    Friend WithEvents SalesTaxforShoppingCartComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents CurrencySymbolTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UseAccountNumbersLabel As System.Windows.Forms.Label
    Friend WithEvents UseAccountNumbersCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents TaxFreightLabel As System.Windows.Forms.Label
    Friend WithEvents TaxFreightCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents DefaultShippingMethodComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents DefaultShippingMethodLabel As System.Windows.Forms.Label
    Friend WithEvents HandlingAsPercentLabel As System.Windows.Forms.Label
    Friend WithEvents HandlingAsPercentCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ChargeHandlingLabel As System.Windows.Forms.Label
    Friend WithEvents ChargeHandlingCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents HandlingRateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents HandlingRateLabel As System.Windows.Forms.Label
    Friend WithEvents AgingReportUseLabel As System.Windows.Forms.Label
    Friend WithEvents DueDateRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents TrxDateRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents CompanyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ErrorProvider As System.Windows.Forms.ErrorProvider
End Class
