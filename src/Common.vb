' Provides shared helpers for validating form input, switching the main form's commands on and
' off, and reaching the web service. Both validators return True when the input fails its check,
' so callers treat True as an error. The two web service calls catch every exception and report it
' as False.
Imports System.Configuration
Imports System.Text.RegularExpressions

Public Module Common

#Region "Validator"
    ''' <summary>
    ''' Returns True for null or empty text, meaning the required value is missing.
    ''' </summary>
    Public Function RequiredFieldValidator(ByVal text As String) As Boolean
        Return String.IsNullOrEmpty(text)
    End Function

    ''' <summary>
    ''' Empty text returns False here, so an empty optional field passes and a required field needs
    ''' RequiredFieldValidator as well.
    ''' </summary>
    Public Function RegularExpressionValidator(ByVal text As String, ByVal pattern As String) As Boolean
        If Not String.IsNullOrEmpty(text) Then
            ' Matching ignores case, and a match anywhere in the text counts unless the pattern is
            ' anchored.
            Dim c As New Regex(pattern, RegexOptions.IgnoreCase)
            Return Not c.IsMatch(text)
        Else
            Return False
        End If
    End Function
#End Region

#Region "Runtime"
    ''' <summary>
    ''' Each flag enables or disables a toolbar button and its menu item together, so the two always
    ''' agree.
    ''' </summary>
    Public Sub ToolBar(ByRef mForm As MainForm, ByVal newButton As Boolean, ByVal saveButton As Boolean, ByVal refreshButton As Boolean, ByVal removeButton As Boolean, ByVal receiveButton As Boolean, ByVal printButton As Boolean, ByVal voidButton As Boolean, ByVal postButton As Boolean, ByVal memorizeButton As Boolean)

        With mForm

            .NewToolStripButton.Enabled = newButton
            .NewToolStripMenuItem.Enabled = newButton

            .SaveToolStripButton.Enabled = saveButton
            .SaveToolStripMenuItem.Enabled = saveButton

            .RefreshToolStripButton.Enabled = refreshButton
            .RefreshToolStripMenuItem.Enabled = refreshButton

            .RemoveToolStripButton.Enabled = removeButton
            .RemoveToolStripMenuItem.Enabled = removeButton

            .ReceiveToolStripButton.Enabled = receiveButton
            .ReceiveToolStripMenuItem.Enabled = receiveButton

            .PrintToolStripButton.Enabled = printButton
            .PrintToolStripMenuItem.Enabled = printButton

            ' Print preview has no flag of its own and follows printButton.
            .PrintPreviewToolStripButton.Enabled = printButton
            .PrintPreviewToolStripMenuItem.Enabled = printButton

            .VoidToolStripButton.Enabled = voidButton
            .VoidToolStripMenuItem.Enabled = voidButton

            .PostToolStripButton.Enabled = postButton
            .PostToolStripMenuItem.Enabled = postButton

            .MemorizeStripButton.Enabled = memorizeButton
            .MemorizeToolStripMenuItem.Enabled = memorizeButton

        End With
    End Sub

    ''' <summary>
    ''' Reads the configured service URL on every access and drops everything from the last slash,
    ''' so "x/y/Service.asmx" becomes "x/y". A value with no slash makes LastIndexOf return -1, and
    ''' Remove then throws.
    ''' </summary>
    Public ReadOnly Property WebServiceRoot() As String
        Get
            Dim ClientSection As ClientSettingsSection = CType(ConfigurationManager.OpenExeConfiguration(ConfigurationUserLevel.None).GetSection("applicationSettings/ObleVik.My.MySettings"), ClientSettingsSection)
            Dim serviceUrl As String = ClientSection.Settings.Get("ObleVik_MelvatoOnlineWebService_Service").Value.ValueXml.InnerText
            Return serviceUrl.Remove(serviceUrl.LastIndexOf("/"), serviceUrl.Length - serviceUrl.LastIndexOf("/"))
        End Get
    End Property

    Public Function TestConnection() As Boolean
        Try
            Dim o As New MelvatoOnlineWebService.Service

            Return o.ValidateConnection()
        Catch ex As System.Exception
            ' An unreachable service and a service that answers False look the same to the caller.
            Return False
        End Try

    End Function

    Public Function ValidateUser(ByVal userName As String, ByVal password As String) As Boolean
        Try
            Dim o As New MelvatoOnlineWebService.Service
            Return o.ValidateUser(userName, password)
        Catch ex As System.Exception
            ' A rejected login and a failed call both come back as False.
            Return False
        End Try
    End Function


#End Region
End Module
