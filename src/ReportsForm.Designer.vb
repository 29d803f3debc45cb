<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReportsForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ReportsForm))
        Me.ReportWebBrowser = New System.Windows.Forms.WebBrowser
        Me.SuspendLayout()
        '
        'ReportWebBrowser
        '
        Me.ReportWebBrowser.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReportWebBrowser.IsWebBrowserContextMenuEnabled = False
        Me.ReportWebBrowser.Location = New System.Drawing.Point(0, 0)
        Me.ReportWebBrowser.MinimumSize = New System.Drawing.Size(20, 20)
        Me.ReportWebBrowser.Name = "ReportWebBrowser"
        Me.ReportWebBrowser.Size = New System.Drawing.Size(749, 478)
        Me.ReportWebBrowser.TabIndex = 0
        Me.ReportWebBrowser.WebBrowserShortcutsEnabled = False
        '
        'ReportsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(749, 478)
        Me.Controls.Add(Me.ReportWebBrowser)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "ReportsForm"
        Me.Text = "ReportsForm"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportWebBrowser As System.Windows.Forms.WebBrowser
End Class
