<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GLFindTransactionForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GLFindTransactionForm))
        Me.ErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.FindTransactionTabControl = New System.Windows.Forms.TabControl
        Me.GeneralTabPage = New System.Windows.Forms.TabPage
        Me.GeneralSubmitButton = New System.Windows.Forms.Button
        Me.ClearedPanel = New System.Windows.Forms.Panel
        Me.NoRadioButton = New System.Windows.Forms.RadioButton
        Me.YesRadioButton = New System.Windows.Forms.RadioButton
        Me.EitherRadioButton = New System.Windows.Forms.RadioButton
        Me.ClearedLabel = New System.Windows.Forms.Label
        Me.NumberPanel = New System.Windows.Forms.Panel
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.ToNumberTextBox = New System.Windows.Forms.TextBox
        Me.FromNumberTextBox = New System.Windows.Forms.TextBox
        Me.BetweenNumberRadioButton = New System.Windows.Forms.RadioButton
        Me.AnyNumberRadioButton = New System.Windows.Forms.RadioButton
        Me.NumberLabel = New System.Windows.Forms.Label
        Me.MemoPanel = New System.Windows.Forms.Panel
        Me.ContainsMemoRadioButton = New System.Windows.Forms.RadioButton
        Me.IsMemoRadioButton = New System.Windows.Forms.RadioButton
        Me.AnyMemoRadioButton = New System.Windows.Forms.RadioButton
        Me.MemoLabel = New System.Windows.Forms.Label
        Me.MemoTextBox = New System.Windows.Forms.TextBox
        Me.DatePanel = New System.Windows.Forms.Panel
        Me.ToLabel = New System.Windows.Forms.Label
        Me.FromLabel = New System.Windows.Forms.Label
        Me.FromToDateRadioButton = New System.Windows.Forms.RadioButton
        Me.EqualDateRadioButton = New System.Windows.Forms.RadioButton
        Me.AnyDateRadioButton = New System.Windows.Forms.RadioButton
        Me.ToDateDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.FromDateDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.DateLabel = New System.Windows.Forms.Label
        Me.EqualDateDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.AmountPanel = New System.Windows.Forms.Panel
        Me.MoreRadioButton = New System.Windows.Forms.RadioButton
        Me.LessRadioButton = New System.Windows.Forms.RadioButton
        Me.EqualRadioButton = New System.Windows.Forms.RadioButton
        Me.AnyRadioButton = New System.Windows.Forms.RadioButton
        Me.AmountLabel = New System.Windows.Forms.Label
        Me.AmountTextBox = New System.Windows.Forms.TextBox
        Me.ClassComboBox = New System.Windows.Forms.ComboBox
        Me.ClassLabel = New System.Windows.Forms.Label
        Me.ItemComboBox = New System.Windows.Forms.ComboBox
        Me.ItemLabel = New System.Windows.Forms.Label
        Me.NameLabel = New System.Windows.Forms.Label
        Me.NameTextBox = New System.Windows.Forms.TextBox
        Me.TransactionTypeComboBox = New System.Windows.Forms.ComboBox
        Me.TransactionTypeLabel = New System.Windows.Forms.Label
        Me.AccountLabel = New System.Windows.Forms.Label
        Me.AccountTextBox = New System.Windows.Forms.TextBox
        Me.BillingTabPage = New System.Windows.Forms.TabPage
        Me.BillingSubmitButton = New System.Windows.Forms.Button
        Me.ShipDatePanel = New System.Windows.Forms.Panel
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.FromToShipDateRadioButton = New System.Windows.Forms.RadioButton
        Me.EqualShipDateRadioButton = New System.Windows.Forms.RadioButton
        Me.AnyShipDateRadioButton = New System.Windows.Forms.RadioButton
        Me.ToShipDateDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.FromShipDateDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.ShipDateLabel = New System.Windows.Forms.Label
        Me.EqualShipDateDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.VendorTypeComboBox = New System.Windows.Forms.ComboBox
        Me.VendorTypeLabel = New System.Windows.Forms.Label
        Me.CustomerTypeComboBox = New System.Windows.Forms.ComboBox
        Me.CustomerTypeLabel = New System.Windows.Forms.Label
        Me.TermsComboBox = New System.Windows.Forms.ComboBox
        Me.TermsLabel = New System.Windows.Forms.Label
        Me.PaymentMethodComboBox = New System.Windows.Forms.ComboBox
        Me.PaymentMethodLabel = New System.Windows.Forms.Label
        Me.ReceivedPanel = New System.Windows.Forms.Panel
        Me.NoReceivedRadioButton = New System.Windows.Forms.RadioButton
        Me.YesReceivedRadioButton = New System.Windows.Forms.RadioButton
        Me.EitherReceivedRadioButton = New System.Windows.Forms.RadioButton
        Me.ReceivedLabel = New System.Windows.Forms.Label
        Me.PaidStatusPanel = New System.Windows.Forms.Panel
        Me.OpenPaidStatusRadioButton = New System.Windows.Forms.RadioButton
        Me.ClosedPaidStatusRadioButton = New System.Windows.Forms.RadioButton
        Me.EitherPaidStatusRadioButton = New System.Windows.Forms.RadioButton
        Me.PaidStatusLabel = New System.Windows.Forms.Label
        Me.PONumberPanel = New System.Windows.Forms.Panel
        Me.ToPONumberLabel = New System.Windows.Forms.Label
        Me.FromPONumberLabel = New System.Windows.Forms.Label
        Me.ToPONumberTextBox = New System.Windows.Forms.TextBox
        Me.FromPONumberTextBox = New System.Windows.Forms.TextBox
        Me.BetweenPONumberRadioButton = New System.Windows.Forms.RadioButton
        Me.AnyPONumberRadioButton = New System.Windows.Forms.RadioButton
        Me.PONumberLabel = New System.Windows.Forms.Label
        Me.DueDatePanel = New System.Windows.Forms.Panel
        Me.ToDueDateLabel = New System.Windows.Forms.Label
        Me.FromDueDateLabel = New System.Windows.Forms.Label
        Me.FromToDueDateRadioButton = New System.Windows.Forms.RadioButton
        Me.EqualDueDateRadioButton = New System.Windows.Forms.RadioButton
        Me.AnyDueDateRadioButton = New System.Windows.Forms.RadioButton
        Me.ToDueDateDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.FromDueDateDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.DueDateLabel = New System.Windows.Forms.Label
        Me.EqualDueDateDateTimePicker = New System.Windows.Forms.DateTimePicker
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FindTransactionTabControl.SuspendLayout()
        Me.GeneralTabPage.SuspendLayout()
        Me.ClearedPanel.SuspendLayout()
        Me.NumberPanel.SuspendLayout()
        Me.MemoPanel.SuspendLayout()
        Me.DatePanel.SuspendLayout()
        Me.AmountPanel.SuspendLayout()
        Me.BillingTabPage.SuspendLayout()
        Me.ShipDatePanel.SuspendLayout()
        Me.ReceivedPanel.SuspendLayout()
        Me.PaidStatusPanel.SuspendLayout()
        Me.PONumberPanel.SuspendLayout()
        Me.DueDatePanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'ErrorProvider
        '
        Me.ErrorProvider.ContainerControl = Me
        '
        'FindTransactionTabControl
        '
        Me.FindTransactionTabControl.Controls.Add(Me.GeneralTabPage)
        Me.FindTransactionTabControl.Controls.Add(Me.BillingTabPage)
        Me.FindTransactionTabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FindTransactionTabControl.Location = New System.Drawing.Point(0, 0)
        Me.FindTransactionTabControl.Name = "FindTransactionTabControl"
        Me.FindTransactionTabControl.SelectedIndex = 0
        Me.FindTransactionTabControl.Size = New System.Drawing.Size(652, 410)
        Me.FindTransactionTabControl.TabIndex = 149
        '
        'GeneralTabPage
        '
        Me.GeneralTabPage.Controls.Add(Me.GeneralSubmitButton)
        Me.GeneralTabPage.Controls.Add(Me.ClearedPanel)
        Me.GeneralTabPage.Controls.Add(Me.NumberPanel)
        Me.GeneralTabPage.Controls.Add(Me.MemoPanel)
        Me.GeneralTabPage.Controls.Add(Me.DatePanel)
        Me.GeneralTabPage.Controls.Add(Me.AmountPanel)
        Me.GeneralTabPage.Controls.Add(Me.ClassComboBox)
        Me.GeneralTabPage.Controls.Add(Me.ClassLabel)
        Me.GeneralTabPage.Controls.Add(Me.ItemComboBox)
        Me.GeneralTabPage.Controls.Add(Me.ItemLabel)
        Me.GeneralTabPage.Controls.Add(Me.NameLabel)
        Me.GeneralTabPage.Controls.Add(Me.NameTextBox)
        Me.GeneralTabPage.Controls.Add(Me.TransactionTypeComboBox)
        Me.GeneralTabPage.Controls.Add(Me.TransactionTypeLabel)
        Me.GeneralTabPage.Controls.Add(Me.AccountLabel)
        Me.GeneralTabPage.Controls.Add(Me.AccountTextBox)
        Me.GeneralTabPage.Location = New System.Drawing.Point(4, 22)
        Me.GeneralTabPage.Name = "GeneralTabPage"
        Me.GeneralTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.GeneralTabPage.Size = New System.Drawing.Size(644, 384)
        Me.GeneralTabPage.TabIndex = 0
        Me.GeneralTabPage.Text = "General"
        Me.GeneralTabPage.UseVisualStyleBackColor = True
        '
        'GeneralSubmitButton
        '
        Me.GeneralSubmitButton.Location = New System.Drawing.Point(8, 353)
        Me.GeneralSubmitButton.Name = "GeneralSubmitButton"
        Me.GeneralSubmitButton.Size = New System.Drawing.Size(90, 23)
        Me.GeneralSubmitButton.TabIndex = 166
        Me.GeneralSubmitButton.Text = "Submit"
        Me.GeneralSubmitButton.UseVisualStyleBackColor = True
        '
        'ClearedPanel
        '
        Me.ClearedPanel.Controls.Add(Me.NoRadioButton)
        Me.ClearedPanel.Controls.Add(Me.YesRadioButton)
        Me.ClearedPanel.Controls.Add(Me.EitherRadioButton)
        Me.ClearedPanel.Controls.Add(Me.ClearedLabel)
        Me.ClearedPanel.Location = New System.Drawing.Point(338, 309)
        Me.ClearedPanel.Name = "ClearedPanel"
        Me.ClearedPanel.Size = New System.Drawing.Size(306, 25)
        Me.ClearedPanel.TabIndex = 165
        '
        'NoRadioButton
        '
        Me.NoRadioButton.AutoSize = True
        Me.NoRadioButton.Location = New System.Drawing.Point(194, 3)
        Me.NoRadioButton.Name = "NoRadioButton"
        Me.NoRadioButton.Size = New System.Drawing.Size(39, 17)
        Me.NoRadioButton.TabIndex = 155
        Me.NoRadioButton.Text = "No"
        Me.NoRadioButton.UseVisualStyleBackColor = True
        '
        'YesRadioButton
        '
        Me.YesRadioButton.AutoSize = True
        Me.YesRadioButton.Location = New System.Drawing.Point(143, 4)
        Me.YesRadioButton.Name = "YesRadioButton"
        Me.YesRadioButton.Size = New System.Drawing.Size(43, 17)
        Me.YesRadioButton.TabIndex = 154
        Me.YesRadioButton.Text = "Yes"
        Me.YesRadioButton.UseVisualStyleBackColor = True
        '
        'EitherRadioButton
        '
        Me.EitherRadioButton.AutoSize = True
        Me.EitherRadioButton.Checked = True
        Me.EitherRadioButton.Location = New System.Drawing.Point(81, 4)
        Me.EitherRadioButton.Name = "EitherRadioButton"
        Me.EitherRadioButton.Size = New System.Drawing.Size(52, 17)
        Me.EitherRadioButton.TabIndex = 153
        Me.EitherRadioButton.TabStop = True
        Me.EitherRadioButton.Text = "Either"
        Me.EitherRadioButton.UseVisualStyleBackColor = True
        '
        'ClearedLabel
        '
        Me.ClearedLabel.AutoSize = True
        Me.ClearedLabel.Location = New System.Drawing.Point(25, 8)
        Me.ClearedLabel.Name = "ClearedLabel"
        Me.ClearedLabel.Size = New System.Drawing.Size(46, 13)
        Me.ClearedLabel.TabIndex = 152
        Me.ClearedLabel.Text = "Cleared:"
        '
        'NumberPanel
        '
        Me.NumberPanel.Controls.Add(Me.Label2)
        Me.NumberPanel.Controls.Add(Me.Label1)
        Me.NumberPanel.Controls.Add(Me.ToNumberTextBox)
        Me.NumberPanel.Controls.Add(Me.FromNumberTextBox)
        Me.NumberPanel.Controls.Add(Me.BetweenNumberRadioButton)
        Me.NumberPanel.Controls.Add(Me.AnyNumberRadioButton)
        Me.NumberPanel.Controls.Add(Me.NumberLabel)
        Me.NumberPanel.Location = New System.Drawing.Point(338, 228)
        Me.NumberPanel.Name = "NumberPanel"
        Me.NumberPanel.Size = New System.Drawing.Size(306, 75)
        Me.NumberPanel.TabIndex = 164
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(170, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(23, 13)
        Me.Label2.TabIndex = 162
        Me.Label2.Text = "To:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(160, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(33, 13)
        Me.Label1.TabIndex = 161
        Me.Label1.Text = "From:"
        '
        'ToNumberTextBox
        '
        Me.ToNumberTextBox.Location = New System.Drawing.Point(199, 53)
        Me.ToNumberTextBox.Name = "ToNumberTextBox"
        Me.ToNumberTextBox.Size = New System.Drawing.Size(82, 20)
        Me.ToNumberTextBox.TabIndex = 160
        '
        'FromNumberTextBox
        '
        Me.FromNumberTextBox.Location = New System.Drawing.Point(199, 27)
        Me.FromNumberTextBox.Name = "FromNumberTextBox"
        Me.FromNumberTextBox.Size = New System.Drawing.Size(82, 20)
        Me.FromNumberTextBox.TabIndex = 159
        '
        'BetweenNumberRadioButton
        '
        Me.BetweenNumberRadioButton.AutoSize = True
        Me.BetweenNumberRadioButton.Location = New System.Drawing.Point(81, 28)
        Me.BetweenNumberRadioButton.Name = "BetweenNumberRadioButton"
        Me.BetweenNumberRadioButton.Size = New System.Drawing.Size(67, 17)
        Me.BetweenNumberRadioButton.TabIndex = 158
        Me.BetweenNumberRadioButton.Text = "Between"
        Me.BetweenNumberRadioButton.UseVisualStyleBackColor = True
        '
        'AnyNumberRadioButton
        '
        Me.AnyNumberRadioButton.AutoSize = True
        Me.AnyNumberRadioButton.Checked = True
        Me.AnyNumberRadioButton.Location = New System.Drawing.Point(81, 5)
        Me.AnyNumberRadioButton.Name = "AnyNumberRadioButton"
        Me.AnyNumberRadioButton.Size = New System.Drawing.Size(43, 17)
        Me.AnyNumberRadioButton.TabIndex = 157
        Me.AnyNumberRadioButton.TabStop = True
        Me.AnyNumberRadioButton.Text = "Any"
        Me.AnyNumberRadioButton.UseVisualStyleBackColor = True
        '
        'NumberLabel
        '
        Me.NumberLabel.AutoSize = True
        Me.NumberLabel.Location = New System.Drawing.Point(28, 30)
        Me.NumberLabel.Name = "NumberLabel"
        Me.NumberLabel.Size = New System.Drawing.Size(47, 13)
        Me.NumberLabel.TabIndex = 154
        Me.NumberLabel.Text = "Number:"
        '
        'MemoPanel
        '
        Me.MemoPanel.Controls.Add(Me.ContainsMemoRadioButton)
        Me.MemoPanel.Controls.Add(Me.IsMemoRadioButton)
        Me.MemoPanel.Controls.Add(Me.AnyMemoRadioButton)
        Me.MemoPanel.Controls.Add(Me.MemoLabel)
        Me.MemoPanel.Controls.Add(Me.MemoTextBox)
        Me.MemoPanel.Location = New System.Drawing.Point(338, 176)
        Me.MemoPanel.Name = "MemoPanel"
        Me.MemoPanel.Size = New System.Drawing.Size(306, 46)
        Me.MemoPanel.TabIndex = 163
        '
        'ContainsMemoRadioButton
        '
        Me.ContainsMemoRadioButton.AutoSize = True
        Me.ContainsMemoRadioButton.Location = New System.Drawing.Point(194, 3)
        Me.ContainsMemoRadioButton.Name = "ContainsMemoRadioButton"
        Me.ContainsMemoRadioButton.Size = New System.Drawing.Size(66, 17)
        Me.ContainsMemoRadioButton.TabIndex = 155
        Me.ContainsMemoRadioButton.Text = "Contains"
        Me.ContainsMemoRadioButton.UseVisualStyleBackColor = True
        '
        'IsMemoRadioButton
        '
        Me.IsMemoRadioButton.AutoSize = True
        Me.IsMemoRadioButton.Location = New System.Drawing.Point(143, 4)
        Me.IsMemoRadioButton.Name = "IsMemoRadioButton"
        Me.IsMemoRadioButton.Size = New System.Drawing.Size(33, 17)
        Me.IsMemoRadioButton.TabIndex = 154
        Me.IsMemoRadioButton.Text = "Is"
        Me.IsMemoRadioButton.UseVisualStyleBackColor = True
        '
        'AnyMemoRadioButton
        '
        Me.AnyMemoRadioButton.AutoSize = True
        Me.AnyMemoRadioButton.Checked = True
        Me.AnyMemoRadioButton.Location = New System.Drawing.Point(81, 4)
        Me.AnyMemoRadioButton.Name = "AnyMemoRadioButton"
        Me.AnyMemoRadioButton.Size = New System.Drawing.Size(43, 17)
        Me.AnyMemoRadioButton.TabIndex = 153
        Me.AnyMemoRadioButton.TabStop = True
        Me.AnyMemoRadioButton.Text = "Any"
        Me.AnyMemoRadioButton.UseVisualStyleBackColor = True
        '
        'MemoLabel
        '
        Me.MemoLabel.AutoSize = True
        Me.MemoLabel.Location = New System.Drawing.Point(36, 28)
        Me.MemoLabel.Name = "MemoLabel"
        Me.MemoLabel.Size = New System.Drawing.Size(39, 13)
        Me.MemoLabel.TabIndex = 152
        Me.MemoLabel.Text = "Memo:"
        '
        'MemoTextBox
        '
        Me.MemoTextBox.Location = New System.Drawing.Point(81, 25)
        Me.MemoTextBox.Name = "MemoTextBox"
        Me.MemoTextBox.Size = New System.Drawing.Size(200, 20)
        Me.MemoTextBox.TabIndex = 151
        '
        'DatePanel
        '
        Me.DatePanel.Controls.Add(Me.ToLabel)
        Me.DatePanel.Controls.Add(Me.FromLabel)
        Me.DatePanel.Controls.Add(Me.FromToDateRadioButton)
        Me.DatePanel.Controls.Add(Me.EqualDateRadioButton)
        Me.DatePanel.Controls.Add(Me.AnyDateRadioButton)
        Me.DatePanel.Controls.Add(Me.ToDateDateTimePicker)
        Me.DatePanel.Controls.Add(Me.FromDateDateTimePicker)
        Me.DatePanel.Controls.Add(Me.DateLabel)
        Me.DatePanel.Controls.Add(Me.EqualDateDateTimePicker)
        Me.DatePanel.Location = New System.Drawing.Point(338, 70)
        Me.DatePanel.Name = "DatePanel"
        Me.DatePanel.Size = New System.Drawing.Size(306, 100)
        Me.DatePanel.TabIndex = 162
        '
        'ToLabel
        '
        Me.ToLabel.AutoSize = True
        Me.ToLabel.Location = New System.Drawing.Point(114, 81)
        Me.ToLabel.Name = "ToLabel"
        Me.ToLabel.Size = New System.Drawing.Size(23, 13)
        Me.ToLabel.TabIndex = 161
        Me.ToLabel.Text = "To:"
        '
        'FromLabel
        '
        Me.FromLabel.AutoSize = True
        Me.FromLabel.Location = New System.Drawing.Point(104, 53)
        Me.FromLabel.Name = "FromLabel"
        Me.FromLabel.Size = New System.Drawing.Size(33, 13)
        Me.FromLabel.TabIndex = 160
        Me.FromLabel.Text = "From:"
        '
        'FromToDateRadioButton
        '
        Me.FromToDateRadioButton.AutoSize = True
        Me.FromToDateRadioButton.Location = New System.Drawing.Point(81, 56)
        Me.FromToDateRadioButton.Name = "FromToDateRadioButton"
        Me.FromToDateRadioButton.Size = New System.Drawing.Size(14, 13)
        Me.FromToDateRadioButton.TabIndex = 159
        Me.FromToDateRadioButton.UseVisualStyleBackColor = True
        '
        'EqualDateRadioButton
        '
        Me.EqualDateRadioButton.AutoSize = True
        Me.EqualDateRadioButton.Location = New System.Drawing.Point(81, 28)
        Me.EqualDateRadioButton.Name = "EqualDateRadioButton"
        Me.EqualDateRadioButton.Size = New System.Drawing.Size(52, 17)
        Me.EqualDateRadioButton.TabIndex = 158
        Me.EqualDateRadioButton.Text = "Equal"
        Me.EqualDateRadioButton.UseVisualStyleBackColor = True
        '
        'AnyDateRadioButton
        '
        Me.AnyDateRadioButton.AutoSize = True
        Me.AnyDateRadioButton.Checked = True
        Me.AnyDateRadioButton.Location = New System.Drawing.Point(81, 5)
        Me.AnyDateRadioButton.Name = "AnyDateRadioButton"
        Me.AnyDateRadioButton.Size = New System.Drawing.Size(43, 17)
        Me.AnyDateRadioButton.TabIndex = 157
        Me.AnyDateRadioButton.TabStop = True
        Me.AnyDateRadioButton.Text = "Any"
        Me.AnyDateRadioButton.UseVisualStyleBackColor = True
        '
        'ToDateDateTimePicker
        '
        Me.ToDateDateTimePicker.CustomFormat = ""
        Me.ToDateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.ToDateDateTimePicker.Location = New System.Drawing.Point(143, 77)
        Me.ToDateDateTimePicker.Name = "ToDateDateTimePicker"
        Me.ToDateDateTimePicker.Size = New System.Drawing.Size(138, 20)
        Me.ToDateDateTimePicker.TabIndex = 156
        Me.ToDateDateTimePicker.Value = New Date(2007, 4, 16, 0, 0, 0, 0)
        '
        'FromDateDateTimePicker
        '
        Me.FromDateDateTimePicker.CustomFormat = ""
        Me.FromDateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.FromDateDateTimePicker.Location = New System.Drawing.Point(143, 49)
        Me.FromDateDateTimePicker.Name = "FromDateDateTimePicker"
        Me.FromDateDateTimePicker.Size = New System.Drawing.Size(138, 20)
        Me.FromDateDateTimePicker.TabIndex = 155
        Me.FromDateDateTimePicker.Value = New Date(2007, 4, 16, 0, 0, 0, 0)
        '
        'DateLabel
        '
        Me.DateLabel.AutoSize = True
        Me.DateLabel.Location = New System.Drawing.Point(38, 30)
        Me.DateLabel.Name = "DateLabel"
        Me.DateLabel.Size = New System.Drawing.Size(33, 13)
        Me.DateLabel.TabIndex = 154
        Me.DateLabel.Text = "Date:"
        '
        'EqualDateDateTimePicker
        '
        Me.EqualDateDateTimePicker.CustomFormat = ""
        Me.EqualDateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.EqualDateDateTimePicker.Location = New System.Drawing.Point(143, 23)
        Me.EqualDateDateTimePicker.Name = "EqualDateDateTimePicker"
        Me.EqualDateDateTimePicker.Size = New System.Drawing.Size(138, 20)
        Me.EqualDateDateTimePicker.TabIndex = 153
        Me.EqualDateDateTimePicker.Value = New Date(2007, 4, 16, 0, 0, 0, 0)
        '
        'AmountPanel
        '
        Me.AmountPanel.Controls.Add(Me.MoreRadioButton)
        Me.AmountPanel.Controls.Add(Me.LessRadioButton)
        Me.AmountPanel.Controls.Add(Me.EqualRadioButton)
        Me.AmountPanel.Controls.Add(Me.AnyRadioButton)
        Me.AmountPanel.Controls.Add(Me.AmountLabel)
        Me.AmountPanel.Controls.Add(Me.AmountTextBox)
        Me.AmountPanel.Location = New System.Drawing.Point(338, 19)
        Me.AmountPanel.Name = "AmountPanel"
        Me.AmountPanel.Size = New System.Drawing.Size(306, 46)
        Me.AmountPanel.TabIndex = 161
        '
        'MoreRadioButton
        '
        Me.MoreRadioButton.AutoSize = True
        Me.MoreRadioButton.Location = New System.Drawing.Point(250, 3)
        Me.MoreRadioButton.Name = "MoreRadioButton"
        Me.MoreRadioButton.Size = New System.Drawing.Size(31, 17)
        Me.MoreRadioButton.TabIndex = 156
        Me.MoreRadioButton.Text = ">"
        Me.MoreRadioButton.UseVisualStyleBackColor = True
        '
        'LessRadioButton
        '
        Me.LessRadioButton.AutoSize = True
        Me.LessRadioButton.Location = New System.Drawing.Point(194, 3)
        Me.LessRadioButton.Name = "LessRadioButton"
        Me.LessRadioButton.Size = New System.Drawing.Size(31, 17)
        Me.LessRadioButton.TabIndex = 155
        Me.LessRadioButton.Text = "<"
        Me.LessRadioButton.UseVisualStyleBackColor = True
        '
        'EqualRadioButton
        '
        Me.EqualRadioButton.AutoSize = True
        Me.EqualRadioButton.Location = New System.Drawing.Point(143, 4)
        Me.EqualRadioButton.Name = "EqualRadioButton"
        Me.EqualRadioButton.Size = New System.Drawing.Size(31, 17)
        Me.EqualRadioButton.TabIndex = 154
        Me.EqualRadioButton.Text = "="
        Me.EqualRadioButton.UseVisualStyleBackColor = True
        '
        'AnyRadioButton
        '
        Me.AnyRadioButton.AutoSize = True
        Me.AnyRadioButton.Checked = True
        Me.AnyRadioButton.Location = New System.Drawing.Point(81, 4)
        Me.AnyRadioButton.Name = "AnyRadioButton"
        Me.AnyRadioButton.Size = New System.Drawing.Size(43, 17)
        Me.AnyRadioButton.TabIndex = 153
        Me.AnyRadioButton.TabStop = True
        Me.AnyRadioButton.Text = "Any"
        Me.AnyRadioButton.UseVisualStyleBackColor = True
        '
        'AmountLabel
        '
        Me.AmountLabel.AutoSize = True
        Me.AmountLabel.Location = New System.Drawing.Point(25, 28)
        Me.AmountLabel.Name = "AmountLabel"
        Me.AmountLabel.Size = New System.Drawing.Size(46, 13)
        Me.AmountLabel.TabIndex = 152
        Me.AmountLabel.Text = "Amount:"
        '
        'AmountTextBox
        '
        Me.AmountTextBox.Location = New System.Drawing.Point(81, 25)
        Me.AmountTextBox.Name = "AmountTextBox"
        Me.AmountTextBox.Size = New System.Drawing.Size(200, 20)
        Me.AmountTextBox.TabIndex = 151
        '
        'ClassComboBox
        '
        Me.ClassComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ClassComboBox.FormattingEnabled = True
        Me.ClassComboBox.Location = New System.Drawing.Point(111, 127)
        Me.ClassComboBox.Name = "ClassComboBox"
        Me.ClassComboBox.Size = New System.Drawing.Size(200, 21)
        Me.ClassComboBox.TabIndex = 160
        '
        'ClassLabel
        '
        Me.ClassLabel.AutoSize = True
        Me.ClassLabel.Location = New System.Drawing.Point(70, 130)
        Me.ClassLabel.Name = "ClassLabel"
        Me.ClassLabel.Size = New System.Drawing.Size(35, 13)
        Me.ClassLabel.TabIndex = 159
        Me.ClassLabel.Text = "Class:"
        '
        'ItemComboBox
        '
        Me.ItemComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ItemComboBox.FormattingEnabled = True
        Me.ItemComboBox.Location = New System.Drawing.Point(111, 100)
        Me.ItemComboBox.Name = "ItemComboBox"
        Me.ItemComboBox.Size = New System.Drawing.Size(200, 21)
        Me.ItemComboBox.TabIndex = 158
        '
        'ItemLabel
        '
        Me.ItemLabel.AutoSize = True
        Me.ItemLabel.Location = New System.Drawing.Point(75, 103)
        Me.ItemLabel.Name = "ItemLabel"
        Me.ItemLabel.Size = New System.Drawing.Size(30, 13)
        Me.ItemLabel.TabIndex = 157
        Me.ItemLabel.Text = "Item:"
        '
        'NameLabel
        '
        Me.NameLabel.AutoSize = True
        Me.NameLabel.Location = New System.Drawing.Point(67, 77)
        Me.NameLabel.Name = "NameLabel"
        Me.NameLabel.Size = New System.Drawing.Size(38, 13)
        Me.NameLabel.TabIndex = 156
        Me.NameLabel.Text = "Name:"
        '
        'NameTextBox
        '
        Me.NameTextBox.Location = New System.Drawing.Point(111, 74)
        Me.NameTextBox.Name = "NameTextBox"
        Me.NameTextBox.Size = New System.Drawing.Size(200, 20)
        Me.NameTextBox.TabIndex = 155
        '
        'TransactionTypeComboBox
        '
        Me.TransactionTypeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TransactionTypeComboBox.FormattingEnabled = True
        Me.TransactionTypeComboBox.Location = New System.Drawing.Point(111, 44)
        Me.TransactionTypeComboBox.Name = "TransactionTypeComboBox"
        Me.TransactionTypeComboBox.Size = New System.Drawing.Size(200, 21)
        Me.TransactionTypeComboBox.TabIndex = 154
        '
        'TransactionTypeLabel
        '
        Me.TransactionTypeLabel.AutoSize = True
        Me.TransactionTypeLabel.Location = New System.Drawing.Point(12, 47)
        Me.TransactionTypeLabel.Name = "TransactionTypeLabel"
        Me.TransactionTypeLabel.Size = New System.Drawing.Size(93, 13)
        Me.TransactionTypeLabel.TabIndex = 153
        Me.TransactionTypeLabel.Text = "Transaction Type:"
        '
        'AccountLabel
        '
        Me.AccountLabel.AutoSize = True
        Me.AccountLabel.Location = New System.Drawing.Point(55, 22)
        Me.AccountLabel.Name = "AccountLabel"
        Me.AccountLabel.Size = New System.Drawing.Size(50, 13)
        Me.AccountLabel.TabIndex = 150
        Me.AccountLabel.Text = "Account:"
        '
        'AccountTextBox
        '
        Me.AccountTextBox.Location = New System.Drawing.Point(111, 19)
        Me.AccountTextBox.Name = "AccountTextBox"
        Me.AccountTextBox.Size = New System.Drawing.Size(200, 20)
        Me.AccountTextBox.TabIndex = 149
        '
        'BillingTabPage
        '
        Me.BillingTabPage.Controls.Add(Me.BillingSubmitButton)
        Me.BillingTabPage.Controls.Add(Me.ShipDatePanel)
        Me.BillingTabPage.Controls.Add(Me.VendorTypeComboBox)
        Me.BillingTabPage.Controls.Add(Me.VendorTypeLabel)
        Me.BillingTabPage.Controls.Add(Me.CustomerTypeComboBox)
        Me.BillingTabPage.Controls.Add(Me.CustomerTypeLabel)
        Me.BillingTabPage.Controls.Add(Me.TermsComboBox)
        Me.BillingTabPage.Controls.Add(Me.TermsLabel)
        Me.BillingTabPage.Controls.Add(Me.PaymentMethodComboBox)
        Me.BillingTabPage.Controls.Add(Me.PaymentMethodLabel)
        Me.BillingTabPage.Controls.Add(Me.ReceivedPanel)
        Me.BillingTabPage.Controls.Add(Me.PaidStatusPanel)
        Me.BillingTabPage.Controls.Add(Me.PONumberPanel)
        Me.BillingTabPage.Controls.Add(Me.DueDatePanel)
        Me.BillingTabPage.Location = New System.Drawing.Point(4, 22)
        Me.BillingTabPage.Name = "BillingTabPage"
        Me.BillingTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.BillingTabPage.Size = New System.Drawing.Size(644, 384)
        Me.BillingTabPage.TabIndex = 1
        Me.BillingTabPage.Text = "Billing"
        Me.BillingTabPage.UseVisualStyleBackColor = True
        '
        'BillingSubmitButton
        '
        Me.BillingSubmitButton.Location = New System.Drawing.Point(8, 353)
        Me.BillingSubmitButton.Name = "BillingSubmitButton"
        Me.BillingSubmitButton.Size = New System.Drawing.Size(90, 23)
        Me.BillingSubmitButton.TabIndex = 177
        Me.BillingSubmitButton.Text = "Submit"
        Me.BillingSubmitButton.UseVisualStyleBackColor = True
        '
        'ShipDatePanel
        '
        Me.ShipDatePanel.Controls.Add(Me.Label15)
        Me.ShipDatePanel.Controls.Add(Me.Label16)
        Me.ShipDatePanel.Controls.Add(Me.FromToShipDateRadioButton)
        Me.ShipDatePanel.Controls.Add(Me.EqualShipDateRadioButton)
        Me.ShipDatePanel.Controls.Add(Me.AnyShipDateRadioButton)
        Me.ShipDatePanel.Controls.Add(Me.ToShipDateDateTimePicker)
        Me.ShipDatePanel.Controls.Add(Me.FromShipDateDateTimePicker)
        Me.ShipDatePanel.Controls.Add(Me.ShipDateLabel)
        Me.ShipDatePanel.Controls.Add(Me.EqualShipDateDateTimePicker)
        Me.ShipDatePanel.Location = New System.Drawing.Point(331, 123)
        Me.ShipDatePanel.Name = "ShipDatePanel"
        Me.ShipDatePanel.Size = New System.Drawing.Size(306, 100)
        Me.ShipDatePanel.TabIndex = 176
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(114, 81)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(23, 13)
        Me.Label15.TabIndex = 161
        Me.Label15.Text = "To:"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(104, 53)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(33, 13)
        Me.Label16.TabIndex = 160
        Me.Label16.Text = "From:"
        '
        'FromToShipDateRadioButton
        '
        Me.FromToShipDateRadioButton.AutoSize = True
        Me.FromToShipDateRadioButton.Location = New System.Drawing.Point(81, 56)
        Me.FromToShipDateRadioButton.Name = "FromToShipDateRadioButton"
        Me.FromToShipDateRadioButton.Size = New System.Drawing.Size(14, 13)
        Me.FromToShipDateRadioButton.TabIndex = 159
        Me.FromToShipDateRadioButton.UseVisualStyleBackColor = True
        '
        'EqualShipDateRadioButton
        '
        Me.EqualShipDateRadioButton.AutoSize = True
        Me.EqualShipDateRadioButton.Location = New System.Drawing.Point(81, 28)
        Me.EqualShipDateRadioButton.Name = "EqualShipDateRadioButton"
        Me.EqualShipDateRadioButton.Size = New System.Drawing.Size(52, 17)
        Me.EqualShipDateRadioButton.TabIndex = 158
        Me.EqualShipDateRadioButton.Text = "Equal"
        Me.EqualShipDateRadioButton.UseVisualStyleBackColor = True
        '
        'AnyShipDateRadioButton
        '
        Me.AnyShipDateRadioButton.AutoSize = True
        Me.AnyShipDateRadioButton.Checked = True
        Me.AnyShipDateRadioButton.Location = New System.Drawing.Point(81, 5)
        Me.AnyShipDateRadioButton.Name = "AnyShipDateRadioButton"
        Me.AnyShipDateRadioButton.Size = New System.Drawing.Size(43, 17)
        Me.AnyShipDateRadioButton.TabIndex = 157
        Me.AnyShipDateRadioButton.TabStop = True
        Me.AnyShipDateRadioButton.Text = "Any"
        Me.AnyShipDateRadioButton.UseVisualStyleBackColor = True
        '
        'ToShipDateDateTimePicker
        '
        Me.ToShipDateDateTimePicker.CustomFormat = ""
        Me.ToShipDateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.ToShipDateDateTimePicker.Location = New System.Drawing.Point(143, 77)
        Me.ToShipDateDateTimePicker.Name = "ToShipDateDateTimePicker"
        Me.ToShipDateDateTimePicker.Size = New System.Drawing.Size(138, 20)
        Me.ToShipDateDateTimePicker.TabIndex = 156
        Me.ToShipDateDateTimePicker.Value = New Date(2007, 4, 16, 0, 0, 0, 0)
        '
        'FromShipDateDateTimePicker
        '
        Me.FromShipDateDateTimePicker.CustomFormat = ""
        Me.FromShipDateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.FromShipDateDateTimePicker.Location = New System.Drawing.Point(143, 49)
        Me.FromShipDateDateTimePicker.Name = "FromShipDateDateTimePicker"
        Me.FromShipDateDateTimePicker.Size = New System.Drawing.Size(138, 20)
        Me.FromShipDateDateTimePicker.TabIndex = 155
        Me.FromShipDateDateTimePicker.Value = New Date(2007, 4, 16, 0, 0, 0, 0)
        '
        'ShipDateLabel
        '
        Me.ShipDateLabel.AutoSize = True
        Me.ShipDateLabel.Location = New System.Drawing.Point(17, 30)
        Me.ShipDateLabel.Name = "ShipDateLabel"
        Me.ShipDateLabel.Size = New System.Drawing.Size(57, 13)
        Me.ShipDateLabel.TabIndex = 154
        Me.ShipDateLabel.Text = "Ship Date:"
        '
        'EqualShipDateDateTimePicker
        '
        Me.EqualShipDateDateTimePicker.CustomFormat = ""
        Me.EqualShipDateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.EqualShipDateDateTimePicker.Location = New System.Drawing.Point(143, 23)
        Me.EqualShipDateDateTimePicker.Name = "EqualShipDateDateTimePicker"
        Me.EqualShipDateDateTimePicker.Size = New System.Drawing.Size(138, 20)
        Me.EqualShipDateDateTimePicker.TabIndex = 153
        Me.EqualShipDateDateTimePicker.Value = New Date(2007, 4, 16, 0, 0, 0, 0)
        '
        'VendorTypeComboBox
        '
        Me.VendorTypeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.VendorTypeComboBox.FormattingEnabled = True
        Me.VendorTypeComboBox.Location = New System.Drawing.Point(411, 95)
        Me.VendorTypeComboBox.Name = "VendorTypeComboBox"
        Me.VendorTypeComboBox.Size = New System.Drawing.Size(200, 21)
        Me.VendorTypeComboBox.TabIndex = 175
        '
        'VendorTypeLabel
        '
        Me.VendorTypeLabel.AutoSize = True
        Me.VendorTypeLabel.Location = New System.Drawing.Point(334, 98)
        Me.VendorTypeLabel.Name = "VendorTypeLabel"
        Me.VendorTypeLabel.Size = New System.Drawing.Size(71, 13)
        Me.VendorTypeLabel.TabIndex = 174
        Me.VendorTypeLabel.Text = "Vendor Type:"
        '
        'CustomerTypeComboBox
        '
        Me.CustomerTypeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CustomerTypeComboBox.FormattingEnabled = True
        Me.CustomerTypeComboBox.Location = New System.Drawing.Point(411, 70)
        Me.CustomerTypeComboBox.Name = "CustomerTypeComboBox"
        Me.CustomerTypeComboBox.Size = New System.Drawing.Size(200, 21)
        Me.CustomerTypeComboBox.TabIndex = 173
        '
        'CustomerTypeLabel
        '
        Me.CustomerTypeLabel.AutoSize = True
        Me.CustomerTypeLabel.Location = New System.Drawing.Point(324, 73)
        Me.CustomerTypeLabel.Name = "CustomerTypeLabel"
        Me.CustomerTypeLabel.Size = New System.Drawing.Size(81, 13)
        Me.CustomerTypeLabel.TabIndex = 172
        Me.CustomerTypeLabel.Text = "Customer Type:"
        '
        'TermsComboBox
        '
        Me.TermsComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TermsComboBox.FormattingEnabled = True
        Me.TermsComboBox.Location = New System.Drawing.Point(411, 43)
        Me.TermsComboBox.Name = "TermsComboBox"
        Me.TermsComboBox.Size = New System.Drawing.Size(200, 21)
        Me.TermsComboBox.TabIndex = 171
        '
        'TermsLabel
        '
        Me.TermsLabel.AutoSize = True
        Me.TermsLabel.Location = New System.Drawing.Point(366, 46)
        Me.TermsLabel.Name = "TermsLabel"
        Me.TermsLabel.Size = New System.Drawing.Size(39, 13)
        Me.TermsLabel.TabIndex = 170
        Me.TermsLabel.Text = "Terms:"
        '
        'PaymentMethodComboBox
        '
        Me.PaymentMethodComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PaymentMethodComboBox.FormattingEnabled = True
        Me.PaymentMethodComboBox.Location = New System.Drawing.Point(411, 16)
        Me.PaymentMethodComboBox.Name = "PaymentMethodComboBox"
        Me.PaymentMethodComboBox.Size = New System.Drawing.Size(200, 21)
        Me.PaymentMethodComboBox.TabIndex = 169
        '
        'PaymentMethodLabel
        '
        Me.PaymentMethodLabel.AutoSize = True
        Me.PaymentMethodLabel.Location = New System.Drawing.Point(315, 19)
        Me.PaymentMethodLabel.Name = "PaymentMethodLabel"
        Me.PaymentMethodLabel.Size = New System.Drawing.Size(90, 13)
        Me.PaymentMethodLabel.TabIndex = 168
        Me.PaymentMethodLabel.Text = "Payment Method:"
        '
        'ReceivedPanel
        '
        Me.ReceivedPanel.Controls.Add(Me.NoReceivedRadioButton)
        Me.ReceivedPanel.Controls.Add(Me.YesReceivedRadioButton)
        Me.ReceivedPanel.Controls.Add(Me.EitherReceivedRadioButton)
        Me.ReceivedPanel.Controls.Add(Me.ReceivedLabel)
        Me.ReceivedPanel.Location = New System.Drawing.Point(0, 234)
        Me.ReceivedPanel.Name = "ReceivedPanel"
        Me.ReceivedPanel.Size = New System.Drawing.Size(306, 25)
        Me.ReceivedPanel.TabIndex = 167
        '
        'NoReceivedRadioButton
        '
        Me.NoReceivedRadioButton.AutoSize = True
        Me.NoReceivedRadioButton.Location = New System.Drawing.Point(206, 3)
        Me.NoReceivedRadioButton.Name = "NoReceivedRadioButton"
        Me.NoReceivedRadioButton.Size = New System.Drawing.Size(39, 17)
        Me.NoReceivedRadioButton.TabIndex = 155
        Me.NoReceivedRadioButton.Text = "No"
        Me.NoReceivedRadioButton.UseVisualStyleBackColor = True
        '
        'YesReceivedRadioButton
        '
        Me.YesReceivedRadioButton.AutoSize = True
        Me.YesReceivedRadioButton.Location = New System.Drawing.Point(143, 4)
        Me.YesReceivedRadioButton.Name = "YesReceivedRadioButton"
        Me.YesReceivedRadioButton.Size = New System.Drawing.Size(43, 17)
        Me.YesReceivedRadioButton.TabIndex = 154
        Me.YesReceivedRadioButton.Text = "Yes"
        Me.YesReceivedRadioButton.UseVisualStyleBackColor = True
        '
        'EitherReceivedRadioButton
        '
        Me.EitherReceivedRadioButton.AutoSize = True
        Me.EitherReceivedRadioButton.Checked = True
        Me.EitherReceivedRadioButton.Location = New System.Drawing.Point(81, 4)
        Me.EitherReceivedRadioButton.Name = "EitherReceivedRadioButton"
        Me.EitherReceivedRadioButton.Size = New System.Drawing.Size(52, 17)
        Me.EitherReceivedRadioButton.TabIndex = 153
        Me.EitherReceivedRadioButton.TabStop = True
        Me.EitherReceivedRadioButton.Text = "Either"
        Me.EitherReceivedRadioButton.UseVisualStyleBackColor = True
        '
        'ReceivedLabel
        '
        Me.ReceivedLabel.AutoSize = True
        Me.ReceivedLabel.Location = New System.Drawing.Point(15, 7)
        Me.ReceivedLabel.Name = "ReceivedLabel"
        Me.ReceivedLabel.Size = New System.Drawing.Size(56, 13)
        Me.ReceivedLabel.TabIndex = 152
        Me.ReceivedLabel.Text = "Received:"
        '
        'PaidStatusPanel
        '
        Me.PaidStatusPanel.Controls.Add(Me.OpenPaidStatusRadioButton)
        Me.PaidStatusPanel.Controls.Add(Me.ClosedPaidStatusRadioButton)
        Me.PaidStatusPanel.Controls.Add(Me.EitherPaidStatusRadioButton)
        Me.PaidStatusPanel.Controls.Add(Me.PaidStatusLabel)
        Me.PaidStatusPanel.Location = New System.Drawing.Point(0, 203)
        Me.PaidStatusPanel.Name = "PaidStatusPanel"
        Me.PaidStatusPanel.Size = New System.Drawing.Size(306, 25)
        Me.PaidStatusPanel.TabIndex = 166
        '
        'OpenPaidStatusRadioButton
        '
        Me.OpenPaidStatusRadioButton.AutoSize = True
        Me.OpenPaidStatusRadioButton.Location = New System.Drawing.Point(206, 3)
        Me.OpenPaidStatusRadioButton.Name = "OpenPaidStatusRadioButton"
        Me.OpenPaidStatusRadioButton.Size = New System.Drawing.Size(51, 17)
        Me.OpenPaidStatusRadioButton.TabIndex = 155
        Me.OpenPaidStatusRadioButton.Text = "Open"
        Me.OpenPaidStatusRadioButton.UseVisualStyleBackColor = True
        '
        'ClosedPaidStatusRadioButton
        '
        Me.ClosedPaidStatusRadioButton.AutoSize = True
        Me.ClosedPaidStatusRadioButton.Location = New System.Drawing.Point(143, 4)
        Me.ClosedPaidStatusRadioButton.Name = "ClosedPaidStatusRadioButton"
        Me.ClosedPaidStatusRadioButton.Size = New System.Drawing.Size(57, 17)
        Me.ClosedPaidStatusRadioButton.TabIndex = 154
        Me.ClosedPaidStatusRadioButton.Text = "Closed"
        Me.ClosedPaidStatusRadioButton.UseVisualStyleBackColor = True
        '
        'EitherPaidStatusRadioButton
        '
        Me.EitherPaidStatusRadioButton.AutoSize = True
        Me.EitherPaidStatusRadioButton.Checked = True
        Me.EitherPaidStatusRadioButton.Location = New System.Drawing.Point(81, 4)
        Me.EitherPaidStatusRadioButton.Name = "EitherPaidStatusRadioButton"
        Me.EitherPaidStatusRadioButton.Size = New System.Drawing.Size(52, 17)
        Me.EitherPaidStatusRadioButton.TabIndex = 153
        Me.EitherPaidStatusRadioButton.TabStop = True
        Me.EitherPaidStatusRadioButton.Text = "Either"
        Me.EitherPaidStatusRadioButton.UseVisualStyleBackColor = True
        '
        'PaidStatusLabel
        '
        Me.PaidStatusLabel.AutoSize = True
        Me.PaidStatusLabel.Location = New System.Drawing.Point(7, 6)
        Me.PaidStatusLabel.Name = "PaidStatusLabel"
        Me.PaidStatusLabel.Size = New System.Drawing.Size(64, 13)
        Me.PaidStatusLabel.TabIndex = 152
        Me.PaidStatusLabel.Text = "Paid Status:"
        '
        'PONumberPanel
        '
        Me.PONumberPanel.Controls.Add(Me.ToPONumberLabel)
        Me.PONumberPanel.Controls.Add(Me.FromPONumberLabel)
        Me.PONumberPanel.Controls.Add(Me.ToPONumberTextBox)
        Me.PONumberPanel.Controls.Add(Me.FromPONumberTextBox)
        Me.PONumberPanel.Controls.Add(Me.BetweenPONumberRadioButton)
        Me.PONumberPanel.Controls.Add(Me.AnyPONumberRadioButton)
        Me.PONumberPanel.Controls.Add(Me.PONumberLabel)
        Me.PONumberPanel.Location = New System.Drawing.Point(0, 122)
        Me.PONumberPanel.Name = "PONumberPanel"
        Me.PONumberPanel.Size = New System.Drawing.Size(306, 75)
        Me.PONumberPanel.TabIndex = 165
        '
        'ToPONumberLabel
        '
        Me.ToPONumberLabel.AutoSize = True
        Me.ToPONumberLabel.Location = New System.Drawing.Point(170, 56)
        Me.ToPONumberLabel.Name = "ToPONumberLabel"
        Me.ToPONumberLabel.Size = New System.Drawing.Size(23, 13)
        Me.ToPONumberLabel.TabIndex = 162
        Me.ToPONumberLabel.Text = "To:"
        '
        'FromPONumberLabel
        '
        Me.FromPONumberLabel.AutoSize = True
        Me.FromPONumberLabel.Location = New System.Drawing.Point(160, 30)
        Me.FromPONumberLabel.Name = "FromPONumberLabel"
        Me.FromPONumberLabel.Size = New System.Drawing.Size(33, 13)
        Me.FromPONumberLabel.TabIndex = 161
        Me.FromPONumberLabel.Text = "From:"
        '
        'ToPONumberTextBox
        '
        Me.ToPONumberTextBox.Location = New System.Drawing.Point(199, 53)
        Me.ToPONumberTextBox.Name = "ToPONumberTextBox"
        Me.ToPONumberTextBox.Size = New System.Drawing.Size(82, 20)
        Me.ToPONumberTextBox.TabIndex = 160
        '
        'FromPONumberTextBox
        '
        Me.FromPONumberTextBox.Location = New System.Drawing.Point(199, 27)
        Me.FromPONumberTextBox.Name = "FromPONumberTextBox"
        Me.FromPONumberTextBox.Size = New System.Drawing.Size(82, 20)
        Me.FromPONumberTextBox.TabIndex = 159
        '
        'BetweenPONumberRadioButton
        '
        Me.BetweenPONumberRadioButton.AutoSize = True
        Me.BetweenPONumberRadioButton.Location = New System.Drawing.Point(81, 28)
        Me.BetweenPONumberRadioButton.Name = "BetweenPONumberRadioButton"
        Me.BetweenPONumberRadioButton.Size = New System.Drawing.Size(67, 17)
        Me.BetweenPONumberRadioButton.TabIndex = 158
        Me.BetweenPONumberRadioButton.Text = "Between"
        Me.BetweenPONumberRadioButton.UseVisualStyleBackColor = True
        '
        'AnyPONumberRadioButton
        '
        Me.AnyPONumberRadioButton.AutoSize = True
        Me.AnyPONumberRadioButton.Checked = True
        Me.AnyPONumberRadioButton.Location = New System.Drawing.Point(81, 5)
        Me.AnyPONumberRadioButton.Name = "AnyPONumberRadioButton"
        Me.AnyPONumberRadioButton.Size = New System.Drawing.Size(43, 17)
        Me.AnyPONumberRadioButton.TabIndex = 157
        Me.AnyPONumberRadioButton.TabStop = True
        Me.AnyPONumberRadioButton.Text = "Any"
        Me.AnyPONumberRadioButton.UseVisualStyleBackColor = True
        '
        'PONumberLabel
        '
        Me.PONumberLabel.AutoSize = True
        Me.PONumberLabel.Location = New System.Drawing.Point(6, 30)
        Me.PONumberLabel.Name = "PONumberLabel"
        Me.PONumberLabel.Size = New System.Drawing.Size(65, 13)
        Me.PONumberLabel.TabIndex = 154
        Me.PONumberLabel.Text = "PO Number:"
        '
        'DueDatePanel
        '
        Me.DueDatePanel.Controls.Add(Me.ToDueDateLabel)
        Me.DueDatePanel.Controls.Add(Me.FromDueDateLabel)
        Me.DueDatePanel.Controls.Add(Me.FromToDueDateRadioButton)
        Me.DueDatePanel.Controls.Add(Me.EqualDueDateRadioButton)
        Me.DueDatePanel.Controls.Add(Me.AnyDueDateRadioButton)
        Me.DueDatePanel.Controls.Add(Me.ToDueDateDateTimePicker)
        Me.DueDatePanel.Controls.Add(Me.FromDueDateDateTimePicker)
        Me.DueDatePanel.Controls.Add(Me.DueDateLabel)
        Me.DueDatePanel.Controls.Add(Me.EqualDueDateDateTimePicker)
        Me.DueDatePanel.Location = New System.Drawing.Point(0, 16)
        Me.DueDatePanel.Name = "DueDatePanel"
        Me.DueDatePanel.Size = New System.Drawing.Size(306, 100)
        Me.DueDatePanel.TabIndex = 163
        '
        'ToDueDateLabel
        '
        Me.ToDueDateLabel.AutoSize = True
        Me.ToDueDateLabel.Location = New System.Drawing.Point(114, 81)
        Me.ToDueDateLabel.Name = "ToDueDateLabel"
        Me.ToDueDateLabel.Size = New System.Drawing.Size(23, 13)
        Me.ToDueDateLabel.TabIndex = 161
        Me.ToDueDateLabel.Text = "To:"
        '
        'FromDueDateLabel
        '
        Me.FromDueDateLabel.AutoSize = True
        Me.FromDueDateLabel.Location = New System.Drawing.Point(104, 53)
        Me.FromDueDateLabel.Name = "FromDueDateLabel"
        Me.FromDueDateLabel.Size = New System.Drawing.Size(33, 13)
        Me.FromDueDateLabel.TabIndex = 160
        Me.FromDueDateLabel.Text = "From:"
        '
        'FromToDueDateRadioButton
        '
        Me.FromToDueDateRadioButton.AutoSize = True
        Me.FromToDueDateRadioButton.Location = New System.Drawing.Point(81, 56)
        Me.FromToDueDateRadioButton.Name = "FromToDueDateRadioButton"
        Me.FromToDueDateRadioButton.Size = New System.Drawing.Size(14, 13)
        Me.FromToDueDateRadioButton.TabIndex = 159
        Me.FromToDueDateRadioButton.UseVisualStyleBackColor = True
        '
        'EqualDueDateRadioButton
        '
        Me.EqualDueDateRadioButton.AutoSize = True
        Me.EqualDueDateRadioButton.Location = New System.Drawing.Point(81, 28)
        Me.EqualDueDateRadioButton.Name = "EqualDueDateRadioButton"
        Me.EqualDueDateRadioButton.Size = New System.Drawing.Size(52, 17)
        Me.EqualDueDateRadioButton.TabIndex = 158
        Me.EqualDueDateRadioButton.Text = "Equal"
        Me.EqualDueDateRadioButton.UseVisualStyleBackColor = True
        '
        'AnyDueDateRadioButton
        '
        Me.AnyDueDateRadioButton.AutoSize = True
        Me.AnyDueDateRadioButton.Checked = True
        Me.AnyDueDateRadioButton.Location = New System.Drawing.Point(81, 5)
        Me.AnyDueDateRadioButton.Name = "AnyDueDateRadioButton"
        Me.AnyDueDateRadioButton.Size = New System.Drawing.Size(43, 17)
        Me.AnyDueDateRadioButton.TabIndex = 157
        Me.AnyDueDateRadioButton.TabStop = True
        Me.AnyDueDateRadioButton.Text = "Any"
        Me.AnyDueDateRadioButton.UseVisualStyleBackColor = True
        '
        'ToDueDateDateTimePicker
        '
        Me.ToDueDateDateTimePicker.CustomFormat = ""
        Me.ToDueDateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.ToDueDateDateTimePicker.Location = New System.Drawing.Point(143, 77)
        Me.ToDueDateDateTimePicker.Name = "ToDueDateDateTimePicker"
        Me.ToDueDateDateTimePicker.Size = New System.Drawing.Size(138, 20)
        Me.ToDueDateDateTimePicker.TabIndex = 156
        Me.ToDueDateDateTimePicker.Value = New Date(2007, 4, 16, 0, 0, 0, 0)
        '
        'FromDueDateDateTimePicker
        '
        Me.FromDueDateDateTimePicker.CustomFormat = ""
        Me.FromDueDateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.FromDueDateDateTimePicker.Location = New System.Drawing.Point(143, 49)
        Me.FromDueDateDateTimePicker.Name = "FromDueDateDateTimePicker"
        Me.FromDueDateDateTimePicker.Size = New System.Drawing.Size(138, 20)
        Me.FromDueDateDateTimePicker.TabIndex = 155
        Me.FromDueDateDateTimePicker.Value = New Date(2007, 4, 16, 0, 0, 0, 0)
        '
        'DueDateLabel
        '
        Me.DueDateLabel.AutoSize = True
        Me.DueDateLabel.Location = New System.Drawing.Point(15, 30)
        Me.DueDateLabel.Name = "DueDateLabel"
        Me.DueDateLabel.Size = New System.Drawing.Size(56, 13)
        Me.DueDateLabel.TabIndex = 154
        Me.DueDateLabel.Text = "Due Date:"
        '
        'EqualDueDateDateTimePicker
        '
        Me.EqualDueDateDateTimePicker.CustomFormat = ""
        Me.EqualDueDateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.EqualDueDateDateTimePicker.Location = New System.Drawing.Point(143, 23)
        Me.EqualDueDateDateTimePicker.Name = "EqualDueDateDateTimePicker"
        Me.EqualDueDateDateTimePicker.Size = New System.Drawing.Size(138, 20)
        Me.EqualDueDateDateTimePicker.TabIndex = 153
        Me.EqualDueDateDateTimePicker.Value = New Date(2007, 4, 16, 0, 0, 0, 0)
        '
        'GLFindTransactionForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(652, 410)
        Me.Controls.Add(Me.FindTransactionTabControl)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "GLFindTransactionForm"
        Me.Tag = "GLFindTransactionForm"
        Me.Text = "Find Transaction"
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FindTransactionTabControl.ResumeLayout(False)
        Me.GeneralTabPage.ResumeLayout(False)
        Me.GeneralTabPage.PerformLayout()
        Me.ClearedPanel.ResumeLayout(False)
        Me.ClearedPanel.PerformLayout()
        Me.NumberPanel.ResumeLayout(False)
        Me.NumberPanel.PerformLayout()
        Me.MemoPanel.ResumeLayout(False)
        Me.MemoPanel.PerformLayout()
        Me.DatePanel.ResumeLayout(False)
        Me.DatePanel.PerformLayout()
        Me.AmountPanel.ResumeLayout(False)
        Me.AmountPanel.PerformLayout()
        Me.BillingTabPage.ResumeLayout(False)
        Me.BillingTabPage.PerformLayout()
        Me.ShipDatePanel.ResumeLayout(False)
        Me.ShipDatePanel.PerformLayout()
        Me.ReceivedPanel.ResumeLayout(False)
        Me.ReceivedPanel.PerformLayout()
        Me.PaidStatusPanel.ResumeLayout(False)
        Me.PaidStatusPanel.PerformLayout()
        Me.PONumberPanel.ResumeLayout(False)
        Me.PONumberPanel.PerformLayout()
        Me.DueDatePanel.ResumeLayout(False)
        Me.DueDatePanel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents FindTransactionTabControl As System.Windows.Forms.TabControl
    Friend WithEvents GeneralTabPage As System.Windows.Forms.TabPage
    Friend WithEvents TransactionTypeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents TransactionTypeLabel As System.Windows.Forms.Label
    Friend WithEvents AccountLabel As System.Windows.Forms.Label
    Friend WithEvents AccountTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BillingTabPage As System.Windows.Forms.TabPage
    Friend WithEvents ClassComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ClassLabel As System.Windows.Forms.Label
    Friend WithEvents ItemComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ItemLabel As System.Windows.Forms.Label
    Friend WithEvents NameLabel As System.Windows.Forms.Label
    Friend WithEvents NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AmountPanel As System.Windows.Forms.Panel
    Friend WithEvents EqualRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents AnyRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents AmountLabel As System.Windows.Forms.Label
    Friend WithEvents AmountTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MoreRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents LessRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents DatePanel As System.Windows.Forms.Panel
    Friend WithEvents ToLabel As System.Windows.Forms.Label
    Friend WithEvents FromLabel As System.Windows.Forms.Label
    Friend WithEvents FromToDateRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents EqualDateRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents AnyDateRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents ToDateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents FromDateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateLabel As System.Windows.Forms.Label
    Friend WithEvents EqualDateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents MemoPanel As System.Windows.Forms.Panel
    Friend WithEvents ContainsMemoRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents IsMemoRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents AnyMemoRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents MemoLabel As System.Windows.Forms.Label
    Friend WithEvents MemoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NumberPanel As System.Windows.Forms.Panel
    Friend WithEvents BetweenNumberRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents AnyNumberRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents NumberLabel As System.Windows.Forms.Label
    Friend WithEvents ClearedPanel As System.Windows.Forms.Panel
    Friend WithEvents NoRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents YesRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents EitherRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents ClearedLabel As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ToNumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FromNumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GeneralSubmitButton As System.Windows.Forms.Button
    Friend WithEvents ShipDatePanel As System.Windows.Forms.Panel
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents FromToShipDateRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents EqualShipDateRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents AnyShipDateRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents ToShipDateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents FromShipDateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents ShipDateLabel As System.Windows.Forms.Label
    Friend WithEvents EqualShipDateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents VendorTypeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents VendorTypeLabel As System.Windows.Forms.Label
    Friend WithEvents CustomerTypeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents CustomerTypeLabel As System.Windows.Forms.Label
    Friend WithEvents TermsComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents TermsLabel As System.Windows.Forms.Label
    Friend WithEvents PaymentMethodComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents PaymentMethodLabel As System.Windows.Forms.Label
    Friend WithEvents ReceivedPanel As System.Windows.Forms.Panel
    Friend WithEvents NoReceivedRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents YesReceivedRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents EitherReceivedRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents ReceivedLabel As System.Windows.Forms.Label
    Friend WithEvents PaidStatusPanel As System.Windows.Forms.Panel
    Friend WithEvents OpenPaidStatusRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents ClosedPaidStatusRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents EitherPaidStatusRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents PaidStatusLabel As System.Windows.Forms.Label
    Friend WithEvents PONumberPanel As System.Windows.Forms.Panel
    Friend WithEvents ToPONumberLabel As System.Windows.Forms.Label
    Friend WithEvents FromPONumberLabel As System.Windows.Forms.Label
    Friend WithEvents ToPONumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FromPONumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BetweenPONumberRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents AnyPONumberRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents PONumberLabel As System.Windows.Forms.Label
    Friend WithEvents DueDatePanel As System.Windows.Forms.Panel
    Friend WithEvents ToDueDateLabel As System.Windows.Forms.Label
    Friend WithEvents FromDueDateLabel As System.Windows.Forms.Label
    Friend WithEvents FromToDueDateRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents EqualDueDateRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents AnyDueDateRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents ToDueDateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents FromDueDateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents DueDateLabel As System.Windows.Forms.Label
    Friend WithEvents EqualDueDateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents BillingSubmitButton As System.Windows.Forms.Button
End Class
