' Fills the splash screen labels when it loads, with values read from the applicationSettings
' section of the executable's configuration file.
Imports System.Configuration

Public NotInheritable Class SplashScreen

    Private Sub SplashScreen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Set up the dialog text at runtime from the application settings.

        Dim section As System.Configuration.ClientSettingsSection
        ' ConfigurationUserLevel.None opens the application-level config file, not a per-user one.
        section = ConfigurationManager.OpenExeConfiguration(ConfigurationUserLevel.None).GetSection("applicationSettings/ObleVik.My.MySettings")

        ' Each named setting must exist, because Get returns Nothing for a missing name and
        ' reading Value would then fail.
        CopyrightLine1Label.Text = section.Settings.Get("CopyrightLine1").Value.ValueXml.InnerText
        CopyrightLine2Label.Text = section.Settings.Get("CopyrightLine2").Value.ValueXml.InnerText
        SiteLabel.Text = section.Settings.Get("Site").Value.ValueXml.InnerText
        NameLabel.Text = section.Settings.Get("Name1").Value.ValueXml.InnerText
        Name2Label.Text = section.Settings.Get("Name2").Value.ValueXml.InnerText

    End Sub

End Class
