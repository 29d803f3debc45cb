' Exposes a remote SOAP service's tax group, project, class and customer message operations as
' typed methods on a client proxy built on SoapHttpClientProtocol. Most operations come in the
' same three shapes: a blocking method that calls Invoke and casts element zero of the returned
' array, Async overloads that start InvokeAsync with a cached completion delegate, and a private
' handler that turns the library's InvokeCompletedEventArgs into the operation's own completed
' event. Arguments go out as an Object array in parameter order, are shaped into a wrapped literal
' SOAP body by each method's attribute, and come back either as a return value or through event
' arguments. Each operation keeps its own delegate field, which is filled on the first async call
' and reused after that. A completed event is raised only if a handler is attached when the call
' finishes, so subscribe before starting the async call.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace MelvatoOnlineWebService
    
    Partial Public Class Service
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion handler for the async SetTaxGroup call; that operation returns no value, so
        ''' only the error, the cancellation flag and the caller's user state reach subscribers, and
        ''' a handler must check Error before treating the call as having succeeded.
        ''' </summary>
        Private Sub OnSetTaxGroupOperationCompleted(ByVal arg As Object)
            ' SetTaxGroupCompletedEvent is the hidden backing delegate that Visual Basic generates
            ' for the SetTaxGroupCompleted event; when it is Nothing no one is listening, so the
            ' cast and the event-args allocation are skipped entirely.
            If (Not (Me.SetTaxGroupCompletedEvent) Is Nothing) Then
                ' InvokeAsync passes its callback an InvokeCompletedEventArgs boxed as Object,
                ' because the callback has the SendOrPostCallback signature; the cast recovers the
                ' error, cancellation and state fields.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetTaxGroupCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The first attribute argument is sent as the SOAPAction header, and the Literal and
        ''' Wrapped settings put taxGroupName as a child element named after the parameter inside a
        ''' wrapper element named after the method, so renaming the parameter changes the XML the
        ''' server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RemoveTaxGroup", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RemoveTaxGroup(ByVal taxGroupName As String) As Object
            ' Invoke blocks until the response arrives and locates this method's attribute by the
            ' name string, so the string must match the method's own name; a SOAP fault or a
            ' transport failure is thrown as an exception rather than returned.
            Dim results() As Object = Me.Invoke("RemoveTaxGroup", New Object() {taxGroupName})
            ' The response is passed through as a plain Object with no typed conversion, so
            ' callers get whatever the serializer produced for the return element and must test
            ' its type themselves.
            Return CType(results(0),Object)
        End Function
        
        ''' <summary>
        ''' Convenience overload that supplies Nothing as the user state, which leaves the completed
        ''' event unable to tell this call apart from others started the same way.
        ''' </summary>
        Public Overloads Sub RemoveTaxGroupAsync(ByVal taxGroupName As String)
            Me.RemoveTaxGroupAsync(taxGroupName, Nothing)
        End Sub
        
        Public Overloads Sub RemoveTaxGroupAsync(ByVal taxGroupName As String, ByVal userState As Object)
            ' The completion delegate is created only on the first async RemoveTaxGroup call and
            ' kept in a field, so later calls reuse one SendOrPostCallback instead of allocating a
            ' new one each time.
            If (Me.RemoveTaxGroupOperationCompleted Is Nothing) Then
                Me.RemoveTaxGroupOperationCompleted = AddressOf Me.OnRemoveTaxGroupOperationCompleted
            End If
            ' The argument array must list values in the same order as the parameters of the
            ' synchronous RemoveTaxGroup method, because InvokeAsync serializes them against that
            ' method's signature.
            Me.InvokeAsync("RemoveTaxGroup", New Object() {taxGroupName}, Me.RemoveTaxGroupOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Unlike the handlers for the void operations, this one forwards invokeArgs.Results so
        ''' that subscribers can read the server's return value from
        ''' RemoveTaxGroupCompletedEventArgs.
        ''' </summary>
        Private Sub OnRemoveTaxGroupOperationCompleted(ByVal arg As Object)
            If (Not (Me.RemoveTaxGroupCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RemoveTaxGroupCompleted(Me, New RemoveTaxGroupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetProjectsList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetProjectsList() As ProjectItem()
            ' New Object(-1) {} declares an array whose upper bound is -1, which means zero
            ' elements; that matches a web method that takes no parameters.
            Dim results() As Object = Me.Invoke("GetProjectsList", New Object(-1) {})
            ' Element zero holds the deserialized list; the direct cast to ProjectItem() throws
            ' InvalidCastException if the response element was deserialized as some other type.
            Return CType(results(0),ProjectItem())
        End Function
        
        Public Overloads Sub GetProjectsListAsync()
            Me.GetProjectsListAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' The userState given here comes back unchanged in the completed event's UserState, so a
        ''' caller that starts several list requests can match each result to its request.
        ''' </summary>
        Public Overloads Sub GetProjectsListAsync(ByVal userState As Object)
            If (Me.GetProjectsListOperationCompleted Is Nothing) Then
                Me.GetProjectsListOperationCompleted = AddressOf Me.OnGetProjectsListOperationCompleted
            End If
            ' Starts the request and returns at once; the result reaches subscribers only through
            ' GetProjectsListCompleted, raised from OnGetProjectsListOperationCompleted.
            Me.InvokeAsync("GetProjectsList", New Object(-1) {}, Me.GetProjectsListOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetProjectsListOperationCompleted(ByVal arg As Object)
            ' The guard reads the event's backing field, so adding a handler after the request has
            ' finished does not deliver that earlier result.
            If (Not (Me.GetProjectsListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetProjectsListCompleted(Me, New GetProjectsListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetProject", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetProject(ByVal projectName As String) As ProjectItem
            ' Example: GetProject("Alpha") sends a one-element array {"Alpha"}, and the response
            ' yields a one-element results array whose item is the deserialized ProjectItem.
            Dim results() As Object = Me.Invoke("GetProject", New Object() {projectName})
            Return CType(results(0),ProjectItem)
        End Function
        
        Public Overloads Sub GetProjectAsync(ByVal projectName As String)
            Me.GetProjectAsync(projectName, Nothing)
        End Sub
        
        ''' <summary>
        ''' Trace: GetProjectAsync("Alpha", token) calls InvokeAsync("GetProject", {"Alpha"},
        ''' callback, token); when the reply arrives, OnGetProjectOperationCompleted raises
        ''' GetProjectCompleted with Results and the same token.
        ''' </summary>
        Public Overloads Sub GetProjectAsync(ByVal projectName As String, ByVal userState As Object)
            If (Me.GetProjectOperationCompleted Is Nothing) Then
                Me.GetProjectOperationCompleted = AddressOf Me.OnGetProjectOperationCompleted
            End If
            Me.InvokeAsync("GetProject", New Object() {projectName}, Me.GetProjectOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetProjectOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetProjectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed in that order to
                ' GetProjectCompletedEventArgs, so subscribers receive the full completion record,
                ' including a failure in Error.
                RaiseEvent GetProjectCompleted(Me, New GetProjectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ProjectNameIsPresent", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProjectNameIsPresent(ByVal projectName As String) As Boolean
            ' Sends projectName as the only argument; the server's answer comes back as a boxed
            ' Boolean at index zero of the results array.
            Dim results() As Object = Me.Invoke("ProjectNameIsPresent", New Object() {projectName})
            ' CType on an Object converts a boxed Boolean directly, and Visual Basic turns Nothing
            ' into False, so a response with no value reads as "not present". For example, a reply
            ' of true gives results = {True} and the method returns True.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub ProjectNameIsPresentAsync(ByVal projectName As String)
            Me.ProjectNameIsPresentAsync(projectName, Nothing)
        End Sub
        
        Public Overloads Sub ProjectNameIsPresentAsync(ByVal projectName As String, ByVal userState As Object)
            ' The same lazy delegate caching as the other Async methods; this field belongs only
            ' to the ProjectNameIsPresent operation, so concurrent calls to other operations use
            ' their own callbacks.
            If (Me.ProjectNameIsPresentOperationCompleted Is Nothing) Then
                Me.ProjectNameIsPresentOperationCompleted = AddressOf Me.OnProjectNameIsPresentOperationCompleted
            End If
            Me.InvokeAsync("ProjectNameIsPresent", New Object() {projectName}, Me.ProjectNameIsPresentOperationCompleted, userState)
        End Sub
        
        Private Sub OnProjectNameIsPresentOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProjectNameIsPresentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProjectNameIsPresentCompleted(Me, New ProjectNameIsPresentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action name and wrapper element come from this attribute; the ProjectItem argument
        ''' is serialized as a single child element called project inside the wrapper.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NewProject", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub NewProject(ByVal project As ProjectItem)
            ' The array returned by Invoke is discarded because NewProject has no return value; a
            ' failure still surfaces here as a thrown exception.
            Me.Invoke("NewProject", New Object() {project})
        End Sub
        
        Public Overloads Sub NewProjectAsync(ByVal project As ProjectItem)
            Me.NewProjectAsync(project, Nothing)
        End Sub
        
        ''' <summary>
        ''' NewProject, SetProject and the other void operations share this shape: their completed
        ''' events carry no result, only completion status and state.
        ''' </summary>
        Public Overloads Sub NewProjectAsync(ByVal project As ProjectItem, ByVal userState As Object)
            If (Me.NewProjectOperationCompleted Is Nothing) Then
                Me.NewProjectOperationCompleted = AddressOf Me.OnNewProjectOperationCompleted
            End If
            Me.InvokeAsync("NewProject", New Object() {project}, Me.NewProjectOperationCompleted, userState)
        End Sub
        
        Private Sub OnNewProjectOperationCompleted(ByVal arg As Object)
            If (Not (Me.NewProjectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' AsyncCompletedEventArgs is used directly because there is no result to expose;
                ' accessing nothing beyond Error, Cancelled and UserState is the full contract for
                ' this event.
                RaiseEvent NewProjectCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetProject", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SetProject(ByVal project As ProjectItem)
            ' SetProject sends a whole ProjectItem rather than a name, so every field the
            ' serializer writes from the object travels in the request.
            Me.Invoke("SetProject", New Object() {project})
        End Sub
        
        Public Overloads Sub SetProjectAsync(ByVal project As ProjectItem)
            Me.SetProjectAsync(project, Nothing)
        End Sub
        
        Public Overloads Sub SetProjectAsync(ByVal project As ProjectItem, ByVal userState As Object)
            If (Me.SetProjectOperationCompleted Is Nothing) Then
                Me.SetProjectOperationCompleted = AddressOf Me.OnSetProjectOperationCompleted
            End If
            ' The project reference is placed in the argument array and serialized when the
            ' request is built, so changes made to the object after this call may or may not be
            ' sent.
            Me.InvokeAsync("SetProject", New Object() {project}, Me.SetProjectOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetProjectOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetProjectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetProjectCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RemoveProject", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RemoveProject(ByVal projectName As String) As Object
            ' Removal is addressed by name only, with projectName as the single wrapped element.
            Dim results() As Object = Me.Invoke("RemoveProject", New Object() {projectName})
            ' Like RemoveTaxGroup and RemoveClass, the reply is returned untyped as Object, and
            ' the caller decides how to interpret it.
            Return CType(results(0),Object)
        End Function
        
        Public Overloads Sub RemoveProjectAsync(ByVal projectName As String)
            Me.RemoveProjectAsync(projectName, Nothing)
        End Sub
        
        Public Overloads Sub RemoveProjectAsync(ByVal projectName As String, ByVal userState As Object)
            If (Me.RemoveProjectOperationCompleted Is Nothing) Then
                Me.RemoveProjectOperationCompleted = AddressOf Me.OnRemoveProjectOperationCompleted
            End If
            ' The completion callback is the cached RemoveProjectOperationCompleted field, which
            ' is never replaced once set, so every RemoveProject request completes through the
            ' same handler.
            Me.InvokeAsync("RemoveProject", New Object() {projectName}, Me.RemoveProjectOperationCompleted, userState)
        End Sub
        
        Private Sub OnRemoveProjectOperationCompleted(ByVal arg As Object)
            If (Not (Me.RemoveProjectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the raw Results array to RemoveProjectCompletedEventArgs, so the untyped
                ' server reply stays available on the async path just as on the synchronous one.
                RaiseEvent RemoveProjectCompleted(Me, New RemoveProjectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetClassesList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetClassesList() As ClassItem()
            ' Class operations mirror the project ones: no arguments, an empty parameter array,
            ' and a ClassItem array at index zero of the results.
            Dim results() As Object = Me.Invoke("GetClassesList", New Object(-1) {})
            Return CType(results(0),ClassItem())
        End Function
        
        Public Overloads Sub GetClassesListAsync()
            Me.GetClassesListAsync(Nothing)
        End Sub
        
        Public Overloads Sub GetClassesListAsync(ByVal userState As Object)
            If (Me.GetClassesListOperationCompleted Is Nothing) Then
                Me.GetClassesListOperationCompleted = AddressOf Me.OnGetClassesListOperationCompleted
            End If
            ' The second argument is the same zero-length array used by the synchronous
            ' GetClassesList; passing any element would not match a parameterless web method.
            Me.InvokeAsync("GetClassesList", New Object(-1) {}, Me.GetClassesListOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetClassesListOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetClassesListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers to GetClassesListCompleted read the list through the event args; if
                ' the call failed, Error is set.
                RaiseEvent GetClassesListCompleted(Me, New GetClassesListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetClass", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetClass(ByVal className As String) As ClassItem
            ' The className argument becomes the single wrapped element; the reply's first element
            ' is cast straight to ClassItem.
            Dim results() As Object = Me.Invoke("GetClass", New Object() {className})
            Return CType(results(0),ClassItem)
        End Function
        
        Public Overloads Sub GetClassAsync(ByVal className As String)
            Me.GetClassAsync(className, Nothing)
        End Sub
        
        Public Overloads Sub GetClassAsync(ByVal className As String, ByVal userState As Object)
            If (Me.GetClassOperationCompleted Is Nothing) Then
                Me.GetClassOperationCompleted = AddressOf Me.OnGetClassOperationCompleted
            End If
            ' Returns without waiting; completion flows through OnGetClassOperationCompleted and
            ' the GetClassCompleted event on whatever context InvokeAsync captured when it
            ' started.
            Me.InvokeAsync("GetClass", New Object() {className}, Me.GetClassOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetClassOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetClassCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetClassCompleted(Me, New GetClassCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ClassNameIsPresent", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ClassNameIsPresent(ByVal className As String) As Boolean
            Dim results() As Object = Me.Invoke("ClassNameIsPresent", New Object() {className})
            ' Converts the returned value to Boolean; as with ProjectNameIsPresent, Nothing
            ' becomes False.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub ClassNameIsPresentAsync(ByVal className As String)
            Me.ClassNameIsPresentAsync(className, Nothing)
        End Sub
        
        Public Overloads Sub ClassNameIsPresentAsync(ByVal className As String, ByVal userState As Object)
            If (Me.ClassNameIsPresentOperationCompleted Is Nothing) Then
                Me.ClassNameIsPresentOperationCompleted = AddressOf Me.OnClassNameIsPresentOperationCompleted
            End If
            ' Both ClassNameIsPresentAsync overloads end here, and the one-argument form supplies
            ' Nothing as the state.
            Me.InvokeAsync("ClassNameIsPresent", New Object() {className}, Me.ClassNameIsPresentOperationCompleted, userState)
        End Sub
        
        Private Sub OnClassNameIsPresentOperationCompleted(ByVal arg As Object)
            If (Not (Me.ClassNameIsPresentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ClassNameIsPresentCompleted(Me, New ClassNameIsPresentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NewClass", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub NewClass(ByVal classItem As ClassItem)
            ' Sends the full ClassItem as the single wrapped parameter named classItem; there is
            ' no return value to read.
            Me.Invoke("NewClass", New Object() {classItem})
        End Sub
        
        Public Overloads Sub NewClassAsync(ByVal classItem As ClassItem)
            Me.NewClassAsync(classItem, Nothing)
        End Sub
        
        Public Overloads Sub NewClassAsync(ByVal classItem As ClassItem, ByVal userState As Object)
            If (Me.NewClassOperationCompleted Is Nothing) Then
                Me.NewClassOperationCompleted = AddressOf Me.OnNewClassOperationCompleted
            End If
            ' Reuses the NewClassOperationCompleted delegate created on the first call; the
            ' completion handler raises NewClassCompleted only if it is subscribed.
            Me.InvokeAsync("NewClass", New Object() {classItem}, Me.NewClassOperationCompleted, userState)
        End Sub
        
        Private Sub OnNewClassOperationCompleted(ByVal arg As Object)
            If (Not (Me.NewClassCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' There is no result payload, so a subscriber learns the outcome only from Error
                ' and Cancelled.
                RaiseEvent NewClassCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetClass", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SetClass(ByVal classItem As ClassItem)
            ' Like SetProject, this replaces the server-side class with the data in the given
            ' ClassItem; the outcome is known only from whether Invoke throws.
            Me.Invoke("SetClass", New Object() {classItem})
        End Sub
        
        Public Overloads Sub SetClassAsync(ByVal classItem As ClassItem)
            Me.SetClassAsync(classItem, Nothing)
        End Sub
        
        Public Overloads Sub SetClassAsync(ByVal classItem As ClassItem, ByVal userState As Object)
            If (Me.SetClassOperationCompleted Is Nothing) Then
                Me.SetClassOperationCompleted = AddressOf Me.OnSetClassOperationCompleted
            End If
            ' Starts SetClass asynchronously with the class object and the caller's state token.
            Me.InvokeAsync("SetClass", New Object() {classItem}, Me.SetClassOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetClassOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetClassCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetClassCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RemoveClass", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RemoveClass(ByVal className As String) As Object
            ' Removal by class name; the untyped result follows the same convention as the other
            ' Remove operations.
            Dim results() As Object = Me.Invoke("RemoveClass", New Object() {className})
            Return CType(results(0),Object)
        End Function
        
        Public Overloads Sub RemoveClassAsync(ByVal className As String)
            Me.RemoveClassAsync(className, Nothing)
        End Sub
        
        Public Overloads Sub RemoveClassAsync(ByVal className As String, ByVal userState As Object)
            If (Me.RemoveClassOperationCompleted Is Nothing) Then
                Me.RemoveClassOperationCompleted = AddressOf Me.OnRemoveClassOperationCompleted
            End If
            ' The argument array holds only className, in the position of the synchronous method's
            ' single parameter.
            Me.InvokeAsync("RemoveClass", New Object() {className}, Me.RemoveClassOperationCompleted, userState)
        End Sub
        
        Private Sub OnRemoveClassOperationCompleted(ByVal arg As Object)
            If (Not (Me.RemoveClassCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' RemoveClassCompletedEventArgs receives the Results array, so the untyped reply
                ' is also available on the async path.
                RaiseEvent RemoveClassCompleted(Me, New RemoveClassCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetCustomerMessagesList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCustomerMessagesList() As CustomerMessageItem()
            ' The customer message list follows the same parameterless pattern, and the result is
            ' cast to CustomerMessageItem().
            Dim results() As Object = Me.Invoke("GetCustomerMessagesList", New Object(-1) {})
            Return CType(results(0),CustomerMessageItem())
        End Function
        
        Public Overloads Sub GetCustomerMessagesListAsync()
            Me.GetCustomerMessagesListAsync(Nothing)
        End Sub
        
        Public Overloads Sub GetCustomerMessagesListAsync(ByVal userState As Object)
            If (Me.GetCustomerMessagesListOperationCompleted Is Nothing) Then
                Me.GetCustomerMessagesListOperationCompleted = AddressOf Me.OnGetCustomerMessagesListOperationCompleted
            End If
            ' Starts the parameterless list request; an empty argument array is needed here just
            ' as in the synchronous form.
            Me.InvokeAsync("GetCustomerMessagesList", New Object(-1) {}, Me.GetCustomerMessagesListOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCustomerMessagesListOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetCustomerMessagesListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetCustomerMessagesListCompleted(Me, New GetCustomerMessagesListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetCustomerMessage", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCustomerMessage(ByVal customerMessageName As String) As CustomerMessageItem
            ' Looks up a single customer message by name; the direct cast assumes the reply's
            ' first element deserialized as CustomerMessageItem.
            Dim results() As Object = Me.Invoke("GetCustomerMessage", New Object() {customerMessageName})
            Return CType(results(0),CustomerMessageItem)
        End Function
        
        Public Overloads Sub GetCustomerMessageAsync(ByVal customerMessageName As String)
            Me.GetCustomerMessageAsync(customerMessageName, Nothing)
        End Sub
        
        Public Overloads Sub GetCustomerMessageAsync(ByVal customerMessageName As String, ByVal userState As Object)
            If (Me.GetCustomerMessageOperationCompleted Is Nothing) Then
                Me.GetCustomerMessageOperationCompleted = AddressOf Me.OnGetCustomerMessageOperationCompleted
            End If
            ' Caches the completion delegate on first use, then sends customerMessageName with the
            ' caller's state.
            Me.InvokeAsync("GetCustomerMessage", New Object() {customerMessageName}, Me.GetCustomerMessageOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCustomerMessageOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetCustomerMessageCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetCustomerMessageCompleted(Me, New GetCustomerMessageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CustomerMessageNameIsPresent", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomerMessageNameIsPresent(ByVal customerMessageName As String) As Boolean
            ' A name-presence check that returns the server's Boolean from index zero of the
            ' results array.
            Dim results() As Object = Me.Invoke("CustomerMessageNameIsPresent", New Object() {customerMessageName})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub CustomerMessageNameIsPresentAsync(ByVal customerMessageName As String)
            Me.CustomerMessageNameIsPresentAsync(customerMessageName, Nothing)
        End Sub
        
        Public Overloads Sub CustomerMessageNameIsPresentAsync(ByVal customerMessageName As String, ByVal userState As Object)
            If (Me.CustomerMessageNameIsPresentOperationCompleted Is Nothing) Then
                Me.CustomerMessageNameIsPresentOperationCompleted = AddressOf Me.OnCustomerMessageNameIsPresentOperationCompleted
            End If
            ' Completion is reported through CustomerMessageNameIsPresentCompleted, whose event
            ' args carry the Boolean result in Results.
            Me.InvokeAsync("CustomerMessageNameIsPresent", New Object() {customerMessageName}, Me.CustomerMessageNameIsPresentOperationCompleted, userState)
        End Sub
        
        Private Sub OnCustomerMessageNameIsPresentOperationCompleted(ByVal arg As Object)
            If (Not (Me.CustomerMessageNameIsPresentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CustomerMessageNameIsPresentCompleted(Me, New CustomerMessageNameIsPresentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NewCustomerMessage", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub NewCustomerMessage(ByVal customerMessageItem As CustomerMessageItem)
            ' Creates a customer message from the whole item; the discarded return array reflects
            ' the operation's void signature.
            Me.Invoke("NewCustomerMessage", New Object() {customerMessageItem})
        End Sub
        
        Public Overloads Sub NewCustomerMessageAsync(ByVal customerMessageItem As CustomerMessageItem)
            ' Forwards to the two-argument overload with Nothing as the user state, as the other
            ' single-argument Async overloads do.
            Me.NewCustomerMessageAsync(customerMessageItem, Nothing)
        End Sub
        
    End Class
    
End Namespace
