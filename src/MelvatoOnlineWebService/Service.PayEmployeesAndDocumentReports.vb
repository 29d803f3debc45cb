' Wraps remote SOAP operations for paying an employee and for fetching document and financial
' reports. Each operation comes in a blocking form and an event-based asynchronous form on the
' shared proxy class. The blocking methods pass the operation name and an argument array to the
' base Invoke, then cast the first returned element to the declared type. The Async overloads
' without userState pass Nothing to the full overload. That overload creates a callback delegate
' once, keeps it in a field, and queues the call with InvokeAsync. When the reply arrives, the
' matching On...Completed handler wraps the base InvokeCompletedEventArgs in an operation-specific
' args object and raises the Completed event, but only if a handler is attached.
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
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetPayEmployeeDetailsList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPayEmployeeDetailsList(ByVal employee As String) As PayEmployeeDetailItem()
            ' Invoke finds the SOAP metadata by this name, so the string must match the method's
            ' own name. The array is bound to the parameters by position, and a SOAP fault comes
            ' back as a thrown exception, not as a return value.
            Dim results() As Object = Me.Invoke("GetPayEmployeeDetailsList", New Object() {employee})
            ' Element 0 holds the return value. The array cast can yield Nothing when the reply
            ' carries no items, so callers should test for Nothing before they enumerate it.
            Return CType(results(0),PayEmployeeDetailItem())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetPayEmployeeDetailsListAsync(ByVal employee As String)
            ' With Nothing as userState, the completion event cannot tell this call apart from
            ' other calls started the same way.
            Me.GetPayEmployeeDetailsListAsync(employee, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetPayEmployeeDetailsListAsync(ByVal employee As String, ByVal userState As Object)
            ' The callback delegate is built on first use and kept in a field, so later calls
            ' reuse the same instance instead of allocating a new one each time.
            If (Me.GetPayEmployeeDetailsListOperationCompleted Is Nothing) Then
                Me.GetPayEmployeeDetailsListOperationCompleted = AddressOf Me.OnGetPayEmployeeDetailsListOperationCompleted
            End If
            ' InvokeAsync returns at once. userState is echoed back in the completion event, and a
            ' userState already held by a call still pending on this proxy makes InvokeAsync
            ' throw.
            Me.InvokeAsync("GetPayEmployeeDetailsList", New Object() {employee}, Me.GetPayEmployeeDetailsListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the queued call finishes, on the synchronization context captured when the
        ''' call started, so a UI subscriber can touch its controls directly.
        ''' </summary>
        Private Sub OnGetPayEmployeeDetailsListOperationCompleted(ByVal arg As Object)
            ' GetPayEmployeeDetailsListCompletedEvent is the backing delegate field that Visual
            ' Basic creates for the GetPayEmployeeDetailsListCompleted event. Testing it skips the
            ' cast and the allocation when nobody is listening.
            If (Not (Me.GetPayEmployeeDetailsListCompletedEvent) Is Nothing) Then
                ' The base class hands over its InvokeCompletedEventArgs as Object. That object
                ' carries the raw result array, any error, the cancel flag and the caller's
                ' userState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are forwarded unchanged, so a failed call still raises this
                ' event, and subscribers must check Error before reading the result.
                RaiseEvent GetPayEmployeeDetailsListCompleted(Me, New GetPayEmployeeDetailsListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PayEmployeeSubmit", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub PayEmployeeSubmit(ByVal account As String, ByVal employee As String, ByVal totalAmount As Double, ByVal checkNo As String, ByVal payDate As Date, ByVal payList() As PayEmployeeDetailItem)
            ' Nothing is read back because the operation returns no value. The six values must
            ' stay in the order of the method's parameters, because Invoke binds them by position.
            ' Under the Wrapped style, the parameter names become the element names in the request
            ' body.
            Me.Invoke("PayEmployeeSubmit", New Object() {account, employee, totalAmount, checkNo, payDate, payList})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PayEmployeeSubmitAsync(ByVal account As String, ByVal employee As String, ByVal totalAmount As Double, ByVal checkNo As String, ByVal payDate As Date, ByVal payList() As PayEmployeeDetailItem)
            ' Delegates to the full overload with no userState. A second call made this way while
            ' the first is still pending collides with it.
            Me.PayEmployeeSubmitAsync(account, employee, totalAmount, checkNo, payDate, payList, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PayEmployeeSubmitAsync(ByVal account As String, ByVal employee As String, ByVal totalAmount As Double, ByVal checkNo As String, ByVal payDate As Date, ByVal payList() As PayEmployeeDetailItem, ByVal userState As Object)
            ' Same lazy, one-time delegate setup as the other async operations, and it uses this
            ' operation's own field.
            If (Me.PayEmployeeSubmitOperationCompleted Is Nothing) Then
                Me.PayEmployeeSubmitOperationCompleted = AddressOf Me.OnPayEmployeeSubmitOperationCompleted
            End If
            ' This argument array must list the same values in the same order as the blocking
            ' PayEmployeeSubmit call. totalAmount is sent as given and is not compared with
            ' payList here.
            Me.InvokeAsync("PayEmployeeSubmit", New Object() {account, employee, totalAmount, checkNo, payDate, payList}, Me.PayEmployeeSubmitOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the submit. No typed result exists, so it only reports the
        ''' outcome.
        ''' </summary>
        Private Sub OnPayEmployeeSubmitOperationCompleted(ByVal arg As Object)
            If (Not (Me.PayEmployeeSubmitCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Plain AsyncCompletedEventArgs is enough because the operation returns nothing.
                ' Subscribers learn only the error, the cancel state and their userState.
                RaiseEvent PayEmployeeSubmitCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RepCheck", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RepCheck(ByVal root As String, ByVal docNo As String) As String
            ' Sends root and docNo under the RepCheck action and receives one string. Renaming
            ' either parameter changes the element names on the wire.
            Dim results() As Object = Me.Invoke("RepCheck", New Object() {root, docNo})
            ' CType on a String element gives Nothing when the response value is absent, so
            ' callers expecting text should handle Nothing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub RepCheckAsync(ByVal root As String, ByVal docNo As String)
            ' Forwards with Nothing as userState.
            Me.RepCheckAsync(root, docNo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RepCheckAsync(ByVal root As String, ByVal docNo As String, ByVal userState As Object)
            ' The cached delegate points at OnRepCheckOperationCompleted, which turns the base
            ' args into RepCheckCompletedEventArgs.
            If (Me.RepCheckOperationCompleted Is Nothing) Then
                Me.RepCheckOperationCompleted = AddressOf Me.OnRepCheckOperationCompleted
            End If
            ' The two-element array mirrors the blocking call. Adding a parameter means changing
            ' the signature, this array and the blocking array together.
            Me.InvokeAsync("RepCheck", New Object() {root, docNo}, Me.RepCheckOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises RepCheckCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnRepCheckOperationCompleted(ByVal arg As Object)
            If (Not (Me.RepCheckCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The whole Results array is passed on, and the typed args class reads the string
                ' from it.
                RaiseEvent RepCheckCompleted(Me, New RepCheckCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RepPurchaseOrder", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RepPurchaseOrder(ByVal root As String, ByVal docNo As String) As String
            ' Same two-string request and one-string reply as RepCheck; only the SOAP action and
            ' operation name differ.
            Dim results() As Object = Me.Invoke("RepPurchaseOrder", New Object() {root, docNo})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub RepPurchaseOrderAsync(ByVal root As String, ByVal docNo As String)
            ' Forwards with Nothing as userState.
            Me.RepPurchaseOrderAsync(root, docNo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RepPurchaseOrderAsync(ByVal root As String, ByVal docNo As String, ByVal userState As Object)
            ' One delegate per operation type lets each completion reach its own handler and
            ' event.
            If (Me.RepPurchaseOrderOperationCompleted Is Nothing) Then
                Me.RepPurchaseOrderOperationCompleted = AddressOf Me.OnRepPurchaseOrderOperationCompleted
            End If
            ' root and docNo must stay in this order to match the blocking RepPurchaseOrder
            ' parameters.
            Me.InvokeAsync("RepPurchaseOrder", New Object() {root, docNo}, Me.RepPurchaseOrderOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion for the purchase order report. It is skipped entirely when
        ''' RepPurchaseOrderCompleted has no subscribers.
        ''' </summary>
        Private Sub OnRepPurchaseOrderOperationCompleted(ByVal arg As Object)
            If (Not (Me.RepPurchaseOrderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error is passed through, so the subscriber decides whether the string result can
                ' be read.
                RaiseEvent RepPurchaseOrderCompleted(Me, New RepPurchaseOrderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RepBillingReport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RepBillingReport(ByVal root As String) As String
            ' Takes only root, so the array has a single element, unlike the per-document reports.
            Dim results() As Object = Me.Invoke("RepBillingReport", New Object() {root})
            ' The reply's first element is cast to String and may be Nothing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub RepBillingReportAsync(ByVal root As String)
            ' Forwards with Nothing as userState.
            Me.RepBillingReportAsync(root, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RepBillingReportAsync(ByVal root As String, ByVal userState As Object)
            ' Lazily builds the callback delegate, as the other operations do.
            If (Me.RepBillingReportOperationCompleted Is Nothing) Then
                Me.RepBillingReportOperationCompleted = AddressOf Me.OnRepBillingReportOperationCompleted
            End If
            ' Single-element array matching the one-parameter blocking call.
            Me.InvokeAsync("RepBillingReport", New Object() {root}, Me.RepBillingReportOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion for the billing report.
        ''' </summary>
        Private Sub OnRepBillingReportOperationCompleted(ByVal arg As Object)
            If (Not (Me.RepBillingReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps Results, Error, Cancelled and UserState in
                ' RepBillingReportCompletedEventArgs for the subscriber.
                RaiseEvent RepBillingReportCompleted(Me, New RepBillingReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RepOrder", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RepOrder(ByVal root As String, ByVal docNo As String) As String
            ' Same root and docNo request form as the other per-document reports.
            Dim results() As Object = Me.Invoke("RepOrder", New Object() {root, docNo})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub RepOrderAsync(ByVal root As String, ByVal docNo As String)
            ' Forwards with Nothing as userState.
            Me.RepOrderAsync(root, docNo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RepOrderAsync(ByVal root As String, ByVal docNo As String, ByVal userState As Object)
            ' Caches the RepOrder callback delegate on first use.
            If (Me.RepOrderOperationCompleted Is Nothing) Then
                Me.RepOrderOperationCompleted = AddressOf Me.OnRepOrderOperationCompleted
            End If
            ' The argument order must match RepOrder's parameters.
            Me.InvokeAsync("RepOrder", New Object() {root, docNo}, Me.RepOrderOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion for the order report.
        ''' </summary>
        Private Sub OnRepOrderOperationCompleted(ByVal arg As Object)
            If (Not (Me.RepOrderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises RepOrderCompleted with the raw outcome, errors included.
                RaiseEvent RepOrderCompleted(Me, New RepOrderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RepInvoice", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RepInvoice(ByVal root As String, ByVal docNo As String) As String
            ' Same root and docNo request form as the other per-document reports.
            Dim results() As Object = Me.Invoke("RepInvoice", New Object() {root, docNo})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub RepInvoiceAsync(ByVal root As String, ByVal docNo As String)
            ' Forwards with Nothing as userState.
            Me.RepInvoiceAsync(root, docNo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RepInvoiceAsync(ByVal root As String, ByVal docNo As String, ByVal userState As Object)
            ' Caches the RepInvoice callback delegate on first use.
            If (Me.RepInvoiceOperationCompleted Is Nothing) Then
                Me.RepInvoiceOperationCompleted = AddressOf Me.OnRepInvoiceOperationCompleted
            End If
            ' The argument order must match RepInvoice's parameters.
            Me.InvokeAsync("RepInvoice", New Object() {root, docNo}, Me.RepInvoiceOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion for the invoice report.
        ''' </summary>
        Private Sub OnRepInvoiceOperationCompleted(ByVal arg As Object)
            If (Not (Me.RepInvoiceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises RepInvoiceCompleted with the raw outcome, errors included.
                RaiseEvent RepInvoiceCompleted(Me, New RepInvoiceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RepIncomeStatement", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RepIncomeStatement(ByVal root As String) As String
            ' Report that takes only root, like RepBillingReport.
            Dim results() As Object = Me.Invoke("RepIncomeStatement", New Object() {root})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub RepIncomeStatementAsync(ByVal root As String)
            ' Forwards with Nothing as userState.
            Me.RepIncomeStatementAsync(root, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RepIncomeStatementAsync(ByVal root As String, ByVal userState As Object)
            ' Caches the RepIncomeStatement callback delegate on first use.
            If (Me.RepIncomeStatementOperationCompleted Is Nothing) Then
                Me.RepIncomeStatementOperationCompleted = AddressOf Me.OnRepIncomeStatementOperationCompleted
            End If
            ' Single-element array matching the blocking call.
            Me.InvokeAsync("RepIncomeStatement", New Object() {root}, Me.RepIncomeStatementOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion for the income statement.
        ''' </summary>
        Private Sub OnRepIncomeStatementOperationCompleted(ByVal arg As Object)
            If (Not (Me.RepIncomeStatementCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises RepIncomeStatementCompleted with the raw outcome, errors included.
                RaiseEvent RepIncomeStatementCompleted(Me, New RepIncomeStatementCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LRepIncomeStatement", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LRepIncomeStatement(ByVal root As String, ByVal accountEditUrlFormatString As String) As String
            ' accountEditUrlFormatString is passed through to the service unchanged. Nothing here
            ' formats, fills or checks it; the service decides how it is used.
            Dim results() As Object = Me.Invoke("LRepIncomeStatement", New Object() {root, accountEditUrlFormatString})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LRepIncomeStatementAsync(ByVal root As String, ByVal accountEditUrlFormatString As String)
            ' Forwards with Nothing as userState.
            Me.LRepIncomeStatementAsync(root, accountEditUrlFormatString, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LRepIncomeStatementAsync(ByVal root As String, ByVal accountEditUrlFormatString As String, ByVal userState As Object)
            ' This operation has its own cached delegate field, separate from
            ' RepIncomeStatement's, so the two completions never share a handler.
            If (Me.LRepIncomeStatementOperationCompleted Is Nothing) Then
                Me.LRepIncomeStatementOperationCompleted = AddressOf Me.OnLRepIncomeStatementOperationCompleted
            End If
            ' The format string travels as the second element, after root.
            Me.InvokeAsync("LRepIncomeStatement", New Object() {root, accountEditUrlFormatString}, Me.LRepIncomeStatementOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion for the LRepIncomeStatement operation.
        ''' </summary>
        Private Sub OnLRepIncomeStatementOperationCompleted(ByVal arg As Object)
            If (Not (Me.LRepIncomeStatementCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises LRepIncomeStatementCompleted with the raw outcome, errors included.
                RaiseEvent LRepIncomeStatementCompleted(Me, New LRepIncomeStatementCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RepChartOfAccounts", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RepChartOfAccounts(ByVal root As String) As String
            ' Report that takes only root.
            Dim results() As Object = Me.Invoke("RepChartOfAccounts", New Object() {root})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub RepChartOfAccountsAsync(ByVal root As String)
            ' Forwards with Nothing as userState.
            Me.RepChartOfAccountsAsync(root, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RepChartOfAccountsAsync(ByVal root As String, ByVal userState As Object)
            ' Caches the RepChartOfAccounts callback delegate on first use.
            If (Me.RepChartOfAccountsOperationCompleted Is Nothing) Then
                Me.RepChartOfAccountsOperationCompleted = AddressOf Me.OnRepChartOfAccountsOperationCompleted
            End If
            ' Single-element array matching the blocking call.
            Me.InvokeAsync("RepChartOfAccounts", New Object() {root}, Me.RepChartOfAccountsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion for the chart of accounts.
        ''' </summary>
        Private Sub OnRepChartOfAccountsOperationCompleted(ByVal arg As Object)
            If (Not (Me.RepChartOfAccountsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises RepChartOfAccountsCompleted with the raw outcome, errors included.
                RaiseEvent RepChartOfAccountsCompleted(Me, New RepChartOfAccountsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LRepChartOfAccounts", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LRepChartOfAccounts(ByVal root As String, ByVal accountRegisterUrlFormatString As String) As String
            ' accountRegisterUrlFormatString is sent unchanged as the second argument, and the
            ' reply's first element is returned as the report string.
            Dim results() As Object = Me.Invoke("LRepChartOfAccounts", New Object() {root, accountRegisterUrlFormatString})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LRepChartOfAccountsAsync(ByVal root As String, ByVal accountRegisterUrlFormatString As String)
            ' Forwards to the three-argument overload with Nothing as userState, like every other
            ' short async overload.
            Me.LRepChartOfAccountsAsync(root, accountRegisterUrlFormatString, Nothing)
        End Sub
        
    End Class
    
End Namespace
