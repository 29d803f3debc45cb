<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class SetupPaymentMethodForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SetupPaymentMethodForm))
        Me.PaymentMethodLabel = New System.Windows.Forms.Label()
        Me.PaymentMethodTextBox = New System.Windows.Forms.TextBox()
        Me.PaymentMethodItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ItemIsInactiveLabel = New System.Windows.Forms.Label()
        Me.ItemIsInactiveCheckBox = New System.Windows.Forms.CheckBox()
        Me.ErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ExternalAccessLabel = New System.Windows.Forms.Label()
        Me.ExternalAccessCheckBox = New System.Windows.Forms.CheckBox()
        CType(Me.PaymentMethodItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PaymentMethodLabel
        '
        Me.PaymentMethodLabel.AutoSize = True
        Me.PaymentMethodLabel.Location = New System.Drawing.Point(14, 17)
        Me.PaymentMethodLabel.Name = "PaymentMethodLabel"
        Me.PaymentMethodLabel.Size = New System.Drawing.Size(90, 13)
        Me.PaymentMethodLabel.TabIndex = 113
        Me.PaymentMethodLabel.Text = "Payment Method:"
        '
        'PaymentMethodTextBox
        '
        Me.PaymentMethodTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PaymentMethodItemBindingSource, "PaymentMethod", True))
        Me.PaymentMethodTextBox.Location = New System.Drawing.Point(110, 13)
        Me.PaymentMethodTextBox.Name = "PaymentMethodTextBox"
        Me.PaymentMethodTextBox.Size = New System.Drawing.Size(200, 20)
        Me.PaymentMethodTextBox.TabIndex = 112
        '
        'PaymentMethodItemBindingSource
        '
        Me.PaymentMethodItemBindingSource.DataSource = GetType(ObleVik.MelvatoOnlineWebService.PaymentMethodItem)
        '
        'ItemIsInactiveLabel
        '
        Me.ItemIsInactiveLabel.AutoSize = True
        Me.ItemIsInactiveLabel.Location = New System.Drawing.Point(337, 45)
        Me.ItemIsInactiveLabel.Name = "ItemIsInactiveLabel"
        Me.ItemIsInactiveLabel.Size = New System.Drawing.Size(80, 13)
        Me.ItemIsInactiveLabel.TabIndex = 149
        Me.ItemIsInactiveLabel.Text = "Item is inactive:"
        '
        'ItemIsInactiveCheckBox
        '
        Me.ItemIsInactiveCheckBox.AutoSize = True
        Me.ItemIsInactiveCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.PaymentMethodItemBindingSource, "MethodIsInactive", True))
        Me.ItemIsInactiveCheckBox.Location = New System.Drawing.Point(423, 45)
        Me.ItemIsInactiveCheckBox.Name = "ItemIsInactiveCheckBox"
        Me.ItemIsInactiveCheckBox.Size = New System.Drawing.Size(15, 14)
        Me.ItemIsInactiveCheckBox.TabIndex = 148
        Me.ItemIsInactiveCheckBox.UseVisualStyleBackColor = True
        '
        'ErrorProvider
        '
        Me.ErrorProvider.ContainerControl = Me
        '
        'ExternalAccessLabel
        '
        Me.ExternalAccessLabel.AutoSize = True
        Me.ExternalAccessLabel.Location = New System.Drawing.Point(332, 16)
        Me.ExternalAccessLabel.Name = "ExternalAccessLabel"
        Me.ExternalAccessLabel.Size = New System.Drawing.Size(85, 13)
        Me.ExternalAccessLabel.TabIndex = 151
        Me.ExternalAccessLabel.Text = "External access:"
        '
        'ExternalAccessCheckBox
        '
        Me.ExternalAccessCheckBox.AutoSize = True
        Me.ExternalAccessCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.PaymentMethodItemBindingSource, "ExternalAccess", True))
        Me.ExternalAccessCheckBox.Location = New System.Drawing.Point(423, 16)
        Me.ExternalAccessCheckBox.Name = "ExternalAccessCheckBox"
        Me.ExternalAccessCheckBox.Size = New System.Drawing.Size(15, 14)
        Me.ExternalAccessCheckBox.TabIndex = 150
        Me.ExternalAccessCheckBox.UseVisualStyleBackColor = True
        '
        'SetupPaymentMethodForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(652, 383)
        Me.Controls.Add(Me.ExternalAccessLabel)
        Me.Controls.Add(Me.ExternalAccessCheckBox)
        Me.Controls.Add(Me.ItemIsInactiveLabel)
        Me.Controls.Add(Me.ItemIsInactiveCheckBox)
        Me.Controls.Add(Me.PaymentMethodLabel)
        Me.Controls.Add(Me.PaymentMethodTextBox)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "SetupPaymentMethodForm"
        Me.Tag = "SetupPaymentMethodForm"
        Me.Text = "Payment Method"
        CType(Me.PaymentMethodItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PaymentMethodLabel As System.Windows.Forms.Label
    Friend WithEvents PaymentMethodTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ItemIsInactiveLabel As System.Windows.Forms.Label
    Friend WithEvents ItemIsInactiveCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents ExternalAccessLabel As System.Windows.Forms.Label
    Friend WithEvents ExternalAccessCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents PaymentMethodItemBindingSource As System.Windows.Forms.BindingSource
End Class
