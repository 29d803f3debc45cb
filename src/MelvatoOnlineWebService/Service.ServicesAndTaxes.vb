' Wraps remote SOAP operations that list, fetch, check, add, update and remove service, tax and
' tax-group records, and exposes each one as a blocking method plus two Async overloads. The
' blocking methods pass the operation name and an argument array to the inherited Invoke, then
' cast the first element of the reply array to the declared return type. The Async overloads
' create a completion delegate on first use, keep it in a field for that operation, and hand it to
' InvokeAsync. The matching On...OperationCompleted handler later unwraps the
' InvokeCompletedEventArgs and raises that operation's Completed event. Callers of the Async forms
' therefore get results only through those events, and must subscribe before starting the call.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace MelvatoOnlineWebService
    
    Partial Public Class Service
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The SOAP attribute fixes the action, the request and response namespaces, literal use
        ''' and wrapped parameter style. Under the wrapped style the request body is one element
        ''' named after the operation, with each argument as a child element. Changing any of these
        ''' values changes what goes on the wire, so they have to stay in step with the service's
        ''' contract.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetServicesList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetServicesList() As ServiceItem()
            ' Invoke looks up this method by the name string to read its SOAP metadata, so the
            ' string must match the method's own name exactly. New Object(-1) {} has upper bound
            ' -1, which means zero elements, matching the empty parameter list. The call blocks
            ' until the reply arrives, and a server fault surfaces as a SoapException.
            Dim results() As Object = Me.Invoke("GetServicesList", New Object(-1) {})
            ' The first element of the reply array holds the deserialised return value. If it is
            ' Nothing, CType passes Nothing through without throwing, so callers should handle a
            ' Nothing array as well as an empty one.
            Return CType(results(0),ServiceItem())
        End Function
        
        ''' <summary>
        ''' Forwards Nothing as userState, so completions of several concurrent calls started
        ''' through this overload cannot be told apart in the event handler.
        ''' </summary>
        Public Overloads Sub GetServicesListAsync()
            Me.GetServicesListAsync(Nothing)
        End Sub
        
        Public Overloads Sub GetServicesListAsync(ByVal userState As Object)
            ' The delegate is built only on the first Async call and then kept in the field, so
            ' later requests reuse the same instance instead of allocating a new one each time.
            If (Me.GetServicesListOperationCompleted Is Nothing) Then
                Me.GetServicesListOperationCompleted = AddressOf Me.OnGetServicesListOperationCompleted
            End If
            ' InvokeAsync returns immediately. The reply, an error or a cancellation later arrives
            ' through the cached delegate, carrying userState unchanged so a handler can match it
            ' to this request.
            Me.InvokeAsync("GetServicesList", New Object(-1) {}, Me.GetServicesListOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetServicesListOperationCompleted(ByVal arg As Object)
            ' Tests the event's backing field, which Visual Basic names by adding Event to the
            ' event name. When no handler is attached the field is Nothing, and the outcome of the
            ' call, including any error, is dropped without notice.
            If (Not (Me.GetServicesListCompletedEvent) Is Nothing) Then
                ' InvokeAsync hands its completion data over as Object, so it is cast back here to
                ' reach Results, Error, Cancelled and UserState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The whole Results array goes into the typed event args rather than a cast
                ' element. A failed or cancelled call therefore still raises the event with Error
                ' or Cancelled set, instead of throwing inside this callback.
                RaiseEvent GetServicesListCompleted(Me, New GetServicesListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetServiceItem", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetServiceItem(ByVal serviceName As String) As ServiceItem
            ' The argument array is positional: element 0 fills serviceName. Under the wrapped
            ' style the parameter's name becomes the child element's name, so renaming the
            ' parameter changes the XML that is sent.
            Dim results() As Object = Me.Invoke("GetServiceItem", New Object() {serviceName})
            ' When the reply holds no item, results(0) is Nothing and CType returns Nothing rather
            ' than failing, so callers need to check the result before using it.
            Return CType(results(0),ServiceItem)
        End Function
        
        Public Overloads Sub GetServiceItemAsync(ByVal serviceName As String)
            ' Same shape as the parameterless list overload: the name is forwarded and userState
            ' is left as Nothing.
            Me.GetServiceItemAsync(serviceName, Nothing)
        End Sub
        
        Public Overloads Sub GetServiceItemAsync(ByVal serviceName As String, ByVal userState As Object)
            ' Uses the same lazy delegate caching, with a separate field for this operation, so
            ' its completions never reach another operation's handler.
            If (Me.GetServiceItemOperationCompleted Is Nothing) Then
                Me.GetServiceItemOperationCompleted = AddressOf Me.OnGetServiceItemOperationCompleted
            End If
            ' The name sits in the same array position as in the blocking call. Keeping the two in
            ' step matters because both send the same SOAP message.
            Me.InvokeAsync("GetServiceItem", New Object() {serviceName}, Me.GetServiceItemOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetServiceItemOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetServiceItemCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args receive the raw Results array, and the fetched item is read from
                ' them by the handler.
                RaiseEvent GetServiceItemCompleted(Me, New GetServiceItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ServiceNameIsPresent", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ServiceNameIsPresent(ByVal serviceName As String) As Boolean
            ' Sends the name as the single wrapped argument and blocks for a yes or no answer.
            Dim results() As Object = Me.Invoke("ServiceNameIsPresent", New Object() {serviceName})
            ' In Visual Basic, CType of Nothing to Boolean yields False. A reply whose first
            ' element is Nothing therefore reads as "not present" instead of raising an error.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub ServiceNameIsPresentAsync(ByVal serviceName As String)
            ' Starts the presence check without a correlation token.
            Me.ServiceNameIsPresentAsync(serviceName, Nothing)
        End Sub
        
        Public Overloads Sub ServiceNameIsPresentAsync(ByVal serviceName As String, ByVal userState As Object)
            If (Me.ServiceNameIsPresentOperationCompleted Is Nothing) Then
                Me.ServiceNameIsPresentOperationCompleted = AddressOf Me.OnServiceNameIsPresentOperationCompleted
            End If
            ' The Boolean answer comes back inside the Results array handed to the completion
            ' handler below.
            Me.InvokeAsync("ServiceNameIsPresent", New Object() {serviceName}, Me.ServiceNameIsPresentOperationCompleted, userState)
        End Sub
        
        Private Sub OnServiceNameIsPresentOperationCompleted(ByVal arg As Object)
            If (Not (Me.ServiceNameIsPresentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is passed whole. The Boolean is taken from it by the event args, not
                ' here, so this handler works the same when Error is set.
                RaiseEvent ServiceNameIsPresentCompleted(Me, New ServiceNameIsPresentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NewService", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub NewService(ByVal service As ServiceItem)
            ' The operation declares no return value, so Invoke's reply array is ignored. Success
            ' is shown only by the absence of an exception, and a server fault throws.
            Me.Invoke("NewService", New Object() {service})
        End Sub
        
        Public Overloads Sub NewServiceAsync(ByVal service As ServiceItem)
            ' Fire-and-forget variant without a userState token.
            Me.NewServiceAsync(service, Nothing)
        End Sub
        
        Public Overloads Sub NewServiceAsync(ByVal service As ServiceItem, ByVal userState As Object)
            If (Me.NewServiceOperationCompleted Is Nothing) Then
                Me.NewServiceOperationCompleted = AddressOf Me.OnNewServiceOperationCompleted
            End If
            ' The ServiceItem object is passed by reference into the argument array and serialised
            ' when the request is built.
            Me.InvokeAsync("NewService", New Object() {service}, Me.NewServiceOperationCompleted, userState)
        End Sub
        
        Private Sub OnNewServiceOperationCompleted(ByVal arg As Object)
            If (Not (Me.NewServiceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Operations without a return value raise a plain AsyncCompletedEventArgs. There
                ' are no Results to carry, so handlers can inspect only Error, Cancelled and
                ' UserState.
                RaiseEvent NewServiceCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetService", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SetService(ByVal service As ServiceItem)
            ' Sends the same item shape as NewService but under a different action name, so the
            ' two differ only in what the server does with the item.
            Me.Invoke("SetService", New Object() {service})
        End Sub
        
        Public Overloads Sub SetServiceAsync(ByVal service As ServiceItem)
            Me.SetServiceAsync(service, Nothing)
        End Sub
        
        Public Overloads Sub SetServiceAsync(ByVal service As ServiceItem, ByVal userState As Object)
            If (Me.SetServiceOperationCompleted Is Nothing) Then
                Me.SetServiceOperationCompleted = AddressOf Me.OnSetServiceOperationCompleted
            End If
            ' Completions come back through the SetService delegate field, which is kept apart
            ' from NewService's.
            Me.InvokeAsync("SetService", New Object() {service}, Me.SetServiceOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetServiceOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetServiceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' As with NewService, only the error, cancellation flag and token reach
                ' subscribers.
                RaiseEvent SetServiceCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RemoveService", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RemoveService(ByVal serviceName As String) As Object
            ' The name is the only argument, sent as element 0 of the array.
            Dim results() As Object = Me.Invoke("RemoveService", New Object() {serviceName})
            ' results(0) is returned uncast and typed only as Object, so the caller receives
            ' whatever the serialiser produced for the reply element and must convert it itself.
            Return results(0)
        End Function
        
        Public Overloads Sub RemoveServiceAsync(ByVal serviceName As String)
            ' Removal started without a token; completions cannot be matched to calls.
            Me.RemoveServiceAsync(serviceName, Nothing)
        End Sub
        
        Public Overloads Sub RemoveServiceAsync(ByVal serviceName As String, ByVal userState As Object)
            If (Me.RemoveServiceOperationCompleted Is Nothing) Then
                Me.RemoveServiceOperationCompleted = AddressOf Me.OnRemoveServiceOperationCompleted
            End If
            ' Cached delegate plus the name, packed in the same order as the blocking call.
            Me.InvokeAsync("RemoveService", New Object() {serviceName}, Me.RemoveServiceOperationCompleted, userState)
        End Sub
        
        Private Sub OnRemoveServiceOperationCompleted(ByVal arg As Object)
            If (Not (Me.RemoveServiceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Unlike the other operations without a typed result, removal raises typed args
                ' that still carry Results, so the Object reply reaches handlers.
                RaiseEvent RemoveServiceCompleted(Me, New RemoveServiceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetTaxesList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTaxesList() As TaxItem()
            ' Mirrors GetServicesList for tax records: an empty argument array, and a reply read
            ' from element 0.
            Dim results() As Object = Me.Invoke("GetTaxesList", New Object(-1) {})
            ' A Nothing reply passes through the cast as a Nothing TaxItem array.
            Return CType(results(0),TaxItem())
        End Function
        
        Public Overloads Sub GetTaxesListAsync()
            ' Forwards Nothing as userState.
            Me.GetTaxesListAsync(Nothing)
        End Sub
        
        Public Overloads Sub GetTaxesListAsync(ByVal userState As Object)
            If (Me.GetTaxesListOperationCompleted Is Nothing) Then
                ' This operation gets its own cached delegate, created once on first use.
                Me.GetTaxesListOperationCompleted = AddressOf Me.OnGetTaxesListOperationCompleted
            End If
            Me.InvokeAsync("GetTaxesList", New Object(-1) {}, Me.GetTaxesListOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetTaxesListOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetTaxesListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the typed tax-list event only when a subscriber exists.
                RaiseEvent GetTaxesListCompleted(Me, New GetTaxesListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetTax", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTax(ByVal taxName As String) As TaxItem
            ' The tax name fills the single positional argument slot.
            Dim results() As Object = Me.Invoke("GetTax", New Object() {taxName})
            ' An absent item comes back as Nothing through CType rather than as an exception.
            Return CType(results(0),TaxItem)
        End Function
        
        Public Overloads Sub GetTaxAsync(ByVal taxName As String)
            Me.GetTaxAsync(taxName, Nothing)
        End Sub
        
        Public Overloads Sub GetTaxAsync(ByVal taxName As String, ByVal userState As Object)
            If (Me.GetTaxOperationCompleted Is Nothing) Then
                Me.GetTaxOperationCompleted = AddressOf Me.OnGetTaxOperationCompleted
            End If
            ' The name and token travel together, and the token is echoed in the completion args.
            Me.InvokeAsync("GetTax", New Object() {taxName}, Me.GetTaxOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetTaxOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetTaxCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are forwarded so handlers can check them before reading the
                ' result.
                RaiseEvent GetTaxCompleted(Me, New GetTaxCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TaxNameIsPresent", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TaxNameIsPresent(ByVal taxName As String) As Boolean
            ' Asks the service whether the tax name exists, blocking until it replies.
            Dim results() As Object = Me.Invoke("TaxNameIsPresent", New Object() {taxName})
            ' A Nothing reply element converts to False, the same as for the service-name check.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub TaxNameIsPresentAsync(ByVal taxName As String)
            Me.TaxNameIsPresentAsync(taxName, Nothing)
        End Sub
        
        Public Overloads Sub TaxNameIsPresentAsync(ByVal taxName As String, ByVal userState As Object)
            If (Me.TaxNameIsPresentOperationCompleted Is Nothing) Then
                Me.TaxNameIsPresentOperationCompleted = AddressOf Me.OnTaxNameIsPresentOperationCompleted
            End If
            ' Queues the check; the answer arrives only through TaxNameIsPresentCompleted.
            Me.InvokeAsync("TaxNameIsPresent", New Object() {taxName}, Me.TaxNameIsPresentOperationCompleted, userState)
        End Sub
        
        Private Sub OnTaxNameIsPresentOperationCompleted(ByVal arg As Object)
            If (Not (Me.TaxNameIsPresentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The full Results array is handed over, and the Boolean is extracted downstream.
                RaiseEvent TaxNameIsPresentCompleted(Me, New TaxNameIsPresentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NewTax", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub NewTax(ByVal tax As TaxItem)
            ' No reply value is read; a fault surfaces as an exception from Invoke.
            Me.Invoke("NewTax", New Object() {tax})
        End Sub
        
        Public Overloads Sub NewTaxAsync(ByVal tax As TaxItem)
            Me.NewTaxAsync(tax, Nothing)
        End Sub
        
        Public Overloads Sub NewTaxAsync(ByVal tax As TaxItem, ByVal userState As Object)
            If (Me.NewTaxOperationCompleted Is Nothing) Then
                Me.NewTaxOperationCompleted = AddressOf Me.OnNewTaxOperationCompleted
            End If
            ' The TaxItem is placed in the argument array and serialised when the request is sent.
            Me.InvokeAsync("NewTax", New Object() {tax}, Me.NewTaxOperationCompleted, userState)
        End Sub
        
        Private Sub OnNewTaxOperationCompleted(ByVal arg As Object)
            If (Not (Me.NewTaxCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Without a result payload, only the error, cancellation flag and token reach
                ' handlers.
                RaiseEvent NewTaxCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetTax", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SetTax(ByVal tax As TaxItem)
            ' The blocking update sends the whole TaxItem, and success is signalled only by no
            ' exception.
            Me.Invoke("SetTax", New Object() {tax})
        End Sub
        
        Public Overloads Sub SetTaxAsync(ByVal tax As TaxItem)
            Me.SetTaxAsync(tax, Nothing)
        End Sub
        
        Public Overloads Sub SetTaxAsync(ByVal tax As TaxItem, ByVal userState As Object)
            If (Me.SetTaxOperationCompleted Is Nothing) Then
                Me.SetTaxOperationCompleted = AddressOf Me.OnSetTaxOperationCompleted
            End If
            ' Uses the SetTax delegate field, which is kept separate from NewTax's, so the two
            ' events never cross.
            Me.InvokeAsync("SetTax", New Object() {tax}, Me.SetTaxOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetTaxOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetTaxCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The plain completion args carry no result.
                RaiseEvent SetTaxCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RemoveTax", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RemoveTax(ByVal taxName As String) As Object
            ' The tax name is the only argument.
            Dim results() As Object = Me.Invoke("RemoveTax", New Object() {taxName})
            ' The first reply element is returned as Object without conversion, as in
            ' RemoveService.
            Return results(0)
        End Function
        
        Public Overloads Sub RemoveTaxAsync(ByVal taxName As String)
            Me.RemoveTaxAsync(taxName, Nothing)
        End Sub
        
        Public Overloads Sub RemoveTaxAsync(ByVal taxName As String, ByVal userState As Object)
            If (Me.RemoveTaxOperationCompleted Is Nothing) Then
                Me.RemoveTaxOperationCompleted = AddressOf Me.OnRemoveTaxOperationCompleted
            End If
            ' Token-carrying removal; the Object reply reaches handlers through Results.
            Me.InvokeAsync("RemoveTax", New Object() {taxName}, Me.RemoveTaxOperationCompleted, userState)
        End Sub
        
        Private Sub OnRemoveTaxOperationCompleted(ByVal arg As Object)
            If (Not (Me.RemoveTaxCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Typed args receive Results, so the untyped removal reply is still available to
                ' subscribers.
                RaiseEvent RemoveTaxCompleted(Me, New RemoveTaxCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetTaxGroupsList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTaxGroupsList() As TaxGroupItem()
            ' A parameterless list call; the zero-length array matches the empty signature.
            Dim results() As Object = Me.Invoke("GetTaxGroupsList", New Object(-1) {})
            ' The cast yields a TaxGroupItem array, or Nothing if the reply element is Nothing.
            Return CType(results(0),TaxGroupItem())
        End Function
        
        Public Overloads Sub GetTaxGroupsListAsync()
            Me.GetTaxGroupsListAsync(Nothing)
        End Sub
        
        Public Overloads Sub GetTaxGroupsListAsync(ByVal userState As Object)
            If (Me.GetTaxGroupsListOperationCompleted Is Nothing) Then
                Me.GetTaxGroupsListOperationCompleted = AddressOf Me.OnGetTaxGroupsListOperationCompleted
            End If
            ' Completion flows through the cached group-list delegate.
            Me.InvokeAsync("GetTaxGroupsList", New Object(-1) {}, Me.GetTaxGroupsListOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetTaxGroupsListOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetTaxGroupsListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised only if a handler is attached; otherwise the list is discarded.
                RaiseEvent GetTaxGroupsListCompleted(Me, New GetTaxGroupsListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetTaxGroup", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTaxGroup(ByVal taxGroupName As String) As TaxGroupItem
            ' The group name is sent as the sole wrapped argument.
            Dim results() As Object = Me.Invoke("GetTaxGroup", New Object() {taxGroupName})
            ' When no group comes back, results(0) is Nothing and so is the return value.
            Return CType(results(0),TaxGroupItem)
        End Function
        
        Public Overloads Sub GetTaxGroupAsync(ByVal taxGroupName As String)
            Me.GetTaxGroupAsync(taxGroupName, Nothing)
        End Sub
        
        Public Overloads Sub GetTaxGroupAsync(ByVal taxGroupName As String, ByVal userState As Object)
            If (Me.GetTaxGroupOperationCompleted Is Nothing) Then
                Me.GetTaxGroupOperationCompleted = AddressOf Me.OnGetTaxGroupOperationCompleted
            End If
            ' Passes the name and token; the reply arrives through GetTaxGroupCompleted.
            Me.InvokeAsync("GetTaxGroup", New Object() {taxGroupName}, Me.GetTaxGroupOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetTaxGroupOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetTaxGroupCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the raw results with the error and cancellation state for subscribers.
                RaiseEvent GetTaxGroupCompleted(Me, New GetTaxGroupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TaxGroupNameIsPresent", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TaxGroupNameIsPresent(ByVal taxGroupName As String) As Boolean
            ' Blocking presence check for a tax-group name.
            Dim results() As Object = Me.Invoke("TaxGroupNameIsPresent", New Object() {taxGroupName})
            ' As with the other presence checks, a Nothing element converts to False.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub TaxGroupNameIsPresentAsync(ByVal taxGroupName As String)
            Me.TaxGroupNameIsPresentAsync(taxGroupName, Nothing)
        End Sub
        
        Public Overloads Sub TaxGroupNameIsPresentAsync(ByVal taxGroupName As String, ByVal userState As Object)
            If (Me.TaxGroupNameIsPresentOperationCompleted Is Nothing) Then
                Me.TaxGroupNameIsPresentOperationCompleted = AddressOf Me.OnTaxGroupNameIsPresentOperationCompleted
            End If
            ' The Boolean result is delivered later, inside the completion args' Results.
            Me.InvokeAsync("TaxGroupNameIsPresent", New Object() {taxGroupName}, Me.TaxGroupNameIsPresentOperationCompleted, userState)
        End Sub
        
        Private Sub OnTaxGroupNameIsPresentOperationCompleted(ByVal arg As Object)
            If (Not (Me.TaxGroupNameIsPresentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised only when a subscriber exists, with the whole Results array passed on.
                RaiseEvent TaxGroupNameIsPresentCompleted(Me, New TaxGroupNameIsPresentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NewTaxGroup", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub NewTaxGroup(ByVal taxGroup As TaxGroupItem)
            ' Sends the group for creation; the reply array is ignored and faults throw.
            Me.Invoke("NewTaxGroup", New Object() {taxGroup})
        End Sub
        
        Public Overloads Sub NewTaxGroupAsync(ByVal taxGroup As TaxGroupItem)
            Me.NewTaxGroupAsync(taxGroup, Nothing)
        End Sub
        
        Public Overloads Sub NewTaxGroupAsync(ByVal taxGroup As TaxGroupItem, ByVal userState As Object)
            If (Me.NewTaxGroupOperationCompleted Is Nothing) Then
                Me.NewTaxGroupOperationCompleted = AddressOf Me.OnNewTaxGroupOperationCompleted
            End If
            ' The group object is packed as the only argument, and the token is echoed on
            ' completion.
            Me.InvokeAsync("NewTaxGroup", New Object() {taxGroup}, Me.NewTaxGroupOperationCompleted, userState)
        End Sub
        
        Private Sub OnNewTaxGroupOperationCompleted(ByVal arg As Object)
            If (Not (Me.NewTaxGroupCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' No payload is returned, so handlers see only Error, Cancelled and UserState.
                RaiseEvent NewTaxGroupCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetTaxGroup", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SetTaxGroup(ByVal taxGroup As TaxGroupItem)
            ' Sends the whole TaxGroupItem under the SetTaxGroup action; success means Invoke
            ' returned without throwing.
            Me.Invoke("SetTaxGroup", New Object() {taxGroup})
        End Sub
        
        Public Overloads Sub SetTaxGroupAsync(ByVal taxGroup As TaxGroupItem)
            ' Forwards Nothing as userState.
            Me.SetTaxGroupAsync(taxGroup, Nothing)
        End Sub
        
        Public Overloads Sub SetTaxGroupAsync(ByVal taxGroup As TaxGroupItem, ByVal userState As Object)
            ' Builds the SetTaxGroup completion delegate on first use and keeps it for later
            ' calls.
            If (Me.SetTaxGroupOperationCompleted Is Nothing) Then
                Me.SetTaxGroupOperationCompleted = AddressOf Me.OnSetTaxGroupOperationCompleted
            End If
            ' Queues the update; completion goes through the delegate held in
            ' SetTaxGroupOperationCompleted.
            Me.InvokeAsync("SetTaxGroup", New Object() {taxGroup}, Me.SetTaxGroupOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
