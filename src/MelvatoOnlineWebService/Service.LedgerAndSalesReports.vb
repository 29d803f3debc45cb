' Client-side calls for a set of ledger, check, aging, receivable and sales report operations on a
' SOAP web service, added to the partial Service class that derives from SoapHttpClientProtocol.
' Each operation follows one shape: a synchronous function sends its arguments through Invoke and
' casts the first returned element to String. Its Async overloads send the same arguments through
' InvokeAsync and report back later through a private completion handler that raises a typed
' Completed event. The short Async overload forwards Nothing as the user state to the long one.
' Per-operation delegate fields are filled on the first asynchronous call and reused by every
' later call on the same instance.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace MelvatoOnlineWebService

    Partial Public Class Service
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        ''' <summary>
        ''' Queues the request and returns at once, so the report reaches the caller only through
        ''' LRepChartOfAccountsCompleted; subscribe before calling. userState travels untouched to
        ''' the handler as UserState, which lets a caller tell overlapping requests apart.
        ''' </summary>
        Public Overloads Sub LRepChartOfAccountsAsync(ByVal root As String, ByVal accountRegisterUrlFormatString As String, ByVal userState As Object)
            ' The delegate is created only while the field is Nothing, so the first asynchronous
            ' call for this operation builds it and each later call reuses the same instance
            ' instead of allocating a new callback.
            If (Me.LRepChartOfAccountsOperationCompleted Is Nothing) Then
                Me.LRepChartOfAccountsOperationCompleted = AddressOf Me.OnLRepChartOfAccountsOperationCompleted
            End If
            ' InvokeAsync finds the web method by this name among the SOAP methods declared on the
            ' class, so the string must match that method's .NET name exactly. The argument array
            ' must follow that method's parameter order: root first, then
            ' accountRegisterUrlFormatString.
            Me.InvokeAsync("LRepChartOfAccounts", New Object() {root, accountRegisterUrlFormatString}, Me.LRepChartOfAccountsOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Runs when InvokeAsync finishes. arg holds an InvokeCompletedEventArgs; on success its
        ''' Results(0) is the returned string, and on a fault or cancellation Error or Cancelled is
        ''' set instead.
        ''' </summary>
        Private Sub OnLRepChartOfAccountsOperationCompleted(ByVal arg As Object)
            ' VB exposes the event's delegate as the hidden LRepChartOfAccountsCompletedEvent
            ' field. Testing it for Nothing skips the cast and the allocation of event arguments
            ' when no handler is attached, so the result of an unobserved call is simply dropped.
            If (Not (Me.LRepChartOfAccountsCompletedEvent) Is Nothing) Then
                ' CType is a direct cast here and throws InvalidCastException if arg is of any
                ' other type.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' All four values are copied into the operation-specific args type so subscribers
                ' get a typed event. The error is passed along as a value rather than thrown at
                ' this point.
                RaiseEvent LRepChartOfAccountsCompleted(Me, New LRepChartOfAccountsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' The first argument is sent as the SOAPAction header. The two namespace settings give the
        ''' XML namespace of the request and response wrapper elements. Literal use sends plain XML
        ''' without SOAP encoding, and Wrapped style nests the parameters in one element named after
        ''' the operation. These settings must agree with the service's description, or the server
        ''' will not recognise the message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RepGeneralLedger", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function RepGeneralLedger(ByVal root As String) As String
            ' Invoke blocks until the response arrives and returns the return value followed by
            ' any out values, so element 0 is the report string. A SOAP fault from the server
            ' surfaces here as a SoapException rather than as a return value.
            Dim results() As Object = Me.Invoke("RepGeneralLedger", New Object() {root})
            ' If the response carries no value, CType yields Nothing rather than an empty string,
            ' so callers should expect Nothing. A non-string element would throw
            ' InvalidCastException.
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Convenience overload that passes Nothing as userState, so handlers of
        ''' RepGeneralLedgerCompleted cannot tell apart calls started this way.
        ''' </summary>
        Public Overloads Sub RepGeneralLedgerAsync(ByVal root As String)
            Me.RepGeneralLedgerAsync(root, Nothing)
        End Sub

        Public Overloads Sub RepGeneralLedgerAsync(ByVal root As String, ByVal userState As Object)
            ' Each operation has its own cached delegate field. Completions of RepGeneralLedger
            ' therefore never reach another operation's handler, even while several calls run at
            ' once.
            If (Me.RepGeneralLedgerOperationCompleted Is Nothing) Then
                Me.RepGeneralLedgerOperationCompleted = AddressOf Me.OnRepGeneralLedgerOperationCompleted
            End If
            ' Unlike Invoke, this does not block. The cached delegate passed as the callback is
            ' what routes the finished call to OnRepGeneralLedgerOperationCompleted.
            Me.InvokeAsync("RepGeneralLedger", New Object() {root}, Me.RepGeneralLedgerOperationCompleted, userState)
        End Sub

        Private Sub OnRepGeneralLedgerOperationCompleted(ByVal arg As Object)
            ' With no subscriber to RepGeneralLedgerCompleted, the finished call is ignored,
            ' including any error it carried.
            If (Not (Me.RepGeneralLedgerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is copied even when Error is set, so the typed args always receive all
                ' four values from the same completion.
                RaiseEvent RepGeneralLedgerCompleted(Me, New RepGeneralLedgerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Same binding settings as the single-argument operations, but the wrapper element also
        ''' carries jeEditUrlFormatString as a second child element after root.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LRepGeneralLedger", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function LRepGeneralLedger(ByVal root As String, ByVal jeEditUrlFormatString As String) As String
            ' Values are matched to this function's parameters by position. Both are String, so
            ' swapping them at a call site compiles but sends each value under the other
            ' parameter's element name.
            Dim results() As Object = Me.Invoke("LRepGeneralLedger", New Object() {root, jeEditUrlFormatString})
            Return CType(results(0), String)
        End Function

        Public Overloads Sub LRepGeneralLedgerAsync(ByVal root As String, ByVal jeEditUrlFormatString As String)
            ' Forwards to the three-argument overload with Nothing as userState.
            Me.LRepGeneralLedgerAsync(root, jeEditUrlFormatString, Nothing)
        End Sub

        Public Overloads Sub LRepGeneralLedgerAsync(ByVal root As String, ByVal jeEditUrlFormatString As String, ByVal userState As Object)
            If (Me.LRepGeneralLedgerOperationCompleted Is Nothing) Then
                Me.LRepGeneralLedgerOperationCompleted = AddressOf Me.OnLRepGeneralLedgerOperationCompleted
            End If
            ' The array repeats the synchronous call's order, root then jeEditUrlFormatString,
            ' because both paths use the same method metadata to serialize the arguments.
            Me.InvokeAsync("LRepGeneralLedger", New Object() {root, jeEditUrlFormatString}, Me.LRepGeneralLedgerOperationCompleted, userState)
        End Sub

        Private Sub OnLRepGeneralLedgerOperationCompleted(ByVal arg As Object)
            ' Same guard as the other handlers: no subscriber means no cast, no args object and no
            ' event.
            If (Not (Me.LRepGeneralLedgerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LRepGeneralLedgerCompleted(Me, New LRepGeneralLedgerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Takes only root, like RepGeneralLedger, and differs from it on the wire only by its
        ''' SOAPAction value and the name of the wrapper element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RepGeneralLedgerDate", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function RepGeneralLedgerDate(ByVal root As String) As String
            ' For a response whose result element holds one report string, results has one element
            ' and results(0) is that string; the next line returns it unchanged.
            Dim results() As Object = Me.Invoke("RepGeneralLedgerDate", New Object() {root})
            Return CType(results(0), String)
        End Function

        Public Overloads Sub RepGeneralLedgerDateAsync(ByVal root As String)
            ' Passes Nothing as userState to the two-argument overload.
            Me.RepGeneralLedgerDateAsync(root, Nothing)
        End Sub

        Public Overloads Sub RepGeneralLedgerDateAsync(ByVal root As String, ByVal userState As Object)
            ' The delegate field for this operation is set on the first asynchronous call and kept
            ' for the life of the instance.
            If (Me.RepGeneralLedgerDateOperationCompleted Is Nothing) Then
                Me.RepGeneralLedgerDateOperationCompleted = AddressOf Me.OnRepGeneralLedgerDateOperationCompleted
            End If
            Me.InvokeAsync("RepGeneralLedgerDate", New Object() {root}, Me.RepGeneralLedgerDateOperationCompleted, userState)
        End Sub

        Private Sub OnRepGeneralLedgerDateOperationCompleted(ByVal arg As Object)
            If (Not (Me.RepGeneralLedgerDateCompletedEvent) Is Nothing) Then
                ' The cast assumes the protocol's completion path supplies an
                ' InvokeCompletedEventArgs, as the other handlers in this class do.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RepGeneralLedgerDateCompleted(Me, New RepGeneralLedgerDateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Single-argument operation with the same binding settings as the others; only the action
        ''' and element name change.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RepCheckRegister", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function RepCheckRegister(ByVal root As String) As String
            ' Blocks the calling thread for the whole round trip, so on a UI thread the
            ' asynchronous overloads below keep the interface responsive.
            Dim results() As Object = Me.Invoke("RepCheckRegister", New Object() {root})
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Passes Nothing as userState to the two-argument overload.
        ''' </summary>
        Public Overloads Sub RepCheckRegisterAsync(ByVal root As String)
            Me.RepCheckRegisterAsync(root, Nothing)
        End Sub

        Public Overloads Sub RepCheckRegisterAsync(ByVal root As String, ByVal userState As Object)
            If (Me.RepCheckRegisterOperationCompleted Is Nothing) Then
                Me.RepCheckRegisterOperationCompleted = AddressOf Me.OnRepCheckRegisterOperationCompleted
            End If
            ' Returns immediately; the result arrives later through
            ' OnRepCheckRegisterOperationCompleted and the RepCheckRegisterCompleted event.
            Me.InvokeAsync("RepCheckRegister", New Object() {root}, Me.RepCheckRegisterOperationCompleted, userState)
        End Sub

        Private Sub OnRepCheckRegisterOperationCompleted(ByVal arg As Object)
            If (Not (Me.RepCheckRegisterCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the completion data in RepCheckRegisterCompletedEventArgs so subscribers
                ' see the same Results, Error, Cancelled and UserState values.
                RaiseEvent RepCheckRegisterCompleted(Me, New RepCheckRegisterCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Sends root and three format strings as four child elements in this order. All four are
        ''' String, so reordering arguments at a call site still compiles but puts values under the
        ''' wrong element names.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LRepCheckRegister", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function LRepCheckRegister(ByVal root As String, ByVal dateUrlFormatString As String, ByVal checkViewUrlFormatString As String, ByVal jeEditUrlFormatString As String) As String
            ' The array order must match the parameter order above, because Invoke pairs values
            ' with parameters by index.
            Dim results() As Object = Me.Invoke("LRepCheckRegister", New Object() {root, dateUrlFormatString, checkViewUrlFormatString, jeEditUrlFormatString})
            Return CType(results(0), String)
        End Function

        Public Overloads Sub LRepCheckRegisterAsync(ByVal root As String, ByVal dateUrlFormatString As String, ByVal checkViewUrlFormatString As String, ByVal jeEditUrlFormatString As String)
            ' Forwards all four strings unchanged and adds Nothing as userState.
            Me.LRepCheckRegisterAsync(root, dateUrlFormatString, checkViewUrlFormatString, jeEditUrlFormatString, Nothing)
        End Sub

        Public Overloads Sub LRepCheckRegisterAsync(ByVal root As String, ByVal dateUrlFormatString As String, ByVal checkViewUrlFormatString As String, ByVal jeEditUrlFormatString As String, ByVal userState As Object)
            If (Me.LRepCheckRegisterOperationCompleted Is Nothing) Then
                Me.LRepCheckRegisterOperationCompleted = AddressOf Me.OnLRepCheckRegisterOperationCompleted
            End If
            ' Must list the same four values in the same order as the synchronous
            ' LRepCheckRegister, since both use the same method metadata.
            Me.InvokeAsync("LRepCheckRegister", New Object() {root, dateUrlFormatString, checkViewUrlFormatString, jeEditUrlFormatString}, Me.LRepCheckRegisterOperationCompleted, userState)
        End Sub

        Private Sub OnLRepCheckRegisterOperationCompleted(ByVal arg As Object)
            ' Skips the work of building event args when no handler is attached to
            ' LRepCheckRegisterCompleted.
            If (Not (Me.LRepCheckRegisterCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LRepCheckRegisterCompleted(Me, New LRepCheckRegisterCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Single-argument operation; its response is the string element returned by the service,
        ''' cast below.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RepAgingDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function RepAgingDetail(ByVal root As String) As String
            ' A network failure or server fault throws from this call rather than returning a
            ' value.
            Dim results() As Object = Me.Invoke("RepAgingDetail", New Object() {root})
            Return CType(results(0), String)
        End Function

        Public Overloads Sub RepAgingDetailAsync(ByVal root As String)
            ' Passes Nothing as userState to the two-argument overload.
            Me.RepAgingDetailAsync(root, Nothing)
        End Sub

        Public Overloads Sub RepAgingDetailAsync(ByVal root As String, ByVal userState As Object)
            If (Me.RepAgingDetailOperationCompleted Is Nothing) Then
                Me.RepAgingDetailOperationCompleted = AddressOf Me.OnRepAgingDetailOperationCompleted
            End If
            Me.InvokeAsync("RepAgingDetail", New Object() {root}, Me.RepAgingDetailOperationCompleted, userState)
        End Sub

        Private Sub OnRepAgingDetailOperationCompleted(ByVal arg As Object)
            If (Not (Me.RepAgingDetailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RepAgingDetailCompleted(Me, New RepAgingDetailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Takes root plus a date format string and an invoice format string, sent as three child
        ''' elements in that order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LRepAgingDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function LRepAgingDetail(ByVal root As String, ByVal dateUrlFormatString As String, ByVal invoiceEditUrlFormatString As String) As String
            ' The order here is dateUrlFormatString then invoiceEditUrlFormatString, the same as
            ' in the parameter list above.
            Dim results() As Object = Me.Invoke("LRepAgingDetail", New Object() {root, dateUrlFormatString, invoiceEditUrlFormatString})
            Return CType(results(0), String)
        End Function

        Public Overloads Sub LRepAgingDetailAsync(ByVal root As String, ByVal dateUrlFormatString As String, ByVal invoiceEditUrlFormatString As String)
            Me.LRepAgingDetailAsync(root, dateUrlFormatString, invoiceEditUrlFormatString, Nothing)
        End Sub

        Public Overloads Sub LRepAgingDetailAsync(ByVal root As String, ByVal dateUrlFormatString As String, ByVal invoiceEditUrlFormatString As String, ByVal userState As Object)
            If (Me.LRepAgingDetailOperationCompleted Is Nothing) Then
                Me.LRepAgingDetailOperationCompleted = AddressOf Me.OnLRepAgingDetailOperationCompleted
            End If
            ' The asynchronous path sends the same three values in the same order as the
            ' synchronous function.
            Me.InvokeAsync("LRepAgingDetail", New Object() {root, dateUrlFormatString, invoiceEditUrlFormatString}, Me.LRepAgingDetailOperationCompleted, userState)
        End Sub

        Private Sub OnLRepAgingDetailOperationCompleted(ByVal arg As Object)
            If (Not (Me.LRepAgingDetailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises LRepAgingDetailCompleted with the completion data copied from arg.
                RaiseEvent LRepAgingDetailCompleted(Me, New LRepAgingDetailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Single-argument operation following the same pattern as RepCheckRegister.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RepArRegister", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function RepArRegister(ByVal root As String) As String
            ' Element 0 of the returned array is the report string; there are no out values for
            ' this operation.
            Dim results() As Object = Me.Invoke("RepArRegister", New Object() {root})
            Return CType(results(0), String)
        End Function

        Public Overloads Sub RepArRegisterAsync(ByVal root As String)
            Me.RepArRegisterAsync(root, Nothing)
        End Sub

        Public Overloads Sub RepArRegisterAsync(ByVal root As String, ByVal userState As Object)
            ' The delegate is built once per instance and reused for every later asynchronous call
            ' of this operation.
            If (Me.RepArRegisterOperationCompleted Is Nothing) Then
                Me.RepArRegisterOperationCompleted = AddressOf Me.OnRepArRegisterOperationCompleted
            End If
            Me.InvokeAsync("RepArRegister", New Object() {root}, Me.RepArRegisterOperationCompleted, userState)
        End Sub

        Private Sub OnRepArRegisterOperationCompleted(ByVal arg As Object)
            If (Not (Me.RepArRegisterCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RepArRegisterCompleted(Me, New RepArRegisterCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' The order is invoiceEditUrlFormatString then jeEditUrlFormatString, unlike
        ''' LRepAgingDetail, which puts its date string before the invoice string; call sites must
        ''' follow each signature separately.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LRepArRegister", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function LRepArRegister(ByVal root As String, ByVal invoiceEditUrlFormatString As String, ByVal jeEditUrlFormatString As String) As String
            ' The values are matched to parameters by position, so this array keeps the
            ' signature's order.
            Dim results() As Object = Me.Invoke("LRepArRegister", New Object() {root, invoiceEditUrlFormatString, jeEditUrlFormatString})
            Return CType(results(0), String)
        End Function

        Public Overloads Sub LRepArRegisterAsync(ByVal root As String, ByVal invoiceEditUrlFormatString As String, ByVal jeEditUrlFormatString As String)
            Me.LRepArRegisterAsync(root, invoiceEditUrlFormatString, jeEditUrlFormatString, Nothing)
        End Sub

        Public Overloads Sub LRepArRegisterAsync(ByVal root As String, ByVal invoiceEditUrlFormatString As String, ByVal jeEditUrlFormatString As String, ByVal userState As Object)
            If (Me.LRepArRegisterOperationCompleted Is Nothing) Then
                Me.LRepArRegisterOperationCompleted = AddressOf Me.OnLRepArRegisterOperationCompleted
            End If
            ' Sends the same three values in the same order as the synchronous LRepArRegister.
            Me.InvokeAsync("LRepArRegister", New Object() {root, invoiceEditUrlFormatString, jeEditUrlFormatString}, Me.LRepArRegisterOperationCompleted, userState)
        End Sub

        Private Sub OnLRepArRegisterOperationCompleted(ByVal arg As Object)
            ' When no handler is attached, the completion, including any error, is dropped.
            If (Not (Me.LRepArRegisterCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LRepArRegisterCompleted(Me, New LRepArRegisterCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Single-argument summary operation with the shared binding settings.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RepSaleByItemSummary", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function RepSaleByItemSummary(ByVal root As String) As String
            ' Blocks until the service replies; a SoapException carries any server fault.
            Dim results() As Object = Me.Invoke("RepSaleByItemSummary", New Object() {root})
            Return CType(results(0), String)
        End Function

        Public Overloads Sub RepSaleByItemSummaryAsync(ByVal root As String)
            Me.RepSaleByItemSummaryAsync(root, Nothing)
        End Sub

        Public Overloads Sub RepSaleByItemSummaryAsync(ByVal root As String, ByVal userState As Object)
            If (Me.RepSaleByItemSummaryOperationCompleted Is Nothing) Then
                Me.RepSaleByItemSummaryOperationCompleted = AddressOf Me.OnRepSaleByItemSummaryOperationCompleted
            End If
            ' Queues the request; the result arrives through RepSaleByItemSummaryCompleted.
            Me.InvokeAsync("RepSaleByItemSummary", New Object() {root}, Me.RepSaleByItemSummaryOperationCompleted, userState)
        End Sub

        Private Sub OnRepSaleByItemSummaryOperationCompleted(ByVal arg As Object)
            If (Not (Me.RepSaleByItemSummaryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RepSaleByItemSummaryCompleted(Me, New RepSaleByItemSummaryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Single-argument detail operation; its format-string variant is LRepSaleByItemDetail
        ''' below.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RepSaleByItemDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function RepSaleByItemDetail(ByVal root As String) As String
            ' The returned array's element 0 is the report string cast below.
            Dim results() As Object = Me.Invoke("RepSaleByItemDetail", New Object() {root})
            Return CType(results(0), String)
        End Function

        Public Overloads Sub RepSaleByItemDetailAsync(ByVal root As String)
            Me.RepSaleByItemDetailAsync(root, Nothing)
        End Sub

        Public Overloads Sub RepSaleByItemDetailAsync(ByVal root As String, ByVal userState As Object)
            If (Me.RepSaleByItemDetailOperationCompleted Is Nothing) Then
                Me.RepSaleByItemDetailOperationCompleted = AddressOf Me.OnRepSaleByItemDetailOperationCompleted
            End If
            ' Routes completion through the cached delegate to
            ' OnRepSaleByItemDetailOperationCompleted.
            Me.InvokeAsync("RepSaleByItemDetail", New Object() {root}, Me.RepSaleByItemDetailOperationCompleted, userState)
        End Sub

        Private Sub OnRepSaleByItemDetailOperationCompleted(ByVal arg As Object)
            If (Not (Me.RepSaleByItemDetailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RepSaleByItemDetailCompleted(Me, New RepSaleByItemDetailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Takes the same three parameters in the same order as LRepAgingDetail: root, the date
        ''' format string, then the invoice format string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LRepSaleByItemDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function LRepSaleByItemDetail(ByVal root As String, ByVal dateUrlFormatString As String, ByVal invoiceEditUrlFormatString As String) As String
            ' Positional matching again; swapping the two format strings compiles but sends each
            ' under the other's element name.
            Dim results() As Object = Me.Invoke("LRepSaleByItemDetail", New Object() {root, dateUrlFormatString, invoiceEditUrlFormatString})
            Return CType(results(0), String)
        End Function

        Public Overloads Sub LRepSaleByItemDetailAsync(ByVal root As String, ByVal dateUrlFormatString As String, ByVal invoiceEditUrlFormatString As String)
            Me.LRepSaleByItemDetailAsync(root, dateUrlFormatString, invoiceEditUrlFormatString, Nothing)
        End Sub

        Public Overloads Sub LRepSaleByItemDetailAsync(ByVal root As String, ByVal dateUrlFormatString As String, ByVal invoiceEditUrlFormatString As String, ByVal userState As Object)
            If (Me.LRepSaleByItemDetailOperationCompleted Is Nothing) Then
                Me.LRepSaleByItemDetailOperationCompleted = AddressOf Me.OnLRepSaleByItemDetailOperationCompleted
            End If
            ' Sends the same three values in the same order as the synchronous function.
            Me.InvokeAsync("LRepSaleByItemDetail", New Object() {root, dateUrlFormatString, invoiceEditUrlFormatString}, Me.LRepSaleByItemDetailOperationCompleted, userState)
        End Sub

        Private Sub OnLRepSaleByItemDetailOperationCompleted(ByVal arg As Object)
            If (Not (Me.LRepSaleByItemDetailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises LRepSaleByItemDetailCompleted with Results, Error, Cancelled and
                ' UserState copied from arg.
                RaiseEvent LRepSaleByItemDetailCompleted(Me, New LRepSaleByItemDetailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Single-argument summary operation using the shared binding settings.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RepSaleByCustomerSummary", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function RepSaleByCustomerSummary(ByVal root As String) As String
            ' Blocks until the reply arrives and returns element 0 as the report string.
            Dim results() As Object = Me.Invoke("RepSaleByCustomerSummary", New Object() {root})
            Return CType(results(0), String)
        End Function

        Public Overloads Sub RepSaleByCustomerSummaryAsync(ByVal root As String)
            Me.RepSaleByCustomerSummaryAsync(root, Nothing)
        End Sub

        Public Overloads Sub RepSaleByCustomerSummaryAsync(ByVal root As String, ByVal userState As Object)
            If (Me.RepSaleByCustomerSummaryOperationCompleted Is Nothing) Then
                ' The delegate field for this operation is created on the first asynchronous call
                ' and reused afterwards.
                Me.RepSaleByCustomerSummaryOperationCompleted = AddressOf Me.OnRepSaleByCustomerSummaryOperationCompleted
            End If
            Me.InvokeAsync("RepSaleByCustomerSummary", New Object() {root}, Me.RepSaleByCustomerSummaryOperationCompleted, userState)
        End Sub

        Private Sub OnRepSaleByCustomerSummaryOperationCompleted(ByVal arg As Object)
            If (Not (Me.RepSaleByCustomerSummaryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RepSaleByCustomerSummaryCompleted(Me, New RepSaleByCustomerSummaryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Single-argument detail operation using the shared binding settings.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RepSaleByCustomerDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function RepSaleByCustomerDetail(ByVal root As String) As String
            ' As with the other Invoke calls, a server fault throws here and a missing value
            ' becomes Nothing after the cast.
            Dim results() As Object = Me.Invoke("RepSaleByCustomerDetail", New Object() {root})
            Return CType(results(0), String)
        End Function

        Public Overloads Sub RepSaleByCustomerDetailAsync(ByVal root As String)
            ' Passes Nothing as userState to the two-argument overload.
            Me.RepSaleByCustomerDetailAsync(root, Nothing)
        End Sub

        Public Overloads Sub RepSaleByCustomerDetailAsync(ByVal root As String, ByVal userState As Object)
            ' The delegate is created on the first asynchronous call and kept in the field for
            ' later calls.
            If (Me.RepSaleByCustomerDetailOperationCompleted Is Nothing) Then
                Me.RepSaleByCustomerDetailOperationCompleted = AddressOf Me.OnRepSaleByCustomerDetailOperationCompleted
            End If
            ' Queues the request with root as the only argument and hands userState through to the
            ' completion.
            Me.InvokeAsync("RepSaleByCustomerDetail", New Object() {root}, Me.RepSaleByCustomerDetailOperationCompleted, userState)
        End Sub

    End Class

End Namespace
