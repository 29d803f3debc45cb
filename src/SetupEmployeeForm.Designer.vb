<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SetupEmployeeForm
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
        Dim EmployeeIsInactiveCheckBox As System.Windows.Forms.CheckBox
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SetupEmployeeForm))
        Me.EmployeeItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CountryLabel = New System.Windows.Forms.Label()
        Me.CountryTextBox = New System.Windows.Forms.TextBox()
        Me.Address2Label = New System.Windows.Forms.Label()
        Me.Address2TextBox = New System.Windows.Forms.TextBox()
        Me.Address1Label = New System.Windows.Forms.Label()
        Me.Address1TextBox = New System.Windows.Forms.TextBox()
        Me.NameLabel = New System.Windows.Forms.Label()
        Me.NameTextBox = New System.Windows.Forms.TextBox()
        Me.TaxIDLabel = New System.Windows.Forms.Label()
        Me.TaxIDTextBox = New System.Windows.Forms.TextBox()
        Me.InitialLabel = New System.Windows.Forms.Label()
        Me.InitialTextBox = New System.Windows.Forms.TextBox()
        Me.LastNameLabel = New System.Windows.Forms.Label()
        Me.LastNameTextBox = New System.Windows.Forms.TextBox()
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
        Me.SalesmanIDLabel = New System.Windows.Forms.Label()
        Me.SalesmanIDTextBox = New System.Windows.Forms.TextBox()
        Me.CommissionRateLabel = New System.Windows.Forms.Label()
        Me.CommissionRateTextBox = New System.Windows.Forms.TextBox()
        Me.EmployeeIsInactiveLabel = New System.Windows.Forms.Label()
        Me.AccountComboBox = New System.Windows.Forms.ComboBox()
        Me.AccountLabel = New System.Windows.Forms.Label()
        Me.CommissionLabel = New System.Windows.Forms.Label()
        Me.CommissionCheckBox = New System.Windows.Forms.CheckBox()
        Me.ErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.InitialsLabel = New System.Windows.Forms.Label()
        Me.InitialsTextBox = New System.Windows.Forms.TextBox()
        Me.RefferalsLabel = New System.Windows.Forms.Label()
        Me.RefferalsTextBox = New System.Windows.Forms.TextBox()
        EmployeeIsInactiveCheckBox = New System.Windows.Forms.CheckBox()
        CType(Me.EmployeeItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'EmployeeIsInactiveCheckBox
        '
        EmployeeIsInactiveCheckBox.AutoSize = True
        EmployeeIsInactiveCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.EmployeeItemBindingSource, "EmployeeIsInactive", True))
        EmployeeIsInactiveCheckBox.Location = New System.Drawing.Point(431, 276)
        EmployeeIsInactiveCheckBox.Name = "EmployeeIsInactiveCheckBox"
        EmployeeIsInactiveCheckBox.Size = New System.Drawing.Size(15, 14)
        EmployeeIsInactiveCheckBox.TabIndex = 108
        EmployeeIsInactiveCheckBox.UseVisualStyleBackColor = True
        '
        'EmployeeItemBindingSource
        '
        Me.EmployeeItemBindingSource.DataSource = GetType(MelvatoOnlineWebService.EmployeeItem)
        '
        'CountryLabel
        '
        Me.CountryLabel.AutoSize = True
        Me.CountryLabel.Location = New System.Drawing.Point(379, 67)
        Me.CountryLabel.Name = "CountryLabel"
        Me.CountryLabel.Size = New System.Drawing.Size(46, 13)
        Me.CountryLabel.TabIndex = 55
        Me.CountryLabel.Text = "Country:"
        '
        'CountryTextBox
        '
        Me.CountryTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeItemBindingSource, "Country", True))
        Me.CountryTextBox.Location = New System.Drawing.Point(430, 64)
        Me.CountryTextBox.Name = "CountryTextBox"
        Me.CountryTextBox.Size = New System.Drawing.Size(200, 20)
        Me.CountryTextBox.TabIndex = 54
        '
        'Address2Label
        '
        Me.Address2Label.AutoSize = True
        Me.Address2Label.Location = New System.Drawing.Point(368, 41)
        Me.Address2Label.Name = "Address2Label"
        Me.Address2Label.Size = New System.Drawing.Size(57, 13)
        Me.Address2Label.TabIndex = 59
        Me.Address2Label.Text = "Address 2:"
        '
        'Address2TextBox
        '
        Me.Address2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeItemBindingSource, "Address2", True))
        Me.Address2TextBox.Location = New System.Drawing.Point(430, 38)
        Me.Address2TextBox.Name = "Address2TextBox"
        Me.Address2TextBox.Size = New System.Drawing.Size(200, 20)
        Me.Address2TextBox.TabIndex = 58
        '
        'Address1Label
        '
        Me.Address1Label.AutoSize = True
        Me.Address1Label.Location = New System.Drawing.Point(368, 15)
        Me.Address1Label.Name = "Address1Label"
        Me.Address1Label.Size = New System.Drawing.Size(57, 13)
        Me.Address1Label.TabIndex = 63
        Me.Address1Label.Text = "Address 1:"
        '
        'Address1TextBox
        '
        Me.Address1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeItemBindingSource, "Address1", True))
        Me.Address1TextBox.Location = New System.Drawing.Point(430, 12)
        Me.Address1TextBox.Name = "Address1TextBox"
        Me.Address1TextBox.Size = New System.Drawing.Size(200, 20)
        Me.Address1TextBox.TabIndex = 62
        '
        'NameLabel
        '
        Me.NameLabel.AutoSize = True
        Me.NameLabel.Location = New System.Drawing.Point(55, 15)
        Me.NameLabel.Name = "NameLabel"
        Me.NameLabel.Size = New System.Drawing.Size(38, 13)
        Me.NameLabel.TabIndex = 61
        Me.NameLabel.Text = "Name:"
        '
        'NameTextBox
        '
        Me.NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeItemBindingSource, "Name", True))
        Me.NameTextBox.Location = New System.Drawing.Point(99, 12)
        Me.NameTextBox.Name = "NameTextBox"
        Me.NameTextBox.Size = New System.Drawing.Size(200, 20)
        Me.NameTextBox.TabIndex = 60
        '
        'TaxIDLabel
        '
        Me.TaxIDLabel.AutoSize = True
        Me.TaxIDLabel.Location = New System.Drawing.Point(383, 171)
        Me.TaxIDLabel.Name = "TaxIDLabel"
        Me.TaxIDLabel.Size = New System.Drawing.Size(42, 13)
        Me.TaxIDLabel.TabIndex = 75
        Me.TaxIDLabel.Text = "Tax ID:"
        '
        'TaxIDTextBox
        '
        Me.TaxIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeItemBindingSource, "TaxId", True))
        Me.TaxIDTextBox.Location = New System.Drawing.Point(430, 168)
        Me.TaxIDTextBox.Name = "TaxIDTextBox"
        Me.TaxIDTextBox.Size = New System.Drawing.Size(200, 20)
        Me.TaxIDTextBox.TabIndex = 74
        '
        'InitialLabel
        '
        Me.InitialLabel.AutoSize = True
        Me.InitialLabel.Location = New System.Drawing.Point(59, 197)
        Me.InitialLabel.Name = "InitialLabel"
        Me.InitialLabel.Size = New System.Drawing.Size(34, 13)
        Me.InitialLabel.TabIndex = 77
        Me.InitialLabel.Text = "Initial:"
        '
        'InitialTextBox
        '
        Me.InitialTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeItemBindingSource, "Initial", True))
        Me.InitialTextBox.Location = New System.Drawing.Point(99, 194)
        Me.InitialTextBox.Name = "InitialTextBox"
        Me.InitialTextBox.Size = New System.Drawing.Size(200, 20)
        Me.InitialTextBox.TabIndex = 76
        '
        'LastNameLabel
        '
        Me.LastNameLabel.AutoSize = True
        Me.LastNameLabel.Location = New System.Drawing.Point(32, 171)
        Me.LastNameLabel.Name = "LastNameLabel"
        Me.LastNameLabel.Size = New System.Drawing.Size(61, 13)
        Me.LastNameLabel.TabIndex = 81
        Me.LastNameLabel.Text = "Last Name:"
        '
        'LastNameTextBox
        '
        Me.LastNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeItemBindingSource, "LastName", True))
        Me.LastNameTextBox.Location = New System.Drawing.Point(99, 168)
        Me.LastNameTextBox.Name = "LastNameTextBox"
        Me.LastNameTextBox.Size = New System.Drawing.Size(200, 20)
        Me.LastNameTextBox.TabIndex = 80
        '
        'FirstNameLabel
        '
        Me.FirstNameLabel.AutoSize = True
        Me.FirstNameLabel.Location = New System.Drawing.Point(33, 142)
        Me.FirstNameLabel.Name = "FirstNameLabel"
        Me.FirstNameLabel.Size = New System.Drawing.Size(60, 13)
        Me.FirstNameLabel.TabIndex = 85
        Me.FirstNameLabel.Text = "First Name:"
        '
        'FirstNameTextBox
        '
        Me.FirstNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeItemBindingSource, "FirstName", True))
        Me.FirstNameTextBox.Location = New System.Drawing.Point(99, 142)
        Me.FirstNameTextBox.Name = "FirstNameTextBox"
        Me.FirstNameTextBox.Size = New System.Drawing.Size(200, 20)
        Me.FirstNameTextBox.TabIndex = 84
        '
        'ZipLabel
        '
        Me.ZipLabel.AutoSize = True
        Me.ZipLabel.Location = New System.Drawing.Point(400, 145)
        Me.ZipLabel.Name = "ZipLabel"
        Me.ZipLabel.Size = New System.Drawing.Size(25, 13)
        Me.ZipLabel.TabIndex = 91
        Me.ZipLabel.Text = "Zip:"
        '
        'ZipTextBox
        '
        Me.ZipTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeItemBindingSource, "Zip", True))
        Me.ZipTextBox.Location = New System.Drawing.Point(430, 142)
        Me.ZipTextBox.Name = "ZipTextBox"
        Me.ZipTextBox.Size = New System.Drawing.Size(200, 20)
        Me.ZipTextBox.TabIndex = 90
        '
        'PhoneLabel
        '
        Me.PhoneLabel.AutoSize = True
        Me.PhoneLabel.Location = New System.Drawing.Point(52, 93)
        Me.PhoneLabel.Name = "PhoneLabel"
        Me.PhoneLabel.Size = New System.Drawing.Size(41, 13)
        Me.PhoneLabel.TabIndex = 89
        Me.PhoneLabel.Text = "Phone:"
        '
        'PhoneTextBox
        '
        Me.PhoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeItemBindingSource, "Phone", True))
        Me.PhoneTextBox.Location = New System.Drawing.Point(99, 90)
        Me.PhoneTextBox.Name = "PhoneTextBox"
        Me.PhoneTextBox.Size = New System.Drawing.Size(200, 20)
        Me.PhoneTextBox.TabIndex = 88
        '
        'CityLabel
        '
        Me.CityLabel.AutoSize = True
        Me.CityLabel.Location = New System.Drawing.Point(398, 119)
        Me.CityLabel.Name = "CityLabel"
        Me.CityLabel.Size = New System.Drawing.Size(27, 13)
        Me.CityLabel.TabIndex = 95
        Me.CityLabel.Text = "City:"
        '
        'CityTextBox
        '
        Me.CityTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeItemBindingSource, "City", True))
        Me.CityTextBox.Location = New System.Drawing.Point(430, 116)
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
        Me.Mr_MsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeItemBindingSource, "Mr_ms", True))
        Me.Mr_MsTextBox.Location = New System.Drawing.Point(99, 116)
        Me.Mr_MsTextBox.Name = "Mr_MsTextBox"
        Me.Mr_MsTextBox.Size = New System.Drawing.Size(200, 20)
        Me.Mr_MsTextBox.TabIndex = 92
        '
        'StateLabel
        '
        Me.StateLabel.AutoSize = True
        Me.StateLabel.Location = New System.Drawing.Point(390, 93)
        Me.StateLabel.Name = "StateLabel"
        Me.StateLabel.Size = New System.Drawing.Size(35, 13)
        Me.StateLabel.TabIndex = 99
        Me.StateLabel.Text = "State:"
        '
        'StateTextBox
        '
        Me.StateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeItemBindingSource, "State", True))
        Me.StateTextBox.Location = New System.Drawing.Point(430, 90)
        Me.StateTextBox.Name = "StateTextBox"
        Me.StateTextBox.Size = New System.Drawing.Size(200, 20)
        Me.StateTextBox.TabIndex = 98
        '
        'EmailLabel
        '
        Me.EmailLabel.AutoSize = True
        Me.EmailLabel.Location = New System.Drawing.Point(58, 41)
        Me.EmailLabel.Name = "EmailLabel"
        Me.EmailLabel.Size = New System.Drawing.Size(35, 13)
        Me.EmailLabel.TabIndex = 97
        Me.EmailLabel.Text = "Email:"
        '
        'EmailTextBox
        '
        Me.EmailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeItemBindingSource, "Email", True))
        Me.EmailTextBox.Location = New System.Drawing.Point(99, 38)
        Me.EmailTextBox.Name = "EmailTextBox"
        Me.EmailTextBox.Size = New System.Drawing.Size(200, 20)
        Me.EmailTextBox.TabIndex = 96
        '
        'SalesmanIDLabel
        '
        Me.SalesmanIDLabel.AutoSize = True
        Me.SalesmanIDLabel.Location = New System.Drawing.Point(23, 276)
        Me.SalesmanIDLabel.Name = "SalesmanIDLabel"
        Me.SalesmanIDLabel.Size = New System.Drawing.Size(70, 13)
        Me.SalesmanIDLabel.TabIndex = 101
        Me.SalesmanIDLabel.Text = "Salesman ID:"
        '
        'SalesmanIDTextBox
        '
        Me.SalesmanIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeItemBindingSource, "SalesmanId", True))
        Me.SalesmanIDTextBox.Location = New System.Drawing.Point(99, 273)
        Me.SalesmanIDTextBox.Name = "SalesmanIDTextBox"
        Me.SalesmanIDTextBox.Size = New System.Drawing.Size(200, 20)
        Me.SalesmanIDTextBox.TabIndex = 100
        '
        'CommissionRateLabel
        '
        Me.CommissionRateLabel.AutoSize = True
        Me.CommissionRateLabel.Location = New System.Drawing.Point(2, 250)
        Me.CommissionRateLabel.Name = "CommissionRateLabel"
        Me.CommissionRateLabel.Size = New System.Drawing.Size(91, 13)
        Me.CommissionRateLabel.TabIndex = 107
        Me.CommissionRateLabel.Text = "Commission Rate:"
        '
        'CommissionRateTextBox
        '
        Me.CommissionRateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeItemBindingSource, "CommissionRate", True) With {.FormattingEnabled = True, .FormatString = "0.00"})
        Me.CommissionRateTextBox.Location = New System.Drawing.Point(99, 247)
        Me.CommissionRateTextBox.Name = "CommissionRateTextBox"
        Me.CommissionRateTextBox.Size = New System.Drawing.Size(200, 20)
        Me.CommissionRateTextBox.TabIndex = 106
        '
        'EmployeeIsInactiveLabel
        '
        Me.EmployeeIsInactiveLabel.AutoSize = True
        Me.EmployeeIsInactiveLabel.Location = New System.Drawing.Point(320, 276)
        Me.EmployeeIsInactiveLabel.Name = "EmployeeIsInactiveLabel"
        Me.EmployeeIsInactiveLabel.Size = New System.Drawing.Size(106, 13)
        Me.EmployeeIsInactiveLabel.TabIndex = 109
        Me.EmployeeIsInactiveLabel.Text = "Employee is inactive:"
        '
        'AccountComboBox
        '
        Me.AccountComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.EmployeeItemBindingSource, "Account", True))
        Me.AccountComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AccountComboBox.FormattingEnabled = True
        Me.AccountComboBox.Location = New System.Drawing.Point(99, 220)
        Me.AccountComboBox.Name = "AccountComboBox"
        Me.AccountComboBox.Size = New System.Drawing.Size(200, 21)
        Me.AccountComboBox.TabIndex = 117
        '
        'AccountLabel
        '
        Me.AccountLabel.AutoSize = True
        Me.AccountLabel.Location = New System.Drawing.Point(43, 223)
        Me.AccountLabel.Name = "AccountLabel"
        Me.AccountLabel.Size = New System.Drawing.Size(50, 13)
        Me.AccountLabel.TabIndex = 116
        Me.AccountLabel.Text = "Account:"
        '
        'CommissionLabel
        '
        Me.CommissionLabel.AutoSize = True
        Me.CommissionLabel.Location = New System.Drawing.Point(354, 250)
        Me.CommissionLabel.Name = "CommissionLabel"
        Me.CommissionLabel.Size = New System.Drawing.Size(65, 13)
        Me.CommissionLabel.TabIndex = 121
        Me.CommissionLabel.Text = "Commission:"
        '
        'CommissionCheckBox
        '
        Me.CommissionCheckBox.AutoSize = True
        Me.CommissionCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.EmployeeItemBindingSource, "Commission", True))
        Me.CommissionCheckBox.Location = New System.Drawing.Point(431, 251)
        Me.CommissionCheckBox.Name = "CommissionCheckBox"
        Me.CommissionCheckBox.Size = New System.Drawing.Size(15, 14)
        Me.CommissionCheckBox.TabIndex = 120
        Me.CommissionCheckBox.UseVisualStyleBackColor = True
        '
        'ErrorProvider
        '
        Me.ErrorProvider.ContainerControl = Me
        '
        'InitialsLabel
        '
        Me.InitialsLabel.AutoSize = True
        Me.InitialsLabel.Location = New System.Drawing.Point(54, 67)
        Me.InitialsLabel.Name = "InitialsLabel"
        Me.InitialsLabel.Size = New System.Drawing.Size(39, 13)
        Me.InitialsLabel.TabIndex = 125
        Me.InitialsLabel.Text = "Initials:"
        '
        'InitialsTextBox
        '
        Me.InitialsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeItemBindingSource, "Initials", True))
        Me.InitialsTextBox.Location = New System.Drawing.Point(99, 64)
        Me.InitialsTextBox.Name = "InitialsTextBox"
        Me.InitialsTextBox.Size = New System.Drawing.Size(200, 20)
        Me.InitialsTextBox.TabIndex = 124
        '
        'RefferalsLabel
        '
        Me.RefferalsLabel.AutoSize = True
        Me.RefferalsLabel.Location = New System.Drawing.Point(373, 197)
        Me.RefferalsLabel.Name = "RefferalsLabel"
        Me.RefferalsLabel.Size = New System.Drawing.Size(52, 13)
        Me.RefferalsLabel.TabIndex = 127
        Me.RefferalsLabel.Text = "Refferals:"
        '
        'RefferalsTextBox
        '
        Me.RefferalsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeItemBindingSource, "Referals", True))
        Me.RefferalsTextBox.Location = New System.Drawing.Point(430, 194)
        Me.RefferalsTextBox.Name = "RefferalsTextBox"
        Me.RefferalsTextBox.Size = New System.Drawing.Size(200, 20)
        Me.RefferalsTextBox.TabIndex = 126
        '
        'SetupEmployeeForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(652, 401)
        Me.Controls.Add(Me.RefferalsLabel)
        Me.Controls.Add(Me.RefferalsTextBox)
        Me.Controls.Add(Me.InitialsLabel)
        Me.Controls.Add(Me.InitialsTextBox)
        Me.Controls.Add(Me.CommissionLabel)
        Me.Controls.Add(Me.CommissionCheckBox)
        Me.Controls.Add(Me.AccountComboBox)
        Me.Controls.Add(Me.AccountLabel)
        Me.Controls.Add(Me.EmployeeIsInactiveLabel)
        Me.Controls.Add(EmployeeIsInactiveCheckBox)
        Me.Controls.Add(Me.CommissionRateLabel)
        Me.Controls.Add(Me.CommissionRateTextBox)
        Me.Controls.Add(Me.SalesmanIDLabel)
        Me.Controls.Add(Me.SalesmanIDTextBox)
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
        Me.Controls.Add(Me.FirstNameLabel)
        Me.Controls.Add(Me.FirstNameTextBox)
        Me.Controls.Add(Me.LastNameLabel)
        Me.Controls.Add(Me.LastNameTextBox)
        Me.Controls.Add(Me.InitialLabel)
        Me.Controls.Add(Me.InitialTextBox)
        Me.Controls.Add(Me.TaxIDLabel)
        Me.Controls.Add(Me.TaxIDTextBox)
        Me.Controls.Add(Me.Address1Label)
        Me.Controls.Add(Me.Address1TextBox)
        Me.Controls.Add(Me.NameLabel)
        Me.Controls.Add(Me.NameTextBox)
        Me.Controls.Add(Me.Address2Label)
        Me.Controls.Add(Me.Address2TextBox)
        Me.Controls.Add(Me.CountryLabel)
        Me.Controls.Add(Me.CountryTextBox)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "SetupEmployeeForm"
        Me.Tag = "SetupEmployeeForm"
        Me.Text = "Employee"
        CType(Me.EmployeeItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CountryLabel As System.Windows.Forms.Label
    Friend WithEvents CountryTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Address2Label As System.Windows.Forms.Label
    Friend WithEvents Address2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Address1Label As System.Windows.Forms.Label
    Friend WithEvents Address1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents NameLabel As System.Windows.Forms.Label
    Friend WithEvents NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TaxIDLabel As System.Windows.Forms.Label
    Friend WithEvents TaxIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents InitialLabel As System.Windows.Forms.Label
    Friend WithEvents InitialTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LastNameLabel As System.Windows.Forms.Label
    Friend WithEvents LastNameTextBox As System.Windows.Forms.TextBox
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
    Friend WithEvents SalesmanIDLabel As System.Windows.Forms.Label
    Friend WithEvents SalesmanIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CommissionRateLabel As System.Windows.Forms.Label
    Friend WithEvents CommissionRateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EmployeeIsInactiveLabel As System.Windows.Forms.Label
    Friend WithEvents AccountComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents AccountLabel As System.Windows.Forms.Label
    Friend WithEvents CommissionLabel As System.Windows.Forms.Label
    Friend WithEvents CommissionCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents InitialsLabel As System.Windows.Forms.Label
    Friend WithEvents InitialsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EmployeeItemBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RefferalsLabel As System.Windows.Forms.Label
    Friend WithEvents RefferalsTextBox As System.Windows.Forms.TextBox
End Class
