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
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As PaymentDetailItem()
            Get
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
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As OrderItem()
            Get
                Me.RaiseExceptionIfNecessary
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
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As OrderItem()
            Get
                Me.RaiseExceptionIfNecessary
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
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As OrderItem()
            Get
                Me.RaiseExceptionIfNecessary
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
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As OrderItem()
            Get
                Me.RaiseExceptionIfNecessary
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
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As OrderItem()
            Get
                Me.RaiseExceptionIfNecessary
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
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As PickOrderItem()
            Get
                Me.RaiseExceptionIfNecessary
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
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ShipOrderItem()
            Get
                Me.RaiseExceptionIfNecessary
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
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As BillOrderItem()
            Get
                Me.RaiseExceptionIfNecessary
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
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As PurchaseOrderItem()
            Get
                Me.RaiseExceptionIfNecessary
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
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As PurchaseOrderItem
            Get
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
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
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
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Object
            Get
                Me.RaiseExceptionIfNecessary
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
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As VoucherItem()
            Get
                Me.RaiseExceptionIfNecessary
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
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As VoucherItem
            Get
                Me.RaiseExceptionIfNecessary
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
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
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
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Object
            Get
                Me.RaiseExceptionIfNecessary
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
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As CheckItem()
            Get
                Me.RaiseExceptionIfNecessary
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
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As CheckItem()
            Get
                Me.RaiseExceptionIfNecessary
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
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As CheckItem
            Get
                Me.RaiseExceptionIfNecessary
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
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As CheckItem
            Get
                Me.RaiseExceptionIfNecessary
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
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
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
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Object
            Get
                Me.RaiseExceptionIfNecessary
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
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As BillPaymentItem()
            Get
                Me.RaiseExceptionIfNecessary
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
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As BillPaymentDetailItem()
            Get
                Me.RaiseExceptionIfNecessary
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
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As PayMultipleVendorDetailItem()
            Get
                Me.RaiseExceptionIfNecessary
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub ClassNameIsPresentCompletedEventHandler(ByVal sender As Object, ByVal e As ClassNameIsPresentCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub CreditNameIsPresentCompletedEventHandler(ByVal sender As Object, ByVal e As CreditNameIsPresentCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub CustomerMessageNameIsPresentCompletedEventHandler(ByVal sender As Object, ByVal e As CustomerMessageNameIsPresentCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub CustomerNameIsPresentCompletedEventHandler(ByVal sender As Object, ByVal e As CustomerNameIsPresentCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub CustomerTypeNameIsPresentCompletedEventHandler(ByVal sender As Object, ByVal e As CustomerTypeNameIsPresentCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub EmployeeNameIsPresentCompletedEventHandler(ByVal sender As Object, ByVal e As EmployeeNameIsPresentCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub FamilyNameIsPresentCompletedEventHandler(ByVal sender As Object, ByVal e As FamilyNameIsPresentCompletedEventArgs)
    
    ''' <summary>
    ''' Handler signature for FindTransactionBillingGetInvoicesList completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub FindTransactionBillingGetInvoicesListCompletedEventHandler(ByVal sender As Object, ByVal e As FindTransactionBillingGetInvoicesListCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub FindTransactionBillingGetPurchaseOrdersListCompletedEventHandler(ByVal sender As Object, ByVal e As FindTransactionBillingGetPurchaseOrdersListCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub FindTransactionGeneralGetAdjustmentsListCompletedEventHandler(ByVal sender As Object, ByVal e As FindTransactionGeneralGetAdjustmentsListCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub FindTransactionGeneralGetBillPaymentsListCompletedEventHandler(ByVal sender As Object, ByVal e As FindTransactionGeneralGetBillPaymentsListCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub FindTransactionGeneralGetChecksListCompletedEventHandler(ByVal sender As Object, ByVal e As FindTransactionGeneralGetChecksListCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub FindTransactionGeneralGetCreditsListCompletedEventHandler(ByVal sender As Object, ByVal e As FindTransactionGeneralGetCreditsListCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub FindTransactionGeneralGetInvoicesListCompletedEventHandler(ByVal sender As Object, ByVal e As FindTransactionGeneralGetInvoicesListCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub FindTransactionGeneralGetJournalEntriesListCompletedEventHandler(ByVal sender As Object, ByVal e As FindTransactionGeneralGetJournalEntriesListCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub FindTransactionGeneralGetPaymentsListCompletedEventHandler(ByVal sender As Object, ByVal e As FindTransactionGeneralGetPaymentsListCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub FindTransactionGeneralGetPurchaseOrdersListCompletedEventHandler(ByVal sender As Object, ByVal e As FindTransactionGeneralGetPurchaseOrdersListCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub FindTransactionGeneralGetTimeTracksListCompletedEventHandler(ByVal sender As Object, ByVal e As FindTransactionGeneralGetTimeTracksListCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub FindTransactionGeneralGetTransfersListCompletedEventHandler(ByVal sender As Object, ByVal e As FindTransactionGeneralGetTransfersListCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub FindTransactionGeneralGetVouchersListCompletedEventHandler(ByVal sender As Object, ByVal e As FindTransactionGeneralGetVouchersListCompletedEventArgs)
    
    ''' <summary>
    ''' Handler signature for GetAccount completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetAccountCompletedEventHandler(ByVal sender As Object, ByVal e As GetAccountCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetAccountRegisterListCompletedEventHandler(ByVal sender As Object, ByVal e As GetAccountRegisterListCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetAccountTypesListCompletedEventHandler(ByVal sender As Object, ByVal e As GetAccountTypesListCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetAccountsListCompletedEventHandler(ByVal sender As Object, ByVal e As GetAccountsListCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetAccountsList_AssetCompletedEventHandler(ByVal sender As Object, ByVal e As GetAccountsList_AssetCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetAccountsList_BankAndCreditCardCompletedEventHandler(ByVal sender As Object, ByVal e As GetAccountsList_BankAndCreditCardCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetAccountsList_BankCompletedEventHandler(ByVal sender As Object, ByVal e As GetAccountsList_BankCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetAccountsList_COGSCompletedEventHandler(ByVal sender As Object, ByVal e As GetAccountsList_COGSCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetAccountsList_ExpenseCompletedEventHandler(ByVal sender As Object, ByVal e As GetAccountsList_ExpenseCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetAccountsList_IncomeCompletedEventHandler(ByVal sender As Object, ByVal e As GetAccountsList_IncomeCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetAccountsList_NotBankCompletedEventHandler(ByVal sender As Object, ByVal e As GetAccountsList_NotBankCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetAccountsPayableListCompletedEventHandler(ByVal sender As Object, ByVal e As GetAccountsPayableListCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetAccountsReceivableListCompletedEventHandler(ByVal sender As Object, ByVal e As GetAccountsReceivableListCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetAdjustmentCompletedEventHandler(ByVal sender As Object, ByVal e As GetAdjustmentCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetAdjustmentsListCompletedEventHandler(ByVal sender As Object, ByVal e As GetAdjustmentsListCompletedEventArgs)
    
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
End Namespace
