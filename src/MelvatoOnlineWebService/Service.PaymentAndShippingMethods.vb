' Client-side SOAP operations for customer messages, payment methods, shipping methods and
' memorized transactions, all sent through the base web-service proxy. Most operations follow one
' pattern. A synchronous method passes its arguments to the base Invoke and casts the first
' element of the returned array. A one-argument Async overload forwards with a Nothing user state.
' The two-argument Async overload lazily caches a callback delegate and queues the request with
' InvokeAsync. A private completion handler then converts the base InvokeCompletedEventArgs into
' the operation's event arguments and raises its Completed event. A handler must be attached
' before the queued call finishes, or its outcome is silently dropped.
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
        ''' Queues the request and returns at once; userState travels unchanged into the completion
        ''' event so a caller running several calls can match each result to its request.
        ''' </summary>
        Public Overloads Sub NewCustomerMessageAsync(ByVal customerMessageItem As CustomerMessageItem, ByVal userState As Object)
            ' The callback delegate field starts as Nothing and is created on first use, so every
            ' later call for this operation reuses the same delegate instead of allocating a new
            ' one.
            If (Me.NewCustomerMessageOperationCompleted Is Nothing) Then
                Me.NewCustomerMessageOperationCompleted = AddressOf Me.OnNewCustomerMessageOperationCompleted
            End If
            ' The operation name string must match a method on this class that carries the SOAP
            ' attribute, because the base class looks up the message layout by that name; the
            ' object array supplies the parameters in declaration order.
            Me.InvokeAsync("NewCustomerMessage", New Object() {customerMessageItem}, Me.NewCustomerMessageOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called by the base class when the queued request ends, whether it succeeded, failed or
        ''' was cancelled; arg is always the base class's InvokeCompletedEventArgs.
        ''' </summary>
        Private Sub OnNewCustomerMessageOperationCompleted(ByVal arg As Object)
            ' VB's hidden event backing field is Nothing while no handler is attached, so this
            ' check skips building event arguments that nobody would read.
            If (Not (Me.NewCustomerMessageCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The operation returns no value, so the plain AsyncCompletedEventArgs is enough:
                ' it carries only the error, the cancelled flag and the caller's user state, and a
                ' failed call is reported here rather than thrown.
                RaiseEvent NewCustomerMessageCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action URI goes into the SOAPAction header. Literal use serializes arguments by
        ''' schema without SOAP encoding, and Wrapped places each parameter as a child of an element
        ''' named after the operation in the given namespace.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetCustomerMessage", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SetCustomerMessage(ByVal customerMessageItem As CustomerMessageItem)
            ' Blocks until the response arrives; a SOAP fault or transport failure surfaces as an
            ' exception here, and the empty result array is ignored since nothing is returned.
            Me.Invoke("SetCustomerMessage", New Object() {customerMessageItem})
        End Sub
        
        Public Overloads Sub SetCustomerMessageAsync(ByVal customerMessageItem As CustomerMessageItem)
            ' Passing Nothing as user state means the completion event cannot distinguish this
            ' call from others started the same way.
            Me.SetCustomerMessageAsync(customerMessageItem, Nothing)
        End Sub
        
        Public Overloads Sub SetCustomerMessageAsync(ByVal customerMessageItem As CustomerMessageItem, ByVal userState As Object)
            If (Me.SetCustomerMessageOperationCompleted Is Nothing) Then
                Me.SetCustomerMessageOperationCompleted = AddressOf Me.OnSetCustomerMessageOperationCompleted
            End If
            ' Uses the same operation name and parameter order as the synchronous
            ' SetCustomerMessage so both paths produce an identical request.
            Me.InvokeAsync("SetCustomerMessage", New Object() {customerMessageItem}, Me.SetCustomerMessageOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetCustomerMessageOperationCompleted(ByVal arg As Object)
            ' Skips the allocation below when no handler is attached; the outcome of the call is
            ' then discarded.
            If (Not (Me.SetCustomerMessageCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Void operation, so no Results are forwarded; an exception from the server is
                ' exposed only through the Error property.
                RaiseEvent SetCustomerMessageCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Declared to return Object, so the value is passed back exactly as the deserializer
        ''' produced it and callers must cast it themselves.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RemoveCustomerMessage", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RemoveCustomerMessage(ByVal customerMessageName As String) As Object
            ' Invoke returns the response values as an array whose first element is the
            ' operation's return value.
            Dim results() As Object = Me.Invoke("RemoveCustomerMessage", New Object() {customerMessageName})
            ' No cast is applied here, so a missing return element simply comes back as Nothing.
            Return results(0)
        End Function
        
        Public Overloads Sub RemoveCustomerMessageAsync(ByVal customerMessageName As String)
            ' Convenience overload that routes through the two-argument form with no user state.
            Me.RemoveCustomerMessageAsync(customerMessageName, Nothing)
        End Sub
        
        Public Overloads Sub RemoveCustomerMessageAsync(ByVal customerMessageName As String, ByVal userState As Object)
            If (Me.RemoveCustomerMessageOperationCompleted Is Nothing) Then
                Me.RemoveCustomerMessageOperationCompleted = AddressOf Me.OnRemoveCustomerMessageOperationCompleted
            End If
            ' The single parameter is the name string; the server receives it as the only child of
            ' the wrapped request element.
            Me.InvokeAsync("RemoveCustomerMessage", New Object() {customerMessageName}, Me.RemoveCustomerMessageOperationCompleted, userState)
        End Sub
        
        Private Sub OnRemoveCustomerMessageOperationCompleted(ByVal arg As Object)
            If (Not (Me.RemoveCustomerMessageCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Unlike the void operations, the full Results array is forwarded so the event
                ' arguments can expose the returned value to the handler.
                RaiseEvent RemoveCustomerMessageCompleted(Me, New RemoveCustomerMessageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetPaymentMethodsList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPaymentMethodsList() As PaymentMethodItem()
            ' New Object(-1) {} is a zero-length array, so the request element is sent with no
            ' parameter children.
            Dim results() As Object = Me.Invoke("GetPaymentMethodsList", New Object(-1) {})
            ' The first result is cast to an array of items; if the response carries no list the
            ' cast yields Nothing, and a value of another type raises InvalidCastException.
            Return CType(results(0),PaymentMethodItem())
        End Function
        
        Public Overloads Sub GetPaymentMethodsListAsync()
            ' Forwards to the user-state overload with Nothing, matching the other single-call
            ' overloads.
            Me.GetPaymentMethodsListAsync(Nothing)
        End Sub
        
        Public Overloads Sub GetPaymentMethodsListAsync(ByVal userState As Object)
            If (Me.GetPaymentMethodsListOperationCompleted Is Nothing) Then
                Me.GetPaymentMethodsListOperationCompleted = AddressOf Me.OnGetPaymentMethodsListOperationCompleted
            End If
            ' The same empty parameter array as the synchronous call keeps both paths sending the
            ' same message.
            Me.InvokeAsync("GetPaymentMethodsList", New Object(-1) {}, Me.GetPaymentMethodsListOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPaymentMethodsListOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetPaymentMethodsListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is handed to the operation-specific event arguments, which hold the
                ' returned list for the handler.
                RaiseEvent GetPaymentMethodsListCompleted(Me, New GetPaymentMethodsListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetPaymentMethod", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPaymentMethod(ByVal paymentMethodName As String) As PaymentMethodItem
            ' The payment method name is the lookup key sent to the server.
            Dim results() As Object = Me.Invoke("GetPaymentMethod", New Object() {paymentMethodName})
            ' If the server returns no element, CType of Nothing yields Nothing, so callers should
            ' check the result before use.
            Return CType(results(0),PaymentMethodItem)
        End Function
        
        Public Overloads Sub GetPaymentMethodAsync(ByVal paymentMethodName As String)
            Me.GetPaymentMethodAsync(paymentMethodName, Nothing)
        End Sub
        
        Public Overloads Sub GetPaymentMethodAsync(ByVal paymentMethodName As String, ByVal userState As Object)
            If (Me.GetPaymentMethodOperationCompleted Is Nothing) Then
                Me.GetPaymentMethodOperationCompleted = AddressOf Me.OnGetPaymentMethodOperationCompleted
            End If
            ' Queued with the same name-only parameter as the synchronous lookup.
            Me.InvokeAsync("GetPaymentMethod", New Object() {paymentMethodName}, Me.GetPaymentMethodOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPaymentMethodOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetPaymentMethodCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The returned item reaches the handler only through these event arguments; the
                ' Async method itself returns nothing.
                RaiseEvent GetPaymentMethodCompleted(Me, New GetPaymentMethodCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PaymentMethodNameIsPresent", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PaymentMethodNameIsPresent(ByVal paymentMethodName As String) As Boolean
            ' Sends only the name and receives a single Boolean answer.
            Dim results() As Object = Me.Invoke("PaymentMethodNameIsPresent", New Object() {paymentMethodName})
            ' CType(Nothing, Boolean) yields False, so a response with no value reads as "not
            ' present" rather than throwing.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub PaymentMethodNameIsPresentAsync(ByVal paymentMethodName As String)
            Me.PaymentMethodNameIsPresentAsync(paymentMethodName, Nothing)
        End Sub
        
        Public Overloads Sub PaymentMethodNameIsPresentAsync(ByVal paymentMethodName As String, ByVal userState As Object)
            If (Me.PaymentMethodNameIsPresentOperationCompleted Is Nothing) Then
                Me.PaymentMethodNameIsPresentOperationCompleted = AddressOf Me.OnPaymentMethodNameIsPresentOperationCompleted
            End If
            ' The Boolean answer for this asynchronous form arrives later through
            ' PaymentMethodNameIsPresentCompleted.
            Me.InvokeAsync("PaymentMethodNameIsPresent", New Object() {paymentMethodName}, Me.PaymentMethodNameIsPresentOperationCompleted, userState)
        End Sub
        
        Private Sub OnPaymentMethodNameIsPresentOperationCompleted(ByVal arg As Object)
            If (Not (Me.PaymentMethodNameIsPresentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is forwarded so the handler can read the Boolean that the synchronous
                ' form returns directly.
                RaiseEvent PaymentMethodNameIsPresentCompleted(Me, New PaymentMethodNameIsPresentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NewPaymentMethod", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub NewPaymentMethod(ByVal paymentMethodItem As PaymentMethodItem)
            ' The whole item object is serialized as the single parameter; no value comes back,
            ' and only an exception signals failure.
            Me.Invoke("NewPaymentMethod", New Object() {paymentMethodItem})
        End Sub
        
        Public Overloads Sub NewPaymentMethodAsync(ByVal paymentMethodItem As PaymentMethodItem)
            Me.NewPaymentMethodAsync(paymentMethodItem, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creation is queued with the same item object; the caller learns of success or failure
        ''' only from the completion event's Error property.
        ''' </summary>
        Public Overloads Sub NewPaymentMethodAsync(ByVal paymentMethodItem As PaymentMethodItem, ByVal userState As Object)
            If (Me.NewPaymentMethodOperationCompleted Is Nothing) Then
                Me.NewPaymentMethodOperationCompleted = AddressOf Me.OnNewPaymentMethodOperationCompleted
            End If
            Me.InvokeAsync("NewPaymentMethod", New Object() {paymentMethodItem}, Me.NewPaymentMethodOperationCompleted, userState)
        End Sub
        
        Private Sub OnNewPaymentMethodOperationCompleted(ByVal arg As Object)
            If (Not (Me.NewPaymentMethodCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Plain AsyncCompletedEventArgs because NewPaymentMethod returns nothing.
                RaiseEvent NewPaymentMethodCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetPaymentMethod", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SetPaymentMethod(ByVal paymentMethodItem As PaymentMethodItem)
            ' Sends the complete item; which existing record it replaces is decided by the server
            ' from the item's contents, not by a separate key argument.
            Me.Invoke("SetPaymentMethod", New Object() {paymentMethodItem})
        End Sub
        
        Public Overloads Sub SetPaymentMethodAsync(ByVal paymentMethodItem As PaymentMethodItem)
            Me.SetPaymentMethodAsync(paymentMethodItem, Nothing)
        End Sub
        
        Public Overloads Sub SetPaymentMethodAsync(ByVal paymentMethodItem As PaymentMethodItem, ByVal userState As Object)
            If (Me.SetPaymentMethodOperationCompleted Is Nothing) Then
                Me.SetPaymentMethodOperationCompleted = AddressOf Me.OnSetPaymentMethodOperationCompleted
            End If
            ' The item is referenced in the parameter array until serialization, so changing it
            ' before the request is sent may change what is transmitted.
            Me.InvokeAsync("SetPaymentMethod", New Object() {paymentMethodItem}, Me.SetPaymentMethodOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetPaymentMethodOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetPaymentMethodCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' No result to forward; Error and Cancelled are the only outcome signals.
                RaiseEvent SetPaymentMethodCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RemovePaymentMethod", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RemovePaymentMethod(ByVal paymentMethodName As String) As Object
            ' Like the other removals, the untyped first result is returned as is.
            Dim results() As Object = Me.Invoke("RemovePaymentMethod", New Object() {paymentMethodName})
            Return results(0)
        End Function
        
        Public Overloads Sub RemovePaymentMethodAsync(ByVal paymentMethodName As String)
            Me.RemovePaymentMethodAsync(paymentMethodName, Nothing)
        End Sub
        
        Public Overloads Sub RemovePaymentMethodAsync(ByVal paymentMethodName As String, ByVal userState As Object)
            If (Me.RemovePaymentMethodOperationCompleted Is Nothing) Then
                Me.RemovePaymentMethodOperationCompleted = AddressOf Me.OnRemovePaymentMethodOperationCompleted
            End If
            ' Removal by name only; the item object is not required.
            Me.InvokeAsync("RemovePaymentMethod", New Object() {paymentMethodName}, Me.RemovePaymentMethodOperationCompleted, userState)
        End Sub
        
        Private Sub OnRemovePaymentMethodOperationCompleted(ByVal arg As Object)
            If (Not (Me.RemovePaymentMethodCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is forwarded so the handler sees the same untyped value the synchronous
                ' form returns.
                RaiseEvent RemovePaymentMethodCompleted(Me, New RemovePaymentMethodCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetShippingMethodsList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetShippingMethodsList() As ShippingMethodItem()
            ' Zero-length parameter array, as with the payment method list.
            Dim results() As Object = Me.Invoke("GetShippingMethodsList", New Object(-1) {})
            ' Cast to an array of shipping items; Nothing if the response carries no list.
            Return CType(results(0),ShippingMethodItem())
        End Function
        
        Public Overloads Sub GetShippingMethodsListAsync()
            Me.GetShippingMethodsListAsync(Nothing)
        End Sub
        
        Public Overloads Sub GetShippingMethodsListAsync(ByVal userState As Object)
            If (Me.GetShippingMethodsListOperationCompleted Is Nothing) Then
                Me.GetShippingMethodsListOperationCompleted = AddressOf Me.OnGetShippingMethodsListOperationCompleted
            End If
            ' Queues the parameterless list request with the cached callback.
            Me.InvokeAsync("GetShippingMethodsList", New Object(-1) {}, Me.GetShippingMethodsListOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetShippingMethodsListOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetShippingMethodsListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The returned list is exposed to the handler through these event arguments.
                RaiseEvent GetShippingMethodsListCompleted(Me, New GetShippingMethodsListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetShippingMethod", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetShippingMethod(ByVal shippingMethodName As String) As ShippingMethodItem
            ' Looks up one shipping method by name.
            Dim results() As Object = Me.Invoke("GetShippingMethod", New Object() {shippingMethodName})
            ' An absent result casts to Nothing rather than raising an error.
            Return CType(results(0),ShippingMethodItem)
        End Function
        
        Public Overloads Sub GetShippingMethodAsync(ByVal shippingMethodName As String)
            Me.GetShippingMethodAsync(shippingMethodName, Nothing)
        End Sub
        
        Public Overloads Sub GetShippingMethodAsync(ByVal shippingMethodName As String, ByVal userState As Object)
            If (Me.GetShippingMethodOperationCompleted Is Nothing) Then
                Me.GetShippingMethodOperationCompleted = AddressOf Me.OnGetShippingMethodOperationCompleted
            End If
            ' Same name-only parameter as the synchronous lookup.
            Me.InvokeAsync("GetShippingMethod", New Object() {shippingMethodName}, Me.GetShippingMethodOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetShippingMethodOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetShippingMethodCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards Results so the handler receives the looked-up item.
                RaiseEvent GetShippingMethodCompleted(Me, New GetShippingMethodCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShippingMethodNameIsPresent", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShippingMethodNameIsPresent(ByVal shippingMethodName As String) As Boolean
            ' Sends the name and reads back a single Boolean.
            Dim results() As Object = Me.Invoke("ShippingMethodNameIsPresent", New Object() {shippingMethodName})
            ' A missing value converts to False, so it is indistinguishable from a name that is
            ' not present.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub ShippingMethodNameIsPresentAsync(ByVal shippingMethodName As String)
            Me.ShippingMethodNameIsPresentAsync(shippingMethodName, Nothing)
        End Sub
        
        Public Overloads Sub ShippingMethodNameIsPresentAsync(ByVal shippingMethodName As String, ByVal userState As Object)
            If (Me.ShippingMethodNameIsPresentOperationCompleted Is Nothing) Then
                Me.ShippingMethodNameIsPresentOperationCompleted = AddressOf Me.OnShippingMethodNameIsPresentOperationCompleted
            End If
            ' The answer arrives later through ShippingMethodNameIsPresentCompleted.
            Me.InvokeAsync("ShippingMethodNameIsPresent", New Object() {shippingMethodName}, Me.ShippingMethodNameIsPresentOperationCompleted, userState)
        End Sub
        
        Private Sub OnShippingMethodNameIsPresentOperationCompleted(ByVal arg As Object)
            If (Not (Me.ShippingMethodNameIsPresentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ShippingMethodNameIsPresentCompleted(Me, New ShippingMethodNameIsPresentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NewShippingMethod", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub NewShippingMethod(ByVal shippingMethodItem As ShippingMethodItem)
            ' Serializes the whole shipping item as the only parameter; failure surfaces as an
            ' exception.
            Me.Invoke("NewShippingMethod", New Object() {shippingMethodItem})
        End Sub
        
        Public Overloads Sub NewShippingMethodAsync(ByVal shippingMethodItem As ShippingMethodItem)
            Me.NewShippingMethodAsync(shippingMethodItem, Nothing)
        End Sub
        
        Public Overloads Sub NewShippingMethodAsync(ByVal shippingMethodItem As ShippingMethodItem, ByVal userState As Object)
            If (Me.NewShippingMethodOperationCompleted Is Nothing) Then
                Me.NewShippingMethodOperationCompleted = AddressOf Me.OnNewShippingMethodOperationCompleted
            End If
            ' Queued creation; success or failure is reported only through the completion event.
            Me.InvokeAsync("NewShippingMethod", New Object() {shippingMethodItem}, Me.NewShippingMethodOperationCompleted, userState)
        End Sub
        
        Private Sub OnNewShippingMethodOperationCompleted(ByVal arg As Object)
            If (Not (Me.NewShippingMethodCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Void operation, so only error, cancellation and user state reach the handler.
                RaiseEvent NewShippingMethodCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetShippingMethod", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SetShippingMethod(ByVal shippingMethodItem As ShippingMethodItem)
            ' Sends the complete item to replace the stored one; nothing is returned.
            Me.Invoke("SetShippingMethod", New Object() {shippingMethodItem})
        End Sub
        
        Public Overloads Sub SetShippingMethodAsync(ByVal shippingMethodItem As ShippingMethodItem)
            Me.SetShippingMethodAsync(shippingMethodItem, Nothing)
        End Sub
        
        Public Overloads Sub SetShippingMethodAsync(ByVal shippingMethodItem As ShippingMethodItem, ByVal userState As Object)
            If (Me.SetShippingMethodOperationCompleted Is Nothing) Then
                Me.SetShippingMethodOperationCompleted = AddressOf Me.OnSetShippingMethodOperationCompleted
            End If
            ' Same single item parameter as the synchronous update.
            Me.InvokeAsync("SetShippingMethod", New Object() {shippingMethodItem}, Me.SetShippingMethodOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetShippingMethodOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetShippingMethodCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' No Results forwarded because SetShippingMethod returns nothing.
                RaiseEvent SetShippingMethodCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RemoveShippingMethod", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RemoveShippingMethod(ByVal shippingMethodName As String) As Object
            ' Removal by name; the first result is passed back uncast.
            Dim results() As Object = Me.Invoke("RemoveShippingMethod", New Object() {shippingMethodName})
            Return results(0)
        End Function
        
        Public Overloads Sub RemoveShippingMethodAsync(ByVal shippingMethodName As String)
            Me.RemoveShippingMethodAsync(shippingMethodName, Nothing)
        End Sub
        
        Public Overloads Sub RemoveShippingMethodAsync(ByVal shippingMethodName As String, ByVal userState As Object)
            If (Me.RemoveShippingMethodOperationCompleted Is Nothing) Then
                Me.RemoveShippingMethodOperationCompleted = AddressOf Me.OnRemoveShippingMethodOperationCompleted
            End If
            ' Queued removal keyed only by the name string.
            Me.InvokeAsync("RemoveShippingMethod", New Object() {shippingMethodName}, Me.RemoveShippingMethodOperationCompleted, userState)
        End Sub
        
        Private Sub OnRemoveShippingMethodOperationCompleted(ByVal arg As Object)
            If (Not (Me.RemoveShippingMethodCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is forwarded so the handler can read the untyped removal result.
                RaiseEvent RemoveShippingMethodCompleted(Me, New RemoveShippingMethodCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetMemorizedTransactionsList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetMemorizedTransactionsList() As MemorizedTransactionItem()
            ' Parameterless request for the memorized transaction list.
            Dim results() As Object = Me.Invoke("GetMemorizedTransactionsList", New Object(-1) {})
            ' Cast to an array of memorized transaction items; Nothing if the response has no
            ' list.
            Return CType(results(0),MemorizedTransactionItem())
        End Function
        
        Public Overloads Sub GetMemorizedTransactionsListAsync()
            ' Forwards with a Nothing user state to the two-argument overload.
            Me.GetMemorizedTransactionsListAsync(Nothing)
        End Sub
        
        Public Overloads Sub GetMemorizedTransactionsListAsync(ByVal userState As Object)
            ' The callback delegate is cached on first use, as for every other operation here.
            If (Me.GetMemorizedTransactionsListOperationCompleted Is Nothing) Then
                Me.GetMemorizedTransactionsListOperationCompleted = AddressOf Me.OnGetMemorizedTransactionsListOperationCompleted
            End If
            ' The zero-length parameter array matches the synchronous call, and the cached
            ' delegate is invoked when the response arrives.
            Me.InvokeAsync("GetMemorizedTransactionsList", New Object(-1) {}, Me.GetMemorizedTransactionsListOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
