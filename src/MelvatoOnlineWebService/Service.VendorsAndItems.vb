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
        ''' Starts the name check without blocking the caller. The answer arrives through the
        ''' VendorTypeNameIsPresentCompleted event.
        ''' </summary>
        Public Overloads Sub VendorTypeNameIsPresentAsync(ByVal vendorTypeName As String, ByVal userState As Object)
            ' The delegate is created on the first asynchronous call and reused by every later
            ' one. The field is Nothing only before that first call.
            If (Me.VendorTypeNameIsPresentOperationCompleted Is Nothing) Then
                ' AddressOf binds the delegate to this proxy instance, so the callback reads this
                ' instance's event field. A second Service object builds its own delegate and
                ' raises events only to its own handlers.
                Me.VendorTypeNameIsPresentOperationCompleted = AddressOf Me.OnVendorTypeNameIsPresentOperationCompleted
            End If
            ' The completion delegate runs on the synchronization context captured when this call
            ' starts. A call started on the UI thread therefore reports back on the UI thread, and
            ' handlers may update controls directly.
            Me.InvokeAsync("VendorTypeNameIsPresent", New Object() {vendorTypeName}, Me.VendorTypeNameIsPresentOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The base class calls this method once for each finished VendorTypeNameIsPresentAsync
        ''' call and passes the completion data it gathered. The method only repackages that data
        ''' into this operation's own event arguments type.
        ''' </summary>
        Private Sub OnVendorTypeNameIsPresentOperationCompleted(ByVal arg As Object)
            ' If no handler is attached, the outcome is dropped, including any server error.
            ' Callers that need to see failures must subscribe before starting the call.
            If (Not (Me.VendorTypeNameIsPresentCompletedEvent) Is Nothing) Then
                ' The callback argument is always an InvokeCompletedEventArgs here. This cast
                ' would fail if the delegate were wired to any other callback.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are passed through unchanged. Check Error before reading the
                ' result, because a failed call has no usable result.
                RaiseEvent VendorTypeNameIsPresentCompleted(Me, New VendorTypeNameIsPresentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SOAP action and both namespaces must match what the service publishes, because the
        ''' server routes the request by them. If they differ, every call to this operation fails.
        ''' With the Wrapped parameter style, the parameter name vendorType is also the XML element
        ''' name in the request, so renaming the parameter changes what is sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NewVendorType", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub NewVendorType(ByVal vendorType As VendorTypeItem)
            ' The operation string must equal this method's name. Invoke looks up the method by
            ' that name to read the SOAP attribute above, and the Async overloads reuse the same
            ' string, so renaming only one side breaks both. The call blocks the calling thread
            ' until the reply arrives or Timeout expires, and a SOAP fault from the server is
            ' thrown as a SoapException.
            Me.Invoke("NewVendorType", New Object() {vendorType})
        End Sub
        
        ''' <summary>
        ''' Both overloads of this operation lead into the two-argument version. The delegate setup
        ''' and the InvokeAsync call therefore live in one place, and a change there covers both
        ''' entry points.
        ''' </summary>
        Public Overloads Sub NewVendorTypeAsync(ByVal vendorType As VendorTypeItem)
            ' Passing Nothing as the user state leaves the completion arguments with no token for
            ' telling overlapping calls apart.
            Me.NewVendorTypeAsync(vendorType, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is handed back untouched in the completion arguments. It is also the key that
        ''' CancelAsync uses to cancel this call, so overlapping calls that may need cancelling
        ''' should each get their own object.
        ''' </summary>
        Public Overloads Sub NewVendorTypeAsync(ByVal vendorType As VendorTypeItem, ByVal userState As Object)
            ' Each operation keeps its own delegate field. A NewVendorType completion can only
            ' reach OnNewVendorTypeOperationCompleted and never another operation's callback.
            If (Me.NewVendorTypeOperationCompleted Is Nothing) Then
                ' This runs once per proxy instance. For every later NewVendorTypeAsync call on
                ' the same object, the test above is false and the stored delegate is reused.
                Me.NewVendorTypeOperationCompleted = AddressOf Me.OnNewVendorTypeOperationCompleted
            End If
            ' Each call builds its own argument array, so overlapping calls share no request data.
            Me.InvokeAsync("NewVendorType", New Object() {vendorType}, Me.NewVendorTypeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This runs when a NewVendorTypeAsync call ends, whether it succeeded, failed or was
        ''' cancelled. All three outcomes reach subscribers through the same event and are told
        ''' apart only by the Error and Cancelled fields.
        ''' </summary>
        Private Sub OnNewVendorTypeOperationCompleted(ByVal arg As Object)
            ' NewVendorTypeCompletedEvent is the hidden backing field that VB generates for the
            ' NewVendorTypeCompleted event. It is Nothing while no handler is attached, and that
            ' is the case this test skips.
            If (Not (Me.NewVendorTypeCompletedEvent) Is Nothing) Then
                ' Only Error, Cancelled and UserState are read from invokeArgs below. Results is
                ' ignored because the operation declares no return value.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' New and Set operations return nothing, so the plain AsyncCompletedEventArgs with
                ' error, cancellation and user state is enough.
                RaiseEvent NewVendorTypeCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' SetVendorType differs from NewVendorType only in its action and operation name. Both
        ''' send a VendorTypeItem wrapped under the element name vendorType, so the server tells
        ''' them apart by the action, not by the payload.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetVendorType", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SetVendorType(ByVal vendorType As VendorTypeItem)
            ' Invoke returns an array even for an operation with no return value, and this Sub
            ' discards it. A SetVendorType caller therefore learns of a failure only through an
            ' exception.
            Me.Invoke("SetVendorType", New Object() {vendorType})
        End Sub
        
        ''' <summary>
        ''' This forwards with a Nothing user state. The two-argument overload below sets up the
        ''' completion delegate and starts the call.
        ''' </summary>
        Public Overloads Sub SetVendorTypeAsync(ByVal vendorType As VendorTypeItem)
            Me.SetVendorTypeAsync(vendorType, Nothing)
        End Sub
        
        ''' <summary>
        ''' This starts SetVendorType without blocking. A server error is not thrown here; it
        ''' arrives later as Error in the SetVendorTypeCompleted arguments.
        ''' </summary>
        Public Overloads Sub SetVendorTypeAsync(ByVal vendorType As VendorTypeItem, ByVal userState As Object)
            If (Me.SetVendorTypeOperationCompleted Is Nothing) Then
                ' The delegate is created lazily, as for the other operations. It is kept in
                ' SetVendorTypeOperationCompleted so that later calls reuse it.
                Me.SetVendorTypeOperationCompleted = AddressOf Me.OnSetVendorTypeOperationCompleted
            End If
            ' The operation name and argument array must agree with the synchronous SetVendorType.
            ' InvokeAsync resolves the same method by this string and checks the array against
            ' that method's single parameter.
            Me.InvokeAsync("SetVendorType", New Object() {vendorType}, Me.SetVendorTypeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This is the callback for SetVendorTypeAsync. It has the no-result shape that
        ''' NewVendorType, NewVendor, SetVendor, NewItem and SetItem share, all of which raise plain
        ''' AsyncCompletedEventArgs.
        ''' </summary>
        Private Sub OnSetVendorTypeOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetVendorTypeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' For a Sub operation, nothing in these arguments carries a result. A handler
                ' learns of success only by finding Error is Nothing and Cancelled is False.
                RaiseEvent SetVendorTypeCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The vendor-type operations here are NewVendorType and SetVendorType, which return
        ''' nothing, and RemoveVendorType, which returns a value. RemoveVendor and RemoveItem share
        ''' this name-in, Object-out shape.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RemoveVendorType", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RemoveVendorType(ByVal vendorTypeName As String) As Object
            ' The argument array must list values in this method's parameter order. The returned
            ' array holds the operation's return value at index 0.
            Dim results() As Object = Me.Invoke("RemoveVendorType", New Object() {vendorTypeName})
            ' The reply is returned as Object without conversion, so callers must cast it to the
            ' type they expect.
            Return results(0)
        End Function
        
        ''' <summary>
        ''' This forwards to the two-argument overload with no user state, so the completion event
        ''' cannot tell this call apart from others started the same way.
        ''' </summary>
        Public Overloads Sub RemoveVendorTypeAsync(ByVal vendorTypeName As String)
            Me.RemoveVendorTypeAsync(vendorTypeName, Nothing)
        End Sub
        
        ''' <summary>
        ''' The call returns at once. A server error shows up later as Error on
        ''' RemoveVendorTypeCompleted, and the returned value shows up in that event's Results-based
        ''' arguments.
        ''' </summary>
        Public Overloads Sub RemoveVendorTypeAsync(ByVal vendorTypeName As String, ByVal userState As Object)
            If (Me.RemoveVendorTypeOperationCompleted Is Nothing) Then
                Me.RemoveVendorTypeOperationCompleted = AddressOf Me.OnRemoveVendorTypeOperationCompleted
            End If
            ' vendorTypeName is the only array element, which matches the single parameter of
            ' RemoveVendorType. This code applies no check to an empty or Nothing name before
            ' sending it.
            Me.InvokeAsync("RemoveVendorType", New Object() {vendorTypeName}, Me.RemoveVendorTypeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This callback differs from the New and Set ones because it builds
        ''' RemoveVendorTypeCompletedEventArgs from invokeArgs.Results. The reply value is then
        ''' available to the handler.
        ''' </summary>
        Private Sub OnRemoveVendorTypeOperationCompleted(ByVal arg As Object)
            If (Not (Me.RemoveVendorTypeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Unlike the New and Set operations, Remove returns a value, so its completion
                ' arguments carry Results as well as the error and cancellation state.
                RaiseEvent RemoveVendorTypeCompleted(Me, New RemoveVendorTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' With no parameters, the Wrapped request body is just an empty GetVendorsList element in
        ''' the request namespace.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetVendorsList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetVendorsList() As VendorItem()
            ' New Object(-1) {} is an empty array. The operation takes no arguments, but Invoke
            ' still requires an array.
            Dim results() As Object = Me.Invoke("GetVendorsList", New Object(-1) {})
            ' An absent list comes back as Nothing, and the cast passes it through without error.
            ' Callers should test for Nothing as well as for zero length before iterating.
            Return CType(results(0),VendorItem())
        End Function
        
        ''' <summary>
        ''' This forwards with a Nothing user state to the overload that does the work.
        ''' </summary>
        Public Overloads Sub GetVendorsListAsync()
            Me.GetVendorsListAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' This overload takes only a user state because the operation has no inputs. That token is
        ''' still what lets a GetVendorsListCompleted handler match replies when several list
        ''' requests are outstanding.
        ''' </summary>
        Public Overloads Sub GetVendorsListAsync(ByVal userState As Object)
            If (Me.GetVendorsListOperationCompleted Is Nothing) Then
                Me.GetVendorsListOperationCompleted = AddressOf Me.OnGetVendorsListOperationCompleted
            End If
            ' This is the same empty array as in the synchronous GetVendorsList. New Object(-1) {}
            ' has upper bound -1 and so Length 0, whereas New Object(0) {} would hold one Nothing
            ' element and no longer match the zero parameters.
            Me.InvokeAsync("GetVendorsList", New Object(-1) {}, Me.GetVendorsListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This callback is for GetVendorsListAsync. The typed arguments receive the whole Results
        ''' array, in which the vendor list sits at index 0, as in the synchronous call.
        ''' </summary>
        Private Sub OnGetVendorsListOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetVendorsListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' If the call failed, the Results array handed over here has no usable list. The
                ' typed arguments still carry the Error, and a handler should check it first.
                RaiseEvent GetVendorsListCompleted(Me, New GetVendorsListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' GetVendor sends vendorName as its only element. This proxy does no matching of its own,
        ''' so what counts as a match is decided by the reply the server sends.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetVendor", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetVendor(ByVal vendorName As String) As VendorItem
            ' Invoke builds the reply object from this method's declared return type, VendorItem,
            ' which it finds by the operation name. The CType below therefore receives an object
            ' the serializer made for that type, or Nothing.
            Dim results() As Object = Me.Invoke("GetVendor", New Object() {vendorName})
            ' A reply without a record gives Nothing here rather than an exception, so check the
            ' result before using its members.
            Return CType(results(0),VendorItem)
        End Function
        
        ''' <summary>
        ''' This forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub GetVendorAsync(ByVal vendorName As String)
            Me.GetVendorAsync(vendorName, Nothing)
        End Sub
        
        ''' <summary>
        ''' The lookup result reaches the GetVendorCompleted handler instead of being returned. Any
        ''' code that needs the vendor must continue inside that handler.
        ''' </summary>
        Public Overloads Sub GetVendorAsync(ByVal vendorName As String, ByVal userState As Object)
            If (Me.GetVendorOperationCompleted Is Nothing) Then
                Me.GetVendorOperationCompleted = AddressOf Me.OnGetVendorOperationCompleted
            End If
            ' vendorName is carried by reference in a new array for this call only. Overlapping
            ' GetVendorAsync calls each send their own name.
            Me.InvokeAsync("GetVendor", New Object() {vendorName}, Me.GetVendorOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This callback is for GetVendorAsync. It passes Results on so that the typed arguments
        ''' can expose the vendor that was found.
        ''' </summary>
        Private Sub OnGetVendorOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetVendorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetVendorCompleted(Me, New GetVendorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' VendorNameIsPresent declares Boolean, so Invoke deserializes the reply element as a
        ''' boolean value before the conversion below.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/VendorNameIsPresent", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function VendorNameIsPresent(ByVal vendorName As String) As Boolean
            ' The single argument is the name to test. The proxy sends it unchanged, with no
            ' trimming or case folding.
            Dim results() As Object = Me.Invoke("VendorNameIsPresent", New Object() {vendorName})
            ' The result is unboxed to Boolean. Under Option Strict Off, a missing value converts
            ' to False, which reads the same as "not present".
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' This forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub VendorNameIsPresentAsync(ByVal vendorName As String)
            Me.VendorNameIsPresentAsync(vendorName, Nothing)
        End Sub
        
        ''' <summary>
        ''' Checks started this way report through VendorNameIsPresentCompleted. A caller that
        ''' starts one and reads a flag straight afterwards sees no answer yet, because the reply
        ''' comes only with the event.
        ''' </summary>
        Public Overloads Sub VendorNameIsPresentAsync(ByVal vendorName As String, ByVal userState As Object)
            If (Me.VendorNameIsPresentOperationCompleted Is Nothing) Then
                Me.VendorNameIsPresentOperationCompleted = AddressOf Me.OnVendorNameIsPresentOperationCompleted
            End If
            ' The operation string here must stay identical to the one in VendorNameIsPresent,
            ' because both calls resolve the method and its SOAP attribute by this name.
            Me.InvokeAsync("VendorNameIsPresent", New Object() {vendorName}, Me.VendorNameIsPresentOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This callback is for VendorNameIsPresentAsync. It passes Results so that the handler can
        ''' read the Boolean answer from the typed arguments.
        ''' </summary>
        Private Sub OnVendorNameIsPresentOperationCompleted(ByVal arg As Object)
            If (Not (Me.VendorNameIsPresentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent VendorNameIsPresentCompleted(Me, New VendorNameIsPresentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' NewVendor and SetVendor both send a whole VendorItem under the element name vendor. From
        ''' this proxy's side, only the SOAP action and operation name differ.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NewVendor", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub NewVendor(ByVal vendor As VendorItem)
            ' Because Invoke blocks until the reply, the VendorItem has been fully sent by the
            ' time this returns. Changes the caller makes to it afterwards are not sent.
            Me.Invoke("NewVendor", New Object() {vendor})
        End Sub
        
        ''' <summary>
        ''' This forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub NewVendorAsync(ByVal vendor As VendorItem)
            Me.NewVendorAsync(vendor, Nothing)
        End Sub
        
        ''' <summary>
        ''' The array below holds a reference to vendor, not a copy. The object should therefore
        ''' stay unchanged until NewVendorCompleted fires.
        ''' </summary>
        Public Overloads Sub NewVendorAsync(ByVal vendor As VendorItem, ByVal userState As Object)
            If (Me.NewVendorOperationCompleted Is Nothing) Then
                Me.NewVendorOperationCompleted = AddressOf Me.OnNewVendorOperationCompleted
            End If
            ' This has the same argument layout as the synchronous NewVendor: one element, in the
            ' single parameter's position.
            Me.InvokeAsync("NewVendor", New Object() {vendor}, Me.NewVendorOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This callback is for NewVendorAsync. Like the other no-result operations, it raises
        ''' plain AsyncCompletedEventArgs.
        ''' </summary>
        Private Sub OnNewVendorOperationCompleted(ByVal arg As Object)
            If (Not (Me.NewVendorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent NewVendorCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' SetVendor has the same parameter shape as NewVendor but its own SOAP action, so the
        ''' server runs a different operation on the same kind of payload.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetVendor", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SetVendor(ByVal vendor As VendorItem)
            ' Any result array from Invoke is discarded. A failure reaches the caller only as an
            ' exception from this call.
            Me.Invoke("SetVendor", New Object() {vendor})
        End Sub
        
        Public Overloads Sub SetVendorAsync(ByVal vendor As VendorItem)
            Me.SetVendorAsync(vendor, Nothing)
        End Sub
        
        ''' <summary>
        ''' The reference to vendor is what gets sent, so the object should not be changed until
        ''' SetVendorCompleted is raised.
        ''' </summary>
        Public Overloads Sub SetVendorAsync(ByVal vendor As VendorItem, ByVal userState As Object)
            If (Me.SetVendorOperationCompleted Is Nothing) Then
                Me.SetVendorOperationCompleted = AddressOf Me.OnSetVendorOperationCompleted
            End If
            Me.InvokeAsync("SetVendor", New Object() {vendor}, Me.SetVendorOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This callback is for SetVendorAsync. It raises SetVendorCompleted with the error,
        ''' cancellation flag and user state only.
        ''' </summary>
        Private Sub OnSetVendorOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetVendorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetVendorCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' RemoveVendor mirrors RemoveVendorType. It takes a name rather than a VendorItem and
        ''' returns the reply as Object.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RemoveVendor", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RemoveVendor(ByVal vendorName As String) As Object
            Dim results() As Object = Me.Invoke("RemoveVendor", New Object() {vendorName})
            ' Index 0 of the results array holds the return value, as in the other value-returning
            ' operations. It is returned without a cast.
            Return results(0)
        End Function
        
        Public Overloads Sub RemoveVendorAsync(ByVal vendorName As String)
            Me.RemoveVendorAsync(vendorName, Nothing)
        End Sub
        
        ''' <summary>
        ''' A removal started this way reports through RemoveVendorCompleted, whose arguments carry
        ''' the reply value along with any error.
        ''' </summary>
        Public Overloads Sub RemoveVendorAsync(ByVal vendorName As String, ByVal userState As Object)
            If (Me.RemoveVendorOperationCompleted Is Nothing) Then
                Me.RemoveVendorOperationCompleted = AddressOf Me.OnRemoveVendorOperationCompleted
            End If
            Me.InvokeAsync("RemoveVendor", New Object() {vendorName}, Me.RemoveVendorOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This callback is for RemoveVendorAsync. It uses RemoveVendorCompletedEventArgs because
        ''' the operation returns a value.
        ''' </summary>
        Private Sub OnRemoveVendorOperationCompleted(ByVal arg As Object)
            If (Not (Me.RemoveVendorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RemoveVendorCompleted(Me, New RemoveVendorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' GetItemsList, like GetVendorsList and GetFamiliesList, takes no arguments and returns an
        ''' array typed by this method's declaration.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetItemsList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetItemsList() As ItemItem()
            Dim results() As Object = Me.Invoke("GetItemsList", New Object(-1) {})
            ' As with the vendor list, an absent list passes through the cast as Nothing. Callers
            ' must handle both Nothing and an empty array.
            Return CType(results(0),ItemItem())
        End Function
        
        Public Overloads Sub GetItemsListAsync()
            Me.GetItemsListAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' This overload takes only a user state because the operation has no inputs. It shares the
        ''' empty-array argument form with GetItemsList.
        ''' </summary>
        Public Overloads Sub GetItemsListAsync(ByVal userState As Object)
            If (Me.GetItemsListOperationCompleted Is Nothing) Then
                Me.GetItemsListOperationCompleted = AddressOf Me.OnGetItemsListOperationCompleted
            End If
            Me.InvokeAsync("GetItemsList", New Object(-1) {}, Me.GetItemsListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This callback is for GetItemsListAsync. It passes the raw Results to the typed
        ''' arguments, where the item array sits at index 0.
        ''' </summary>
        Private Sub OnGetItemsListOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetItemsListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetItemsListCompleted(Me, New GetItemsListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' GetItem takes the item name as its only element and returns one ItemItem, or Nothing
        ''' when the reply holds none.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetItem", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetItem(ByVal itemName As String) As ItemItem
            Dim results() As Object = Me.Invoke("GetItem", New Object() {itemName})
            ' The serializer has already built this object for the declared ItemItem type, so the
            ' cast only changes the static type.
            Return CType(results(0),ItemItem)
        End Function
        
        Public Overloads Sub GetItemAsync(ByVal itemName As String)
            Me.GetItemAsync(itemName, Nothing)
        End Sub
        
        ''' <summary>
        ''' The found item reaches the GetItemCompleted handler rather than the caller. Code that
        ''' needs it must run in that handler.
        ''' </summary>
        Public Overloads Sub GetItemAsync(ByVal itemName As String, ByVal userState As Object)
            If (Me.GetItemOperationCompleted Is Nothing) Then
                Me.GetItemOperationCompleted = AddressOf Me.OnGetItemOperationCompleted
            End If
            Me.InvokeAsync("GetItem", New Object() {itemName}, Me.GetItemOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This callback is for GetItemAsync. It passes Results so that the handler can read the
        ''' item.
        ''' </summary>
        Private Sub OnGetItemOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetItemCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetItemCompleted(Me, New GetItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' ItemNameIsPresent follows the same Boolean rule as VendorNameIsPresent, including the
        ''' False result for a missing value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ItemNameIsPresent", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ItemNameIsPresent(ByVal itemName As String) As Boolean
            Dim results() As Object = Me.Invoke("ItemNameIsPresent", New Object() {itemName})
            ' For example, a reply of true unboxes here to True. An absent value becomes False,
            ' the same answer as a name that is not present.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub ItemNameIsPresentAsync(ByVal itemName As String)
            Me.ItemNameIsPresentAsync(itemName, Nothing)
        End Sub
        
        ''' <summary>
        ''' The Boolean answer reaches the ItemNameIsPresentCompleted handler. Until that event
        ''' fires, no result is available.
        ''' </summary>
        Public Overloads Sub ItemNameIsPresentAsync(ByVal itemName As String, ByVal userState As Object)
            If (Me.ItemNameIsPresentOperationCompleted Is Nothing) Then
                Me.ItemNameIsPresentOperationCompleted = AddressOf Me.OnItemNameIsPresentOperationCompleted
            End If
            Me.InvokeAsync("ItemNameIsPresent", New Object() {itemName}, Me.ItemNameIsPresentOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This callback is for ItemNameIsPresentAsync. It passes Results to the typed arguments
        ''' that carry the Boolean answer.
        ''' </summary>
        Private Sub OnItemNameIsPresentOperationCompleted(ByVal arg As Object)
            If (Not (Me.ItemNameIsPresentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ItemNameIsPresentCompleted(Me, New ItemNameIsPresentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' NewItem sends a whole ItemItem under the element name item. Renaming the parameter would
        ''' rename that element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NewItem", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub NewItem(ByVal item As ItemItem)
            ' This blocks until the server replies. The ItemItem is sent in full before this
            ' returns, and a fault is raised as an exception.
            Me.Invoke("NewItem", New Object() {item})
        End Sub
        
        Public Overloads Sub NewItemAsync(ByVal item As ItemItem)
            Me.NewItemAsync(item, Nothing)
        End Sub
        
        ''' <summary>
        ''' The array holds a reference to item, so the object should stay unchanged until
        ''' NewItemCompleted is raised.
        ''' </summary>
        Public Overloads Sub NewItemAsync(ByVal item As ItemItem, ByVal userState As Object)
            If (Me.NewItemOperationCompleted Is Nothing) Then
                Me.NewItemOperationCompleted = AddressOf Me.OnNewItemOperationCompleted
            End If
            Me.InvokeAsync("NewItem", New Object() {item}, Me.NewItemOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This callback is for NewItemAsync. It raises plain AsyncCompletedEventArgs because the
        ''' operation has no return value.
        ''' </summary>
        Private Sub OnNewItemOperationCompleted(ByVal arg As Object)
            If (Not (Me.NewItemCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent NewItemCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' SetItem shares NewItem's payload shape. Only the action and operation name lead the
        ''' server to a different operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetItem", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SetItem(ByVal item As ItemItem)
            Me.Invoke("SetItem", New Object() {item})
        End Sub
        
        Public Overloads Sub SetItemAsync(ByVal item As ItemItem)
            Me.SetItemAsync(item, Nothing)
        End Sub
        
        ''' <summary>
        ''' A failed update started here is reported only through Error in SetItemCompleted; nothing
        ''' is thrown to the caller.
        ''' </summary>
        Public Overloads Sub SetItemAsync(ByVal item As ItemItem, ByVal userState As Object)
            If (Me.SetItemOperationCompleted Is Nothing) Then
                Me.SetItemOperationCompleted = AddressOf Me.OnSetItemOperationCompleted
            End If
            Me.InvokeAsync("SetItem", New Object() {item}, Me.SetItemOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This callback is for SetItemAsync. It raises SetItemCompleted with the error,
        ''' cancellation flag and user state.
        ''' </summary>
        Private Sub OnSetItemOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetItemCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetItemCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' RemoveItem has the same shape as RemoveVendor and RemoveVendorType: a name goes in, and
        ''' an untyped value comes back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RemoveItem", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RemoveItem(ByVal itemName As String) As Object
            Dim results() As Object = Me.Invoke("RemoveItem", New Object() {itemName})
            ' The value at index 0 is returned as Object. Callers must cast it to whatever type
            ' they expect.
            Return results(0)
        End Function
        
        Public Overloads Sub RemoveItemAsync(ByVal itemName As String)
            Me.RemoveItemAsync(itemName, Nothing)
        End Sub
        
        ''' <summary>
        ''' The removal result reaches the RemoveItemCompleted handler through typed arguments built
        ''' from Results.
        ''' </summary>
        Public Overloads Sub RemoveItemAsync(ByVal itemName As String, ByVal userState As Object)
            If (Me.RemoveItemOperationCompleted Is Nothing) Then
                Me.RemoveItemOperationCompleted = AddressOf Me.OnRemoveItemOperationCompleted
            End If
            Me.InvokeAsync("RemoveItem", New Object() {itemName}, Me.RemoveItemOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This callback is for RemoveItemAsync. It uses RemoveItemCompletedEventArgs because the
        ''' operation returns a value.
        ''' </summary>
        Private Sub OnRemoveItemOperationCompleted(ByVal arg As Object)
            If (Not (Me.RemoveItemCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RemoveItemCompleted(Me, New RemoveItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' GetFamiliesList takes no arguments. Its Wrapped request is an empty element, and its
        ''' reply is read as a FamilyItem array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetFamiliesList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetFamiliesList() As FamilyItem()
            Dim results() As Object = Me.Invoke("GetFamiliesList", New Object(-1) {})
            ' An absent list gives Nothing, not an empty array. Iterating the result without a
            ' check would fail in that case.
            Return CType(results(0),FamilyItem())
        End Function
        
        Public Overloads Sub GetFamiliesListAsync()
            Me.GetFamiliesListAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' This starts the families request with the same empty argument array as the synchronous
        ''' call. The user state is the only way to tell overlapping requests apart.
        ''' </summary>
        Public Overloads Sub GetFamiliesListAsync(ByVal userState As Object)
            If (Me.GetFamiliesListOperationCompleted Is Nothing) Then
                Me.GetFamiliesListOperationCompleted = AddressOf Me.OnGetFamiliesListOperationCompleted
            End If
            Me.InvokeAsync("GetFamiliesList", New Object(-1) {}, Me.GetFamiliesListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This callback is for GetFamiliesListAsync. It passes Results to the typed arguments that
        ''' expose the FamilyItem array.
        ''' </summary>
        Private Sub OnGetFamiliesListOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetFamiliesListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetFamiliesListCompleted(Me, New GetFamiliesListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' GetFamily takes the family name as its single element and returns one FamilyItem.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetFamily", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetFamily(ByVal familyName As String) As FamilyItem
            Dim results() As Object = Me.Invoke("GetFamily", New Object() {familyName})
            ' A reply without a family gives Nothing here, so check the result before using its
            ' members.
            Return CType(results(0),FamilyItem)
        End Function
        
        ''' <summary>
        ''' This forwards to the two-argument GetFamilyAsync with a Nothing user state. The result
        ''' arrives through the completion event rather than a return value.
        ''' </summary>
        Public Overloads Sub GetFamilyAsync(ByVal familyName As String)
            Me.GetFamilyAsync(familyName, Nothing)
        End Sub
        
    End Class
    
End Namespace
