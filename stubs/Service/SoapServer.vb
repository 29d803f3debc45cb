' Stand-in for the accounting web service, which is another program and not in this repository.
' This part speaks SOAP 1.1 document/literal the way the client's proxy does: the SOAPAction names
' the operation, and the proxy's own method of that name gives the parameters and the result, so
' no operation or item type is written here a second time.
Imports System.IO
Imports System.Net
Imports System.Reflection
Imports System.Text
Imports System.Threading
Imports System.Xml
Imports System.Xml.Serialization

Public Class SoapServer

    Private Const Tempuri As String = "http://tempuri.org/"
    Private Const SoapNamespace As String = "http://schemas.xmlsoap.org/soap/envelope/"

    Private ReadOnly listener As New HttpListener
    Private ReadOnly serializers As New Dictionary(Of String, XmlSerializer())
    Public ReadOnly Operations As Operations

    Public Sub New(ByVal operations As Operations)
        Me.Operations = operations
    End Sub

    ''' <summary>Listens on the scheme, host and port of the address; every path there is answered.</summary>
    Public Sub Start(ByVal url As String)
        listener.Prefixes.Add(New Uri(url).GetLeftPart(UriPartial.Authority) & "/")
        listener.Start()
        Dim worker As New Thread(AddressOf Listen)
        worker.IsBackground = True
        worker.Start()
    End Sub

    Public Sub [Stop]()
        listener.Close()
    End Sub

    Private Sub Listen()
        While listener.IsListening
            Dim context As HttpListenerContext
            Try
                context = listener.GetContext()
            Catch ex As Exception
                Return
            End Try
            Try
                Answer(context)
            Catch ex As Exception
                Console.Error.WriteLine(ex)
            End Try
        End While
    End Sub

    Private Sub Answer(ByVal context As HttpListenerContext)
        Dim action As String = If(context.Request.Headers("SOAPAction"), "").Trim(""""c)
        Dim name As String = action.Substring(action.LastIndexOf("/"c) + 1)
        Dim body As New MemoryStream
        Dim status As Integer = 200
        Dim writer As XmlWriter = XmlWriter.Create(body, New XmlWriterSettings With {.Encoding = New UTF8Encoding(False)})
        writer.WriteStartDocument()
        writer.WriteStartElement("soap", "Envelope", SoapNamespace)
        writer.WriteAttributeString("xmlns", "xsi", Nothing, "http://www.w3.org/2001/XMLSchema-instance")
        writer.WriteAttributeString("xmlns", "xsd", Nothing, "http://www.w3.org/2001/XMLSchema")
        writer.WriteStartElement("Body", SoapNamespace)
        Try
            Dim method As MethodInfo = GetType(Service).GetMethod(name, BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.DeclaredOnly)
            If method Is Nothing OrElse method.GetCustomAttributes(GetType(System.Web.Services.Protocols.SoapDocumentMethodAttribute), False).Length = 0 Then
                Throw New NotSupportedException("The stand-in service does not answer the operation '" & name & "'.")
            End If
            Dim pair As XmlSerializer() = SerializersOf(method)
            Dim reader As XmlReader = XmlReader.Create(context.Request.InputStream)
            reader.MoveToContent()
            reader.ReadStartElement("Envelope", SoapNamespace)
            reader.MoveToContent()
            If reader.LocalName = "Header" Then reader.Skip()
            reader.ReadStartElement("Body", SoapNamespace)
            reader.MoveToContent()
            Dim args As Object() = CType(pair(0).Deserialize(reader), Object())
            Dim result As Object
            SyncLock Operations
                result = Operations.Invoke(method, args)
            End SyncLock
            pair(1).Serialize(writer, If(method.ReturnType Is GetType(Void), New Object() {}, New Object() {result}))
        Catch ex As Exception
            Dim cause As Exception = If(TypeOf ex Is TargetInvocationException, ex.InnerException, ex)
            Console.Error.WriteLine(name & ": " & cause.Message)
            status = 500
            writer.WriteStartElement("Fault", SoapNamespace)
            writer.WriteElementString("faultcode", "", "soap:Server")
            writer.WriteElementString("faultstring", "", cause.Message)
            writer.WriteEndElement()
        End Try
        writer.WriteEndElement()
        writer.WriteEndElement()
        writer.Flush()
        context.Response.StatusCode = status
        context.Response.ContentType = "text/xml; charset=utf-8"
        context.Response.ContentLength64 = body.Length
        body.WriteTo(context.Response.OutputStream)
        context.Response.Close()
    End Sub

    ''' <summary>The request and response mappings of one proxy method, as the proxy itself builds them.</summary>
    Private Function SerializersOf(ByVal method As MethodInfo) As XmlSerializer()
        Dim pair As XmlSerializer() = Nothing
        If serializers.TryGetValue(method.Name, pair) Then Return pair
        Dim importer As New XmlReflectionImporter()
        Dim parameters As New List(Of XmlReflectionMember)
        For Each p As ParameterInfo In method.GetParameters()
            parameters.Add(New XmlReflectionMember With {.MemberName = p.Name, .MemberType = p.ParameterType, .XmlAttributes = New XmlAttributes(p)})
        Next
        Dim results As New List(Of XmlReflectionMember)
        If method.ReturnType IsNot GetType(Void) Then
            results.Add(New XmlReflectionMember With {.MemberName = method.Name & "Result", .MemberType = method.ReturnType, .XmlAttributes = New XmlAttributes(method.ReturnTypeCustomAttributes)})
        End If
        Dim mappings As XmlMapping() = {
            importer.ImportMembersMapping(method.Name, Tempuri, parameters.ToArray(), True),
            importer.ImportMembersMapping(method.Name & "Response", Tempuri, results.ToArray(), True)}
        ' One serializer per mapping: Mono's FromMappings refuses two mappings that share a
        ' primitive type, such as the string in and the string out of GetNewDocumentNumber.
        pair = mappings.Select(Function(m) XmlSerializer.FromMappings({m})(0)).ToArray()
        serializers(method.Name) = pair
        Return pair
    End Function

End Class
