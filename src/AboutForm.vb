' Fills the about dialog from the executable's applicationSettings section when it loads, and
' closes it when OK is clicked.
Imports System.Configuration

Public NotInheritable Class AboutForm
    ''' <summary>
    ''' Reads the config file directly, so each value is its setting element's XML text; a missing
    ''' setting name leaves Get returning Nothing and the Value access throws.
    ''' </summary>
    Private Sub AboutForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Get app settings
        Dim appSection1 As ClientSettingsSection = CType(ConfigurationManager.OpenExeConfiguration(ConfigurationUserLevel.None).GetSection("applicationSettings/ObleVik.My.MySettings"), ClientSettingsSection)

        ' Product name
        LabelProductName.Text = String.Format("{0} {1}", _
                appSection1.Settings.Get("Name1").Value.ValueXml.InnerText, _
                appSection1.Settings.Get("Name2").Value.ValueXml.InnerText _
                )
        ' Each remaining field takes one setting by name, with InnerText dropping any markup.
        LabelSite.Text = appSection1.Settings.Get("Site").Value.ValueXml.InnerText
        LabelCopyrightLine1.Text = appSection1.Settings.Get("CopyrightLine1").Value.ValueXml.InnerText
        LabelCopyrightLine2.Text = appSection1.Settings.Get("CopyrightLine2").Value.ValueXml.InnerText
        TextBoxDescription.Text = appSection1.Settings.Get("Description").Value.ValueXml.InnerText
    End Sub

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub

End Class
