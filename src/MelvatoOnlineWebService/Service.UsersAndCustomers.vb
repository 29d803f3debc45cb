' Client-side SOAP proxy operations for managing users, customer types and customers on a remote
' web service, each offered as a blocking call plus a pair of asynchronous overloads. A blocking
' call passes its method name and an argument array to the inherited Invoke. Invoke serializes the
' request according to the method's SoapDocumentMethod attribute, waits for the reply and returns
' the decoded values, and the first of these is cast to the declared return type. The asynchronous
' overloads go through the inherited InvokeAsync with a completion delegate that is created on
' first use and kept in a per-operation field. That delegate's handler copies the framework's
' InvokeCompletedEventArgs into an operation-specific completed event, which is the only route by
' which asynchronous results or errors reach callers.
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
        ''' Completion callback for the RemoveAccount asynchronous call. RemoveAccountCompletedEvent
        ''' is the event's backing delegate and is Nothing when no handler is subscribed, so the
        ''' check skips raising the event and the outcome of the call is dropped without notice.
        ''' </summary>
        Private Sub OnRemoveAccountOperationCompleted(ByVal arg As Object)
            If (Not (Me.RemoveAccountCompletedEvent) Is Nothing) Then
                ' The parameter is typed Object because InvokeAsync completion callbacks are
                ' SendOrPostCallback delegates; the framework passes an InvokeCompletedEventArgs,
                ' so the cast holds for callbacks registered through InvokeAsync.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are all forwarded, so a handler can
                ' match the completion to its request by UserState and read the returned values or
                ' the failure.
                RaiseEvent RemoveAccountCompleted(Me, New RemoveAccountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SOAP action URI and the tempuri.org request and response namespaces must match what
        ''' the server publishes, or the call is rejected or the reply cannot be read. Literal use
        ''' with Wrapped style sends a single body element named after the operation, with one child
        ''' per parameter, and unwraps the response the same way.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetUsersList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetUsersList() As UserItem()
            ' Invoke uses this string to find this method's SoapDocumentMethod attribute, so it
            ' must equal the method's own name. New Object(-1) {} has upper bound -1, which gives
            ' a zero-length array and a request with no parameters. A SOAP fault or transport
            ' failure is thrown from Invoke as an exception.
            Dim results() As Object = Me.Invoke("GetUsersList", New Object(-1) {})
            ' results(0) is the operation's return value. If it is Nothing, CType yields Nothing
            ' rather than an empty array, so callers should test for Nothing as well as for zero
            ' length.
            Return CType(results(0),UserItem())
        End Function
        
        ''' <summary>
        ''' Convenience overload that passes a Nothing user state, so completions of several
        ''' outstanding calls cannot be told apart by UserState.
        ''' </summary>
        Public Overloads Sub GetUsersListAsync()
            Me.GetUsersListAsync(Nothing)
        End Sub
        
        Public Overloads Sub GetUsersListAsync(ByVal userState As Object)
            ' The completion delegate is created on first use and cached in its field, so later
            ' calls reuse the same callback instead of allocating a new one.
            If (Me.GetUsersListOperationCompleted Is Nothing) Then
                Me.GetUsersListOperationCompleted = AddressOf Me.OnGetUsersListOperationCompleted
            End If
            ' Returns at once. The outcome, including any exception, arrives later through the
            ' cached callback and GetUsersListCompleted rather than being thrown here.
            Me.InvokeAsync("GetUsersList", New Object(-1) {}, Me.GetUsersListOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetUsersListOperationCompleted(ByVal arg As Object)
            ' With no GetUsersListCompleted subscriber, the fetched list is discarded.
            If (Not (Me.GetUsersListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw Results array is handed to GetUsersListCompletedEventArgs, from which
                ' handlers read the user list.
                RaiseEvent GetUsersListCompleted(Me, New GetUsersListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetUser", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetUser(ByVal userName As String) As UserItem
            ' The user name is the only element of the argument array, matching the single child
            ' element of the wrapped request.
            Dim results() As Object = Me.Invoke("GetUser", New Object() {userName})
            ' A Nothing result passes through CType as Nothing, so an unknown name may come back
            ' as Nothing rather than as an exception.
            Return CType(results(0),UserItem)
        End Function
        
        Public Overloads Sub GetUserAsync(ByVal userName As String)
            Me.GetUserAsync(userName, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy-callback pattern as the other asynchronous overloads; userState is returned
        ''' unchanged in the completed event's UserState.
        ''' </summary>
        Public Overloads Sub GetUserAsync(ByVal userName As String, ByVal userState As Object)
            If (Me.GetUserOperationCompleted Is Nothing) Then
                Me.GetUserOperationCompleted = AddressOf Me.OnGetUserOperationCompleted
            End If
            ' The argument array is built per call, so each pending request keeps its own user
            ' name.
            Me.InvokeAsync("GetUser", New Object() {userName}, Me.GetUserOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetUserOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetUserCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' GetUserCompletedEventArgs wraps the Results array, whose first element is the
                ' UserItem.
                RaiseEvent GetUserCompleted(Me, New GetUserCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UserNameIsPresent", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UserNameIsPresent(ByVal userName As String) As Boolean
            Dim results() As Object = Me.Invoke("UserNameIsPresent", New Object() {userName})
            ' CType to Boolean turns a Nothing result into False, so a missing value reads as not
            ' present instead of failing the cast.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub UserNameIsPresentAsync(ByVal userName As String)
            Me.UserNameIsPresentAsync(userName, Nothing)
        End Sub
        
        ''' <summary>
        ''' The outcome is delivered only through UserNameIsPresentCompleted; a caller that needs
        ''' the Boolean must subscribe before the reply arrives.
        ''' </summary>
        Public Overloads Sub UserNameIsPresentAsync(ByVal userName As String, ByVal userState As Object)
            If (Me.UserNameIsPresentOperationCompleted Is Nothing) Then
                Me.UserNameIsPresentOperationCompleted = AddressOf Me.OnUserNameIsPresentOperationCompleted
            End If
            ' Returns immediately; a failure appears in the completed event's Error instead of
            ' being thrown here.
            Me.InvokeAsync("UserNameIsPresent", New Object() {userName}, Me.UserNameIsPresentOperationCompleted, userState)
        End Sub
        
        Private Sub OnUserNameIsPresentOperationCompleted(ByVal arg As Object)
            If (Not (Me.UserNameIsPresentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean answer travels inside Results and is surfaced by
                ' UserNameIsPresentCompletedEventArgs.
                RaiseEvent UserNameIsPresentCompleted(Me, New UserNameIsPresentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NewUser", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub NewUser(ByVal user As UserItem)
            ' Although NewUser is a Sub, Invoke still blocks until the server replies, and any
            ' value it returns is ignored. Server-side rejection surfaces only as an exception.
            Me.Invoke("NewUser", New Object() {user})
        End Sub
        
        Public Overloads Sub NewUserAsync(ByVal user As UserItem)
            Me.NewUserAsync(user, Nothing)
        End Sub
        
        ''' <summary>
        ''' The UserItem is serialized at request time, so changes made to the object after this
        ''' call may or may not be reflected in what is sent.
        ''' </summary>
        Public Overloads Sub NewUserAsync(ByVal user As UserItem, ByVal userState As Object)
            If (Me.NewUserOperationCompleted Is Nothing) Then
                Me.NewUserOperationCompleted = AddressOf Me.OnNewUserOperationCompleted
            End If
            Me.InvokeAsync("NewUser", New Object() {user}, Me.NewUserOperationCompleted, userState)
        End Sub
        
        Private Sub OnNewUserOperationCompleted(ByVal arg As Object)
            If (Not (Me.NewUserCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Operations without a return value use the base AsyncCompletedEventArgs, which
                ' carries only Error, Cancelled and UserState. Handlers learn whether the server
                ' accepted the user only by checking Error.
                RaiseEvent NewUserCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetUser", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SetUser(ByVal user As UserItem)
            ' SetUser follows the same blocking pattern as NewUser; success is signalled only by
            ' the absence of an exception.
            Me.Invoke("SetUser", New Object() {user})
        End Sub
        
        Public Overloads Sub SetUserAsync(ByVal user As UserItem)
            Me.SetUserAsync(user, Nothing)
        End Sub
        
        ''' <summary>
        ''' The UserItem and userState are passed together, and userState comes back in
        ''' SetUserCompleted so the update can be matched to its request.
        ''' </summary>
        Public Overloads Sub SetUserAsync(ByVal user As UserItem, ByVal userState As Object)
            If (Me.SetUserOperationCompleted Is Nothing) Then
                Me.SetUserOperationCompleted = AddressOf Me.OnSetUserOperationCompleted
            End If
            Me.InvokeAsync("SetUser", New Object() {user}, Me.SetUserOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetUserOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetUserCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' No Results are forwarded here because SetUser returns nothing; only Error shows
                ' whether the update failed.
                RaiseEvent SetUserCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RemoveUser", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RemoveUser(ByVal userName As String) As Object
            Dim results() As Object = Me.Invoke("RemoveUser", New Object() {userName})
            ' results(0) is returned uncast as Object, so its runtime type is whatever the
            ' response deserializes to, and callers must cast it themselves.
            Return results(0)
        End Function
        
        Public Overloads Sub RemoveUserAsync(ByVal userName As String)
            Me.RemoveUserAsync(userName, Nothing)
        End Sub
        
        ''' <summary>
        ''' The asynchronous removal reports its outcome only through RemoveUserCompleted; nothing
        ''' is thrown from this method.
        ''' </summary>
        Public Overloads Sub RemoveUserAsync(ByVal userName As String, ByVal userState As Object)
            If (Me.RemoveUserOperationCompleted Is Nothing) Then
                Me.RemoveUserOperationCompleted = AddressOf Me.OnRemoveUserOperationCompleted
            End If
            Me.InvokeAsync("RemoveUser", New Object() {userName}, Me.RemoveUserOperationCompleted, userState)
        End Sub
        
        Private Sub OnRemoveUserOperationCompleted(ByVal arg As Object)
            If (Not (Me.RemoveUserCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Unlike the void operations, RemoveUser forwards Results, because the synchronous
                ' form returns a value.
                RaiseEvent RemoveUserCompleted(Me, New RemoveUserCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetCustomerTypesList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCustomerTypesList() As CustomerTypeItem()
            ' Zero-length argument array, as in GetUsersList, because the list operation takes no
            ' parameters.
            Dim results() As Object = Me.Invoke("GetCustomerTypesList", New Object(-1) {})
            ' As with the user list, a Nothing result stays Nothing after CType, so callers should
            ' handle both Nothing and an empty array.
            Return CType(results(0),CustomerTypeItem())
        End Function
        
        Public Overloads Sub GetCustomerTypesListAsync()
            Me.GetCustomerTypesListAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily creates and caches the completion delegate, then starts the call; the list
        ''' arrives in GetCustomerTypesListCompleted.
        ''' </summary>
        Public Overloads Sub GetCustomerTypesListAsync(ByVal userState As Object)
            If (Me.GetCustomerTypesListOperationCompleted Is Nothing) Then
                Me.GetCustomerTypesListOperationCompleted = AddressOf Me.OnGetCustomerTypesListOperationCompleted
            End If
            Me.InvokeAsync("GetCustomerTypesList", New Object(-1) {}, Me.GetCustomerTypesListOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCustomerTypesListOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetCustomerTypesListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' GetCustomerTypesListCompletedEventArgs receives the raw Results array holding
                ' the customer type list.
                RaiseEvent GetCustomerTypesListCompleted(Me, New GetCustomerTypesListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetCustomerType", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCustomerType(ByVal customerTypeName As String) As CustomerTypeItem
            ' The customer type name is the single request parameter; the reply's first value is
            ' the matching CustomerTypeItem.
            Dim results() As Object = Me.Invoke("GetCustomerType", New Object() {customerTypeName})
            ' A Nothing reply passes through CType unchanged, so an unmatched name may yield
            ' Nothing instead of an error.
            Return CType(results(0),CustomerTypeItem)
        End Function
        
        Public Overloads Sub GetCustomerTypeAsync(ByVal customerTypeName As String)
            Me.GetCustomerTypeAsync(customerTypeName, Nothing)
        End Sub
        
        Public Overloads Sub GetCustomerTypeAsync(ByVal customerTypeName As String, ByVal userState As Object)
            If (Me.GetCustomerTypeOperationCompleted Is Nothing) Then
                Me.GetCustomerTypeOperationCompleted = AddressOf Me.OnGetCustomerTypeOperationCompleted
            End If
            ' Returns at once; the CustomerTypeItem is read later from
            ' GetCustomerTypeCompletedEventArgs.
            Me.InvokeAsync("GetCustomerType", New Object() {customerTypeName}, Me.GetCustomerTypeOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCustomerTypeOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetCustomerTypeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetCustomerTypeCompleted(Me, New GetCustomerTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CustomerTypeNameIsPresent", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomerTypeNameIsPresent(ByVal customerTypeName As String) As Boolean
            Dim results() As Object = Me.Invoke("CustomerTypeNameIsPresent", New Object() {customerTypeName})
            ' As with UserNameIsPresent, a Nothing value converts to False.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub CustomerTypeNameIsPresentAsync(ByVal customerTypeName As String)
            Me.CustomerTypeNameIsPresentAsync(customerTypeName, Nothing)
        End Sub
        
        Public Overloads Sub CustomerTypeNameIsPresentAsync(ByVal customerTypeName As String, ByVal userState As Object)
            If (Me.CustomerTypeNameIsPresentOperationCompleted Is Nothing) Then
                Me.CustomerTypeNameIsPresentOperationCompleted = AddressOf Me.OnCustomerTypeNameIsPresentOperationCompleted
            End If
            ' The presence answer reaches callers only through CustomerTypeNameIsPresentCompleted,
            ' so a caller without a handler never sees it.
            Me.InvokeAsync("CustomerTypeNameIsPresent", New Object() {customerTypeName}, Me.CustomerTypeNameIsPresentOperationCompleted, userState)
        End Sub
        
        Private Sub OnCustomerTypeNameIsPresentOperationCompleted(ByVal arg As Object)
            If (Not (Me.CustomerTypeNameIsPresentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CustomerTypeNameIsPresentCompleted(Me, New CustomerTypeNameIsPresentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NewCustomerType", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub NewCustomerType(ByVal customerType As CustomerTypeItem)
            ' Blocks until the server replies; an error creating the customer type is reported
            ' only as an exception from Invoke.
            Me.Invoke("NewCustomerType", New Object() {customerType})
        End Sub
        
        Public Overloads Sub NewCustomerTypeAsync(ByVal customerType As CustomerTypeItem)
            Me.NewCustomerTypeAsync(customerType, Nothing)
        End Sub
        
        ''' <summary>
        ''' The outcome of the creation is signalled through NewCustomerTypeCompleted, whose Error
        ''' is Nothing on success.
        ''' </summary>
        Public Overloads Sub NewCustomerTypeAsync(ByVal customerType As CustomerTypeItem, ByVal userState As Object)
            If (Me.NewCustomerTypeOperationCompleted Is Nothing) Then
                Me.NewCustomerTypeOperationCompleted = AddressOf Me.OnNewCustomerTypeOperationCompleted
            End If
            Me.InvokeAsync("NewCustomerType", New Object() {customerType}, Me.NewCustomerTypeOperationCompleted, userState)
        End Sub
        
        Private Sub OnNewCustomerTypeOperationCompleted(ByVal arg As Object)
            If (Not (Me.NewCustomerTypeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Only Error, Cancelled and UserState are forwarded because the operation returns
                ' no value.
                RaiseEvent NewCustomerTypeCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetCustomerType", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SetCustomerType(ByVal customerType As CustomerTypeItem)
            ' Same contract as SetUser: no return value, failure only as an exception.
            Me.Invoke("SetCustomerType", New Object() {customerType})
        End Sub
        
        Public Overloads Sub SetCustomerTypeAsync(ByVal customerType As CustomerTypeItem)
            Me.SetCustomerTypeAsync(customerType, Nothing)
        End Sub
        
        Public Overloads Sub SetCustomerTypeAsync(ByVal customerType As CustomerTypeItem, ByVal userState As Object)
            If (Me.SetCustomerTypeOperationCompleted Is Nothing) Then
                Me.SetCustomerTypeOperationCompleted = AddressOf Me.OnSetCustomerTypeOperationCompleted
            End If
            ' The CustomerTypeItem and userState go into one pending request whose result arrives
            ' in SetCustomerTypeCompleted.
            Me.InvokeAsync("SetCustomerType", New Object() {customerType}, Me.SetCustomerTypeOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetCustomerTypeOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetCustomerTypeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers check Error to know whether the update was applied, since there are no
                ' Results.
                RaiseEvent SetCustomerTypeCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RemoveCustomerType", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RemoveCustomerType(ByVal customerTypeName As String) As Object
            Dim results() As Object = Me.Invoke("RemoveCustomerType", New Object() {customerTypeName})
            ' Returned uncast as Object, as with RemoveUser; the caller decides how to interpret
            ' the server's reply.
            Return results(0)
        End Function
        
        Public Overloads Sub RemoveCustomerTypeAsync(ByVal customerTypeName As String)
            Me.RemoveCustomerTypeAsync(customerTypeName, Nothing)
        End Sub
        
        Public Overloads Sub RemoveCustomerTypeAsync(ByVal customerTypeName As String, ByVal userState As Object)
            If (Me.RemoveCustomerTypeOperationCompleted Is Nothing) Then
                Me.RemoveCustomerTypeOperationCompleted = AddressOf Me.OnRemoveCustomerTypeOperationCompleted
            End If
            ' The removal outcome and the uncast return value arrive only through
            ' RemoveCustomerTypeCompleted.
            Me.InvokeAsync("RemoveCustomerType", New Object() {customerTypeName}, Me.RemoveCustomerTypeOperationCompleted, userState)
        End Sub
        
        Private Sub OnRemoveCustomerTypeOperationCompleted(ByVal arg As Object)
            If (Not (Me.RemoveCustomerTypeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results are forwarded so handlers can read the same value the synchronous
                ' RemoveCustomerType returns.
                RaiseEvent RemoveCustomerTypeCompleted(Me, New RemoveCustomerTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetCustomersList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCustomersList() As CustomerItem()
            ' No parameters are sent, so the server decides which customers the list includes.
            Dim results() As Object = Me.Invoke("GetCustomersList", New Object(-1) {})
            ' A Nothing result stays Nothing after CType; callers should not assume an empty array
            ' when there are no customers.
            Return CType(results(0),CustomerItem())
        End Function
        
        Public Overloads Sub GetCustomersListAsync()
            Me.GetCustomersListAsync(Nothing)
        End Sub
        
        Public Overloads Sub GetCustomersListAsync(ByVal userState As Object)
            If (Me.GetCustomersListOperationCompleted Is Nothing) Then
                Me.GetCustomersListOperationCompleted = AddressOf Me.OnGetCustomersListOperationCompleted
            End If
            ' Starts the fetch without blocking; the list is delivered in
            ' GetCustomersListCompleted.
            Me.InvokeAsync("GetCustomersList", New Object(-1) {}, Me.GetCustomersListOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCustomersListOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetCustomersListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetCustomersListCompleted(Me, New GetCustomersListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetCustomerShipToList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCustomerShipToList(ByVal customerName As String) As CustomerShipToItem()
            ' The customer name is the only parameter and selects whose ship-to entries are
            ' returned as a CustomerShipToItem array.
            Dim results() As Object = Me.Invoke("GetCustomerShipToList", New Object() {customerName})
            ' An unknown customer may produce Nothing or an empty array depending on the reply;
            ' both should be handled.
            Return CType(results(0),CustomerShipToItem())
        End Function
        
        Public Overloads Sub GetCustomerShipToListAsync(ByVal customerName As String)
            Me.GetCustomerShipToListAsync(customerName, Nothing)
        End Sub
        
        Public Overloads Sub GetCustomerShipToListAsync(ByVal customerName As String, ByVal userState As Object)
            If (Me.GetCustomerShipToListOperationCompleted Is Nothing) Then
                Me.GetCustomerShipToListOperationCompleted = AddressOf Me.OnGetCustomerShipToListOperationCompleted
            End If
            ' Each call builds its own argument array, so overlapping requests for different
            ' customers do not share parameters.
            Me.InvokeAsync("GetCustomerShipToList", New Object() {customerName}, Me.GetCustomerShipToListOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCustomerShipToListOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetCustomerShipToListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' GetCustomerShipToListCompletedEventArgs wraps Results, whose first element is
                ' the ship-to array.
                RaiseEvent GetCustomerShipToListCompleted(Me, New GetCustomerShipToListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetCustomer", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCustomer(ByVal customerName As String) As CustomerItem
            ' The customer name is sent as the single wrapped parameter, and the first returned
            ' value is the CustomerItem.
            Dim results() As Object = Me.Invoke("GetCustomer", New Object() {customerName})
            ' A Nothing reply remains Nothing after the cast rather than raising an error.
            Return CType(results(0),CustomerItem)
        End Function
        
        Public Overloads Sub GetCustomerAsync(ByVal customerName As String)
            Me.GetCustomerAsync(customerName, Nothing)
        End Sub
        
        Public Overloads Sub GetCustomerAsync(ByVal customerName As String, ByVal userState As Object)
            If (Me.GetCustomerOperationCompleted Is Nothing) Then
                Me.GetCustomerOperationCompleted = AddressOf Me.OnGetCustomerOperationCompleted
            End If
            ' Returns immediately; the CustomerItem and any failure come back through
            ' GetCustomerCompleted.
            Me.InvokeAsync("GetCustomer", New Object() {customerName}, Me.GetCustomerOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCustomerOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetCustomerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetCustomerCompleted(Me, New GetCustomerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CustomerNameIsPresent", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomerNameIsPresent(ByVal customerName As String) As Boolean
            Dim results() As Object = Me.Invoke("CustomerNameIsPresent", New Object() {customerName})
            ' A Nothing value converts to False, so a missing answer is read as the name not being
            ' present.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub CustomerNameIsPresentAsync(ByVal customerName As String)
            Me.CustomerNameIsPresentAsync(customerName, Nothing)
        End Sub
        
        Public Overloads Sub CustomerNameIsPresentAsync(ByVal customerName As String, ByVal userState As Object)
            If (Me.CustomerNameIsPresentOperationCompleted Is Nothing) Then
                Me.CustomerNameIsPresentOperationCompleted = AddressOf Me.OnCustomerNameIsPresentOperationCompleted
            End If
            ' The Boolean result is available only to CustomerNameIsPresentCompleted handlers.
            Me.InvokeAsync("CustomerNameIsPresent", New Object() {customerName}, Me.CustomerNameIsPresentOperationCompleted, userState)
        End Sub
        
        Private Sub OnCustomerNameIsPresentOperationCompleted(ByVal arg As Object)
            If (Not (Me.CustomerNameIsPresentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' CustomerNameIsPresentCompletedEventArgs receives Results, from which handlers
                ' read the presence flag.
                RaiseEvent CustomerNameIsPresentCompleted(Me, New CustomerNameIsPresentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NewCustomer", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub NewCustomer(ByVal customer As CustomerItem)
            ' Blocks until the server replies; any returned value is ignored, and a rejected
            ' customer surfaces only as an exception.
            Me.Invoke("NewCustomer", New Object() {customer})
        End Sub
        
        Public Overloads Sub NewCustomerAsync(ByVal customer As CustomerItem)
            ' Convenience overload that supplies a Nothing user state, so concurrent creations
            ' cannot be told apart in their completion by UserState.
            Me.NewCustomerAsync(customer, Nothing)
        End Sub
        
    End Class
    
End Namespace
