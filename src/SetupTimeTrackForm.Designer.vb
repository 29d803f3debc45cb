<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SetupTimeTrackForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SetupTimeTrackForm))
        Me.DateLabel = New System.Windows.Forms.Label
        Me.ServiceItemComboBox = New System.Windows.Forms.ComboBox
        Me.TimeTrackItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ServiceItemLabel = New System.Windows.Forms.Label
        Me.ErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ClassComboBox = New System.Windows.Forms.ComboBox
        Me.ClassLabel = New System.Windows.Forms.Label
        Me.DateDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.EmployeeComboBox = New System.Windows.Forms.ComboBox
        Me.EmployeeLabel = New System.Windows.Forms.Label
        Me.ProjectComboBox = New System.Windows.Forms.ComboBox
        Me.ProjectLabel = New System.Windows.Forms.Label
        Me.DurationLabel = New System.Windows.Forms.Label
        Me.DurationTextBox = New System.Windows.Forms.TextBox
        Me.MemoLabel = New System.Windows.Forms.Label
        Me.MemoTextBox = New System.Windows.Forms.TextBox
        Me.ReferenceLabel = New System.Windows.Forms.Label
        Me.ReferenceTextBox = New System.Windows.Forms.TextBox
        CType(Me.TimeTrackItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DateLabel
        '
        Me.DateLabel.AutoSize = True
        Me.DateLabel.Location = New System.Drawing.Point(42, 69)
        Me.DateLabel.Name = "DateLabel"
        Me.DateLabel.Size = New System.Drawing.Size(33, 13)
        Me.DateLabel.TabIndex = 114
        Me.DateLabel.Text = "Date:"
        '
        'ServiceItemComboBox
        '
        Me.ServiceItemComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TimeTrackItemBindingSource, "ServiceItem", True))
        Me.ServiceItemComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ServiceItemComboBox.FormattingEnabled = True
        Me.ServiceItemComboBox.Location = New System.Drawing.Point(427, 11)
        Me.ServiceItemComboBox.Name = "ServiceItemComboBox"
        Me.ServiceItemComboBox.Size = New System.Drawing.Size(200, 21)
        Me.ServiceItemComboBox.TabIndex = 135
        '
        'TimeTrackItemBindingSource
        '
        Me.TimeTrackItemBindingSource.DataSource = GetType(ObleVik.MelvatoOnlineWebService.TimeTrackItem)
        '
        'ServiceItemLabel
        '
        Me.ServiceItemLabel.AutoSize = True
        Me.ServiceItemLabel.Location = New System.Drawing.Point(352, 15)
        Me.ServiceItemLabel.Name = "ServiceItemLabel"
        Me.ServiceItemLabel.Size = New System.Drawing.Size(69, 13)
        Me.ServiceItemLabel.TabIndex = 134
        Me.ServiceItemLabel.Text = "Service Item:"
        '
        'ErrorProvider
        '
        Me.ErrorProvider.ContainerControl = Me
        '
        'ClassComboBox
        '
        Me.ClassComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TimeTrackItemBindingSource, "ClassItem", True))
        Me.ClassComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ClassComboBox.FormattingEnabled = True
        Me.ClassComboBox.Location = New System.Drawing.Point(427, 38)
        Me.ClassComboBox.Name = "ClassComboBox"
        Me.ClassComboBox.Size = New System.Drawing.Size(200, 21)
        Me.ClassComboBox.TabIndex = 151
        '
        'ClassLabel
        '
        Me.ClassLabel.AutoSize = True
        Me.ClassLabel.Location = New System.Drawing.Point(386, 41)
        Me.ClassLabel.Name = "ClassLabel"
        Me.ClassLabel.Size = New System.Drawing.Size(35, 13)
        Me.ClassLabel.TabIndex = 150
        Me.ClassLabel.Text = "Class:"
        '
        'DateDateTimePicker
        '
        Me.DateDateTimePicker.CustomFormat = ""
        Me.DateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TimeTrackItemBindingSource, "StartDate", True))
        Me.DateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateDateTimePicker.Location = New System.Drawing.Point(81, 65)
        Me.DateDateTimePicker.Name = "DateDateTimePicker"
        Me.DateDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.DateDateTimePicker.TabIndex = 152
        Me.DateDateTimePicker.Value = New Date(2007, 4, 16, 0, 0, 0, 0)
        '
        'EmployeeComboBox
        '
        Me.EmployeeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TimeTrackItemBindingSource, "Employee", True))
        Me.EmployeeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EmployeeComboBox.FormattingEnabled = True
        Me.EmployeeComboBox.Location = New System.Drawing.Point(81, 38)
        Me.EmployeeComboBox.Name = "EmployeeComboBox"
        Me.EmployeeComboBox.Size = New System.Drawing.Size(200, 21)
        Me.EmployeeComboBox.TabIndex = 157
        '
        'EmployeeLabel
        '
        Me.EmployeeLabel.AutoSize = True
        Me.EmployeeLabel.Location = New System.Drawing.Point(19, 41)
        Me.EmployeeLabel.Name = "EmployeeLabel"
        Me.EmployeeLabel.Size = New System.Drawing.Size(56, 13)
        Me.EmployeeLabel.TabIndex = 156
        Me.EmployeeLabel.Text = "Employee:"
        '
        'ProjectComboBox
        '
        Me.ProjectComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TimeTrackItemBindingSource, "Project", True))
        Me.ProjectComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ProjectComboBox.FormattingEnabled = True
        Me.ProjectComboBox.Location = New System.Drawing.Point(81, 11)
        Me.ProjectComboBox.Name = "ProjectComboBox"
        Me.ProjectComboBox.Size = New System.Drawing.Size(200, 21)
        Me.ProjectComboBox.TabIndex = 155
        '
        'ProjectLabel
        '
        Me.ProjectLabel.AutoSize = True
        Me.ProjectLabel.Location = New System.Drawing.Point(32, 15)
        Me.ProjectLabel.Name = "ProjectLabel"
        Me.ProjectLabel.Size = New System.Drawing.Size(43, 13)
        Me.ProjectLabel.TabIndex = 154
        Me.ProjectLabel.Text = "Project:"
        '
        'DurationLabel
        '
        Me.DurationLabel.AutoSize = True
        Me.DurationLabel.Location = New System.Drawing.Point(371, 69)
        Me.DurationLabel.Name = "DurationLabel"
        Me.DurationLabel.Size = New System.Drawing.Size(50, 13)
        Me.DurationLabel.TabIndex = 161
        Me.DurationLabel.Text = "Duration:"
        '
        'DurationTextBox
        '
        Me.DurationTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TimeTrackItemBindingSource, "Duration", True) With {.FormattingEnabled = True, .FormatString = "0.00"})
        Me.DurationTextBox.Location = New System.Drawing.Point(427, 66)
        Me.DurationTextBox.Name = "DurationTextBox"
        Me.DurationTextBox.Size = New System.Drawing.Size(200, 20)
        Me.DurationTextBox.TabIndex = 160
        '
        'MemoLabel
        '
        Me.MemoLabel.AutoSize = True
        Me.MemoLabel.Location = New System.Drawing.Point(382, 94)
        Me.MemoLabel.Name = "MemoLabel"
        Me.MemoLabel.Size = New System.Drawing.Size(39, 13)
        Me.MemoLabel.TabIndex = 159
        Me.MemoLabel.Text = "Memo:"
        '
        'MemoTextBox
        '
        Me.MemoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TimeTrackItemBindingSource, "Memo", True))
        Me.MemoTextBox.Location = New System.Drawing.Point(427, 92)
        Me.MemoTextBox.Name = "MemoTextBox"
        Me.MemoTextBox.Size = New System.Drawing.Size(200, 20)
        Me.MemoTextBox.TabIndex = 158
        '
        'ReferenceLabel
        '
        Me.ReferenceLabel.AutoSize = True
        Me.ReferenceLabel.Location = New System.Drawing.Point(15, 94)
        Me.ReferenceLabel.Name = "ReferenceLabel"
        Me.ReferenceLabel.Size = New System.Drawing.Size(60, 13)
        Me.ReferenceLabel.TabIndex = 163
        Me.ReferenceLabel.Text = "Reference:"
        '
        'ReferenceTextBox
        '
        Me.ReferenceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TimeTrackItemBindingSource, "Reference", True))
        Me.ReferenceTextBox.Location = New System.Drawing.Point(81, 92)
        Me.ReferenceTextBox.Name = "ReferenceTextBox"
        Me.ReferenceTextBox.Size = New System.Drawing.Size(200, 20)
        Me.ReferenceTextBox.TabIndex = 162
        '
        'SetupTimeTrackForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(652, 383)
        Me.Controls.Add(Me.ReferenceLabel)
        Me.Controls.Add(Me.ReferenceTextBox)
        Me.Controls.Add(Me.DurationLabel)
        Me.Controls.Add(Me.DurationTextBox)
        Me.Controls.Add(Me.MemoLabel)
        Me.Controls.Add(Me.MemoTextBox)
        Me.Controls.Add(Me.EmployeeComboBox)
        Me.Controls.Add(Me.EmployeeLabel)
        Me.Controls.Add(Me.ProjectComboBox)
        Me.Controls.Add(Me.ProjectLabel)
        Me.Controls.Add(Me.DateDateTimePicker)
        Me.Controls.Add(Me.ClassComboBox)
        Me.Controls.Add(Me.ClassLabel)
        Me.Controls.Add(Me.ServiceItemComboBox)
        Me.Controls.Add(Me.ServiceItemLabel)
        Me.Controls.Add(Me.DateLabel)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "SetupTimeTrackForm"
        Me.Tag = "SetupTimeTrackForm"
        Me.Text = "Time Tracking"
        CType(Me.TimeTrackItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DateLabel As System.Windows.Forms.Label
    Friend WithEvents ServiceItemComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ServiceItemLabel As System.Windows.Forms.Label
    Friend WithEvents ErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents ClassComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ClassLabel As System.Windows.Forms.Label
    Friend WithEvents DateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents EmployeeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents EmployeeLabel As System.Windows.Forms.Label
    Friend WithEvents ProjectComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ProjectLabel As System.Windows.Forms.Label
    Friend WithEvents ReferenceLabel As System.Windows.Forms.Label
    Friend WithEvents ReferenceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DurationLabel As System.Windows.Forms.Label
    Friend WithEvents DurationTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MemoLabel As System.Windows.Forms.Label
    Friend WithEvents MemoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TimeTrackItemBindingSource As System.Windows.Forms.BindingSource
End Class
