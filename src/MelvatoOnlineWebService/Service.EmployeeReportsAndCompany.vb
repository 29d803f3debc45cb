' Gives the Service SOAP client one blocking call and one pair of event-based asynchronous calls
' per remote operation: employee, commission, sales-tax and time reports, connection and user
' checks, a related-data test, category, item and order lookups, company setup and freight, and
' new document numbers. Each blocking method packs its arguments into an Object array in parameter
' order, passes it with the operation name to the inherited Invoke, and casts the first returned
' element to its declared type. Each asynchronous pair funnels into one overload that creates a
' per-operation completion delegate on first use and starts InvokeAsync. That delegate later
' repackages the InvokeCompletedEventArgs into an operation-specific event. The name strings must
' match the methods carrying the SOAP attributes, and the arrays must keep those methods'
' parameter order.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace MelvatoOnlineWebService
    Partial Public Class Service
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Overloads Sub LRepSalesTaxAsync(ByVal root As String, ByVal invoiceEditFormatString As String)
            ' Passing Nothing as userState means a handler cannot use UserState to tell this call
            ' apart from another LRepSalesTax call that is still running; callers starting several
            ' at once should use the three-argument overload with a distinct state object per
            ' call.
            Me.LRepSalesTaxAsync(root, invoiceEditFormatString, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LRepSalesTaxAsync(ByVal root As String, ByVal invoiceEditFormatString As String, ByVal userState As Object)
            ' The completion delegate is built only on first use and kept in the field, so later
            ' calls reuse one instance instead of allocating a delegate per request; if two
            ' threads race here, both assign delegates to the same handler, so either assignment
            ' works.
            If (Me.LRepSalesTaxOperationCompleted Is Nothing) Then
                Me.LRepSalesTaxOperationCompleted = AddressOf Me.OnLRepSalesTaxOperationCompleted
            End If
            ' InvokeAsync returns at once without waiting for the reply. The base class finds the
            ' LRepSalesTax method's SOAP metadata through this name string and serializes the
            ' array by position, so root and invoiceEditFormatString must stay in that method's
            ' parameter order.
            Me.InvokeAsync("LRepSalesTax", New Object() {root, invoiceEditFormatString}, Me.LRepSalesTaxOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once the asynchronous LRepSalesTax request ends, whether it succeeded, failed or
        ''' was cancelled; the base class delivers an InvokeCompletedEventArgs typed only as Object,
        ''' which is why the cast below is needed.
        ''' </summary>
        Private Sub OnLRepSalesTaxOperationCompleted(ByVal arg As Object)
            ' LRepSalesTaxCompletedEvent is the hidden backing field Visual Basic creates for the
            ' LRepSalesTaxCompleted event; it is Nothing when there are no subscribers, and then
            ' the result and any Error are dropped without notice.
            If (Not (Me.LRepSalesTaxCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are handed on unchanged, so a handler
                ' gets back exactly the state object it supplied when it started the call.
                RaiseEvent LRepSalesTaxCompleted(Me, New LRepSalesTaxCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RepEmployeeList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RepEmployeeList(ByVal root As String) As String
            ' Invoke blocks the calling thread until the server answers; a SOAP fault or transport
            ' failure surfaces here as an exception rather than as a returned value.
            Dim results() As Object = Me.Invoke("RepEmployeeList", New Object() {root})
            ' With a wrapped literal response and no out parameters, the return value is the only
            ' element, at index 0; a nil return stays Nothing after CType, not an empty string.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub RepEmployeeListAsync(ByVal root As String)
            ' Convenience overload; it forwards to the two-argument form with no state object, so
            ' completion handlers receive Nothing in UserState.
            Me.RepEmployeeListAsync(root, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RepEmployeeListAsync(ByVal root As String, ByVal userState As Object)
            If (Me.RepEmployeeListOperationCompleted Is Nothing) Then
                ' The cached delegate is what ties this request to
                ' OnRepEmployeeListOperationCompleted; clearing the field only makes the next call
                ' rebuild it.
                Me.RepEmployeeListOperationCompleted = AddressOf Me.OnRepEmployeeListOperationCompleted
            End If
            ' root is the only argument, so it goes in a one-element array; userState passes
            ' through the base class untouched and comes back in the completed event.
            Me.InvokeAsync("RepEmployeeList", New Object() {root}, Me.RepEmployeeListOperationCompleted, userState)
        End Sub
        
        Private Sub OnRepEmployeeListOperationCompleted(ByVal arg As Object)
            ' Nothing is built or cast when no handler is attached, so starting
            ' RepEmployeeListAsync without subscribing to RepEmployeeListCompleted makes the reply
            ' unobservable.
            If (Not (Me.RepEmployeeListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed event arguments receive the raw Results array; the handler reads the
                ' report string from there instead of through a call to RepEmployeeList.
                RaiseEvent RepEmployeeListCompleted(Me, New RepEmployeeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LRepEmployeeList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LRepEmployeeList(ByVal root As String, ByVal empNameUrlFormatString As String) As String
            ' empNameUrlFormatString travels as the second element. Because the array is typed
            ' Object, swapping it with root would compile and would send each value under the
            ' other's element name.
            Dim results() As Object = Me.Invoke("LRepEmployeeList", New Object() {root, empNameUrlFormatString})
            ' The single string result is cast directly; no check is made on Results' length,
            ' because a successful wrapped reply for this operation yields one element.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LRepEmployeeListAsync(ByVal root As String, ByVal empNameUrlFormatString As String)
            ' Forwards with Nothing as the state object, so every call made through this overload
            ' reports the same UserState.
            Me.LRepEmployeeListAsync(root, empNameUrlFormatString, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LRepEmployeeListAsync(ByVal root As String, ByVal empNameUrlFormatString As String, ByVal userState As Object)
            If (Me.LRepEmployeeListOperationCompleted Is Nothing) Then
                ' Created once per client instance; every LRepEmployeeList async call on this
                ' instance completes through the same handler, and only UserState distinguishes
                ' them.
                Me.LRepEmployeeListOperationCompleted = AddressOf Me.OnLRepEmployeeListOperationCompleted
            End If
            ' The argument array mirrors the blocking LRepEmployeeList exactly, including order,
            ' because both paths serialize through the same operation metadata.
            Me.InvokeAsync("LRepEmployeeList", New Object() {root, empNameUrlFormatString}, Me.LRepEmployeeListOperationCompleted, userState)
        End Sub
        
        Private Sub OnLRepEmployeeListOperationCompleted(ByVal arg As Object)
            ' Subscribers must be attached before the reply arrives; one added after completion
            ' does not receive the earlier result.
            If (Not (Me.LRepEmployeeListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancelled and Error are forwarded as the base class set them, so a handler must
                ' inspect them before relying on the result.
                RaiseEvent LRepEmployeeListCompleted(Me, New LRepEmployeeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RepCommission", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RepCommission(ByVal root As String) As String
            ' Sends root as the single parameter of RepCommission and waits for the reply on the
            ' current thread.
            Dim results() As Object = Me.Invoke("RepCommission", New Object() {root})
            ' The commission report arrives as one string in element 0; any structure inside it is
            ' left to the caller to interpret.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub RepCommissionAsync(ByVal root As String)
            ' Delegates to the userState overload with Nothing, the same pattern as every other
            ' two-level async pair in this class.
            Me.RepCommissionAsync(root, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RepCommissionAsync(ByVal root As String, ByVal userState As Object)
            If (Me.RepCommissionOperationCompleted Is Nothing) Then
                ' The handler delegate is stored so repeated RepCommissionAsync calls do not each
                ' create a new delegate object.
                Me.RepCommissionOperationCompleted = AddressOf Me.OnRepCommissionOperationCompleted
            End If
            ' The operation name string, not the .NET method name, selects the remote operation;
            ' renaming RepCommission without updating this string would break the lookup.
            Me.InvokeAsync("RepCommission", New Object() {root}, Me.RepCommissionOperationCompleted, userState)
        End Sub
        
        Private Sub OnRepCommissionOperationCompleted(ByVal arg As Object)
            ' The guard reads the event's backing field directly; an empty invocation list means
            ' the completed result is simply discarded.
            If (Not (Me.RepCommissionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the four completion values in RepCommissionCompletedEventArgs and raises
                ' the event with this client as sender.
                RaiseEvent RepCommissionCompleted(Me, New RepCommissionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RepTimeDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RepTimeDetail(ByVal root As String) As String
            ' Blocking call for RepTimeDetail; the one-element array carries root under the
            ' operation's request wrapper.
            Dim results() As Object = Me.Invoke("RepTimeDetail", New Object() {root})
            ' Returns Nothing rather than throwing if the server replies with a nil string.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub RepTimeDetailAsync(ByVal root As String)
            Me.RepTimeDetailAsync(root, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RepTimeDetailAsync(ByVal root As String, ByVal userState As Object)
            If (Me.RepTimeDetailOperationCompleted Is Nothing) Then
                ' Lazily set, like the other completion fields, so no work is done here until the
                ' first RepTimeDetailAsync call.
                Me.RepTimeDetailOperationCompleted = AddressOf Me.OnRepTimeDetailOperationCompleted
            End If
            ' Starts the request and returns; the result reaches callers only through the
            ' RepTimeDetailCompleted event.
            Me.InvokeAsync("RepTimeDetail", New Object() {root}, Me.RepTimeDetailOperationCompleted, userState)
        End Sub
        
        Private Sub OnRepTimeDetailOperationCompleted(ByVal arg As Object)
            ' Skipping the cast and event when nothing is subscribed is safe here because the
            ' handler owns no other state to update.
            If (Not (Me.RepTimeDetailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A handler gets the report string from the event arguments, after checking Error
                ' and Cancelled.
                RaiseEvent RepTimeDetailCompleted(Me, New RepTimeDetailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LRepTimeDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LRepTimeDetail(ByVal root As String, ByVal dateUrlFormatString As String, ByVal trackEditUrlFormatString As String) As String
            ' Three strings are sent in the order root, dateUrlFormatString,
            ' trackEditUrlFormatString; since every element is typed Object, a reordering would
            ' not be caught at compile time.
            Dim results() As Object = Me.Invoke("LRepTimeDetail", New Object() {root, dateUrlFormatString, trackEditUrlFormatString})
            ' Like the other report calls, the reply is a single string in element 0.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LRepTimeDetailAsync(ByVal root As String, ByVal dateUrlFormatString As String, ByVal trackEditUrlFormatString As String)
            ' Adds Nothing as the fourth argument so the event's UserState is Nothing for calls
            ' made through this overload.
            Me.LRepTimeDetailAsync(root, dateUrlFormatString, trackEditUrlFormatString, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LRepTimeDetailAsync(ByVal root As String, ByVal dateUrlFormatString As String, ByVal trackEditUrlFormatString As String, ByVal userState As Object)
            If (Me.LRepTimeDetailOperationCompleted Is Nothing) Then
                Me.LRepTimeDetailOperationCompleted = AddressOf Me.OnLRepTimeDetailOperationCompleted
            End If
            ' The three-element array must match the blocking LRepTimeDetail in both count and
            ' order, or the request no longer fits the operation's wrapped parameter list.
            Me.InvokeAsync("LRepTimeDetail", New Object() {root, dateUrlFormatString, trackEditUrlFormatString}, Me.LRepTimeDetailOperationCompleted, userState)
        End Sub
        
        Private Sub OnLRepTimeDetailOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the result of the asynchronous call is lost, including any
            ' exception reported in Error.
            If (Not (Me.LRepTimeDetailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds LRepTimeDetailCompletedEventArgs from the completion values and raises
                ' the event on this client.
                RaiseEvent LRepTimeDetailCompleted(Me, New LRepTimeDetailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RepTimeSummary", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RepTimeSummary(ByVal root As String) As String
            ' Single-argument blocking request; the call does not return until RepTimeSummary
            ' replies or fails.
            Dim results() As Object = Me.Invoke("RepTimeSummary", New Object() {root})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub RepTimeSummaryAsync(ByVal root As String)
            ' Shorthand that omits the state object.
            Me.RepTimeSummaryAsync(root, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RepTimeSummaryAsync(ByVal root As String, ByVal userState As Object)
            If (Me.RepTimeSummaryOperationCompleted Is Nothing) Then
                Me.RepTimeSummaryOperationCompleted = AddressOf Me.OnRepTimeSummaryOperationCompleted
            End If
            ' userState is carried alongside the request and returned through the completed event,
            ' letting a caller match replies to requests.
            Me.InvokeAsync("RepTimeSummary", New Object() {root}, Me.RepTimeSummaryOperationCompleted, userState)
        End Sub
        
        Private Sub OnRepTimeSummaryOperationCompleted(ByVal arg As Object)
            ' The same subscriber check as every other completion handler in this class.
            If (Not (Me.RepTimeSummaryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RepTimeSummaryCompleted(Me, New RepTimeSummaryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ValidateConnection", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ValidateConnection() As Boolean
            ' New Object(-1) {} declares an array with upper bound -1, that is, zero elements, so
            ' the request sends only the operation wrapper with no parameters while still passing
            ' Invoke an array rather than Nothing.
            Dim results() As Object = Me.Invoke("ValidateConnection", New Object(-1) {})
            ' CType from an Object holding Nothing yields False in Visual Basic, so a nil reply
            ' would look the same as a real False result.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ValidateConnectionAsync()
            Me.ValidateConnectionAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ValidateConnectionAsync(ByVal userState As Object)
            If (Me.ValidateConnectionOperationCompleted Is Nothing) Then
                ' Cached on first use; ValidateConnectionAsync can be called repeatedly without
                ' building new delegates.
                Me.ValidateConnectionOperationCompleted = AddressOf Me.OnValidateConnectionOperationCompleted
            End If
            ' The same empty-array form as the blocking call is used, since the operation takes no
            ' parameters.
            Me.InvokeAsync("ValidateConnection", New Object(-1) {}, Me.ValidateConnectionOperationCompleted, userState)
        End Sub
        
        Private Sub OnValidateConnectionOperationCompleted(ByVal arg As Object)
            ' Without a subscriber a failed check leaves no trace, because Error goes nowhere.
            If (Not (Me.ValidateConnectionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean outcome stays inside Results; the typed event arguments expose it to
                ' handlers.
                RaiseEvent ValidateConnectionCompleted(Me, New ValidateConnectionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ValidateUser", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ValidateUser(ByVal userName As String, ByVal password As String) As Boolean
            ' userName and password are placed in the request body in that order, as the two
            ' parameters of ValidateUser; the method returns the Boolean the server sends back.
            Dim results() As Object = Me.Invoke("ValidateUser", New Object() {userName, password})
            ' As with ValidateConnection, a nil reply converts to False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ValidateUserAsync(ByVal userName As String, ByVal password As String)
            ' Forwards the credentials with Nothing as UserState.
            Me.ValidateUserAsync(userName, password, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ValidateUserAsync(ByVal userName As String, ByVal password As String, ByVal userState As Object)
            If (Me.ValidateUserOperationCompleted Is Nothing) Then
                Me.ValidateUserOperationCompleted = AddressOf Me.OnValidateUserOperationCompleted
            End If
            ' The credentials array is built on each call and handed to the base class; this class
            ' keeps no copy of it after InvokeAsync returns.
            Me.InvokeAsync("ValidateUser", New Object() {userName, password}, Me.ValidateUserOperationCompleted, userState)
        End Sub
        
        Private Sub OnValidateUserOperationCompleted(ByVal arg As Object)
            If (Not (Me.ValidateUserCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers receive the server's Boolean through the event arguments only after the
                ' asynchronous request completes.
                RaiseEvent ValidateUserCompleted(Me, New ValidateUserCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TestRelatedData", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TestRelatedData(ByVal tblName As String, ByVal clmnName As String, ByVal clmnValue As String) As Boolean
            ' tblName, clmnName and clmnValue are sent as three string parameters in this order;
            ' the server's Boolean reply is returned as-is.
            Dim results() As Object = Me.Invoke("TestRelatedData", New Object() {tblName, clmnName, clmnValue})
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub TestRelatedDataAsync(ByVal tblName As String, ByVal clmnName As String, ByVal clmnValue As String)
            Me.TestRelatedDataAsync(tblName, clmnName, clmnValue, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub TestRelatedDataAsync(ByVal tblName As String, ByVal clmnName As String, ByVal clmnValue As String, ByVal userState As Object)
            If (Me.TestRelatedDataOperationCompleted Is Nothing) Then
                Me.TestRelatedDataOperationCompleted = AddressOf Me.OnTestRelatedDataOperationCompleted
            End If
            ' Three-element array kept in the same order as the blocking TestRelatedData.
            Me.InvokeAsync("TestRelatedData", New Object() {tblName, clmnName, clmnValue}, Me.TestRelatedDataOperationCompleted, userState)
        End Sub
        
        Private Sub OnTestRelatedDataOperationCompleted(ByVal arg As Object)
            If (Not (Me.TestRelatedDataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises TestRelatedDataCompleted with the completion values unchanged.
                RaiseEvent TestRelatedDataCompleted(Me, New TestRelatedDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetCategoriesByFamilyId", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCategoriesByFamilyId(ByVal familyId As String) As CategoryItem()
            ' Sends familyId and waits; the serializer turns the response into CategoryItem
            ' objects before Invoke returns.
            Dim results() As Object = Me.Invoke("GetCategoriesByFamilyId", New Object() {familyId})
            ' A direct cast to CategoryItem() with no copying or filtering; a nil array comes back
            ' as Nothing, so callers should test for Nothing as well as zero length.
            Return CType(results(0),CategoryItem())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetCategoriesByFamilyIdAsync(ByVal familyId As String)
            Me.GetCategoriesByFamilyIdAsync(familyId, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetCategoriesByFamilyIdAsync(ByVal familyId As String, ByVal userState As Object)
            If (Me.GetCategoriesByFamilyIdOperationCompleted Is Nothing) Then
                Me.GetCategoriesByFamilyIdOperationCompleted = AddressOf Me.OnGetCategoriesByFamilyIdOperationCompleted
            End If
            ' familyId alone is sent; the resulting array appears in the completed event's
            ' Results.
            Me.InvokeAsync("GetCategoriesByFamilyId", New Object() {familyId}, Me.GetCategoriesByFamilyIdOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCategoriesByFamilyIdOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetCategoriesByFamilyIdCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetCategoriesByFamilyIdCompleted(Me, New GetCategoriesByFamilyIdCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetItemsByCategoryId", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetItemsByCategoryId(ByVal categoryId As String) As ItemItem()
            Dim results() As Object = Me.Invoke("GetItemsByCategoryId", New Object() {categoryId})
            ' The reply is cast to ItemItem(); as with categories, a nil array yields Nothing
            ' rather than an empty array.
            Return CType(results(0),ItemItem())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetItemsByCategoryIdAsync(ByVal categoryId As String)
            Me.GetItemsByCategoryIdAsync(categoryId, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetItemsByCategoryIdAsync(ByVal categoryId As String, ByVal userState As Object)
            If (Me.GetItemsByCategoryIdOperationCompleted Is Nothing) Then
                Me.GetItemsByCategoryIdOperationCompleted = AddressOf Me.OnGetItemsByCategoryIdOperationCompleted
            End If
            ' Starts the GetItemsByCategoryId request with categoryId as the only parameter and
            ' returns at once.
            Me.InvokeAsync("GetItemsByCategoryId", New Object() {categoryId}, Me.GetItemsByCategoryIdOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetItemsByCategoryIdOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetItemsByCategoryIdCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetItemsByCategoryIdCompleted(Me, New GetItemsByCategoryIdCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetOrdersByCustomer", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetOrdersByCustomer(ByVal customer As String) As OrderItem()
            Dim results() As Object = Me.Invoke("GetOrdersByCustomer", New Object() {customer})
            ' Returns the OrderItem array the serializer built from the reply for the given
            ' customer string.
            Return CType(results(0),OrderItem())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetOrdersByCustomerAsync(ByVal customer As String)
            Me.GetOrdersByCustomerAsync(customer, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetOrdersByCustomerAsync(ByVal customer As String, ByVal userState As Object)
            If (Me.GetOrdersByCustomerOperationCompleted Is Nothing) Then
                Me.GetOrdersByCustomerOperationCompleted = AddressOf Me.OnGetOrdersByCustomerOperationCompleted
            End If
            ' The customer string is the only request parameter; matching replies to callers
            ' depends on userState.
            Me.InvokeAsync("GetOrdersByCustomer", New Object() {customer}, Me.GetOrdersByCustomerOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetOrdersByCustomerOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetOrdersByCustomerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetOrdersByCustomerCompleted(Me, New GetOrdersByCustomerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetSetupCompany", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSetupCompany() As CompanyItem
            ' Parameterless request; the reply is deserialized into a single CompanyItem.
            Dim results() As Object = Me.Invoke("GetSetupCompany", New Object(-1) {})
            ' A nil reply gives Nothing here, so callers must check before reading members of the
            ' returned CompanyItem.
            Return CType(results(0),CompanyItem)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetSetupCompanyAsync()
            Me.GetSetupCompanyAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetSetupCompanyAsync(ByVal userState As Object)
            If (Me.GetSetupCompanyOperationCompleted Is Nothing) Then
                Me.GetSetupCompanyOperationCompleted = AddressOf Me.OnGetSetupCompanyOperationCompleted
            End If
            ' Uses the zero-element array because GetSetupCompany takes no parameters.
            Me.InvokeAsync("GetSetupCompany", New Object(-1) {}, Me.GetSetupCompanyOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetSetupCompanyOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetSetupCompanyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetSetupCompanyCompleted(Me, New GetSetupCompanyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetCompanyFreight", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCompanyFreight() As Boolean
            ' No parameters are sent; the Boolean comes straight from element 0 of the reply.
            Dim results() As Object = Me.Invoke("GetCompanyFreight", New Object(-1) {})
            ' A nil reply becomes False through CType, the same as the other Boolean operations
            ' here.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetCompanyFreightAsync()
            Me.GetCompanyFreightAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetCompanyFreightAsync(ByVal userState As Object)
            If (Me.GetCompanyFreightOperationCompleted Is Nothing) Then
                Me.GetCompanyFreightOperationCompleted = AddressOf Me.OnGetCompanyFreightOperationCompleted
            End If
            ' Starts the parameterless GetCompanyFreight request; the Boolean arrives through the
            ' completed event.
            Me.InvokeAsync("GetCompanyFreight", New Object(-1) {}, Me.GetCompanyFreightOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCompanyFreightOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetCompanyFreightCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetCompanyFreightCompleted(Me, New GetCompanyFreightCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetNewDocumentNumber", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetNewDocumentNumber(ByVal docType As String) As String
            ' Each call is a separate request for docType; this class keeps no cache, so two calls
            ' may return different strings.
            Dim results() As Object = Me.Invoke("GetNewDocumentNumber", New Object() {docType})
            ' The document number comes back as a string and is returned without parsing or
            ' validation.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetNewDocumentNumberAsync(ByVal docType As String)
            Me.GetNewDocumentNumberAsync(docType, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetNewDocumentNumberAsync(ByVal docType As String, ByVal userState As Object)
            If (Me.GetNewDocumentNumberOperationCompleted Is Nothing) Then
                Me.GetNewDocumentNumberOperationCompleted = AddressOf Me.OnGetNewDocumentNumberOperationCompleted
            End If
            ' docType is the only argument; each asynchronous call is a distinct request whose
            ' result appears only in its own completed event.
            Me.InvokeAsync("GetNewDocumentNumber", New Object() {docType}, Me.GetNewDocumentNumberOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetNewDocumentNumberOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetNewDocumentNumberCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The last handler follows the shared pattern: with subscribers present, it wraps
                ' the completion values and raises GetNewDocumentNumberCompleted.
                RaiseEvent GetNewDocumentNumberCompleted(Me, New GetNewDocumentNumberCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
