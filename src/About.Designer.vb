<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class About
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(About))
        Me.LibraryLabel = New System.Windows.Forms.Label
        Me.MelvatoLink = New System.Windows.Forms.LinkLabel
        Me.MelvatoLabel = New System.Windows.Forms.Label
        Me.iTextSharpLink = New System.Windows.Forms.LinkLabel
        Me.iTextSharpLabel = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'LibraryLabel
        '
        Me.LibraryLabel.Location = New System.Drawing.Point(24, 16)
        Me.LibraryLabel.Name = "LibraryLabel"
        Me.LibraryLabel.Size = New System.Drawing.Size(200, 16)
        Me.LibraryLabel.TabIndex = 4
        Me.LibraryLabel.Text = "This program uses the following:"
        '
        'MelvatoLink
        '
        Me.MelvatoLink.Location = New System.Drawing.Point(88, 48)
        Me.MelvatoLink.Name = "MelvatoLink"
        Me.MelvatoLink.Size = New System.Drawing.Size(152, 24)
        Me.MelvatoLink.TabIndex = 6
        Me.MelvatoLink.TabStop = True
        Me.MelvatoLink.Text = "Contoso Systems"
        '
        'MelvatoLabel
        '
        Me.MelvatoLabel.Location = New System.Drawing.Point(24, 52)
        Me.MelvatoLabel.Name = "MelvatoLabel"
        Me.MelvatoLabel.Size = New System.Drawing.Size(56, 16)
        Me.MelvatoLabel.TabIndex = 5
        Me.MelvatoLabel.Text = "Melvato"
        '
        'iTextSharpLink
        '
        Me.iTextSharpLink.Location = New System.Drawing.Point(88, 80)
        Me.iTextSharpLink.Name = "iTextSharpLink"
        Me.iTextSharpLink.Size = New System.Drawing.Size(104, 24)
        Me.iTextSharpLink.TabIndex = 8
        Me.iTextSharpLink.TabStop = True
        Me.iTextSharpLink.Text = "iTextSharp.sourceforge.net"
        '
        'iTextSharpLabel
        '
        Me.iTextSharpLabel.Location = New System.Drawing.Point(24, 84)
        Me.iTextSharpLabel.Name = "iTextSharpLabel"
        Me.iTextSharpLabel.Size = New System.Drawing.Size(64, 16)
        Me.iTextSharpLabel.TabIndex = 7
        Me.iTextSharpLabel.Text = "iTextSharp"
        '
        'About
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(288, 133)
        Me.Controls.Add(Me.iTextSharpLink)
        Me.Controls.Add(Me.iTextSharpLabel)
        Me.Controls.Add(Me.MelvatoLink)
        Me.Controls.Add(Me.MelvatoLabel)
        Me.Controls.Add(Me.LibraryLabel)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "About"
        Me.Tag = "About"
        Me.Text = "Melvato Accounting"
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents LibraryLabel As System.Windows.Forms.Label
    Private WithEvents MelvatoLink As System.Windows.Forms.LinkLabel
    Private WithEvents MelvatoLabel As System.Windows.Forms.Label
    Private WithEvents iTextSharpLink As System.Windows.Forms.LinkLabel
    Private WithEvents iTextSharpLabel As System.Windows.Forms.Label
End Class
