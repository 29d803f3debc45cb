' Client-side operations that call a remote SOAP service to create, update, remove, fetch and
' check the names of customers, employees, terms and vendor types. Each operation has a blocking
' method, which calls the base class Invoke and casts the first element of the returned array. Its
' Async overloads call InvokeAsync instead and report the outcome later through a private
' completion callback and a public event. Each callback delegate is cached in its own field on
' first use, and every event carries the caller's userState so that overlapping calls can be told
' apart. Option Strict is off, so the CType casts on Object results are checked only at run time.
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
        ''' Starts the request without blocking and returns at once; the outcome arrives later
        ''' through NewCustomerCompleted. The userState object is handed back unchanged in the event
        ''' arguments, so a caller with several requests in flight can match each completion to its
        ''' request.
        ''' </summary>
        Public Overloads Sub NewCustomerAsync(ByVal customer As CustomerItem, ByVal userState As Object)
            ' The callback delegate is built only on the first async call and reused afterwards.
            ' Every NewCustomer async call on this instance shares this field.
            If (Me.NewCustomerOperationCompleted Is Nothing) Then
                Me.NewCustomerOperationCompleted = AddressOf Me.OnNewCustomerOperationCompleted
            End If
            ' The name passed here must match a method on this class that carries the SOAP method
            ' attribute, because the base class builds the request from that method's mapping. The
            ' object array lists the parameters in declaration order, here just the customer.
            Me.InvokeAsync("NewCustomer", New Object() {customer}, Me.NewCustomerOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the base class finishes the request; arg is the InvokeCompletedEventArgs that
        ''' the base class built. NewCustomer has no return value, so only the error, the
        ''' cancellation flag and the user state are passed on, in a plain AsyncCompletedEventArgs.
        ''' </summary>
        Private Sub OnNewCustomerOperationCompleted(ByVal arg As Object)
            ' NewCustomerCompletedEvent is the backing delegate field that VB creates for the
            ' NewCustomerCompleted event. When no handler is attached, the outcome, including any
            ' error, is dropped without being reported anywhere.
            If (Not (Me.NewCustomerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A failed call does not throw here. The exception travels in Error, so handlers
                ' must check Error and Cancelled before assuming the customer was stored.
                RaiseEvent NewCustomerCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Document/literal wrapped binding: the parameters are serialized as child elements of one
        ''' element named after the operation, and the response is unwrapped the same way. Renaming
        ''' the method or its parameter changes the message the server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetCustomer", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SetCustomer(ByVal customer As CustomerItem)
            ' Blocks the calling thread until the response arrives or the base class Timeout
            ' expires. A SOAP fault from the server surfaces here as a SoapException, and
            ' transport failures surface as a WebException. The returned array is discarded
            ' because the operation yields nothing.
            Me.Invoke("SetCustomer", New Object() {customer})
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState. Completions from several calls made this way carry the same
        ''' state, so they cannot be told apart by it.
        ''' </summary>
        Public Overloads Sub SetCustomerAsync(ByVal customer As CustomerItem)
            Me.SetCustomerAsync(customer, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same pattern as the other Async methods: bind the cached callback once, then start the
        ''' request and return before any network work completes.
        ''' </summary>
        Public Overloads Sub SetCustomerAsync(ByVal customer As CustomerItem, ByVal userState As Object)
            If (Me.SetCustomerOperationCompleted Is Nothing) Then
                Me.SetCustomerOperationCompleted = AddressOf Me.OnSetCustomerOperationCompleted
            End If
            Me.InvokeAsync("SetCustomer", New Object() {customer}, Me.SetCustomerOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the SetCustomer outcome to SetCustomerCompleted. There are no result values to
        ''' pass, so only the error, cancellation and state are copied.
        ''' </summary>
        Private Sub OnSetCustomerOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetCustomerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetCustomerCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The return type is Object, so callers receive whatever the deserializer produced for the
        ''' single response part, with no cast applied.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RemoveCustomer", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RemoveCustomer(ByVal customerName As String) As Object
            ' Invoke returns the operation's return value in element 0, followed by any out
            ' parameters. For this operation that means one element.
            Dim results() As Object = Me.Invoke("RemoveCustomer", New Object() {customerName})
            Return results(0)
        End Function
        
        ''' <summary>
        ''' Delegates to the two-argument overload with no user state.
        ''' </summary>
        Public Overloads Sub RemoveCustomerAsync(ByVal customerName As String)
            Me.RemoveCustomerAsync(customerName, Nothing)
        End Sub
        
        Public Overloads Sub RemoveCustomerAsync(ByVal customerName As String, ByVal userState As Object)
            ' First use binds OnRemoveCustomerOperationCompleted. Later calls reuse the same
            ' delegate, so every RemoveCustomer completion on this instance goes through one
            ' handler.
            If (Me.RemoveCustomerOperationCompleted Is Nothing) Then
                Me.RemoveCustomerOperationCompleted = AddressOf Me.OnRemoveCustomerOperationCompleted
            End If
            Me.InvokeAsync("RemoveCustomer", New Object() {customerName}, Me.RemoveCustomerOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Unlike the operations without results, this one hands the whole Results array to a
        ''' dedicated event-args type, so a handler can read the value the server returned for the
        ''' removal.
        ''' </summary>
        Private Sub OnRemoveCustomerOperationCompleted(ByVal arg As Object)
            If (Not (Me.RemoveCustomerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState are forwarded alongside the results, so a handler
                ' can detect a failed call before it reads the result.
                RaiseEvent RemoveCustomerCompleted(Me, New RemoveCustomerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A list operation with no input. The wrapped request element is therefore empty apart
        ''' from its name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetEmployeesList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetEmployeesList() As EmployeeItem()
            ' New Object(-1) {} declares an array whose upper bound is -1, which means zero
            ' elements, matching an operation that takes no parameters.
            Dim results() As Object = Me.Invoke("GetEmployeesList", New Object(-1) {})
            ' The cast succeeds when the response held an array of EmployeeItem. If results(0) is
            ' Nothing, CType yields Nothing rather than an empty array, so callers should test for
            ' Nothing before looping.
            Return CType(results(0),EmployeeItem())
        End Function
        
        Public Overloads Sub GetEmployeesListAsync()
            ' Nothing becomes the user state of this request.
            Me.GetEmployeesListAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' The completion is raised through the synchronization context captured when the request
        ''' started, so in a UI application the GetEmployeesListCompleted handlers run on the UI
        ''' thread.
        ''' </summary>
        Public Overloads Sub GetEmployeesListAsync(ByVal userState As Object)
            If (Me.GetEmployeesListOperationCompleted Is Nothing) Then
                Me.GetEmployeesListOperationCompleted = AddressOf Me.OnGetEmployeesListOperationCompleted
            End If
            ' The same empty parameter array as in the blocking call, because the request shape
            ' must match the method mapping.
            Me.InvokeAsync("GetEmployeesList", New Object(-1) {}, Me.GetEmployeesListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the raw results so that handlers receive the employee array through a typed
        ''' event-args object rather than digging it out of an Object array.
        ''' </summary>
        Private Sub OnGetEmployeesListOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetEmployeesListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' If no handler is attached, the list fetched from the server is discarded.
                RaiseEvent GetEmployeesListCompleted(Me, New GetEmployeesListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Looks up one employee by name. The name is sent as the single wrapped parameter.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetEmployee", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetEmployee(ByVal employeeName As String) As EmployeeItem
            ' The employeeName value is serialized as-is; the client does no trimming or
            ' validation before sending it.
            Dim results() As Object = Me.Invoke("GetEmployee", New Object() {employeeName})
            ' If results(0) is Nothing, for example when the response carries no employee element,
            ' CType returns Nothing instead of throwing.
            Return CType(results(0),EmployeeItem)
        End Function
        
        Public Overloads Sub GetEmployeeAsync(ByVal employeeName As String)
            ' No user state is attached to this request.
            Me.GetEmployeeAsync(employeeName, Nothing)
        End Sub
        
        ''' <summary>
        ''' The userState passed here can also identify the request later, for example when
        ''' cancelling it through the base class.
        ''' </summary>
        Public Overloads Sub GetEmployeeAsync(ByVal employeeName As String, ByVal userState As Object)
            If (Me.GetEmployeeOperationCompleted Is Nothing) Then
                Me.GetEmployeeOperationCompleted = AddressOf Me.OnGetEmployeeOperationCompleted
            End If
            ' Starts the lookup; control returns before the server has seen the request.
            Me.InvokeAsync("GetEmployee", New Object() {employeeName}, Me.GetEmployeeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles completion of GetEmployee and raises GetEmployeeCompleted with the typed
        ''' wrapper.
        ''' </summary>
        Private Sub OnGetEmployeeOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetEmployeeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args receive the raw Results array, so reading the employee out of it
                ' happens in that type, not here.
                RaiseEvent GetEmployeeCompleted(Me, New GetEmployeeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Existence check by name, answered by the server as a Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EmployeeNameIsPresent", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EmployeeNameIsPresent(ByVal employeeName As String) As Boolean
            Dim results() As Object = Me.Invoke("EmployeeNameIsPresent", New Object() {employeeName})
            ' CType unboxes the Boolean held in the Object array. With Option Strict off, a
            ' Nothing result converts to False, so a missing value reads as not present.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub EmployeeNameIsPresentAsync(ByVal employeeName As String)
            ' Same check, but without user state.
            Me.EmployeeNameIsPresentAsync(employeeName, Nothing)
        End Sub
        
        Public Overloads Sub EmployeeNameIsPresentAsync(ByVal employeeName As String, ByVal userState As Object)
            ' The delegate is bound once per instance; this is the only place that assigns this
            ' field.
            If (Me.EmployeeNameIsPresentOperationCompleted Is Nothing) Then
                Me.EmployeeNameIsPresentOperationCompleted = AddressOf Me.OnEmployeeNameIsPresentOperationCompleted
            End If
            ' Asynchronous form of the existence check; the Boolean arrives in the event
            ' arguments, not as a return value.
            Me.InvokeAsync("EmployeeNameIsPresent", New Object() {employeeName}, Me.EmployeeNameIsPresentOperationCompleted, userState)
        End Sub
        
        Private Sub OnEmployeeNameIsPresentOperationCompleted(ByVal arg As Object)
            ' Raises the event only when at least one handler is attached.
            If (Not (Me.EmployeeNameIsPresentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean stays inside Results until the typed args expose it.
                RaiseEvent EmployeeNameIsPresentCompleted(Me, New EmployeeNameIsPresentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Creates an employee on the server. No value is returned, so success is signalled only by
        ''' the absence of an exception.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NewEmployee", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub NewEmployee(ByVal employee As EmployeeItem)
            ' The employee object is serialized by XmlSerializer, so only its public, serializable
            ' members reach the server.
            Me.Invoke("NewEmployee", New Object() {employee})
        End Sub
        
        Public Overloads Sub NewEmployeeAsync(ByVal employee As EmployeeItem)
            ' Calls the two-argument overload with Nothing as user state.
            Me.NewEmployeeAsync(employee, Nothing)
        End Sub
        
        Public Overloads Sub NewEmployeeAsync(ByVal employee As EmployeeItem, ByVal userState As Object)
            ' The callback is bound lazily here, as in every other Async method.
            If (Me.NewEmployeeOperationCompleted Is Nothing) Then
                Me.NewEmployeeOperationCompleted = AddressOf Me.OnNewEmployeeOperationCompleted
            End If
            ' Starts the create request and returns immediately.
            Me.InvokeAsync("NewEmployee", New Object() {employee}, Me.NewEmployeeOperationCompleted, userState)
        End Sub
        
        Private Sub OnNewEmployeeOperationCompleted(ByVal arg As Object)
            ' With no handler attached, a failure to create the employee goes unseen.
            If (Not (Me.NewEmployeeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Plain AsyncCompletedEventArgs, because there are no results to carry.
                RaiseEvent NewEmployeeCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Updates an existing employee. Its signature matches NewEmployee, and only the operation
        ''' name sent to the server differs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetEmployee", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SetEmployee(ByVal employee As EmployeeItem)
            ' Like NewEmployee, success is known only because no exception is thrown.
            Me.Invoke("SetEmployee", New Object() {employee})
        End Sub
        
        Public Overloads Sub SetEmployeeAsync(ByVal employee As EmployeeItem)
            ' No user state is attached to this request.
            Me.SetEmployeeAsync(employee, Nothing)
        End Sub
        
        Public Overloads Sub SetEmployeeAsync(ByVal employee As EmployeeItem, ByVal userState As Object)
            ' Binds the SetEmployee completion handler on first use.
            If (Me.SetEmployeeOperationCompleted Is Nothing) Then
                Me.SetEmployeeOperationCompleted = AddressOf Me.OnSetEmployeeOperationCompleted
            End If
            ' The employee is serialized when the request is built, not when this call returns.
            Me.InvokeAsync("SetEmployee", New Object() {employee}, Me.SetEmployeeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Reports the outcome of SetEmployee without any result data.
        ''' </summary>
        Private Sub OnSetEmployeeOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetEmployeeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error holds any SOAP fault or transport failure that the synchronous form would
                ' have thrown.
                RaiseEvent SetEmployeeCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes an employee by name and returns the server's answer untyped.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RemoveEmployee", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RemoveEmployee(ByVal employeeName As String) As Object
            Dim results() As Object = Me.Invoke("RemoveEmployee", New Object() {employeeName})
            ' The caller must cast or inspect this Object itself, because no conversion is
            ' applied.
            Return results(0)
        End Function
        
        Public Overloads Sub RemoveEmployeeAsync(ByVal employeeName As String)
            ' Overload without user state.
            Me.RemoveEmployeeAsync(employeeName, Nothing)
        End Sub
        
        Public Overloads Sub RemoveEmployeeAsync(ByVal employeeName As String, ByVal userState As Object)
            ' Each operation keeps its own delegate field, so RemoveEmployee completions never
            ' reach another operation's handler.
            If (Me.RemoveEmployeeOperationCompleted Is Nothing) Then
                Me.RemoveEmployeeOperationCompleted = AddressOf Me.OnRemoveEmployeeOperationCompleted
            End If
            ' Sends only the name, not a full EmployeeItem.
            Me.InvokeAsync("RemoveEmployee", New Object() {employeeName}, Me.RemoveEmployeeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for RemoveEmployee.
        ''' </summary>
        Private Sub OnRemoveEmployeeOperationCompleted(ByVal arg As Object)
            If (Not (Me.RemoveEmployeeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the whole Results array on, so the untyped removal result stays available
                ' to handlers.
                RaiseEvent RemoveEmployeeCompleted(Me, New RemoveEmployeeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Fetches every term from the server in a single call.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetTermsList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTermsList() As TermItem()
            ' A zero-element argument array, because the operation takes no inputs.
            Dim results() As Object = Me.Invoke("GetTermsList", New Object(-1) {})
            ' Returns Nothing rather than an empty array when results(0) is Nothing.
            Return CType(results(0),TermItem())
        End Function
        
        Public Overloads Sub GetTermsListAsync()
            ' Nothing becomes the user state.
            Me.GetTermsListAsync(Nothing)
        End Sub
        
        Public Overloads Sub GetTermsListAsync(ByVal userState As Object)
            ' Lazily binds the term-list completion handler.
            If (Me.GetTermsListOperationCompleted Is Nothing) Then
                Me.GetTermsListOperationCompleted = AddressOf Me.OnGetTermsListOperationCompleted
            End If
            ' The request is sent to the endpoint in the base class Url property, as with every
            ' other operation here.
            Me.InvokeAsync("GetTermsList", New Object(-1) {}, Me.GetTermsListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the raw completion into GetTermsListCompleted.
        ''' </summary>
        Private Sub OnGetTermsListOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetTermsListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results carries the term array, and the typed args expose it to handlers.
                RaiseEvent GetTermsListCompleted(Me, New GetTermsListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Single-term lookup by name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetTerm", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTerm(ByVal termName As String) As TermItem
            Dim results() As Object = Me.Invoke("GetTerm", New Object() {termName})
            ' If results(0) is Nothing, the cast yields Nothing.
            Return CType(results(0),TermItem)
        End Function
        
        Public Overloads Sub GetTermAsync(ByVal termName As String)
            ' Overload without user state.
            Me.GetTermAsync(termName, Nothing)
        End Sub
        
        Public Overloads Sub GetTermAsync(ByVal termName As String, ByVal userState As Object)
            ' First-use binding of the GetTerm callback.
            If (Me.GetTermOperationCompleted Is Nothing) Then
                Me.GetTermOperationCompleted = AddressOf Me.OnGetTermOperationCompleted
            End If
            ' Returns before any reply; the term arrives through GetTermCompleted.
            Me.InvokeAsync("GetTerm", New Object() {termName}, Me.GetTermOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetTermOperationCompleted(ByVal arg As Object)
            ' Skips building event arguments when nothing is listening.
            If (Not (Me.GetTermCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args wrap Results for the handler.
                RaiseEvent GetTermCompleted(Me, New GetTermCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Asks the server whether a term with this name exists.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TermNameIsPresent", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TermNameIsPresent(ByVal termName As String) As Boolean
            Dim results() As Object = Me.Invoke("TermNameIsPresent", New Object() {termName})
            ' A Nothing result reads as False under the VB Boolean conversion.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub TermNameIsPresentAsync(ByVal termName As String)
            ' Calls the full overload with Nothing as state.
            Me.TermNameIsPresentAsync(termName, Nothing)
        End Sub
        
        Public Overloads Sub TermNameIsPresentAsync(ByVal termName As String, ByVal userState As Object)
            ' Binds the TermNameIsPresent callback once per instance.
            If (Me.TermNameIsPresentOperationCompleted Is Nothing) Then
                Me.TermNameIsPresentOperationCompleted = AddressOf Me.OnTermNameIsPresentOperationCompleted
            End If
            ' Sends the term name as the only wrapped parameter.
            Me.InvokeAsync("TermNameIsPresent", New Object() {termName}, Me.TermNameIsPresentOperationCompleted, userState)
        End Sub
        
        Private Sub OnTermNameIsPresentOperationCompleted(ByVal arg As Object)
            ' Completion handler that raises TermNameIsPresentCompleted when subscribed.
            If (Not (Me.TermNameIsPresentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean answer stays inside Results until the typed args expose it.
                RaiseEvent TermNameIsPresentCompleted(Me, New TermNameIsPresentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Creates a term on the server; no result comes back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NewTerm", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub NewTerm(ByVal term As TermItem)
            ' The term is serialized with XmlSerializer into the wrapped request.
            Me.Invoke("NewTerm", New Object() {term})
        End Sub
        
        Public Overloads Sub NewTermAsync(ByVal term As TermItem)
            ' No user state is attached.
            Me.NewTermAsync(term, Nothing)
        End Sub
        
        Public Overloads Sub NewTermAsync(ByVal term As TermItem, ByVal userState As Object)
            ' Lazily binds the NewTerm completion handler.
            If (Me.NewTermOperationCompleted Is Nothing) Then
                Me.NewTermOperationCompleted = AddressOf Me.OnNewTermOperationCompleted
            End If
            ' Starts the create request asynchronously.
            Me.InvokeAsync("NewTerm", New Object() {term}, Me.NewTermOperationCompleted, userState)
        End Sub
        
        Private Sub OnNewTermOperationCompleted(ByVal arg As Object)
            ' Without a handler, any failure of the create request is dropped.
            If (Not (Me.NewTermCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' No results exist, so the plain completed-event args are enough.
                RaiseEvent NewTermCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Updates an existing term; this operation also returns nothing.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetTerm", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SetTerm(ByVal term As TermItem)
            ' Faults surface as exceptions from this call.
            Me.Invoke("SetTerm", New Object() {term})
        End Sub
        
        Public Overloads Sub SetTermAsync(ByVal term As TermItem)
            ' Overload without user state.
            Me.SetTermAsync(term, Nothing)
        End Sub
        
        Public Overloads Sub SetTermAsync(ByVal term As TermItem, ByVal userState As Object)
            ' First-use binding of the SetTerm callback.
            If (Me.SetTermOperationCompleted Is Nothing) Then
                Me.SetTermOperationCompleted = AddressOf Me.OnSetTermOperationCompleted
            End If
            ' Starts the update request asynchronously.
            Me.InvokeAsync("SetTerm", New Object() {term}, Me.SetTermOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetTermOperationCompleted(ByVal arg As Object)
            ' Raises the event only when it has subscribers.
            If (Not (Me.SetTermCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled tell the handler whether the update took effect.
                RaiseEvent SetTermCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes a term by name and returns the server's reply as an untyped Object.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RemoveTerm", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RemoveTerm(ByVal termName As String) As Object
            Dim results() As Object = Me.Invoke("RemoveTerm", New Object() {termName})
            ' Element 0 is the return value, passed back without a cast.
            Return results(0)
        End Function
        
        Public Overloads Sub RemoveTermAsync(ByVal termName As String)
            ' Passes Nothing as user state.
            Me.RemoveTermAsync(termName, Nothing)
        End Sub
        
        Public Overloads Sub RemoveTermAsync(ByVal termName As String, ByVal userState As Object)
            ' Binds the RemoveTerm callback on first use.
            If (Me.RemoveTermOperationCompleted Is Nothing) Then
                Me.RemoveTermOperationCompleted = AddressOf Me.OnRemoveTermOperationCompleted
            End If
            ' Only the name travels to the server.
            Me.InvokeAsync("RemoveTerm", New Object() {termName}, Me.RemoveTermOperationCompleted, userState)
        End Sub
        
        Private Sub OnRemoveTermOperationCompleted(ByVal arg As Object)
            ' Completion handler for RemoveTerm.
            If (Not (Me.RemoveTermCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args keep the untyped removal result available to handlers.
                RaiseEvent RemoveTermCompleted(Me, New RemoveTermCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Fetches every vendor type from the server in a single call.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetVendorTypesList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetVendorTypesList() As VendorTypeItem()
            ' An empty argument array for a parameterless operation.
            Dim results() As Object = Me.Invoke("GetVendorTypesList", New Object(-1) {})
            ' Yields Nothing rather than an empty array when the response part is absent.
            Return CType(results(0),VendorTypeItem())
        End Function
        
        Public Overloads Sub GetVendorTypesListAsync()
            ' No user state is attached.
            Me.GetVendorTypesListAsync(Nothing)
        End Sub
        
        Public Overloads Sub GetVendorTypesListAsync(ByVal userState As Object)
            ' Lazily binds the vendor-type list callback.
            If (Me.GetVendorTypesListOperationCompleted Is Nothing) Then
                Me.GetVendorTypesListOperationCompleted = AddressOf Me.OnGetVendorTypesListOperationCompleted
            End If
            ' Starts the list request and returns at once.
            Me.InvokeAsync("GetVendorTypesList", New Object(-1) {}, Me.GetVendorTypesListOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetVendorTypesListOperationCompleted(ByVal arg As Object)
            ' A list fetched while no handler is attached is discarded.
            If (Not (Me.GetVendorTypesListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results holds the vendor-type array for the typed args to expose.
                RaiseEvent GetVendorTypesListCompleted(Me, New GetVendorTypesListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Looks up one vendor type by its name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetVendorType", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetVendorType(ByVal vendorTypeName As String) As VendorTypeItem
            Dim results() As Object = Me.Invoke("GetVendorType", New Object() {vendorTypeName})
            ' If results(0) is Nothing, the cast yields Nothing.
            Return CType(results(0),VendorTypeItem)
        End Function
        
        Public Overloads Sub GetVendorTypeAsync(ByVal vendorTypeName As String)
            ' Overload without user state.
            Me.GetVendorTypeAsync(vendorTypeName, Nothing)
        End Sub
        
        Public Overloads Sub GetVendorTypeAsync(ByVal vendorTypeName As String, ByVal userState As Object)
            ' First-use binding of the GetVendorType callback.
            If (Me.GetVendorTypeOperationCompleted Is Nothing) Then
                Me.GetVendorTypeOperationCompleted = AddressOf Me.OnGetVendorTypeOperationCompleted
            End If
            ' Sends the name as the single wrapped parameter.
            Me.InvokeAsync("GetVendorType", New Object() {vendorTypeName}, Me.GetVendorTypeOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetVendorTypeOperationCompleted(ByVal arg As Object)
            ' Completion handler that forwards to GetVendorTypeCompleted.
            If (Not (Me.GetVendorTypeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState travel with the results, so handlers must check
                ' Error first.
                RaiseEvent GetVendorTypeCompleted(Me, New GetVendorTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Existence check for a vendor-type name, answered as a Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/VendorTypeNameIsPresent", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function VendorTypeNameIsPresent(ByVal vendorTypeName As String) As Boolean
            Dim results() As Object = Me.Invoke("VendorTypeNameIsPresent", New Object() {vendorTypeName})
            ' With Option Strict off, a Nothing result becomes False.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub VendorTypeNameIsPresentAsync(ByVal vendorTypeName As String)
            ' Forwards with Nothing as user state to the two-argument overload, which binds the
            ' completion callback and starts the request.
            Me.VendorTypeNameIsPresentAsync(vendorTypeName, Nothing)
        End Sub
        
    End Class
    
End Namespace
