' Calls remote SOAP operations for bill orders, purchase orders, vouchers and checks, each offered
' three ways: a blocking method, two asynchronous overloads, and a private handler that turns the
' library callback into a public Completed event. A blocking call packs its arguments into an
' object array, passes it to Invoke under the operation's name, and casts the first element of the
' reply to the declared return type. An asynchronous call caches a callback delegate on first use
' and hands it to InvokeAsync. When the call finishes, that callback raises the matching event
' with the error, the cancel flag, the caller's state and, for operations that return a value, the
' raw results. Between calls the class shares only those cached delegates and the event
' subscriptions, and the client imposes no order on the calls.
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
        ''' Binds the method to a document/literal, wrapped SOAP operation. The first string becomes
        ''' the SOAPAction, and each of the request and response bodies is wrapped in one element
        ''' named after the operation, with children named after the parameters. Every operation
        ''' below uses the same settings, so renaming a parameter changes the element name the
        ''' server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SaveBillOrder", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SaveBillOrder(ByVal billOrderNo As String, ByVal appNumber As String)
            ' Invoke finds this method by the name string, serializes the array positionally
            ' against its parameters and blocks until the reply arrives. The string must stay
            ' equal to the Sub's name and the array order to the parameter order: a mismatched
            ' name fails, and swapping the two strings silently sends each value under the other's
            ' element. Faults come back as exceptions from here, and the returned array is
            ' discarded because there is no result.
            Me.Invoke("SaveBillOrder", New Object() {billOrderNo, appNumber})
        End Sub
        
        ''' <summary>
        ''' Passing Nothing as the user state means the Completed event cannot tell this call apart
        ''' from other calls started the same way.
        ''' </summary>
        Public Overloads Sub SaveBillOrderAsync(ByVal billOrderNo As String, ByVal appNumber As String)
            Me.SaveBillOrderAsync(billOrderNo, appNumber, Nothing)
        End Sub
        
        ''' <summary>
        ''' The two-argument form does the work; userState is any caller object that comes back
        ''' unchanged in the event arguments, so replies can be matched to requests.
        ''' </summary>
        Public Overloads Sub SaveBillOrderAsync(ByVal billOrderNo As String, ByVal appNumber As String, ByVal userState As Object)
            ' The delegate is built once and kept in a field, so later calls reuse the same
            ' instance instead of allocating a new one each time.
            If (Me.SaveBillOrderOperationCompleted Is Nothing) Then
                Me.SaveBillOrderOperationCompleted = AddressOf Me.OnSaveBillOrderOperationCompleted
            End If
            ' InvokeAsync returns at once and later calls the stored delegate with an
            ' InvokeCompletedEventArgs. A server fault is therefore reported through the event's
            ' Error property rather than thrown to this caller.
            Me.InvokeAsync("SaveBillOrder", New Object() {billOrderNo, appNumber}, Me.SaveBillOrderOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the InvokeCompletedEventArgs that InvokeAsync produced; the parameter is typed
        ''' Object only to fit the SendOrPostCallback signature.
        ''' </summary>
        Private Sub OnSaveBillOrderOperationCompleted(ByVal arg As Object)
            ' SaveBillOrderCompletedEvent is the hidden delegate field VB keeps for the
            ' SaveBillOrderCompleted event. Testing it first skips building arguments when nobody
            ' listens, which also means an error from a call with no subscribers is dropped
            ' unseen.
            If (Not (Me.SaveBillOrderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The operation has no return value, so plain AsyncCompletedEventArgs is enough:
                ' only the error, the cancel flag and the user state are forwarded, and
                ' invokeArgs.Results is ignored.
                RaiseEvent SaveBillOrderCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same binding as SaveBillOrder; here the single child of the response wrapper is
        ''' deserialized as an array of PurchaseOrderItem.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetPurchaseOrdersList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPurchaseOrdersList() As PurchaseOrderItem()
            ' New Object(-1) {} is an array whose upper bound is -1, so it has zero elements,
            ' matching an operation that takes no parameters and sending an empty request wrapper.
            Dim results() As Object = Me.Invoke("GetPurchaseOrdersList", New Object(-1) {})
            ' Element 0 of the results holds the deserialized return value, and CType narrows it
            ' from Object. If the reply carries no list, the element is Nothing and so is the
            ' returned array, so callers should check it before looping.
            Return CType(results(0),PurchaseOrderItem())
        End Function
        
        ''' <summary>
        ''' Starts the list request with Nothing as the user state.
        ''' </summary>
        Public Overloads Sub GetPurchaseOrdersListAsync()
            Me.GetPurchaseOrdersListAsync(Nothing)
        End Sub
        
        Public Overloads Sub GetPurchaseOrdersListAsync(ByVal userState As Object)
            If (Me.GetPurchaseOrdersListOperationCompleted Is Nothing) Then
                Me.GetPurchaseOrdersListOperationCompleted = AddressOf Me.OnGetPurchaseOrdersListOperationCompleted
            End If
            ' Sends the same empty argument array as the blocking version; the result arrives
            ' through OnGetPurchaseOrdersListOperationCompleted.
            Me.InvokeAsync("GetPurchaseOrdersList", New Object(-1) {}, Me.GetPurchaseOrdersListOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPurchaseOrdersListOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetPurchaseOrdersListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Unlike the void operations, the whole Results array goes to the typed event
                ' arguments. It is the same array the blocking call indexes, so element 0 is the
                ' list.
                RaiseEvent GetPurchaseOrdersListCompleted(Me, New GetPurchaseOrdersListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Looks up one purchase order; the name is the only child of the request wrapper.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetPurchaseOrder", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPurchaseOrder(ByVal purchaseOrderName As String) As PurchaseOrderItem
            Dim results() As Object = Me.Invoke("GetPurchaseOrder", New Object() {purchaseOrderName})
            ' A nil or absent response element becomes Nothing here rather than an exception, so a
            ' caller cannot distinguish an empty reply from an item by catching errors.
            Return CType(results(0),PurchaseOrderItem)
        End Function
        
        Public Overloads Sub GetPurchaseOrderAsync(ByVal purchaseOrderName As String)
            Me.GetPurchaseOrderAsync(purchaseOrderName, Nothing)
        End Sub
        
        ''' <summary>
        ''' Follows the same cache-then-InvokeAsync pattern as SaveBillOrderAsync, with the name as
        ''' the only argument.
        ''' </summary>
        Public Overloads Sub GetPurchaseOrderAsync(ByVal purchaseOrderName As String, ByVal userState As Object)
            If (Me.GetPurchaseOrderOperationCompleted Is Nothing) Then
                Me.GetPurchaseOrderOperationCompleted = AddressOf Me.OnGetPurchaseOrderOperationCompleted
            End If
            Me.InvokeAsync("GetPurchaseOrder", New Object() {purchaseOrderName}, Me.GetPurchaseOrderOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPurchaseOrderOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetPurchaseOrderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed event arguments receive the raw Results; element 0 is the single
                ' PurchaseOrderItem, or Nothing.
                RaiseEvent GetPurchaseOrderCompleted(Me, New GetPurchaseOrderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns a single flag from the server for the given purchase order name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PurchaseOrderNameIsPresent", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PurchaseOrderNameIsPresent(ByVal purchaseOrderName As String) As Boolean
            Dim results() As Object = Me.Invoke("PurchaseOrderNameIsPresent", New Object() {purchaseOrderName})
            ' Option Strict Off lets CType convert the Object element directly. If element 0 were
            ' Nothing, VB converts it to False, so a missing answer reads the same as a negative
            ' one.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub PurchaseOrderNameIsPresentAsync(ByVal purchaseOrderName As String)
            Me.PurchaseOrderNameIsPresentAsync(purchaseOrderName, Nothing)
        End Sub
        
        Public Overloads Sub PurchaseOrderNameIsPresentAsync(ByVal purchaseOrderName As String, ByVal userState As Object)
            If (Me.PurchaseOrderNameIsPresentOperationCompleted Is Nothing) Then
                Me.PurchaseOrderNameIsPresentOperationCompleted = AddressOf Me.OnPurchaseOrderNameIsPresentOperationCompleted
            End If
            Me.InvokeAsync("PurchaseOrderNameIsPresent", New Object() {purchaseOrderName}, Me.PurchaseOrderNameIsPresentOperationCompleted, userState)
        End Sub
        
        Private Sub OnPurchaseOrderNameIsPresentOperationCompleted(ByVal arg As Object)
            If (Not (Me.PurchaseOrderNameIsPresentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results element 0 carries the same Boolean the blocking call returns.
                RaiseEvent PurchaseOrderNameIsPresentCompleted(Me, New PurchaseOrderNameIsPresentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a whole PurchaseOrderItem, which the XmlSerializer writes out from its public
        ''' read/write fields and properties.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NewPurchaseOrder", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub NewPurchaseOrder(ByVal purchaseOrderItem As PurchaseOrderItem)
            ' The item is not checked for Nothing here; the serializer decides how such a value is
            ' written into the request.
            Me.Invoke("NewPurchaseOrder", New Object() {purchaseOrderItem})
        End Sub
        
        Public Overloads Sub NewPurchaseOrderAsync(ByVal purchaseOrderItem As PurchaseOrderItem)
            Me.NewPurchaseOrderAsync(purchaseOrderItem, Nothing)
        End Sub
        
        Public Overloads Sub NewPurchaseOrderAsync(ByVal purchaseOrderItem As PurchaseOrderItem, ByVal userState As Object)
            If (Me.NewPurchaseOrderOperationCompleted Is Nothing) Then
                Me.NewPurchaseOrderOperationCompleted = AddressOf Me.OnNewPurchaseOrderOperationCompleted
            End If
            ' The item reference is captured in the argument array now, so changes made to the
            ' object before serialization happens may still be sent.
            Me.InvokeAsync("NewPurchaseOrder", New Object() {purchaseOrderItem}, Me.NewPurchaseOrderOperationCompleted, userState)
        End Sub
        
        Private Sub OnNewPurchaseOrderOperationCompleted(ByVal arg As Object)
            If (Not (Me.NewPurchaseOrderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' No return value, so only the error, the cancel flag and the user state reach
                ' subscribers.
                RaiseEvent NewPurchaseOrderCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' NewPurchaseOrder, SetPurchaseOrder and UpdatePurchaseOrder have identical signatures and
        ''' differ only in the operation name sent. Picking the wrong one sends the item to a
        ''' different server action with no compile-time warning.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetPurchaseOrder", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SetPurchaseOrder(ByVal purchaseOrderItem As PurchaseOrderItem)
            ' Blocks until the server answers; any fault surfaces here as an exception.
            Me.Invoke("SetPurchaseOrder", New Object() {purchaseOrderItem})
        End Sub
        
        Public Overloads Sub SetPurchaseOrderAsync(ByVal purchaseOrderItem As PurchaseOrderItem)
            Me.SetPurchaseOrderAsync(purchaseOrderItem, Nothing)
        End Sub
        
        Public Overloads Sub SetPurchaseOrderAsync(ByVal purchaseOrderItem As PurchaseOrderItem, ByVal userState As Object)
            If (Me.SetPurchaseOrderOperationCompleted Is Nothing) Then
                Me.SetPurchaseOrderOperationCompleted = AddressOf Me.OnSetPurchaseOrderOperationCompleted
            End If
            Me.InvokeAsync("SetPurchaseOrder", New Object() {purchaseOrderItem}, Me.SetPurchaseOrderOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetPurchaseOrderOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetPurchaseOrderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetPurchaseOrderCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same shape as SetPurchaseOrder; the operation name string is the only thing that changes
        ''' what the server does.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdatePurchaseOrder", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UpdatePurchaseOrder(ByVal purchaseOrderItem As PurchaseOrderItem)
            Me.Invoke("UpdatePurchaseOrder", New Object() {purchaseOrderItem})
        End Sub
        
        Public Overloads Sub UpdatePurchaseOrderAsync(ByVal purchaseOrderItem As PurchaseOrderItem)
            Me.UpdatePurchaseOrderAsync(purchaseOrderItem, Nothing)
        End Sub
        
        Public Overloads Sub UpdatePurchaseOrderAsync(ByVal purchaseOrderItem As PurchaseOrderItem, ByVal userState As Object)
            If (Me.UpdatePurchaseOrderOperationCompleted Is Nothing) Then
                Me.UpdatePurchaseOrderOperationCompleted = AddressOf Me.OnUpdatePurchaseOrderOperationCompleted
            End If
            Me.InvokeAsync("UpdatePurchaseOrder", New Object() {purchaseOrderItem}, Me.UpdatePurchaseOrderOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdatePurchaseOrderOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdatePurchaseOrderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdatePurchaseOrderCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Declared As Object, so the response element is returned untyped.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RemovePurchaseOrder", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RemovePurchaseOrder(ByVal purchaseOrderName As String) As Object
            Dim results() As Object = Me.Invoke("RemovePurchaseOrder", New Object() {purchaseOrderName})
            ' results(0) is passed back without a cast. Its runtime type is whatever the
            ' XmlSerializer produced for an untyped element, so callers must inspect it before
            ' use.
            Return results(0)
        End Function
        
        Public Overloads Sub RemovePurchaseOrderAsync(ByVal purchaseOrderName As String)
            Me.RemovePurchaseOrderAsync(purchaseOrderName, Nothing)
        End Sub
        
        Public Overloads Sub RemovePurchaseOrderAsync(ByVal purchaseOrderName As String, ByVal userState As Object)
            If (Me.RemovePurchaseOrderOperationCompleted Is Nothing) Then
                Me.RemovePurchaseOrderOperationCompleted = AddressOf Me.OnRemovePurchaseOrderOperationCompleted
            End If
            Me.InvokeAsync("RemovePurchaseOrder", New Object() {purchaseOrderName}, Me.RemovePurchaseOrderOperationCompleted, userState)
        End Sub
        
        Private Sub OnRemovePurchaseOrderOperationCompleted(ByVal arg As Object)
            If (Not (Me.RemovePurchaseOrderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Element 0 of the raw Results is the same untyped value the blocking
                ' RemovePurchaseOrder returns.
                RaiseEvent RemovePurchaseOrderCompleted(Me, New RemovePurchaseOrderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Voucher operations repeat the purchase order pattern, with VoucherItem as the payload
        ''' type.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetVouchersList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetVouchersList() As VoucherItem()
            ' The zero-element argument array again signals an operation without parameters.
            Dim results() As Object = Me.Invoke("GetVouchersList", New Object(-1) {})
            ' An absent list becomes Nothing here, just as in GetPurchaseOrdersList.
            Return CType(results(0),VoucherItem())
        End Function
        
        Public Overloads Sub GetVouchersListAsync()
            Me.GetVouchersListAsync(Nothing)
        End Sub
        
        Public Overloads Sub GetVouchersListAsync(ByVal userState As Object)
            If (Me.GetVouchersListOperationCompleted Is Nothing) Then
                Me.GetVouchersListOperationCompleted = AddressOf Me.OnGetVouchersListOperationCompleted
            End If
            ' Completion is routed to OnGetVouchersListOperationCompleted through the delegate
            ' cached just above.
            Me.InvokeAsync("GetVouchersList", New Object(-1) {}, Me.GetVouchersListOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetVouchersListOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetVouchersListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw Results array goes to GetVouchersListCompletedEventArgs; element 0 is
                ' the voucher list.
                RaiseEvent GetVouchersListCompleted(Me, New GetVouchersListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetVoucher", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetVoucher(ByVal voucherName As String) As VoucherItem
            Dim results() As Object = Me.Invoke("GetVoucher", New Object() {voucherName})
            ' Returns Nothing instead of throwing when the reply carries no voucher.
            Return CType(results(0),VoucherItem)
        End Function
        
        Public Overloads Sub GetVoucherAsync(ByVal voucherName As String)
            Me.GetVoucherAsync(voucherName, Nothing)
        End Sub
        
        Public Overloads Sub GetVoucherAsync(ByVal voucherName As String, ByVal userState As Object)
            If (Me.GetVoucherOperationCompleted Is Nothing) Then
                Me.GetVoucherOperationCompleted = AddressOf Me.OnGetVoucherOperationCompleted
            End If
            Me.InvokeAsync("GetVoucher", New Object() {voucherName}, Me.GetVoucherOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetVoucherOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetVoucherCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetVoucherCompleted(Me, New GetVoucherCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/VoucherNameIsPresent", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function VoucherNameIsPresent(ByVal voucherName As String) As Boolean
            Dim results() As Object = Me.Invoke("VoucherNameIsPresent", New Object() {voucherName})
            ' A Nothing element converts to False under VB rules, so a missing answer looks like
            ' an absent name.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub VoucherNameIsPresentAsync(ByVal voucherName As String)
            Me.VoucherNameIsPresentAsync(voucherName, Nothing)
        End Sub
        
        Public Overloads Sub VoucherNameIsPresentAsync(ByVal voucherName As String, ByVal userState As Object)
            If (Me.VoucherNameIsPresentOperationCompleted Is Nothing) Then
                Me.VoucherNameIsPresentOperationCompleted = AddressOf Me.OnVoucherNameIsPresentOperationCompleted
            End If
            Me.InvokeAsync("VoucherNameIsPresent", New Object() {voucherName}, Me.VoucherNameIsPresentOperationCompleted, userState)
        End Sub
        
        Private Sub OnVoucherNameIsPresentOperationCompleted(ByVal arg As Object)
            If (Not (Me.VoucherNameIsPresentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results element 0 is the Boolean answer, the same value the blocking call casts.
                RaiseEvent VoucherNameIsPresentCompleted(Me, New VoucherNameIsPresentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NewVoucher", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub NewVoucher(ByVal voucherItem As VoucherItem)
            ' The whole VoucherItem is serialized into the request; the reply carries nothing
            ' back.
            Me.Invoke("NewVoucher", New Object() {voucherItem})
        End Sub
        
        Public Overloads Sub NewVoucherAsync(ByVal voucherItem As VoucherItem)
            Me.NewVoucherAsync(voucherItem, Nothing)
        End Sub
        
        Public Overloads Sub NewVoucherAsync(ByVal voucherItem As VoucherItem, ByVal userState As Object)
            If (Me.NewVoucherOperationCompleted Is Nothing) Then
                Me.NewVoucherOperationCompleted = AddressOf Me.OnNewVoucherOperationCompleted
            End If
            Me.InvokeAsync("NewVoucher", New Object() {voucherItem}, Me.NewVoucherOperationCompleted, userState)
        End Sub
        
        Private Sub OnNewVoucherOperationCompleted(ByVal arg As Object)
            If (Not (Me.NewVoucherCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A void operation, so no results are forwarded.
                RaiseEvent NewVoucherCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same signature as NewVoucher; only the operation name sent differs between the two.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetVoucher", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SetVoucher(ByVal voucherItem As VoucherItem)
            Me.Invoke("SetVoucher", New Object() {voucherItem})
        End Sub
        
        Public Overloads Sub SetVoucherAsync(ByVal voucherItem As VoucherItem)
            Me.SetVoucherAsync(voucherItem, Nothing)
        End Sub
        
        Public Overloads Sub SetVoucherAsync(ByVal voucherItem As VoucherItem, ByVal userState As Object)
            If (Me.SetVoucherOperationCompleted Is Nothing) Then
                Me.SetVoucherOperationCompleted = AddressOf Me.OnSetVoucherOperationCompleted
            End If
            Me.InvokeAsync("SetVoucher", New Object() {voucherItem}, Me.SetVoucherOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetVoucherOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetVoucherCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetVoucherCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RemoveVoucher", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RemoveVoucher(ByVal voucherName As String) As Object
            Dim results() As Object = Me.Invoke("RemoveVoucher", New Object() {voucherName})
            ' Returned untyped, as with RemovePurchaseOrder; callers must cast or inspect the
            ' value.
            Return results(0)
        End Function
        
        Public Overloads Sub RemoveVoucherAsync(ByVal voucherName As String)
            Me.RemoveVoucherAsync(voucherName, Nothing)
        End Sub
        
        Public Overloads Sub RemoveVoucherAsync(ByVal voucherName As String, ByVal userState As Object)
            If (Me.RemoveVoucherOperationCompleted Is Nothing) Then
                Me.RemoveVoucherOperationCompleted = AddressOf Me.OnRemoveVoucherOperationCompleted
            End If
            Me.InvokeAsync("RemoveVoucher", New Object() {voucherName}, Me.RemoveVoucherOperationCompleted, userState)
        End Sub
        
        Private Sub OnRemoveVoucherOperationCompleted(ByVal arg As Object)
            If (Not (Me.RemoveVoucherCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the raw Results, whose element 0 is the untyped value from the server.
                RaiseEvent RemoveVoucherCompleted(Me, New RemoveVoucherCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the other voucher operations, this one takes an id string rather than a name or
        ''' an item. The value is sent as given, with nothing here tying it to a voucher from
        ''' GetVouchersList.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PostVoucher", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub PostVoucher(ByVal id As String)
            ' Blocks until the server replies; a rejected id comes back as a fault exception,
            ' since there is no result value to signal it.
            Me.Invoke("PostVoucher", New Object() {id})
        End Sub
        
        Public Overloads Sub PostVoucherAsync(ByVal id As String)
            Me.PostVoucherAsync(id, Nothing)
        End Sub
        
        Public Overloads Sub PostVoucherAsync(ByVal id As String, ByVal userState As Object)
            If (Me.PostVoucherOperationCompleted Is Nothing) Then
                Me.PostVoucherOperationCompleted = AddressOf Me.OnPostVoucherOperationCompleted
            End If
            Me.InvokeAsync("PostVoucher", New Object() {id}, Me.PostVoucherOperationCompleted, userState)
        End Sub
        
        Private Sub OnPostVoucherOperationCompleted(ByVal arg As Object)
            If (Not (Me.PostVoucherCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers learn only whether posting failed or was cancelled, because the
                ' operation returns nothing.
                RaiseEvent PostVoucherCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns the list of checks in the same way as the other list operations, with CheckItem
        ''' as the element type.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetChecksList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetChecksList() As CheckItem()
            Dim results() As Object = Me.Invoke("GetChecksList", New Object(-1) {})
            ' Element 0 is cast to a CheckItem array, and it is Nothing when the reply holds no
            ' list.
            Return CType(results(0),CheckItem())
        End Function
        
        Public Overloads Sub GetChecksListAsync()
            Me.GetChecksListAsync(Nothing)
        End Sub
        
        Public Overloads Sub GetChecksListAsync(ByVal userState As Object)
            If (Me.GetChecksListOperationCompleted Is Nothing) Then
                Me.GetChecksListOperationCompleted = AddressOf Me.OnGetChecksListOperationCompleted
            End If
            ' Sends an empty argument array and routes completion through
            ' OnGetChecksListOperationCompleted.
            Me.InvokeAsync("GetChecksList", New Object(-1) {}, Me.GetChecksListOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetChecksListOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetChecksListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' GetChecksListCompletedEventArgs receives the whole Results array, whose element
                ' 0 is the check list. As in every handler here, the event is raised only when at
                ' least one subscriber is attached.
                RaiseEvent GetChecksListCompleted(Me, New GetChecksListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
