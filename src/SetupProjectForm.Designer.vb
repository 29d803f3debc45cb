<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SetupProjectForm
    Inherits System.Windows.Forms.Form

    'Form überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SetupProjectForm))
        Me.StartDateLabel = New System.Windows.Forms.Label
        Me.ProjectNameLabel = New System.Windows.Forms.Label
        Me.ProjectNameTextBox = New System.Windows.Forms.TextBox
        Me.ProjectItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DescriptionLabel = New System.Windows.Forms.Label
        Me.DescriptionTextBox = New System.Windows.Forms.TextBox
        Me.CustomerComboBox = New System.Windows.Forms.ComboBox
        Me.CustomerLabel = New System.Windows.Forms.Label
        Me.EndDateLabel = New System.Windows.Forms.Label
        Me.ItemIsInactiveLabel = New System.Windows.Forms.Label
        Me.ItemIsInactiveCheckBox = New System.Windows.Forms.CheckBox
        Me.ErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ProjectManagerComboBox = New System.Windows.Forms.ComboBox
        Me.ProjectManagerLabel = New System.Windows.Forms.Label
        Me.StartDateDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.EndDateDateTimePicker = New System.Windows.Forms.DateTimePicker
        CType(Me.ProjectItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StartDateLabel
        '
        Me.StartDateLabel.AutoSize = True
        Me.StartDateLabel.Location = New System.Drawing.Point(65, 97)
        Me.StartDateLabel.Name = "StartDateLabel"
        Me.StartDateLabel.Size = New System.Drawing.Size(58, 13)
        Me.StartDateLabel.TabIndex = 114
        Me.StartDateLabel.Text = "Start Date:"
        '
        'ProjectNameLabel
        '
        Me.ProjectNameLabel.AutoSize = True
        Me.ProjectNameLabel.Location = New System.Drawing.Point(43, 14)
        Me.ProjectNameLabel.Name = "ProjectNameLabel"
        Me.ProjectNameLabel.Size = New System.Drawing.Size(74, 13)
        Me.ProjectNameLabel.TabIndex = 113
        Me.ProjectNameLabel.Text = "Project Name:"
        '
        'ProjectNameTextBox
        '
        Me.ProjectNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectItemBindingSource, "Project", True))
        Me.ProjectNameTextBox.Location = New System.Drawing.Point(123, 12)
        Me.ProjectNameTextBox.Name = "ProjectNameTextBox"
        Me.ProjectNameTextBox.Size = New System.Drawing.Size(200, 20)
        Me.ProjectNameTextBox.TabIndex = 112
        '
        'ProjectItemBindingSource
        '
        Me.ProjectItemBindingSource.DataSource = GetType(ObleVik.MelvatoOnlineWebService.ProjectItem)
        '
        'DescriptionLabel
        '
        Me.DescriptionLabel.AutoSize = True
        Me.DescriptionLabel.Location = New System.Drawing.Point(54, 43)
        Me.DescriptionLabel.Name = "DescriptionLabel"
        Me.DescriptionLabel.Size = New System.Drawing.Size(63, 13)
        Me.DescriptionLabel.TabIndex = 125
        Me.DescriptionLabel.Text = "Description:"
        '
        'DescriptionTextBox
        '
        Me.DescriptionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectItemBindingSource, "Description", True))
        Me.DescriptionTextBox.Location = New System.Drawing.Point(123, 40)
        Me.DescriptionTextBox.Multiline = True
        Me.DescriptionTextBox.Name = "DescriptionTextBox"
        Me.DescriptionTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DescriptionTextBox.Size = New System.Drawing.Size(200, 47)
        Me.DescriptionTextBox.TabIndex = 124
        '
        'CustomerComboBox
        '
        Me.CustomerComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ProjectItemBindingSource, "Customer", True))
        Me.CustomerComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CustomerComboBox.FormattingEnabled = True
        Me.CustomerComboBox.Location = New System.Drawing.Point(427, 11)
        Me.CustomerComboBox.Name = "CustomerComboBox"
        Me.CustomerComboBox.Size = New System.Drawing.Size(200, 21)
        Me.CustomerComboBox.TabIndex = 135
        '
        'CustomerLabel
        '
        Me.CustomerLabel.AutoSize = True
        Me.CustomerLabel.Location = New System.Drawing.Point(367, 15)
        Me.CustomerLabel.Name = "CustomerLabel"
        Me.CustomerLabel.Size = New System.Drawing.Size(54, 13)
        Me.CustomerLabel.TabIndex = 134
        Me.CustomerLabel.Text = "Customer:"
        '
        'EndDateLabel
        '
        Me.EndDateLabel.AutoSize = True
        Me.EndDateLabel.Location = New System.Drawing.Point(366, 69)
        Me.EndDateLabel.Name = "EndDateLabel"
        Me.EndDateLabel.Size = New System.Drawing.Size(55, 13)
        Me.EndDateLabel.TabIndex = 147
        Me.EndDateLabel.Text = "End Date:"
        '
        'ItemIsInactiveLabel
        '
        Me.ItemIsInactiveLabel.AutoSize = True
        Me.ItemIsInactiveLabel.Location = New System.Drawing.Point(341, 97)
        Me.ItemIsInactiveLabel.Name = "ItemIsInactiveLabel"
        Me.ItemIsInactiveLabel.Size = New System.Drawing.Size(80, 13)
        Me.ItemIsInactiveLabel.TabIndex = 149
        Me.ItemIsInactiveLabel.Text = "Item is inactive:"
        '
        'ItemIsInactiveCheckBox
        '
        Me.ItemIsInactiveCheckBox.AutoSize = True
        Me.ItemIsInactiveCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ProjectItemBindingSource, "ProjectIsInactive", True))
        Me.ItemIsInactiveCheckBox.Location = New System.Drawing.Point(429, 97)
        Me.ItemIsInactiveCheckBox.Name = "ItemIsInactiveCheckBox"
        Me.ItemIsInactiveCheckBox.Size = New System.Drawing.Size(15, 14)
        Me.ItemIsInactiveCheckBox.TabIndex = 148
        Me.ItemIsInactiveCheckBox.UseVisualStyleBackColor = True
        '
        'ErrorProvider
        '
        Me.ErrorProvider.ContainerControl = Me
        '
        'ProjectManagerComboBox
        '
        Me.ProjectManagerComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ProjectItemBindingSource, "ProjectManager", True))
        Me.ProjectManagerComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ProjectManagerComboBox.FormattingEnabled = True
        Me.ProjectManagerComboBox.Location = New System.Drawing.Point(427, 38)
        Me.ProjectManagerComboBox.Name = "ProjectManagerComboBox"
        Me.ProjectManagerComboBox.Size = New System.Drawing.Size(200, 21)
        Me.ProjectManagerComboBox.TabIndex = 151
        '
        'ProjectManagerLabel
        '
        Me.ProjectManagerLabel.AutoSize = True
        Me.ProjectManagerLabel.Location = New System.Drawing.Point(333, 41)
        Me.ProjectManagerLabel.Name = "ProjectManagerLabel"
        Me.ProjectManagerLabel.Size = New System.Drawing.Size(88, 13)
        Me.ProjectManagerLabel.TabIndex = 150
        Me.ProjectManagerLabel.Text = "Project Manager:"
        '
        'StartDateDateTimePicker
        '
        Me.StartDateDateTimePicker.CustomFormat = ""
        Me.StartDateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProjectItemBindingSource, "StartDate", True))
        Me.StartDateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.StartDateDateTimePicker.Location = New System.Drawing.Point(123, 93)
        Me.StartDateDateTimePicker.Name = "StartDateDateTimePicker"
        Me.StartDateDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.StartDateDateTimePicker.TabIndex = 152
        Me.StartDateDateTimePicker.Value = New Date(2007, 4, 16, 0, 0, 0, 0)
        '
        'EndDateDateTimePicker
        '
        Me.EndDateDateTimePicker.CustomFormat = ""
        Me.EndDateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProjectItemBindingSource, "EndDate", True))
        Me.EndDateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.EndDateDateTimePicker.Location = New System.Drawing.Point(427, 65)
        Me.EndDateDateTimePicker.Name = "EndDateDateTimePicker"
        Me.EndDateDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.EndDateDateTimePicker.TabIndex = 153
        Me.EndDateDateTimePicker.Value = New Date(2007, 4, 16, 0, 0, 0, 0)
        '
        'SetupProjectForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(652, 383)
        Me.Controls.Add(Me.EndDateDateTimePicker)
        Me.Controls.Add(Me.StartDateDateTimePicker)
        Me.Controls.Add(Me.ProjectManagerComboBox)
        Me.Controls.Add(Me.ProjectManagerLabel)
        Me.Controls.Add(Me.ItemIsInactiveLabel)
        Me.Controls.Add(Me.ItemIsInactiveCheckBox)
        Me.Controls.Add(Me.EndDateLabel)
        Me.Controls.Add(Me.CustomerComboBox)
        Me.Controls.Add(Me.CustomerLabel)
        Me.Controls.Add(Me.DescriptionLabel)
        Me.Controls.Add(Me.DescriptionTextBox)
        Me.Controls.Add(Me.StartDateLabel)
        Me.Controls.Add(Me.ProjectNameLabel)
        Me.Controls.Add(Me.ProjectNameTextBox)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "SetupProjectForm"
        Me.Tag = "SetupProjectForm"
        Me.Text = "Project"
        CType(Me.ProjectItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents StartDateLabel As System.Windows.Forms.Label
    Friend WithEvents ProjectNameLabel As System.Windows.Forms.Label
    Friend WithEvents ProjectNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents DescriptionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CustomerComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents CustomerLabel As System.Windows.Forms.Label
    Friend WithEvents EndDateLabel As System.Windows.Forms.Label
    Friend WithEvents ItemIsInactiveLabel As System.Windows.Forms.Label
    Friend WithEvents ItemIsInactiveCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents ProjectManagerComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ProjectManagerLabel As System.Windows.Forms.Label
    Friend WithEvents StartDateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents EndDateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents ProjectItemBindingSource As System.Windows.Forms.BindingSource
End Class
