' Client-side SOAP proxy calls for adjustments, opening balances, bank reconciliation items and
' filtered transaction lists, each sent to a remote service through the inherited
' SoapHttpClientProtocol plumbing. Each operation comes as a blocking method built on Invoke, plus
' Async overloads that call InvokeAsync and finish in a private completion handler. That handler
' turns the InvokeCompletedEventArgs into a public Completed event, but only when a handler is
' attached. The per-operation callback delegate is created lazily on the first async call and
' reused by every later call on the same proxy instance. Option Strict Off allows implicit late
' binding, although the result conversions below use explicit CType.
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
        Public Overloads Sub NewAdjustmentAsync(ByVal adjustmentItem As AdjustmentItem, ByVal userState As Object)
            ' The callback delegate is created only on the first async call, so later calls on
            ' this proxy reuse the same delegate instance.
            If (Me.NewAdjustmentOperationCompleted Is Nothing) Then
                Me.NewAdjustmentOperationCompleted = AddressOf Me.OnNewAdjustmentOperationCompleted
            End If
            ' InvokeAsync finds the SOAP metadata of the method named by the string, serializes
            ' the array positionally, and later calls the stored delegate with an
            ' InvokeCompletedEventArgs; userState travels through unchanged.
            Me.InvokeAsync("NewAdjustment", New Object() {adjustmentItem}, Me.NewAdjustmentOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the NewAdjustment request finishes and forwards the outcome to subscribers of
        ''' NewAdjustmentCompleted.
        ''' </summary>
        Private Overloads Sub OnNewAdjustmentOperationCompleted(ByVal arg As Object)
            ' NewAdjustmentCompletedEvent is the hidden backing field that Visual Basic creates
            ' for the event, so Nothing here means no handler is attached and the outcome,
            ' including any error, is dropped.
            If (Not (Me.NewAdjustmentCompletedEvent) Is Nothing) Then
                ' InvokeAsync always passes InvokeCompletedEventArgs to its callback, so this cast
                ' matches what the base class delivers.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Plain AsyncCompletedEventArgs carries only error, cancel flag and user state,
                ' because this operation returns no value to expose.
                RaiseEvent NewAdjustmentCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetAdjustment", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SetAdjustment(ByVal adjustmentItem As AdjustmentItem)
            ' Blocks until the server replies; any result array that Invoke returns is ignored,
            ' and a SOAP fault surfaces as an exception thrown to the caller.
            Me.Invoke("SetAdjustment", New Object() {adjustmentItem})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetAdjustmentAsync(ByVal adjustmentItem As AdjustmentItem)
            ' Convenience overload: passes Nothing as userState, so the completed event cannot
            ' tell this call apart from others by its state object.
            Me.SetAdjustmentAsync(adjustmentItem, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetAdjustmentAsync(ByVal adjustmentItem As AdjustmentItem, ByVal userState As Object)
            ' Same lazy one-time binding of the completion callback as the other async operations.
            If (Me.SetAdjustmentOperationCompleted Is Nothing) Then
                Me.SetAdjustmentOperationCompleted = AddressOf Me.OnSetAdjustmentOperationCompleted
            End If
            ' The adjustmentItem is the only element of the parameter array, matching the single
            ' parameter of SetAdjustment.
            Me.InvokeAsync("SetAdjustment", New Object() {adjustmentItem}, Me.SetAdjustmentOperationCompleted, userState)
        End Sub
        
        Private Overloads Sub OnSetAdjustmentOperationCompleted(ByVal arg As Object)
            ' Skips raising the event when nobody subscribed to SetAdjustmentCompleted, so
            ' failures of unobserved calls go unreported.
            If (Not (Me.SetAdjustmentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' No return data exists for SetAdjustment, so only status fields are forwarded.
                RaiseEvent SetAdjustmentCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RemoveAdjustment", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RemoveAdjustment(ByVal adjustmentName As String) As Object
            ' Invoke returns an object array built from the SOAP response; with the wrapped
            ' parameter style the return value sits at index 0.
            Dim results() As Object = Me.Invoke("RemoveAdjustment", New Object() {adjustmentName})
            ' Returned as a bare Object with no conversion, so callers must cast it themselves; a
            ' missing value arrives as Nothing.
            Return results(0)
        End Function
        
        '''<remarks/>
        Public Overloads Sub RemoveAdjustmentAsync(ByVal adjustmentName As String)
            ' Delegates to the two-argument overload with a Nothing user state.
            Me.RemoveAdjustmentAsync(adjustmentName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RemoveAdjustmentAsync(ByVal adjustmentName As String, ByVal userState As Object)
            ' Binds OnRemoveAdjustmentOperationCompleted once and keeps it in the delegate field
            ' for every later call.
            If (Me.RemoveAdjustmentOperationCompleted Is Nothing) Then
                Me.RemoveAdjustmentOperationCompleted = AddressOf Me.OnRemoveAdjustmentOperationCompleted
            End If
            ' The name string is the sole parameter; its position in the array must match the
            ' parameter order of RemoveAdjustment.
            Me.InvokeAsync("RemoveAdjustment", New Object() {adjustmentName}, Me.RemoveAdjustmentOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the asynchronous RemoveAdjustment call.
        ''' </summary>
        Private Overloads Sub OnRemoveAdjustmentOperationCompleted(ByVal arg As Object)
            If (Not (Me.RemoveAdjustmentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Unlike the void operations, this passes invokeArgs.Results into
                ' RemoveAdjustmentCompletedEventArgs so subscribers can reach the value the server
                ' returned.
                RaiseEvent RemoveAdjustmentCompleted(Me, New RemoveAdjustmentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PostAdjustment", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub PostAdjustment(ByVal id As String, ByVal value As Double, ByVal accountID As String)
            ' The array order id, value, accountID must mirror the method signature, for example
            ' PostAdjustment("A1", 25.5, "ACC") sends {"A1", 25.5, "ACC"}; the Double is boxed
            ' into the Object array.
            Me.Invoke("PostAdjustment", New Object() {id, value, accountID})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PostAdjustmentAsync(ByVal id As String, ByVal value As Double, ByVal accountID As String)
            ' Forwards the three values with a Nothing user state.
            Me.PostAdjustmentAsync(id, value, accountID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PostAdjustmentAsync(ByVal id As String, ByVal value As Double, ByVal accountID As String, ByVal userState As Object)
            ' Lazily creates and caches the PostAdjustment completion delegate on first use.
            If (Me.PostAdjustmentOperationCompleted Is Nothing) Then
                Me.PostAdjustmentOperationCompleted = AddressOf Me.OnPostAdjustmentOperationCompleted
            End If
            ' Reorders nothing: the three arguments go in the same order as the synchronous call
            ' so both paths serialize identically.
            Me.InvokeAsync("PostAdjustment", New Object() {id, value, accountID}, Me.PostAdjustmentOperationCompleted, userState)
        End Sub
        
        Private Overloads Sub OnPostAdjustmentOperationCompleted(ByVal arg As Object)
            If (Not (Me.PostAdjustmentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' PostAdjustment returns nothing, so only error, cancel flag and user state are
                ' reported.
                RaiseEvent PostAdjustmentCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetOpBalances", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetOpBalances() As AccountItem()
            ' New Object(-1) {} is an array with upper bound -1, meaning zero elements, because
            ' GetOpBalances takes no parameters.
            Dim results() As Object = Me.Invoke("GetOpBalances", New Object(-1) {})
            ' CType converts the first result to an AccountItem array; if the server returned no
            ' value, results(0) is Nothing and so is the returned array.
            Return CType(results(0),AccountItem())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetOpBalancesAsync()
            ' Parameterless overload that supplies a Nothing user state.
            Me.GetOpBalancesAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetOpBalancesAsync(ByVal userState As Object)
            ' The GetOpBalances callback delegate is created once and then reused.
            If (Me.GetOpBalancesOperationCompleted Is Nothing) Then
                Me.GetOpBalancesOperationCompleted = AddressOf Me.OnGetOpBalancesOperationCompleted
            End If
            ' Sends an empty parameter array, the same shape as the synchronous call.
            Me.InvokeAsync("GetOpBalances", New Object(-1) {}, Me.GetOpBalancesOperationCompleted, userState)
        End Sub
        
        Private Overloads Sub OnGetOpBalancesOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetOpBalancesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Hands the raw Results array to GetOpBalancesCompletedEventArgs, which carries
                ' the returned account items to subscribers.
                RaiseEvent GetOpBalancesCompleted(Me, New GetOpBalancesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetOpBalances", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SetOpBalances(ByVal accountName As String, ByVal openingBalance As Double)
            ' Sends the account name and the Double opening balance in declaration order; nothing
            ' comes back apart from a possible exception.
            Me.Invoke("SetOpBalances", New Object() {accountName, openingBalance})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetOpBalancesAsync(ByVal accountName As String, ByVal openingBalance As Double)
            ' Passes Nothing as user state to the full overload.
            Me.SetOpBalancesAsync(accountName, openingBalance, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetOpBalancesAsync(ByVal accountName As String, ByVal openingBalance As Double, ByVal userState As Object)
            ' One-time creation of the SetOpBalances completion callback.
            If (Me.SetOpBalancesOperationCompleted Is Nothing) Then
                Me.SetOpBalancesOperationCompleted = AddressOf Me.OnSetOpBalancesOperationCompleted
            End If
            ' Same two-element array as the synchronous SetOpBalances, so both routes produce the
            ' same request body.
            Me.InvokeAsync("SetOpBalances", New Object() {accountName, openingBalance}, Me.SetOpBalancesOperationCompleted, userState)
        End Sub
        
        Private Overloads Sub OnSetOpBalancesOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetOpBalancesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Status-only event, because SetOpBalances has no result to forward.
                RaiseEvent SetOpBalancesCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetBankRecCredits", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetBankRecCredits(ByVal accountName As String) As BankReconcilationItem()
            ' Requests the credit-side reconciliation items for one account name, passed as the
            ' only parameter.
            Dim results() As Object = Me.Invoke("GetBankRecCredits", New Object() {accountName})
            ' The first result element becomes a BankReconcilationItem array, or Nothing if the
            ' response held no value.
            Return CType(results(0),BankReconcilationItem())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetBankRecCreditsAsync(ByVal accountName As String)
            ' Overload without user state, forwarding Nothing.
            Me.GetBankRecCreditsAsync(accountName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetBankRecCreditsAsync(ByVal accountName As String, ByVal userState As Object)
            ' Caches the completion delegate for GetBankRecCredits on first use.
            If (Me.GetBankRecCreditsOperationCompleted Is Nothing) Then
                Me.GetBankRecCreditsOperationCompleted = AddressOf Me.OnGetBankRecCreditsOperationCompleted
            End If
            ' The account name is sent as the single array element, as in the synchronous call.
            Me.InvokeAsync("GetBankRecCredits", New Object() {accountName}, Me.GetBankRecCreditsOperationCompleted, userState)
        End Sub
        
        Private Overloads Sub OnGetBankRecCreditsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetBankRecCreditsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes Results through GetBankRecCreditsCompletedEventArgs so subscribers
                ' receive the credit items.
                RaiseEvent GetBankRecCreditsCompleted(Me, New GetBankRecCreditsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetBankRecDebits", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetBankRecDebits(ByVal accountName As String) As BankReconcilationItem()
            ' Mirrors GetBankRecCredits in shape and argument but names the GetBankRecDebits
            ' operation, so the two calls differ only in which server operation runs.
            Dim results() As Object = Me.Invoke("GetBankRecDebits", New Object() {accountName})
            ' Same conversion as the credits call: index 0 cast to a BankReconcilationItem array.
            Return CType(results(0),BankReconcilationItem())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetBankRecDebitsAsync(ByVal accountName As String)
            ' Forwards accountName with a Nothing user state.
            Me.GetBankRecDebitsAsync(accountName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetBankRecDebitsAsync(ByVal accountName As String, ByVal userState As Object)
            ' Lazily binds OnGetBankRecDebitsOperationCompleted for reuse by all later debit
            ' calls.
            If (Me.GetBankRecDebitsOperationCompleted Is Nothing) Then
                Me.GetBankRecDebitsOperationCompleted = AddressOf Me.OnGetBankRecDebitsOperationCompleted
            End If
            ' A single-element array holding accountName, matching the operation signature.
            Me.InvokeAsync("GetBankRecDebits", New Object() {accountName}, Me.GetBankRecDebitsOperationCompleted, userState)
        End Sub
        
        Private Overloads Sub OnGetBankRecDebitsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetBankRecDebitsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results are wrapped in GetBankRecDebitsCompletedEventArgs for subscribers to
                ' read the debit items.
                RaiseEvent GetBankRecDebitsCompleted(Me, New GetBankRecDebitsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateBankRec", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UpdateBankRec(ByVal ref As String, ByVal itemType As String)
            ' Sends ref and itemType as strings in that order; the server result is not read, so
            ' success is signalled only by the absence of an exception.
            Me.Invoke("UpdateBankRec", New Object() {ref, itemType})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateBankRecAsync(ByVal ref As String, ByVal itemType As String)
            ' Supplies a Nothing user state to the three-argument overload.
            Me.UpdateBankRecAsync(ref, itemType, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateBankRecAsync(ByVal ref As String, ByVal itemType As String, ByVal userState As Object)
            ' Creates the UpdateBankRec completion delegate on the first asynchronous call only.
            If (Me.UpdateBankRecOperationCompleted Is Nothing) Then
                Me.UpdateBankRecOperationCompleted = AddressOf Me.OnUpdateBankRecOperationCompleted
            End If
            ' Argument order ref then itemType must stay aligned with UpdateBankRec, because
            ' Invoke matches array entries to parameters by position.
            Me.InvokeAsync("UpdateBankRec", New Object() {ref, itemType}, Me.UpdateBankRecOperationCompleted, userState)
        End Sub
        
        Private Overloads Sub OnUpdateBankRecOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateBankRecCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Status-only completion event for the void UpdateBankRec operation.
                RaiseEvent UpdateBankRecCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FindTransactionGeneralGetTransfersList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FindTransactionGeneralGetTransfersList(ByVal txtAccount As String, ByVal sqlAmount As String, ByVal sqlDate1 As String, ByVal sqlDate2 As String, ByVal sqlMemo As String) As TransferItem()
            ' All five filters, including amount and date bounds, travel as strings in the order
            ' shown; swapping two array entries would silently send a value as the wrong filter.
            Dim results() As Object = Me.Invoke("FindTransactionGeneralGetTransfersList", New Object() {txtAccount, sqlAmount, sqlDate1, sqlDate2, sqlMemo})
            ' The first result element is converted to a TransferItem array, Nothing when no value
            ' came back.
            Return CType(results(0),TransferItem())
        End Function
        
        '''<remarks/>
        Public Overloads Sub FindTransactionGeneralGetTransfersListAsync(ByVal txtAccount As String, ByVal sqlAmount As String, ByVal sqlDate1 As String, ByVal sqlDate2 As String, ByVal sqlMemo As String)
            ' Forwards all five filters plus a Nothing user state.
            Me.FindTransactionGeneralGetTransfersListAsync(txtAccount, sqlAmount, sqlDate1, sqlDate2, sqlMemo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub FindTransactionGeneralGetTransfersListAsync(ByVal txtAccount As String, ByVal sqlAmount As String, ByVal sqlDate1 As String, ByVal sqlDate2 As String, ByVal sqlMemo As String, ByVal userState As Object)
            ' One-time binding of the transfer-list completion callback.
            If (Me.FindTransactionGeneralGetTransfersListOperationCompleted Is Nothing) Then
                Me.FindTransactionGeneralGetTransfersListOperationCompleted = AddressOf Me.OnFindTransactionGeneralGetTransfersListOperationCompleted
            End If
            ' Identical five-element array to the synchronous search so both paths filter the same
            ' way.
            Me.InvokeAsync("FindTransactionGeneralGetTransfersList", New Object() {txtAccount, sqlAmount, sqlDate1, sqlDate2, sqlMemo}, Me.FindTransactionGeneralGetTransfersListOperationCompleted, userState)
        End Sub
        
        Private Overloads Sub OnFindTransactionGeneralGetTransfersListOperationCompleted(ByVal arg As Object)
            If (Not (Me.FindTransactionGeneralGetTransfersListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results go into FindTransactionGeneralGetTransfersListCompletedEventArgs, which
                ' exposes the transfer list to subscribers.
                RaiseEvent FindTransactionGeneralGetTransfersListCompleted(Me, New FindTransactionGeneralGetTransfersListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FindTransactionGeneralGetAdjustmentsList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FindTransactionGeneralGetAdjustmentsList(ByVal txtAccount As String, ByVal sqlAmount As String, ByVal sqlDate1 As String, ByVal sqlDate2 As String, ByVal sqlMemo As String, ByVal txtItem As String) As AdjustmentItem()
            ' Same filter order as the transfer search with txtItem appended as the sixth element,
            ' giving a six-entry array.
            Dim results() As Object = Me.Invoke("FindTransactionGeneralGetAdjustmentsList", New Object() {txtAccount, sqlAmount, sqlDate1, sqlDate2, sqlMemo, txtItem})
            ' Converts index 0 to an AdjustmentItem array.
            Return CType(results(0),AdjustmentItem())
        End Function
        
        '''<remarks/>
        Public Overloads Sub FindTransactionGeneralGetAdjustmentsListAsync(ByVal txtAccount As String, ByVal sqlAmount As String, ByVal sqlDate1 As String, ByVal sqlDate2 As String, ByVal sqlMemo As String, ByVal txtItem As String)
            ' Adds a Nothing user state after the six filter strings.
            Me.FindTransactionGeneralGetAdjustmentsListAsync(txtAccount, sqlAmount, sqlDate1, sqlDate2, sqlMemo, txtItem, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub FindTransactionGeneralGetAdjustmentsListAsync(ByVal txtAccount As String, ByVal sqlAmount As String, ByVal sqlDate1 As String, ByVal sqlDate2 As String, ByVal sqlMemo As String, ByVal txtItem As String, ByVal userState As Object)
            ' Lazily creates the adjustment-list completion delegate.
            If (Me.FindTransactionGeneralGetAdjustmentsListOperationCompleted Is Nothing) Then
                Me.FindTransactionGeneralGetAdjustmentsListOperationCompleted = AddressOf Me.OnFindTransactionGeneralGetAdjustmentsListOperationCompleted
            End If
            ' Six-element array kept in the same order as the synchronous call.
            Me.InvokeAsync("FindTransactionGeneralGetAdjustmentsList", New Object() {txtAccount, sqlAmount, sqlDate1, sqlDate2, sqlMemo, txtItem}, Me.FindTransactionGeneralGetAdjustmentsListOperationCompleted, userState)
        End Sub
        
        Private Overloads Sub OnFindTransactionGeneralGetAdjustmentsListOperationCompleted(ByVal arg As Object)
            If (Not (Me.FindTransactionGeneralGetAdjustmentsListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes Results to FindTransactionGeneralGetAdjustmentsListCompletedEventArgs so
                ' subscribers can read the adjustment items.
                RaiseEvent FindTransactionGeneralGetAdjustmentsListCompleted(Me, New FindTransactionGeneralGetAdjustmentsListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FindTransactionGeneralGetJournalEntriesList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FindTransactionGeneralGetJournalEntriesList(ByVal sqlDate1 As String, ByVal sqlDate2 As String) As JournalEntryItem()
            ' Takes only the two date bounds, so the request array has exactly two elements,
            ' sqlDate1 first.
            Dim results() As Object = Me.Invoke("FindTransactionGeneralGetJournalEntriesList", New Object() {sqlDate1, sqlDate2})
            ' The first result element is converted to a JournalEntryItem array.
            Return CType(results(0),JournalEntryItem())
        End Function
        
        '''<remarks/>
        Public Overloads Sub FindTransactionGeneralGetJournalEntriesListAsync(ByVal sqlDate1 As String, ByVal sqlDate2 As String)
            ' Forwards both dates with a Nothing user state.
            Me.FindTransactionGeneralGetJournalEntriesListAsync(sqlDate1, sqlDate2, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub FindTransactionGeneralGetJournalEntriesListAsync(ByVal sqlDate1 As String, ByVal sqlDate2 As String, ByVal userState As Object)
            ' Binds the journal-entry completion callback once and caches it.
            If (Me.FindTransactionGeneralGetJournalEntriesListOperationCompleted Is Nothing) Then
                Me.FindTransactionGeneralGetJournalEntriesListOperationCompleted = AddressOf Me.OnFindTransactionGeneralGetJournalEntriesListOperationCompleted
            End If
            ' Two-element date array, same order as the synchronous call.
            Me.InvokeAsync("FindTransactionGeneralGetJournalEntriesList", New Object() {sqlDate1, sqlDate2}, Me.FindTransactionGeneralGetJournalEntriesListOperationCompleted, userState)
        End Sub
        
        Private Overloads Sub OnFindTransactionGeneralGetJournalEntriesListOperationCompleted(ByVal arg As Object)
            If (Not (Me.FindTransactionGeneralGetJournalEntriesListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results flow into FindTransactionGeneralGetJournalEntriesListCompletedEventArgs
                ' for subscribers.
                RaiseEvent FindTransactionGeneralGetJournalEntriesListCompleted(Me, New FindTransactionGeneralGetJournalEntriesListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FindTransactionGeneralGetTimeTracksList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FindTransactionGeneralGetTimeTracksList(ByVal txtClass As String, ByVal sqlDate1 As String, ByVal sqlDate2 As String, ByVal sqlMemo As String) As TimeTrackItem()
            ' Filters by txtClass, date range and memo rather than by account, sending four
            ' strings in this order.
            Dim results() As Object = Me.Invoke("FindTransactionGeneralGetTimeTracksList", New Object() {txtClass, sqlDate1, sqlDate2, sqlMemo})
            ' Converts the first result to a TimeTrackItem array.
            Return CType(results(0),TimeTrackItem())
        End Function
        
        '''<remarks/>
        Public Overloads Sub FindTransactionGeneralGetTimeTracksListAsync(ByVal txtClass As String, ByVal sqlDate1 As String, ByVal sqlDate2 As String, ByVal sqlMemo As String)
            ' Supplies a Nothing user state after the four filters.
            Me.FindTransactionGeneralGetTimeTracksListAsync(txtClass, sqlDate1, sqlDate2, sqlMemo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub FindTransactionGeneralGetTimeTracksListAsync(ByVal txtClass As String, ByVal sqlDate1 As String, ByVal sqlDate2 As String, ByVal sqlMemo As String, ByVal userState As Object)
            ' One-time creation of the time-track completion delegate.
            If (Me.FindTransactionGeneralGetTimeTracksListOperationCompleted Is Nothing) Then
                Me.FindTransactionGeneralGetTimeTracksListOperationCompleted = AddressOf Me.OnFindTransactionGeneralGetTimeTracksListOperationCompleted
            End If
            ' Four-element array matching the synchronous time-track search.
            Me.InvokeAsync("FindTransactionGeneralGetTimeTracksList", New Object() {txtClass, sqlDate1, sqlDate2, sqlMemo}, Me.FindTransactionGeneralGetTimeTracksListOperationCompleted, userState)
        End Sub
        
        Private Overloads Sub OnFindTransactionGeneralGetTimeTracksListOperationCompleted(ByVal arg As Object)
            If (Not (Me.FindTransactionGeneralGetTimeTracksListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results are wrapped in FindTransactionGeneralGetTimeTracksListCompletedEventArgs
                ' for subscribers.
                RaiseEvent FindTransactionGeneralGetTimeTracksListCompleted(Me, New FindTransactionGeneralGetTimeTracksListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FindTransactionGeneralGetInvoicesList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FindTransactionGeneralGetInvoicesList(ByVal txtClass As String, ByVal sqlAmount As String, ByVal sqlDate1 As String, ByVal sqlDate2 As String, ByVal sqlMemo As String, ByVal txtItem As String, ByVal sqlNum1 As String, ByVal sqlNum2 As String, ByVal sqlClear As String) As InvoiceItem()
            ' The widest search here: nine string filters, including two number bounds and a clear
            ' flag, sent positionally in this exact order.
            Dim results() As Object = Me.Invoke("FindTransactionGeneralGetInvoicesList", New Object() {txtClass, sqlAmount, sqlDate1, sqlDate2, sqlMemo, txtItem, sqlNum1, sqlNum2, sqlClear})
            ' Converts index 0 of the results into an InvoiceItem array.
            Return CType(results(0),InvoiceItem())
        End Function
        
        '''<remarks/>
        Public Overloads Sub FindTransactionGeneralGetInvoicesListAsync(ByVal txtClass As String, ByVal sqlAmount As String, ByVal sqlDate1 As String, ByVal sqlDate2 As String, ByVal sqlMemo As String, ByVal txtItem As String, ByVal sqlNum1 As String, ByVal sqlNum2 As String, ByVal sqlClear As String)
            ' Passes all nine filters on with a Nothing user state.
            Me.FindTransactionGeneralGetInvoicesListAsync(txtClass, sqlAmount, sqlDate1, sqlDate2, sqlMemo, txtItem, sqlNum1, sqlNum2, sqlClear, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub FindTransactionGeneralGetInvoicesListAsync(ByVal txtClass As String, ByVal sqlAmount As String, ByVal sqlDate1 As String, ByVal sqlDate2 As String, ByVal sqlMemo As String, ByVal txtItem As String, ByVal sqlNum1 As String, ByVal sqlNum2 As String, ByVal sqlClear As String, ByVal userState As Object)
            ' Lazily binds the invoice-list completion delegate; no handler method for it appears
            ' in this class.
            If (Me.FindTransactionGeneralGetInvoicesListOperationCompleted Is Nothing) Then
                Me.FindTransactionGeneralGetInvoicesListOperationCompleted = AddressOf Me.OnFindTransactionGeneralGetInvoicesListOperationCompleted
            End If
            ' Nine-element array in the same order as the synchronous invoice search, with
            ' userState passed through to the completion callback.
            Me.InvokeAsync("FindTransactionGeneralGetInvoicesList", New Object() {txtClass, sqlAmount, sqlDate1, sqlDate2, sqlMemo, txtItem, sqlNum1, sqlNum2, sqlClear}, Me.FindTransactionGeneralGetInvoicesListOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
