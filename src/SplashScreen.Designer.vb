<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SplashScreen
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents MainLayoutPanel As System.Windows.Forms.TableLayoutPanel

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SplashScreen))
        Me.MainLayoutPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel = New System.Windows.Forms.Panel()
        Me.CopyrightLine1Label = New System.Windows.Forms.Label()
        Me.CopyrightLine2Label = New System.Windows.Forms.Label()
        Me.SiteLabel = New System.Windows.Forms.Label()
        Me.NameLabel = New System.Windows.Forms.Label()
        Me.Name2Label = New System.Windows.Forms.Label()
        Me.MainLayoutPanel.SuspendLayout()
        Me.Panel.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainLayoutPanel
        '
        Me.MainLayoutPanel.BackgroundImage = CType(resources.GetObject("MainLayoutPanel.BackgroundImage"), System.Drawing.Image)
        Me.MainLayoutPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MainLayoutPanel.ColumnCount = 1
        Me.MainLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 259.0!))
        Me.MainLayoutPanel.Controls.Add(Me.Panel, 0, 0)
        Me.MainLayoutPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainLayoutPanel.Location = New System.Drawing.Point(0, 0)
        Me.MainLayoutPanel.Name = "MainLayoutPanel"
        Me.MainLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 218.0!))
        Me.MainLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 38.0!))
        Me.MainLayoutPanel.Size = New System.Drawing.Size(496, 303)
        Me.MainLayoutPanel.TabIndex = 0
        '
        'Panel
        '
        Me.Panel.BackColor = System.Drawing.Color.Transparent
        Me.Panel.Controls.Add(Me.Name2Label)
        Me.Panel.Controls.Add(Me.NameLabel)
        Me.Panel.Controls.Add(Me.SiteLabel)
        Me.Panel.Controls.Add(Me.CopyrightLine2Label)
        Me.Panel.Controls.Add(Me.CopyrightLine1Label)
        Me.Panel.Location = New System.Drawing.Point(3, 3)
        Me.Panel.Name = "Panel"
        Me.Panel.Size = New System.Drawing.Size(490, 297)
        Me.Panel.TabIndex = 0
        '
        'CopyrightLine1Label
        '
        Me.CopyrightLine1Label.AutoSize = True
        Me.CopyrightLine1Label.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CopyrightLine1Label.Location = New System.Drawing.Point(10, 267)
        Me.CopyrightLine1Label.Name = "CopyrightLine1Label"
        Me.CopyrightLine1Label.Size = New System.Drawing.Size(245, 14)
        Me.CopyrightLine1Label.TabIndex = 0
        Me.CopyrightLine1Label.Text = "Copyright 2007 Melvato Development International."
        '
        'CopyrightLine2Label
        '
        Me.CopyrightLine2Label.AutoSize = True
        Me.CopyrightLine2Label.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CopyrightLine2Label.Location = New System.Drawing.Point(10, 281)
        Me.CopyrightLine2Label.Name = "CopyrightLine2Label"
        Me.CopyrightLine2Label.Size = New System.Drawing.Size(99, 14)
        Me.CopyrightLine2Label.TabIndex = 1
        Me.CopyrightLine2Label.Text = "All rights reserved."
        '
        'SiteLabel
        '
        Me.SiteLabel.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.SiteLabel.ForeColor = System.Drawing.Color.White
        Me.SiteLabel.Location = New System.Drawing.Point(-3, -3)
        Me.SiteLabel.Name = "SiteLabel"
        Me.SiteLabel.Size = New System.Drawing.Size(493, 36)
        Me.SiteLabel.TabIndex = 2
        Me.SiteLabel.Text = "www.nebuladevelopment.example"
        Me.SiteLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NameLabel
        '
        Me.NameLabel.Font = New System.Drawing.Font("Arial", 45.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.NameLabel.Location = New System.Drawing.Point(9, 58)
        Me.NameLabel.Name = "NameLabel"
        Me.NameLabel.Size = New System.Drawing.Size(468, 140)
        Me.NameLabel.TabIndex = 3
        Me.NameLabel.Text = "Melvato Accounting"
        '
        'Name2Label
        '
        Me.Name2Label.Font = New System.Drawing.Font("Arial", 30.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Name2Label.ForeColor = System.Drawing.Color.DarkRed
        Me.Name2Label.Location = New System.Drawing.Point(9, 198)
        Me.Name2Label.Name = "Name2Label"
        Me.Name2Label.Size = New System.Drawing.Size(472, 42)
        Me.Name2Label.TabIndex = 4
        Me.Name2Label.Text = "Enterprise"
        Me.Name2Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SplashScreen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(496, 303)
        Me.ControlBox = False
        Me.Controls.Add(Me.MainLayoutPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SplashScreen"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.MainLayoutPanel.ResumeLayout(False)
        Me.Panel.ResumeLayout(False)
        Me.Panel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel As System.Windows.Forms.Panel
    Friend WithEvents CopyrightLine1Label As System.Windows.Forms.Label
    Friend WithEvents CopyrightLine2Label As System.Windows.Forms.Label
    Friend WithEvents SiteLabel As System.Windows.Forms.Label
    Friend WithEvents NameLabel As System.Windows.Forms.Label
    Friend WithEvents Name2Label As System.Windows.Forms.Label

End Class
