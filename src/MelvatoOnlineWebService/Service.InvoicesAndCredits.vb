' Acts as a SOAP client for order, invoice, credit and payment operations. Each remote operation
' appears as a blocking method, asynchronous overloads and a private completion handler. A
' blocking call passes the operation name and an argument array to the inherited Invoke. Invoke
' sends the request and returns an object array whose first element holds any return value. An
' asynchronous call stores a completion callback in a per-operation field on first use and hands
' it, with the caller's user state, to InvokeAsync; when the request ends, the handler turns the
' library's completion arguments into the matching Completed event. The name string must match a
' method of this class that carries SoapDocumentMethodAttribute, since the library reads the
' request's wire settings from that method.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace MelvatoOnlineWebService
    
    Partial Public Class Service
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Starts the remote NewOrder operation without blocking and returns before the server
        ''' answers. userState reaches the completion event unchanged, so a caller can tell
        ''' concurrent requests apart. Transport or SOAP failures do not throw here; they arrive
        ''' later as the event's Error.
        ''' </summary>
        Public Overloads Sub NewOrderAsync(ByVal orderItem As OrderItem, ByVal userState As Object)
            ' The callback delegate is created only on the first asynchronous NewOrder call and
            ' then reused. Later calls do not allocate a new delegate.
            If (Me.NewOrderOperationCompleted Is Nothing) Then
                Me.NewOrderOperationCompleted = AddressOf Me.OnNewOrderOperationCompleted
            End If
            ' orderItem is wrapped in a one-element array that follows the parameter order of the
            ' NewOrder SOAP method. InvokeAsync calls the stored callback through the
            ' synchronization context captured at this call, so a UI caller's handlers run on its
            ' own thread.
            Me.InvokeAsync("NewOrder", New Object() {orderItem}, Me.NewOrderOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when NewOrder finishes and turns the library's completion data into the public
        ''' NewOrderCompleted event.
        ''' </summary>
        Private Sub OnNewOrderOperationCompleted(ByVal arg As Object)
            ' NewOrderCompletedEvent is the event's backing delegate. It is Nothing while no
            ' handler is attached, and in that case the outcome, including any error, is silently
            ' dropped.
            If (Not (Me.NewOrderCompletedEvent) Is Nothing) Then
                ' InvokeAsync passes its callback an InvokeCompletedEventArgs, so this cast holds.
                ' Any other argument type would raise InvalidCastException.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' NewOrder has no return value, so only Error, Cancelled and UserState are
                ' forwarded, using the plain AsyncCompletedEventArgs.
                RaiseEvent NewOrderCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Document/literal with wrapped parameters. The arguments become children of one element
        ''' named after the operation in the request namespace, and the first attribute argument is
        ''' sent as the SOAPAction value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetOrder", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SetOrder(ByVal orderItem As OrderItem)
            ' Blocks until the reply arrives and ignores the returned array, because SetOrder
            ' yields no value. Server faults and network errors are thrown from Invoke as
            ' exceptions.
            Me.Invoke("SetOrder", New Object() {orderItem})
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as user state, so the completion event cannot be matched to this specific
        ''' call.
        ''' </summary>
        Public Overloads Sub SetOrderAsync(ByVal orderItem As OrderItem)
            Me.SetOrderAsync(orderItem, Nothing)
        End Sub
        
        Public Overloads Sub SetOrderAsync(ByVal orderItem As OrderItem, ByVal userState As Object)
            If (Me.SetOrderOperationCompleted Is Nothing) Then
                Me.SetOrderOperationCompleted = AddressOf Me.OnSetOrderOperationCompleted
            End If
            ' Follows the same pattern as NewOrderAsync but uses its own cached callback field. A
            ' SetOrder completion is therefore never routed to another operation's handler.
            Me.InvokeAsync("SetOrder", New Object() {orderItem}, Me.SetOrderOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetOrderOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetOrderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Only the status fields are forwarded, because SetOrder returns nothing.
                RaiseEvent SetOrderCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RemoveOrder", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RemoveOrder(ByVal orderName As String) As Object
            ' Invoke puts the return value in element 0, followed by any out parameters.
            ' RemoveOrder has none, so element 0 is the only slot read.
            Dim results() As Object = Me.Invoke("RemoveOrder", New Object() {orderName})
            ' The value is returned as an untyped Object, exactly as deserialized. Callers must
            ' cast it themselves.
            Return results(0)
        End Function
        
        Public Overloads Sub RemoveOrderAsync(ByVal orderName As String)
            Me.RemoveOrderAsync(orderName, Nothing)
        End Sub
        
        Public Overloads Sub RemoveOrderAsync(ByVal orderName As String, ByVal userState As Object)
            ' The callback is cached the same way as for the other operations; a field left as
            ' Nothing just means no asynchronous RemoveOrder has run yet.
            If (Me.RemoveOrderOperationCompleted Is Nothing) Then
                Me.RemoveOrderOperationCompleted = AddressOf Me.OnRemoveOrderOperationCompleted
            End If
            Me.InvokeAsync("RemoveOrder", New Object() {orderName}, Me.RemoveOrderOperationCompleted, userState)
        End Sub
        
        Private Sub OnRemoveOrderOperationCompleted(ByVal arg As Object)
            If (Not (Me.RemoveOrderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Unlike the operations without a value, this handler forwards Results to
                ' RemoveOrderCompletedEventArgs, so subscribers can reach the server's returned
                ' object along with Error and Cancelled.
                RaiseEvent RemoveOrderCompleted(Me, New RemoveOrderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetInvoicesList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetInvoicesList() As InvoiceItem()
            ' New Object(-1) {} builds an empty array, because in VB an upper bound of -1 means
            ' zero elements. This matches an operation that takes no parameters.
            Dim results() As Object = Me.Invoke("GetInvoicesList", New Object(-1) {})
            ' Element 0 is cast to InvoiceItem(). A value of another type raises
            ' InvalidCastException, while Nothing passes through as Nothing.
            Return CType(results(0),InvoiceItem())
        End Function
        
        Public Overloads Sub GetInvoicesListAsync()
            ' Delegates with Nothing as user state, like the other single-argument overloads.
            Me.GetInvoicesListAsync(Nothing)
        End Sub
        
        Public Overloads Sub GetInvoicesListAsync(ByVal userState As Object)
            If (Me.GetInvoicesListOperationCompleted Is Nothing) Then
                Me.GetInvoicesListOperationCompleted = AddressOf Me.OnGetInvoicesListOperationCompleted
            End If
            ' Passes the same empty argument array as the blocking call, so both forms send an
            ' identical request body.
            Me.InvokeAsync("GetInvoicesList", New Object(-1) {}, Me.GetInvoicesListOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetInvoicesListOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetInvoicesListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results goes into GetInvoicesListCompletedEventArgs, which gives subscribers the
                ' invoice array instead of the raw object array.
                RaiseEvent GetInvoicesListCompleted(Me, New GetInvoicesListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetInvoice", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetInvoice(ByVal invoiceName As String) As InvoiceItem
            ' invoiceName is sent as given. No empty or Nothing check happens locally, so the
            ' server decides what an unknown name returns.
            Dim results() As Object = Me.Invoke("GetInvoice", New Object() {invoiceName})
            ' Element 0 is cast to a single InvoiceItem; a different deserialized type raises
            ' InvalidCastException.
            Return CType(results(0),InvoiceItem)
        End Function
        
        Public Overloads Sub GetInvoiceAsync(ByVal invoiceName As String)
            Me.GetInvoiceAsync(invoiceName, Nothing)
        End Sub
        
        Public Overloads Sub GetInvoiceAsync(ByVal invoiceName As String, ByVal userState As Object)
            If (Me.GetInvoiceOperationCompleted Is Nothing) Then
                Me.GetInvoiceOperationCompleted = AddressOf Me.OnGetInvoiceOperationCompleted
            End If
            ' The name goes in a one-element array matching the single parameter of the GetInvoice
            ' SOAP method.
            Me.InvokeAsync("GetInvoice", New Object() {invoiceName}, Me.GetInvoiceOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetInvoiceOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetInvoiceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed GetInvoiceCompletedEventArgs receives the raw Results array together
                ' with the status fields.
                RaiseEvent GetInvoiceCompleted(Me, New GetInvoiceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InvoiceNameIsPresent", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InvoiceNameIsPresent(ByVal invoiceName As String) As Boolean
            Dim results() As Object = Me.Invoke("InvoiceNameIsPresent", New Object() {invoiceName})
            ' CType unboxes element 0 to Boolean. If the element were Nothing, VB would convert it
            ' to False instead of throwing, so a missing value reads as "not present".
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub InvoiceNameIsPresentAsync(ByVal invoiceName As String)
            Me.InvoiceNameIsPresentAsync(invoiceName, Nothing)
        End Sub
        
        Public Overloads Sub InvoiceNameIsPresentAsync(ByVal invoiceName As String, ByVal userState As Object)
            If (Me.InvoiceNameIsPresentOperationCompleted Is Nothing) Then
                Me.InvoiceNameIsPresentOperationCompleted = AddressOf Me.OnInvoiceNameIsPresentOperationCompleted
            End If
            ' Each name check can run concurrently with others. Distinct userState values are what
            ' let the shared InvoiceNameIsPresentCompleted event tell their answers apart.
            Me.InvokeAsync("InvoiceNameIsPresent", New Object() {invoiceName}, Me.InvoiceNameIsPresentOperationCompleted, userState)
        End Sub
        
        Private Sub OnInvoiceNameIsPresentOperationCompleted(ByVal arg As Object)
            If (Not (Me.InvoiceNameIsPresentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean answer reaches subscribers through
                ' InvoiceNameIsPresentCompletedEventArgs, built from Results.
                RaiseEvent InvoiceNameIsPresentCompleted(Me, New InvoiceNameIsPresentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NewInvoice", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub NewInvoice(ByVal invoiceItem As InvoiceItem)
            ' Sends the whole invoiceItem for serialization. Its public members are written as XML
            ' under the request element, and nothing is returned.
            Me.Invoke("NewInvoice", New Object() {invoiceItem})
        End Sub
        
        Public Overloads Sub NewInvoiceAsync(ByVal invoiceItem As InvoiceItem)
            Me.NewInvoiceAsync(invoiceItem, Nothing)
        End Sub
        
        Public Overloads Sub NewInvoiceAsync(ByVal invoiceItem As InvoiceItem, ByVal userState As Object)
            If (Me.NewInvoiceOperationCompleted Is Nothing) Then
                Me.NewInvoiceOperationCompleted = AddressOf Me.OnNewInvoiceOperationCompleted
            End If
            ' The callback field is created lazily and shared by every NewInvoice asynchronous
            ' call on this instance.
            Me.InvokeAsync("NewInvoice", New Object() {invoiceItem}, Me.NewInvoiceOperationCompleted, userState)
        End Sub
        
        Private Sub OnNewInvoiceOperationCompleted(ByVal arg As Object)
            If (Not (Me.NewInvoiceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Only error, cancellation and user state are reported, because NewInvoice has no
                ' result.
                RaiseEvent NewInvoiceCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetInvoice", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SetInvoice(ByVal invoiceItem As InvoiceItem)
            ' Sends the invoice synchronously for SetInvoice. As with NewInvoice, the response
            ' array is discarded.
            Me.Invoke("SetInvoice", New Object() {invoiceItem})
        End Sub
        
        Public Overloads Sub SetInvoiceAsync(ByVal invoiceItem As InvoiceItem)
            Me.SetInvoiceAsync(invoiceItem, Nothing)
        End Sub
        
        Public Overloads Sub SetInvoiceAsync(ByVal invoiceItem As InvoiceItem, ByVal userState As Object)
            If (Me.SetInvoiceOperationCompleted Is Nothing) Then
                Me.SetInvoiceOperationCompleted = AddressOf Me.OnSetInvoiceOperationCompleted
            End If
            ' Mirrors SetInvoice asynchronously; the invoiceItem reference is taken when
            ' InvokeAsync is called.
            Me.InvokeAsync("SetInvoice", New Object() {invoiceItem}, Me.SetInvoiceOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetInvoiceOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetInvoiceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' SetInvoice completions carry no data beyond the common status fields.
                RaiseEvent SetInvoiceCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RemoveInvoice", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RemoveInvoice(ByVal invoiceName As String) As Object
            ' RemoveInvoice returns an untyped result in element 0 of the Invoke result array.
            Dim results() As Object = Me.Invoke("RemoveInvoice", New Object() {invoiceName})
            ' The caller gets an Object and must cast it to whatever type the server sent back.
            Return results(0)
        End Function
        
        Public Overloads Sub RemoveInvoiceAsync(ByVal invoiceName As String)
            Me.RemoveInvoiceAsync(invoiceName, Nothing)
        End Sub
        
        Public Overloads Sub RemoveInvoiceAsync(ByVal invoiceName As String, ByVal userState As Object)
            If (Me.RemoveInvoiceOperationCompleted Is Nothing) Then
                Me.RemoveInvoiceOperationCompleted = AddressOf Me.OnRemoveInvoiceOperationCompleted
            End If
            ' A removal request by name, run asynchronously with the per-operation cached
            ' callback.
            Me.InvokeAsync("RemoveInvoice", New Object() {invoiceName}, Me.RemoveInvoiceOperationCompleted, userState)
        End Sub
        
        Private Sub OnRemoveInvoiceOperationCompleted(ByVal arg As Object)
            If (Not (Me.RemoveInvoiceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' RemoveInvoiceCompletedEventArgs carries Results, so the untyped removal result
                ' is available when the operation succeeds.
                RaiseEvent RemoveInvoiceCompleted(Me, New RemoveInvoiceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PostInvoice", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub PostInvoice(ByVal id As String)
            ' The id string is the only argument. It is not validated here, so any value,
            ' including Nothing, is handed straight to the serializer.
            Me.Invoke("PostInvoice", New Object() {id})
        End Sub
        
        Public Overloads Sub PostInvoiceAsync(ByVal id As String)
            ' Nothing is passed as user state, so handlers for PostInvoiceCompleted cannot
            ' identify this request.
            Me.PostInvoiceAsync(id, Nothing)
        End Sub
        
        Public Overloads Sub PostInvoiceAsync(ByVal id As String, ByVal userState As Object)
            If (Me.PostInvoiceOperationCompleted Is Nothing) Then
                Me.PostInvoiceOperationCompleted = AddressOf Me.OnPostInvoiceOperationCompleted
            End If
            ' Uses the PostInvoice callback field, which is created on first use like the others.
            Me.InvokeAsync("PostInvoice", New Object() {id}, Me.PostInvoiceOperationCompleted, userState)
        End Sub
        
        Private Sub OnPostInvoiceOperationCompleted(ByVal arg As Object)
            If (Not (Me.PostInvoiceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' PostInvoice returns no value, so the base AsyncCompletedEventArgs is used.
                RaiseEvent PostInvoiceCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetCreditsList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCreditsList() As CreditItem()
            ' Takes no parameters, so an empty argument array is sent, as for GetInvoicesList.
            Dim results() As Object = Me.Invoke("GetCreditsList", New Object(-1) {})
            ' The credit list is cast from element 0. A mismatched type raises
            ' InvalidCastException, and Nothing stays Nothing.
            Return CType(results(0),CreditItem())
        End Function
        
        Public Overloads Sub GetCreditsListAsync()
            Me.GetCreditsListAsync(Nothing)
        End Sub
        
        Public Overloads Sub GetCreditsListAsync(ByVal userState As Object)
            If (Me.GetCreditsListOperationCompleted Is Nothing) Then
                Me.GetCreditsListOperationCompleted = AddressOf Me.OnGetCreditsListOperationCompleted
            End If
            ' The asynchronous credit list request also sends the zero-element array.
            Me.InvokeAsync("GetCreditsList", New Object(-1) {}, Me.GetCreditsListOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCreditsListOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetCreditsListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' GetCreditsListCompletedEventArgs wraps Results, so subscribers get the credit
                ' array.
                RaiseEvent GetCreditsListCompleted(Me, New GetCreditsListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetCredit", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCredit(ByVal creditName As String) As CreditItem
            Dim results() As Object = Me.Invoke("GetCredit", New Object() {creditName})
            ' A single CreditItem is read from element 0 for the named credit.
            Return CType(results(0),CreditItem)
        End Function
        
        Public Overloads Sub GetCreditAsync(ByVal creditName As String)
            Me.GetCreditAsync(creditName, Nothing)
        End Sub
        
        Public Overloads Sub GetCreditAsync(ByVal creditName As String, ByVal userState As Object)
            If (Me.GetCreditOperationCompleted Is Nothing) Then
                Me.GetCreditOperationCompleted = AddressOf Me.OnGetCreditOperationCompleted
            End If
            ' creditName is packed as the only element of the argument array for GetCredit.
            Me.InvokeAsync("GetCredit", New Object() {creditName}, Me.GetCreditOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCreditOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetCreditCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards Results so GetCreditCompletedEventArgs can expose the fetched credit.
                RaiseEvent GetCreditCompleted(Me, New GetCreditCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CreditNameIsPresent", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CreditNameIsPresent(ByVal creditName As String) As Boolean
            Dim results() As Object = Me.Invoke("CreditNameIsPresent", New Object() {creditName})
            ' As with the invoice check, a Nothing element converts to False instead of failing.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub CreditNameIsPresentAsync(ByVal creditName As String)
            Me.CreditNameIsPresentAsync(creditName, Nothing)
        End Sub
        
        Public Overloads Sub CreditNameIsPresentAsync(ByVal creditName As String, ByVal userState As Object)
            If (Me.CreditNameIsPresentOperationCompleted Is Nothing) Then
                Me.CreditNameIsPresentOperationCompleted = AddressOf Me.OnCreditNameIsPresentOperationCompleted
            End If
            ' Name checks for credits use their own callback field, separate from the invoice name
            ' check.
            Me.InvokeAsync("CreditNameIsPresent", New Object() {creditName}, Me.CreditNameIsPresentOperationCompleted, userState)
        End Sub
        
        Private Sub OnCreditNameIsPresentOperationCompleted(ByVal arg As Object)
            If (Not (Me.CreditNameIsPresentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean result travels in Results to CreditNameIsPresentCompletedEventArgs.
                RaiseEvent CreditNameIsPresentCompleted(Me, New CreditNameIsPresentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NewCredit", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub NewCredit(ByVal creditItem As CreditItem)
            ' Serializes the full creditItem into the NewCredit request; no response value is
            ' read.
            Me.Invoke("NewCredit", New Object() {creditItem})
        End Sub
        
        Public Overloads Sub NewCreditAsync(ByVal creditItem As CreditItem)
            Me.NewCreditAsync(creditItem, Nothing)
        End Sub
        
        Public Overloads Sub NewCreditAsync(ByVal creditItem As CreditItem, ByVal userState As Object)
            If (Me.NewCreditOperationCompleted Is Nothing) Then
                Me.NewCreditOperationCompleted = AddressOf Me.OnNewCreditOperationCompleted
            End If
            ' Queues NewCredit asynchronously; errors appear only in NewCreditCompleted.
            Me.InvokeAsync("NewCredit", New Object() {creditItem}, Me.NewCreditOperationCompleted, userState)
        End Sub
        
        Private Sub OnNewCreditOperationCompleted(ByVal arg As Object)
            If (Not (Me.NewCreditCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Only status fields are reported, because NewCredit has no return value.
                RaiseEvent NewCreditCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetCredit", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SetCredit(ByVal creditItem As CreditItem)
            ' Synchronous SetCredit; exceptions from the server or transport propagate to the
            ' caller.
            Me.Invoke("SetCredit", New Object() {creditItem})
        End Sub
        
        Public Overloads Sub SetCreditAsync(ByVal creditItem As CreditItem)
            Me.SetCreditAsync(creditItem, Nothing)
        End Sub
        
        Public Overloads Sub SetCreditAsync(ByVal creditItem As CreditItem, ByVal userState As Object)
            If (Me.SetCreditOperationCompleted Is Nothing) Then
                Me.SetCreditOperationCompleted = AddressOf Me.OnSetCreditOperationCompleted
            End If
            ' Asynchronous SetCredit with the lazily created SetCreditOperationCompleted callback.
            Me.InvokeAsync("SetCredit", New Object() {creditItem}, Me.SetCreditOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetCreditOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetCreditCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' No result is carried, so the base AsyncCompletedEventArgs is used.
                RaiseEvent SetCreditCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RemoveCredit", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RemoveCredit(ByVal creditName As String) As Object
            ' Sends the credit name and reads the untyped return value from element 0.
            Dim results() As Object = Me.Invoke("RemoveCredit", New Object() {creditName})
            ' Returned as Object; the caller must interpret it.
            Return results(0)
        End Function
        
        Public Overloads Sub RemoveCreditAsync(ByVal creditName As String)
            Me.RemoveCreditAsync(creditName, Nothing)
        End Sub
        
        Public Overloads Sub RemoveCreditAsync(ByVal creditName As String, ByVal userState As Object)
            If (Me.RemoveCreditOperationCompleted Is Nothing) Then
                Me.RemoveCreditOperationCompleted = AddressOf Me.OnRemoveCreditOperationCompleted
            End If
            ' Removal by name, run asynchronously; the result comes back through
            ' RemoveCreditCompleted.
            Me.InvokeAsync("RemoveCredit", New Object() {creditName}, Me.RemoveCreditOperationCompleted, userState)
        End Sub
        
        Private Sub OnRemoveCreditOperationCompleted(ByVal arg As Object)
            If (Not (Me.RemoveCreditCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results goes into RemoveCreditCompletedEventArgs so the removal result is
                ' available to handlers.
                RaiseEvent RemoveCreditCompleted(Me, New RemoveCreditCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PostCredit", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub PostCredit(ByVal id As String)
            ' The credit id is sent as a string without local checks, and nothing is returned.
            Me.Invoke("PostCredit", New Object() {id})
        End Sub
        
        Public Overloads Sub PostCreditAsync(ByVal id As String)
            Me.PostCreditAsync(id, Nothing)
        End Sub
        
        Public Overloads Sub PostCreditAsync(ByVal id As String, ByVal userState As Object)
            If (Me.PostCreditOperationCompleted Is Nothing) Then
                Me.PostCreditOperationCompleted = AddressOf Me.OnPostCreditOperationCompleted
            End If
            ' Uses the PostCredit callback field, created on the first asynchronous post.
            Me.InvokeAsync("PostCredit", New Object() {id}, Me.PostCreditOperationCompleted, userState)
        End Sub
        
        Private Sub OnPostCreditOperationCompleted(ByVal arg As Object)
            If (Not (Me.PostCreditCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Posting a credit yields no value, so only error, cancellation and user state are
                ' forwarded.
                RaiseEvent PostCreditCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetPaymentsList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPaymentsList() As PaymentItem()
            ' Takes no parameters, so the empty array built with bound -1 is sent again.
            Dim results() As Object = Me.Invoke("GetPaymentsList", New Object(-1) {})
            ' Element 0 is cast to PaymentItem(); a different deserialized type raises
            ' InvalidCastException.
            Return CType(results(0),PaymentItem())
        End Function
        
        Public Overloads Sub GetPaymentsListAsync()
            ' Forwards to the user-state overload with Nothing, so completions of this call cannot
            ' be told apart from other GetPaymentsList requests.
            Me.GetPaymentsListAsync(Nothing)
        End Sub
        
    End Class
    
End Namespace
