<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SetupVendorTypeForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SetupVendorTypeForm))
        Me.VendorTypeLabel = New System.Windows.Forms.Label
        Me.VendorTypeTextBox = New System.Windows.Forms.TextBox
        Me.VendorTypeItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IsInactiveLabel = New System.Windows.Forms.Label
        Me.IsInactiveCheckBox = New System.Windows.Forms.CheckBox
        Me.ErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        CType(Me.VendorTypeItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'VendorTypeLabel
        '
        Me.VendorTypeLabel.AutoSize = True
        Me.VendorTypeLabel.Location = New System.Drawing.Point(15, 24)
        Me.VendorTypeLabel.Name = "VendorTypeLabel"
        Me.VendorTypeLabel.Size = New System.Drawing.Size(71, 13)
        Me.VendorTypeLabel.TabIndex = 42
        Me.VendorTypeLabel.Text = "Vendor Type:"
        '
        'VendorTypeTextBox
        '
        Me.VendorTypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorTypeItemBindingSource, "VendorType", True))
        Me.VendorTypeTextBox.Location = New System.Drawing.Point(102, 21)
        Me.VendorTypeTextBox.Name = "VendorTypeTextBox"
        Me.VendorTypeTextBox.Size = New System.Drawing.Size(200, 20)
        Me.VendorTypeTextBox.TabIndex = 41
        '
        'VendorTypeItemBindingSource
        '
        Me.VendorTypeItemBindingSource.DataSource = GetType(ObleVik.MelvatoOnlineWebService.VendorTypeItem)
        '
        'IsInactiveLabel
        '
        Me.IsInactiveLabel.AutoSize = True
        Me.IsInactiveLabel.Location = New System.Drawing.Point(434, 24)
        Me.IsInactiveLabel.Name = "IsInactiveLabel"
        Me.IsInactiveLabel.Size = New System.Drawing.Size(58, 13)
        Me.IsInactiveLabel.TabIndex = 55
        Me.IsInactiveLabel.Text = "Is inactive:"
        '
        'IsInactiveCheckBox
        '
        Me.IsInactiveCheckBox.AutoSize = True
        Me.IsInactiveCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.VendorTypeItemBindingSource, "Inactive", True))
        Me.IsInactiveCheckBox.Location = New System.Drawing.Point(498, 24)
        Me.IsInactiveCheckBox.Name = "IsInactiveCheckBox"
        Me.IsInactiveCheckBox.Size = New System.Drawing.Size(15, 14)
        Me.IsInactiveCheckBox.TabIndex = 54
        Me.IsInactiveCheckBox.UseVisualStyleBackColor = True
        '
        'ErrorProvider
        '
        Me.ErrorProvider.ContainerControl = Me
        '
        'SetupVendorTypeForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(652, 383)
        Me.Controls.Add(Me.IsInactiveLabel)
        Me.Controls.Add(Me.IsInactiveCheckBox)
        Me.Controls.Add(Me.VendorTypeLabel)
        Me.Controls.Add(Me.VendorTypeTextBox)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "SetupVendorTypeForm"
        Me.Tag = "SetupVendorTypeForm"
        Me.Text = "Vendor Type"
        CType(Me.VendorTypeItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents VendorTypeLabel As System.Windows.Forms.Label
    Friend WithEvents VendorTypeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IsInactiveLabel As System.Windows.Forms.Label
    Friend WithEvents IsInactiveCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents VendorTypeItemBindingSource As System.Windows.Forms.BindingSource
End Class
