' Calls remote SOAP operations for memorized transactions, time tracks, bank and
' receivable/payable account lists and journal entries, each offered as a blocking call and as an
' event-based asynchronous call. A blocking method passes the operation name and an argument array
' to Invoke, then casts element zero of the returned array to the declared type. An asynchronous
' overload creates its operation's completion callback on first use, stores it in a field and
' hands it to InvokeAsync. That callback later raises the matching Completed event with the
' response results, error, cancellation flag and caller state. Most operations follow this shape,
' so a new operation needs its attributed method, Async pair, callback field, handler and event to
' match.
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
        ''' InvokeAsync calls this with an InvokeCompletedEventArgs typed as Object, so it is cast
        ''' back before its parts are read and repackaged for subscribers.
        ''' </summary>
        Private Sub OnGetMemorizedTransactionsListOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetMemorizedTransactionsListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is forwarded as the raw array, so a failed or cancelled call still
                ' reaches subscribers, with Error or Cancelled set instead of a usable result.
                RaiseEvent GetMemorizedTransactionsListCompleted(Me, New GetMemorizedTransactionsListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetMemorizedTransaction", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetMemorizedTransaction(ByVal memorizedTransactionName As String) As <System.Xml.Serialization.XmlElementAttribute("item", IsNullable:=true)> MemorizedTransactionItem
            ' Invoke blocks until the response arrives and wraps the single name in the request
            ' element. A SOAP fault comes back as an exception here, not as a return value.
            Dim results() As Object = Me.Invoke("GetMemorizedTransaction", New Object() {memorizedTransactionName})
            ' The return element is named item and marked nillable, so a nil response becomes
            ' Nothing here. Callers must check for Nothing before using the item.
            Return CType(results(0),MemorizedTransactionItem)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetMemorizedTransactionAsync(ByVal memorizedTransactionName As String)
            ' This overload forwards a Nothing state. The base class tracks pending calls by their
            ' state object, so callers that overlap calls or want CancelAsync for one call should
            ' pass their own distinct state.
            Me.GetMemorizedTransactionAsync(memorizedTransactionName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetMemorizedTransactionAsync(ByVal memorizedTransactionName As String, ByVal userState As Object)
            ' The delegate is built on the first asynchronous call and kept, so every later call
            ' to this operation reuses the same callback instance.
            If (Me.GetMemorizedTransactionOperationCompleted Is Nothing) Then
                Me.GetMemorizedTransactionOperationCompleted = AddressOf Me.OnGetMemorizedTransactionOperationCompleted
            End If
            ' This returns at once. The base class later posts the callback through the
            ' synchronization context captured here, so a forms caller's handler runs on its UI
            ' thread.
            Me.InvokeAsync("GetMemorizedTransaction", New Object() {memorizedTransactionName}, Me.GetMemorizedTransactionOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetMemorizedTransactionOperationCompleted(ByVal arg As Object)
            ' VB's implicit backing field for the event is Nothing while no handler is attached.
            ' RaiseEvent would already do nothing then, but the check also avoids allocating the
            ' args object.
            If (Not (Me.GetMemorizedTransactionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args receive the whole Results array. Only element zero holds the
                ' returned item, as in the blocking call.
                RaiseEvent GetMemorizedTransactionCompleted(Me, New GetMemorizedTransactionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MemorizedTransactionNameIsPresent", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MemorizedTransactionNameIsPresent(ByVal memorizedTransactionName As String) As Boolean
            ' The name is the only request parameter, so the argument array has exactly one
            ' element.
            Dim results() As Object = Me.Invoke("MemorizedTransactionNameIsPresent", New Object() {memorizedTransactionName})
            ' CType of Nothing to Boolean yields False, so an empty result and an explicit false
            ' look the same to the caller.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub MemorizedTransactionNameIsPresentAsync(ByVal memorizedTransactionName As String)
            ' Forwards with a Nothing state, so this call cannot be told apart from other
            ' stateless calls when it completes or is cancelled.
            Me.MemorizedTransactionNameIsPresentAsync(memorizedTransactionName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub MemorizedTransactionNameIsPresentAsync(ByVal memorizedTransactionName As String, ByVal userState As Object)
            If (Me.MemorizedTransactionNameIsPresentOperationCompleted Is Nothing) Then
                Me.MemorizedTransactionNameIsPresentOperationCompleted = AddressOf Me.OnMemorizedTransactionNameIsPresentOperationCompleted
            End If
            ' The result reaches subscribers only through
            ' MemorizedTransactionNameIsPresentCompleted, and only if a handler is attached before
            ' completion.
            Me.InvokeAsync("MemorizedTransactionNameIsPresent", New Object() {memorizedTransactionName}, Me.MemorizedTransactionNameIsPresentOperationCompleted, userState)
        End Sub
        
        Private Sub OnMemorizedTransactionNameIsPresentOperationCompleted(ByVal arg As Object)
            If (Not (Me.MemorizedTransactionNameIsPresentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A subscriber reading the result should check Error first, because a faulted call
                ' still raises this event.
                RaiseEvent MemorizedTransactionNameIsPresentCompleted(Me, New MemorizedTransactionNameIsPresentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NewMemorizedTransaction", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub NewMemorizedTransaction(ByVal memorizedTransactionItem As MemorizedTransactionItem)
            ' Invoke still returns an array, but it is discarded because this operation has no
            ' return value. Success is signalled only by the absence of an exception.
            Me.Invoke("NewMemorizedTransaction", New Object() {memorizedTransactionItem})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub NewMemorizedTransactionAsync(ByVal memorizedTransactionItem As MemorizedTransactionItem)
            ' Forwards with a Nothing state, like the other single-argument Async overloads.
            Me.NewMemorizedTransactionAsync(memorizedTransactionItem, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub NewMemorizedTransactionAsync(ByVal memorizedTransactionItem As MemorizedTransactionItem, ByVal userState As Object)
            ' The callback field is created lazily here, as for every asynchronous operation in
            ' this class, and then reused.
            If (Me.NewMemorizedTransactionOperationCompleted Is Nothing) Then
                Me.NewMemorizedTransactionOperationCompleted = AddressOf Me.OnNewMemorizedTransactionOperationCompleted
            End If
            ' The whole item object goes into the one-element argument array and is serialized
            ' when the request is sent, not when this method returns.
            Me.InvokeAsync("NewMemorizedTransaction", New Object() {memorizedTransactionItem}, Me.NewMemorizedTransactionOperationCompleted, userState)
        End Sub
        
        Private Sub OnNewMemorizedTransactionOperationCompleted(ByVal arg As Object)
            If (Not (Me.NewMemorizedTransactionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The operation returns nothing, so plain AsyncCompletedEventArgs carries only
                ' Error, Cancelled and UserState, with no Results.
                RaiseEvent NewMemorizedTransactionCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetMemorizedTransaction", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SetMemorizedTransaction(ByVal memorizedTransactionItem As MemorizedTransactionItem)
            ' This has the same shape as NewMemorizedTransaction and differs only in the operation
            ' name, so the server decides how an unknown name or duplicate is handled. The outcome
            ' shows only as an exception.
            Me.Invoke("SetMemorizedTransaction", New Object() {memorizedTransactionItem})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetMemorizedTransactionAsync(ByVal memorizedTransactionItem As MemorizedTransactionItem)
            ' The state is left as Nothing, so overlapping Set calls should use the two-argument
            ' overload with distinct states.
            Me.SetMemorizedTransactionAsync(memorizedTransactionItem, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetMemorizedTransactionAsync(ByVal memorizedTransactionItem As MemorizedTransactionItem, ByVal userState As Object)
            If (Me.SetMemorizedTransactionOperationCompleted Is Nothing) Then
                Me.SetMemorizedTransactionOperationCompleted = AddressOf Me.OnSetMemorizedTransactionOperationCompleted
            End If
            ' The completion handler is shared by all outstanding SetMemorizedTransaction calls,
            ' and the caller's userState is what tells them apart.
            Me.InvokeAsync("SetMemorizedTransaction", New Object() {memorizedTransactionItem}, Me.SetMemorizedTransactionOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetMemorizedTransactionOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetMemorizedTransactionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers learn only whether the call failed or was cancelled, because no
                ' result is returned.
                RaiseEvent SetMemorizedTransactionCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RemoveMemorizedTransaction", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RemoveMemorizedTransaction(ByVal memorizedTransactionName As String) As <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> Object
            ' Invoke carries the name as the single wrapped parameter. A fault raises an exception
            ' rather than returning a value.
            Dim results() As Object = Me.Invoke("RemoveMemorizedTransaction", New Object() {memorizedTransactionName})
            ' The return element is declared as Object and nillable, so the caller gets whatever
            ' the serializer built from the response, or Nothing for a nil element, and must check
            ' its type.
            Return results(0)
        End Function
        
        '''<remarks/>
        Public Overloads Sub RemoveMemorizedTransactionAsync(ByVal memorizedTransactionName As String)
            ' Forwards a Nothing state to the two-argument overload.
            Me.RemoveMemorizedTransactionAsync(memorizedTransactionName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RemoveMemorizedTransactionAsync(ByVal memorizedTransactionName As String, ByVal userState As Object)
            If (Me.RemoveMemorizedTransactionOperationCompleted Is Nothing) Then
                Me.RemoveMemorizedTransactionOperationCompleted = AddressOf Me.OnRemoveMemorizedTransactionOperationCompleted
            End If
            ' The callback stored in RemoveMemorizedTransactionOperationCompleted is created once
            ' and shared by all later remove calls.
            Me.InvokeAsync("RemoveMemorizedTransaction", New Object() {memorizedTransactionName}, Me.RemoveMemorizedTransactionOperationCompleted, userState)
        End Sub
        
        Private Sub OnRemoveMemorizedTransactionOperationCompleted(ByVal arg As Object)
            If (Not (Me.RemoveMemorizedTransactionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The untyped Results array is passed on unchanged, so element zero reaches
                ' subscribers in whatever form the blocking call would have returned it.
                RaiseEvent RemoveMemorizedTransactionCompleted(Me, New RemoveMemorizedTransactionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetTimeTracksList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTimeTracksList() As <System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> TimeTrackItem()
            ' New Object(-1) {} has an upper bound of -1, which makes a zero-length array,
            ' matching an operation that takes no parameters.
            Dim results() As Object = Me.Invoke("GetTimeTracksList", New Object(-1) {})
            ' Each array member travels as an item element. With IsNullable set to false, a
            ' Nothing entry is omitted rather than written as nil. The cast expects the serializer
            ' to have built a TimeTrackItem array.
            Return CType(results(0),TimeTrackItem())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetTimeTracksListAsync()
            ' Forwards with a Nothing state, since this operation has no arguments to pass
            ' through.
            Me.GetTimeTracksListAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetTimeTracksListAsync(ByVal userState As Object)
            If (Me.GetTimeTracksListOperationCompleted Is Nothing) Then
                Me.GetTimeTracksListOperationCompleted = AddressOf Me.OnGetTimeTracksListOperationCompleted
            End If
            ' The empty argument array here matches the blocking call, so both paths send the same
            ' request body.
            Me.InvokeAsync("GetTimeTracksList", New Object(-1) {}, Me.GetTimeTracksListOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetTimeTracksListOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetTimeTracksListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers get the raw Results array, where element zero holds the
                ' TimeTrackItem array.
                RaiseEvent GetTimeTracksListCompleted(Me, New GetTimeTracksListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetTimeTrack", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTimeTrack(ByVal timeTrackName As String) As <System.Xml.Serialization.XmlElementAttribute("item", IsNullable:=true)> TimeTrackItem
            ' The single track name is wrapped as the request's one parameter.
            Dim results() As Object = Me.Invoke("GetTimeTrack", New Object() {timeTrackName})
            ' The nillable item element lets the server answer with nil, which becomes Nothing
            ' here instead of an exception.
            Return CType(results(0),TimeTrackItem)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetTimeTrackAsync(ByVal timeTrackName As String)
            ' Forwards a Nothing state to the two-argument overload.
            Me.GetTimeTrackAsync(timeTrackName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetTimeTrackAsync(ByVal timeTrackName As String, ByVal userState As Object)
            If (Me.GetTimeTrackOperationCompleted Is Nothing) Then
                Me.GetTimeTrackOperationCompleted = AddressOf Me.OnGetTimeTrackOperationCompleted
            End If
            ' The callback is created on first use and kept in GetTimeTrackOperationCompleted for
            ' every later call.
            Me.InvokeAsync("GetTimeTrack", New Object() {timeTrackName}, Me.GetTimeTrackOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetTimeTrackOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetTimeTrackCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is passed through unchanged, so a nil response reaches subscribers as a
                ' Nothing element.
                RaiseEvent GetTimeTrackCompleted(Me, New GetTimeTrackCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TimeTrackNameIsPresent", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TimeTrackNameIsPresent(ByVal timeTrackName As String) As Boolean
            ' The track name is sent as the only parameter.
            Dim results() As Object = Me.Invoke("TimeTrackNameIsPresent", New Object() {timeTrackName})
            ' An element zero of Nothing converts to False here, so the caller cannot tell a
            ' missing result from a negative answer.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub TimeTrackNameIsPresentAsync(ByVal timeTrackName As String)
            ' Forwards with a Nothing state.
            Me.TimeTrackNameIsPresentAsync(timeTrackName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub TimeTrackNameIsPresentAsync(ByVal timeTrackName As String, ByVal userState As Object)
            If (Me.TimeTrackNameIsPresentOperationCompleted Is Nothing) Then
                Me.TimeTrackNameIsPresentOperationCompleted = AddressOf Me.OnTimeTrackNameIsPresentOperationCompleted
            End If
            ' The answer comes back only through TimeTrackNameIsPresentCompleted. Any handler must
            ' be attached before the call completes or the result is lost.
            Me.InvokeAsync("TimeTrackNameIsPresent", New Object() {timeTrackName}, Me.TimeTrackNameIsPresentOperationCompleted, userState)
        End Sub
        
        Private Sub OnTimeTrackNameIsPresentOperationCompleted(ByVal arg As Object)
            If (Not (Me.TimeTrackNameIsPresentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' When Error is set, subscribers should not read a result from these args.
                RaiseEvent TimeTrackNameIsPresentCompleted(Me, New TimeTrackNameIsPresentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NewTimeTrack", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub NewTimeTrack(ByVal timeTrackItem As TimeTrackItem)
            ' The return array from Invoke is ignored because the operation has no result. Failure
            ' shows only as an exception.
            Me.Invoke("NewTimeTrack", New Object() {timeTrackItem})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub NewTimeTrackAsync(ByVal timeTrackItem As TimeTrackItem)
            ' Forwards with a Nothing state.
            Me.NewTimeTrackAsync(timeTrackItem, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub NewTimeTrackAsync(ByVal timeTrackItem As TimeTrackItem, ByVal userState As Object)
            If (Me.NewTimeTrackOperationCompleted Is Nothing) Then
                Me.NewTimeTrackOperationCompleted = AddressOf Me.OnNewTimeTrackOperationCompleted
            End If
            ' The item is serialized when the request goes out, so changes to it before then can
            ' still reach the request.
            Me.InvokeAsync("NewTimeTrack", New Object() {timeTrackItem}, Me.NewTimeTrackOperationCompleted, userState)
        End Sub
        
        Private Sub OnNewTimeTrackOperationCompleted(ByVal arg As Object)
            If (Not (Me.NewTimeTrackCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' No Results array exists for this operation, so only Error, Cancelled and
                ' UserState are reported.
                RaiseEvent NewTimeTrackCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetTimeTrack", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SetTimeTrack(ByVal timeTrackItem As TimeTrackItem)
            ' This mirrors NewTimeTrack apart from the operation name. Any difference in behaviour
            ' comes from the server, not from this method.
            Me.Invoke("SetTimeTrack", New Object() {timeTrackItem})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetTimeTrackAsync(ByVal timeTrackItem As TimeTrackItem)
            ' Forwards with a Nothing state.
            Me.SetTimeTrackAsync(timeTrackItem, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetTimeTrackAsync(ByVal timeTrackItem As TimeTrackItem, ByVal userState As Object)
            If (Me.SetTimeTrackOperationCompleted Is Nothing) Then
                Me.SetTimeTrackOperationCompleted = AddressOf Me.OnSetTimeTrackOperationCompleted
            End If
            ' All outstanding SetTimeTrack calls share one callback, and userState is what
            ' distinguishes them on completion.
            Me.InvokeAsync("SetTimeTrack", New Object() {timeTrackItem}, Me.SetTimeTrackOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetTimeTrackOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetTimeTrackCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers learn only whether the call faulted or was cancelled.
                RaiseEvent SetTimeTrackCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RemoveTimeTrack", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RemoveTimeTrack(ByVal timeTrackName As String) As <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> Object
            ' The name is the single wrapped parameter.
            Dim results() As Object = Me.Invoke("RemoveTimeTrack", New Object() {timeTrackName})
            ' The result is untyped and nillable, so the caller receives the deserialized object
            ' or Nothing and must check it.
            Return results(0)
        End Function
        
        '''<remarks/>
        Public Overloads Sub RemoveTimeTrackAsync(ByVal timeTrackName As String)
            ' Forwards a Nothing state.
            Me.RemoveTimeTrackAsync(timeTrackName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RemoveTimeTrackAsync(ByVal timeTrackName As String, ByVal userState As Object)
            If (Me.RemoveTimeTrackOperationCompleted Is Nothing) Then
                Me.RemoveTimeTrackOperationCompleted = AddressOf Me.OnRemoveTimeTrackOperationCompleted
            End If
            ' The callback is built on the first call and reused for later ones.
            Me.InvokeAsync("RemoveTimeTrack", New Object() {timeTrackName}, Me.RemoveTimeTrackOperationCompleted, userState)
        End Sub
        
        Private Sub OnRemoveTimeTrackOperationCompleted(ByVal arg As Object)
            If (Not (Me.RemoveTimeTrackCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The untyped Results array reaches subscribers unchanged.
                RaiseEvent RemoveTimeTrackCompleted(Me, New RemoveTimeTrackCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetBankAccountsList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetBankAccountsList() As <System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> AccountItem()
            ' A zero-length argument array is passed because this operation takes no parameters.
            Dim results() As Object = Me.Invoke("GetBankAccountsList", New Object(-1) {})
            ' The array items arrive as item elements and null entries are never sent as nil, so
            ' any Nothing in the array did not come from an explicit nil element.
            Return CType(results(0),AccountItem())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetBankAccountsListAsync()
            ' Forwards with a Nothing state.
            Me.GetBankAccountsListAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetBankAccountsListAsync(ByVal userState As Object)
            If (Me.GetBankAccountsListOperationCompleted Is Nothing) Then
                Me.GetBankAccountsListOperationCompleted = AddressOf Me.OnGetBankAccountsListOperationCompleted
            End If
            ' The request body matches the blocking call. Only the delivery of the result differs.
            Me.InvokeAsync("GetBankAccountsList", New Object(-1) {}, Me.GetBankAccountsListOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetBankAccountsListOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetBankAccountsListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Element zero of Results holds the AccountItem array for subscribers.
                RaiseEvent GetBankAccountsListCompleted(Me, New GetBankAccountsListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetAccountsReceivableList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAccountsReceivableList() As <System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> AccountItem()
            ' The call is parameterless, like the other list operations, so an empty argument
            ' array is sent.
            Dim results() As Object = Me.Invoke("GetAccountsReceivableList", New Object(-1) {})
            ' This uses the same AccountItem array type as the bank-accounts list. The operation
            ' name alone selects which list the server returns.
            Return CType(results(0),AccountItem())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetAccountsReceivableListAsync()
            ' Forwards with a Nothing state.
            Me.GetAccountsReceivableListAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetAccountsReceivableListAsync(ByVal userState As Object)
            If (Me.GetAccountsReceivableListOperationCompleted Is Nothing) Then
                Me.GetAccountsReceivableListOperationCompleted = AddressOf Me.OnGetAccountsReceivableListOperationCompleted
            End If
            ' The callback is created on the first call and then shared by later ones.
            Me.InvokeAsync("GetAccountsReceivableList", New Object(-1) {}, Me.GetAccountsReceivableListOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetAccountsReceivableListOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetAccountsReceivableListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers get the raw Results array, with the account array in element zero.
                RaiseEvent GetAccountsReceivableListCompleted(Me, New GetAccountsReceivableListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetAccountsPayableList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAccountsPayableList() As <System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> AccountItem()
            ' An empty argument array is sent because the operation takes no parameters.
            Dim results() As Object = Me.Invoke("GetAccountsPayableList", New Object(-1) {})
            ' The element type is AccountItem, shared with the other account lists. The operation
            ' name decides the content.
            Return CType(results(0),AccountItem())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetAccountsPayableListAsync()
            ' Forwards with a Nothing state.
            Me.GetAccountsPayableListAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetAccountsPayableListAsync(ByVal userState As Object)
            If (Me.GetAccountsPayableListOperationCompleted Is Nothing) Then
                Me.GetAccountsPayableListOperationCompleted = AddressOf Me.OnGetAccountsPayableListOperationCompleted
            End If
            ' The completion callback is stored once in GetAccountsPayableListOperationCompleted
            ' and reused afterwards.
            Me.InvokeAsync("GetAccountsPayableList", New Object(-1) {}, Me.GetAccountsPayableListOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetAccountsPayableListOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetAccountsPayableListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is passed through as received, so an error or cancellation still raises
                ' the event.
                RaiseEvent GetAccountsPayableListCompleted(Me, New GetAccountsPayableListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetJournalEntriesList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetJournalEntriesList() As <System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> JournalEntryItem()
            ' No parameters are sent, so the argument array has length zero.
            Dim results() As Object = Me.Invoke("GetJournalEntriesList", New Object(-1) {})
            ' Each entry arrives as a non-nillable item element, and the cast expects a
            ' JournalEntryItem array.
            Return CType(results(0),JournalEntryItem())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetJournalEntriesListAsync()
            ' Forwards with a Nothing state.
            Me.GetJournalEntriesListAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetJournalEntriesListAsync(ByVal userState As Object)
            If (Me.GetJournalEntriesListOperationCompleted Is Nothing) Then
                Me.GetJournalEntriesListOperationCompleted = AddressOf Me.OnGetJournalEntriesListOperationCompleted
            End If
            ' The request matches the blocking call, and the result is delivered later through the
            ' stored callback.
            Me.InvokeAsync("GetJournalEntriesList", New Object(-1) {}, Me.GetJournalEntriesListOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetJournalEntriesListOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetJournalEntriesListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Element zero of Results holds the journal entry array for subscribers.
                RaiseEvent GetJournalEntriesListCompleted(Me, New GetJournalEntriesListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetJournalEntry", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetJournalEntry(ByVal journalEntryName As String) As <System.Xml.Serialization.XmlElementAttribute("item", IsNullable:=true)> JournalEntryItem
            ' The entry name is the single wrapped parameter.
            Dim results() As Object = Me.Invoke("GetJournalEntry", New Object() {journalEntryName})
            ' The nillable item element means a nil response comes back as Nothing rather than as
            ' an exception.
            Return CType(results(0),JournalEntryItem)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetJournalEntryAsync(ByVal journalEntryName As String)
            ' Forwards with a Nothing state, so overlapping calls made through this overload
            ' cannot be told apart by their state.
            Me.GetJournalEntryAsync(journalEntryName, Nothing)
        End Sub
        
    End Class
    
End Namespace
