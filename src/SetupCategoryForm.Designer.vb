<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SetupCategoryForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SetupCategoryForm))
        Me.CategoryDescriptionLabel = New System.Windows.Forms.Label
        Me.CategoryDescriptionTextBox = New System.Windows.Forms.TextBox
        Me.CategoryItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CategoryNameLabel = New System.Windows.Forms.Label
        Me.CategoryNameTextBox = New System.Windows.Forms.TextBox
        Me.ErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.PictureURLLabel = New System.Windows.Forms.Label
        Me.PictureURLTextBox = New System.Windows.Forms.TextBox
        Me.BelongsToFamilyComboBox = New System.Windows.Forms.ComboBox
        Me.BelongsToFamilyLabel = New System.Windows.Forms.Label
        CType(Me.CategoryItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CategoryDescriptionLabel
        '
        Me.CategoryDescriptionLabel.AutoSize = True
        Me.CategoryDescriptionLabel.Location = New System.Drawing.Point(338, 25)
        Me.CategoryDescriptionLabel.Name = "CategoryDescriptionLabel"
        Me.CategoryDescriptionLabel.Size = New System.Drawing.Size(108, 13)
        Me.CategoryDescriptionLabel.TabIndex = 55
        Me.CategoryDescriptionLabel.Text = "Category Description:"
        '
        'CategoryDescriptionTextBox
        '
        Me.CategoryDescriptionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CategoryItemBindingSource, "Description", True))
        Me.CategoryDescriptionTextBox.Location = New System.Drawing.Point(452, 22)
        Me.CategoryDescriptionTextBox.Multiline = True
        Me.CategoryDescriptionTextBox.Name = "CategoryDescriptionTextBox"
        Me.CategoryDescriptionTextBox.Size = New System.Drawing.Size(187, 47)
        Me.CategoryDescriptionTextBox.TabIndex = 54
        '
        'CategoryItemBindingSource
        '
        Me.CategoryItemBindingSource.DataSource = GetType(ObleVik.MelvatoOnlineWebService.CategoryItem)
        '
        'CategoryNameLabel
        '
        Me.CategoryNameLabel.AutoSize = True
        Me.CategoryNameLabel.Location = New System.Drawing.Point(42, 25)
        Me.CategoryNameLabel.Name = "CategoryNameLabel"
        Me.CategoryNameLabel.Size = New System.Drawing.Size(83, 13)
        Me.CategoryNameLabel.TabIndex = 53
        Me.CategoryNameLabel.Text = "Category Name:"
        '
        'CategoryNameTextBox
        '
        Me.CategoryNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CategoryItemBindingSource, "Name", True))
        Me.CategoryNameTextBox.Location = New System.Drawing.Point(132, 22)
        Me.CategoryNameTextBox.Name = "CategoryNameTextBox"
        Me.CategoryNameTextBox.Size = New System.Drawing.Size(200, 20)
        Me.CategoryNameTextBox.TabIndex = 52
        '
        'ErrorProvider
        '
        Me.ErrorProvider.ContainerControl = Me
        '
        'PictureURLLabel
        '
        Me.PictureURLLabel.AutoSize = True
        Me.PictureURLLabel.Location = New System.Drawing.Point(12, 51)
        Me.PictureURLLabel.Name = "PictureURLLabel"
        Me.PictureURLLabel.Size = New System.Drawing.Size(113, 13)
        Me.PictureURLLabel.TabIndex = 57
        Me.PictureURLLabel.Text = "Category Picture URL:"
        '
        'PictureURLTextBox
        '
        Me.PictureURLTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CategoryItemBindingSource, "PictureURL", True))
        Me.PictureURLTextBox.Location = New System.Drawing.Point(132, 48)
        Me.PictureURLTextBox.Name = "PictureURLTextBox"
        Me.PictureURLTextBox.Size = New System.Drawing.Size(200, 20)
        Me.PictureURLTextBox.TabIndex = 56
        '
        'BelongsToFamilyComboBox
        '
        Me.BelongsToFamilyComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.CategoryItemBindingSource, "BelongsToFamily", True))
        Me.BelongsToFamilyComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BelongsToFamilyComboBox.FormattingEnabled = True
        Me.BelongsToFamilyComboBox.Location = New System.Drawing.Point(132, 74)
        Me.BelongsToFamilyComboBox.Name = "BelongsToFamilyComboBox"
        Me.BelongsToFamilyComboBox.Size = New System.Drawing.Size(200, 21)
        Me.BelongsToFamilyComboBox.TabIndex = 119
        '
        'BelongsToFamilyLabel
        '
        Me.BelongsToFamilyLabel.AutoSize = True
        Me.BelongsToFamilyLabel.Location = New System.Drawing.Point(29, 77)
        Me.BelongsToFamilyLabel.Name = "BelongsToFamilyLabel"
        Me.BelongsToFamilyLabel.Size = New System.Drawing.Size(96, 13)
        Me.BelongsToFamilyLabel.TabIndex = 118
        Me.BelongsToFamilyLabel.Text = "Belongs To Family:"
        '
        'SetupCategoryForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(652, 383)
        Me.Controls.Add(Me.BelongsToFamilyComboBox)
        Me.Controls.Add(Me.BelongsToFamilyLabel)
        Me.Controls.Add(Me.PictureURLLabel)
        Me.Controls.Add(Me.PictureURLTextBox)
        Me.Controls.Add(Me.CategoryDescriptionLabel)
        Me.Controls.Add(Me.CategoryDescriptionTextBox)
        Me.Controls.Add(Me.CategoryNameLabel)
        Me.Controls.Add(Me.CategoryNameTextBox)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "SetupCategoryForm"
        Me.Tag = "SetupCategoryForm"
        Me.Text = "Category"
        CType(Me.CategoryItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CategoryDescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents CategoryDescriptionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CategoryNameLabel As System.Windows.Forms.Label
    Friend WithEvents CategoryNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents PictureURLLabel As System.Windows.Forms.Label
    Friend WithEvents PictureURLTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BelongsToFamilyComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents BelongsToFamilyLabel As System.Windows.Forms.Label
    Friend WithEvents CategoryItemBindingSource As System.Windows.Forms.BindingSource
End Class
