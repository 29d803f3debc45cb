' Exposes journal entry, transfer and adjustment operations of a SOAP service as typed calls that
' all funnel through the base SoapHttpClientProtocol. Each operation has a blocking method, whose
' attribute fixes the SOAPAction, the request and response namespaces and the literal, wrapped
' message shape, plus Async overloads that reuse that metadata by passing the same operation name
' to InvokeAsync. An async call creates its completion delegate once per proxy instance and keeps
' it in a field. The base class calls that delegate when the reply or error arrives, and it turns
' the InvokeCompletedEventArgs into the matching Completed event. Blocking calls read their result
' from slot zero of the returned object array, and calls with no return value discard that array.
Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace MelvatoOnlineWebService
    
    Partial Public Class Service
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Overloads Sub GetJournalEntryAsync(ByVal journalEntryName As String, ByVal userState As Object)
            ' The completion delegate is built on first use and stored in a field, so every later
            ' asynchronous GetJournalEntry request on this proxy reuses the same delegate instead
            ' of allocating a new one each time.
            If (Me.GetJournalEntryOperationCompleted Is Nothing) Then
                Me.GetJournalEntryOperationCompleted = AddressOf Me.OnGetJournalEntryOperationCompleted
            End If
            ' InvokeAsync returns at once. The name string must equal the blocking method that
            ' carries the SOAP attribute, because the base class looks up the serialization
            ' metadata by that name. The argument array is matched to that method's parameters by
            ' position. userState comes back unchanged in the completion arguments, which lets a
            ' caller tell overlapping requests apart.
            Me.InvokeAsync("GetJournalEntry", New Object() {journalEntryName}, Me.GetJournalEntryOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called by the base class when the request finishes. The argument arrives typed as Object
        ''' even though it holds InvokeCompletedEventArgs, which is why it is cast back before use.
        ''' </summary>
        Private Sub OnGetJournalEntryOperationCompleted(ByVal arg As Object)
            ' GetJournalEntryCompletedEvent is the hidden delegate field behind the event. When no
            ' handler is attached, the outcome is dropped without notice, including any server
            ' fault or transport error carried in Error.
            If (Not (Me.GetJournalEntryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState pass unchanged into the typed event
                ' arguments, where a handler finds the returned entry. A handler should check
                ' Error and Cancelled before relying on the result.
                RaiseEvent GetJournalEntryCompleted(Me, New GetJournalEntryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/JournalEntryNameIsPresent", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function JournalEntryNameIsPresent(ByVal journalEntryName As String) As Boolean
            ' Invoke blocks until the response is parsed and throws on a SOAP fault or a transport
            ' failure, so the conversion below runs only after a successful reply. The return
            ' value sits at index 0; for example, a server answering true gives results = {True},
            ' and the function returns True.
            Dim results() As Object = Me.Invoke("JournalEntryNameIsPresent", New Object() {journalEntryName})
            ' CType unboxes the Boolean. If the slot held Nothing, the Visual Basic conversion
            ' would give False rather than throw.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub JournalEntryNameIsPresentAsync(ByVal journalEntryName As String)
            ' Supplies Nothing as the user state, so the completion event for this form always
            ' reports Nothing in UserState.
            Me.JournalEntryNameIsPresentAsync(journalEntryName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub JournalEntryNameIsPresentAsync(ByVal journalEntryName As String, ByVal userState As Object)
            ' The delegate for the name check is created lazily like the other operations, and one
            ' instance is shared by every pending name check on this proxy.
            If (Me.JournalEntryNameIsPresentOperationCompleted Is Nothing) Then
                Me.JournalEntryNameIsPresentOperationCompleted = AddressOf Me.OnJournalEntryNameIsPresentOperationCompleted
            End If
            ' Sends the same single-element argument array as the blocking
            ' JournalEntryNameIsPresent. The attribute on that method governs this request too.
            Me.InvokeAsync("JournalEntryNameIsPresent", New Object() {journalEntryName}, Me.JournalEntryNameIsPresentOperationCompleted, userState)
        End Sub
        
        Private Sub OnJournalEntryNameIsPresentOperationCompleted(ByVal arg As Object)
            ' With no subscriber the Boolean answer is discarded, so code that only calls the
            ' Async overload must attach a handler first.
            If (Not (Me.JournalEntryNameIsPresentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean reply is carried in Results and exposed by the typed arguments. On
                ' failure, Error is set instead.
                RaiseEvent JournalEntryNameIsPresentCompleted(Me, New JournalEntryNameIsPresentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NewJournalEntry", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub NewJournalEntry(ByVal journalEntryItem As JournalEntryItem)
            ' The array returned by Invoke is ignored because the operation returns nothing.
            ' Success is shown only by the absence of an exception.
            Me.Invoke("NewJournalEntry", New Object() {journalEntryItem})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub NewJournalEntryAsync(ByVal journalEntryItem As JournalEntryItem)
            ' Convenience overload that passes Nothing as the user state for creating an entry.
            Me.NewJournalEntryAsync(journalEntryItem, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub NewJournalEntryAsync(ByVal journalEntryItem As JournalEntryItem, ByVal userState As Object)
            ' Lazily creates the delegate that will report completion of entry creation.
            If (Me.NewJournalEntryOperationCompleted Is Nothing) Then
                Me.NewJournalEntryOperationCompleted = AddressOf Me.OnNewJournalEntryOperationCompleted
            End If
            ' The JournalEntryItem is placed in the argument array as the only parameter and is
            ' serialized when the request is sent.
            Me.InvokeAsync("NewJournalEntry", New Object() {journalEntryItem}, Me.NewJournalEntryOperationCompleted, userState)
        End Sub
        
        Private Sub OnNewJournalEntryOperationCompleted(ByVal arg As Object)
            If (Not (Me.NewJournalEntryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Creation has no result, so completion is reported with the plain
                ' AsyncCompletedEventArgs, which carries only Error, Cancelled and UserState.
                RaiseEvent NewJournalEntryCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetJournalEntry", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SetJournalEntry(ByVal journalEntryItem As JournalEntryItem)
            ' Updating an entry returns nothing, so as with NewJournalEntry only an exception
            ' reports failure.
            Me.Invoke("SetJournalEntry", New Object() {journalEntryItem})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetJournalEntryAsync(ByVal journalEntryItem As JournalEntryItem)
            ' Forwards with Nothing as the user state.
            Me.SetJournalEntryAsync(journalEntryItem, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetJournalEntryAsync(ByVal journalEntryItem As JournalEntryItem, ByVal userState As Object)
            ' Creates and caches the delegate for update completions on this proxy.
            If (Me.SetJournalEntryOperationCompleted Is Nothing) Then
                Me.SetJournalEntryOperationCompleted = AddressOf Me.OnSetJournalEntryOperationCompleted
            End If
            ' The item passes by position as the single wrapped parameter named after
            ' SetJournalEntry's argument.
            Me.InvokeAsync("SetJournalEntry", New Object() {journalEntryItem}, Me.SetJournalEntryOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetJournalEntryOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetJournalEntryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' No result is expected, so handlers receive only the error, cancellation flag and
                ' user state.
                RaiseEvent SetJournalEntryCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RemoveJournalEntry", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RemoveJournalEntry(ByVal journalEntryName As String) As Object
            ' Removal takes the entry name and reads the first result slot even though the
            ' declared type is Object.
            Dim results() As Object = Me.Invoke("RemoveJournalEntry", New Object() {journalEntryName})
            ' The value is returned without conversion. The caller receives whatever the XML
            ' serializer produced for the response element and must test its type itself.
            Return results(0)
        End Function
        
        '''<remarks/>
        Public Overloads Sub RemoveJournalEntryAsync(ByVal journalEntryName As String)
            ' Uses Nothing as the user state for the removal request.
            Me.RemoveJournalEntryAsync(journalEntryName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RemoveJournalEntryAsync(ByVal journalEntryName As String, ByVal userState As Object)
            ' Delegate for removal completions, created on first asynchronous removal.
            If (Me.RemoveJournalEntryOperationCompleted Is Nothing) Then
                Me.RemoveJournalEntryOperationCompleted = AddressOf Me.OnRemoveJournalEntryOperationCompleted
            End If
            ' The name string is the only argument and is matched positionally to
            ' RemoveJournalEntry's parameter.
            Me.InvokeAsync("RemoveJournalEntry", New Object() {journalEntryName}, Me.RemoveJournalEntryOperationCompleted, userState)
        End Sub
        
        Private Sub OnRemoveJournalEntryOperationCompleted(ByVal arg As Object)
            If (Not (Me.RemoveJournalEntryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Unlike the other void-like operations, removal has a return slot, so the typed
                ' arguments get Results and can expose the untyped removal result.
                RaiseEvent RemoveJournalEntryCompleted(Me, New RemoveJournalEntryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PostJournalEntry", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub PostJournalEntry(ByVal id As String)
            ' Posting takes only an identifier string. The return array is discarded and failures
            ' surface as exceptions from Invoke.
            Me.Invoke("PostJournalEntry", New Object() {id})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PostJournalEntryAsync(ByVal id As String)
            ' Forwards to the two-argument overload with Nothing as the user state.
            Me.PostJournalEntryAsync(id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PostJournalEntryAsync(ByVal id As String, ByVal userState As Object)
            ' Caches the posting completion delegate the first time it is needed.
            If (Me.PostJournalEntryOperationCompleted Is Nothing) Then
                Me.PostJournalEntryOperationCompleted = AddressOf Me.OnPostJournalEntryOperationCompleted
            End If
            ' The id is sent as the single positional argument, exactly as in the blocking
            ' PostJournalEntry.
            Me.InvokeAsync("PostJournalEntry", New Object() {id}, Me.PostJournalEntryOperationCompleted, userState)
        End Sub
        
        Private Sub OnPostJournalEntryOperationCompleted(ByVal arg As Object)
            If (Not (Me.PostJournalEntryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Posting returns nothing, so the plain AsyncCompletedEventArgs is enough to
                ' report the outcome.
                RaiseEvent PostJournalEntryCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetTransfersList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTransfersList() As TransferItem()
            ' New Object(-1) {} declares an array with upper bound -1, that is zero elements,
            ' because the list operation takes no parameters.
            Dim results() As Object = Me.Invoke("GetTransfersList", New Object(-1) {})
            ' The cast succeeds when slot zero holds a TransferItem array or Nothing. A Nothing
            ' slot comes back as Nothing, not as an empty array, so callers that loop over the
            ' list should check for it.
            Return CType(results(0),TransferItem())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetTransfersListAsync()
            ' Starts the list request with Nothing as the user state.
            Me.GetTransfersListAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetTransfersListAsync(ByVal userState As Object)
            ' Lazily creates the delegate used for list completions.
            If (Me.GetTransfersListOperationCompleted Is Nothing) Then
                Me.GetTransfersListOperationCompleted = AddressOf Me.OnGetTransfersListOperationCompleted
            End If
            ' The async request sends the same empty argument array as the blocking list call.
            Me.InvokeAsync("GetTransfersList", New Object(-1) {}, Me.GetTransfersListOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetTransfersListOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetTransfersListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The transfer array travels in Results, and the typed arguments expose it to the
                ' handler.
                RaiseEvent GetTransfersListCompleted(Me, New GetTransfersListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetTransfer", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTransfer(ByVal transferName As String) As TransferItem
            ' Fetches one transfer by name. The request carries the name as its only wrapped
            ' parameter.
            Dim results() As Object = Me.Invoke("GetTransfer", New Object() {transferName})
            ' CType here is a reference conversion, so a Nothing slot yields Nothing rather than
            ' an exception.
            Return CType(results(0),TransferItem)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetTransferAsync(ByVal transferName As String)
            ' Nothing is supplied as the user state for this simple form.
            Me.GetTransferAsync(transferName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetTransferAsync(ByVal transferName As String, ByVal userState As Object)
            ' The GetTransfer completion delegate is created once per proxy instance and reused.
            If (Me.GetTransferOperationCompleted Is Nothing) Then
                Me.GetTransferOperationCompleted = AddressOf Me.OnGetTransferOperationCompleted
            End If
            ' The operation name must match GetTransfer exactly so the base class finds the right
            ' metadata.
            Me.InvokeAsync("GetTransfer", New Object() {transferName}, Me.GetTransferOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetTransferOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetTransferCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the returned TransferItem, inside Results, through to the typed
                ' completion arguments.
                RaiseEvent GetTransferCompleted(Me, New GetTransferCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TransferNameIsPresent", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TransferNameIsPresent(ByVal transferName As String) As Boolean
            ' Name check for transfers, mirroring the journal entry check. Invoke throws on
            ' failure before the result is read.
            Dim results() As Object = Me.Invoke("TransferNameIsPresent", New Object() {transferName})
            ' Unboxes the Boolean answer. A Nothing slot would convert to False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub TransferNameIsPresentAsync(ByVal transferName As String)
            ' Forwards with Nothing as the user state.
            Me.TransferNameIsPresentAsync(transferName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub TransferNameIsPresentAsync(ByVal transferName As String, ByVal userState As Object)
            ' Creates the name check delegate on first use.
            If (Me.TransferNameIsPresentOperationCompleted Is Nothing) Then
                Me.TransferNameIsPresentOperationCompleted = AddressOf Me.OnTransferNameIsPresentOperationCompleted
            End If
            ' Single positional argument, the transfer name.
            Me.InvokeAsync("TransferNameIsPresent", New Object() {transferName}, Me.TransferNameIsPresentOperationCompleted, userState)
        End Sub
        
        Private Sub OnTransferNameIsPresentOperationCompleted(ByVal arg As Object)
            If (Not (Me.TransferNameIsPresentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean reply is handed to the typed arguments through Results.
                RaiseEvent TransferNameIsPresentCompleted(Me, New TransferNameIsPresentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NewTransfer", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub NewTransfer(ByVal transferItem As TransferItem)
            ' Creating a transfer returns nothing. Only an exception from Invoke signals failure.
            Me.Invoke("NewTransfer", New Object() {transferItem})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub NewTransferAsync(ByVal transferItem As TransferItem)
            ' Uses Nothing as the user state.
            Me.NewTransferAsync(transferItem, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub NewTransferAsync(ByVal transferItem As TransferItem, ByVal userState As Object)
            ' Caches the creation completion delegate for transfers.
            If (Me.NewTransferOperationCompleted Is Nothing) Then
                Me.NewTransferOperationCompleted = AddressOf Me.OnNewTransferOperationCompleted
            End If
            ' The TransferItem is serialized as the single wrapped parameter of NewTransfer.
            Me.InvokeAsync("NewTransfer", New Object() {transferItem}, Me.NewTransferOperationCompleted, userState)
        End Sub
        
        Private Sub OnNewTransferOperationCompleted(ByVal arg As Object)
            If (Not (Me.NewTransferCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' No result is expected, so only error, cancellation and user state reach the
                ' handler.
                RaiseEvent NewTransferCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetTransfer", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SetTransfer(ByVal transferItem As TransferItem)
            ' Update call whose return array is discarded, matching the other Set operations.
            Me.Invoke("SetTransfer", New Object() {transferItem})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetTransferAsync(ByVal transferItem As TransferItem)
            ' Passes Nothing as the user state.
            Me.SetTransferAsync(transferItem, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetTransferAsync(ByVal transferItem As TransferItem, ByVal userState As Object)
            ' Lazily creates the update completion delegate.
            If (Me.SetTransferOperationCompleted Is Nothing) Then
                Me.SetTransferOperationCompleted = AddressOf Me.OnSetTransferOperationCompleted
            End If
            ' The item is matched by position to SetTransfer's single parameter.
            Me.InvokeAsync("SetTransfer", New Object() {transferItem}, Me.SetTransferOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetTransferOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetTransferCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Reports update completion with AsyncCompletedEventArgs because there is no
                ' result.
                RaiseEvent SetTransferCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RemoveTransfer", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RemoveTransfer(ByVal transferName As String) As Object
            ' Removal by name. The first result slot is read even though no conversion follows.
            Dim results() As Object = Me.Invoke("RemoveTransfer", New Object() {transferName})
            ' Returned as untyped Object, so the caller decides how to interpret the serialized
            ' response value.
            Return results(0)
        End Function
        
        '''<remarks/>
        Public Overloads Sub RemoveTransferAsync(ByVal transferName As String)
            ' Forwards with Nothing as the user state.
            Me.RemoveTransferAsync(transferName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RemoveTransferAsync(ByVal transferName As String, ByVal userState As Object)
            ' Delegate for transfer removal completions, created once.
            If (Me.RemoveTransferOperationCompleted Is Nothing) Then
                Me.RemoveTransferOperationCompleted = AddressOf Me.OnRemoveTransferOperationCompleted
            End If
            ' The transfer name is the only positional argument.
            Me.InvokeAsync("RemoveTransfer", New Object() {transferName}, Me.RemoveTransferOperationCompleted, userState)
        End Sub
        
        Private Sub OnRemoveTransferOperationCompleted(ByVal arg As Object)
            If (Not (Me.RemoveTransferCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Removal has a return slot, so Results is passed to the typed arguments for the
                ' handler to read.
                RaiseEvent RemoveTransferCompleted(Me, New RemoveTransferCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PostTransfer", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub PostTransfer(ByVal id As String, ByVal amount As Double, ByVal fromaccount As String, ByVal toaccount As String)
            ' The four values are placed in the array in the method's parameter order: id, amount,
            ' fromaccount, toaccount. The base class pairs them with the signature by position, so
            ' reordering the array or the parameters on their own would send values under the
            ' wrong element names. amount is a Double, so a figure such as 0.1 travels as its
            ' nearest binary value, not as an exact decimal.
            Me.Invoke("PostTransfer", New Object() {id, amount, fromaccount, toaccount})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PostTransferAsync(ByVal id As String, ByVal amount As Double, ByVal fromaccount As String, ByVal toaccount As String)
            ' Forwards all four values unchanged and adds Nothing as the user state.
            Me.PostTransferAsync(id, amount, fromaccount, toaccount, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PostTransferAsync(ByVal id As String, ByVal amount As Double, ByVal fromaccount As String, ByVal toaccount As String, ByVal userState As Object)
            ' Creates the posting completion delegate on first asynchronous post.
            If (Me.PostTransferOperationCompleted Is Nothing) Then
                Me.PostTransferOperationCompleted = AddressOf Me.OnPostTransferOperationCompleted
            End If
            ' Uses the same positional order as the blocking PostTransfer. Changing one call
            ' without the other would desynchronize the messages.
            Me.InvokeAsync("PostTransfer", New Object() {id, amount, fromaccount, toaccount}, Me.PostTransferOperationCompleted, userState)
        End Sub
        
        Private Sub OnPostTransferOperationCompleted(ByVal arg As Object)
            If (Not (Me.PostTransferCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Posting a transfer returns nothing, so the handler sees only Error, Cancelled
                ' and UserState.
                RaiseEvent PostTransferCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetAdjustmentsList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAdjustmentsList() As AdjustmentItem()
            ' Adjustment list call with no parameters, hence the zero-length argument array.
            Dim results() As Object = Me.Invoke("GetAdjustmentsList", New Object(-1) {})
            ' As with transfers, a Nothing slot yields Nothing rather than an empty AdjustmentItem
            ' array.
            Return CType(results(0),AdjustmentItem())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetAdjustmentsListAsync()
            ' Starts the adjustments list request with Nothing as the user state.
            Me.GetAdjustmentsListAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetAdjustmentsListAsync(ByVal userState As Object)
            ' Lazily creates the list completion delegate for adjustments.
            If (Me.GetAdjustmentsListOperationCompleted Is Nothing) Then
                Me.GetAdjustmentsListOperationCompleted = AddressOf Me.OnGetAdjustmentsListOperationCompleted
            End If
            ' Sends the empty argument array, matching the blocking GetAdjustmentsList.
            Me.InvokeAsync("GetAdjustmentsList", New Object(-1) {}, Me.GetAdjustmentsListOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetAdjustmentsListOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetAdjustmentsListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The adjustment array is carried in Results to the typed completion arguments.
                RaiseEvent GetAdjustmentsListCompleted(Me, New GetAdjustmentsListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetAdjustment", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAdjustment(ByVal adjustmentName As String) As AdjustmentItem
            ' Fetches one adjustment by name. Invoke throws before the cast if the call fails.
            Dim results() As Object = Me.Invoke("GetAdjustment", New Object() {adjustmentName})
            ' A reference cast, so a Nothing response element becomes Nothing.
            Return CType(results(0),AdjustmentItem)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetAdjustmentAsync(ByVal adjustmentName As String)
            ' Forwards with Nothing as the user state.
            Me.GetAdjustmentAsync(adjustmentName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetAdjustmentAsync(ByVal adjustmentName As String, ByVal userState As Object)
            ' Creates and caches the GetAdjustment completion delegate.
            If (Me.GetAdjustmentOperationCompleted Is Nothing) Then
                Me.GetAdjustmentOperationCompleted = AddressOf Me.OnGetAdjustmentOperationCompleted
            End If
            ' The adjustment name is the single positional argument.
            Me.InvokeAsync("GetAdjustment", New Object() {adjustmentName}, Me.GetAdjustmentOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetAdjustmentOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetAdjustmentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, holding the returned AdjustmentItem, passes straight to the typed
                ' arguments.
                RaiseEvent GetAdjustmentCompleted(Me, New GetAdjustmentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AdjustmentNameIsPresent", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AdjustmentNameIsPresent(ByVal adjustmentName As String) As Boolean
            ' Name check for adjustments. The Boolean sits in slot zero of the successful reply.
            Dim results() As Object = Me.Invoke("AdjustmentNameIsPresent", New Object() {adjustmentName})
            ' Unboxes the answer. A Nothing slot would become False under the Visual Basic
            ' conversion.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AdjustmentNameIsPresentAsync(ByVal adjustmentName As String)
            ' Uses Nothing as the user state.
            Me.AdjustmentNameIsPresentAsync(adjustmentName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AdjustmentNameIsPresentAsync(ByVal adjustmentName As String, ByVal userState As Object)
            ' Lazily creates the adjustment name check delegate.
            If (Me.AdjustmentNameIsPresentOperationCompleted Is Nothing) Then
                Me.AdjustmentNameIsPresentOperationCompleted = AddressOf Me.OnAdjustmentNameIsPresentOperationCompleted
            End If
            ' The operation name must stay identical to the blocking method so the same SOAP
            ' metadata applies.
            Me.InvokeAsync("AdjustmentNameIsPresent", New Object() {adjustmentName}, Me.AdjustmentNameIsPresentOperationCompleted, userState)
        End Sub
        
        Private Sub OnAdjustmentNameIsPresentOperationCompleted(ByVal arg As Object)
            If (Not (Me.AdjustmentNameIsPresentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the Boolean result in Results to the handler's typed arguments.
                RaiseEvent AdjustmentNameIsPresentCompleted(Me, New AdjustmentNameIsPresentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NewAdjustment", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub NewAdjustment(ByVal adjustmentItem As AdjustmentItem)
            ' Creating an adjustment returns nothing. The result array is dropped and failures
            ' surface as exceptions.
            Me.Invoke("NewAdjustment", New Object() {adjustmentItem})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub NewAdjustmentAsync(ByVal adjustmentItem As AdjustmentItem)
            ' Delegates to the overload that also takes a user state, passing Nothing, so the
            ' completion carries no caller state.
            Me.NewAdjustmentAsync(adjustmentItem, Nothing)
        End Sub
        
    End Class
    
End Namespace
