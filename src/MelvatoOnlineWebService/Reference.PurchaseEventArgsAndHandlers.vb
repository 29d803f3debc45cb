Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace MelvatoOnlineWebService
    
    ''' <summary>
    ''' Args for a completed RemovePayment call. DebuggerStepThrough makes the debugger step over
    ''' these members, so stepping into Result does not stop inside the getter.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class RemovePaymentCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds the service's return value, and no other slot is read. The array must have
        ''' at least one element, or Result fails with IndexOutOfRangeException once the error check
        ''' has passed.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend means only code in this assembly can build these args; handlers only receive
        ''' them.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class keeps exception, cancelled and userState as Error, Cancelled and
            ' UserState. UserState returns the object passed when the call started, which lets a
            ' handler tell apart several calls in flight at once.
            MyBase.New(exception, cancelled, userState)
            ' The array is kept by reference, not copied, so a later change to it shows through
            ' Result.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Result is declared As Object, so the handler gets whatever value the service put in slot
        ''' 0, Nothing included. Every read runs the error check again, so a handler that reads
        ''' Result twice after a failure throws twice. Test e.Error and e.Cancelled first, then read
        ''' Result once into a local.
        ''' </summary>
        Public ReadOnly Property Result() As Object
            Get
                ' Throws before results is touched: a TargetInvocationException wrapping Error if
                ' the call failed, or an InvalidOperationException if it was cancelled. Handlers
                ' should test e.Error and e.Cancelled before reading Result. Because this check
                ' comes ahead of the index, a failed call reports its own error rather than an
                ' index or null fault from results.
                Me.RaiseExceptionIfNecessary
                ' Returned as is, with no cast. Callers get an Object and must convert it
                ' themselves, so a type mismatch shows up in their code, not here.
                Return Me.results(0)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Args for a completed GetCustomerPaymentInvoicesList call; Result is a PaymentDetailItem
    ''' array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetCustomerPaymentInvoicesListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the reply values passed to the constructor, and Result reads only slot 0. The
        ''' field is assigned in the constructor and nowhere else in this class, so the array
        ''' reference stays fixed for the life of the args object.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Accepts results as Nothing without complaint, because nothing is checked until Result is
        ''' read. If the call succeeded but results is Nothing, Result then throws
        ''' NullReferenceException instead of returning a list.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' VB requires the base constructor call to be the first statement. It stores the state
            ' that RaiseExceptionIfNecessary later tests.
            MyBase.New(exception, cancelled, userState)
            ' Keeps the same array reference. For example, if slot 0 holds a 12-entry
            ' PaymentDetailItem array, Result returns those same 12 entries.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Gives slot 0 its PaymentDetailItem array type. Traced cases: results = {Nothing} gives
        ''' Nothing; results = {items} with 3 entries gives the same 3; a results array with zero
        ''' elements throws IndexOutOfRangeException once the error check passes.
        ''' </summary>
        Public ReadOnly Property Result() As PaymentDetailItem()
            Get
                ' Error is tested before Cancelled, so a call that both failed and was cancelled
                ' reports the TargetInvocationException. Its InnerException holds the original
                ' fault, which is the part worth logging.
                Me.RaiseExceptionIfNecessary
                ' CType leaves Nothing as Nothing, so Result can be Nothing rather than an empty
                ' array, and a handler should test for both before looping. A slot 0 value of
                ' another type throws InvalidCastException here.
                Return CType(Me.results(0),PaymentDetailItem())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler signature for GetBilledNotShippedOrdersList completions. Reading e.Result inside the
    ''' handler throws if the call failed or was cancelled.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetBilledNotShippedOrdersListCompletedEventHandler(ByVal sender As Object, ByVal e As GetBilledNotShippedOrdersListCompletedEventArgs)
    
    ''' <summary>
    ''' Args for GetBilledNotShippedOrdersList; Result is an OrderItem array that may be Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetBilledNotShippedOrdersListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply array for the billed-not-shipped order list. Slot 0 is expected to hold an
        ''' OrderItem array or Nothing.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' No argument is validated here, so a malformed reply shows up only when a handler reads
        ''' Result.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Hands the completion state to AsyncCompletedEventArgs, which answers Error,
            ' Cancelled and UserState from it.
            MyBase.New(exception, cancelled, userState)
            ' Stored by reference. Nothing in this class writes into the array.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns OrderItem(), the same type as the shipped-not-invoiced, invoice-shipped,
        ''' billing-report and backorder args in this file. One helper that takes OrderItem() can
        ''' therefore serve all five handlers.
        ''' </summary>
        Public ReadOnly Property Result() As OrderItem()
            Get
                ' On failure this throws TargetInvocationException. Unwrap its InnerException to
                ' see the real cause.
                Me.RaiseExceptionIfNecessary
                ' CType from Object to an array type is a runtime cast. An OrderItem array passes
                ' and Nothing stays Nothing, but an Object array holding OrderItem entries throws
                ' InvalidCastException, because an Object array is not an OrderItem array.
                Return CType(Me.results(0),OrderItem())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Args for GetShippedNotInvoicedOrdersList. It has the same OrderItem array shape as the other
    ''' order lists, so the classes are not interchangeable only by type name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetShippedNotInvoicedOrdersListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the raw reply. Nothing in this class converts it until Result is read.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same parameter order as every args constructor here: the reply array, then the error,
        ''' the cancel flag and the user state.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' userState is passed through untouched, and the base class keeps it for the handler.
            MyBase.New(exception, cancelled, userState)
            ' No copy is made, so the args object and whoever built the array share one array.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns an OrderItem array like the other order lists. Only the args class name tells a
        ''' shipped-not-invoiced reply apart from the others.
        ''' </summary>
        Public ReadOnly Property Result() As OrderItem()
            Get
                ' A cancelled call throws InvalidOperationException here, even if results was
                ' filled in.
                Me.RaiseExceptionIfNecessary
                ' Nothing in slot 0 returns Nothing, so a For Each over Result needs a Nothing
                ' test first.
                Return CType(Me.results(0),OrderItem())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Args for GetInvoiceShippedOrdersList; Result is an OrderItem array read from slot 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetInvoiceShippedOrdersListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply array for the invoice-shipped order list. Index 0 is the only element used.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The reply array, error, cancel flag and user state arrive together, and the args object
        ''' is complete once this returns.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base constructor must run before the field assignment, as VB requires.
            MyBase.New(exception, cancelled, userState)
            ' Kept as given. An empty array is accepted here and fails only later, at the index in
            ' Result.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Every read of Result casts slot 0 again. The cast returns the same object and copies no
        ''' data.
        ''' </summary>
        Public ReadOnly Property Result() As OrderItem()
            Get
                ' Turns a failed or cancelled call into an exception at the moment Result is read.
                Me.RaiseExceptionIfNecessary
                ' Example: slot 0 holding an OrderItem array of length 0 returns an empty array.
                ' That is not the Nothing case, and a loop over it runs zero times without any
                ' guard.
                Return CType(Me.results(0),OrderItem())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Args for GetBillingReportOrdersList; Result is an OrderItem array read from slot 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetBillingReportOrdersListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the billing-report order reply, with the same shape as the other OrderItem list
        ''' args.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The arguments are stored, not interpreted; interpreting them waits until Result is read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Error, Cancelled and UserState all come from the base class, which this call fills
            ' in.
            MyBase.New(exception, cancelled, userState)
            ' Keeps the reference. Replacing the array afterwards is not possible from outside,
            ' because the field is private and no setter exists.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The rows come back as OrderItem(), ready to bind or loop over once checked for Nothing.
        ''' </summary>
        Public ReadOnly Property Result() As OrderItem()
            Get
                ' Skip reading Result when e.Error is set, because the property throws instead of
                ' returning Nothing.
                Me.RaiseExceptionIfNecessary
                ' A value of any type other than OrderItem() in slot 0 raises InvalidCastException
                ' at this point, not in the handler.
                Return CType(Me.results(0),OrderItem())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler signature for GetBackordersList completions; e carries an OrderItem array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetBackordersListCompletedEventHandler(ByVal sender As Object, ByVal e As GetBackordersListCompletedEventArgs)
    
    ''' <summary>
    ''' Args for GetBackordersList; Result is an OrderItem array that may be Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetBackordersListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply array for the backorder list. Only its first element is consulted.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Only this assembly can create the args, so a handler always receives a fully built
        ''' instance.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Stores the completion state that later decides whether Result throws.
            MyBase.New(exception, cancelled, userState)
            ' Shares the caller's array rather than copying it.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Backorders come back as OrderItem(), the same element type as the other order lists, so
        ''' one display routine can render any of them.
        ''' </summary>
        Public ReadOnly Property Result() As OrderItem()
            Get
                ' Error wins over Cancelled when both are set, because Error is checked first.
                Me.RaiseExceptionIfNecessary
                ' Traced: results = {Nothing} gives Nothing, and results = {arr} with 7 backorders
                ' gives the same 7-element array.
                Return CType(Me.results(0),OrderItem())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Args for GetPickOrdersList; Result is a PickOrderItem array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetPickOrdersListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply holder for the pick-order list. Slot 0 should be a PickOrderItem array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The constructor checks nothing; the type is checked only by the cast inside Result.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base call records the exception, cancel flag and user state.
            MyBase.New(exception, cancelled, userState)
            ' Reference assignment; this class never creates a second array.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns PickOrderItem(), which is not an OrderItem array, so the order-list helpers
        ''' typed for OrderItem() do not accept this result.
        ''' </summary>
        Public ReadOnly Property Result() As PickOrderItem()
            Get
                ' If the pick-order call failed, the original exception is reached through
                ' InnerException on the thrown TargetInvocationException.
                Me.RaiseExceptionIfNecessary
                ' An OrderItem array in slot 0 would throw InvalidCastException here, because each
                ' args class casts to exactly one element type.
                Return CType(Me.results(0),PickOrderItem())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Args for GetShipOrdersList; Result is a ShipOrderItem array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetShipOrdersListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the ship-order reply.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Takes the same four arguments as the other args constructors, in the same order.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Fills in the base class state read by RaiseExceptionIfNecessary.
            MyBase.New(exception, cancelled, userState)
            ' The array is stored without a copy.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns ShipOrderItem(), an element type distinct from the pick-order and bill-order
        ''' results.
        ''' </summary>
        Public ReadOnly Property Result() As ShipOrderItem()
            Get
                ' Read e.Error before reaching this property; otherwise the exception surfaces
                ' inside the handler.
                Me.RaiseExceptionIfNecessary
                ' Nothing passes through unchanged, so an empty reply can look like Nothing rather
                ' than a zero-length array.
                Return CType(Me.results(0),ShipOrderItem())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler signature for GetBillOrdersList completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetBillOrdersListCompletedEventHandler(ByVal sender As Object, ByVal e As GetBillOrdersListCompletedEventArgs)
    
    ''' <summary>
    ''' Args for GetBillOrdersList; Result is a BillOrderItem array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetBillOrdersListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the bill-order reply array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend access keeps construction inside this assembly.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class stores the completion state.
            MyBase.New(exception, cancelled, userState)
            ' Shares the array reference with its creator.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns BillOrderItem(), the billing counterpart to the pick-order and ship-order
        ''' results.
        ''' </summary>
        Public ReadOnly Property Result() As BillOrderItem()
            Get
                ' Throws before any cast, so a failed bill-order call never reaches the index
                ' below.
                Me.RaiseExceptionIfNecessary
                ' Example: slot 0 holding a BillOrderItem array of 4 entries returns that array; a
                ' ShipOrderItem array in slot 0 throws InvalidCastException.
                Return CType(Me.results(0),BillOrderItem())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Args for GetPurchaseOrdersList; Result is a PurchaseOrderItem array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetPurchaseOrdersListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the purchase-order list reply.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' No validation runs here; a bad reply is found when Result is read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The user state is kept by the base class and returned unchanged through UserState.
            MyBase.New(exception, cancelled, userState)
            ' Reference copy of the reply array.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns PurchaseOrderItem(), the array form of the single item that
        ''' GetPurchaseOrderCompletedEventArgs returns.
        ''' </summary>
        Public ReadOnly Property Result() As PurchaseOrderItem()
            Get
                ' Cancelled calls throw InvalidOperationException here instead of returning
                ' partial data.
                Me.RaiseExceptionIfNecessary
                ' Nothing stays Nothing, and an array of the right type comes back as the same
                ' instance.
                Return CType(Me.results(0),PurchaseOrderItem())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Args for GetPurchaseOrder, which returns a single PurchaseOrderItem rather than an array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetPurchaseOrderCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the reply for a single purchase order.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same constructor shape as the list variants, even though Result here is one item.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Passes the completion state to the base class.
            MyBase.New(exception, cancelled, userState)
            ' Keeps the reply array as given.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns one PurchaseOrderItem, not an array, so list-handling code does not fit this
        ''' handler.
        ''' </summary>
        Public ReadOnly Property Result() As PurchaseOrderItem
            Get
                ' The error check comes first, so a failed lookup throws rather than returning
                ' Nothing.
                Me.RaiseExceptionIfNecessary
                ' A Nothing in slot 0 comes back as Nothing, not as an exception, so test Result
                ' before reading its members.
                Return CType(Me.results(0),PurchaseOrderItem)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Args for PurchaseOrderNameIsPresent; Result is a Boolean.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class PurchaseOrderNameIsPresentCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the name-check reply. Slot 0 is converted to Boolean when Result is read.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Builds the args from the reply and the completion state without inspecting either.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Stores Error and Cancelled, which decide whether Result can be read at all.
            MyBase.New(exception, cancelled, userState)
            ' The array is kept by reference.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Boolean result. Unlike the object-typed results, it can never be Nothing, because VB
        ''' value types have no Nothing state.
        ''' </summary>
        Public ReadOnly Property Result() As Boolean
            Get
                ' A failed name check throws here rather than reporting False, so the handler can
                ' tell a transport failure apart from a plain no.
                Me.RaiseExceptionIfNecessary
                ' CType turns a Nothing in slot 0 into False. A reply with no value therefore
                ' reads the same as "this name is not in use", so a False here does not prove the
                ' service checked the name.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Args for RemovePurchaseOrder; Result is the raw slot 0 value as Object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class RemovePurchaseOrderCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the purchase-order removal reply.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Constructor with the same four arguments as every other args class here.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Records the completion state in the base class.
            MyBase.New(exception, cancelled, userState)
            ' The reply array is shared, not copied.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Object return, so any boxed value is handed back as is. A boxed Integer 5 in slot 0
        ''' comes back as a boxed 5, which the caller converts, for example with CInt.
        ''' </summary>
        Public ReadOnly Property Result() As Object
            Get
                ' Throws on failure or cancel before slot 0 is touched.
                Me.RaiseExceptionIfNecessary
                ' No conversion at all; the caller decides how to interpret the value.
                Return Me.results(0)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Args for GetVouchersList; Result is a VoucherItem array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetVouchersListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the voucher list reply.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Accepts the reply without checking its shape.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class keeps the exception, the cancel flag and the user state.
            MyBase.New(exception, cancelled, userState)
            ' Keeps the caller's array reference.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns VoucherItem(), the list counterpart of the single VoucherItem from
        ''' GetVoucherCompletedEventArgs.
        ''' </summary>
        Public ReadOnly Property Result() As VoucherItem()
            Get
                ' If the call failed, this throws before the cast, so an error never shows up as
                ' an InvalidCastException.
                Me.RaiseExceptionIfNecessary
                ' Traced: results = {vouchers} with 2 entries gives those 2 entries; results =
                ' {Nothing} gives Nothing.
                Return CType(Me.results(0),VoucherItem())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Args for GetVoucher; Result is one VoucherItem and may be Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetVoucherCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the single-voucher reply.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same construction path as the list args; only the type of Result differs.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Passes the completion state on.
            MyBase.New(exception, cancelled, userState)
            ' Stored by reference.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' One VoucherItem. Test it against Nothing before reading its members.
        ''' </summary>
        Public ReadOnly Property Result() As VoucherItem
            Get
                ' Throws on failure, so a Nothing result here always comes from a call that
                ' completed.
                Me.RaiseExceptionIfNecessary
                ' A VoucherItem array in slot 0 would throw InvalidCastException, because this
                ' property expects a single item.
                Return CType(Me.results(0),VoucherItem)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Args for VoucherNameIsPresent; Result is a Boolean.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class VoucherNameIsPresentCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the voucher name-check reply.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The constructor does not convert slot 0; the Boolean conversion happens in Result.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Stores the state that makes Result throw on failure.
            MyBase.New(exception, cancelled, userState)
            ' Shares the array.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Boolean result. Traced conversions of slot 0: True gives True, a boxed Integer 0 gives
        ''' False, a boxed 1 gives True, and the string "True" gives True; a string such as "abc"
        ''' throws InvalidCastException.
        ''' </summary>
        Public ReadOnly Property Result() As Boolean
            Get
                ' A failure throws here instead of reading as False.
                Me.RaiseExceptionIfNecessary
                ' A Nothing reply converts to False here, the same as for the other name checks.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Args for RemoveVoucher; Result is returned without any cast.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class RemoveVoucherCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the voucher removal reply.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Builds the args; nothing is checked until Result is read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The completion state goes to the base class.
            MyBase.New(exception, cancelled, userState)
            ' The reply array is kept without a copy.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Object return, so a handler that only cares whether removal succeeded can test e.Error
        ''' and never read Result.
        ''' </summary>
        Public ReadOnly Property Result() As Object
            Get
                ' Raises on failure or cancel.
                Me.RaiseExceptionIfNecessary
                ' Hands back slot 0 unchanged.
                Return Me.results(0)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Args for GetChecksList; Result is a CheckItem array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetChecksListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the check list reply.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same four-argument constructor as the other args classes.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Fills in the base state.
            MyBase.New(exception, cancelled, userState)
            ' Reference assignment.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns CheckItem(), the same type GetPrintChecksListCompletedEventArgs returns, so one
        ''' helper can take either list.
        ''' </summary>
        Public ReadOnly Property Result() As CheckItem()
            Get
                ' Throws before any cast when the call failed or was cancelled.
                Me.RaiseExceptionIfNecessary
                ' Nothing stays Nothing; an empty CheckItem array comes back empty.
                Return CType(Me.results(0),CheckItem())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Args for GetPrintChecksList. It shares the CheckItem array shape with GetChecksList.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetPrintChecksListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the printable check list reply.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Accepts the reply as is.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class records the completion state.
            MyBase.New(exception, cancelled, userState)
            ' Array kept by reference.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' CheckItem() again; the two check lists differ only in which service call filled them.
        ''' </summary>
        Public ReadOnly Property Result() As CheckItem()
            Get
                ' Guard that runs on every read.
                Me.RaiseExceptionIfNecessary
                ' Another element type in slot 0 throws InvalidCastException here.
                Return CType(Me.results(0),CheckItem())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Args for GetCheck; Result is one CheckItem and may be Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetCheckCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the single check reply.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Built only within this assembly.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Stores Error, Cancelled and UserState.
            MyBase.New(exception, cancelled, userState)
            ' The reply array is kept as given.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' One CheckItem, which may be Nothing.
        ''' </summary>
        Public ReadOnly Property Result() As CheckItem
            Get
                ' A failure throws before the cast, so Nothing here means the call itself
                ' completed.
                Me.RaiseExceptionIfNecessary
                ' A CheckItem array in slot 0 throws InvalidCastException, because this property
                ' casts to a single item.
                Return CType(Me.results(0),CheckItem)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Args for GetCheckByID. It returns the same single CheckItem shape as GetCheck.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetCheckByIDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the reply for a check fetched by ID.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same construction as GetCheckCompletedEventArgs.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class keeps the completion state.
            MyBase.New(exception, cancelled, userState)
            ' Stored by reference.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns a single CheckItem, so code written for GetCheck results works here unchanged.
        ''' </summary>
        Public ReadOnly Property Result() As CheckItem
            Get
                ' Throws on failure or cancel.
                Me.RaiseExceptionIfNecessary
                ' A missing check arrives as Nothing rather than an exception, so test for it
                ' before using the item.
                Return CType(Me.results(0),CheckItem)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler signature for CheckNameIsPresent completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub CheckNameIsPresentCompletedEventHandler(ByVal sender As Object, ByVal e As CheckNameIsPresentCompletedEventArgs)
    
    ''' <summary>
    ''' Args for CheckNameIsPresent; Result is a Boolean.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CheckNameIsPresentCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the check name-check reply.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The constructor leaves slot 0 unconverted.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Records the state that decides whether Result throws.
            MyBase.New(exception, cancelled, userState)
            ' Reference kept.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Boolean. A boxed Integer 0 converts to False, and any other boxed integer such as 3
        ''' converts to True.
        ''' </summary>
        Public ReadOnly Property Result() As Boolean
            Get
                ' Failure or cancel throws here, so False is returned only by a call that
                ' completed.
                Me.RaiseExceptionIfNecessary
                ' Nothing converts to False, so False covers both "name not in use" and "no value
                ' returned".
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Args for RemoveCheck; Result is the uncast slot 0 value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class RemoveCheckCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the check removal reply.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same four-argument constructor.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Completion state to the base class.
            MyBase.New(exception, cancelled, userState)
            ' Reply array shared.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Object-typed, so the handler converts the value itself.
        ''' </summary>
        Public ReadOnly Property Result() As Object
            Get
                ' Raises on failure before slot 0 is read.
                Me.RaiseExceptionIfNecessary
                ' Returned without conversion.
                Return Me.results(0)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler signature for GetBillPaymentsList completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetBillPaymentsListCompletedEventHandler(ByVal sender As Object, ByVal e As GetBillPaymentsListCompletedEventArgs)
    
    ''' <summary>
    ''' Args for GetBillPaymentsList; Result is a BillPaymentItem array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetBillPaymentsListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the bill payment list reply.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Reply and completion state taken in together.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class stores the state.
            MyBase.New(exception, cancelled, userState)
            ' Stored without a copy.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns BillPaymentItem(), one row per payment, as opposed to the detail rows of the
        ''' next args class.
        ''' </summary>
        Public ReadOnly Property Result() As BillPaymentItem()
            Get
                ' Throws if the call failed or was cancelled.
                Me.RaiseExceptionIfNecessary
                ' Nothing stays Nothing; a BillPaymentDetailItem array here would throw
                ' InvalidCastException.
                Return CType(Me.results(0),BillPaymentItem())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler signature for GetBillPaymentDetailsList completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetBillPaymentDetailsListCompletedEventHandler(ByVal sender As Object, ByVal e As GetBillPaymentDetailsListCompletedEventArgs)
    
    ''' <summary>
    ''' Args for GetBillPaymentDetailsList; Result is a BillPaymentDetailItem array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetBillPaymentDetailsListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the bill payment detail reply.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Built inside this assembly only.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Records the completion state.
            MyBase.New(exception, cancelled, userState)
            ' Keeps the reference.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns BillPaymentDetailItem(), a different element type from the BillPaymentItem list.
        ''' </summary>
        Public ReadOnly Property Result() As BillPaymentDetailItem()
            Get
                ' The guard runs before the cast.
                Me.RaiseExceptionIfNecessary
                ' Traced: a 5-entry BillPaymentDetailItem array in slot 0 comes back as those 5
                ' entries.
                Return CType(Me.results(0),BillPaymentDetailItem())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Args for GetPayMultipleVendorDetailsList; Result is a PayMultipleVendorDetailItem array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetPayMultipleVendorDetailsListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the multi-vendor payment detail reply.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same constructor layout as the rest of this file.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Stores the completion state.
            MyBase.New(exception, cancelled, userState)
            ' Array stored by reference.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns PayMultipleVendorDetailItem().
        ''' </summary>
        Public ReadOnly Property Result() As PayMultipleVendorDetailItem()
            Get
                ' Throws on failure or cancel, so read e.Error first.
                Me.RaiseExceptionIfNecessary
                ' Nothing passes through; any other element type throws InvalidCastException.
                Return CType(Me.results(0),PayMultipleVendorDetailItem())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler signature for AccountIsDefault completions. The handler must match this exact
    ''' parameter list to be attached.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub AccountIsDefaultCompletedEventHandler(ByVal sender As Object, ByVal e As AccountIsDefaultCompletedEventArgs)
    
    ''' <summary>
    ''' Handler signature for AccountNameIsPresent completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub AccountNameIsPresentCompletedEventHandler(ByVal sender As Object, ByVal e As AccountNameIsPresentCompletedEventArgs)
    
    ''' <summary>
    ''' Handler signature for AdjustmentNameIsPresent completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub AdjustmentNameIsPresentCompletedEventHandler(ByVal sender As Object, ByVal e As AdjustmentNameIsPresentCompletedEventArgs)
    
    ''' <summary>
    ''' The handler gets the base AsyncCompletedEventArgs, which has no Result. A BillPaymentSubmit
    ''' completion carries only Error, Cancelled and UserState, so success means Error is Nothing
    ''' and Cancelled is False.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub BillPaymentSubmitCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' Handler signature for CategoryNameIsPresent completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub CategoryNameIsPresentCompletedEventHandler(ByVal sender As Object, ByVal e As CategoryNameIsPresentCompletedEventArgs)
    
    ''' <summary>
    ''' A handler with this signature receives completions of ClassNameIsPresent; check e.Error
    ''' before reading anything else.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub ClassNameIsPresentCompletedEventHandler(ByVal sender As Object, ByVal e As ClassNameIsPresentCompletedEventArgs)
    
    ''' <summary>
    ''' Signature for CreditNameIsPresent completion handlers; attach a matching Sub with AddHandler
    ''' and AddressOf.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub CreditNameIsPresentCompletedEventHandler(ByVal sender As Object, ByVal e As CreditNameIsPresentCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for CustomerMessageNameIsPresent completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub CustomerMessageNameIsPresentCompletedEventHandler(ByVal sender As Object, ByVal e As CustomerMessageNameIsPresentCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for CustomerNameIsPresent completions; when several handlers are attached, they
    ''' run in the order they were added.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub CustomerNameIsPresentCompletedEventHandler(ByVal sender As Object, ByVal e As CustomerNameIsPresentCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for CustomerTypeNameIsPresent completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub CustomerTypeNameIsPresentCompletedEventHandler(ByVal sender As Object, ByVal e As CustomerTypeNameIsPresentCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for EmployeeNameIsPresent completions; an exception thrown by one attached
    ''' handler stops the handlers after it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub EmployeeNameIsPresentCompletedEventHandler(ByVal sender As Object, ByVal e As EmployeeNameIsPresentCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for FamilyNameIsPresent completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub FamilyNameIsPresentCompletedEventHandler(ByVal sender As Object, ByVal e As FamilyNameIsPresentCompletedEventArgs)
    
    ''' <summary>
    ''' Handler signature for FindTransactionBillingGetInvoicesList completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub FindTransactionBillingGetInvoicesListCompletedEventHandler(ByVal sender As Object, ByVal e As FindTransactionBillingGetInvoicesListCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for FindTransactionBillingGetPurchaseOrdersList completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub FindTransactionBillingGetPurchaseOrdersListCompletedEventHandler(ByVal sender As Object, ByVal e As FindTransactionBillingGetPurchaseOrdersListCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for FindTransactionGeneralGetAdjustmentsList completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub FindTransactionGeneralGetAdjustmentsListCompletedEventHandler(ByVal sender As Object, ByVal e As FindTransactionGeneralGetAdjustmentsListCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for FindTransactionGeneralGetBillPaymentsList completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub FindTransactionGeneralGetBillPaymentsListCompletedEventHandler(ByVal sender As Object, ByVal e As FindTransactionGeneralGetBillPaymentsListCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for FindTransactionGeneralGetChecksList completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub FindTransactionGeneralGetChecksListCompletedEventHandler(ByVal sender As Object, ByVal e As FindTransactionGeneralGetChecksListCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for FindTransactionGeneralGetCreditsList completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub FindTransactionGeneralGetCreditsListCompletedEventHandler(ByVal sender As Object, ByVal e As FindTransactionGeneralGetCreditsListCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for FindTransactionGeneralGetInvoicesList completions; it is a different
    ''' delegate from the billing variant.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub FindTransactionGeneralGetInvoicesListCompletedEventHandler(ByVal sender As Object, ByVal e As FindTransactionGeneralGetInvoicesListCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for FindTransactionGeneralGetJournalEntriesList completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub FindTransactionGeneralGetJournalEntriesListCompletedEventHandler(ByVal sender As Object, ByVal e As FindTransactionGeneralGetJournalEntriesListCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for FindTransactionGeneralGetPaymentsList completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub FindTransactionGeneralGetPaymentsListCompletedEventHandler(ByVal sender As Object, ByVal e As FindTransactionGeneralGetPaymentsListCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for FindTransactionGeneralGetPurchaseOrdersList completions, separate from the
    ''' billing purchase-order search.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub FindTransactionGeneralGetPurchaseOrdersListCompletedEventHandler(ByVal sender As Object, ByVal e As FindTransactionGeneralGetPurchaseOrdersListCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for FindTransactionGeneralGetTimeTracksList completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub FindTransactionGeneralGetTimeTracksListCompletedEventHandler(ByVal sender As Object, ByVal e As FindTransactionGeneralGetTimeTracksListCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for FindTransactionGeneralGetTransfersList completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub FindTransactionGeneralGetTransfersListCompletedEventHandler(ByVal sender As Object, ByVal e As FindTransactionGeneralGetTransfersListCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for FindTransactionGeneralGetVouchersList completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub FindTransactionGeneralGetVouchersListCompletedEventHandler(ByVal sender As Object, ByVal e As FindTransactionGeneralGetVouchersListCompletedEventArgs)
    
    ''' <summary>
    ''' Handler signature for GetAccount completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetAccountCompletedEventHandler(ByVal sender As Object, ByVal e As GetAccountCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for GetAccountRegisterList completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetAccountRegisterListCompletedEventHandler(ByVal sender As Object, ByVal e As GetAccountRegisterListCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for GetAccountTypesList completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetAccountTypesListCompletedEventHandler(ByVal sender As Object, ByVal e As GetAccountTypesListCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for GetAccountsList completions, the unfiltered form of the account list
    ''' handlers that follow.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetAccountsListCompletedEventHandler(ByVal sender As Object, ByVal e As GetAccountsListCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for GetAccountsList_Asset completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetAccountsList_AssetCompletedEventHandler(ByVal sender As Object, ByVal e As GetAccountsList_AssetCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for GetAccountsList_BankAndCreditCard completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetAccountsList_BankAndCreditCardCompletedEventHandler(ByVal sender As Object, ByVal e As GetAccountsList_BankAndCreditCardCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for GetAccountsList_Bank completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetAccountsList_BankCompletedEventHandler(ByVal sender As Object, ByVal e As GetAccountsList_BankCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for GetAccountsList_COGS completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetAccountsList_COGSCompletedEventHandler(ByVal sender As Object, ByVal e As GetAccountsList_COGSCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for GetAccountsList_Expense completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetAccountsList_ExpenseCompletedEventHandler(ByVal sender As Object, ByVal e As GetAccountsList_ExpenseCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for GetAccountsList_Income completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetAccountsList_IncomeCompletedEventHandler(ByVal sender As Object, ByVal e As GetAccountsList_IncomeCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for GetAccountsList_NotBank completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetAccountsList_NotBankCompletedEventHandler(ByVal sender As Object, ByVal e As GetAccountsList_NotBankCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for GetAccountsPayableList completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetAccountsPayableListCompletedEventHandler(ByVal sender As Object, ByVal e As GetAccountsPayableListCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for GetAccountsReceivableList completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetAccountsReceivableListCompletedEventHandler(ByVal sender As Object, ByVal e As GetAccountsReceivableListCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for GetAdjustment completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetAdjustmentCompletedEventHandler(ByVal sender As Object, ByVal e As GetAdjustmentCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for GetAdjustmentsList completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetAdjustmentsListCompletedEventHandler(ByVal sender As Object, ByVal e As GetAdjustmentsListCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for GetBankAccountsList completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetBankAccountsListCompletedEventHandler(ByVal sender As Object, ByVal e As GetBankAccountsListCompletedEventArgs)
    
    ''' <summary>
    ''' Handler signature for GetBankRecCredits completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetBankRecCreditsCompletedEventHandler(ByVal sender As Object, ByVal e As GetBankRecCreditsCompletedEventArgs)
    
    ''' <summary>
    ''' Handler signature for GetBankRecDebits completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetBankRecDebitsCompletedEventHandler(ByVal sender As Object, ByVal e As GetBankRecDebitsCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for GetBillingReportOrdersList completions; e.Result is an OrderItem array or
    ''' Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetBillingReportOrdersListCompletedEventHandler(ByVal sender As Object, ByVal e As GetBillingReportOrdersListCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for GetCategoriesByFamilyId completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetCategoriesByFamilyIdCompletedEventHandler(ByVal sender As Object, ByVal e As GetCategoriesByFamilyIdCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for GetCategoriesList completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetCategoriesListCompletedEventHandler(ByVal sender As Object, ByVal e As GetCategoriesListCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for GetCategory completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetCategoryCompletedEventHandler(ByVal sender As Object, ByVal e As GetCategoryCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for GetCheckByID completions; e.Result is a single CheckItem that may be Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetCheckByIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetCheckByIDCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for GetCheck completions, with the same result shape as GetCheckByID but a separate
    ''' delegate type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetCheckCompletedEventHandler(ByVal sender As Object, ByVal e As GetCheckCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for GetChecksList completions; e.Result is a CheckItem array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetChecksListCompletedEventHandler(ByVal sender As Object, ByVal e As GetChecksListCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for GetClass completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetClassCompletedEventHandler(ByVal sender As Object, ByVal e As GetClassCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for GetClassesList completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetClassesListCompletedEventHandler(ByVal sender As Object, ByVal e As GetClassesListCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for GetCompanyFreight completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetCompanyFreightCompletedEventHandler(ByVal sender As Object, ByVal e As GetCompanyFreightCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for GetCredit completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetCreditCompletedEventHandler(ByVal sender As Object, ByVal e As GetCreditCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for GetCreditsList completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetCreditsListCompletedEventHandler(ByVal sender As Object, ByVal e As GetCreditsListCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for GetCustomer completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetCustomerCompletedEventHandler(ByVal sender As Object, ByVal e As GetCustomerCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for GetCustomerMessage completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetCustomerMessageCompletedEventHandler(ByVal sender As Object, ByVal e As GetCustomerMessageCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for GetCustomerMessagesList completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetCustomerMessagesListCompletedEventHandler(ByVal sender As Object, ByVal e As GetCustomerMessagesListCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for GetCustomerPaymentInvoicesList completions; e.Result is a PaymentDetailItem
    ''' array, possibly Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetCustomerPaymentInvoicesListCompletedEventHandler(ByVal sender As Object, ByVal e As GetCustomerPaymentInvoicesListCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for GetCustomerShipToList completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetCustomerShipToListCompletedEventHandler(ByVal sender As Object, ByVal e As GetCustomerShipToListCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for GetCustomerType completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetCustomerTypeCompletedEventHandler(ByVal sender As Object, ByVal e As GetCustomerTypeCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for GetCustomerTypesList completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetCustomerTypesListCompletedEventHandler(ByVal sender As Object, ByVal e As GetCustomerTypesListCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for GetCustomersList completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetCustomersListCompletedEventHandler(ByVal sender As Object, ByVal e As GetCustomersListCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for GetEmployee completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetEmployeeCompletedEventHandler(ByVal sender As Object, ByVal e As GetEmployeeCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for GetEmployeesList completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetEmployeesListCompletedEventHandler(ByVal sender As Object, ByVal e As GetEmployeesListCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for GetFamiliesList completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetFamiliesListCompletedEventHandler(ByVal sender As Object, ByVal e As GetFamiliesListCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for GetFamily completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetFamilyCompletedEventHandler(ByVal sender As Object, ByVal e As GetFamilyCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for GetInvoice completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetInvoiceCompletedEventHandler(ByVal sender As Object, ByVal e As GetInvoiceCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for GetInvoiceShippedOrdersList completions; e.Result is an OrderItem array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetInvoiceShippedOrdersListCompletedEventHandler(ByVal sender As Object, ByVal e As GetInvoiceShippedOrdersListCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for GetInvoicesList completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetInvoicesListCompletedEventHandler(ByVal sender As Object, ByVal e As GetInvoicesListCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for GetItem completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetItemCompletedEventHandler(ByVal sender As Object, ByVal e As GetItemCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for GetItemsByCategoryId completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetItemsByCategoryIdCompletedEventHandler(ByVal sender As Object, ByVal e As GetItemsByCategoryIdCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for GetItemsList completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetItemsListCompletedEventHandler(ByVal sender As Object, ByVal e As GetItemsListCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for GetJournalEntriesList completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetJournalEntriesListCompletedEventHandler(ByVal sender As Object, ByVal e As GetJournalEntriesListCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for GetJournalEntry completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetJournalEntryCompletedEventHandler(ByVal sender As Object, ByVal e As GetJournalEntryCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for GetMemorizedTransaction completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetMemorizedTransactionCompletedEventHandler(ByVal sender As Object, ByVal e As GetMemorizedTransactionCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for GetMemorizedTransactionsList completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetMemorizedTransactionsListCompletedEventHandler(ByVal sender As Object, ByVal e As GetMemorizedTransactionsListCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for GetNewDocumentNumber completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetNewDocumentNumberCompletedEventHandler(ByVal sender As Object, ByVal e As GetNewDocumentNumberCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for GetNonStock completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetNonStockCompletedEventHandler(ByVal sender As Object, ByVal e As GetNonStockCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for GetNonStocksList completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetNonStocksListCompletedEventHandler(ByVal sender As Object, ByVal e As GetNonStocksListCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for GetOpBalances completions; the matching write, SetOpBalances, reports only
    ''' status.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetOpBalancesCompletedEventHandler(ByVal sender As Object, ByVal e As GetOpBalancesCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for GetOrder completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetOrderCompletedEventHandler(ByVal sender As Object, ByVal e As GetOrderCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for GetOrdersByCustomer completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetOrdersByCustomerCompletedEventHandler(ByVal sender As Object, ByVal e As GetOrdersByCustomerCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for GetOrdersList completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetOrdersListCompletedEventHandler(ByVal sender As Object, ByVal e As GetOrdersListCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for GetPayEmployeeDetailsList completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetPayEmployeeDetailsListCompletedEventHandler(ByVal sender As Object, ByVal e As GetPayEmployeeDetailsListCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for GetPayMultipleVendorDetailsList completions; e.Result is a
    ''' PayMultipleVendorDetailItem array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetPayMultipleVendorDetailsListCompletedEventHandler(ByVal sender As Object, ByVal e As GetPayMultipleVendorDetailsListCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for GetPayment completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetPaymentCompletedEventHandler(ByVal sender As Object, ByVal e As GetPaymentCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for GetPaymentMethod completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetPaymentMethodCompletedEventHandler(ByVal sender As Object, ByVal e As GetPaymentMethodCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for GetPaymentMethodsList completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetPaymentMethodsListCompletedEventHandler(ByVal sender As Object, ByVal e As GetPaymentMethodsListCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for GetPaymentsList completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetPaymentsListCompletedEventHandler(ByVal sender As Object, ByVal e As GetPaymentsListCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for GetPickOrdersList completions; e.Result is a PickOrderItem array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetPickOrdersListCompletedEventHandler(ByVal sender As Object, ByVal e As GetPickOrdersListCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for GetPrintChecksList completions; e.Result is a CheckItem array, like
    ''' GetChecksList.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetPrintChecksListCompletedEventHandler(ByVal sender As Object, ByVal e As GetPrintChecksListCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for GetProject completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetProjectCompletedEventHandler(ByVal sender As Object, ByVal e As GetProjectCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for GetProjectsList completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetProjectsListCompletedEventHandler(ByVal sender As Object, ByVal e As GetProjectsListCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for GetPurchaseOrder completions; e.Result is one PurchaseOrderItem or Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetPurchaseOrderCompletedEventHandler(ByVal sender As Object, ByVal e As GetPurchaseOrderCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for GetPurchaseOrdersList completions; e.Result is a PurchaseOrderItem array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetPurchaseOrdersListCompletedEventHandler(ByVal sender As Object, ByVal e As GetPurchaseOrdersListCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for GetServiceItem completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetServiceItemCompletedEventHandler(ByVal sender As Object, ByVal e As GetServiceItemCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for GetServicesList completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetServicesListCompletedEventHandler(ByVal sender As Object, ByVal e As GetServicesListCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for GetSetupCompany completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetSetupCompanyCompletedEventHandler(ByVal sender As Object, ByVal e As GetSetupCompanyCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for GetShipOrdersList completions; e.Result is a ShipOrderItem array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetShipOrdersListCompletedEventHandler(ByVal sender As Object, ByVal e As GetShipOrdersListCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for GetShippedNotInvoicedOrdersList completions; e.Result is an OrderItem array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetShippedNotInvoicedOrdersListCompletedEventHandler(ByVal sender As Object, ByVal e As GetShippedNotInvoicedOrdersListCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for GetShippingMethod completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetShippingMethodCompletedEventHandler(ByVal sender As Object, ByVal e As GetShippingMethodCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for GetShippingMethodsList completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetShippingMethodsListCompletedEventHandler(ByVal sender As Object, ByVal e As GetShippingMethodsListCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for GetTax completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetTaxCompletedEventHandler(ByVal sender As Object, ByVal e As GetTaxCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for GetTaxGroup completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetTaxGroupCompletedEventHandler(ByVal sender As Object, ByVal e As GetTaxGroupCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for GetTaxGroupsList completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetTaxGroupsListCompletedEventHandler(ByVal sender As Object, ByVal e As GetTaxGroupsListCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for GetTaxesList completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetTaxesListCompletedEventHandler(ByVal sender As Object, ByVal e As GetTaxesListCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for GetTerm completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetTermCompletedEventHandler(ByVal sender As Object, ByVal e As GetTermCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for GetTermsList completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetTermsListCompletedEventHandler(ByVal sender As Object, ByVal e As GetTermsListCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for GetTimeTrack completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetTimeTrackCompletedEventHandler(ByVal sender As Object, ByVal e As GetTimeTrackCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for GetTimeTracksList completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetTimeTracksListCompletedEventHandler(ByVal sender As Object, ByVal e As GetTimeTracksListCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for GetTransfer completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetTransferCompletedEventHandler(ByVal sender As Object, ByVal e As GetTransferCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for GetTransfersList completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetTransfersListCompletedEventHandler(ByVal sender As Object, ByVal e As GetTransfersListCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for GetUser completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetUserCompletedEventHandler(ByVal sender As Object, ByVal e As GetUserCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for GetUsersList completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetUsersListCompletedEventHandler(ByVal sender As Object, ByVal e As GetUsersListCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for GetVendor completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetVendorCompletedEventHandler(ByVal sender As Object, ByVal e As GetVendorCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for GetVendorType completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetVendorTypeCompletedEventHandler(ByVal sender As Object, ByVal e As GetVendorTypeCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for GetVendorTypesList completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetVendorTypesListCompletedEventHandler(ByVal sender As Object, ByVal e As GetVendorTypesListCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for GetVendorsList completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetVendorsListCompletedEventHandler(ByVal sender As Object, ByVal e As GetVendorsListCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for GetVoucher completions; e.Result is one VoucherItem that may be Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetVoucherCompletedEventHandler(ByVal sender As Object, ByVal e As GetVoucherCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for GetVouchersList completions; e.Result is a VoucherItem array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetVouchersListCompletedEventHandler(ByVal sender As Object, ByVal e As GetVouchersListCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for InvoiceNameIsPresent completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub InvoiceNameIsPresentCompletedEventHandler(ByVal sender As Object, ByVal e As InvoiceNameIsPresentCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for ItemNameIsPresent completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub ItemNameIsPresentCompletedEventHandler(ByVal sender As Object, ByVal e As ItemNameIsPresentCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for JournalEntryNameIsPresent completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub JournalEntryNameIsPresentCompletedEventHandler(ByVal sender As Object, ByVal e As JournalEntryNameIsPresentCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for LRepAgingDetail completions, separate from the RepAgingDetail delegate
    ''' below.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub LRepAgingDetailCompletedEventHandler(ByVal sender As Object, ByVal e As LRepAgingDetailCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for LRepApAgingDetail completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub LRepApAgingDetailCompletedEventHandler(ByVal sender As Object, ByVal e As LRepApAgingDetailCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for LRepApRegister completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub LRepApRegisterCompletedEventHandler(ByVal sender As Object, ByVal e As LRepApRegisterCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for LRepArRegister completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub LRepArRegisterCompletedEventHandler(ByVal sender As Object, ByVal e As LRepArRegisterCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for LRepChartOfAccounts completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub LRepChartOfAccountsCompletedEventHandler(ByVal sender As Object, ByVal e As LRepChartOfAccountsCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for LRepCheckRegister completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub LRepCheckRegisterCompletedEventHandler(ByVal sender As Object, ByVal e As LRepCheckRegisterCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for LRepCustomerList completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub LRepCustomerListCompletedEventHandler(ByVal sender As Object, ByVal e As LRepCustomerListCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for LRepEmployeeList completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub LRepEmployeeListCompletedEventHandler(ByVal sender As Object, ByVal e As LRepEmployeeListCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for LRepGeneralLedger completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub LRepGeneralLedgerCompletedEventHandler(ByVal sender As Object, ByVal e As LRepGeneralLedgerCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for LRepIncomeStatement completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub LRepIncomeStatementCompletedEventHandler(ByVal sender As Object, ByVal e As LRepIncomeStatementCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for LRepOpenInvoices completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub LRepOpenInvoicesCompletedEventHandler(ByVal sender As Object, ByVal e As LRepOpenInvoicesCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for LRepOpenPo completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub LRepOpenPoCompletedEventHandler(ByVal sender As Object, ByVal e As LRepOpenPoCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for LRepProfitabilityByCustomerDetail completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub LRepProfitabilityByCustomerDetailCompletedEventHandler(ByVal sender As Object, ByVal e As LRepProfitabilityByCustomerDetailCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for LRepProfitabilityByItemDetail completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub LRepProfitabilityByItemDetailCompletedEventHandler(ByVal sender As Object, ByVal e As LRepProfitabilityByItemDetailCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for LRepPurchaseDetailByItem completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub LRepPurchaseDetailByItemCompletedEventHandler(ByVal sender As Object, ByVal e As LRepPurchaseDetailByItemCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for LRepPurchaseDetailByVendor completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub LRepPurchaseDetailByVendorCompletedEventHandler(ByVal sender As Object, ByVal e As LRepPurchaseDetailByVendorCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for LRepSaleByCustomerDetail completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub LRepSaleByCustomerDetailCompletedEventHandler(ByVal sender As Object, ByVal e As LRepSaleByCustomerDetailCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for LRepSaleByItemDetail completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub LRepSaleByItemDetailCompletedEventHandler(ByVal sender As Object, ByVal e As LRepSaleByItemDetailCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for LRepSalesTax completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub LRepSalesTaxCompletedEventHandler(ByVal sender As Object, ByVal e As LRepSalesTaxCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for LRepTimeDetail completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub LRepTimeDetailCompletedEventHandler(ByVal sender As Object, ByVal e As LRepTimeDetailCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for LRepVendorList completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub LRepVendorListCompletedEventHandler(ByVal sender As Object, ByVal e As LRepVendorListCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for MemorizedTransactionNameIsPresent completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub MemorizedTransactionNameIsPresentCompletedEventHandler(ByVal sender As Object, ByVal e As MemorizedTransactionNameIsPresentCompletedEventArgs)
    
    ''' <summary>
    ''' NewAccount completions carry only status, through the base args, so there is no value to
    ''' read back.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub NewAccountCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' NewAdjustment reports completion only; e.UserState returns whatever object was supplied as
    ''' user state.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub NewAdjustmentCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' NewCategory reports status only, through the base args.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub NewCategoryCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' NewCheck reports status only; test e.Error and e.Cancelled in that order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub NewCheckCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' NewClass reports status only, through the base args.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub NewClassCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' NewCredit reports status only; nothing is returned beyond Error, Cancelled and UserState.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub NewCreditCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' NewCustomer reports status only, through the base args.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub NewCustomerCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' NewCustomerMessage reports status only.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub NewCustomerMessageCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' NewCustomerType reports status only.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub NewCustomerTypeCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' NewEmployee reports status only.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub NewEmployeeCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' NewFamily reports status only.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub NewFamilyCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' NewInvoice reports status only, through the base args.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub NewInvoiceCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' NewItem reports status only.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub NewItemCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' NewJournalEntry reports status only.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub NewJournalEntryCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' NewMemorizedTransaction reports status only.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub NewMemorizedTransactionCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' NewNonStock reports status only.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub NewNonStockCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' NewOrder reports status only.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub NewOrderCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' NewPayment reports status only.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub NewPaymentCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' NewPaymentMethod reports status only.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub NewPaymentMethodCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' NewProject reports status only.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub NewProjectCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' NewPurchaseOrder reports status only.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub NewPurchaseOrderCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' NewService reports status only.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub NewServiceCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' NewShippingMethod reports status only.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub NewShippingMethodCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' NewTax reports status only.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub NewTaxCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' NewTaxGroup reports status only.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub NewTaxGroupCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' NewTerm reports status only.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub NewTermCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' NewTimeTrack reports status only.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub NewTimeTrackCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' NewTransfer reports status only.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub NewTransferCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' NewUser reports status only.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub NewUserCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' NewVendor reports status only.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub NewVendorCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' NewVendorType reports status only.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub NewVendorTypeCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' NewVoucher reports status only, through the base args.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub NewVoucherCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for NonStockNameIsPresent completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub NonStockNameIsPresentCompletedEventHandler(ByVal sender As Object, ByVal e As NonStockNameIsPresentCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for OrderNameIsPresent completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub OrderNameIsPresentCompletedEventHandler(ByVal sender As Object, ByVal e As OrderNameIsPresentCompletedEventArgs)
    
    ''' <summary>
    ''' PayEmployeeSubmit reports only status; with Error Nothing and Cancelled False, the
    ''' submission completed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub PayEmployeeSubmitCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' PayMultipleVendorSubmit reports only status, like the other submit handlers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub PayMultipleVendorSubmitCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for PaymentMethodNameIsPresent completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub PaymentMethodNameIsPresentCompletedEventHandler(ByVal sender As Object, ByVal e As PaymentMethodNameIsPresentCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for PaymentNameIsPresent completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub PaymentNameIsPresentCompletedEventHandler(ByVal sender As Object, ByVal e As PaymentNameIsPresentCompletedEventArgs)
    
    ''' <summary>
    ''' PostAdjustment reports only status, through the base args.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub PostAdjustmentCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' PostCredit reports only status.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub PostCreditCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' PostInvoice reports only status.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub PostInvoiceCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' PostJournalEntry reports only status.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub PostJournalEntryCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' PostTransfer reports only status.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub PostTransferCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' PostVoucher reports only status.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub PostVoucherCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for ProjectNameIsPresent completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub ProjectNameIsPresentCompletedEventHandler(ByVal sender As Object, ByVal e As ProjectNameIsPresentCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for PurchaseOrderNameIsPresent completions; e.Result is a Boolean, and Nothing in
    ''' the reply reads as False.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub PurchaseOrderNameIsPresentCompletedEventHandler(ByVal sender As Object, ByVal e As PurchaseOrderNameIsPresentCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for RemoveAccount completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub RemoveAccountCompletedEventHandler(ByVal sender As Object, ByVal e As RemoveAccountCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for RemoveAdjustment completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub RemoveAdjustmentCompletedEventHandler(ByVal sender As Object, ByVal e As RemoveAdjustmentCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for RemoveCategory completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub RemoveCategoryCompletedEventHandler(ByVal sender As Object, ByVal e As RemoveCategoryCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for RemoveCheck completions; e.Result is the reply value as Object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub RemoveCheckCompletedEventHandler(ByVal sender As Object, ByVal e As RemoveCheckCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for RemoveClass completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub RemoveClassCompletedEventHandler(ByVal sender As Object, ByVal e As RemoveClassCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for RemoveCredit completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub RemoveCreditCompletedEventHandler(ByVal sender As Object, ByVal e As RemoveCreditCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for RemoveCustomer completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub RemoveCustomerCompletedEventHandler(ByVal sender As Object, ByVal e As RemoveCustomerCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for RemoveCustomerMessage completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub RemoveCustomerMessageCompletedEventHandler(ByVal sender As Object, ByVal e As RemoveCustomerMessageCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for RemoveCustomerType completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub RemoveCustomerTypeCompletedEventHandler(ByVal sender As Object, ByVal e As RemoveCustomerTypeCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for RemoveEmployee completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub RemoveEmployeeCompletedEventHandler(ByVal sender As Object, ByVal e As RemoveEmployeeCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for RemoveFamily completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub RemoveFamilyCompletedEventHandler(ByVal sender As Object, ByVal e As RemoveFamilyCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for RemoveInvoice completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub RemoveInvoiceCompletedEventHandler(ByVal sender As Object, ByVal e As RemoveInvoiceCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for RemoveItem completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub RemoveItemCompletedEventHandler(ByVal sender As Object, ByVal e As RemoveItemCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for RemoveJournalEntry completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub RemoveJournalEntryCompletedEventHandler(ByVal sender As Object, ByVal e As RemoveJournalEntryCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for RemoveMemorizedTransaction completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub RemoveMemorizedTransactionCompletedEventHandler(ByVal sender As Object, ByVal e As RemoveMemorizedTransactionCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for RemoveNonStock completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub RemoveNonStockCompletedEventHandler(ByVal sender As Object, ByVal e As RemoveNonStockCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for RemoveOrder completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub RemoveOrderCompletedEventHandler(ByVal sender As Object, ByVal e As RemoveOrderCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for RemovePayment completions; e.Result is the reply value as Object, with no
    ''' conversion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub RemovePaymentCompletedEventHandler(ByVal sender As Object, ByVal e As RemovePaymentCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for RemovePaymentMethod completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub RemovePaymentMethodCompletedEventHandler(ByVal sender As Object, ByVal e As RemovePaymentMethodCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for RemoveProject completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub RemoveProjectCompletedEventHandler(ByVal sender As Object, ByVal e As RemoveProjectCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for RemovePurchaseOrder completions; e.Result is the uncast slot 0 value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub RemovePurchaseOrderCompletedEventHandler(ByVal sender As Object, ByVal e As RemovePurchaseOrderCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for RemoveService completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub RemoveServiceCompletedEventHandler(ByVal sender As Object, ByVal e As RemoveServiceCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for RemoveShippingMethod completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub RemoveShippingMethodCompletedEventHandler(ByVal sender As Object, ByVal e As RemoveShippingMethodCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for RemoveTax completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub RemoveTaxCompletedEventHandler(ByVal sender As Object, ByVal e As RemoveTaxCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for RemoveTaxGroup completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub RemoveTaxGroupCompletedEventHandler(ByVal sender As Object, ByVal e As RemoveTaxGroupCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for RemoveTerm completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub RemoveTermCompletedEventHandler(ByVal sender As Object, ByVal e As RemoveTermCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for RemoveTimeTrack completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub RemoveTimeTrackCompletedEventHandler(ByVal sender As Object, ByVal e As RemoveTimeTrackCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for RemoveTransfer completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub RemoveTransferCompletedEventHandler(ByVal sender As Object, ByVal e As RemoveTransferCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for RemoveUser completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub RemoveUserCompletedEventHandler(ByVal sender As Object, ByVal e As RemoveUserCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for RemoveVendor completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub RemoveVendorCompletedEventHandler(ByVal sender As Object, ByVal e As RemoveVendorCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for RemoveVendorType completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub RemoveVendorTypeCompletedEventHandler(ByVal sender As Object, ByVal e As RemoveVendorTypeCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for RemoveVoucher completions; e.Result is an Object that the caller converts.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub RemoveVoucherCompletedEventHandler(ByVal sender As Object, ByVal e As RemoveVoucherCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for RepAgingDetail completions, distinct from the LRepAgingDetail delegate.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub RepAgingDetailCompletedEventHandler(ByVal sender As Object, ByVal e As RepAgingDetailCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for RepApAgingDetail completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub RepApAgingDetailCompletedEventHandler(ByVal sender As Object, ByVal e As RepApAgingDetailCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for RepApRegister completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub RepApRegisterCompletedEventHandler(ByVal sender As Object, ByVal e As RepApRegisterCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for RepArRegister completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub RepArRegisterCompletedEventHandler(ByVal sender As Object, ByVal e As RepArRegisterCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for RepBillingReport completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub RepBillingReportCompletedEventHandler(ByVal sender As Object, ByVal e As RepBillingReportCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for RepChartOfAccounts completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub RepChartOfAccountsCompletedEventHandler(ByVal sender As Object, ByVal e As RepChartOfAccountsCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for RepCheck completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub RepCheckCompletedEventHandler(ByVal sender As Object, ByVal e As RepCheckCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for RepCheckRegister completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub RepCheckRegisterCompletedEventHandler(ByVal sender As Object, ByVal e As RepCheckRegisterCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for RepCommission completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub RepCommissionCompletedEventHandler(ByVal sender As Object, ByVal e As RepCommissionCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for RepCustomerList completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub RepCustomerListCompletedEventHandler(ByVal sender As Object, ByVal e As RepCustomerListCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for RepEmployeeList completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub RepEmployeeListCompletedEventHandler(ByVal sender As Object, ByVal e As RepEmployeeListCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for RepGeneralLedger completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub RepGeneralLedgerCompletedEventHandler(ByVal sender As Object, ByVal e As RepGeneralLedgerCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for RepGeneralLedgerDate completions, a separate delegate from
    ''' RepGeneralLedger.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub RepGeneralLedgerDateCompletedEventHandler(ByVal sender As Object, ByVal e As RepGeneralLedgerDateCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for RepIncomeStatement completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub RepIncomeStatementCompletedEventHandler(ByVal sender As Object, ByVal e As RepIncomeStatementCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for RepInvoice completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub RepInvoiceCompletedEventHandler(ByVal sender As Object, ByVal e As RepInvoiceCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for RepItemList completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub RepItemListCompletedEventHandler(ByVal sender As Object, ByVal e As RepItemListCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for RepOpenInvoices completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub RepOpenInvoicesCompletedEventHandler(ByVal sender As Object, ByVal e As RepOpenInvoicesCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for RepOpenPo completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub RepOpenPoCompletedEventHandler(ByVal sender As Object, ByVal e As RepOpenPoCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for RepOrder completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub RepOrderCompletedEventHandler(ByVal sender As Object, ByVal e As RepOrderCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for RepProfitabilityByCustomerDetail completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub RepProfitabilityByCustomerDetailCompletedEventHandler(ByVal sender As Object, ByVal e As RepProfitabilityByCustomerDetailCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for RepProfitabilityByItemDetail completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub RepProfitabilityByItemDetailCompletedEventHandler(ByVal sender As Object, ByVal e As RepProfitabilityByItemDetailCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for RepProjectList completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub RepProjectListCompletedEventHandler(ByVal sender As Object, ByVal e As RepProjectListCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for RepPurchaseDetailByItem completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub RepPurchaseDetailByItemCompletedEventHandler(ByVal sender As Object, ByVal e As RepPurchaseDetailByItemCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for RepPurchaseDetailByVendor completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub RepPurchaseDetailByVendorCompletedEventHandler(ByVal sender As Object, ByVal e As RepPurchaseDetailByVendorCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for RepPurchaseOrder completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub RepPurchaseOrderCompletedEventHandler(ByVal sender As Object, ByVal e As RepPurchaseOrderCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for RepPurchaseSummaryByItem completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub RepPurchaseSummaryByItemCompletedEventHandler(ByVal sender As Object, ByVal e As RepPurchaseSummaryByItemCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for RepPurchaseSummaryByVendor completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub RepPurchaseSummaryByVendorCompletedEventHandler(ByVal sender As Object, ByVal e As RepPurchaseSummaryByVendorCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for RepSaleByCustomerDetail completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub RepSaleByCustomerDetailCompletedEventHandler(ByVal sender As Object, ByVal e As RepSaleByCustomerDetailCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for RepSaleByCustomerSummary completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub RepSaleByCustomerSummaryCompletedEventHandler(ByVal sender As Object, ByVal e As RepSaleByCustomerSummaryCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for RepSaleByItemDetail completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub RepSaleByItemDetailCompletedEventHandler(ByVal sender As Object, ByVal e As RepSaleByItemDetailCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for RepSaleByItemSummary completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub RepSaleByItemSummaryCompletedEventHandler(ByVal sender As Object, ByVal e As RepSaleByItemSummaryCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for RepSalesTax completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub RepSalesTaxCompletedEventHandler(ByVal sender As Object, ByVal e As RepSalesTaxCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for RepTaxAuth completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub RepTaxAuthCompletedEventHandler(ByVal sender As Object, ByVal e As RepTaxAuthCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for RepTaxGroups completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub RepTaxGroupsCompletedEventHandler(ByVal sender As Object, ByVal e As RepTaxGroupsCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for RepTimeDetail completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub RepTimeDetailCompletedEventHandler(ByVal sender As Object, ByVal e As RepTimeDetailCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for RepTimeSummary completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub RepTimeSummaryCompletedEventHandler(ByVal sender As Object, ByVal e As RepTimeSummaryCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for RepVendorList completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub RepVendorListCompletedEventHandler(ByVal sender As Object, ByVal e As RepVendorListCompletedEventArgs)
    
    ''' <summary>
    ''' SaveBillOrder reports only status; the saved data is not echoed back.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub SaveBillOrderCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' SavePickOrder reports only status, through the base args.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub SavePickOrderCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' SaveShipOrder reports only status.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub SaveShipOrderCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for ServiceNameIsPresent completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub ServiceNameIsPresentCompletedEventHandler(ByVal sender As Object, ByVal e As ServiceNameIsPresentCompletedEventArgs)
    
    ''' <summary>
    ''' SetAccount reports only status; to see the stored values, the matching get call is needed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub SetAccountCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' SetAdjustment reports only status.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub SetAdjustmentCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' SetCategory reports only status.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub SetCategoryCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' SetClass reports only status.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub SetClassCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' SetCredit reports only status.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub SetCreditCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' SetCustomer reports only status.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub SetCustomerCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' SetCustomerMessage reports only status.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub SetCustomerMessageCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' SetCustomerType reports only status.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub SetCustomerTypeCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' SetEmployee reports only status.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub SetEmployeeCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' SetFamily reports only status.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub SetFamilyCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' SetInvoice reports only status.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub SetInvoiceCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' SetItem reports only status.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub SetItemCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' SetJournalEntry reports only status.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub SetJournalEntryCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' SetMemorizedTransaction reports only status.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub SetMemorizedTransactionCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' SetNonStock reports only status.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub SetNonStockCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' SetOpBalances reports only status, while GetOpBalances has a typed args class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub SetOpBalancesCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' SetOrder reports only status.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub SetOrderCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' SetPayment reports only status.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub SetPaymentCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' SetPaymentMethod reports only status.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub SetPaymentMethodCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' SetProject reports only status.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub SetProjectCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' SetPurchaseOrder reports only status.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub SetPurchaseOrderCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' SetService reports only status.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub SetServiceCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' SetSetupCompany reports only status.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub SetSetupCompanyCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' SetShippingMethod reports only status.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub SetShippingMethodCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' SetTax reports only status.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub SetTaxCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' SetTaxGroup reports only status.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub SetTaxGroupCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' SetTerm reports only status.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub SetTermCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' SetTimeTrack reports only status.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub SetTimeTrackCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' SetTransfer reports only status.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub SetTransferCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' SetUser reports only status.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub SetUserCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' SetVendor reports only status.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub SetVendorCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' SetVendorType reports only status.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub SetVendorTypeCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' SetVoucher reports only status.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub SetVoucherCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for ShippingMethodNameIsPresent completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub ShippingMethodNameIsPresentCompletedEventHandler(ByVal sender As Object, ByVal e As ShippingMethodNameIsPresentCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for TaxGroupNameIsPresent completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub TaxGroupNameIsPresentCompletedEventHandler(ByVal sender As Object, ByVal e As TaxGroupNameIsPresentCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for TaxNameIsPresent completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub TaxNameIsPresentCompletedEventHandler(ByVal sender As Object, ByVal e As TaxNameIsPresentCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for TermNameIsPresent completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub TermNameIsPresentCompletedEventHandler(ByVal sender As Object, ByVal e As TermNameIsPresentCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for TestRelatedData completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub TestRelatedDataCompletedEventHandler(ByVal sender As Object, ByVal e As TestRelatedDataCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for TimeTrackNameIsPresent completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub TimeTrackNameIsPresentCompletedEventHandler(ByVal sender As Object, ByVal e As TimeTrackNameIsPresentCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for TransferNameIsPresent completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub TransferNameIsPresentCompletedEventHandler(ByVal sender As Object, ByVal e As TransferNameIsPresentCompletedEventArgs)
    
    ''' <summary>
    ''' UpdateBankRec reports only status, through the base args.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub UpdateBankRecCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' UpdatePurchaseOrder reports only status, unlike SetPurchaseOrder's sibling getters, which
    ''' return data.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub UpdatePurchaseOrderCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for UserNameIsPresent completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub UserNameIsPresentCompletedEventHandler(ByVal sender As Object, ByVal e As UserNameIsPresentCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for ValidateConnection completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub ValidateConnectionCompletedEventHandler(ByVal sender As Object, ByVal e As ValidateConnectionCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for ValidateUser completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub ValidateUserCompletedEventHandler(ByVal sender As Object, ByVal e As ValidateUserCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for VendorNameIsPresent completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub VendorNameIsPresentCompletedEventHandler(ByVal sender As Object, ByVal e As VendorNameIsPresentCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for VendorTypeNameIsPresent completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub VendorTypeNameIsPresentCompletedEventHandler(ByVal sender As Object, ByVal e As VendorTypeNameIsPresentCompletedEventArgs)
    
    ''' <summary>
    ''' VoidCheck reports only status; a failure shows up in e.Error rather than through any result
    ''' value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub VoidCheckCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for VoucherNameIsPresent completions; e.Result is a Boolean, and a Nothing reply
    ''' reads as False.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub VoucherNameIsPresentCompletedEventHandler(ByVal sender As Object, ByVal e As VoucherNameIsPresentCompletedEventArgs)
End Namespace
