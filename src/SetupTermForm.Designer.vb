<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SetupTermForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SetupTermForm))
        Me.Discount2Label = New System.Windows.Forms.Label
        Me.Discount2TextBox = New System.Windows.Forms.TextBox
        Me.TermItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DueNextMonthIfWithinDaysLabel = New System.Windows.Forms.Label
        Me.DueNextMonthIfWithinDaysTextBox = New System.Windows.Forms.TextBox
        Me.DayTillNetDueLabel = New System.Windows.Forms.Label
        Me.DayTillNetDueTextBox = New System.Windows.Forms.TextBox
        Me.ContactLabel = New System.Windows.Forms.Label
        Me.DayOfMonthNetDueTextBox = New System.Windows.Forms.TextBox
        Me.TermLabel = New System.Windows.Forms.Label
        Me.TermTextBox = New System.Windows.Forms.TextBox
        Me.DayDiscountExpiresLabel = New System.Windows.Forms.Label
        Me.DayDiscountExpiresTextBox = New System.Windows.Forms.TextBox
        Me.DayDiscountExpires2Label = New System.Windows.Forms.Label
        Me.DayDiscountExpires2TextBox = New System.Windows.Forms.TextBox
        Me.DiscountLabel = New System.Windows.Forms.Label
        Me.DiscountTextBox = New System.Windows.Forms.TextBox
        Me.TermIsInactiveLabel = New System.Windows.Forms.Label
        Me.TermIsInactiveCheckBox = New System.Windows.Forms.CheckBox
        Me.ErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.DateDrivenRadioButton = New System.Windows.Forms.RadioButton
        Me.StandartRadioButton = New System.Windows.Forms.RadioButton
        CType(Me.TermItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Discount2Label
        '
        Me.Discount2Label.AutoSize = True
        Me.Discount2Label.Location = New System.Drawing.Point(407, 95)
        Me.Discount2Label.Name = "Discount2Label"
        Me.Discount2Label.Size = New System.Drawing.Size(69, 13)
        Me.Discount2Label.TabIndex = 55
        Me.Discount2Label.Text = "Discount (%):"
        '
        'Discount2TextBox
        '
        Me.Discount2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TermItemBindingSource, "SDiscount", True) With {.FormattingEnabled = True, .FormatString = "0.00"})
        Me.Discount2TextBox.Location = New System.Drawing.Point(482, 92)
        Me.Discount2TextBox.Name = "Discount2TextBox"
        Me.Discount2TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Discount2TextBox.TabIndex = 54
        '
        'TermItemBindingSource
        '
        Me.TermItemBindingSource.DataSource = GetType(ObleVik.MelvatoOnlineWebService.TermItem)
        '
        'DueNextMonthIfWithinDaysLabel
        '
        Me.DueNextMonthIfWithinDaysLabel.AutoSize = True
        Me.DueNextMonthIfWithinDaysLabel.Location = New System.Drawing.Point(36, 95)
        Me.DueNextMonthIfWithinDaysLabel.Name = "DueNextMonthIfWithinDaysLabel"
        Me.DueNextMonthIfWithinDaysLabel.Size = New System.Drawing.Size(157, 13)
        Me.DueNextMonthIfWithinDaysLabel.TabIndex = 53
        Me.DueNextMonthIfWithinDaysLabel.Text = "Due Next Month If Within Days:"
        '
        'DueNextMonthIfWithinDaysTextBox
        '
        Me.DueNextMonthIfWithinDaysTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TermItemBindingSource, "DdDueNextMonthIfWithindays", True))
        Me.DueNextMonthIfWithinDaysTextBox.Location = New System.Drawing.Point(199, 92)
        Me.DueNextMonthIfWithinDaysTextBox.Name = "DueNextMonthIfWithinDaysTextBox"
        Me.DueNextMonthIfWithinDaysTextBox.Size = New System.Drawing.Size(100, 20)
        Me.DueNextMonthIfWithinDaysTextBox.TabIndex = 52
        '
        'DayTillNetDueLabel
        '
        Me.DayTillNetDueLabel.AutoSize = True
        Me.DayTillNetDueLabel.Location = New System.Drawing.Point(388, 69)
        Me.DayTillNetDueLabel.Name = "DayTillNetDueLabel"
        Me.DayTillNetDueLabel.Size = New System.Drawing.Size(88, 13)
        Me.DayTillNetDueLabel.TabIndex = 59
        Me.DayTillNetDueLabel.Text = "Day Till Net Due:"
        '
        'DayTillNetDueTextBox
        '
        Me.DayTillNetDueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TermItemBindingSource, "SDayTillNetDue", True))
        Me.DayTillNetDueTextBox.Location = New System.Drawing.Point(482, 66)
        Me.DayTillNetDueTextBox.Name = "DayTillNetDueTextBox"
        Me.DayTillNetDueTextBox.Size = New System.Drawing.Size(100, 20)
        Me.DayTillNetDueTextBox.TabIndex = 58
        '
        'ContactLabel
        '
        Me.ContactLabel.AutoSize = True
        Me.ContactLabel.Location = New System.Drawing.Point(74, 69)
        Me.ContactLabel.Name = "ContactLabel"
        Me.ContactLabel.Size = New System.Drawing.Size(119, 13)
        Me.ContactLabel.TabIndex = 57
        Me.ContactLabel.Text = "Day Of Month Net Due:"
        '
        'DayOfMonthNetDueTextBox
        '
        Me.DayOfMonthNetDueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TermItemBindingSource, "DdDayOfMonthNetDue", True))
        Me.DayOfMonthNetDueTextBox.Location = New System.Drawing.Point(199, 66)
        Me.DayOfMonthNetDueTextBox.Name = "DayOfMonthNetDueTextBox"
        Me.DayOfMonthNetDueTextBox.Size = New System.Drawing.Size(100, 20)
        Me.DayOfMonthNetDueTextBox.TabIndex = 56
        '
        'TermLabel
        '
        Me.TermLabel.AutoSize = True
        Me.TermLabel.Location = New System.Drawing.Point(39, 15)
        Me.TermLabel.Name = "TermLabel"
        Me.TermLabel.Size = New System.Drawing.Size(34, 13)
        Me.TermLabel.TabIndex = 61
        Me.TermLabel.Text = "Term:"
        '
        'TermTextBox
        '
        Me.TermTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TermItemBindingSource, "Term", True))
        Me.TermTextBox.Location = New System.Drawing.Point(99, 12)
        Me.TermTextBox.Name = "TermTextBox"
        Me.TermTextBox.Size = New System.Drawing.Size(200, 20)
        Me.TermTextBox.TabIndex = 60
        '
        'DayDiscountExpiresLabel
        '
        Me.DayDiscountExpiresLabel.AutoSize = True
        Me.DayDiscountExpiresLabel.Location = New System.Drawing.Point(74, 147)
        Me.DayDiscountExpiresLabel.Name = "DayDiscountExpiresLabel"
        Me.DayDiscountExpiresLabel.Size = New System.Drawing.Size(111, 13)
        Me.DayDiscountExpiresLabel.TabIndex = 93
        Me.DayDiscountExpiresLabel.Text = "Day Discount Expires:"
        '
        'DayDiscountExpiresTextBox
        '
        Me.DayDiscountExpiresTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TermItemBindingSource, "DdDayDiscountExpires", True))
        Me.DayDiscountExpiresTextBox.Location = New System.Drawing.Point(199, 144)
        Me.DayDiscountExpiresTextBox.Name = "DayDiscountExpiresTextBox"
        Me.DayDiscountExpiresTextBox.Size = New System.Drawing.Size(100, 20)
        Me.DayDiscountExpiresTextBox.TabIndex = 92
        '
        'DayDiscountExpires2Label
        '
        Me.DayDiscountExpires2Label.AutoSize = True
        Me.DayDiscountExpires2Label.Location = New System.Drawing.Point(365, 121)
        Me.DayDiscountExpires2Label.Name = "DayDiscountExpires2Label"
        Me.DayDiscountExpires2Label.Size = New System.Drawing.Size(111, 13)
        Me.DayDiscountExpires2Label.TabIndex = 99
        Me.DayDiscountExpires2Label.Text = "Day Discount Expires:"
        '
        'DayDiscountExpires2TextBox
        '
        Me.DayDiscountExpires2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TermItemBindingSource, "SDayDiscountExpires", True))
        Me.DayDiscountExpires2TextBox.Location = New System.Drawing.Point(482, 118)
        Me.DayDiscountExpires2TextBox.Name = "DayDiscountExpires2TextBox"
        Me.DayDiscountExpires2TextBox.Size = New System.Drawing.Size(100, 20)
        Me.DayDiscountExpires2TextBox.TabIndex = 98
        '
        'DiscountLabel
        '
        Me.DiscountLabel.AutoSize = True
        Me.DiscountLabel.Location = New System.Drawing.Point(124, 121)
        Me.DiscountLabel.Name = "DiscountLabel"
        Me.DiscountLabel.Size = New System.Drawing.Size(69, 13)
        Me.DiscountLabel.TabIndex = 97
        Me.DiscountLabel.Text = "Discount (%):"
        '
        'DiscountTextBox
        '
        Me.DiscountTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TermItemBindingSource, "DdDiscount", True) With {.FormattingEnabled = True, .FormatString = "0.00"})
        Me.DiscountTextBox.Location = New System.Drawing.Point(199, 118)
        Me.DiscountTextBox.Name = "DiscountTextBox"
        Me.DiscountTextBox.Size = New System.Drawing.Size(100, 20)
        Me.DiscountTextBox.TabIndex = 96
        '
        'TermIsInactiveLabel
        '
        Me.TermIsInactiveLabel.AutoSize = True
        Me.TermIsInactiveLabel.Location = New System.Drawing.Point(392, 150)
        Me.TermIsInactiveLabel.Name = "TermIsInactiveLabel"
        Me.TermIsInactiveLabel.Size = New System.Drawing.Size(84, 13)
        Me.TermIsInactiveLabel.TabIndex = 109
        Me.TermIsInactiveLabel.Text = "Term is inactive:"
        '
        'TermIsInactiveCheckBox
        '
        Me.TermIsInactiveCheckBox.AutoSize = True
        Me.TermIsInactiveCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TermItemBindingSource, "TermIsInactive", True))
        Me.TermIsInactiveCheckBox.Location = New System.Drawing.Point(482, 150)
        Me.TermIsInactiveCheckBox.Name = "TermIsInactiveCheckBox"
        Me.TermIsInactiveCheckBox.Size = New System.Drawing.Size(15, 14)
        Me.TermIsInactiveCheckBox.TabIndex = 108
        Me.TermIsInactiveCheckBox.UseVisualStyleBackColor = True
        '
        'ErrorProvider
        '
        Me.ErrorProvider.ContainerControl = Me
        '
        'DateDrivenRadioButton
        '
        Me.DateDrivenRadioButton.AutoSize = True
        Me.DateDrivenRadioButton.Location = New System.Drawing.Point(151, 43)
        Me.DateDrivenRadioButton.Name = "DateDrivenRadioButton"
        Me.DateDrivenRadioButton.Size = New System.Drawing.Size(82, 17)
        Me.DateDrivenRadioButton.TabIndex = 110
        Me.DateDrivenRadioButton.Text = "Date Driven"
        Me.DateDrivenRadioButton.UseVisualStyleBackColor = True
        '
        'StandartRadioButton
        '
        Me.StandartRadioButton.AutoSize = True
        Me.StandartRadioButton.Checked = True
        Me.StandartRadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TermItemBindingSource, "Standart", True))
        Me.StandartRadioButton.Location = New System.Drawing.Point(458, 43)
        Me.StandartRadioButton.Name = "StandartRadioButton"
        Me.StandartRadioButton.Size = New System.Drawing.Size(65, 17)
        Me.StandartRadioButton.TabIndex = 111
        Me.StandartRadioButton.TabStop = True
        Me.StandartRadioButton.Text = "Standart"
        Me.StandartRadioButton.UseVisualStyleBackColor = True
        '
        'SetupTermForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(652, 401)
        Me.Controls.Add(Me.StandartRadioButton)
        Me.Controls.Add(Me.DateDrivenRadioButton)
        Me.Controls.Add(Me.TermIsInactiveLabel)
        Me.Controls.Add(Me.TermIsInactiveCheckBox)
        Me.Controls.Add(Me.DayDiscountExpires2Label)
        Me.Controls.Add(Me.DayDiscountExpires2TextBox)
        Me.Controls.Add(Me.DiscountLabel)
        Me.Controls.Add(Me.DiscountTextBox)
        Me.Controls.Add(Me.DayDiscountExpiresLabel)
        Me.Controls.Add(Me.DayDiscountExpiresTextBox)
        Me.Controls.Add(Me.TermLabel)
        Me.Controls.Add(Me.TermTextBox)
        Me.Controls.Add(Me.DayTillNetDueLabel)
        Me.Controls.Add(Me.DayTillNetDueTextBox)
        Me.Controls.Add(Me.ContactLabel)
        Me.Controls.Add(Me.DayOfMonthNetDueTextBox)
        Me.Controls.Add(Me.Discount2Label)
        Me.Controls.Add(Me.Discount2TextBox)
        Me.Controls.Add(Me.DueNextMonthIfWithinDaysLabel)
        Me.Controls.Add(Me.DueNextMonthIfWithinDaysTextBox)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "SetupTermForm"
        Me.Tag = "SetupTermForm"
        Me.Text = "Term"
        CType(Me.TermItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Discount2Label As System.Windows.Forms.Label
    Friend WithEvents Discount2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents DueNextMonthIfWithinDaysLabel As System.Windows.Forms.Label
    Friend WithEvents DueNextMonthIfWithinDaysTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DayTillNetDueLabel As System.Windows.Forms.Label
    Friend WithEvents DayTillNetDueTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ContactLabel As System.Windows.Forms.Label
    Friend WithEvents DayOfMonthNetDueTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TermLabel As System.Windows.Forms.Label
    Friend WithEvents TermTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DayDiscountExpiresLabel As System.Windows.Forms.Label
    Friend WithEvents DayDiscountExpiresTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DayDiscountExpires2Label As System.Windows.Forms.Label
    Friend WithEvents DayDiscountExpires2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents DiscountLabel As System.Windows.Forms.Label
    Friend WithEvents DiscountTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TermIsInactiveLabel As System.Windows.Forms.Label
    Friend WithEvents TermIsInactiveCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents StandartRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents DateDrivenRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents TermItemBindingSource As System.Windows.Forms.BindingSource
End Class
