<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class SetupShippingMethodForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SetupShippingMethodForm))
        Me.ShippingMethodLabel = New System.Windows.Forms.Label()
        Me.ShippingMethodTextBox = New System.Windows.Forms.TextBox()
        Me.ShippingMethodItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ItemIsInactiveLabel = New System.Windows.Forms.Label()
        Me.ItemIsInactiveCheckBox = New System.Windows.Forms.CheckBox()
        Me.ErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.AccountNoLabel = New System.Windows.Forms.Label()
        Me.AccountNoTextBox = New System.Windows.Forms.TextBox()
        CType(Me.ShippingMethodItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ShippingMethodLabel
        '
        Me.ShippingMethodLabel.AutoSize = True
        Me.ShippingMethodLabel.Location = New System.Drawing.Point(14, 17)
        Me.ShippingMethodLabel.Name = "ShippingMethodLabel"
        Me.ShippingMethodLabel.Size = New System.Drawing.Size(90, 13)
        Me.ShippingMethodLabel.TabIndex = 113
        Me.ShippingMethodLabel.Text = "Shipping Method:"
        '
        'ShippingMethodTextBox
        '
        Me.ShippingMethodTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShippingMethodItemBindingSource, "ShippingMethod", True))
        Me.ShippingMethodTextBox.Location = New System.Drawing.Point(110, 13)
        Me.ShippingMethodTextBox.Name = "ShippingMethodTextBox"
        Me.ShippingMethodTextBox.Size = New System.Drawing.Size(200, 20)
        Me.ShippingMethodTextBox.TabIndex = 112
        '
        'ShippingMethodItemBindingSource
        '
        Me.ShippingMethodItemBindingSource.DataSource = GetType(ObleVik.MelvatoOnlineWebService.ShippingMethodItem)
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
        Me.ItemIsInactiveCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ShippingMethodItemBindingSource, "MethodIsInactive", True))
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
        'AccountNoLabel
        '
        Me.AccountNoLabel.AutoSize = True
        Me.AccountNoLabel.Location = New System.Drawing.Point(350, 16)
        Me.AccountNoLabel.Name = "AccountNoLabel"
        Me.AccountNoLabel.Size = New System.Drawing.Size(67, 13)
        Me.AccountNoLabel.TabIndex = 151
        Me.AccountNoLabel.Text = "Account No:"
        '
        'AccountNoTextBox
        '
        Me.AccountNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShippingMethodItemBindingSource, "AccountNumber", True))
        Me.AccountNoTextBox.Location = New System.Drawing.Point(423, 12)
        Me.AccountNoTextBox.Name = "AccountNoTextBox"
        Me.AccountNoTextBox.Size = New System.Drawing.Size(200, 20)
        Me.AccountNoTextBox.TabIndex = 150
        '
        'SetupShippingMethodForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(652, 383)
        Me.Controls.Add(Me.AccountNoLabel)
        Me.Controls.Add(Me.AccountNoTextBox)
        Me.Controls.Add(Me.ItemIsInactiveLabel)
        Me.Controls.Add(Me.ItemIsInactiveCheckBox)
        Me.Controls.Add(Me.ShippingMethodLabel)
        Me.Controls.Add(Me.ShippingMethodTextBox)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "SetupShippingMethodForm"
        Me.Tag = "SetupShippingMethodForm"
        Me.Text = "Shipping Method"
        CType(Me.ShippingMethodItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ShippingMethodLabel As System.Windows.Forms.Label
    Friend WithEvents ShippingMethodTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ItemIsInactiveLabel As System.Windows.Forms.Label
    Friend WithEvents ItemIsInactiveCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents AccountNoLabel As System.Windows.Forms.Label
    Friend WithEvents AccountNoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ShippingMethodItemBindingSource As System.Windows.Forms.BindingSource
End Class
