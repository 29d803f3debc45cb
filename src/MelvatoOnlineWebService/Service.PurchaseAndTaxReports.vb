' Client-side SOAP calls for purchase, vendor, open purchase order and tax reports, each sent to a
' remote web service over HTTP and answered with a single string. Every operation has the same
' shape. A blocking function passes its arguments to Invoke under the operation's name and casts
' the one returned value to String. An Async pair starts the same request without blocking, and a
' private completion handler turns the framework's completion data into a typed Completed event.
' Each Async overload stores its completion delegate in a per-operation field on first use.
' Asynchronous results reach callers only through the matching Completed event, so a handler must
' be attached before the call finishes.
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
        ''' Completion callback for a RepApRegister request. It receives the framework's completion
        ''' data as Object and republishes it through the RepApRegisterCompleted event.
        ''' </summary>
        Private Sub OnRepApRegisterOperationCompleted(ByVal arg As Object)
            ' RepApRegisterCompletedEvent is the hidden delegate field Visual Basic creates for
            ' the event. It is Nothing when no handler is attached, and then the response, any
            ' error and the cancel flag are dropped without notice.
            If (Not (Me.RepApRegisterCompletedEvent) Is Nothing) Then
                ' InvokeAsync hands its callback an InvokeCompletedEventArgs, so this cast holds
                ' for calls started through InvokeAsync. Results is the array of return values,
                ' and its first element is the report string.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState are passed on unchanged. A handler can then check
                ' for failure or cancellation and match the event to the call that started it.
                RaiseEvent RepApRegisterCompleted(Me, New RepApRegisterCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Binds this method to the LRepApRegister SOAP action as a document/literal, wrapped
        ''' message: the three arguments travel as child elements of one request element in the
        ''' given namespace.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LRepApRegister", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LRepApRegister(ByVal root As String, ByVal voucherEditUrlFormatString As String, ByVal poEditUrlFormatString As String) As String
            ' Invoke finds the method by the name given, so the string must match this method's
            ' own name, and the array must list the arguments in parameter order. The call blocks
            ' until the response arrives and throws on transport errors or SOAP faults.
            Dim results() As Object = Me.Invoke("LRepApRegister", New Object() {root, voucherEditUrlFormatString, poEditUrlFormatString})
            ' The response carries one return value, so results(0) is the deserialized report and
            ' the cast only unboxes it as String.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, so the completed event's UserState is Nothing and cannot
        ''' tell apart two concurrent LRepApRegister calls started this way.
        ''' </summary>
        Public Overloads Sub LRepApRegisterAsync(ByVal root As String, ByVal voucherEditUrlFormatString As String, ByVal poEditUrlFormatString As String)
            Me.LRepApRegisterAsync(root, voucherEditUrlFormatString, poEditUrlFormatString, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the request and returns at once. The result arrives later through
        ''' LRepApRegisterCompleted, raised on the synchronization context captured when the call
        ''' began, which is the UI thread in a Windows Forms application.
        ''' </summary>
        Public Overloads Sub LRepApRegisterAsync(ByVal root As String, ByVal voucherEditUrlFormatString As String, ByVal poEditUrlFormatString As String, ByVal userState As Object)
            ' The delegate is built on the first asynchronous call and kept in the field, so later
            ' calls reuse that instance instead of creating a new one each time.
            If (Me.LRepApRegisterOperationCompleted Is Nothing) Then
                Me.LRepApRegisterOperationCompleted = AddressOf Me.OnLRepApRegisterOperationCompleted
            End If
            ' Uses the same operation name and argument order as the blocking LRepApRegister.
            ' userState comes back unchanged in the completion data and can be given to
            ' CancelAsync to abort this particular call.
            Me.InvokeAsync("LRepApRegister", New Object() {root, voucherEditUrlFormatString, poEditUrlFormatString}, Me.LRepApRegisterOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Unwraps the completion of an LRepApRegister request into
        ''' LRepApRegisterCompletedEventArgs for subscribers.
        ''' </summary>
        Private Sub OnLRepApRegisterOperationCompleted(ByVal arg As Object)
            ' With no subscriber nothing is raised, so an error from the request is neither thrown
            ' nor reported.
            If (Not (Me.LRepApRegisterCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LRepApRegisterCompleted(Me, New LRepApRegisterCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Binds RepPurchaseSummaryByItem as a document/literal, wrapped call. Unlike the
        ''' L-prefixed operations, it sends the root argument and nothing else.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RepPurchaseSummaryByItem", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RepPurchaseSummaryByItem(ByVal root As String) As String
            ' This is a one-element argument array, so root is the whole request payload for this
            ' report.
            Dim results() As Object = Me.Invoke("RepPurchaseSummaryByItem", New Object() {root})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards to the two-argument overload with a Nothing userState.
        ''' </summary>
        Public Overloads Sub RepPurchaseSummaryByItemAsync(ByVal root As String)
            Me.RepPurchaseSummaryByItemAsync(root, Nothing)
        End Sub
        
        Public Overloads Sub RepPurchaseSummaryByItemAsync(ByVal root As String, ByVal userState As Object)
            If (Me.RepPurchaseSummaryByItemOperationCompleted Is Nothing) Then
                Me.RepPurchaseSummaryByItemOperationCompleted = AddressOf Me.OnRepPurchaseSummaryByItemOperationCompleted
            End If
            ' InvokeAsync calls back through the stored delegate, not the event. That handler is
            ' what finally raises RepPurchaseSummaryByItemCompleted.
            Me.InvokeAsync("RepPurchaseSummaryByItem", New Object() {root}, Me.RepPurchaseSummaryByItemOperationCompleted, userState)
        End Sub
        
        Private Sub OnRepPurchaseSummaryByItemOperationCompleted(ByVal arg As Object)
            ' The subscriber check comes first so that no event-args object is built when nobody
            ' is listening.
            If (Not (Me.RepPurchaseSummaryByItemCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RepPurchaseSummaryByItemCompleted(Me, New RepPurchaseSummaryByItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RepPurchaseDetailByItem", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RepPurchaseDetailByItem(ByVal root As String) As String
            ' Sends root as the single argument. The blocking call throws on a fault rather than
            ' returning an error string.
            Dim results() As Object = Me.Invoke("RepPurchaseDetailByItem", New Object() {root})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with userState set to Nothing.
        ''' </summary>
        Public Overloads Sub RepPurchaseDetailByItemAsync(ByVal root As String)
            Me.RepPurchaseDetailByItemAsync(root, Nothing)
        End Sub
        
        ''' <summary>
        ''' The completion delegate for this operation is created once per client instance and then
        ''' shared by all later RepPurchaseDetailByItemAsync calls.
        ''' </summary>
        Public Overloads Sub RepPurchaseDetailByItemAsync(ByVal root As String, ByVal userState As Object)
            If (Me.RepPurchaseDetailByItemOperationCompleted Is Nothing) Then
                Me.RepPurchaseDetailByItemOperationCompleted = AddressOf Me.OnRepPurchaseDetailByItemOperationCompleted
            End If
            Me.InvokeAsync("RepPurchaseDetailByItem", New Object() {root}, Me.RepPurchaseDetailByItemOperationCompleted, userState)
        End Sub
        
        Private Sub OnRepPurchaseDetailByItemOperationCompleted(ByVal arg As Object)
            ' Results, Error, Cancelled and UserState are forwarded into
            ' RepPurchaseDetailByItemCompletedEventArgs without inspection.
            If (Not (Me.RepPurchaseDetailByItemCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RepPurchaseDetailByItemCompleted(Me, New RepPurchaseDetailByItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes three string arguments: root, dateUrlFormatString and poEditFormatString. They are
        ''' serialized in this order as elements of the wrapped request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LRepPurchaseDetailByItem", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LRepPurchaseDetailByItem(ByVal root As String, ByVal dateUrlFormatString As String, ByVal poEditFormatString As String) As String
            ' The array order must match the parameter list above. Swapping the two format strings
            ' here would send each under the other's element name.
            Dim results() As Object = Me.Invoke("LRepPurchaseDetailByItem", New Object() {root, dateUrlFormatString, poEditFormatString})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards all three strings and a Nothing userState to the four-argument overload.
        ''' </summary>
        Public Overloads Sub LRepPurchaseDetailByItemAsync(ByVal root As String, ByVal dateUrlFormatString As String, ByVal poEditFormatString As String)
            Me.LRepPurchaseDetailByItemAsync(root, dateUrlFormatString, poEditFormatString, Nothing)
        End Sub
        
        Public Overloads Sub LRepPurchaseDetailByItemAsync(ByVal root As String, ByVal dateUrlFormatString As String, ByVal poEditFormatString As String, ByVal userState As Object)
            If (Me.LRepPurchaseDetailByItemOperationCompleted Is Nothing) Then
                Me.LRepPurchaseDetailByItemOperationCompleted = AddressOf Me.OnLRepPurchaseDetailByItemOperationCompleted
            End If
            ' The argument array is rebuilt on each call, so concurrent requests do not share
            ' argument storage.
            Me.InvokeAsync("LRepPurchaseDetailByItem", New Object() {root, dateUrlFormatString, poEditFormatString}, Me.LRepPurchaseDetailByItemOperationCompleted, userState)
        End Sub
        
        Private Sub OnLRepPurchaseDetailByItemOperationCompleted(ByVal arg As Object)
            ' The completion is dropped when LRepPurchaseDetailByItemCompleted has no handler.
            If (Not (Me.LRepPurchaseDetailByItemCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LRepPurchaseDetailByItemCompleted(Me, New LRepPurchaseDetailByItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Binds RepPurchaseSummaryByVendor as a document/literal, wrapped operation with a single
        ''' root argument.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RepPurchaseSummaryByVendor", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RepPurchaseSummaryByVendor(ByVal root As String) As String
            ' This blocks the calling thread for the full round trip to the service.
            Dim results() As Object = Me.Invoke("RepPurchaseSummaryByVendor", New Object() {root})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub RepPurchaseSummaryByVendorAsync(ByVal root As String)
            Me.RepPurchaseSummaryByVendorAsync(root, Nothing)
        End Sub
        
        ''' <summary>
        ''' Results come back through RepPurchaseSummaryByVendorCompleted on the context captured at
        ''' the call.
        ''' </summary>
        Public Overloads Sub RepPurchaseSummaryByVendorAsync(ByVal root As String, ByVal userState As Object)
            If (Me.RepPurchaseSummaryByVendorOperationCompleted Is Nothing) Then
                Me.RepPurchaseSummaryByVendorOperationCompleted = AddressOf Me.OnRepPurchaseSummaryByVendorOperationCompleted
            End If
            Me.InvokeAsync("RepPurchaseSummaryByVendor", New Object() {root}, Me.RepPurchaseSummaryByVendorOperationCompleted, userState)
        End Sub
        
        Private Sub OnRepPurchaseSummaryByVendorOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, the returned string is discarded.
            If (Not (Me.RepPurchaseSummaryByVendorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RepPurchaseSummaryByVendorCompleted(Me, New RepPurchaseSummaryByVendorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Has the same parameter list as LRepPurchaseDetailByItem and differs only in the SOAP
        ''' action and operation name it targets.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LRepPurchaseDetailByVendor", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LRepPurchaseDetailByVendor(ByVal root As String, ByVal dateUrlFormatString As String, ByVal poEditFormatString As String) As String
            ' The operation name string selects which server method runs, so it must stay in step
            ' with the attribute and this method's name.
            Dim results() As Object = Me.Invoke("LRepPurchaseDetailByVendor", New Object() {root, dateUrlFormatString, poEditFormatString})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards root and both format strings with a Nothing userState.
        ''' </summary>
        Public Overloads Sub LRepPurchaseDetailByVendorAsync(ByVal root As String, ByVal dateUrlFormatString As String, ByVal poEditFormatString As String)
            Me.LRepPurchaseDetailByVendorAsync(root, dateUrlFormatString, poEditFormatString, Nothing)
        End Sub
        
        Public Overloads Sub LRepPurchaseDetailByVendorAsync(ByVal root As String, ByVal dateUrlFormatString As String, ByVal poEditFormatString As String, ByVal userState As Object)
            If (Me.LRepPurchaseDetailByVendorOperationCompleted Is Nothing) Then
                Me.LRepPurchaseDetailByVendorOperationCompleted = AddressOf Me.OnLRepPurchaseDetailByVendorOperationCompleted
            End If
            ' Passes the same three arguments, in the same order, as the blocking
            ' LRepPurchaseDetailByVendor.
            Me.InvokeAsync("LRepPurchaseDetailByVendor", New Object() {root, dateUrlFormatString, poEditFormatString}, Me.LRepPurchaseDetailByVendorOperationCompleted, userState)
        End Sub
        
        Private Sub OnLRepPurchaseDetailByVendorOperationCompleted(ByVal arg As Object)
            ' Checks for subscribers before the cast and the event-args construction.
            If (Not (Me.LRepPurchaseDetailByVendorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LRepPurchaseDetailByVendorCompleted(Me, New LRepPurchaseDetailByVendorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The non-L form of the vendor detail report sends just root.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RepPurchaseDetailByVendor", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RepPurchaseDetailByVendor(ByVal root As String) As String
            ' This is a single-argument request, and the one returned string is read from
            ' results(0).
            Dim results() As Object = Me.Invoke("RepPurchaseDetailByVendor", New Object() {root})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub RepPurchaseDetailByVendorAsync(ByVal root As String)
            Me.RepPurchaseDetailByVendorAsync(root, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates the completion delegate lazily on the first call and reuses it afterwards.
        ''' </summary>
        Public Overloads Sub RepPurchaseDetailByVendorAsync(ByVal root As String, ByVal userState As Object)
            If (Me.RepPurchaseDetailByVendorOperationCompleted Is Nothing) Then
                Me.RepPurchaseDetailByVendorOperationCompleted = AddressOf Me.OnRepPurchaseDetailByVendorOperationCompleted
            End If
            Me.InvokeAsync("RepPurchaseDetailByVendor", New Object() {root}, Me.RepPurchaseDetailByVendorOperationCompleted, userState)
        End Sub
        
        Private Sub OnRepPurchaseDetailByVendorOperationCompleted(ByVal arg As Object)
            ' An unhandled completion loses any Error it carried.
            If (Not (Me.RepPurchaseDetailByVendorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RepPurchaseDetailByVendorCompleted(Me, New RepPurchaseDetailByVendorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Binds RepVendorList as a document/literal, wrapped call taking root only.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RepVendorList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RepVendorList(ByVal root As String) As String
            ' The call blocks and throws on faults. The report string is the first and only return
            ' value.
            Dim results() As Object = Me.Invoke("RepVendorList", New Object() {root})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub RepVendorListAsync(ByVal root As String)
            Me.RepVendorListAsync(root, Nothing)
        End Sub
        
        Public Overloads Sub RepVendorListAsync(ByVal root As String, ByVal userState As Object)
            If (Me.RepVendorListOperationCompleted Is Nothing) Then
                Me.RepVendorListOperationCompleted = AddressOf Me.OnRepVendorListOperationCompleted
            End If
            ' userState is handed back in RepVendorListCompletedEventArgs so concurrent
            ' vendor-list calls can be told apart.
            Me.InvokeAsync("RepVendorList", New Object() {root}, Me.RepVendorListOperationCompleted, userState)
        End Sub
        
        Private Sub OnRepVendorListOperationCompleted(ByVal arg As Object)
            ' Raising is skipped when RepVendorListCompleted has no handlers.
            If (Not (Me.RepVendorListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RepVendorListCompleted(Me, New RepVendorListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes root plus vendNameUrlFormatString, sent as two elements of the wrapped request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LRepVendorList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LRepVendorList(ByVal root As String, ByVal vendNameUrlFormatString As String) As String
            ' Arguments are listed in parameter order, root first, because Invoke maps array
            ' positions onto this method's parameters.
            Dim results() As Object = Me.Invoke("LRepVendorList", New Object() {root, vendNameUrlFormatString})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards both strings with a Nothing userState.
        ''' </summary>
        Public Overloads Sub LRepVendorListAsync(ByVal root As String, ByVal vendNameUrlFormatString As String)
            Me.LRepVendorListAsync(root, vendNameUrlFormatString, Nothing)
        End Sub
        
        Public Overloads Sub LRepVendorListAsync(ByVal root As String, ByVal vendNameUrlFormatString As String, ByVal userState As Object)
            If (Me.LRepVendorListOperationCompleted Is Nothing) Then
                Me.LRepVendorListOperationCompleted = AddressOf Me.OnLRepVendorListOperationCompleted
            End If
            ' The same two-element array as the blocking LRepVendorList is sent, with completion
            ' routed to OnLRepVendorListOperationCompleted.
            Me.InvokeAsync("LRepVendorList", New Object() {root, vendNameUrlFormatString}, Me.LRepVendorListOperationCompleted, userState)
        End Sub
        
        Private Sub OnLRepVendorListOperationCompleted(ByVal arg As Object)
            ' The completion is discarded when LRepVendorListCompleted has no subscriber.
            If (Not (Me.LRepVendorListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LRepVendorListCompleted(Me, New LRepVendorListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Binds RepOpenPo as a document/literal, wrapped operation with the root argument alone.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RepOpenPo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RepOpenPo(ByVal root As String) As String
            ' This blocks until the service returns the report string or a fault is thrown.
            Dim results() As Object = Me.Invoke("RepOpenPo", New Object() {root})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub RepOpenPoAsync(ByVal root As String)
            Me.RepOpenPoAsync(root, Nothing)
        End Sub
        
        Public Overloads Sub RepOpenPoAsync(ByVal root As String, ByVal userState As Object)
            If (Me.RepOpenPoOperationCompleted Is Nothing) Then
                Me.RepOpenPoOperationCompleted = AddressOf Me.OnRepOpenPoOperationCompleted
            End If
            ' Completion reaches RepOpenPoCompleted through the stored delegate once the response
            ' is read.
            Me.InvokeAsync("RepOpenPo", New Object() {root}, Me.RepOpenPoOperationCompleted, userState)
        End Sub
        
        Private Sub OnRepOpenPoOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the result and any error are dropped.
            If (Not (Me.RepOpenPoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RepOpenPoCompleted(Me, New RepOpenPoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes root and dateUrlFormatString as two wrapped request elements.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LRepOpenPo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LRepOpenPo(ByVal root As String, ByVal dateUrlFormatString As String) As String
            ' Array order follows the parameter order: root, then dateUrlFormatString.
            Dim results() As Object = Me.Invoke("LRepOpenPo", New Object() {root, dateUrlFormatString})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards both strings with a Nothing userState.
        ''' </summary>
        Public Overloads Sub LRepOpenPoAsync(ByVal root As String, ByVal dateUrlFormatString As String)
            Me.LRepOpenPoAsync(root, dateUrlFormatString, Nothing)
        End Sub
        
        Public Overloads Sub LRepOpenPoAsync(ByVal root As String, ByVal dateUrlFormatString As String, ByVal userState As Object)
            If (Me.LRepOpenPoOperationCompleted Is Nothing) Then
                Me.LRepOpenPoOperationCompleted = AddressOf Me.OnLRepOpenPoOperationCompleted
            End If
            ' The request is started without blocking, and the response arrives via
            ' LRepOpenPoCompleted.
            Me.InvokeAsync("LRepOpenPo", New Object() {root, dateUrlFormatString}, Me.LRepOpenPoOperationCompleted, userState)
        End Sub
        
        Private Sub OnLRepOpenPoOperationCompleted(ByVal arg As Object)
            ' Skips building event args when nobody listens.
            If (Not (Me.LRepOpenPoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LRepOpenPoCompleted(Me, New LRepOpenPoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Binds RepTaxAuth as a document/literal, wrapped call taking root only.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RepTaxAuth", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RepTaxAuth(ByVal root As String) As String
            ' The call blocks. results(0) holds the single string the service returns.
            Dim results() As Object = Me.Invoke("RepTaxAuth", New Object() {root})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub RepTaxAuthAsync(ByVal root As String)
            Me.RepTaxAuthAsync(root, Nothing)
        End Sub
        
        Public Overloads Sub RepTaxAuthAsync(ByVal root As String, ByVal userState As Object)
            If (Me.RepTaxAuthOperationCompleted Is Nothing) Then
                Me.RepTaxAuthOperationCompleted = AddressOf Me.OnRepTaxAuthOperationCompleted
            End If
            ' userState flows back unchanged through RepTaxAuthCompletedEventArgs and can be used
            ' with CancelAsync.
            Me.InvokeAsync("RepTaxAuth", New Object() {root}, Me.RepTaxAuthOperationCompleted, userState)
        End Sub
        
        Private Sub OnRepTaxAuthOperationCompleted(ByVal arg As Object)
            ' The completion is discarded when RepTaxAuthCompleted has no handler.
            If (Not (Me.RepTaxAuthCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RepTaxAuthCompleted(Me, New RepTaxAuthCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Binds RepTaxGroups as a document/literal, wrapped operation with a single root argument.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RepTaxGroups", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RepTaxGroups(ByVal root As String) As String
            ' This is a one-element request, and the reply is read as the first return value.
            Dim results() As Object = Me.Invoke("RepTaxGroups", New Object() {root})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub RepTaxGroupsAsync(ByVal root As String)
            Me.RepTaxGroupsAsync(root, Nothing)
        End Sub
        
        Public Overloads Sub RepTaxGroupsAsync(ByVal root As String, ByVal userState As Object)
            If (Me.RepTaxGroupsOperationCompleted Is Nothing) Then
                Me.RepTaxGroupsOperationCompleted = AddressOf Me.OnRepTaxGroupsOperationCompleted
            End If
            ' Completion is routed to OnRepTaxGroupsOperationCompleted, which raises
            ' RepTaxGroupsCompleted.
            Me.InvokeAsync("RepTaxGroups", New Object() {root}, Me.RepTaxGroupsOperationCompleted, userState)
        End Sub
        
        Private Sub OnRepTaxGroupsOperationCompleted(ByVal arg As Object)
            ' Nothing is raised and any error is lost when no handler is attached.
            If (Not (Me.RepTaxGroupsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RepTaxGroupsCompleted(Me, New RepTaxGroupsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Binds RepSalesTax as a document/literal, wrapped call sending root alone.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RepSalesTax", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RepSalesTax(ByVal root As String) As String
            ' This blocks for the round trip and throws on a SOAP fault.
            Dim results() As Object = Me.Invoke("RepSalesTax", New Object() {root})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub RepSalesTaxAsync(ByVal root As String)
            Me.RepSalesTaxAsync(root, Nothing)
        End Sub
        
        Public Overloads Sub RepSalesTaxAsync(ByVal root As String, ByVal userState As Object)
            If (Me.RepSalesTaxOperationCompleted Is Nothing) Then
                Me.RepSalesTaxOperationCompleted = AddressOf Me.OnRepSalesTaxOperationCompleted
            End If
            ' The result is delivered later through RepSalesTaxCompleted on the context captured
            ' at the call.
            Me.InvokeAsync("RepSalesTax", New Object() {root}, Me.RepSalesTaxOperationCompleted, userState)
        End Sub
        
        Private Sub OnRepSalesTaxOperationCompleted(ByVal arg As Object)
            ' The subscriber check guards the cast and event construction, so an unobserved
            ' completion does no further work.
            If (Not (Me.RepSalesTaxCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RepSalesTaxCompleted(Me, New RepSalesTaxCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends root and invoiceEditFormatString as two elements of the wrapped request, under the
        ''' LRepSalesTax SOAP action.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LRepSalesTax", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LRepSalesTax(ByVal root As String, ByVal invoiceEditFormatString As String) As String
            ' The argument order must match the parameters, with root first and
            ' invoiceEditFormatString second. The call blocks until the string returns.
            Dim results() As Object = Me.Invoke("LRepSalesTax", New Object() {root, invoiceEditFormatString})
            Return CType(results(0),String)
        End Function
        
    End Class
    
End Namespace
