<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SetupCustomerMessageForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SetupCustomerMessageForm))
        Me.CustomerMessageLabel = New System.Windows.Forms.Label
        Me.CustomerMessageTextBox = New System.Windows.Forms.TextBox
        Me.CustomerMessageItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ClassIsInactiveLabel = New System.Windows.Forms.Label
        Me.ClassIsInactiveCheckBox = New System.Windows.Forms.CheckBox
        Me.ErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        CType(Me.CustomerMessageItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CustomerMessageLabel
        '
        Me.CustomerMessageLabel.AutoSize = True
        Me.CustomerMessageLabel.Location = New System.Drawing.Point(33, 15)
        Me.CustomerMessageLabel.Name = "CustomerMessageLabel"
        Me.CustomerMessageLabel.Size = New System.Drawing.Size(100, 13)
        Me.CustomerMessageLabel.TabIndex = 113
        Me.CustomerMessageLabel.Text = "Customer Message:"
        '
        'CustomerMessageTextBox
        '
        Me.CustomerMessageTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomerMessageItemBindingSource, "Message", True))
        Me.CustomerMessageTextBox.Location = New System.Drawing.Point(139, 12)
        Me.CustomerMessageTextBox.Name = "CustomerMessageTextBox"
        Me.CustomerMessageTextBox.Size = New System.Drawing.Size(200, 20)
        Me.CustomerMessageTextBox.TabIndex = 112
        '
        'CustomerMessageItemBindingSource
        '
        Me.CustomerMessageItemBindingSource.DataSource = GetType(ObleVik.MelvatoOnlineWebService.CustomerMessageItem)
        '
        'ClassIsInactiveLabel
        '
        Me.ClassIsInactiveLabel.AutoSize = True
        Me.ClassIsInactiveLabel.Location = New System.Drawing.Point(410, 15)
        Me.ClassIsInactiveLabel.Name = "ClassIsInactiveLabel"
        Me.ClassIsInactiveLabel.Size = New System.Drawing.Size(85, 13)
        Me.ClassIsInactiveLabel.TabIndex = 149
        Me.ClassIsInactiveLabel.Text = "Class is inactive:"
        '
        'ClassIsInactiveCheckBox
        '
        Me.ClassIsInactiveCheckBox.AutoSize = True
        Me.ClassIsInactiveCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.CustomerMessageItemBindingSource, "MessageIsInactive", True))
        Me.ClassIsInactiveCheckBox.Location = New System.Drawing.Point(501, 15)
        Me.ClassIsInactiveCheckBox.Name = "ClassIsInactiveCheckBox"
        Me.ClassIsInactiveCheckBox.Size = New System.Drawing.Size(15, 14)
        Me.ClassIsInactiveCheckBox.TabIndex = 148
        Me.ClassIsInactiveCheckBox.UseVisualStyleBackColor = True
        '
        'ErrorProvider
        '
        Me.ErrorProvider.ContainerControl = Me
        '
        'SetupCustomerMessageForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(652, 383)
        Me.Controls.Add(Me.ClassIsInactiveLabel)
        Me.Controls.Add(Me.ClassIsInactiveCheckBox)
        Me.Controls.Add(Me.CustomerMessageLabel)
        Me.Controls.Add(Me.CustomerMessageTextBox)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "SetupCustomerMessageForm"
        Me.Tag = "SetupCustomerMessageForm"
        Me.Text = "Customer Message"
        CType(Me.CustomerMessageItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CustomerMessageLabel As System.Windows.Forms.Label
    Friend WithEvents CustomerMessageTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ClassIsInactiveLabel As System.Windows.Forms.Label
    Friend WithEvents ClassIsInactiveCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents CustomerMessageItemBindingSource As System.Windows.Forms.BindingSource
End Class
