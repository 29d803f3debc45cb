<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SetupFamilyForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SetupFamilyForm))
        Me.FamilyDescriptionLabel = New System.Windows.Forms.Label
        Me.FamilyDescriptionTextBox = New System.Windows.Forms.TextBox
        Me.FamilyItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FamilyNameLabel = New System.Windows.Forms.Label
        Me.FamilyNameTextBox = New System.Windows.Forms.TextBox
        Me.ErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.PictureURLLabel = New System.Windows.Forms.Label
        Me.PictureURLTextBox = New System.Windows.Forms.TextBox
        CType(Me.FamilyItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FamilyDescriptionLabel
        '
        Me.FamilyDescriptionLabel.AutoSize = True
        Me.FamilyDescriptionLabel.Location = New System.Drawing.Point(338, 25)
        Me.FamilyDescriptionLabel.Name = "FamilyDescriptionLabel"
        Me.FamilyDescriptionLabel.Size = New System.Drawing.Size(95, 13)
        Me.FamilyDescriptionLabel.TabIndex = 55
        Me.FamilyDescriptionLabel.Text = "Family Description:"
        '
        'FamilyDescriptionTextBox
        '
        Me.FamilyDescriptionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FamilyItemBindingSource, "Description", True))
        Me.FamilyDescriptionTextBox.Location = New System.Drawing.Point(439, 22)
        Me.FamilyDescriptionTextBox.Multiline = True
        Me.FamilyDescriptionTextBox.Name = "FamilyDescriptionTextBox"
        Me.FamilyDescriptionTextBox.Size = New System.Drawing.Size(200, 47)
        Me.FamilyDescriptionTextBox.TabIndex = 54
        '
        'FamilyItemBindingSource
        '
        Me.FamilyItemBindingSource.DataSource = GetType(ObleVik.MelvatoOnlineWebService.FamilyItem)
        '
        'FamilyNameLabel
        '
        Me.FamilyNameLabel.AutoSize = True
        Me.FamilyNameLabel.Location = New System.Drawing.Point(20, 25)
        Me.FamilyNameLabel.Name = "FamilyNameLabel"
        Me.FamilyNameLabel.Size = New System.Drawing.Size(70, 13)
        Me.FamilyNameLabel.TabIndex = 53
        Me.FamilyNameLabel.Text = "Family Name:"
        '
        'FamilyNameTextBox
        '
        Me.FamilyNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FamilyItemBindingSource, "Name", True))
        Me.FamilyNameTextBox.Location = New System.Drawing.Point(89, 23)
        Me.FamilyNameTextBox.Name = "FamilyNameTextBox"
        Me.FamilyNameTextBox.Size = New System.Drawing.Size(200, 20)
        Me.FamilyNameTextBox.TabIndex = 52
        '
        'ErrorProvider
        '
        Me.ErrorProvider.ContainerControl = Me
        '
        'PictureURLLabel
        '
        Me.PictureURLLabel.AutoSize = True
        Me.PictureURLLabel.Location = New System.Drawing.Point(20, 51)
        Me.PictureURLLabel.Name = "PictureURLLabel"
        Me.PictureURLLabel.Size = New System.Drawing.Size(68, 13)
        Me.PictureURLLabel.TabIndex = 57
        Me.PictureURLLabel.Text = "Picture URL:"
        '
        'PictureURLTextBox
        '
        Me.PictureURLTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FamilyItemBindingSource, "PictureURL", True))
        Me.PictureURLTextBox.Location = New System.Drawing.Point(89, 49)
        Me.PictureURLTextBox.Name = "PictureURLTextBox"
        Me.PictureURLTextBox.Size = New System.Drawing.Size(200, 20)
        Me.PictureURLTextBox.TabIndex = 56
        '
        'SetupFamilyForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(652, 383)
        Me.Controls.Add(Me.PictureURLLabel)
        Me.Controls.Add(Me.PictureURLTextBox)
        Me.Controls.Add(Me.FamilyDescriptionLabel)
        Me.Controls.Add(Me.FamilyDescriptionTextBox)
        Me.Controls.Add(Me.FamilyNameLabel)
        Me.Controls.Add(Me.FamilyNameTextBox)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "SetupFamilyForm"
        Me.Tag = "SetupFamilyForm"
        Me.Text = "Family"
        CType(Me.FamilyItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FamilyDescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents FamilyDescriptionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FamilyNameLabel As System.Windows.Forms.Label
    Friend WithEvents FamilyNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents PictureURLLabel As System.Windows.Forms.Label
    Friend WithEvents PictureURLTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FamilyItemBindingSource As System.Windows.Forms.BindingSource
End Class
