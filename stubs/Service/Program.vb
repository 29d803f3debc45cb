' Stand-in for the accounting web service that the client calls, which is another program and not
' in this repository. It listens on the address of its Url setting (this machine) and keeps what
' the client sends, starting from Company.xml.
Imports System.Configuration
Imports System.IO

Public Module Program

    Sub Main(ByVal args As String())
        Dim url As String = If(args.Length > 0, args(0), ConfigurationManager.AppSettings("Url"))
        Dim server As SoapServer = StartServer(url)
        Console.WriteLine("The stand-in accounting web service answers at " & url)
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub

    ''' <summary>Starts a stand-in with the data a new company starts with.</summary>
    Public Function StartServer(ByVal url As String) As SoapServer
        Dim dataFile As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Company.xml")
        Dim server As New SoapServer(New Operations(New Store(dataFile)))
        server.Start(url)
        Return server
    End Function

End Module
