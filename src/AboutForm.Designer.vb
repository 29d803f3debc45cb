<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AboutForm
    Inherits System.Windows.Forms.Form

    'Form переопределяет dispose для очистки списка компонентов.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AboutForm))
        Me.Panel = New System.Windows.Forms.Panel
        Me.LogoPictureBox = New System.Windows.Forms.PictureBox
        Me.LabelProductName = New System.Windows.Forms.Label
        Me.LabelSite = New System.Windows.Forms.Label
        Me.LabelCopyrightLine1 = New System.Windows.Forms.Label
        Me.LabelCopyrightLine2 = New System.Windows.Forms.Label
        Me.TextBoxDescription = New System.Windows.Forms.TextBox
        Me.OKButton = New System.Windows.Forms.Button
        Me.Panel.SuspendLayout()
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel
        '
        Me.Panel.Controls.Add(Me.LabelCopyrightLine1)
        Me.Panel.Controls.Add(Me.LogoPictureBox)
        Me.Panel.Controls.Add(Me.LabelProductName)
        Me.Panel.Controls.Add(Me.LabelSite)
        Me.Panel.Controls.Add(Me.LabelCopyrightLine2)
        Me.Panel.Controls.Add(Me.TextBoxDescription)
        Me.Panel.Controls.Add(Me.OKButton)
        Me.Panel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel.ForeColor = System.Drawing.SystemColors.Control
        Me.Panel.Location = New System.Drawing.Point(9, 9)
        Me.Panel.Name = "Panel"
        Me.Panel.Size = New System.Drawing.Size(396, 258)
        Me.Panel.TabIndex = 0
        '
        'LogoPictureBox
        '
        Me.LogoPictureBox.Image = CType(resources.GetObject("LogoPictureBox.Image"), System.Drawing.Image)
        Me.LogoPictureBox.Location = New System.Drawing.Point(81, 0)
        Me.LogoPictureBox.Name = "LogoPictureBox"
        Me.LogoPictureBox.Size = New System.Drawing.Size(232, 47)
        Me.LogoPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LogoPictureBox.TabIndex = 5
        Me.LogoPictureBox.TabStop = False
        '
        'LabelProductName
        '
        Me.LabelProductName.AutoSize = True
        Me.LabelProductName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LabelProductName.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelProductName.Location = New System.Drawing.Point(6, 58)
        Me.LabelProductName.Margin = New System.Windows.Forms.Padding(6, 0, 3, 0)
        Me.LabelProductName.MaximumSize = New System.Drawing.Size(0, 17)
        Me.LabelProductName.Name = "LabelProductName"
        Me.LabelProductName.Size = New System.Drawing.Size(87, 13)
        Me.LabelProductName.TabIndex = 6
        Me.LabelProductName.Text = "Product Name"
        Me.LabelProductName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelSite
        '
        Me.LabelSite.AutoSize = True
        Me.LabelSite.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelSite.Location = New System.Drawing.Point(6, 109)
        Me.LabelSite.Margin = New System.Windows.Forms.Padding(6, 0, 3, 0)
        Me.LabelSite.MaximumSize = New System.Drawing.Size(0, 17)
        Me.LabelSite.Name = "LabelSite"
        Me.LabelSite.Size = New System.Drawing.Size(25, 13)
        Me.LabelSite.TabIndex = 7
        Me.LabelSite.Text = "Site"
        Me.LabelSite.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelCopyrightLine1
        '
        Me.LabelCopyrightLine1.AutoSize = True
        Me.LabelCopyrightLine1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelCopyrightLine1.Location = New System.Drawing.Point(6, 75)
        Me.LabelCopyrightLine1.Margin = New System.Windows.Forms.Padding(6, 0, 3, 0)
        Me.LabelCopyrightLine1.MaximumSize = New System.Drawing.Size(0, 17)
        Me.LabelCopyrightLine1.Name = "LabelCopyrightLine1"
        Me.LabelCopyrightLine1.Size = New System.Drawing.Size(83, 13)
        Me.LabelCopyrightLine1.TabIndex = 4
        Me.LabelCopyrightLine1.Text = "Copyright Line 1"
        Me.LabelCopyrightLine1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelCopyrightLine2
        '
        Me.LabelCopyrightLine2.AutoSize = True
        Me.LabelCopyrightLine2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelCopyrightLine2.Location = New System.Drawing.Point(6, 92)
        Me.LabelCopyrightLine2.Margin = New System.Windows.Forms.Padding(6, 0, 3, 0)
        Me.LabelCopyrightLine2.MaximumSize = New System.Drawing.Size(0, 17)
        Me.LabelCopyrightLine2.Name = "LabelCopyrightLine2"
        Me.LabelCopyrightLine2.Size = New System.Drawing.Size(83, 13)
        Me.LabelCopyrightLine2.TabIndex = 1
        Me.LabelCopyrightLine2.Text = "Copyright Line 2"
        Me.LabelCopyrightLine2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBoxDescription
        '
        Me.TextBoxDescription.Location = New System.Drawing.Point(9, 129)
        Me.TextBoxDescription.Margin = New System.Windows.Forms.Padding(6, 3, 3, 3)
        Me.TextBoxDescription.Multiline = True
        Me.TextBoxDescription.Name = "TextBoxDescription"
        Me.TextBoxDescription.ReadOnly = True
        Me.TextBoxDescription.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBoxDescription.Size = New System.Drawing.Size(384, 100)
        Me.TextBoxDescription.TabIndex = 2
        Me.TextBoxDescription.TabStop = False
        Me.TextBoxDescription.Text = resources.GetString("TextBoxDescription.Text")
        '
        'OKButton
        '
        Me.OKButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OKButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.OKButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OKButton.Location = New System.Drawing.Point(318, 235)
        Me.OKButton.Name = "OKButton"
        Me.OKButton.Size = New System.Drawing.Size(75, 20)
        Me.OKButton.TabIndex = 3
        Me.OKButton.Text = "&OK"
        '
        'AboutForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(414, 276)
        Me.Controls.Add(Me.Panel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AboutForm"
        Me.Padding = New System.Windows.Forms.Padding(9)
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "About"
        Me.Panel.ResumeLayout(False)
        Me.Panel.PerformLayout()
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel As System.Windows.Forms.Panel
    Friend WithEvents LogoPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents LabelProductName As System.Windows.Forms.Label
    Friend WithEvents LabelSite As System.Windows.Forms.Label
    Friend WithEvents LabelCopyrightLine1 As System.Windows.Forms.Label
    Friend WithEvents LabelCopyrightLine2 As System.Windows.Forms.Label
    Friend WithEvents TextBoxDescription As System.Windows.Forms.TextBox
    Friend WithEvents OKButton As System.Windows.Forms.Button

End Class
