<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class SetupMemorizedTransactionForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SetupMemorizedTransactionForm))
        Me.NameLabel = New System.Windows.Forms.Label()
        Me.NameTextBox = New System.Windows.Forms.TextBox()
        Me.MemorizedTransactionItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.TrTypeLabel = New System.Windows.Forms.Label()
        Me.TrTypeTextBox = New System.Windows.Forms.TextBox()
        Me.TransIDLabel = New System.Windows.Forms.Label()
        Me.TransIDTextBox = New System.Windows.Forms.TextBox()
        CType(Me.MemorizedTransactionItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NameLabel
        '
        Me.NameLabel.AutoSize = True
        Me.NameLabel.Location = New System.Drawing.Point(66, 17)
        Me.NameLabel.Name = "NameLabel"
        Me.NameLabel.Size = New System.Drawing.Size(38, 13)
        Me.NameLabel.TabIndex = 113
        Me.NameLabel.Text = "Name:"
        '
        'NameTextBox
        '
        Me.NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MemorizedTransactionItemBindingSource, "Name", True))
        Me.NameTextBox.Location = New System.Drawing.Point(110, 13)
        Me.NameTextBox.Name = "NameTextBox"
        Me.NameTextBox.Size = New System.Drawing.Size(200, 20)
        Me.NameTextBox.TabIndex = 112
        '
        'MemorizedTransactionItemBindingSource
        '
        Me.MemorizedTransactionItemBindingSource.DataSource = GetType(ObleVik.MelvatoOnlineWebService.MemorizedTransactionItem)
        '
        'ErrorProvider
        '
        Me.ErrorProvider.ContainerControl = Me
        '
        'TrTypeLabel
        '
        Me.TrTypeLabel.AutoSize = True
        Me.TrTypeLabel.Location = New System.Drawing.Point(11, 45)
        Me.TrTypeLabel.Name = "TrTypeLabel"
        Me.TrTypeLabel.Size = New System.Drawing.Size(93, 13)
        Me.TrTypeLabel.TabIndex = 151
        Me.TrTypeLabel.Text = "Transaction Type:"
        '
        'TrTypeTextBox
        '
        Me.TrTypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MemorizedTransactionItemBindingSource, "TrType", True))
        Me.TrTypeTextBox.Location = New System.Drawing.Point(110, 41)
        Me.TrTypeTextBox.Name = "TrTypeTextBox"
        Me.TrTypeTextBox.ReadOnly = True
        Me.TrTypeTextBox.Size = New System.Drawing.Size(200, 20)
        Me.TrTypeTextBox.TabIndex = 150
        '
        'TransIDLabel
        '
        Me.TransIDLabel.AutoSize = True
        Me.TransIDLabel.Location = New System.Drawing.Point(337, 45)
        Me.TransIDLabel.Name = "TransIDLabel"
        Me.TransIDLabel.Size = New System.Drawing.Size(80, 13)
        Me.TransIDLabel.TabIndex = 153
        Me.TransIDLabel.Text = "Transaction ID:"
        '
        'TransIDTextBox
        '
        Me.TransIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MemorizedTransactionItemBindingSource, "TransID", True))
        Me.TransIDTextBox.Location = New System.Drawing.Point(423, 41)
        Me.TransIDTextBox.Name = "TransIDTextBox"
        Me.TransIDTextBox.ReadOnly = True
        Me.TransIDTextBox.Size = New System.Drawing.Size(200, 20)
        Me.TransIDTextBox.TabIndex = 152
        '
        'SetupMemorizedTransactionForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(652, 383)
        Me.Controls.Add(Me.TransIDLabel)
        Me.Controls.Add(Me.TransIDTextBox)
        Me.Controls.Add(Me.TrTypeLabel)
        Me.Controls.Add(Me.TrTypeTextBox)
        Me.Controls.Add(Me.NameLabel)
        Me.Controls.Add(Me.NameTextBox)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "SetupMemorizedTransactionForm"
        Me.Tag = "SetupMemorizedTransactionForm"
        Me.Text = "Memorized Transaction"
        CType(Me.MemorizedTransactionItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents NameLabel As System.Windows.Forms.Label
    Friend WithEvents NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents TrTypeLabel As System.Windows.Forms.Label
    Friend WithEvents TrTypeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TransIDLabel As System.Windows.Forms.Label
    Friend WithEvents TransIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MemorizedTransactionItemBindingSource As System.Windows.Forms.BindingSource
End Class
