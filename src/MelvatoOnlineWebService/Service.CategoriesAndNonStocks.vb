' Client-side proxy calls for three kinds of record held by a remote SOAP service: families,
' categories and non-stock items, with operations to list or fetch them, check whether a name
' exists, create, update and remove. Each synchronous method packs its arguments into an object
' array, passes it with the operation name to the inherited Invoke, and returns the first element
' of the result array, cast to the declared type where one is given. Each asynchronous pair
' funnels into one overload that creates a per-operation callback delegate on first use, starts
' InvokeAsync with it, and later receives the completion in a private handler. That handler
' re-raises the outcome as a public completed event only when a subscriber exists, so callers must
' attach to the event before starting the call.
Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace MelvatoOnlineWebService
    
    Partial Public Class Service
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Overloads Sub GetFamilyAsync(ByVal familyName As String, ByVal userState As Object)
            ' The callback delegate is created on the first asynchronous call and kept in its
            ' field, so every later call of this operation reuses the same instance; a Nothing
            ' field only means no call of this operation has started yet.
            If (Me.GetFamilyOperationCompleted Is Nothing) Then
                Me.GetFamilyOperationCompleted = AddressOf Me.OnGetFamilyOperationCompleted
            End If
            ' InvokeAsync returns at once and the request runs in the background; the completion
            ' callback is posted through the synchronization context current when this line runs,
            ' so a call started on a UI thread reports back on that thread. userState travels
            ' untouched into the event args so one handler can tell several pending calls apart.
            Me.InvokeAsync("GetFamily", New Object() {familyName}, Me.GetFamilyOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per finished InvokeAsync call, whether it succeeded, failed or was cancelled;
        ''' arg is the InvokeCompletedEventArgs built by the base class, which is why the cast below
        ''' does not test the type first.
        ''' </summary>
        Private Sub OnGetFamilyOperationCompleted(ByVal arg As Object)
            ' GetFamilyCompletedEvent is the backing field Visual Basic creates for the
            ' GetFamilyCompleted event; with no subscriber it is Nothing, and the outcome,
            ' including any error, is dropped without being thrown anywhere.
            If (Not (Me.GetFamilyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and userState are handed over unchanged and no result
                ' is read here, so a failed call still raises the event and the subscriber must
                ' look at Error before using any result.
                RaiseEvent GetFamilyCompleted(Me, New GetFamilyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FamilyNameIsPresent", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FamilyNameIsPresent(ByVal familyName As String) As Boolean
            ' Invoke serializes familyName into a wrapped, literal SOAP body as the attribute
            ' describes, blocks until the response arrives and returns the response values with
            ' the return value at index 0; a SOAP fault or transport failure surfaces as an
            ' exception from this line. The operation string must match this method's own name,
            ' because Invoke finds the SOAP metadata by looking up a method of that name.
            Dim results() As Object = Me.Invoke("FamilyNameIsPresent", New Object() {familyName})
            ' CType from Object to Boolean uses Visual Basic's conversion rules, so a Nothing in
            ' the first slot becomes False instead of raising an error; a caller therefore cannot
            ' tell "absent" from an empty response.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub FamilyNameIsPresentAsync(ByVal familyName As String)
            ' Passing Nothing as userState means concurrent calls started through this overload
            ' cannot be told apart in the completion event.
            Me.FamilyNameIsPresentAsync(familyName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub FamilyNameIsPresentAsync(ByVal familyName As String, ByVal userState As Object)
            ' The delegate field is shared by all calls of this operation, so every pending
            ' FamilyNameIsPresent call reports through the same private handler and is
            ' distinguished only by its userState.
            If (Me.FamilyNameIsPresentOperationCompleted Is Nothing) Then
                Me.FamilyNameIsPresentOperationCompleted = AddressOf Me.OnFamilyNameIsPresentOperationCompleted
            End If
            ' Unlike the synchronous FamilyNameIsPresent, nothing is returned here; the Boolean
            ' answer reaches the caller only through the FamilyNameIsPresentCompleted event.
            Me.InvokeAsync("FamilyNameIsPresent", New Object() {familyName}, Me.FamilyNameIsPresentOperationCompleted, userState)
        End Sub
        
        Private Sub OnFamilyNameIsPresentOperationCompleted(ByVal arg As Object)
            ' If no handler is attached the answer is lost; attaching a handler after the call has
            ' started still works, since the check happens only when the call completes.
            If (Not (Me.FamilyNameIsPresentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw Results array is passed along; no Boolean conversion happens in this
                ' handler, unlike the CType in the synchronous method.
                RaiseEvent FamilyNameIsPresentCompleted(Me, New FamilyNameIsPresentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NewFamily", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub NewFamily(ByVal family As FamilyItem)
            ' NewFamily returns no value, so the array returned by Invoke is discarded; success is
            ' signalled only by the absence of an exception.
            Me.Invoke("NewFamily", New Object() {family})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub NewFamilyAsync(ByVal family As FamilyItem)
            ' Forwards with a Nothing userState, the same pattern every single-argument async
            ' overload in this class follows.
            Me.NewFamilyAsync(family, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub NewFamilyAsync(ByVal family As FamilyItem, ByVal userState As Object)
            ' Reached from both NewFamilyAsync overloads, so the delegate is set up here once
            ' regardless of which overload the caller used first.
            If (Me.NewFamilyOperationCompleted Is Nothing) Then
                Me.NewFamilyOperationCompleted = AddressOf Me.OnNewFamilyOperationCompleted
            End If
            Me.InvokeAsync("NewFamily", New Object() {family}, Me.NewFamilyOperationCompleted, userState)
        End Sub
        
        Private Sub OnNewFamilyOperationCompleted(ByVal arg As Object)
            If (Not (Me.NewFamilyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' With no return value to carry, the plain AsyncCompletedEventArgs is used: it
                ' exposes only Error, Cancelled and userState, and subscribers have no result to
                ' read.
                RaiseEvent NewFamilyCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetFamily", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SetFamily(ByVal family As FamilyItem)
            ' On this side SetFamily differs from NewFamily only in the operation name sent; the
            ' FamilyItem is packed and serialized the same way.
            Me.Invoke("SetFamily", New Object() {family})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetFamilyAsync(ByVal family As FamilyItem)
            Me.SetFamilyAsync(family, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetFamilyAsync(ByVal family As FamilyItem, ByVal userState As Object)
            ' Lazy delegate setup for SetFamily; it is separate from the NewFamily one, so the two
            ' operations raise different events even though their event args have the same shape.
            If (Me.SetFamilyOperationCompleted Is Nothing) Then
                Me.SetFamilyOperationCompleted = AddressOf Me.OnSetFamilyOperationCompleted
            End If
            Me.InvokeAsync("SetFamily", New Object() {family}, Me.SetFamilyOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetFamilyOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetFamilyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' As with NewFamily, only Error, Cancelled and userState reach the subscriber.
                RaiseEvent SetFamilyCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RemoveFamily", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RemoveFamily(ByVal familyName As String) As Object
            ' The first result is returned as a raw Object with no cast, so callers receive
            ' whatever the XML serializer produced for the response element and must check its
            ' type themselves.
            Dim results() As Object = Me.Invoke("RemoveFamily", New Object() {familyName})
            Return results(0)
        End Function
        
        '''<remarks/>
        Public Overloads Sub RemoveFamilyAsync(ByVal familyName As String)
            Me.RemoveFamilyAsync(familyName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RemoveFamilyAsync(ByVal familyName As String, ByVal userState As Object)
            ' Lazy delegate setup for RemoveFamily, following the same create-once rule as the
            ' other operations.
            If (Me.RemoveFamilyOperationCompleted Is Nothing) Then
                Me.RemoveFamilyOperationCompleted = AddressOf Me.OnRemoveFamilyOperationCompleted
            End If
            ' familyName is the only parameter; a Nothing name is still placed in the array and
            ' sent, with no local check before the request.
            Me.InvokeAsync("RemoveFamily", New Object() {familyName}, Me.RemoveFamilyOperationCompleted, userState)
        End Sub
        
        Private Sub OnRemoveFamilyOperationCompleted(ByVal arg As Object)
            If (Not (Me.RemoveFamilyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is handed on unconverted, so the event subscriber faces the same untyped
                ' first element that the synchronous RemoveFamily returns.
                RaiseEvent RemoveFamilyCompleted(Me, New RemoveFamilyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetCategoriesList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCategoriesList() As CategoryItem()
            ' New Object(-1) {} is a zero-length array: the operation takes no parameters, so the
            ' request body carries only the wrapper element.
            Dim results() As Object = Me.Invoke("GetCategoriesList", New Object(-1) {})
            ' The cast is a reference conversion of the deserialized array; if the first slot
            ' holds Nothing, Nothing is returned rather than an empty array, so callers should
            ' check before iterating.
            Return CType(results(0),CategoryItem())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetCategoriesListAsync()
            ' With no operation parameters, userState is the only argument left, and this overload
            ' supplies Nothing for it.
            Me.GetCategoriesListAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetCategoriesListAsync(ByVal userState As Object)
            If (Me.GetCategoriesListOperationCompleted Is Nothing) Then
                Me.GetCategoriesListOperationCompleted = AddressOf Me.OnGetCategoriesListOperationCompleted
            End If
            ' The empty parameter array is built again here, matching the synchronous call, so
            ' both paths send the same request.
            Me.InvokeAsync("GetCategoriesList", New Object(-1) {}, Me.GetCategoriesListOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCategoriesListOperationCompleted(ByVal arg As Object)
            ' A missing subscriber discards the list just as it discards errors.
            If (Not (Me.GetCategoriesListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The whole Results array is passed on; the list itself is its first element.
                RaiseEvent GetCategoriesListCompleted(Me, New GetCategoriesListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetCategory", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCategory(ByVal categoryName As String) As CategoryItem
            ' A Nothing in the first slot passes through the cast, so when the response carries no
            ' category the caller gets Nothing back instead of an exception; a non-CategoryItem
            ' value would raise InvalidCastException here.
            Dim results() As Object = Me.Invoke("GetCategory", New Object() {categoryName})
            Return CType(results(0),CategoryItem)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetCategoryAsync(ByVal categoryName As String)
            Me.GetCategoryAsync(categoryName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetCategoryAsync(ByVal categoryName As String, ByVal userState As Object)
            ' Lazy delegate setup for GetCategory, created on first use and reused afterwards.
            If (Me.GetCategoryOperationCompleted Is Nothing) Then
                Me.GetCategoryOperationCompleted = AddressOf Me.OnGetCategoryOperationCompleted
            End If
            ' categoryName is packed as the single parameter, exactly as in the synchronous
            ' GetCategory, so both paths send the same request.
            Me.InvokeAsync("GetCategory", New Object() {categoryName}, Me.GetCategoryOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCategoryOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetCategoryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event fires for failed lookups too, with Error set and Results left as the
                ' base class supplied them.
                RaiseEvent GetCategoryCompleted(Me, New GetCategoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CategoryNameIsPresent", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CategoryNameIsPresent(ByVal categoryName As String) As Boolean
            ' Same request pattern as FamilyNameIsPresent, only with the category operation name
            ' and parameter.
            Dim results() As Object = Me.Invoke("CategoryNameIsPresent", New Object() {categoryName})
            ' As with the family check, a Nothing first element converts to False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CategoryNameIsPresentAsync(ByVal categoryName As String)
            Me.CategoryNameIsPresentAsync(categoryName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CategoryNameIsPresentAsync(ByVal categoryName As String, ByVal userState As Object)
            ' Lazy delegate setup for CategoryNameIsPresent, shared by all its pending calls.
            If (Me.CategoryNameIsPresentOperationCompleted Is Nothing) Then
                Me.CategoryNameIsPresentOperationCompleted = AddressOf Me.OnCategoryNameIsPresentOperationCompleted
            End If
            Me.InvokeAsync("CategoryNameIsPresent", New Object() {categoryName}, Me.CategoryNameIsPresentOperationCompleted, userState)
        End Sub
        
        Private Sub OnCategoryNameIsPresentOperationCompleted(ByVal arg As Object)
            If (Not (Me.CategoryNameIsPresentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean answer is left inside Results; no conversion happens in this
                ' handler.
                RaiseEvent CategoryNameIsPresentCompleted(Me, New CategoryNameIsPresentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NewCategory", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub NewCategory(ByVal category As CategoryItem)
            ' No result is read; any server-side rejection of the new category can only arrive as
            ' an exception thrown by Invoke.
            Me.Invoke("NewCategory", New Object() {category})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub NewCategoryAsync(ByVal category As CategoryItem)
            Me.NewCategoryAsync(category, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub NewCategoryAsync(ByVal category As CategoryItem, ByVal userState As Object)
            ' Lazy delegate setup for NewCategory, following the same create-once rule.
            If (Me.NewCategoryOperationCompleted Is Nothing) Then
                Me.NewCategoryOperationCompleted = AddressOf Me.OnNewCategoryOperationCompleted
            End If
            Me.InvokeAsync("NewCategory", New Object() {category}, Me.NewCategoryOperationCompleted, userState)
        End Sub
        
        Private Sub OnNewCategoryOperationCompleted(ByVal arg As Object)
            If (Not (Me.NewCategoryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' NewCategory has no result, so subscribers receive only Error, Cancelled and
                ' userState.
                RaiseEvent NewCategoryCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetCategory", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SetCategory(ByVal category As CategoryItem)
            ' Differs from NewCategory on this side only in the operation name.
            Me.Invoke("SetCategory", New Object() {category})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetCategoryAsync(ByVal category As CategoryItem)
            Me.SetCategoryAsync(category, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetCategoryAsync(ByVal category As CategoryItem, ByVal userState As Object)
            ' Lazy delegate setup for SetCategory, separate from NewCategory so each raises its
            ' own event.
            If (Me.SetCategoryOperationCompleted Is Nothing) Then
                Me.SetCategoryOperationCompleted = AddressOf Me.OnSetCategoryOperationCompleted
            End If
            Me.InvokeAsync("SetCategory", New Object() {category}, Me.SetCategoryOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetCategoryOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetCategoryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' As with NewCategory, the event carries only error, cancellation and userState.
                RaiseEvent SetCategoryCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RemoveCategory", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RemoveCategory(ByVal categoryName As String) As Object
            ' Returned untyped, like RemoveFamily; the caller decides how to read the first
            ' element.
            Dim results() As Object = Me.Invoke("RemoveCategory", New Object() {categoryName})
            Return results(0)
        End Function
        
        '''<remarks/>
        Public Overloads Sub RemoveCategoryAsync(ByVal categoryName As String)
            Me.RemoveCategoryAsync(categoryName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RemoveCategoryAsync(ByVal categoryName As String, ByVal userState As Object)
            ' Lazy delegate setup for RemoveCategory.
            If (Me.RemoveCategoryOperationCompleted Is Nothing) Then
                Me.RemoveCategoryOperationCompleted = AddressOf Me.OnRemoveCategoryOperationCompleted
            End If
            Me.InvokeAsync("RemoveCategory", New Object() {categoryName}, Me.RemoveCategoryOperationCompleted, userState)
        End Sub
        
        Private Sub OnRemoveCategoryOperationCompleted(ByVal arg As Object)
            If (Not (Me.RemoveCategoryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is handed on unconverted, mirroring the untyped synchronous
                ' RemoveCategory.
                RaiseEvent RemoveCategoryCompleted(Me, New RemoveCategoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetNonStocksList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetNonStocksList() As NonStockItem()
            ' The non-stock list operation takes no parameters, so the zero-length array again
            ' yields a body with only the wrapper element.
            Dim results() As Object = Me.Invoke("GetNonStocksList", New Object(-1) {})
            ' As with the category list, a Nothing first element is returned as Nothing rather
            ' than as an empty array.
            Return CType(results(0),NonStockItem())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetNonStocksListAsync()
            Me.GetNonStocksListAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetNonStocksListAsync(ByVal userState As Object)
            ' Lazy delegate setup for GetNonStocksList.
            If (Me.GetNonStocksListOperationCompleted Is Nothing) Then
                Me.GetNonStocksListOperationCompleted = AddressOf Me.OnGetNonStocksListOperationCompleted
            End If
            ' userState is the only caller-supplied value on this path, since the operation takes
            ' no parameters.
            Me.InvokeAsync("GetNonStocksList", New Object(-1) {}, Me.GetNonStocksListOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetNonStocksListOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetNonStocksListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The list stays inside Results; only the event args class sees it.
                RaiseEvent GetNonStocksListCompleted(Me, New GetNonStocksListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetNonStock", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetNonStock(ByVal nonStockName As String) As NonStockItem
            ' nonStockName is sent as the lookup key; the response's first element must be a
            ' NonStockItem or Nothing, otherwise the cast below throws.
            Dim results() As Object = Me.Invoke("GetNonStock", New Object() {nonStockName})
            ' Nothing passes through the cast, so a response without a non-stock item yields
            ' Nothing to the caller.
            Return CType(results(0),NonStockItem)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetNonStockAsync(ByVal nonStockName As String)
            Me.GetNonStockAsync(nonStockName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetNonStockAsync(ByVal nonStockName As String, ByVal userState As Object)
            ' Lazy delegate setup for GetNonStock.
            If (Me.GetNonStockOperationCompleted Is Nothing) Then
                Me.GetNonStockOperationCompleted = AddressOf Me.OnGetNonStockOperationCompleted
            End If
            Me.InvokeAsync("GetNonStock", New Object() {nonStockName}, Me.GetNonStockOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetNonStockOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetNonStockCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Fires for success and failure alike; subscribers must check Error before using
                ' any result.
                RaiseEvent GetNonStockCompleted(Me, New GetNonStockCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NonStockNameIsPresent", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function NonStockNameIsPresent(ByVal nonStockName As String) As Boolean
            ' Same request pattern as the family and category name checks, with the non-stock
            ' operation name.
            Dim results() As Object = Me.Invoke("NonStockNameIsPresent", New Object() {nonStockName})
            ' A Nothing first element converts to False here as well.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub NonStockNameIsPresentAsync(ByVal nonStockName As String)
            Me.NonStockNameIsPresentAsync(nonStockName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub NonStockNameIsPresentAsync(ByVal nonStockName As String, ByVal userState As Object)
            ' Lazy delegate setup for NonStockNameIsPresent.
            If (Me.NonStockNameIsPresentOperationCompleted Is Nothing) Then
                Me.NonStockNameIsPresentOperationCompleted = AddressOf Me.OnNonStockNameIsPresentOperationCompleted
            End If
            Me.InvokeAsync("NonStockNameIsPresent", New Object() {nonStockName}, Me.NonStockNameIsPresentOperationCompleted, userState)
        End Sub
        
        Private Sub OnNonStockNameIsPresentOperationCompleted(ByVal arg As Object)
            If (Not (Me.NonStockNameIsPresentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean answer remains unconverted inside Results.
                RaiseEvent NonStockNameIsPresentCompleted(Me, New NonStockNameIsPresentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NewNonStock", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub NewNonStock(ByVal nonStock As NonStockItem)
            ' NewNonStock returns no value; failure is reported only as an exception from Invoke.
            Me.Invoke("NewNonStock", New Object() {nonStock})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub NewNonStockAsync(ByVal nonStock As NonStockItem)
            Me.NewNonStockAsync(nonStock, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub NewNonStockAsync(ByVal nonStock As NonStockItem, ByVal userState As Object)
            ' Lazy delegate setup for NewNonStock.
            If (Me.NewNonStockOperationCompleted Is Nothing) Then
                Me.NewNonStockOperationCompleted = AddressOf Me.OnNewNonStockOperationCompleted
            End If
            Me.InvokeAsync("NewNonStock", New Object() {nonStock}, Me.NewNonStockOperationCompleted, userState)
        End Sub
        
        Private Sub OnNewNonStockOperationCompleted(ByVal arg As Object)
            If (Not (Me.NewNonStockCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Only Error, Cancelled and userState are carried, as there is no result.
                RaiseEvent NewNonStockCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetNonStock", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SetNonStock(ByVal nonStock As NonStockItem)
            ' On this side SetNonStock differs from NewNonStock only in the operation name.
            Me.Invoke("SetNonStock", New Object() {nonStock})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetNonStockAsync(ByVal nonStock As NonStockItem)
            Me.SetNonStockAsync(nonStock, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetNonStockAsync(ByVal nonStock As NonStockItem, ByVal userState As Object)
            ' Lazy delegate setup for SetNonStock, kept apart from NewNonStock so each raises its
            ' own event.
            If (Me.SetNonStockOperationCompleted Is Nothing) Then
                Me.SetNonStockOperationCompleted = AddressOf Me.OnSetNonStockOperationCompleted
            End If
            Me.InvokeAsync("SetNonStock", New Object() {nonStock}, Me.SetNonStockOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetNonStockOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetNonStockCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' As with NewNonStock, subscribers get error, cancellation and userState only.
                RaiseEvent SetNonStockCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RemoveNonStock", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RemoveNonStock(ByVal nonStockName As String) As Object
            ' Returned untyped, like the other remove operations in this class.
            Dim results() As Object = Me.Invoke("RemoveNonStock", New Object() {nonStockName})
            Return results(0)
        End Function
        
        '''<remarks/>
        Public Overloads Sub RemoveNonStockAsync(ByVal nonStockName As String)
            Me.RemoveNonStockAsync(nonStockName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RemoveNonStockAsync(ByVal nonStockName As String, ByVal userState As Object)
            ' Lazy delegate setup for RemoveNonStock, the last operation to follow the create-once
            ' rule.
            If (Me.RemoveNonStockOperationCompleted Is Nothing) Then
                Me.RemoveNonStockOperationCompleted = AddressOf Me.OnRemoveNonStockOperationCompleted
            End If
            Me.InvokeAsync("RemoveNonStock", New Object() {nonStockName}, Me.RemoveNonStockOperationCompleted, userState)
        End Sub
        
        Private Sub OnRemoveNonStockOperationCompleted(ByVal arg As Object)
            If (Not (Me.RemoveNonStockCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is passed on unconverted, matching the untyped synchronous
                ' RemoveNonStock.
                RaiseEvent RemoveNonStockCompleted(Me, New RemoveNonStockCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
