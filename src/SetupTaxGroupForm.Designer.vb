<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SetupTaxGroupForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SetupTaxGroupForm))
        Me.TotalLabel = New System.Windows.Forms.Label
        Me.TotalTextBox = New System.Windows.Forms.TextBox
        Me.TaxGroupItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupDescriptionLabel = New System.Windows.Forms.Label
        Me.GroupDescriptionTextBox = New System.Windows.Forms.TextBox
        Me.GroupIDLabel = New System.Windows.Forms.Label
        Me.GroupIDTextBox = New System.Windows.Forms.TextBox
        Me.GroupIsInactiveLabel = New System.Windows.Forms.Label
        Me.GroupIsInactiveCheckBox = New System.Windows.Forms.CheckBox
        Me.ErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.TaxGroupDetailsGroupBox = New System.Windows.Forms.GroupBox
        Me.DescriptionLabel = New System.Windows.Forms.Label
        Me.DescriptionTextBox = New System.Windows.Forms.TextBox
        Me.TaxItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TaxIDLabel = New System.Windows.Forms.Label
        Me.AccountTextBox = New System.Windows.Forms.TextBox
        Me.TaxIDComboBox = New System.Windows.Forms.ComboBox
        Me.AccountLabel = New System.Windows.Forms.Label
        Me.PercentLabel = New System.Windows.Forms.Label
        Me.PercentTextBox = New System.Windows.Forms.TextBox
        Me.RemoveButton = New System.Windows.Forms.Button
        Me.ImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.ClearButton = New System.Windows.Forms.Button
        Me.AddButton = New System.Windows.Forms.Button
        Me.GroupDetailsGridView = New System.Windows.Forms.DataGridView
        Me.TaxIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DescriptionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PercentDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AccountDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.TaxGroupItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TaxGroupDetailsGroupBox.SuspendLayout()
        CType(Me.TaxItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupDetailsGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TotalLabel
        '
        Me.TotalLabel.AutoSize = True
        Me.TotalLabel.Location = New System.Drawing.Point(29, 40)
        Me.TotalLabel.Name = "TotalLabel"
        Me.TotalLabel.Size = New System.Drawing.Size(45, 13)
        Me.TotalLabel.TabIndex = 61
        Me.TotalLabel.Text = "Total %:"
        '
        'TotalTextBox
        '
        Me.TotalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TaxGroupItemBindingSource, "TotalPercent", True))
        Me.TotalTextBox.Location = New System.Drawing.Point(80, 37)
        Me.TotalTextBox.Name = "TotalTextBox"
        Me.TotalTextBox.ReadOnly = True
        Me.TotalTextBox.Size = New System.Drawing.Size(200, 20)
        Me.TotalTextBox.TabIndex = 60
        '
        'TaxGroupItemBindingSource
        '
        Me.TaxGroupItemBindingSource.DataSource = GetType(ObleVik.MelvatoOnlineWebService.TaxGroupItem)
        '
        'GroupDescriptionLabel
        '
        Me.GroupDescriptionLabel.AutoSize = True
        Me.GroupDescriptionLabel.Location = New System.Drawing.Point(370, 14)
        Me.GroupDescriptionLabel.Name = "GroupDescriptionLabel"
        Me.GroupDescriptionLabel.Size = New System.Drawing.Size(63, 13)
        Me.GroupDescriptionLabel.TabIndex = 67
        Me.GroupDescriptionLabel.Text = "Description:"
        '
        'GroupDescriptionTextBox
        '
        Me.GroupDescriptionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TaxGroupItemBindingSource, "TaxGroupName", True))
        Me.GroupDescriptionTextBox.Location = New System.Drawing.Point(439, 11)
        Me.GroupDescriptionTextBox.Name = "GroupDescriptionTextBox"
        Me.GroupDescriptionTextBox.Size = New System.Drawing.Size(200, 20)
        Me.GroupDescriptionTextBox.TabIndex = 66
        '
        'GroupIDLabel
        '
        Me.GroupIDLabel.AutoSize = True
        Me.GroupIDLabel.Location = New System.Drawing.Point(21, 14)
        Me.GroupIDLabel.Name = "GroupIDLabel"
        Me.GroupIDLabel.Size = New System.Drawing.Size(53, 13)
        Me.GroupIDLabel.TabIndex = 65
        Me.GroupIDLabel.Text = "Group ID:"
        '
        'GroupIDTextBox
        '
        Me.GroupIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TaxGroupItemBindingSource, "TaxGroupId", True))
        Me.GroupIDTextBox.Location = New System.Drawing.Point(80, 11)
        Me.GroupIDTextBox.Name = "GroupIDTextBox"
        Me.GroupIDTextBox.Size = New System.Drawing.Size(200, 20)
        Me.GroupIDTextBox.TabIndex = 64
        '
        'GroupIsInactiveLabel
        '
        Me.GroupIsInactiveLabel.AutoSize = True
        Me.GroupIsInactiveLabel.Location = New System.Drawing.Point(344, 40)
        Me.GroupIsInactiveLabel.Name = "GroupIsInactiveLabel"
        Me.GroupIsInactiveLabel.Size = New System.Drawing.Size(89, 13)
        Me.GroupIsInactiveLabel.TabIndex = 109
        Me.GroupIsInactiveLabel.Text = "Group is inactive:"
        '
        'GroupIsInactiveCheckBox
        '
        Me.GroupIsInactiveCheckBox.AutoSize = True
        Me.GroupIsInactiveCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TaxGroupItemBindingSource, "GroupIsInactive", True))
        Me.GroupIsInactiveCheckBox.Location = New System.Drawing.Point(439, 40)
        Me.GroupIsInactiveCheckBox.Name = "GroupIsInactiveCheckBox"
        Me.GroupIsInactiveCheckBox.Size = New System.Drawing.Size(15, 14)
        Me.GroupIsInactiveCheckBox.TabIndex = 108
        Me.GroupIsInactiveCheckBox.UseVisualStyleBackColor = True
        '
        'ErrorProvider
        '
        Me.ErrorProvider.ContainerControl = Me
        '
        'TaxGroupDetailsGroupBox
        '
        Me.TaxGroupDetailsGroupBox.Controls.Add(Me.DescriptionLabel)
        Me.TaxGroupDetailsGroupBox.Controls.Add(Me.DescriptionTextBox)
        Me.TaxGroupDetailsGroupBox.Controls.Add(Me.TaxIDLabel)
        Me.TaxGroupDetailsGroupBox.Controls.Add(Me.AccountTextBox)
        Me.TaxGroupDetailsGroupBox.Controls.Add(Me.TaxIDComboBox)
        Me.TaxGroupDetailsGroupBox.Controls.Add(Me.AccountLabel)
        Me.TaxGroupDetailsGroupBox.Controls.Add(Me.PercentLabel)
        Me.TaxGroupDetailsGroupBox.Controls.Add(Me.PercentTextBox)
        Me.TaxGroupDetailsGroupBox.Controls.Add(Me.RemoveButton)
        Me.TaxGroupDetailsGroupBox.Controls.Add(Me.ClearButton)
        Me.TaxGroupDetailsGroupBox.Controls.Add(Me.AddButton)
        Me.TaxGroupDetailsGroupBox.Controls.Add(Me.GroupDetailsGridView)
        Me.TaxGroupDetailsGroupBox.Location = New System.Drawing.Point(15, 77)
        Me.TaxGroupDetailsGroupBox.Name = "TaxGroupDetailsGroupBox"
        Me.TaxGroupDetailsGroupBox.Size = New System.Drawing.Size(624, 234)
        Me.TaxGroupDetailsGroupBox.TabIndex = 124
        Me.TaxGroupDetailsGroupBox.TabStop = False
        Me.TaxGroupDetailsGroupBox.Text = "Tax Group Details:"
        '
        'DescriptionLabel
        '
        Me.DescriptionLabel.AutoSize = True
        Me.DescriptionLabel.Location = New System.Drawing.Point(325, 32)
        Me.DescriptionLabel.Name = "DescriptionLabel"
        Me.DescriptionLabel.Size = New System.Drawing.Size(63, 13)
        Me.DescriptionLabel.TabIndex = 151
        Me.DescriptionLabel.Text = "Description:"
        '
        'DescriptionTextBox
        '
        Me.DescriptionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TaxItemBindingSource, "Description", True))
        Me.DescriptionTextBox.Location = New System.Drawing.Point(394, 29)
        Me.DescriptionTextBox.Name = "DescriptionTextBox"
        Me.DescriptionTextBox.ReadOnly = True
        Me.DescriptionTextBox.Size = New System.Drawing.Size(200, 20)
        Me.DescriptionTextBox.TabIndex = 150
        '
        'TaxItemBindingSource
        '
        Me.TaxItemBindingSource.DataSource = GetType(ObleVik.MelvatoOnlineWebService.TaxItem)
        '
        'TaxIDLabel
        '
        Me.TaxIDLabel.AutoSize = True
        Me.TaxIDLabel.Location = New System.Drawing.Point(17, 32)
        Me.TaxIDLabel.Name = "TaxIDLabel"
        Me.TaxIDLabel.Size = New System.Drawing.Size(42, 13)
        Me.TaxIDLabel.TabIndex = 149
        Me.TaxIDLabel.Text = "Tax ID:"
        '
        'AccountTextBox
        '
        Me.AccountTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TaxItemBindingSource, "Account", True))
        Me.AccountTextBox.Location = New System.Drawing.Point(394, 57)
        Me.AccountTextBox.Name = "AccountTextBox"
        Me.AccountTextBox.ReadOnly = True
        Me.AccountTextBox.Size = New System.Drawing.Size(200, 20)
        Me.AccountTextBox.TabIndex = 148
        '
        'TaxIDComboBox
        '
        Me.TaxIDComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TaxIDComboBox.FormattingEnabled = True
        Me.TaxIDComboBox.Location = New System.Drawing.Point(65, 24)
        Me.TaxIDComboBox.Name = "TaxIDComboBox"
        Me.TaxIDComboBox.Size = New System.Drawing.Size(200, 21)
        Me.TaxIDComboBox.TabIndex = 147
        '
        'AccountLabel
        '
        Me.AccountLabel.AutoSize = True
        Me.AccountLabel.Location = New System.Drawing.Point(338, 57)
        Me.AccountLabel.Name = "AccountLabel"
        Me.AccountLabel.Size = New System.Drawing.Size(50, 13)
        Me.AccountLabel.TabIndex = 146
        Me.AccountLabel.Text = "Account:"
        '
        'PercentLabel
        '
        Me.PercentLabel.AutoSize = True
        Me.PercentLabel.Location = New System.Drawing.Point(12, 57)
        Me.PercentLabel.Name = "PercentLabel"
        Me.PercentLabel.Size = New System.Drawing.Size(47, 13)
        Me.PercentLabel.TabIndex = 145
        Me.PercentLabel.Text = "Percent:"
        '
        'PercentTextBox
        '
        Me.PercentTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TaxItemBindingSource, "Percent", True))
        Me.PercentTextBox.Location = New System.Drawing.Point(65, 55)
        Me.PercentTextBox.Name = "PercentTextBox"
        Me.PercentTextBox.ReadOnly = True
        Me.PercentTextBox.Size = New System.Drawing.Size(200, 20)
        Me.PercentTextBox.TabIndex = 144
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
        'GroupDetailsGridView
        '
        Me.GroupDetailsGridView.AutoGenerateColumns = False
        Me.GroupDetailsGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.GroupDetailsGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GroupDetailsGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TaxIDDataGridViewTextBoxColumn, Me.DescriptionDataGridViewTextBoxColumn, Me.PercentDataGridViewTextBoxColumn, Me.AccountDataGridViewTextBoxColumn})
        Me.GroupDetailsGridView.DataSource = Me.GroupDetailsBindingSource
        Me.GroupDetailsGridView.Location = New System.Drawing.Point(7, 126)
        Me.GroupDetailsGridView.MultiSelect = False
        Me.GroupDetailsGridView.Name = "GroupDetailsGridView"
        Me.GroupDetailsGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.GroupDetailsGridView.Size = New System.Drawing.Size(611, 102)
        Me.GroupDetailsGridView.TabIndex = 100
        '
        'TaxIDDataGridViewTextBoxColumn
        '
        Me.TaxIDDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TaxIDDataGridViewTextBoxColumn.DataPropertyName = "TaxID"
        Me.TaxIDDataGridViewTextBoxColumn.HeaderText = "TaxID"
        Me.TaxIDDataGridViewTextBoxColumn.Name = "TaxIDDataGridViewTextBoxColumn"
        Me.TaxIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.TaxIDDataGridViewTextBoxColumn.Width = 61
        '
        'DescriptionDataGridViewTextBoxColumn
        '
        Me.DescriptionDataGridViewTextBoxColumn.DataPropertyName = "Description"
        Me.DescriptionDataGridViewTextBoxColumn.HeaderText = "Description"
        Me.DescriptionDataGridViewTextBoxColumn.Name = "DescriptionDataGridViewTextBoxColumn"
        Me.DescriptionDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PercentDataGridViewTextBoxColumn
        '
        Me.PercentDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.PercentDataGridViewTextBoxColumn.DataPropertyName = "Percent"
        Me.PercentDataGridViewTextBoxColumn.HeaderText = "Percent"
        Me.PercentDataGridViewTextBoxColumn.Name = "PercentDataGridViewTextBoxColumn"
        Me.PercentDataGridViewTextBoxColumn.ReadOnly = True
        Me.PercentDataGridViewTextBoxColumn.Width = 69
        '
        'AccountDataGridViewTextBoxColumn
        '
        Me.AccountDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.AccountDataGridViewTextBoxColumn.DataPropertyName = "Account"
        Me.AccountDataGridViewTextBoxColumn.HeaderText = "Account"
        Me.AccountDataGridViewTextBoxColumn.Name = "AccountDataGridViewTextBoxColumn"
        Me.AccountDataGridViewTextBoxColumn.ReadOnly = True
        Me.AccountDataGridViewTextBoxColumn.Width = 72
        '
        'GroupDetailsBindingSource
        '
        Me.GroupDetailsBindingSource.DataMember = "GroupDetails"
        Me.GroupDetailsBindingSource.DataSource = Me.TaxGroupItemBindingSource
        '
        'SetupTaxGroupForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(652, 323)
        Me.Controls.Add(Me.TaxGroupDetailsGroupBox)
        Me.Controls.Add(Me.GroupIsInactiveLabel)
        Me.Controls.Add(Me.GroupIsInactiveCheckBox)
        Me.Controls.Add(Me.GroupDescriptionLabel)
        Me.Controls.Add(Me.GroupDescriptionTextBox)
        Me.Controls.Add(Me.GroupIDLabel)
        Me.Controls.Add(Me.GroupIDTextBox)
        Me.Controls.Add(Me.TotalLabel)
        Me.Controls.Add(Me.TotalTextBox)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "SetupTaxGroupForm"
        Me.Tag = "SetupTaxGroupForm"
        Me.Text = "Tax Group"
        CType(Me.TaxGroupItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TaxGroupDetailsGroupBox.ResumeLayout(False)
        Me.TaxGroupDetailsGroupBox.PerformLayout()
        CType(Me.TaxItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupDetailsGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TotalLabel As System.Windows.Forms.Label
    Friend WithEvents TotalTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupDescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents GroupDescriptionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupIDLabel As System.Windows.Forms.Label
    Friend WithEvents GroupIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupIsInactiveLabel As System.Windows.Forms.Label
    Friend WithEvents GroupIsInactiveCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents TaxGroupDetailsGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents GroupDetailsGridView As System.Windows.Forms.DataGridView
    Friend WithEvents RemoveButton As System.Windows.Forms.Button
    Friend WithEvents ClearButton As System.Windows.Forms.Button
    Friend WithEvents AddButton As System.Windows.Forms.Button
    Friend WithEvents DescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents DescriptionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TaxIDLabel As System.Windows.Forms.Label
    Friend WithEvents AccountTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TaxIDComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents AccountLabel As System.Windows.Forms.Label
    Friend WithEvents PercentLabel As System.Windows.Forms.Label
    Friend WithEvents PercentTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TaxGroupItemBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GroupDetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TaxItemBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TaxIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescriptionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PercentDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AccountDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ImageList As System.Windows.Forms.ImageList
End Class
