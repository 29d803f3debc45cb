' Client-side SOAP proxy calls for transaction searches and order lookups, each offered as a
' blocking call and as an event-based asynchronous pair. A blocking call gives the operation name
' and an argument array to the inherited Invoke, which serializes the request, waits for the reply
' and returns the response values; the method then casts element 0 to its declared return type. An
' asynchronous call first stores a completion delegate in a per-operation field if none is there
' yet, then passes that delegate to InvokeAsync and returns at once. When the reply arrives, the
' delegate's handler turns the InvokeCompletedEventArgs into typed event args and raises the
' matching Completed event, carrying the caller's userState. The state shared between calls is
' those delegate fields and the event subscriptions, so a handler attached after a call completes
' never sees that result.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace MelvatoOnlineWebService
    
    Partial Public Class Service
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion handler for the invoices search, reached only through the delegate stored for
        ''' it. InvokeAsync passes an InvokeCompletedEventArgs boxed as Object, which is why the
        ''' argument is cast back before use. Checking the hidden event backing field first skips
        ''' the cast and the allocation when nobody has subscribed. An error or cancellation is not
        ''' thrown here; it travels inside the args into the event.
        ''' </summary>
        Private Sub OnFindTransactionGeneralGetInvoicesListOperationCompleted(ByVal arg As Object)
            If (Not (Me.FindTransactionGeneralGetInvoicesListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded unchanged, so a handler
                ' must check Error and Cancelled before it relies on the results.
                RaiseEvent FindTransactionGeneralGetInvoicesListCompleted(Me, New FindTransactionGeneralGetInvoicesListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking payments search. The attribute sets the SOAP action and the request and
        ''' response namespaces, and Wrapped style places the five strings inside one element named
        ''' after the operation. Invoke finds this method by the name string it is given, so
        ''' renaming the method without changing that string breaks the call. Server faults and
        ''' transport failures surface as exceptions from Invoke.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FindTransactionGeneralGetPaymentsList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FindTransactionGeneralGetPaymentsList(ByVal txtAccount As String, ByVal sqlAmount As String, ByVal sqlDate1 As String, ByVal sqlDate2 As String, ByVal sqlMemo As String) As PaymentItem()
            ' Array positions must follow the parameter order: element 0 is txtAccount and element
            ' 4 is sqlMemo. The strings are sent as given, and this side does no trimming, parsing
            ' or range checks.
            Dim results() As Object = Me.Invoke("FindTransactionGeneralGetPaymentsList", New Object() {txtAccount, sqlAmount, sqlDate1, sqlDate2, sqlMemo})
            ' In a wrapped response the return value is element 0 of results. If that element is
            ' Nothing, the caller gets Nothing rather than an empty array, so callers should test
            ' for both.
            Return CType(results(0),PaymentItem())
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState. Two concurrent payments searches started this way cannot be
        ''' told apart in the Completed handler.
        ''' </summary>
        Public Overloads Sub FindTransactionGeneralGetPaymentsListAsync(ByVal txtAccount As String, ByVal sqlAmount As String, ByVal sqlDate1 As String, ByVal sqlDate2 As String, ByVal sqlMemo As String)
            Me.FindTransactionGeneralGetPaymentsListAsync(txtAccount, sqlAmount, sqlDate1, sqlDate2, sqlMemo, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the search without blocking. The result arrives later through
        ''' FindTransactionGeneralGetPaymentsListCompleted, and userState comes back unchanged in
        ''' the event args so the caller can match a reply to its request.
        ''' </summary>
        Public Overloads Sub FindTransactionGeneralGetPaymentsListAsync(ByVal txtAccount As String, ByVal sqlAmount As String, ByVal sqlDate1 As String, ByVal sqlDate2 As String, ByVal sqlMemo As String, ByVal userState As Object)
            ' The delegate is created on the first async call and kept in the field, so every
            ' later call reuses the same instance.
            If (Me.FindTransactionGeneralGetPaymentsListOperationCompleted Is Nothing) Then
                Me.FindTransactionGeneralGetPaymentsListOperationCompleted = AddressOf Me.OnFindTransactionGeneralGetPaymentsListOperationCompleted
            End If
            ' The argument array follows the same order as the blocking call. Failures are
            ' reported through the completion args' Error instead of being thrown from this line.
            Me.InvokeAsync("FindTransactionGeneralGetPaymentsList", New Object() {txtAccount, sqlAmount, sqlDate1, sqlDate2, sqlMemo}, Me.FindTransactionGeneralGetPaymentsListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Same shape as the invoices handler: it unpacks the generic completion args into the
        ''' typed payments args, and only when a handler is attached.
        ''' </summary>
        Private Sub OnFindTransactionGeneralGetPaymentsListOperationCompleted(ByVal arg As Object)
            If (Not (Me.FindTransactionGeneralGetPaymentsListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent FindTransactionGeneralGetPaymentsListCompleted(Me, New FindTransactionGeneralGetPaymentsListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking credits search with four filters and no txtAccount, unlike the payments, checks
        ''' and bill payments searches. Apart from that it follows the same Invoke-and-cast path.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FindTransactionGeneralGetCreditsList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FindTransactionGeneralGetCreditsList(ByVal sqlAmount As String, ByVal sqlDate1 As String, ByVal sqlDate2 As String, ByVal sqlMemo As String) As CreditItem()
            ' Element order is sqlAmount, sqlDate1, sqlDate2, sqlMemo. Because every parameter is
            ' a String, a reordering here would still compile but would send values under the
            ' wrong element names.
            Dim results() As Object = Me.Invoke("FindTransactionGeneralGetCreditsList", New Object() {sqlAmount, sqlDate1, sqlDate2, sqlMemo})
            ' A Nothing result stays Nothing after the cast to CreditItem().
            Return CType(results(0),CreditItem())
        End Function
        
        ''' <summary>
        ''' Same call with Nothing as userState.
        ''' </summary>
        Public Overloads Sub FindTransactionGeneralGetCreditsListAsync(ByVal sqlAmount As String, ByVal sqlDate1 As String, ByVal sqlDate2 As String, ByVal sqlMemo As String)
            Me.FindTransactionGeneralGetCreditsListAsync(sqlAmount, sqlDate1, sqlDate2, sqlMemo, Nothing)
        End Sub
        
        Public Overloads Sub FindTransactionGeneralGetCreditsListAsync(ByVal sqlAmount As String, ByVal sqlDate1 As String, ByVal sqlDate2 As String, ByVal sqlMemo As String, ByVal userState As Object)
            ' Lazy one-time creation of the credits completion delegate, shared by every later
            ' credits call on this instance.
            If (Me.FindTransactionGeneralGetCreditsListOperationCompleted Is Nothing) Then
                Me.FindTransactionGeneralGetCreditsListOperationCompleted = AddressOf Me.OnFindTransactionGeneralGetCreditsListOperationCompleted
            End If
            ' userState is handed to InvokeAsync unchanged and appears again in the completed
            ' event args.
            Me.InvokeAsync("FindTransactionGeneralGetCreditsList", New Object() {sqlAmount, sqlDate1, sqlDate2, sqlMemo}, Me.FindTransactionGeneralGetCreditsListOperationCompleted, userState)
        End Sub
        
        Private Sub OnFindTransactionGeneralGetCreditsListOperationCompleted(ByVal arg As Object)
            ' With no subscriber the reply is dropped without building event args.
            If (Not (Me.FindTransactionGeneralGetCreditsListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent FindTransactionGeneralGetCreditsListCompleted(Me, New FindTransactionGeneralGetCreditsListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking checks search with the same five-string signature and order as the payments
        ''' search, but returning CheckItem entries.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FindTransactionGeneralGetChecksList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FindTransactionGeneralGetChecksList(ByVal txtAccount As String, ByVal sqlAmount As String, ByVal sqlDate1 As String, ByVal sqlDate2 As String, ByVal sqlMemo As String) As CheckItem()
            ' txtAccount is element 0 and the remaining four follow in declared order.
            Dim results() As Object = Me.Invoke("FindTransactionGeneralGetChecksList", New Object() {txtAccount, sqlAmount, sqlDate1, sqlDate2, sqlMemo})
            ' Cast of the wrapped return value; Nothing passes through as Nothing.
            Return CType(results(0),CheckItem())
        End Function
        
        ''' <summary>
        ''' Overload that supplies Nothing as userState.
        ''' </summary>
        Public Overloads Sub FindTransactionGeneralGetChecksListAsync(ByVal txtAccount As String, ByVal sqlAmount As String, ByVal sqlDate1 As String, ByVal sqlDate2 As String, ByVal sqlMemo As String)
            Me.FindTransactionGeneralGetChecksListAsync(txtAccount, sqlAmount, sqlDate1, sqlDate2, sqlMemo, Nothing)
        End Sub
        
        Public Overloads Sub FindTransactionGeneralGetChecksListAsync(ByVal txtAccount As String, ByVal sqlAmount As String, ByVal sqlDate1 As String, ByVal sqlDate2 As String, ByVal sqlMemo As String, ByVal userState As Object)
            ' Reuses the stored checks delegate after the first async call.
            If (Me.FindTransactionGeneralGetChecksListOperationCompleted Is Nothing) Then
                Me.FindTransactionGeneralGetChecksListOperationCompleted = AddressOf Me.OnFindTransactionGeneralGetChecksListOperationCompleted
            End If
            ' Asynchronous counterpart of the blocking checks call, with the same argument order.
            Me.InvokeAsync("FindTransactionGeneralGetChecksList", New Object() {txtAccount, sqlAmount, sqlDate1, sqlDate2, sqlMemo}, Me.FindTransactionGeneralGetChecksListOperationCompleted, userState)
        End Sub
        
        Private Sub OnFindTransactionGeneralGetChecksListOperationCompleted(ByVal arg As Object)
            ' Raises the checks event only when a handler has subscribed.
            If (Not (Me.FindTransactionGeneralGetChecksListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent FindTransactionGeneralGetChecksListCompleted(Me, New FindTransactionGeneralGetChecksListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking purchase-orders search with nine string filters. It returns the same
        ''' PurchaseOrderItem array type as FindTransactionBillingGetPurchaseOrdersList, although
        ''' the two operations take different filters.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FindTransactionGeneralGetPurchaseOrdersList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FindTransactionGeneralGetPurchaseOrdersList(ByVal txtClass As String, ByVal sqlAmount As String, ByVal sqlDate1 As String, ByVal sqlDate2 As String, ByVal sqlMemo As String, ByVal txtItem As String, ByVal sqlNum1 As String, ByVal sqlNum2 As String, ByVal sqlClear As String) As PurchaseOrderItem()
            ' Values map by position: txtClass is 0, sqlAmount 1, sqlDate1 2, sqlDate2 3, sqlMemo
            ' 4, txtItem 5, sqlNum1 6, sqlNum2 7 and sqlClear 8. Swapping sqlNum1 and sqlNum2 here
            ' would send each value under the other's element name, with no compile-time error.
            Dim results() As Object = Me.Invoke("FindTransactionGeneralGetPurchaseOrdersList", New Object() {txtClass, sqlAmount, sqlDate1, sqlDate2, sqlMemo, txtItem, sqlNum1, sqlNum2, sqlClear})
            Return CType(results(0),PurchaseOrderItem())
        End Function
        
        ''' <summary>
        ''' Nine-argument overload that passes Nothing as the tenth argument, userState.
        ''' </summary>
        Public Overloads Sub FindTransactionGeneralGetPurchaseOrdersListAsync(ByVal txtClass As String, ByVal sqlAmount As String, ByVal sqlDate1 As String, ByVal sqlDate2 As String, ByVal sqlMemo As String, ByVal txtItem As String, ByVal sqlNum1 As String, ByVal sqlNum2 As String, ByVal sqlClear As String)
            Me.FindTransactionGeneralGetPurchaseOrdersListAsync(txtClass, sqlAmount, sqlDate1, sqlDate2, sqlMemo, txtItem, sqlNum1, sqlNum2, sqlClear, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking form; the nine filters are forwarded in the same order as the blocking
        ''' call.
        ''' </summary>
        Public Overloads Sub FindTransactionGeneralGetPurchaseOrdersListAsync(ByVal txtClass As String, ByVal sqlAmount As String, ByVal sqlDate1 As String, ByVal sqlDate2 As String, ByVal sqlMemo As String, ByVal txtItem As String, ByVal sqlNum1 As String, ByVal sqlNum2 As String, ByVal sqlClear As String, ByVal userState As Object)
            ' First use stores the completion delegate, and later purchase-order searches reuse
            ' it.
            If (Me.FindTransactionGeneralGetPurchaseOrdersListOperationCompleted Is Nothing) Then
                Me.FindTransactionGeneralGetPurchaseOrdersListOperationCompleted = AddressOf Me.OnFindTransactionGeneralGetPurchaseOrdersListOperationCompleted
            End If
            ' The array must match the blocking call's order element for element, or the async and
            ' blocking paths would send different requests for the same arguments.
            Me.InvokeAsync("FindTransactionGeneralGetPurchaseOrdersList", New Object() {txtClass, sqlAmount, sqlDate1, sqlDate2, sqlMemo, txtItem, sqlNum1, sqlNum2, sqlClear}, Me.FindTransactionGeneralGetPurchaseOrdersListOperationCompleted, userState)
        End Sub
        
        Private Sub OnFindTransactionGeneralGetPurchaseOrdersListOperationCompleted(ByVal arg As Object)
            ' Wraps the completion into the purchase-orders event args when anyone listens.
            If (Not (Me.FindTransactionGeneralGetPurchaseOrdersListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent FindTransactionGeneralGetPurchaseOrdersListCompleted(Me, New FindTransactionGeneralGetPurchaseOrdersListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking vouchers search with the same four-string shape as the credits search,
        ''' returning VoucherItem entries.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FindTransactionGeneralGetVouchersList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FindTransactionGeneralGetVouchersList(ByVal sqlAmount As String, ByVal sqlDate1 As String, ByVal sqlDate2 As String, ByVal sqlMemo As String) As VoucherItem()
            ' Element order is sqlAmount, sqlDate1, sqlDate2, sqlMemo.
            Dim results() As Object = Me.Invoke("FindTransactionGeneralGetVouchersList", New Object() {sqlAmount, sqlDate1, sqlDate2, sqlMemo})
            ' A Nothing return value yields Nothing, not an empty array.
            Return CType(results(0),VoucherItem())
        End Function
        
        ''' <summary>
        ''' Overload that passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub FindTransactionGeneralGetVouchersListAsync(ByVal sqlAmount As String, ByVal sqlDate1 As String, ByVal sqlDate2 As String, ByVal sqlMemo As String)
            Me.FindTransactionGeneralGetVouchersListAsync(sqlAmount, sqlDate1, sqlDate2, sqlMemo, Nothing)
        End Sub
        
        Public Overloads Sub FindTransactionGeneralGetVouchersListAsync(ByVal sqlAmount As String, ByVal sqlDate1 As String, ByVal sqlDate2 As String, ByVal sqlMemo As String, ByVal userState As Object)
            ' Lazy creation of the vouchers delegate, done once per proxy instance.
            If (Me.FindTransactionGeneralGetVouchersListOperationCompleted Is Nothing) Then
                Me.FindTransactionGeneralGetVouchersListOperationCompleted = AddressOf Me.OnFindTransactionGeneralGetVouchersListOperationCompleted
            End If
            ' Returns immediately; completion comes through the stored delegate.
            Me.InvokeAsync("FindTransactionGeneralGetVouchersList", New Object() {sqlAmount, sqlDate1, sqlDate2, sqlMemo}, Me.FindTransactionGeneralGetVouchersListOperationCompleted, userState)
        End Sub
        
        Private Sub OnFindTransactionGeneralGetVouchersListOperationCompleted(ByVal arg As Object)
            ' With no subscriber the vouchers reply is ignored.
            If (Not (Me.FindTransactionGeneralGetVouchersListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent FindTransactionGeneralGetVouchersListCompleted(Me, New FindTransactionGeneralGetVouchersListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking bill payments search. The parameter list and order match the payments and
        ''' checks searches, and the call returns BillPaymentItem entries.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FindTransactionGeneralGetBillPaymentsList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FindTransactionGeneralGetBillPaymentsList(ByVal txtAccount As String, ByVal sqlAmount As String, ByVal sqlDate1 As String, ByVal sqlDate2 As String, ByVal sqlMemo As String) As BillPaymentItem()
            ' txtAccount is element 0 and sqlMemo is element 4, as in the other account-filtered
            ' searches.
            Dim results() As Object = Me.Invoke("FindTransactionGeneralGetBillPaymentsList", New Object() {txtAccount, sqlAmount, sqlDate1, sqlDate2, sqlMemo})
            ' The cast of element 0 lets Nothing through unchanged.
            Return CType(results(0),BillPaymentItem())
        End Function
        
        ''' <summary>
        ''' Supplies Nothing as userState.
        ''' </summary>
        Public Overloads Sub FindTransactionGeneralGetBillPaymentsListAsync(ByVal txtAccount As String, ByVal sqlAmount As String, ByVal sqlDate1 As String, ByVal sqlDate2 As String, ByVal sqlMemo As String)
            Me.FindTransactionGeneralGetBillPaymentsListAsync(txtAccount, sqlAmount, sqlDate1, sqlDate2, sqlMemo, Nothing)
        End Sub
        
        Public Overloads Sub FindTransactionGeneralGetBillPaymentsListAsync(ByVal txtAccount As String, ByVal sqlAmount As String, ByVal sqlDate1 As String, ByVal sqlDate2 As String, ByVal sqlMemo As String, ByVal userState As Object)
            ' Stores the bill-payments completion delegate on first use.
            If (Me.FindTransactionGeneralGetBillPaymentsListOperationCompleted Is Nothing) Then
                Me.FindTransactionGeneralGetBillPaymentsListOperationCompleted = AddressOf Me.OnFindTransactionGeneralGetBillPaymentsListOperationCompleted
            End If
            ' The argument order mirrors the blocking call.
            Me.InvokeAsync("FindTransactionGeneralGetBillPaymentsList", New Object() {txtAccount, sqlAmount, sqlDate1, sqlDate2, sqlMemo}, Me.FindTransactionGeneralGetBillPaymentsListOperationCompleted, userState)
        End Sub
        
        Private Sub OnFindTransactionGeneralGetBillPaymentsListOperationCompleted(ByVal arg As Object)
            ' Builds typed args only for attached handlers.
            If (Not (Me.FindTransactionGeneralGetBillPaymentsListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent FindTransactionGeneralGetBillPaymentsListCompleted(Me, New FindTransactionGeneralGetBillPaymentsListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking billing-invoices search, with filters different from the general invoices
        ''' operation: two due-date bounds, two ship-date bounds, two PO number bounds, sqlPaid,
        ''' cmbTerms and cmbCustomerType. It returns InvoiceItem entries.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FindTransactionBillingGetInvoicesList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FindTransactionBillingGetInvoicesList(ByVal sqlDueDate1 As String, ByVal sqlDueDate2 As String, ByVal sqlShipDate1 As String, ByVal sqlShipDate2 As String, ByVal sqlPONum1 As String, ByVal sqlPONum2 As String, ByVal sqlPaid As String, ByVal cmbTerms As String, ByVal cmbCustomerType As String) As InvoiceItem()
            ' Nine values by position: the due-date bounds are 0 and 1, the ship-date bounds 2 and
            ' 3, the PO bounds 4 and 5, sqlPaid 6, cmbTerms 7 and cmbCustomerType 8. Each pair
            ' keeps its first-then-second order.
            Dim results() As Object = Me.Invoke("FindTransactionBillingGetInvoicesList", New Object() {sqlDueDate1, sqlDueDate2, sqlShipDate1, sqlShipDate2, sqlPONum1, sqlPONum2, sqlPaid, cmbTerms, cmbCustomerType})
            ' A Nothing result stays Nothing after the cast to InvoiceItem().
            Return CType(results(0),InvoiceItem())
        End Function
        
        ''' <summary>
        ''' Forwards all nine filters and Nothing as userState.
        ''' </summary>
        Public Overloads Sub FindTransactionBillingGetInvoicesListAsync(ByVal sqlDueDate1 As String, ByVal sqlDueDate2 As String, ByVal sqlShipDate1 As String, ByVal sqlShipDate2 As String, ByVal sqlPONum1 As String, ByVal sqlPONum2 As String, ByVal sqlPaid As String, ByVal cmbTerms As String, ByVal cmbCustomerType As String)
            Me.FindTransactionBillingGetInvoicesListAsync(sqlDueDate1, sqlDueDate2, sqlShipDate1, sqlShipDate2, sqlPONum1, sqlPONum2, sqlPaid, cmbTerms, cmbCustomerType, Nothing)
        End Sub
        
        Public Overloads Sub FindTransactionBillingGetInvoicesListAsync(ByVal sqlDueDate1 As String, ByVal sqlDueDate2 As String, ByVal sqlShipDate1 As String, ByVal sqlShipDate2 As String, ByVal sqlPONum1 As String, ByVal sqlPONum2 As String, ByVal sqlPaid As String, ByVal cmbTerms As String, ByVal cmbCustomerType As String, ByVal userState As Object)
            ' Lazy one-time creation of the billing-invoices completion delegate.
            If (Me.FindTransactionBillingGetInvoicesListOperationCompleted Is Nothing) Then
                Me.FindTransactionBillingGetInvoicesListOperationCompleted = AddressOf Me.OnFindTransactionBillingGetInvoicesListOperationCompleted
            End If
            ' Non-blocking call with the same nine-element order as the blocking call.
            Me.InvokeAsync("FindTransactionBillingGetInvoicesList", New Object() {sqlDueDate1, sqlDueDate2, sqlShipDate1, sqlShipDate2, sqlPONum1, sqlPONum2, sqlPaid, cmbTerms, cmbCustomerType}, Me.FindTransactionBillingGetInvoicesListOperationCompleted, userState)
        End Sub
        
        Private Sub OnFindTransactionBillingGetInvoicesListOperationCompleted(ByVal arg As Object)
            ' Raises the billing-invoices event only if subscribed.
            If (Not (Me.FindTransactionBillingGetInvoicesListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent FindTransactionBillingGetInvoicesListCompleted(Me, New FindTransactionBillingGetInvoicesListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking billing purchase-orders search with four filters. It returns PurchaseOrderItem
        ''' entries, the same element type as the nine-filter general search.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FindTransactionBillingGetPurchaseOrdersList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FindTransactionBillingGetPurchaseOrdersList(ByVal sqlPONum1 As String, ByVal sqlPONum2 As String, ByVal sqlReceived As String, ByVal cmbVendorType As String) As PurchaseOrderItem()
            ' Element order is sqlPONum1, sqlPONum2, sqlReceived, cmbVendorType.
            Dim results() As Object = Me.Invoke("FindTransactionBillingGetPurchaseOrdersList", New Object() {sqlPONum1, sqlPONum2, sqlReceived, cmbVendorType})
            ' Cast of the wrapped return value.
            Return CType(results(0),PurchaseOrderItem())
        End Function
        
        ''' <summary>
        ''' Overload with Nothing as userState.
        ''' </summary>
        Public Overloads Sub FindTransactionBillingGetPurchaseOrdersListAsync(ByVal sqlPONum1 As String, ByVal sqlPONum2 As String, ByVal sqlReceived As String, ByVal cmbVendorType As String)
            Me.FindTransactionBillingGetPurchaseOrdersListAsync(sqlPONum1, sqlPONum2, sqlReceived, cmbVendorType, Nothing)
        End Sub
        
        Public Overloads Sub FindTransactionBillingGetPurchaseOrdersListAsync(ByVal sqlPONum1 As String, ByVal sqlPONum2 As String, ByVal sqlReceived As String, ByVal cmbVendorType As String, ByVal userState As Object)
            ' Creates the delegate once and reuses it afterwards.
            If (Me.FindTransactionBillingGetPurchaseOrdersListOperationCompleted Is Nothing) Then
                Me.FindTransactionBillingGetPurchaseOrdersListOperationCompleted = AddressOf Me.OnFindTransactionBillingGetPurchaseOrdersListOperationCompleted
            End If
            ' Starts the billing purchase-orders call without blocking.
            Me.InvokeAsync("FindTransactionBillingGetPurchaseOrdersList", New Object() {sqlPONum1, sqlPONum2, sqlReceived, cmbVendorType}, Me.FindTransactionBillingGetPurchaseOrdersListOperationCompleted, userState)
        End Sub
        
        Private Sub OnFindTransactionBillingGetPurchaseOrdersListOperationCompleted(ByVal arg As Object)
            ' With no subscriber no event args are built.
            If (Not (Me.FindTransactionBillingGetPurchaseOrdersListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent FindTransactionBillingGetPurchaseOrdersListCompleted(Me, New FindTransactionBillingGetPurchaseOrdersListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking call for the orders list, taking no parameters.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetOrdersList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetOrdersList() As OrderItem()
            ' New Object(-1) {} has an upper bound of -1, so it is a zero-length array, matching
            ' an operation with no parameters.
            Dim results() As Object = Me.Invoke("GetOrdersList", New Object(-1) {})
            ' Returns Nothing when the wrapped return value is Nothing.
            Return CType(results(0),OrderItem())
        End Function
        
        ''' <summary>
        ''' Parameterless async overload that passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub GetOrdersListAsync()
            Me.GetOrdersListAsync(Nothing)
        End Sub
        
        Public Overloads Sub GetOrdersListAsync(ByVal userState As Object)
            ' Stores the orders-list delegate on first use.
            If (Me.GetOrdersListOperationCompleted Is Nothing) Then
                Me.GetOrdersListOperationCompleted = AddressOf Me.OnGetOrdersListOperationCompleted
            End If
            ' Sends the same zero-length argument array as the blocking call.
            Me.InvokeAsync("GetOrdersList", New Object(-1) {}, Me.GetOrdersListOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetOrdersListOperationCompleted(ByVal arg As Object)
            ' Raises GetOrdersListCompleted only when a handler is attached.
            If (Not (Me.GetOrdersListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetOrdersListCompleted(Me, New GetOrdersListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking lookup of a single order by orderName. It returns one OrderItem rather than an
        ''' array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetOrder", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetOrder(ByVal orderName As String) As OrderItem
            ' orderName is the single element of the argument array.
            Dim results() As Object = Me.Invoke("GetOrder", New Object() {orderName})
            ' If the service returns no element, the caller gets Nothing and should check for it
            ' before using the order.
            Return CType(results(0),OrderItem)
        End Function
        
        ''' <summary>
        ''' Supplies Nothing as userState.
        ''' </summary>
        Public Overloads Sub GetOrderAsync(ByVal orderName As String)
            Me.GetOrderAsync(orderName, Nothing)
        End Sub
        
        Public Overloads Sub GetOrderAsync(ByVal orderName As String, ByVal userState As Object)
            ' Lazy one-time creation of the GetOrder completion delegate.
            If (Me.GetOrderOperationCompleted Is Nothing) Then
                Me.GetOrderOperationCompleted = AddressOf Me.OnGetOrderOperationCompleted
            End If
            ' Non-blocking lookup; the order arrives through GetOrderCompleted.
            Me.InvokeAsync("GetOrder", New Object() {orderName}, Me.GetOrderOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetOrderOperationCompleted(ByVal arg As Object)
            ' Skips building event args when no handler is attached.
            If (Not (Me.GetOrderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetOrderCompleted(Me, New GetOrderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking existence check for an order name, returning a Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/OrderNameIsPresent", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function OrderNameIsPresent(ByVal orderName As String) As Boolean
            ' orderName is sent as the only argument.
            Dim results() As Object = Me.Invoke("OrderNameIsPresent", New Object() {orderName})
            ' In VB, CType of Nothing to Boolean gives False, so a missing return value reads as
            ' the name not being present instead of raising an error.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Overload that passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub OrderNameIsPresentAsync(ByVal orderName As String)
            Me.OrderNameIsPresentAsync(orderName, Nothing)
        End Sub
        
        Public Overloads Sub OrderNameIsPresentAsync(ByVal orderName As String, ByVal userState As Object)
            ' Stores the existence-check delegate on first use.
            If (Me.OrderNameIsPresentOperationCompleted Is Nothing) Then
                Me.OrderNameIsPresentOperationCompleted = AddressOf Me.OnOrderNameIsPresentOperationCompleted
            End If
            ' Starts the existence check without blocking.
            Me.InvokeAsync("OrderNameIsPresent", New Object() {orderName}, Me.OrderNameIsPresentOperationCompleted, userState)
        End Sub
        
        Private Sub OnOrderNameIsPresentOperationCompleted(ByVal arg As Object)
            ' Raises OrderNameIsPresentCompleted only for subscribers.
            If (Not (Me.OrderNameIsPresentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent OrderNameIsPresentCompleted(Me, New OrderNameIsPresentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking submission of an OrderItem. The call is a Sub, so the response values from
        ''' Invoke are discarded, but the call still waits for the reply and a fault still throws.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NewOrder", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub NewOrder(ByVal orderItem As OrderItem)
            ' The whole OrderItem is the single element of the argument array and is serialized by
            ' the inherited protocol.
            Me.Invoke("NewOrder", New Object() {orderItem})
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState, so completions of several pending NewOrder calls started
        ''' this way cannot be told apart by state.
        ''' </summary>
        Public Overloads Sub NewOrderAsync(ByVal orderItem As OrderItem)
            Me.NewOrderAsync(orderItem, Nothing)
        End Sub
        
    End Class
    
End Namespace
