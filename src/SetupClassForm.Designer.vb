<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SetupClassForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SetupClassForm))
        Me.NameLabel = New System.Windows.Forms.Label
        Me.NameTextBox = New System.Windows.Forms.TextBox
        Me.ClassItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SubitemOfComboBox = New System.Windows.Forms.ComboBox
        Me.SubitemOfLabel = New System.Windows.Forms.Label
        Me.SubitemLabel = New System.Windows.Forms.Label
        Me.SubitemCheckBox = New System.Windows.Forms.CheckBox
        Me.ClassIsInactiveLabel = New System.Windows.Forms.Label
        Me.ClassIsInactiveCheckBox = New System.Windows.Forms.CheckBox
        Me.ErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        CType(Me.ClassItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NameLabel
        '
        Me.NameLabel.AutoSize = True
        Me.NameLabel.Location = New System.Drawing.Point(42, 16)
        Me.NameLabel.Name = "NameLabel"
        Me.NameLabel.Size = New System.Drawing.Size(38, 13)
        Me.NameLabel.TabIndex = 113
        Me.NameLabel.Text = "Name:"
        '
        'NameTextBox
        '
        Me.NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClassItemBindingSource, "Name", True))
        Me.NameTextBox.Location = New System.Drawing.Point(86, 12)
        Me.NameTextBox.Name = "NameTextBox"
        Me.NameTextBox.Size = New System.Drawing.Size(200, 20)
        Me.NameTextBox.TabIndex = 112
        '
        'ClassItemBindingSource
        '
        Me.ClassItemBindingSource.DataSource = GetType(ObleVik.MelvatoOnlineWebService.ClassItem)
        '
        'SubitemOfComboBox
        '
        Me.SubitemOfComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ClassItemBindingSource, "SubitemOf", True))
        Me.SubitemOfComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SubitemOfComboBox.FormattingEnabled = True
        Me.SubitemOfComboBox.Location = New System.Drawing.Point(407, 35)
        Me.SubitemOfComboBox.Name = "SubitemOfComboBox"
        Me.SubitemOfComboBox.Size = New System.Drawing.Size(200, 21)
        Me.SubitemOfComboBox.TabIndex = 121
        '
        'SubitemOfLabel
        '
        Me.SubitemOfLabel.AutoSize = True
        Me.SubitemOfLabel.Location = New System.Drawing.Point(339, 38)
        Me.SubitemOfLabel.Name = "SubitemOfLabel"
        Me.SubitemOfLabel.Size = New System.Drawing.Size(62, 13)
        Me.SubitemOfLabel.TabIndex = 120
        Me.SubitemOfLabel.Text = "Subitem Of:"
        '
        'SubitemLabel
        '
        Me.SubitemLabel.AutoSize = True
        Me.SubitemLabel.Location = New System.Drawing.Point(352, 15)
        Me.SubitemLabel.Name = "SubitemLabel"
        Me.SubitemLabel.Size = New System.Drawing.Size(48, 13)
        Me.SubitemLabel.TabIndex = 123
        Me.SubitemLabel.Text = "Subitem:"
        '
        'SubitemCheckBox
        '
        Me.SubitemCheckBox.AutoSize = True
        Me.SubitemCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ClassItemBindingSource, "Subitem", True))
        Me.SubitemCheckBox.Location = New System.Drawing.Point(406, 15)
        Me.SubitemCheckBox.Name = "SubitemCheckBox"
        Me.SubitemCheckBox.Size = New System.Drawing.Size(15, 14)
        Me.SubitemCheckBox.TabIndex = 122
        Me.SubitemCheckBox.UseVisualStyleBackColor = True
        '
        'ClassIsInactiveLabel
        '
        Me.ClassIsInactiveLabel.AutoSize = True
        Me.ClassIsInactiveLabel.Location = New System.Drawing.Point(316, 62)
        Me.ClassIsInactiveLabel.Name = "ClassIsInactiveLabel"
        Me.ClassIsInactiveLabel.Size = New System.Drawing.Size(85, 13)
        Me.ClassIsInactiveLabel.TabIndex = 149
        Me.ClassIsInactiveLabel.Text = "Class is inactive:"
        '
        'ClassIsInactiveCheckBox
        '
        Me.ClassIsInactiveCheckBox.AutoSize = True
        Me.ClassIsInactiveCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ClassItemBindingSource, "ClassIsInactive", True))
        Me.ClassIsInactiveCheckBox.Location = New System.Drawing.Point(407, 62)
        Me.ClassIsInactiveCheckBox.Name = "ClassIsInactiveCheckBox"
        Me.ClassIsInactiveCheckBox.Size = New System.Drawing.Size(15, 14)
        Me.ClassIsInactiveCheckBox.TabIndex = 148
        Me.ClassIsInactiveCheckBox.UseVisualStyleBackColor = True
        '
        'ErrorProvider
        '
        Me.ErrorProvider.ContainerControl = Me
        '
        'SetupClassForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(652, 383)
        Me.Controls.Add(Me.ClassIsInactiveLabel)
        Me.Controls.Add(Me.ClassIsInactiveCheckBox)
        Me.Controls.Add(Me.SubitemLabel)
        Me.Controls.Add(Me.SubitemCheckBox)
        Me.Controls.Add(Me.SubitemOfComboBox)
        Me.Controls.Add(Me.SubitemOfLabel)
        Me.Controls.Add(Me.NameLabel)
        Me.Controls.Add(Me.NameTextBox)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "SetupClassForm"
        Me.Tag = "SetupClassForm"
        Me.Text = "Class Item"
        CType(Me.ClassItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents NameLabel As System.Windows.Forms.Label
    Friend WithEvents NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SubitemOfComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents SubitemOfLabel As System.Windows.Forms.Label
    Friend WithEvents SubitemLabel As System.Windows.Forms.Label
    Friend WithEvents SubitemCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ClassIsInactiveLabel As System.Windows.Forms.Label
    Friend WithEvents ClassIsInactiveCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents ClassItemBindingSource As System.Windows.Forms.BindingSource
End Class
