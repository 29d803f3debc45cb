' Wraps remote report operations as SOAP calls on the client protocol base class, with a blocking
' method per operation and, mostly, event-based asynchronous counterparts. A blocking method packs
' its string arguments into an object array, passes them with its own method name to Invoke, and
' casts the first returned element to String. An asynchronous start method stores a completion
' delegate in a per-operation field on first use, then calls InvokeAsync with the same name and
' arguments plus an optional user state. When the call ends, the base class runs that delegate,
' which wraps the outcome in an operation-specific event-args object and raises the matching
' Completed event if any handler is attached. The operations whose names start with L take extra
' format-string arguments after root and send them in declared order.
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
        ''' Completion callback for asynchronous RepSaleByCustomerDetail calls; the protocol base
        ''' passes an InvokeCompletedEventArgs as arg, so the direct cast below holds.
        ''' </summary>
        Private Sub OnRepSaleByCustomerDetailOperationCompleted(ByVal arg As Object)
            ' The compiler-generated backing field of the event is Nothing when no handler is
            ' attached, and in that case the outcome, including any error, is dropped without
            ' being read.
            If (Not (Me.RepSaleByCustomerDetailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded unchanged, so a handler
                ' must check Error and Cancelled before reading the result, and can use the user
                ' state to tell overlapping calls apart.
                RaiseEvent RepSaleByCustomerDetailCompleted(Me, New RepSaleByCustomerDetailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Document/literal wrapped binding: the request body is one element named after the
        ''' operation in the given namespace, each parameter becomes a child element of it, and the
        ''' first string is sent as the SOAP action. Changing any of these strings or the parameter
        ''' names changes the message the server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LRepSaleByCustomerDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LRepSaleByCustomerDetail(ByVal root As String, ByVal dateUrlFormatString As String, ByVal invoiceEditUrlFormatString As String) As String
            ' Invoke finds the operation by this name string, so it must equal the method's own
            ' name; the array is matched to the parameters by position, so the order root,
            ' dateUrlFormatString, invoiceEditUrlFormatString must stay as declared. The call
            ' blocks until the response arrives and throws on a SOAP fault or a transport failure.
            Dim results() As Object = Me.Invoke("LRepSaleByCustomerDetail", New Object() {root, dateUrlFormatString, invoiceEditUrlFormatString})
            ' With no ByRef parameters the results array holds only the return value, at index 0.
            ' If that element is Nothing, CType passes Nothing through rather than producing an
            ' empty string.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as the user state, so completed events from overlapping calls made
        ''' through this overload carry no way to tell them apart.
        ''' </summary>
        Public Overloads Sub LRepSaleByCustomerDetailAsync(ByVal root As String, ByVal dateUrlFormatString As String, ByVal invoiceEditUrlFormatString As String)
            Me.LRepSaleByCustomerDetailAsync(root, dateUrlFormatString, invoiceEditUrlFormatString, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns at once; the result arrives later through LRepSaleByCustomerDetailCompleted.
        ''' userState comes back in the event args and can be passed to the base CancelAsync to
        ''' cancel this particular call.
        ''' </summary>
        Public Overloads Sub LRepSaleByCustomerDetailAsync(ByVal root As String, ByVal dateUrlFormatString As String, ByVal invoiceEditUrlFormatString As String, ByVal userState As Object)
            ' The delegate is built on first use and kept in a field, so later calls reuse one
            ' delegate instead of allocating a new one each time.
            If (Me.LRepSaleByCustomerDetailOperationCompleted Is Nothing) Then
                Me.LRepSaleByCustomerDetailOperationCompleted = AddressOf Me.OnLRepSaleByCustomerDetailOperationCompleted
            End If
            ' The name argument selects the blocking method whose SOAP attribute and parameters
            ' describe the message, so this sends the same request as the synchronous form. The
            ' base captures the caller's synchronization context and posts the callback back to
            ' it, for example onto the UI thread in a forms application.
            Me.InvokeAsync("LRepSaleByCustomerDetail", New Object() {root, dateUrlFormatString, invoiceEditUrlFormatString}, Me.LRepSaleByCustomerDetailOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Must raise the event whose name matches the operation, since the delegate set up in the
        ''' start method routes only this operation's completions here.
        ''' </summary>
        Private Sub OnLRepSaleByCustomerDetailOperationCompleted(ByVal arg As Object)
            If (Not (Me.LRepSaleByCustomerDetailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A new args object is built for every completion, so handlers may keep it without
                ' it being overwritten by a later call.
                RaiseEvent LRepSaleByCustomerDetailCompleted(Me, New LRepSaleByCustomerDetailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends only root; the LRepProfitabilityByCustomerDetail operation below sends the same
        ''' root followed by two format strings.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RepProfitabilityByCustomerDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RepProfitabilityByCustomerDetail(ByVal root As String) As String
            ' Example: calling this with root r sends a one-element array {r}, so the request body
            ' holds a single child element named root.
            Dim results() As Object = Me.Invoke("RepProfitabilityByCustomerDetail", New Object() {root})
            ' Any object the server returns at index 0 that is not a string would make this cast
            ' throw; with Option Strict Off the conversion is still checked at run time.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Convenience overload that supplies Nothing as the user state and forwards to the full
        ''' overload.
        ''' </summary>
        Public Overloads Sub RepProfitabilityByCustomerDetailAsync(ByVal root As String)
            Me.RepProfitabilityByCustomerDetailAsync(root, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same start sequence as the other asynchronous methods, but with its own delegate field,
        ''' so completions of this operation never reach another report's event.
        ''' </summary>
        Public Overloads Sub RepProfitabilityByCustomerDetailAsync(ByVal root As String, ByVal userState As Object)
            ' A check-then-assign without locking; two threads starting calls at once could each
            ' assign, which is harmless because both store an equal delegate to the same handler.
            If (Me.RepProfitabilityByCustomerDetailOperationCompleted Is Nothing) Then
                Me.RepProfitabilityByCustomerDetailOperationCompleted = AddressOf Me.OnRepProfitabilityByCustomerDetailOperationCompleted
            End If
            ' The one-element array here must match the one parameter of
            ' RepProfitabilityByCustomerDetail, because the blocking method's signature defines
            ' the serialized request.
            Me.InvokeAsync("RepProfitabilityByCustomerDetail", New Object() {root}, Me.RepProfitabilityByCustomerDetailOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Callback for RepProfitabilityByCustomerDetail completions; it runs on the context
        ''' captured when the call was started, not on a network thread.
        ''' </summary>
        Private Sub OnRepProfitabilityByCustomerDetailOperationCompleted(ByVal arg As Object)
            ' Skipping the raise when no handler is attached avoids building the args object for a
            ' result nobody reads.
            If (Not (Me.RepProfitabilityByCustomerDetailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RepProfitabilityByCustomerDetailCompleted(Me, New RepProfitabilityByCustomerDetailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same three parameters as LRepSaleByCustomerDetail; the format strings are sent
        ''' verbatim, and nothing on this side checks them or fills them in.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LRepProfitabilityByCustomerDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LRepProfitabilityByCustomerDetail(ByVal root As String, ByVal dateUrlFormatString As String, ByVal invoiceEditUrlFormatString As String) As String
            ' Example: with root r, date format d and edit format e, the array is {r, d, e}, index
            ' 0 to 2, and each element becomes the child element named after the parameter in that
            ' position.
            Dim results() As Object = Me.Invoke("LRepProfitabilityByCustomerDetail", New Object() {root, dateUrlFormatString, invoiceEditUrlFormatString})
            ' The report comes back as one string; any shaping of it beyond this cast happens in
            ' the caller.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' The short overload leaves the user state as Nothing, so callers needing to cancel or
        ''' correlate a call should use the four-argument overload.
        ''' </summary>
        Public Overloads Sub LRepProfitabilityByCustomerDetailAsync(ByVal root As String, ByVal dateUrlFormatString As String, ByVal invoiceEditUrlFormatString As String)
            Me.LRepProfitabilityByCustomerDetailAsync(root, dateUrlFormatString, invoiceEditUrlFormatString, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is kept by the base for the life of the call and returned unchanged in the
        ''' completed event args.
        ''' </summary>
        Public Overloads Sub LRepProfitabilityByCustomerDetailAsync(ByVal root As String, ByVal dateUrlFormatString As String, ByVal invoiceEditUrlFormatString As String, ByVal userState As Object)
            If (Me.LRepProfitabilityByCustomerDetailOperationCompleted Is Nothing) Then
                Me.LRepProfitabilityByCustomerDetailOperationCompleted = AddressOf Me.OnLRepProfitabilityByCustomerDetailOperationCompleted
            End If
            ' The argument order must mirror the three parameters of
            ' LRepProfitabilityByCustomerDetail exactly, or the server receives values under the
            ' wrong element names.
            Me.InvokeAsync("LRepProfitabilityByCustomerDetail", New Object() {root, dateUrlFormatString, invoiceEditUrlFormatString}, Me.LRepProfitabilityByCustomerDetailOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Callback for LRepProfitabilityByCustomerDetail; the typed args class built here must
        ''' match the event's declared handler signature.
        ''' </summary>
        Private Sub OnLRepProfitabilityByCustomerDetailOperationCompleted(ByVal arg As Object)
            If (Not (Me.LRepProfitabilityByCustomerDetailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error is filled instead of an exception being thrown, so a failed asynchronous
                ' call surfaces only through this event.
                RaiseEvent LRepProfitabilityByCustomerDetailCompleted(Me, New LRepProfitabilityByCustomerDetailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Item-level counterpart of RepProfitabilityByCustomerDetail with the same single root
        ''' parameter and the same string result.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RepProfitabilityByItemDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RepProfitabilityByItemDetail(ByVal root As String) As String
            ' The operation name string must track any rename of this method, since Invoke
            ' resolves the SOAP metadata by that name and would fail to find it otherwise.
            Dim results() As Object = Me.Invoke("RepProfitabilityByItemDetail", New Object() {root})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards to the two-argument overload with no user state.
        ''' </summary>
        Public Overloads Sub RepProfitabilityByItemDetailAsync(ByVal root As String)
            Me.RepProfitabilityByItemDetailAsync(root, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starting the call does not wait for the network, so exceptions from the remote side
        ''' appear in the completed event's Error rather than here.
        ''' </summary>
        Public Overloads Sub RepProfitabilityByItemDetailAsync(ByVal root As String, ByVal userState As Object)
            If (Me.RepProfitabilityByItemDetailOperationCompleted Is Nothing) Then
                Me.RepProfitabilityByItemDetailOperationCompleted = AddressOf Me.OnRepProfitabilityByItemDetailOperationCompleted
            End If
            ' The callback field passed here is the one guaranteed non-Nothing by the preceding
            ' check.
            Me.InvokeAsync("RepProfitabilityByItemDetail", New Object() {root}, Me.RepProfitabilityByItemDetailOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Callback for RepProfitabilityByItemDetail completions.
        ''' </summary>
        Private Sub OnRepProfitabilityByItemDetailOperationCompleted(ByVal arg As Object)
            If (Not (Me.RepProfitabilityByItemDetailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancelled is true when CancelAsync was called with this call's user state;
                ' Results should not be read in that case.
                RaiseEvent RepProfitabilityByItemDetailCompleted(Me, New RepProfitabilityByItemDetailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Three-parameter form of the item report, taking the same date and invoice-edit format
        ''' strings as the customer-level L operations.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LRepProfitabilityByItemDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LRepProfitabilityByItemDetail(ByVal root As String, ByVal dateUrlFormatString As String, ByVal invoiceEditUrlFormatString As String) As String
            ' Example: with root r, date format d and edit format e, the array is {r, d, e};
            ' swapping d and e would send each under the other's element name.
            Dim results() As Object = Me.Invoke("LRepProfitabilityByItemDetail", New Object() {root, dateUrlFormatString, invoiceEditUrlFormatString})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Supplies Nothing as the user state.
        ''' </summary>
        Public Overloads Sub LRepProfitabilityByItemDetailAsync(ByVal root As String, ByVal dateUrlFormatString As String, ByVal invoiceEditUrlFormatString As String)
            Me.LRepProfitabilityByItemDetailAsync(root, dateUrlFormatString, invoiceEditUrlFormatString, Nothing)
        End Sub
        
        ''' <summary>
        ''' Mirrors the other start methods, using its own delegate field and its own completion
        ''' handler.
        ''' </summary>
        Public Overloads Sub LRepProfitabilityByItemDetailAsync(ByVal root As String, ByVal dateUrlFormatString As String, ByVal invoiceEditUrlFormatString As String, ByVal userState As Object)
            If (Me.LRepProfitabilityByItemDetailOperationCompleted Is Nothing) Then
                Me.LRepProfitabilityByItemDetailOperationCompleted = AddressOf Me.OnLRepProfitabilityByItemDetailOperationCompleted
            End If
            ' The operation name and argument array match the blocking
            ' LRepProfitabilityByItemDetail, so both forms send identical requests.
            Me.InvokeAsync("LRepProfitabilityByItemDetail", New Object() {root, dateUrlFormatString, invoiceEditUrlFormatString}, Me.LRepProfitabilityByItemDetailOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Callback for LRepProfitabilityByItemDetail.
        ''' </summary>
        Private Sub OnLRepProfitabilityByItemDetailOperationCompleted(ByVal arg As Object)
            If (Not (Me.LRepProfitabilityByItemDetailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LRepProfitabilityByItemDetailCompleted(Me, New LRepProfitabilityByItemDetailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes only root and returns the open-invoice report as one string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RepOpenInvoices", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RepOpenInvoices(ByVal root As String) As String
            ' Blocks the calling thread for the full round trip, so calling it on a UI thread
            ' freezes the interface until the server answers.
            Dim results() As Object = Me.Invoke("RepOpenInvoices", New Object() {root})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Supplies Nothing as the user state.
        ''' </summary>
        Public Overloads Sub RepOpenInvoicesAsync(ByVal root As String)
            Me.RepOpenInvoicesAsync(root, Nothing)
        End Sub
        
        ''' <summary>
        ''' Start of the asynchronous form; the matching completion arrives through
        ''' RepOpenInvoicesCompleted.
        ''' </summary>
        Public Overloads Sub RepOpenInvoicesAsync(ByVal root As String, ByVal userState As Object)
            If (Me.RepOpenInvoicesOperationCompleted Is Nothing) Then
                Me.RepOpenInvoicesOperationCompleted = AddressOf Me.OnRepOpenInvoicesOperationCompleted
            End If
            ' One-element argument array matching RepOpenInvoices's single parameter.
            Me.InvokeAsync("RepOpenInvoices", New Object() {root}, Me.RepOpenInvoicesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Callback for RepOpenInvoices completions.
        ''' </summary>
        Private Sub OnRepOpenInvoicesOperationCompleted(ByVal arg As Object)
            If (Not (Me.RepOpenInvoicesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RepOpenInvoicesCompleted(Me, New RepOpenInvoicesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the other L operations above, this one takes no date format string: only root and
        ''' an invoice-edit format string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LRepOpenInvoices", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LRepOpenInvoices(ByVal root As String, ByVal invoiceEditUrlFormatString As String) As String
            ' Example: with root r and edit format e the array is {r, e}, two elements, matching
            ' the two declared parameters in order.
            Dim results() As Object = Me.Invoke("LRepOpenInvoices", New Object() {root, invoiceEditUrlFormatString})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Supplies Nothing as the user state and forwards the two report arguments.
        ''' </summary>
        Public Overloads Sub LRepOpenInvoicesAsync(ByVal root As String, ByVal invoiceEditUrlFormatString As String)
            Me.LRepOpenInvoicesAsync(root, invoiceEditUrlFormatString, Nothing)
        End Sub
        
        ''' <summary>
        ''' The user state comes after the two report arguments, so the overloads differ by
        ''' parameter count alone.
        ''' </summary>
        Public Overloads Sub LRepOpenInvoicesAsync(ByVal root As String, ByVal invoiceEditUrlFormatString As String, ByVal userState As Object)
            If (Me.LRepOpenInvoicesOperationCompleted Is Nothing) Then
                Me.LRepOpenInvoicesOperationCompleted = AddressOf Me.OnLRepOpenInvoicesOperationCompleted
            End If
            ' Sends the same two-element array as the blocking LRepOpenInvoices.
            Me.InvokeAsync("LRepOpenInvoices", New Object() {root, invoiceEditUrlFormatString}, Me.LRepOpenInvoicesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Callback for LRepOpenInvoices.
        ''' </summary>
        Private Sub OnLRepOpenInvoicesOperationCompleted(ByVal arg As Object)
            If (Not (Me.LRepOpenInvoicesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LRepOpenInvoicesCompleted(Me, New LRepOpenInvoicesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes only root and returns the customer list as one string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RepCustomerList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RepCustomerList(ByVal root As String) As String
            ' The single-element array {root} matches the one declared parameter.
            Dim results() As Object = Me.Invoke("RepCustomerList", New Object() {root})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Supplies Nothing as the user state.
        ''' </summary>
        Public Overloads Sub RepCustomerListAsync(ByVal root As String)
            Me.RepCustomerListAsync(root, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily wires the completion delegate, then starts the call without blocking.
        ''' </summary>
        Public Overloads Sub RepCustomerListAsync(ByVal root As String, ByVal userState As Object)
            If (Me.RepCustomerListOperationCompleted Is Nothing) Then
                Me.RepCustomerListOperationCompleted = AddressOf Me.OnRepCustomerListOperationCompleted
            End If
            ' The base uses the name RepCustomerList to find the blocking method's SOAP
            ' description for this request.
            Me.InvokeAsync("RepCustomerList", New Object() {root}, Me.RepCustomerListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Callback for RepCustomerList.
        ''' </summary>
        Private Sub OnRepCustomerListOperationCompleted(ByVal arg As Object)
            If (Not (Me.RepCustomerListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RepCustomerListCompleted(Me, New RepCustomerListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes a customer-name format string as its second argument instead of the date or
        ''' invoice format strings used by the other L operations.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LRepCustomerList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LRepCustomerList(ByVal root As String, ByVal custNameUrlFormatString As String) As String
            ' Example: with root r and name format n the array is {r, n}; the server receives them
            ' as the root and custNameUrlFormatString elements.
            Dim results() As Object = Me.Invoke("LRepCustomerList", New Object() {root, custNameUrlFormatString})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Supplies Nothing as the user state.
        ''' </summary>
        Public Overloads Sub LRepCustomerListAsync(ByVal root As String, ByVal custNameUrlFormatString As String)
            Me.LRepCustomerListAsync(root, custNameUrlFormatString, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same start pattern, with its own delegate field and completion handler.
        ''' </summary>
        Public Overloads Sub LRepCustomerListAsync(ByVal root As String, ByVal custNameUrlFormatString As String, ByVal userState As Object)
            If (Me.LRepCustomerListOperationCompleted Is Nothing) Then
                Me.LRepCustomerListOperationCompleted = AddressOf Me.OnLRepCustomerListOperationCompleted
            End If
            ' Argument order here must match LRepCustomerList's parameters.
            Me.InvokeAsync("LRepCustomerList", New Object() {root, custNameUrlFormatString}, Me.LRepCustomerListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Callback for LRepCustomerList.
        ''' </summary>
        Private Sub OnLRepCustomerListOperationCompleted(ByVal arg As Object)
            If (Not (Me.LRepCustomerListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LRepCustomerListCompleted(Me, New LRepCustomerListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes only root and returns the project list as one string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RepProjectList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RepProjectList(ByVal root As String) As String
            ' A transport failure or SOAP fault surfaces here as an exception from Invoke rather
            ' than as a special return value.
            Dim results() As Object = Me.Invoke("RepProjectList", New Object() {root})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Supplies Nothing as the user state.
        ''' </summary>
        Public Overloads Sub RepProjectListAsync(ByVal root As String)
            Me.RepProjectListAsync(root, Nothing)
        End Sub
        
        ''' <summary>
        ''' Results of this call reach handlers of RepProjectListCompleted only.
        ''' </summary>
        Public Overloads Sub RepProjectListAsync(ByVal root As String, ByVal userState As Object)
            If (Me.RepProjectListOperationCompleted Is Nothing) Then
                Me.RepProjectListOperationCompleted = AddressOf Me.OnRepProjectListOperationCompleted
            End If
            ' Sends the same one-element array as the blocking RepProjectList.
            Me.InvokeAsync("RepProjectList", New Object() {root}, Me.RepProjectListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Callback for RepProjectList.
        ''' </summary>
        Private Sub OnRepProjectListOperationCompleted(ByVal arg As Object)
            If (Not (Me.RepProjectListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RepProjectListCompleted(Me, New RepProjectListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes only root and returns the item list as one string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RepItemList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RepItemList(ByVal root As String) As String
            ' The name string and the one-element array must stay in step with this method's name
            ' and parameter.
            Dim results() As Object = Me.Invoke("RepItemList", New Object() {root})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Supplies Nothing as the user state.
        ''' </summary>
        Public Overloads Sub RepItemListAsync(ByVal root As String)
            Me.RepItemListAsync(root, Nothing)
        End Sub
        
        ''' <summary>
        ''' Wires the completion delegate if needed, then starts the call.
        ''' </summary>
        Public Overloads Sub RepItemListAsync(ByVal root As String, ByVal userState As Object)
            If (Me.RepItemListOperationCompleted Is Nothing) Then
                Me.RepItemListOperationCompleted = AddressOf Me.OnRepItemListOperationCompleted
            End If
            ' The base posts the delegate back to the caller's captured context when the response
            ' arrives.
            Me.InvokeAsync("RepItemList", New Object() {root}, Me.RepItemListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Callback for RepItemList.
        ''' </summary>
        Private Sub OnRepItemListOperationCompleted(ByVal arg As Object)
            If (Not (Me.RepItemListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RepItemListCompleted(Me, New RepItemListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes only root; the four-parameter LRepApAgingDetail below extends it with three format
        ''' strings.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RepApAgingDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RepApAgingDetail(ByVal root As String) As String
            ' Blocks until the server responds; the result is the report as one string at index 0.
            Dim results() As Object = Me.Invoke("RepApAgingDetail", New Object() {root})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Supplies Nothing as the user state.
        ''' </summary>
        Public Overloads Sub RepApAgingDetailAsync(ByVal root As String)
            Me.RepApAgingDetailAsync(root, Nothing)
        End Sub
        
        ''' <summary>
        ''' Results of this call reach RepApAgingDetailCompleted handlers through the callback wired
        ''' here.
        ''' </summary>
        Public Overloads Sub RepApAgingDetailAsync(ByVal root As String, ByVal userState As Object)
            If (Me.RepApAgingDetailOperationCompleted Is Nothing) Then
                Me.RepApAgingDetailOperationCompleted = AddressOf Me.OnRepApAgingDetailOperationCompleted
            End If
            ' One-element array matching RepApAgingDetail's single parameter.
            Me.InvokeAsync("RepApAgingDetail", New Object() {root}, Me.RepApAgingDetailOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Callback for RepApAgingDetail.
        ''' </summary>
        Private Sub OnRepApAgingDetailOperationCompleted(ByVal arg As Object)
            If (Not (Me.RepApAgingDetailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RepApAgingDetailCompleted(Me, New RepApAgingDetailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The widest signature in this group: root, a date format, a voucher-edit format and a
        ''' purchase-order-edit format, all sent as strings in this order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LRepApAgingDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LRepApAgingDetail(ByVal root As String, ByVal dateUrlFormatString As String, ByVal voucherEditFormatString As String, ByVal poEditFormatString As String) As String
            ' Example: with root r, date format d, voucher format v and order format p, the array
            ' is {r, d, v, p}, indices 0 to 3, and each value is serialized under the parameter
            ' name at its position.
            Dim results() As Object = Me.Invoke("LRepApAgingDetail", New Object() {root, dateUrlFormatString, voucherEditFormatString, poEditFormatString})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Supplies Nothing as the user state and forwards all four report arguments.
        ''' </summary>
        Public Overloads Sub LRepApAgingDetailAsync(ByVal root As String, ByVal dateUrlFormatString As String, ByVal voucherEditFormatString As String, ByVal poEditFormatString As String)
            Me.LRepApAgingDetailAsync(root, dateUrlFormatString, voucherEditFormatString, poEditFormatString, Nothing)
        End Sub
        
        ''' <summary>
        ''' The user state is the fifth parameter, after all four report arguments.
        ''' </summary>
        Public Overloads Sub LRepApAgingDetailAsync(ByVal root As String, ByVal dateUrlFormatString As String, ByVal voucherEditFormatString As String, ByVal poEditFormatString As String, ByVal userState As Object)
            If (Me.LRepApAgingDetailOperationCompleted Is Nothing) Then
                Me.LRepApAgingDetailOperationCompleted = AddressOf Me.OnLRepApAgingDetailOperationCompleted
            End If
            ' Sends the same four-element array, in the same order, as the blocking
            ' LRepApAgingDetail.
            Me.InvokeAsync("LRepApAgingDetail", New Object() {root, dateUrlFormatString, voucherEditFormatString, poEditFormatString}, Me.LRepApAgingDetailOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Callback for LRepApAgingDetail.
        ''' </summary>
        Private Sub OnLRepApAgingDetailOperationCompleted(ByVal arg As Object)
            If (Not (Me.LRepApAgingDetailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LRepApAgingDetailCompleted(Me, New LRepApAgingDetailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes only root and returns the payables register as one string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RepApRegister", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RepApRegister(ByVal root As String) As String
            ' As with the other blocking calls, the name string must equal this method's name for
            ' Invoke to find its SOAP description.
            Dim results() As Object = Me.Invoke("RepApRegister", New Object() {root})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Supplies Nothing as the user state.
        ''' </summary>
        Public Overloads Sub RepApRegisterAsync(ByVal root As String)
            Me.RepApRegisterAsync(root, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same start pattern as the other reports; completion reaches the handler stored in the
        ''' RepApRegister delegate field.
        ''' </summary>
        Public Overloads Sub RepApRegisterAsync(ByVal root As String, ByVal userState As Object)
            If (Me.RepApRegisterOperationCompleted Is Nothing) Then
                Me.RepApRegisterOperationCompleted = AddressOf Me.OnRepApRegisterOperationCompleted
            End If
            ' One-element array matching RepApRegister's single parameter.
            Me.InvokeAsync("RepApRegister", New Object() {root}, Me.RepApRegisterOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
