' Provides a SOAP client for a remote service that handles checks, bill payments and payments to
' several vendors, together with the XML-serializable row classes that carry data to and from it.
' Each remote operation has three parts. A blocking method calls Invoke and casts the first
' result. A pair of Async overloads calls InvokeAsync with a completion callback that is created
' on first use. A private handler turns the base class's InvokeCompletedEventArgs into a typed
' Completed event. The cached callback fields and the event backing fields are the only state, and
' all of it lives on the Service instance. Results and faults of an async call reach the caller
' only through the matching Completed event, so a handler must be attached before the call
' finishes.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace MelvatoOnlineWebService
    
    Partial Public Class Service
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetPrintChecksList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPrintChecksList() As CheckItem()
            ' Invoke writes a document-literal SOAP request under the action named in the
            ' attribute above, waits for the reply and returns an array with the return value
            ' first. A fault or transport failure surfaces here as an exception. New Object(-1) {}
            ' is a zero-length array, because VB takes the upper bound, so the request carries no
            ' parameters.
            Dim results() As Object = Me.Invoke("GetPrintChecksList", New Object(-1) {})
            ' The cast expects the reply to have been deserialized into a CheckItem array. If the
            ' list element is absent the result can be Nothing, so callers should allow for that
            ' before iterating.
            Return CType(results(0),CheckItem())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetPrintChecksListAsync()
            ' Forwards Nothing as the state object, so the Completed event's UserState is Nothing
            ' and this call cannot be told apart from others started the same way.
            Me.GetPrintChecksListAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetPrintChecksListAsync(ByVal userState As Object)
            ' The callback delegate is created on the first async call and kept in a field, so
            ' later calls reuse the same delegate.
            If (Me.GetPrintChecksListOperationCompleted Is Nothing) Then
                Me.GetPrintChecksListOperationCompleted = AddressOf Me.OnGetPrintChecksListOperationCompleted
            End If
            ' InvokeAsync returns at once. When the exchange ends, whether it succeeds, fails or
            ' is cancelled, the base class calls the cached callback with an
            ' InvokeCompletedEventArgs, normally on the synchronization context that was current
            ' when the call began, such as a UI thread.
            Me.InvokeAsync("GetPrintChecksList", New Object(-1) {}, Me.GetPrintChecksListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' One completion handler serves every GetPrintChecksListAsync call, so anything specific
        ''' to a single call must travel in userState.
        ''' </summary>
        Private Sub OnGetPrintChecksListOperationCompleted(ByVal arg As Object)
            ' GetPrintChecksListCompletedEvent is the backing delegate VB keeps for the
            ' GetPrintChecksListCompleted event and is Nothing while no handler is attached. In
            ' that case the reply, including any error, is dropped without notice.
            If (Not (Me.GetPrintChecksListCompletedEvent) Is Nothing) Then
                ' Results holds the reply array, Error holds the exception if the call failed, and
                ' Cancelled is set if CancelAsync stopped the call. All of them are passed on
                ' unchanged.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Me is passed as the sender, so one handler can serve several Service instances
                ' and still know which one finished.
                RaiseEvent GetPrintChecksListCompleted(Me, New GetPrintChecksListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetCheck", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCheck(ByVal checkName As String) As CheckItem
            ' Invoke maps argument array elements to the remote operation's parameters by
            ' position, so the order here must match the parameter list of the method.
            Dim results() As Object = Me.Invoke("GetCheck", New Object() {checkName})
            ' If the return element is absent the value is Nothing, and CType passes it through
            ' unchanged for a reference type such as CheckItem.
            Return CType(results(0),CheckItem)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetCheckAsync(ByVal checkName As String)
            ' Delegates to the two-argument overload with no state object, so the remaining steps
            ' happen there.
            Me.GetCheckAsync(checkName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetCheckAsync(ByVal checkName As String, ByVal userState As Object)
            ' The test-then-assign is not locked. Two threads racing here at worst both assign an
            ' equivalent delegate to the same handler.
            If (Me.GetCheckOperationCompleted Is Nothing) Then
                Me.GetCheckOperationCompleted = AddressOf Me.OnGetCheckOperationCompleted
            End If
            ' checkName is a String passed ByVal, so changing the caller's variable after this
            ' line does not alter the request.
            Me.InvokeAsync("GetCheck", New Object() {checkName}, Me.GetCheckOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCheckOperationCompleted(ByVal arg As Object)
            ' This check runs on every completion, so a handler attached after the call started
            ' but before it ended still receives the result.
            If (Not (Me.GetCheckCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetCheckCompleted(Me, New GetCheckCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetCheckByID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCheckByID(ByVal checkName As String) As CheckItem
            ' Sends the same single-string shape as GetCheck, but under the GetCheckByID action.
            ' The client does no conversion of checkName, and the remote side decides how to
            ' interpret it.
            Dim results() As Object = Me.Invoke("GetCheckByID", New Object() {checkName})
            Return CType(results(0),CheckItem)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetCheckByIDAsync(ByVal checkName As String)
            ' The overload without userState exists for callers that start only one lookup at a
            ' time.
            Me.GetCheckByIDAsync(checkName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetCheckByIDAsync(ByVal checkName As String, ByVal userState As Object)
            If (Me.GetCheckByIDOperationCompleted Is Nothing) Then
                Me.GetCheckByIDOperationCompleted = AddressOf Me.OnGetCheckByIDOperationCompleted
            End If
            ' Several calls may be pending at once. A non-Nothing userState that a pending call is
            ' still using is rejected by the base class, so each concurrent call needs its own
            ' state object if the replies are to be told apart.
            Me.InvokeAsync("GetCheckByID", New Object() {checkName}, Me.GetCheckByIDOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCheckByIDOperationCompleted(ByVal arg As Object)
            ' With no subscriber the completed lookup is discarded, and no exception reaches the
            ' caller even if the call failed.
            If (Not (Me.GetCheckByIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetCheckByIDCompleted(Me, New GetCheckByIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CheckNameIsPresent", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CheckNameIsPresent(ByVal checkName As String) As Boolean
            ' The remote Boolean arrives boxed as the first element of the result array.
            Dim results() As Object = Me.Invoke("CheckNameIsPresent", New Object() {checkName})
            ' CType unboxes the Boolean. A Nothing result converts to False instead of failing, so
            ' a reply without a value reads as not present.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CheckNameIsPresentAsync(ByVal checkName As String)
            Me.CheckNameIsPresentAsync(checkName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CheckNameIsPresentAsync(ByVal checkName As String, ByVal userState As Object)
            ' Each operation has its own callback field, so the completions of different
            ' operations are never routed to the wrong handler.
            If (Me.CheckNameIsPresentOperationCompleted Is Nothing) Then
                Me.CheckNameIsPresentOperationCompleted = AddressOf Me.OnCheckNameIsPresentOperationCompleted
            End If
            Me.InvokeAsync("CheckNameIsPresent", New Object() {checkName}, Me.CheckNameIsPresentOperationCompleted, userState)
        End Sub
        
        Private Sub OnCheckNameIsPresentOperationCompleted(ByVal arg As Object)
            ' Only subscribers of CheckNameIsPresentCompleted are notified. A handler of another
            ' operation's event never sees this result.
            If (Not (Me.CheckNameIsPresentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CheckNameIsPresentCompleted(Me, New CheckNameIsPresentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NewCheck", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub NewCheck(ByVal checkItem As CheckItem)
            ' No value is read back, but Invoke still waits for the whole reply and throws on a
            ' fault, so a normal return is the only sign of success.
            Me.Invoke("NewCheck", New Object() {checkItem})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub NewCheckAsync(ByVal checkItem As CheckItem)
            ' Starts the call without a state object, so a NewCheckCompleted handler sees
            ' UserState as Nothing.
            Me.NewCheckAsync(checkItem, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub NewCheckAsync(ByVal checkItem As CheckItem, ByVal userState As Object)
            If (Me.NewCheckOperationCompleted Is Nothing) Then
                Me.NewCheckOperationCompleted = AddressOf Me.OnNewCheckOperationCompleted
            End If
            ' The item is placed in a one-element argument array and matched to the remote
            ' operation's single parameter by position.
            Me.InvokeAsync("NewCheck", New Object() {checkItem}, Me.NewCheckOperationCompleted, userState)
        End Sub
        
        Private Sub OnNewCheckOperationCompleted(ByVal arg As Object)
            If (Not (Me.NewCheckCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' NewCheck has no return value, so a plain AsyncCompletedEventArgs is raised and
                ' invokeArgs.Results is not passed on. Only Error, Cancelled and UserState reach
                ' the handler.
                RaiseEvent NewCheckCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RemoveCheck", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RemoveCheck(ByVal checkName As String) As Object
            ' The reply's first element is returned untyped, and its runtime type is whatever the
            ' serializer produced for the return element.
            Dim results() As Object = Me.Invoke("RemoveCheck", New Object() {checkName})
            ' No cast is applied, so the caller decides how to read the value, and Nothing passes
            ' straight through.
            Return results(0)
        End Function
        
        '''<remarks/>
        Public Overloads Sub RemoveCheckAsync(ByVal checkName As String)
            Me.RemoveCheckAsync(checkName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RemoveCheckAsync(ByVal checkName As String, ByVal userState As Object)
            ' The callback is created lazily here, as for every other operation, so the first
            ' RemoveCheckAsync call pays for the delegate.
            If (Me.RemoveCheckOperationCompleted Is Nothing) Then
                Me.RemoveCheckOperationCompleted = AddressOf Me.OnRemoveCheckOperationCompleted
            End If
            Me.InvokeAsync("RemoveCheck", New Object() {checkName}, Me.RemoveCheckOperationCompleted, userState)
        End Sub
        
        Private Sub OnRemoveCheckOperationCompleted(ByVal arg As Object)
            If (Not (Me.RemoveCheckCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' RemoveCheck returns a value, even though it is typed Object, so typed args are
                ' built from Results here, unlike the operations that return nothing.
                RaiseEvent RemoveCheckCompleted(Me, New RemoveCheckCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/VoidCheck", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub VoidCheck(ByVal id As Integer)
            ' id is boxed into the argument array and sent as an XML int. No result comes back,
            ' only success or an exception.
            Me.Invoke("VoidCheck", New Object() {id})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub VoidCheckAsync(ByVal id As Integer)
            ' Forwards with Nothing as userState. The outcome is reported only through
            ' VoidCheckCompleted.
            Me.VoidCheckAsync(id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub VoidCheckAsync(ByVal id As Integer, ByVal userState As Object)
            If (Me.VoidCheckOperationCompleted Is Nothing) Then
                Me.VoidCheckOperationCompleted = AddressOf Me.OnVoidCheckOperationCompleted
            End If
            ' The Integer is boxed when the argument array is built, so the value sent is the one
            ' id held at this moment.
            Me.InvokeAsync("VoidCheck", New Object() {id}, Me.VoidCheckOperationCompleted, userState)
        End Sub
        
        Private Sub OnVoidCheckOperationCompleted(ByVal arg As Object)
            If (Not (Me.VoidCheckCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' As with NewCheck, only error, cancellation and state are reported, because the
                ' operation returns no data.
                RaiseEvent VoidCheckCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetBillPaymentsList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetBillPaymentsList() As BillPaymentItem()
            ' Takes no parameters, so the request body is the empty wrapper element for
            ' GetBillPaymentsList.
            Dim results() As Object = Me.Invoke("GetBillPaymentsList", New Object(-1) {})
            ' The cast expects a BillPaymentItem array. An absent list can come back as Nothing,
            ' not as an empty array.
            Return CType(results(0),BillPaymentItem())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetBillPaymentsListAsync()
            Me.GetBillPaymentsListAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetBillPaymentsListAsync(ByVal userState As Object)
            If (Me.GetBillPaymentsListOperationCompleted Is Nothing) Then
                Me.GetBillPaymentsListOperationCompleted = AddressOf Me.OnGetBillPaymentsListOperationCompleted
            End If
            ' Uses its own callback field, so a list request and a details request can be pending
            ' at the same time without their completions mixing.
            Me.InvokeAsync("GetBillPaymentsList", New Object(-1) {}, Me.GetBillPaymentsListOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetBillPaymentsListOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetBillPaymentsListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is handed over whole, and the typed args object exposes the first
                ' element as the list.
                RaiseEvent GetBillPaymentsListCompleted(Me, New GetBillPaymentsListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetBillPaymentDetailsList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetBillPaymentDetailsList(ByVal vendor As String) As BillPaymentDetailItem()
            ' vendor is passed through unchanged as the only parameter. It decides which detail
            ' rows the remote side returns.
            Dim results() As Object = Me.Invoke("GetBillPaymentDetailsList", New Object() {vendor})
            ' The rows come back as BillPaymentDetailItem objects. These are the same type that
            ' BillPaymentSubmit later sends back, so a caller can edit the returned rows and
            ' submit them.
            Return CType(results(0),BillPaymentDetailItem())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetBillPaymentDetailsListAsync(ByVal vendor As String)
            Me.GetBillPaymentDetailsListAsync(vendor, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetBillPaymentDetailsListAsync(ByVal vendor As String, ByVal userState As Object)
            If (Me.GetBillPaymentDetailsListOperationCompleted Is Nothing) Then
                Me.GetBillPaymentDetailsListOperationCompleted = AddressOf Me.OnGetBillPaymentDetailsListOperationCompleted
            End If
            ' vendor is fixed into the argument array now, so starting another details request for
            ' a different vendor does not affect this one.
            Me.InvokeAsync("GetBillPaymentDetailsList", New Object() {vendor}, Me.GetBillPaymentDetailsListOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetBillPaymentDetailsListOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetBillPaymentDetailsListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetBillPaymentDetailsListCompleted(Me, New GetBillPaymentDetailsListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/BillPaymentSubmit", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub BillPaymentSubmit(ByVal bill As CheckItem, ByVal billDetail() As BillPaymentDetailItem)
            ' bill and billDetail travel together in one request, in this order, so the header and
            ' all its detail lines are submitted as a single call rather than one call per line.
            Me.Invoke("BillPaymentSubmit", New Object() {bill, billDetail})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub BillPaymentSubmitAsync(ByVal bill As CheckItem, ByVal billDetail() As BillPaymentDetailItem)
            ' Passes both arguments on with no state object, keeping their order.
            Me.BillPaymentSubmitAsync(bill, billDetail, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub BillPaymentSubmitAsync(ByVal bill As CheckItem, ByVal billDetail() As BillPaymentDetailItem, ByVal userState As Object)
            If (Me.BillPaymentSubmitOperationCompleted Is Nothing) Then
                Me.BillPaymentSubmitOperationCompleted = AddressOf Me.OnBillPaymentSubmitOperationCompleted
            End If
            ' The detail array is one element of the argument array, not spread out, so it maps to
            ' the single array parameter of the remote operation.
            Me.InvokeAsync("BillPaymentSubmit", New Object() {bill, billDetail}, Me.BillPaymentSubmitOperationCompleted, userState)
        End Sub
        
        Private Sub OnBillPaymentSubmitOperationCompleted(ByVal arg As Object)
            If (Not (Me.BillPaymentSubmitCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' No data is returned. A handler learns only whether the submission failed,
                ' through Error, or was cancelled.
                RaiseEvent BillPaymentSubmitCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetPayMultipleVendorDetailsList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPayMultipleVendorDetailsList() As PayMultipleVendorDetailItem()
            ' Fetches the vendor rows that PayMultipleVendorSubmit later sends back, with no
            ' filter parameter.
            Dim results() As Object = Me.Invoke("GetPayMultipleVendorDetailsList", New Object(-1) {})
            ' The cast expects a PayMultipleVendorDetailItem array. Nothing is possible if the
            ' list element is missing.
            Return CType(results(0),PayMultipleVendorDetailItem())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetPayMultipleVendorDetailsListAsync()
            Me.GetPayMultipleVendorDetailsListAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetPayMultipleVendorDetailsListAsync(ByVal userState As Object)
            If (Me.GetPayMultipleVendorDetailsListOperationCompleted Is Nothing) Then
                Me.GetPayMultipleVendorDetailsListOperationCompleted = AddressOf Me.OnGetPayMultipleVendorDetailsListOperationCompleted
            End If
            Me.InvokeAsync("GetPayMultipleVendorDetailsList", New Object(-1) {}, Me.GetPayMultipleVendorDetailsListOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPayMultipleVendorDetailsListOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetPayMultipleVendorDetailsListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetPayMultipleVendorDetailsListCompleted(Me, New GetPayMultipleVendorDetailsListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PayMultipleVendorSubmit", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub PayMultipleVendorSubmit(ByVal account As String, ByVal payDate As Date, ByVal payList() As PayMultipleVendorDetailItem)
            ' payDate is a Date value sent as an XML dateTime. Its Kind decides whether a
            ' time-zone offset is written, so local, UTC and unspecified values can arrive as
            ' different instants.
            Me.Invoke("PayMultipleVendorSubmit", New Object() {account, payDate, payList})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PayMultipleVendorSubmitAsync(ByVal account As String, ByVal payDate As Date, ByVal payList() As PayMultipleVendorDetailItem)
            ' Adds Nothing as userState and keeps the three arguments in the same order.
            Me.PayMultipleVendorSubmitAsync(account, payDate, payList, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PayMultipleVendorSubmitAsync(ByVal account As String, ByVal payDate As Date, ByVal payList() As PayMultipleVendorDetailItem, ByVal userState As Object)
            If (Me.PayMultipleVendorSubmitOperationCompleted Is Nothing) Then
                Me.PayMultipleVendorSubmitOperationCompleted = AddressOf Me.OnPayMultipleVendorSubmitOperationCompleted
            End If
            ' The three arguments must stay in this order, because Invoke matches them to the
            ' remote parameters by position.
            Me.InvokeAsync("PayMultipleVendorSubmit", New Object() {account, payDate, payList}, Me.PayMultipleVendorSubmitOperationCompleted, userState)
        End Sub
        
        Private Sub OnPayMultipleVendorSubmitOperationCompleted(ByVal arg As Object)
            If (Not (Me.PayMultipleVendorSubmitCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Only success, error or cancellation are reported, because the submit operation
                ' returns no data.
                RaiseEvent PayMultipleVendorSubmitCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Shadows hides the base method by name but only forwards to it. The pending call
            ' started with the same userState is stopped, and its Completed event is raised with
            ' Cancelled set.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Returns True only when the URL is absolute, its host is localhost compared without
        ''' regard to case, and its port is 1024 or higher.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing and the empty string are turned away before the Uri constructor, which would
            ' throw on either.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A relative or malformed URL throws UriFormatException here. Nothing catches it, so
            ' the exception reaches the caller.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Port is the explicit port, or the scheme's default when none is given. An http URL
            ' with host LOCALHOST and port 8080 returns True, while the same URL with no port gets
            ' 80 and returns False.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            ' Any other host, including a loopback address written as numbers, falls through to
            ' False because only the host name is compared.
            Return false
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class PayEmployeeDetailItem
        
        ''' <summary>
        ''' Holds one employee pay row in the shape XmlSerializer reads and writes. Each public
        ''' property becomes a child element in the type's XML namespace and is backed by exactly
        ''' one private field. Value-type fields start at 0, False or Date.MinValue, so an element
        ''' missing from a message leaves that default in place.
        ''' </summary>
        Private idField As Integer
        
        Private checkedField As Boolean
        
        Private payDateField As Date
        
        ''' <summary>
        ''' Amount is a Double, so a value such as 0.1 is stored in binary floating point, and
        ''' adding several amounts can leave tiny rounding differences.
        ''' </summary>
        Private amountField As Double
        
        '''<remarks/>
        Public Property Id() As Integer
            Get
                Return Me.idField
            End Get
            Set
                ' The setter stores the value without checks. Zero and negative ids are accepted
                ' and serialized as they are.
                Me.idField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Checked() As Boolean
            Get
                Return Me.checkedField
            End Get
            Set
                Me.checkedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PayDate() As Date
            Get
                Return Me.payDateField
            End Get
            Set
                Me.payDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Amount() As Double
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class PayMultipleVendorDetailItem
        
        ''' <summary>
        ''' Carries one vendor row. GetPayMultipleVendorDetailsList returns an array of these and
        ''' PayMultipleVendorSubmit takes one, so the same shape travels in both directions.
        ''' </summary>
        Private checkedField As Boolean
        
        ''' <summary>
        ''' Vendor is a String and stays Nothing until it is set or read from a message.
        ''' </summary>
        Private vendorField As String
        
        Private amountField As Double
        
        ''' <summary>
        ''' Amount and AmountToPay are independent fields. Nothing in this class keeps AmountToPay
        ''' at or below Amount.
        ''' </summary>
        Private amountToPayField As Double
        
        '''<remarks/>
        Public Property Checked() As Boolean
            Get
                Return Me.checkedField
            End Get
            Set
                ' Checked is a plain flag carried both ways. The class does not act on it.
                Me.checkedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Vendor() As String
            Get
                Return Me.vendorField
            End Get
            Set
                Me.vendorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Amount() As Double
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AmountToPay() As Double
            Get
                Return Me.amountToPayField
            End Get
            Set
                Me.amountToPayField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class BillPaymentDetailItem
        
        ''' <summary>
        ''' Carries one bill-payment detail line. GetBillPaymentDetailsList returns these and
        ''' BillPaymentSubmit sends them back with a CheckItem. Id is a String here, unlike the
        ''' Integer Id of the employee row.
        ''' </summary>
        Private idField As String
        
        Private checkedField As Boolean
        
        ''' <summary>
        ''' ItemDate defaults to Date.MinValue until it is set or read.
        ''' </summary>
        Private itemDateField As Date
        
        Private itemTypeField As String
        
        ''' <summary>
        ''' Ref is free text and is kept exactly as received, including leading zeros or spaces.
        ''' </summary>
        Private refField As String
        
        Private amountField As Double
        
        ''' <summary>
        ''' As in the vendor row, AmountToPay is not tied to Amount by this class, so a partial or
        ''' larger payment is representable.
        ''' </summary>
        Private amountToPayField As Double
        
        '''<remarks/>
        Public Property Id() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Checked() As Boolean
            Get
                Return Me.checkedField
            End Get
            Set
                Me.checkedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ItemDate() As Date
            Get
                Return Me.itemDateField
            End Get
            Set
                Me.itemDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ItemType() As String
            Get
                Return Me.itemTypeField
            End Get
            Set
                Me.itemTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Ref() As String
            Get
                Return Me.refField
            End Get
            Set
                Me.refField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Amount() As Double
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AmountToPay() As Double
            Get
                Return Me.amountToPayField
            End Get
            Set
                ' The setter accepts any Double, including negative values, and stores it as
                ' given.
                Me.amountToPayField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class BillOrderItem
        
        ''' <summary>
        ''' A plain serializable order record. Total is a Double and Exp a Date, while OrdeNo,
        ''' CCNumber, Zip and AppNumber are strings, so a Zip such as 01234 keeps its leading zero.
        ''' </summary>
        Private ordeNoField As String
        
        Private totalField As Double
        
        Private cCNumberField As String
        
        ''' <summary>
        ''' Exp holds a full Date, so day and time parts are carried too, not only a month and year.
        ''' </summary>
        Private expField As Date
        
        Private zipField As String
        
        Private appNumberField As String
        
        ''' <summary>
        ''' Checked sits last here, while in the detail classes it sits near the top. Property order
        ''' sets the element order XmlSerializer writes and expects.
        ''' </summary>
        Private checkedField As Boolean
        
        '''<remarks/>
        Public Property OrdeNo() As String
            Get
                Return Me.ordeNoField
            End Get
            Set
                Me.ordeNoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Total() As Double
            Get
                Return Me.totalField
            End Get
            Set
                Me.totalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CCNumber() As String
            Get
                Return Me.cCNumberField
            End Get
            Set
                Me.cCNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Exp() As Date
            Get
                Return Me.expField
            End Get
            Set
                Me.expField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Zip() As String
            Get
                Return Me.zipField
            End Get
            Set
                Me.zipField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AppNumber() As String
            Get
                Return Me.appNumberField
            End Get
            Set
                Me.appNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Checked() As Boolean
            Get
                Return Me.checkedField
            End Get
            Set
                Me.checkedField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class ShipOrderItem
        
        ''' <summary>
        ''' Another serializable order record with the same OrdeNo property name. Property names
        ''' become element names, so renaming OrdeNo changes the XML a peer must send or accept.
        ''' </summary>
        Private ordeNoField As String
        
        Private orderDateField As Date
        
        ''' <summary>
        ''' TrackingNumber is a String, so any characters the carrier uses survive unchanged.
        ''' </summary>
        Private trackingNumberField As String
        
        ''' <summary>
        ''' Total is a Double, with the same rounding behaviour as the other amount fields.
        ''' </summary>
        Private totalField As Double
        
        Private checkedField As Boolean
        
        '''<remarks/>
        Public Property OrdeNo() As String
            Get
                Return Me.ordeNoField
            End Get
            Set
                Me.ordeNoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property OrderDate() As Date
            Get
                Return Me.orderDateField
            End Get
            Set
                Me.orderDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TrackingNumber() As String
            Get
                Return Me.trackingNumberField
            End Get
            Set
                Me.trackingNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Total() As Double
            Get
                Return Me.totalField
            End Get
            Set
                Me.totalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Checked() As Boolean
            Get
                Return Me.checkedField
            End Get
            Set
                Me.checkedField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class PickOrderItem
        
        ''' <summary>
        ''' Serializable order record with a customer name in place of a tracking number. Its layout
        ''' otherwise matches ShipOrderItem field for field.
        ''' </summary>
        Private ordeNoField As String
        
        Private orderDateField As Date
        
        ''' <summary>
        ''' Customer is a String and stays Nothing until it is set or deserialized.
        ''' </summary>
        Private customerField As String
        
        Private totalField As Double
        
        Private checkedField As Boolean
        
        '''<remarks/>
        Public Property OrdeNo() As String
            Get
                Return Me.ordeNoField
            End Get
            Set
                Me.ordeNoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property OrderDate() As Date
            Get
                Return Me.orderDateField
            End Get
            Set
                Me.orderDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Customer() As String
            Get
                Return Me.customerField
            End Get
            Set
                Me.customerField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Total() As Double
            Get
                Return Me.totalField
            End Get
            Set
                Me.totalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Checked() As Boolean
            Get
                Return Me.checkedField
            End Get
            Set
                ' Stores the flag with no side effects. Selecting or clearing a row here changes
                ' nothing else in the object.
                Me.checkedField = value
            End Set
        End Property
    End Class
    
End Namespace
