' Exposes a remote SOAP service's payment and order-processing operations as methods of a client
' proxy class. Each operation has a blocking method that calls Invoke and casts the first returned
' value. Each also has Async overloads that call InvokeAsync and report back through a private
' callback, which raises a matching Completed event. The shorter Async overloads pass Nothing as
' the user state to the full overload. The full overload stores its callback delegate in a
' per-operation field the first time it runs, then starts the call. An asynchronous call's results
' and errors reach the caller only through the Completed event, so a handler must be attached
' before the call finishes.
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
        
        '''<remarks/>
        Public Overloads Sub GetPaymentsListAsync(ByVal userState As Object)
            ' The callback delegate is created on the first asynchronous call and kept in this
            ' field. Later calls reuse it instead of creating a new delegate for each request, and
            ' every GetPaymentsList completion is routed through it to
            ' OnGetPaymentsListOperationCompleted.
            If (Me.GetPaymentsListOperationCompleted Is Nothing) Then
                Me.GetPaymentsListOperationCompleted = AddressOf Me.OnGetPaymentsListOperationCompleted
            End If
            ' New Object(-1) {} is a VB array with upper bound -1, which means zero elements,
            ' because the operation takes no parameters. InvokeAsync returns at once. The base
            ' class later calls the stored delegate with an InvokeCompletedEventArgs, and
            ' userState is carried unchanged into that args object so a handler can tell
            ' concurrent calls apart.
            Me.InvokeAsync("GetPaymentsList", New Object(-1) {}, Me.GetPaymentsListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the base class finishes the GetPaymentsList call. If no handler is attached to
        ''' GetPaymentsListCompleted, the results and any error are dropped without notice.
        ''' </summary>
        Private Sub OnGetPaymentsListOperationCompleted(ByVal arg As Object)
            ' GetPaymentsListCompletedEvent is the backing field VB creates for the event. It
            ' stays Nothing until a handler is attached, which is why checking it decides whether
            ' anything is raised.
            If (Not (Me.GetPaymentsListCompletedEvent) Is Nothing) Then
                ' arg is the args object the base class passes to the completion delegate; casting
                ' any other type would throw InvalidCastException.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw Results array, the error, the cancel flag and the user state are handed
                ' to the operation's own event args class, so handlers receive everything the base
                ' class reported.
                RaiseEvent GetPaymentsListCompleted(Me, New GetPaymentsListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetPayment", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPayment(ByVal paymentName As String) As PaymentItem
            ' Invoke blocks until the response arrives. It finds this method's SOAP attribute by
            ' the name string, so the string must match the VB method name, and the array order
            ' must match the parameter order. A server fault surfaces here as an exception, not as
            ' a return value.
            Dim results() As Object = Me.Invoke("GetPayment", New Object() {paymentName})
            ' results(0) holds the deserialized return element. When the response carries no
            ' PaymentItem, results(0) is Nothing and the cast passes Nothing through to the
            ' caller.
            Return CType(results(0),PaymentItem)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetPaymentAsync(ByVal paymentName As String)
            ' Passes Nothing as the user state, so handlers see Nothing in UserState for calls
            ' started through this overload.
            Me.GetPaymentAsync(paymentName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetPaymentAsync(ByVal paymentName As String, ByVal userState As Object)
            ' Each operation has its own delegate field, so GetPayment completions never reach
            ' another operation's callback.
            If (Me.GetPaymentOperationCompleted Is Nothing) Then
                Me.GetPaymentOperationCompleted = AddressOf Me.OnGetPaymentOperationCompleted
            End If
            ' paymentName is the only element of the argument array, matching GetPayment's single
            ' parameter.
            Me.InvokeAsync("GetPayment", New Object() {paymentName}, Me.GetPaymentOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' If no handler is attached to GetPaymentCompleted, the finished call is ignored,
        ''' including any error it carries.
        ''' </summary>
        Private Sub OnGetPaymentOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetPaymentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is passed through untyped; reading the PaymentItem out of it is left to
                ' GetPaymentCompletedEventArgs.
                RaiseEvent GetPaymentCompleted(Me, New GetPaymentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PaymentNameIsPresent", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PaymentNameIsPresent(ByVal paymentName As String) As Boolean
            ' Uses the same name-based Invoke lookup as GetPayment, so renaming the method means
            ' changing this string too.
            Dim results() As Object = Me.Invoke("PaymentNameIsPresent", New Object() {paymentName})
            ' Under VB conversion rules, CType of an Object holding Nothing to Boolean yields
            ' False. A response with no value therefore reads as False instead of throwing.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub PaymentNameIsPresentAsync(ByVal paymentName As String)
            ' Forwards to the full overload with a Nothing user state.
            Me.PaymentNameIsPresentAsync(paymentName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PaymentNameIsPresentAsync(ByVal paymentName As String, ByVal userState As Object)
            ' The completion delegate is created once, on first use, and is shared by every later
            ' PaymentNameIsPresent call on this instance.
            If (Me.PaymentNameIsPresentOperationCompleted Is Nothing) Then
                Me.PaymentNameIsPresentOperationCompleted = AddressOf Me.OnPaymentNameIsPresentOperationCompleted
            End If
            ' The single paymentName argument is sent, and the method returns before the service
            ' answers.
            Me.InvokeAsync("PaymentNameIsPresent", New Object() {paymentName}, Me.PaymentNameIsPresentOperationCompleted, userState)
        End Sub
        
        Private Sub OnPaymentNameIsPresentOperationCompleted(ByVal arg As Object)
            ' If no PaymentNameIsPresentCompleted handler is attached, the answer is discarded.
            If (Not (Me.PaymentNameIsPresentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean stays inside Results; only the event args class turns it into a
                ' typed value.
                RaiseEvent PaymentNameIsPresentCompleted(Me, New PaymentNameIsPresentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NewPayment", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub NewPayment(ByVal paymentItem As PaymentItem)
            ' The operation has no return value, so nothing is read from Invoke's result. An
            ' exception from Invoke is the only sign of a failure on the service side.
            Me.Invoke("NewPayment", New Object() {paymentItem})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub NewPaymentAsync(ByVal paymentItem As PaymentItem)
            ' Passes Nothing as userState, as the other single-argument overloads do.
            Me.NewPaymentAsync(paymentItem, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub NewPaymentAsync(ByVal paymentItem As PaymentItem, ByVal userState As Object)
            ' Creates the delegate lazily so the field is filled only when NewPayment is first
            ' used asynchronously.
            If (Me.NewPaymentOperationCompleted Is Nothing) Then
                Me.NewPaymentOperationCompleted = AddressOf Me.OnNewPaymentOperationCompleted
            End If
            ' paymentItem is the sole element of the request array. Its order must match
            ' NewPayment's parameter list, because Invoke maps values to parameters by position.
            Me.InvokeAsync("NewPayment", New Object() {paymentItem}, Me.NewPaymentOperationCompleted, userState)
        End Sub
        
        Private Sub OnNewPaymentOperationCompleted(ByVal arg As Object)
            ' If nobody has subscribed to NewPaymentCompleted, the outcome of the call, error or
            ' not, is lost.
            If (Not (Me.NewPaymentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' NewPayment returns nothing, so the plain AsyncCompletedEventArgs is used and
                ' invokeArgs.Results is left out. Handlers learn the outcome only from Error and
                ' Cancelled.
                RaiseEvent NewPaymentCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetPayment", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SetPayment(ByVal paymentItem As PaymentItem)
            ' Like NewPayment, this is a one-way update whose only failure signal is an exception
            ' from Invoke.
            Me.Invoke("SetPayment", New Object() {paymentItem})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetPaymentAsync(ByVal paymentItem As PaymentItem)
            ' Starts SetPayment asynchronously with no user-state token.
            Me.SetPaymentAsync(paymentItem, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetPaymentAsync(ByVal paymentItem As PaymentItem, ByVal userState As Object)
            ' The delegate field is filled once and reused by later SetPayment calls.
            If (Me.SetPaymentOperationCompleted Is Nothing) Then
                Me.SetPaymentOperationCompleted = AddressOf Me.OnSetPaymentOperationCompleted
            End If
            ' Sends the PaymentItem as the only argument, then returns before the service
            ' responds.
            Me.InvokeAsync("SetPayment", New Object() {paymentItem}, Me.SetPaymentOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetPaymentOperationCompleted(ByVal arg As Object)
            ' Does nothing when no handler is attached to SetPaymentCompleted.
            If (Not (Me.SetPaymentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' No result is forwarded, matching the Sub signature of SetPayment; only the
                ' error, cancel flag and user state reach the handler.
                RaiseEvent SetPaymentCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RemovePayment", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RemovePayment(ByVal paymentName As String) As Object
            ' Unlike GetPayment, the first result is returned without a cast. Its runtime type is
            ' whatever the deserializer produced for the return element, possibly Nothing.
            Dim results() As Object = Me.Invoke("RemovePayment", New Object() {paymentName})
            Return results(0)
        End Function
        
        '''<remarks/>
        Public Overloads Sub RemovePaymentAsync(ByVal paymentName As String)
            ' Forwards with a Nothing user state.
            Me.RemovePaymentAsync(paymentName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RemovePaymentAsync(ByVal paymentName As String, ByVal userState As Object)
            ' Sets up the RemovePayment completion delegate once, on the first asynchronous call.
            If (Me.RemovePaymentOperationCompleted Is Nothing) Then
                Me.RemovePaymentOperationCompleted = AddressOf Me.OnRemovePaymentOperationCompleted
            End If
            ' paymentName is sent as the operation's only argument.
            Me.InvokeAsync("RemovePayment", New Object() {paymentName}, Me.RemovePaymentOperationCompleted, userState)
        End Sub
        
        Private Sub OnRemovePaymentOperationCompleted(ByVal arg As Object)
            ' If no RemovePaymentCompleted handler exists, the returned value and any error are
            ' dropped.
            If (Not (Me.RemovePaymentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The untyped Results array goes to RemovePaymentCompletedEventArgs, mirroring the
                ' untyped return of the blocking RemovePayment.
                RaiseEvent RemovePaymentCompleted(Me, New RemovePaymentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetCustomerPaymentInvoicesList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCustomerPaymentInvoicesList(ByVal customer As String) As PaymentDetailItem()
            ' customer is the only request argument; the call blocks until the full list has been
            ' received and deserialized.
            Dim results() As Object = Me.Invoke("GetCustomerPaymentInvoicesList", New Object() {customer})
            ' The first result is cast to a PaymentDetailItem array. If the response holds no
            ' array element, results(0) is Nothing, so callers should check before iterating.
            Return CType(results(0),PaymentDetailItem())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetCustomerPaymentInvoicesListAsync(ByVal customer As String)
            ' Passes Nothing as the user state to the two-argument overload.
            Me.GetCustomerPaymentInvoicesListAsync(customer, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetCustomerPaymentInvoicesListAsync(ByVal customer As String, ByVal userState As Object)
            ' One delegate per operation, created on first use and reused afterwards.
            If (Me.GetCustomerPaymentInvoicesListOperationCompleted Is Nothing) Then
                Me.GetCustomerPaymentInvoicesListOperationCompleted = AddressOf Me.OnGetCustomerPaymentInvoicesListOperationCompleted
            End If
            ' customer is the single array element, in the same position as the blocking method's
            ' parameter.
            Me.InvokeAsync("GetCustomerPaymentInvoicesList", New Object() {customer}, Me.GetCustomerPaymentInvoicesListOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCustomerPaymentInvoicesListOperationCompleted(ByVal arg As Object)
            ' Skips raising the event when no handler is attached, so an unobserved failure leaves
            ' no trace.
            If (Not (Me.GetCustomerPaymentInvoicesListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The list stays in the raw Results array until
                ' GetCustomerPaymentInvoicesListCompletedEventArgs reads it.
                RaiseEvent GetCustomerPaymentInvoicesListCompleted(Me, New GetCustomerPaymentInvoicesListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetBilledNotShippedOrdersList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetBilledNotShippedOrdersList() As OrderItem()
            ' Takes no arguments, so an empty array (upper bound -1, zero elements) is sent, and
            ' Invoke blocks until the order list arrives.
            Dim results() As Object = Me.Invoke("GetBilledNotShippedOrdersList", New Object(-1) {})
            ' The first result is cast to an OrderItem array, and a missing array comes back as
            ' Nothing.
            Return CType(results(0),OrderItem())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetBilledNotShippedOrdersListAsync()
            ' The parameterless overload only forwards Nothing as the user state.
            Me.GetBilledNotShippedOrdersListAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetBilledNotShippedOrdersListAsync(ByVal userState As Object)
            ' Same create-once delegate pattern as every other Async method in the class.
            If (Me.GetBilledNotShippedOrdersListOperationCompleted Is Nothing) Then
                Me.GetBilledNotShippedOrdersListOperationCompleted = AddressOf Me.OnGetBilledNotShippedOrdersListOperationCompleted
            End If
            ' No parameters, so the empty array is sent again. The answer arrives through
            ' OnGetBilledNotShippedOrdersListOperationCompleted.
            Me.InvokeAsync("GetBilledNotShippedOrdersList", New Object(-1) {}, Me.GetBilledNotShippedOrdersListOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetBilledNotShippedOrdersListOperationCompleted(ByVal arg As Object)
            ' Without a subscriber to GetBilledNotShippedOrdersListCompleted, the result is
            ' discarded.
            If (Not (Me.GetBilledNotShippedOrdersListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the untyped Results along with the error, cancel flag and user state.
                RaiseEvent GetBilledNotShippedOrdersListCompleted(Me, New GetBilledNotShippedOrdersListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetShippedNotInvoicedOrdersList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetShippedNotInvoicedOrdersList() As OrderItem()
            ' Another parameterless list operation that blocks on Invoke with an empty argument
            ' array.
            Dim results() As Object = Me.Invoke("GetShippedNotInvoicedOrdersList", New Object(-1) {})
            ' Casts the first result to OrderItem(); this has the same element type as the other
            ' order lists, but it comes from a different remote operation.
            Return CType(results(0),OrderItem())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetShippedNotInvoicedOrdersListAsync()
            ' Forwards Nothing as the user state.
            Me.GetShippedNotInvoicedOrdersListAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetShippedNotInvoicedOrdersListAsync(ByVal userState As Object)
            ' The delegate is created only once per instance, on the first call.
            If (Me.GetShippedNotInvoicedOrdersListOperationCompleted Is Nothing) Then
                Me.GetShippedNotInvoicedOrdersListOperationCompleted = AddressOf Me.OnGetShippedNotInvoicedOrdersListOperationCompleted
            End If
            ' Starts the call with no arguments and returns immediately.
            Me.InvokeAsync("GetShippedNotInvoicedOrdersList", New Object(-1) {}, Me.GetShippedNotInvoicedOrdersListOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetShippedNotInvoicedOrdersListOperationCompleted(ByVal arg As Object)
            ' Nothing is raised, and nothing is reported, when no handler is attached.
            If (Not (Me.GetShippedNotInvoicedOrdersListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the raw results to GetShippedNotInvoicedOrdersListCompletedEventArgs.
                RaiseEvent GetShippedNotInvoicedOrdersListCompleted(Me, New GetShippedNotInvoicedOrdersListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetInvoiceShippedOrdersList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetInvoiceShippedOrdersList() As OrderItem()
            ' Sends an empty argument list and waits for the response.
            Dim results() As Object = Me.Invoke("GetInvoiceShippedOrdersList", New Object(-1) {})
            ' The OrderItem array cast yields Nothing when the response carries no array.
            Return CType(results(0),OrderItem())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetInvoiceShippedOrdersListAsync()
            ' Forwards with Nothing as the user state.
            Me.GetInvoiceShippedOrdersListAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetInvoiceShippedOrdersListAsync(ByVal userState As Object)
            ' The per-operation delegate field is filled on first use.
            If (Me.GetInvoiceShippedOrdersListOperationCompleted Is Nothing) Then
                Me.GetInvoiceShippedOrdersListOperationCompleted = AddressOf Me.OnGetInvoiceShippedOrdersListOperationCompleted
            End If
            ' Starts GetInvoiceShippedOrdersList asynchronously with no arguments.
            Me.InvokeAsync("GetInvoiceShippedOrdersList", New Object(-1) {}, Me.GetInvoiceShippedOrdersListOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetInvoiceShippedOrdersListOperationCompleted(ByVal arg As Object)
            ' If no GetInvoiceShippedOrdersListCompleted handler is attached, completion is
            ' silent.
            If (Not (Me.GetInvoiceShippedOrdersListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Repackages the base class's completion data into the operation-specific args.
                RaiseEvent GetInvoiceShippedOrdersListCompleted(Me, New GetInvoiceShippedOrdersListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetBillingReportOrdersList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetBillingReportOrdersList() As OrderItem()
            ' Blocking call with no arguments. Because the lookup is by name, the operation string
            ' must stay equal to the method name.
            Dim results() As Object = Me.Invoke("GetBillingReportOrdersList", New Object(-1) {})
            ' Returns the first result as an OrderItem array, or Nothing if none was sent.
            Return CType(results(0),OrderItem())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetBillingReportOrdersListAsync()
            ' Forwards Nothing as the user state.
            Me.GetBillingReportOrdersListAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetBillingReportOrdersListAsync(ByVal userState As Object)
            ' Assigns the completion delegate only when the field is still Nothing.
            If (Me.GetBillingReportOrdersListOperationCompleted Is Nothing) Then
                Me.GetBillingReportOrdersListOperationCompleted = AddressOf Me.OnGetBillingReportOrdersListOperationCompleted
            End If
            ' Sends an empty argument array and returns at once.
            Me.InvokeAsync("GetBillingReportOrdersList", New Object(-1) {}, Me.GetBillingReportOrdersListOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetBillingReportOrdersListOperationCompleted(ByVal arg As Object)
            ' A missing handler means the report list and any error are dropped.
            If (Not (Me.GetBillingReportOrdersListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Carries the untyped results into GetBillingReportOrdersListCompletedEventArgs.
                RaiseEvent GetBillingReportOrdersListCompleted(Me, New GetBillingReportOrdersListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetBackordersList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetBackordersList() As OrderItem()
            ' Sends no arguments and blocks until the backorder list arrives.
            Dim results() As Object = Me.Invoke("GetBackordersList", New Object(-1) {})
            ' Casts the single result to OrderItem(), which may be Nothing.
            Return CType(results(0),OrderItem())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetBackordersListAsync()
            ' Forwards Nothing as the user state.
            Me.GetBackordersListAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetBackordersListAsync(ByVal userState As Object)
            ' Creates the delegate on the first GetBackordersList asynchronous call.
            If (Me.GetBackordersListOperationCompleted Is Nothing) Then
                Me.GetBackordersListOperationCompleted = AddressOf Me.OnGetBackordersListOperationCompleted
            End If
            ' Starts the call with an empty argument array.
            Me.InvokeAsync("GetBackordersList", New Object(-1) {}, Me.GetBackordersListOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetBackordersListOperationCompleted(ByVal arg As Object)
            ' Nothing happens when no handler is attached to GetBackordersListCompleted.
            If (Not (Me.GetBackordersListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes results, error, cancel flag and user state to the typed args.
                RaiseEvent GetBackordersListCompleted(Me, New GetBackordersListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetPickOrdersList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPickOrdersList() As PickOrderItem()
            ' Sends no arguments; the response element type here is PickOrderItem, not OrderItem.
            Dim results() As Object = Me.Invoke("GetPickOrdersList", New Object(-1) {})
            ' Cast to a PickOrderItem array; a missing array gives Nothing.
            Return CType(results(0),PickOrderItem())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetPickOrdersListAsync()
            ' Forwards Nothing as the user state.
            Me.GetPickOrdersListAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetPickOrdersListAsync(ByVal userState As Object)
            ' The delegate field for this operation is filled once and then reused.
            If (Me.GetPickOrdersListOperationCompleted Is Nothing) Then
                Me.GetPickOrdersListOperationCompleted = AddressOf Me.OnGetPickOrdersListOperationCompleted
            End If
            ' Starts the call with no parameters and returns before the service answers.
            Me.InvokeAsync("GetPickOrdersList", New Object(-1) {}, Me.GetPickOrdersListOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPickOrdersListOperationCompleted(ByVal arg As Object)
            ' Results are lost when no GetPickOrdersListCompleted handler is attached.
            If (Not (Me.GetPickOrdersListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the raw results array to GetPickOrdersListCompletedEventArgs.
                RaiseEvent GetPickOrdersListCompleted(Me, New GetPickOrdersListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SavePickOrder", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SavePickOrder(ByVal pickOrderNo As String)
            ' pickOrderNo is the only argument. The operation returns nothing, so success is shown
            ' only by the absence of an exception.
            Me.Invoke("SavePickOrder", New Object() {pickOrderNo})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SavePickOrderAsync(ByVal pickOrderNo As String)
            ' Passes Nothing as the user state.
            Me.SavePickOrderAsync(pickOrderNo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SavePickOrderAsync(ByVal pickOrderNo As String, ByVal userState As Object)
            ' Creates the SavePickOrder completion delegate on first use.
            If (Me.SavePickOrderOperationCompleted Is Nothing) Then
                Me.SavePickOrderOperationCompleted = AddressOf Me.OnSavePickOrderOperationCompleted
            End If
            ' Sends pickOrderNo as the only array element and returns immediately.
            Me.InvokeAsync("SavePickOrder", New Object() {pickOrderNo}, Me.SavePickOrderOperationCompleted, userState)
        End Sub
        
        Private Sub OnSavePickOrderOperationCompleted(ByVal arg As Object)
            ' If no handler is attached, even a failed save goes unreported.
            If (Not (Me.SavePickOrderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' As with the other Sub operations, the plain AsyncCompletedEventArgs carries no
                ' result, only Error, Cancelled and UserState.
                RaiseEvent SavePickOrderCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetShipOrdersList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetShipOrdersList() As ShipOrderItem()
            ' Sends no arguments and blocks until the ship order list arrives.
            Dim results() As Object = Me.Invoke("GetShipOrdersList", New Object(-1) {})
            ' Cast to a ShipOrderItem array, which is Nothing when the response holds none.
            Return CType(results(0),ShipOrderItem())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetShipOrdersListAsync()
            ' Forwards Nothing as the user state.
            Me.GetShipOrdersListAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetShipOrdersListAsync(ByVal userState As Object)
            ' The delegate is created once per instance and reused for later calls.
            If (Me.GetShipOrdersListOperationCompleted Is Nothing) Then
                Me.GetShipOrdersListOperationCompleted = AddressOf Me.OnGetShipOrdersListOperationCompleted
            End If
            ' Starts GetShipOrdersList with an empty argument array.
            Me.InvokeAsync("GetShipOrdersList", New Object(-1) {}, Me.GetShipOrdersListOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetShipOrdersListOperationCompleted(ByVal arg As Object)
            ' No handler means the list and any error are discarded.
            If (Not (Me.GetShipOrdersListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Repackages completion data for GetShipOrdersListCompletedEventArgs.
                RaiseEvent GetShipOrdersListCompleted(Me, New GetShipOrdersListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SaveShipOrder", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SaveShipOrder(ByVal shipOrderNo As String, ByVal trackingNumber As String)
            ' Values go in parameter order, shipOrderNo first and trackingNumber second. Invoke
            ' maps array positions to parameters, so swapping them would send each value under the
            ' other parameter's element.
            Me.Invoke("SaveShipOrder", New Object() {shipOrderNo, trackingNumber})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaveShipOrderAsync(ByVal shipOrderNo As String, ByVal trackingNumber As String)
            ' The two-value overload forwards to the three-argument one with Nothing as the user
            ' state.
            Me.SaveShipOrderAsync(shipOrderNo, trackingNumber, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaveShipOrderAsync(ByVal shipOrderNo As String, ByVal trackingNumber As String, ByVal userState As Object)
            ' Lazily stores the SaveShipOrder callback delegate the first time it is needed.
            If (Me.SaveShipOrderOperationCompleted Is Nothing) Then
                Me.SaveShipOrderOperationCompleted = AddressOf Me.OnSaveShipOrderOperationCompleted
            End If
            ' Builds the same two-element array as the blocking method, in the same order, before
            ' starting the call.
            Me.InvokeAsync("SaveShipOrder", New Object() {shipOrderNo, trackingNumber}, Me.SaveShipOrderOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveShipOrderOperationCompleted(ByVal arg As Object)
            ' Skips raising the event when no SaveShipOrderCompleted handler is attached.
            If (Not (Me.SaveShipOrderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' No result is forwarded, because SaveShipOrder is a Sub; handlers must inspect
                ' Error to see whether the save failed.
                RaiseEvent SaveShipOrderCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetBillOrdersList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetBillOrdersList() As BillOrderItem()
            ' Sends no arguments and blocks until the bill order list arrives.
            Dim results() As Object = Me.Invoke("GetBillOrdersList", New Object(-1) {})
            ' Cast to a BillOrderItem array, which may be Nothing when the response holds no
            ' array.
            Return CType(results(0),BillOrderItem())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetBillOrdersListAsync()
            ' Forwards Nothing as the user state.
            Me.GetBillOrdersListAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetBillOrdersListAsync(ByVal userState As Object)
            ' The delegate for this operation is created only on the first asynchronous call.
            If (Me.GetBillOrdersListOperationCompleted Is Nothing) Then
                Me.GetBillOrdersListOperationCompleted = AddressOf Me.OnGetBillOrdersListOperationCompleted
            End If
            ' Starts GetBillOrdersList with an empty argument array.
            Me.InvokeAsync("GetBillOrdersList", New Object(-1) {}, Me.GetBillOrdersListOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetBillOrdersListOperationCompleted(ByVal arg As Object)
            ' If no handler is attached to GetBillOrdersListCompleted, completion is silent.
            If (Not (Me.GetBillOrdersListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Hands the untyped results, error, cancel flag and user state to
                ' GetBillOrdersListCompletedEventArgs.
                RaiseEvent GetBillOrdersListCompleted(Me, New GetBillOrdersListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
