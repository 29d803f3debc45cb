<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SetupTaxForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SetupTaxForm))
        Me.ErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.AccountComboBox = New System.Windows.Forms.ComboBox()
        Me.TaxItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AccountLabel = New System.Windows.Forms.Label()
        Me.PercentLabel = New System.Windows.Forms.Label()
        Me.PercentTextBox = New System.Windows.Forms.TextBox()
        Me.DescriptionLabel = New System.Windows.Forms.Label()
        Me.DescriptionTextBox = New System.Windows.Forms.TextBox()
        Me.TaxIDLabel = New System.Windows.Forms.Label()
        Me.TaxIDTextBox = New System.Windows.Forms.TextBox()
        Me.TaxIsInactiveLabel = New System.Windows.Forms.Label()
        Me.TaxIsInactiveCheckBox = New System.Windows.Forms.CheckBox()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TaxItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ErrorProvider
        '
        Me.ErrorProvider.ContainerControl = Me
        '
        'AccountComboBox
        '
        Me.AccountComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TaxItemBindingSource, "Account", True))
        Me.AccountComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AccountComboBox.FormattingEnabled = True
        Me.AccountComboBox.Location = New System.Drawing.Point(428, 37)
        Me.AccountComboBox.Name = "AccountComboBox"
        Me.AccountComboBox.Size = New System.Drawing.Size(200, 21)
        Me.AccountComboBox.TabIndex = 139
        '
        'TaxItemBindingSource
        '
        Me.TaxItemBindingSource.DataSource = GetType(ObleVik.MelvatoOnlineWebService.TaxItem)
        '
        'AccountLabel
        '
        Me.AccountLabel.AutoSize = True
        Me.AccountLabel.Location = New System.Drawing.Point(372, 40)
        Me.AccountLabel.Name = "AccountLabel"
        Me.AccountLabel.Size = New System.Drawing.Size(50, 13)
        Me.AccountLabel.TabIndex = 138
        Me.AccountLabel.Text = "Account:"
        '
        'PercentLabel
        '
        Me.PercentLabel.AutoSize = True
        Me.PercentLabel.Location = New System.Drawing.Point(16, 40)
        Me.PercentLabel.Name = "PercentLabel"
        Me.PercentLabel.Size = New System.Drawing.Size(47, 13)
        Me.PercentLabel.TabIndex = 137
        Me.PercentLabel.Text = "Percent:"
        '
        'PercentTextBox
        '
        Me.PercentTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TaxItemBindingSource, "Percent", True) With {.FormattingEnabled = True, .FormatString = "0.00"})
        Me.PercentTextBox.Location = New System.Drawing.Point(69, 38)
        Me.PercentTextBox.Name = "PercentTextBox"
        Me.PercentTextBox.Size = New System.Drawing.Size(200, 20)
        Me.PercentTextBox.TabIndex = 136
        '
        'DescriptionLabel
        '
        Me.DescriptionLabel.AutoSize = True
        Me.DescriptionLabel.Location = New System.Drawing.Point(359, 15)
        Me.DescriptionLabel.Name = "DescriptionLabel"
        Me.DescriptionLabel.Size = New System.Drawing.Size(63, 13)
        Me.DescriptionLabel.TabIndex = 143
        Me.DescriptionLabel.Text = "Description:"
        '
        'DescriptionTextBox
        '
        Me.DescriptionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TaxItemBindingSource, "Description", True))
        Me.DescriptionTextBox.Location = New System.Drawing.Point(428, 12)
        Me.DescriptionTextBox.Name = "DescriptionTextBox"
        Me.DescriptionTextBox.Size = New System.Drawing.Size(200, 20)
        Me.DescriptionTextBox.TabIndex = 142
        '
        'TaxIDLabel
        '
        Me.TaxIDLabel.AutoSize = True
        Me.TaxIDLabel.Location = New System.Drawing.Point(21, 15)
        Me.TaxIDLabel.Name = "TaxIDLabel"
        Me.TaxIDLabel.Size = New System.Drawing.Size(42, 13)
        Me.TaxIDLabel.TabIndex = 141
        Me.TaxIDLabel.Text = "Tax ID:"
        '
        'TaxIDTextBox
        '
        Me.TaxIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TaxItemBindingSource, "TaxID", True))
        Me.TaxIDTextBox.Location = New System.Drawing.Point(69, 12)
        Me.TaxIDTextBox.Name = "TaxIDTextBox"
        Me.TaxIDTextBox.Size = New System.Drawing.Size(200, 20)
        Me.TaxIDTextBox.TabIndex = 140
        '
        'TaxIsInactiveLabel
        '
        Me.TaxIsInactiveLabel.AutoSize = True
        Me.TaxIsInactiveLabel.Location = New System.Drawing.Point(344, 65)
        Me.TaxIsInactiveLabel.Name = "TaxIsInactiveLabel"
        Me.TaxIsInactiveLabel.Size = New System.Drawing.Size(78, 13)
        Me.TaxIsInactiveLabel.TabIndex = 145
        Me.TaxIsInactiveLabel.Text = "Tax is inactive:"
        '
        'TaxIsInactiveCheckBox
        '
        Me.TaxIsInactiveCheckBox.AutoSize = True
        Me.TaxIsInactiveCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TaxItemBindingSource, "TaxIsInactive", True))
        Me.TaxIsInactiveCheckBox.Location = New System.Drawing.Point(428, 65)
        Me.TaxIsInactiveCheckBox.Name = "TaxIsInactiveCheckBox"
        Me.TaxIsInactiveCheckBox.Size = New System.Drawing.Size(15, 14)
        Me.TaxIsInactiveCheckBox.TabIndex = 144
        Me.TaxIsInactiveCheckBox.UseVisualStyleBackColor = True
        '
        'SetupTaxForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(652, 401)
        Me.Controls.Add(Me.TaxIsInactiveLabel)
        Me.Controls.Add(Me.TaxIsInactiveCheckBox)
        Me.Controls.Add(Me.DescriptionLabel)
        Me.Controls.Add(Me.DescriptionTextBox)
        Me.Controls.Add(Me.TaxIDLabel)
        Me.Controls.Add(Me.TaxIDTextBox)
        Me.Controls.Add(Me.AccountComboBox)
        Me.Controls.Add(Me.AccountLabel)
        Me.Controls.Add(Me.PercentLabel)
        Me.Controls.Add(Me.PercentTextBox)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "SetupTaxForm"
        Me.Tag = "SetupTaxForm"
        Me.Text = "Tax Authorities"
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TaxItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents AccountComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents AccountLabel As System.Windows.Forms.Label
    Friend WithEvents PercentLabel As System.Windows.Forms.Label
    Friend WithEvents PercentTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents DescriptionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TaxIDLabel As System.Windows.Forms.Label
    Friend WithEvents TaxIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TaxIsInactiveLabel As System.Windows.Forms.Label
    Friend WithEvents TaxIsInactiveCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents TaxItemBindingSource As System.Windows.Forms.BindingSource
End Class
