' Declares plain data classes that carry accounting documents across an XML web service boundary:
' bill payments, vouchers, purchase orders, checks, credits, customer payments and invoices. Six
' header classes each own an array of a matching line-item class. Each class keeps its state in
' private fields, exposed one-to-one through read/write properties. No member computes, validates
' or cross-checks anything, so totals, balances and header-to-line keys hold only what callers
' store. XmlSerializer maps every public property to an element of the same name inside the
' namespace set by XmlTypeAttribute, so property names, types and declaration order form the wire
' contract.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace MelvatoOnlineWebService
    
    ''' <summary>
    ''' Standalone record: it owns no detail array and no array in this file holds it.
    ''' SerializableAttribute lets runtime formatters copy its private fields,
    ''' DebuggerStepThroughAttribute makes the debugger step over its accessors, and
    ''' DesignerCategoryAttribute("code") makes Visual Studio open the class as code, not in a
    ''' designer. These attributes repeat on every class below with the same effect.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class BillPaymentItem
        
        ''' <summary>
        ''' String fields start as Nothing. XmlSerializer leaves a Nothing string out of the XML,
        ''' and a missing element reads back as Nothing, so readers must test for Nothing rather
        ''' than assume an empty string.
        ''' </summary>
        Private referenceField As String
        
        Private accountField As String
        
        Private toBePrintedField As Boolean
        
        Private vendorField As String
        
        ''' <summary>
        ''' A Date that is never assigned keeps Date.MinValue and is still serialized, because value
        ''' types are always written. A receiver therefore sees that value instead of a missing
        ''' element, and cannot tell "not set" from a real date by presence alone.
        ''' </summary>
        Private billPaymentDateField As Date
        
        Private checkNoField As String
        
        ''' <summary>
        ''' Money is held as a binary Double, so arithmetic done on it by callers is inexact. For
        ''' example, 0.1 + 0.2 yields 0.30000000000000004, not 0.3, so compare sums against a
        ''' tolerance or round them before matching them to other amounts.
        ''' </summary>
        Private amountField As Double
        
        Private memoField As String
        
        Private clearedField As Boolean
        
        ''' <summary>
        ''' Integer defaulting to 0; nothing here keeps it in step with CheckNo, which is text.
        ''' </summary>
        Private lastCheckNoField As Integer
        
        Public Property Reference() As String
            Get
                Return Me.referenceField
            End Get
            Set
                Me.referenceField = value
            End Set
        End Property
        
        Public Property Account() As String
            Get
                Return Me.accountField
            End Get
            Set
                Me.accountField = value
            End Set
        End Property
        
        Public Property ToBePrinted() As Boolean
            Get
                Return Me.toBePrintedField
            End Get
            Set
                Me.toBePrintedField = value
            End Set
        End Property
        
        Public Property Vendor() As String
            Get
                Return Me.vendorField
            End Get
            Set
                Me.vendorField = value
            End Set
        End Property
        
        Public Property BillPaymentDate() As Date
            Get
                Return Me.billPaymentDateField
            End Get
            Set
                Me.billPaymentDateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' CheckNo is a String while LastCheckNo is an Integer, so text such as "00123" keeps its
        ''' leading zeros here. Moving between the two needs an explicit conversion: CInt("00123")
        ''' gives 123, and CInt("A-7") throws InvalidCastException.
        ''' </summary>
        Public Property CheckNo() As String
            Get
                Return Me.checkNoField
            End Get
            Set
                Me.checkNoField = value
            End Set
        End Property
        
        Public Property Amount() As Double
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
        
        Public Property Memo() As String
            Get
                Return Me.memoField
            End Get
            Set
                Me.memoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Booleans default to False and are written as true/false text, so a record never marked
        ''' looks the same as one explicitly set to False.
        ''' </summary>
        Public Property Cleared() As Boolean
            Get
                Return Me.clearedField
            End Get
            Set
                Me.clearedField = value
            End Set
        End Property
        
        Public Property LastCheckNo() As Integer
            Get
                Return Me.lastCheckNoField
            End Get
            Set
                Me.lastCheckNoField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Line of a voucher; VoucherItem.VoucherDetailList holds arrays of this type. Reference is not
    ''' filled from the owning voucher and No is not assigned in sequence by anything here. Any link
    ''' to the parent and any line numbering come only from the values callers store.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class VoucherDetailItem
        
        Private referenceField As String
        
        ''' <summary>
        ''' Integer defaulting to 0, so a line whose No was never assigned cannot be told apart from
        ''' one deliberately numbered 0.
        ''' </summary>
        Private noField As Integer
        
        Private accountField As String
        
        Private amountField As Double
        
        Private memoField As String
        
        Private projectField As String
        
        ''' <summary>
        ''' Reference is independent of the parent voucher's Reference; the two match only if the
        ''' caller copies one to the other.
        ''' </summary>
        Public Property Reference() As String
            Get
                Return Me.referenceField
            End Get
            Set
                Me.referenceField = value
            End Set
        End Property
        
        Public Property No() As Integer
            Get
                Return Me.noField
            End Get
            Set
                Me.noField = value
            End Set
        End Property
        
        Public Property Account() As String
            Get
                Return Me.accountField
            End Get
            Set
                Me.accountField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored as given; summing these line amounts never updates VoucherItem.Amount or
        ''' VoucherItem.Subtotal.
        ''' </summary>
        Public Property Amount() As Double
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
        
        Public Property Memo() As String
            Get
                Return Me.memoField
            End Get
            Set
                Me.memoField = value
            End Set
        End Property
        
        Public Property Project() As String
            Get
                Return Me.projectField
            End Get
            Set
                Me.projectField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Voucher header whose VoucherDetailList carries its lines. Freight, Discount, OtherCharges,
    ''' Amount, Subtotal, PayAmount and DueAmount are each stored independently, and no property
    ''' derives one from another or from the lines. After editing a line, the caller must also
    ''' rewrite the header figures, or header and lines will disagree when sent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class VoucherItem
        
        Private referenceField As String
        
        Private voucherDateField As Date
        
        Private vendorField As String
        
        Private voucherTypeField As String
        
        Private termField As String
        
        ''' <summary>
        ''' DueDate is a Date here, defaulting to Date.MinValue, while InvoiceItem keeps its due
        ''' date as a String, so code shared between the two needs a conversion.
        ''' </summary>
        Private dueDateField As Date
        
        Private vendorInvoiceField As String
        
        Private freightField As Double
        
        Private discountField As Double
        
        Private otherChargesField As Double
        
        Private amountField As Double
        
        Private memoField As String
        
        ''' <summary>
        ''' PayAmount and DueAmount do not affect each other. For example, setting PayAmount to 40
        ''' on a voucher with DueAmount 100 leaves DueAmount at 100 until the caller stores 60, and
        ''' Pay is not toggled either.
        ''' </summary>
        Private payAmountField As Double
        
        Private dueAmountField As Double
        
        Private pORefField As String
        
        ''' <summary>
        ''' PmtID and CheckID are Integers that default to 0, so an unassigned link is sent as 0
        ''' rather than left out.
        ''' </summary>
        Private pmtIDField As Integer
        
        Private payField As Boolean
        
        Private checkIDField As Integer
        
        Private postedField As Boolean
        
        Private subtotalField As Double
        
        ''' <summary>
        ''' Arrays start as Nothing; XmlSerializer omits a Nothing array and writes an empty wrapper
        ''' element for a zero-length one.
        ''' </summary>
        Private voucherDetailListField() As VoucherDetailItem
        
        Public Property Reference() As String
            Get
                Return Me.referenceField
            End Get
            Set
                Me.referenceField = value
            End Set
        End Property
        
        Public Property VoucherDate() As Date
            Get
                Return Me.voucherDateField
            End Get
            Set
                Me.voucherDateField = value
            End Set
        End Property
        
        Public Property Vendor() As String
            Get
                Return Me.vendorField
            End Get
            Set
                Me.vendorField = value
            End Set
        End Property
        
        Public Property VoucherType() As String
            Get
                Return Me.voucherTypeField
            End Get
            Set
                Me.voucherTypeField = value
            End Set
        End Property
        
        Public Property Term() As String
            Get
                Return Me.termField
            End Get
            Set
                Me.termField = value
            End Set
        End Property
        
        Public Property DueDate() As Date
            Get
                Return Me.dueDateField
            End Get
            Set
                Me.dueDateField = value
            End Set
        End Property
        
        Public Property VendorInvoice() As String
            Get
                Return Me.vendorInvoiceField
            End Get
            Set
                Me.vendorInvoiceField = value
            End Set
        End Property
        
        Public Property Freight() As Double
            Get
                Return Me.freightField
            End Get
            Set
                Me.freightField = value
            End Set
        End Property
        
        Public Property Discount() As Double
            Get
                Return Me.discountField
            End Get
            Set
                Me.discountField = value
            End Set
        End Property
        
        Public Property OtherCharges() As Double
            Get
                Return Me.otherChargesField
            End Get
            Set
                Me.otherChargesField = value
            End Set
        End Property
        
        Public Property Amount() As Double
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
        
        Public Property Memo() As String
            Get
                Return Me.memoField
            End Get
            Set
                Me.memoField = value
            End Set
        End Property
        
        Public Property PayAmount() As Double
            Get
                Return Me.payAmountField
            End Get
            Set
                Me.payAmountField = value
            End Set
        End Property
        
        Public Property DueAmount() As Double
            Get
                Return Me.dueAmountField
            End Get
            Set
                Me.dueAmountField = value
            End Set
        End Property
        
        Public Property PORef() As String
            Get
                Return Me.pORefField
            End Get
            Set
                Me.pORefField = value
            End Set
        End Property
        
        Public Property PmtID() As Integer
            Get
                Return Me.pmtIDField
            End Get
            Set
                Me.pmtIDField = value
            End Set
        End Property
        
        Public Property Pay() As Boolean
            Get
                Return Me.payField
            End Get
            Set
                Me.payField = value
            End Set
        End Property
        
        Public Property CheckID() As Integer
            Get
                Return Me.checkIDField
            End Get
            Set
                Me.checkIDField = value
            End Set
        End Property
        
        Public Property Posted() As Boolean
            Get
                Return Me.postedField
            End Get
            Set
                Me.postedField = value
            End Set
        End Property
        
        Public Property Subtotal() As Double
            Get
                Return Me.subtotalField
            End Get
            Set
                Me.subtotalField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter returns the stored array itself, not a copy, so changing an element through
        ''' it changes this voucher's line. The setter keeps the caller's reference, so later edits
        ''' to that array show up here too. After deserialization a missing list stays Nothing, so
        ''' check for Nothing before using For Each.
        ''' </summary>
        Public Property VoucherDetailList() As VoucherDetailItem()
            Get
                Return Me.voucherDetailListField
            End Get
            Set
                Me.voucherDetailListField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Purchase order line with its own ID and a PORef of its own, so a line can be stored or sent
    ''' apart from its PurchaseOrderItem. Nothing here keeps PORef equal to the parent's PORef.
    ''' Quantity and ReceivedQty are separate Doubles; no member checks that the received amount
    ''' stays within the ordered amount, or sets the header's Received flag.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class PurchaseOrderDetailItem
        
        Private idField As Integer
        
        Private pORefField As String
        
        Private noField As Integer
        
        Private itemField As String
        
        Private quantityField As Double
        
        Private receivedQtyField As Double
        
        Private rateField As Double
        
        ''' <summary>
        ''' Amount is not computed from Quantity and Rate. For example, Quantity 3 and Rate 2.5
        ''' leave Amount at 0 until a caller stores 7.5.
        ''' </summary>
        Private amountField As Double
        
        Private descriptionField As String
        
        Private projectField As String
        
        ''' <summary>
        ''' ID defaults to 0, so a new line that has not been assigned an ID is sent with 0.
        ''' </summary>
        Public Property ID() As Integer
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        Public Property PORef() As String
            Get
                Return Me.pORefField
            End Get
            Set
                Me.pORefField = value
            End Set
        End Property
        
        Public Property No() As Integer
            Get
                Return Me.noField
            End Get
            Set
                Me.noField = value
            End Set
        End Property
        
        Public Property Item() As String
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
        
        Public Property Quantity() As Double
            Get
                Return Me.quantityField
            End Get
            Set
                Me.quantityField = value
            End Set
        End Property
        
        Public Property ReceivedQty() As Double
            Get
                Return Me.receivedQtyField
            End Get
            Set
                Me.receivedQtyField = value
            End Set
        End Property
        
        Public Property Rate() As Double
            Get
                Return Me.rateField
            End Get
            Set
                Me.rateField = value
            End Set
        End Property
        
        Public Property Amount() As Double
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
        
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        Public Property Project() As String
            Get
                Return Me.projectField
            End Get
            Set
                Me.projectField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Purchase order header whose PurchaseOrderDetailList carries its lines. PODate, DueDate and
    ''' ReceiveBy are Dates that default to Date.MinValue, and no ordering among them is checked.
    ''' The charge fields, Subtotal and Total are set one by one, and nothing here combines them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class PurchaseOrderItem
        
        Private pORefField As String
        
        Private pODateField As Date
        
        Private dueDateField As Date
        
        Private termField As String
        
        Private vendorField As String
        
        Private pOClassField As String
        
        Private memoField As String
        
        Private billToField As String
        
        Private shipToField As String
        
        Private receiveByField As Date
        
        Private vendorMessageField As String
        
        Private shipViaField As String
        
        Private trackingNumberField As String
        
        ''' <summary>
        ''' Kept apart from shipToField; the two strings are neither synchronized nor compared.
        ''' </summary>
        Private shipToDField As String
        
        Private vendorInvoiceField As String
        
        Private freightField As Double
        
        Private discountField As Double
        
        Private otherChargesField As Double
        
        Private shippingChargeField As Double
        
        ''' <summary>
        ''' Total is never derived. For example, Subtotal 100, Freight 10 and Discount 5 leave Total
        ''' at 0 until a caller writes a value, and that value is sent as given.
        ''' </summary>
        Private totalField As Double
        
        Private subtotalField As Double
        
        ''' <summary>
        ''' The header's Received flag is independent of each line's ReceivedQty; marking every line
        ''' fully received does not set it.
        ''' </summary>
        Private receivedField As Boolean
        
        Private purchaseOrderDetailListField() As PurchaseOrderDetailItem
        
        Public Property PORef() As String
            Get
                Return Me.pORefField
            End Get
            Set
                Me.pORefField = value
            End Set
        End Property
        
        Public Property PODate() As Date
            Get
                Return Me.pODateField
            End Get
            Set
                Me.pODateField = value
            End Set
        End Property
        
        Public Property DueDate() As Date
            Get
                Return Me.dueDateField
            End Get
            Set
                Me.dueDateField = value
            End Set
        End Property
        
        Public Property Term() As String
            Get
                Return Me.termField
            End Get
            Set
                Me.termField = value
            End Set
        End Property
        
        Public Property Vendor() As String
            Get
                Return Me.vendorField
            End Get
            Set
                Me.vendorField = value
            End Set
        End Property
        
        Public Property POClass() As String
            Get
                Return Me.pOClassField
            End Get
            Set
                Me.pOClassField = value
            End Set
        End Property
        
        Public Property Memo() As String
            Get
                Return Me.memoField
            End Get
            Set
                Me.memoField = value
            End Set
        End Property
        
        Public Property BillTo() As String
            Get
                Return Me.billToField
            End Get
            Set
                Me.billToField = value
            End Set
        End Property
        
        Public Property ShipTo() As String
            Get
                Return Me.shipToField
            End Get
            Set
                Me.shipToField = value
            End Set
        End Property
        
        Public Property ReceiveBy() As Date
            Get
                Return Me.receiveByField
            End Get
            Set
                Me.receiveByField = value
            End Set
        End Property
        
        Public Property VendorMessage() As String
            Get
                Return Me.vendorMessageField
            End Get
            Set
                Me.vendorMessageField = value
            End Set
        End Property
        
        Public Property ShipVia() As String
            Get
                Return Me.shipViaField
            End Get
            Set
                Me.shipViaField = value
            End Set
        End Property
        
        Public Property TrackingNumber() As String
            Get
                Return Me.trackingNumberField
            End Get
            Set
                Me.trackingNumberField = value
            End Set
        End Property
        
        Public Property ShipToD() As String
            Get
                Return Me.shipToDField
            End Get
            Set
                Me.shipToDField = value
            End Set
        End Property
        
        Public Property VendorInvoice() As String
            Get
                Return Me.vendorInvoiceField
            End Get
            Set
                Me.vendorInvoiceField = value
            End Set
        End Property
        
        Public Property Freight() As Double
            Get
                Return Me.freightField
            End Get
            Set
                Me.freightField = value
            End Set
        End Property
        
        Public Property Discount() As Double
            Get
                Return Me.discountField
            End Get
            Set
                Me.discountField = value
            End Set
        End Property
        
        Public Property OtherCharges() As Double
            Get
                Return Me.otherChargesField
            End Get
            Set
                Me.otherChargesField = value
            End Set
        End Property
        
        Public Property ShippingCharge() As Double
            Get
                Return Me.shippingChargeField
            End Get
            Set
                Me.shippingChargeField = value
            End Set
        End Property
        
        Public Property Total() As Double
            Get
                Return Me.totalField
            End Get
            Set
                Me.totalField = value
            End Set
        End Property
        
        Public Property Subtotal() As Double
            Get
                Return Me.subtotalField
            End Get
            Set
                Me.subtotalField = value
            End Set
        End Property
        
        Public Property Received() As Boolean
            Get
                Return Me.receivedField
            End Get
            Set
                Me.receivedField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns and stores the array reference directly, so the same sharing and Nothing
        ''' handling described for VoucherDetailList apply to these lines.
        ''' </summary>
        Public Property PurchaseOrderDetailList() As PurchaseOrderDetailItem()
            Get
                Return Me.purchaseOrderDetailListField
            End Get
            Set
                Me.purchaseOrderDetailListField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Line of a check that ties an amount to an earlier document. CheckID is an Integer like
    ''' CheckItem.CheckID, while BillID is a String, so lines match their check by number and their
    ''' bill by text. InvOrigAmount and Amount are independent; no member limits Amount to the
    ''' original amount.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class CheckDetailItem
        
        Private checkIDField As Integer
        
        Private invDateField As Date
        
        Private invRefField As String
        
        Private invOrigAmountField As Double
        
        Private amountField As Double
        
        Private billIDField As String
        
        Public Property CheckID() As Integer
            Get
                Return Me.checkIDField
            End Get
            Set
                Me.checkIDField = value
            End Set
        End Property
        
        ''' <summary>
        ''' InvDate and InvRef describe the document being paid, and they are stored as given with
        ''' no lookup or check.
        ''' </summary>
        Public Property InvDate() As Date
            Get
                Return Me.invDateField
            End Get
            Set
                Me.invDateField = value
            End Set
        End Property
        
        Public Property InvRef() As String
            Get
                Return Me.invRefField
            End Get
            Set
                Me.invRefField = value
            End Set
        End Property
        
        Public Property InvOrigAmount() As Double
            Get
                Return Me.invOrigAmountField
            End Get
            Set
                Me.invOrigAmountField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Amount can be below, equal to or above InvOrigAmount. For example, paying 30 against an
        ''' original 100 leaves both numbers exactly as assigned; no remaining balance is stored.
        ''' </summary>
        Public Property Amount() As Double
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
        
        Public Property BillID() As String
            Get
                Return Me.billIDField
            End Get
            Set
                Me.billIDField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Check header whose CheckDetailList holds its lines. Account and DebitAccount are separate
    ''' strings with no relation enforced. Cleared and Voided are independent Booleans, so both can
    ''' be True at once unless callers prevent it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class CheckItem
        
        ''' <summary>
        ''' CheckID defaults to 0; the detail lines carry their own CheckID, which nothing here
        ''' copies from this field.
        ''' </summary>
        Private checkIDField As Integer
        
        Private checkNoField As String
        
        Private accountField As String
        
        Private debitAccountField As String
        
        Private payeeField As String
        
        Private addressField As String
        
        Private checkDateField As Date
        
        ''' <summary>
        ''' Not summed from the detail lines. For example, lines of 40 and 60 leave Amount at
        ''' whatever was last assigned, not 100.
        ''' </summary>
        Private amountField As Double
        
        Private memoField As String
        
        Private groupIDField As String
        
        Private clearedField As Boolean
        
        Private voidedField As Boolean
        
        Private checkDetailListField() As CheckDetailItem
        
        Public Property CheckID() As Integer
            Get
                Return Me.checkIDField
            End Get
            Set
                Me.checkIDField = value
            End Set
        End Property
        
        Public Property CheckNo() As String
            Get
                Return Me.checkNoField
            End Get
            Set
                Me.checkNoField = value
            End Set
        End Property
        
        Public Property Account() As String
            Get
                Return Me.accountField
            End Get
            Set
                Me.accountField = value
            End Set
        End Property
        
        Public Property DebitAccount() As String
            Get
                Return Me.debitAccountField
            End Get
            Set
                Me.debitAccountField = value
            End Set
        End Property
        
        Public Property Payee() As String
            Get
                Return Me.payeeField
            End Get
            Set
                Me.payeeField = value
            End Set
        End Property
        
        Public Property Address() As String
            Get
                Return Me.addressField
            End Get
            Set
                Me.addressField = value
            End Set
        End Property
        
        Public Property CheckDate() As Date
            Get
                Return Me.checkDateField
            End Get
            Set
                Me.checkDateField = value
            End Set
        End Property
        
        Public Property Amount() As Double
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
        
        Public Property Memo() As String
            Get
                Return Me.memoField
            End Get
            Set
                Me.memoField = value
            End Set
        End Property
        
        Public Property GroupID() As String
            Get
                Return Me.groupIDField
            End Get
            Set
                Me.groupIDField = value
            End Set
        End Property
        
        Public Property Cleared() As Boolean
            Get
                Return Me.clearedField
            End Get
            Set
                Me.clearedField = value
            End Set
        End Property
        
        Public Property Voided() As Boolean
            Get
                Return Me.voidedField
            End Get
            Set
                Me.voidedField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same reference semantics as the other detail lists: the getter exposes the stored array,
        ''' and a list absent from the XML stays Nothing.
        ''' </summary>
        Public Property CheckDetailList() As CheckDetailItem()
            Get
                Return Me.checkDetailListField
            End Get
            Set
                Me.checkDetailListField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Line of a credit with its own per-line Tax as a Double. CreditNo is a String and is not tied
    ''' to the parent CreditItem's CreditNo by anything in this class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class CreditDetailItem
        
        Private creditNoField As String
        
        Private noField As Integer
        
        Private itemField As String
        
        Private descriptionField As String
        
        Private quantityField As Double
        
        Private rateField As Double
        
        Private amountField As Double
        
        Private taxField As Double
        
        Public Property CreditNo() As String
            Get
                Return Me.creditNoField
            End Get
            Set
                Me.creditNoField = value
            End Set
        End Property
        
        Public Property No() As Integer
            Get
                Return Me.noField
            End Get
            Set
                Me.noField = value
            End Set
        End Property
        
        Public Property Item() As String
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
        
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        Public Property Quantity() As Double
            Get
                Return Me.quantityField
            End Get
            Set
                Me.quantityField = value
            End Set
        End Property
        
        Public Property Rate() As Double
            Get
                Return Me.rateField
            End Get
            Set
                Me.rateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Amount and Tax are separate; neither is computed from Quantity, Rate or the other. For
        ''' example, Quantity 2 at Rate 5 leaves Amount 0 until 10 is stored.
        ''' </summary>
        Public Property Amount() As Double
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
        
        Public Property Tax() As Double
            Get
                Return Me.taxField
            End Get
            Set
                Me.taxField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Credit header whose creditDetailList holds its lines. Discount, Freight, Handling, Tax,
    ''' TaxTotal, Subtotal and Total are independent Doubles; none is recomputed when lines change.
    ''' Posted is a plain flag, and setting it changes nothing else.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class CreditItem
        
        Private creditNoField As String
        
        Private creditDateField As Date
        
        Private customerField As String
        
        Private billToField As String
        
        Private creditClassField As String
        
        Private memoField As String
        
        Private pOIDField As String
        
        Private customerMessageField As String
        
        Private discountField As Double
        
        Private freightField As Double
        
        ''' <summary>
        ''' SalesTax is text, while Tax and TaxTotal are numbers, so SalesTax carries no amount that
        ''' arithmetic here could use; any link between them lies outside these classes.
        ''' </summary>
        Private salesTaxField As String
        
        Private taxField As Double
        
        Private taxTotalField As Double
        
        Private totalField As Double
        
        Private handlingField As Double
        
        Private postedField As Boolean
        
        Private subtotalField As Double
        
        Private creditDetailListField() As CreditDetailItem
        
        Public Property CreditNo() As String
            Get
                Return Me.creditNoField
            End Get
            Set
                Me.creditNoField = value
            End Set
        End Property
        
        Public Property CreditDate() As Date
            Get
                Return Me.creditDateField
            End Get
            Set
                Me.creditDateField = value
            End Set
        End Property
        
        Public Property Customer() As String
            Get
                Return Me.customerField
            End Get
            Set
                Me.customerField = value
            End Set
        End Property
        
        Public Property BillTo() As String
            Get
                Return Me.billToField
            End Get
            Set
                Me.billToField = value
            End Set
        End Property
        
        Public Property CreditClass() As String
            Get
                Return Me.creditClassField
            End Get
            Set
                Me.creditClassField = value
            End Set
        End Property
        
        Public Property Memo() As String
            Get
                Return Me.memoField
            End Get
            Set
                Me.memoField = value
            End Set
        End Property
        
        Public Property POID() As String
            Get
                Return Me.pOIDField
            End Get
            Set
                Me.pOIDField = value
            End Set
        End Property
        
        Public Property CustomerMessage() As String
            Get
                Return Me.customerMessageField
            End Get
            Set
                Me.customerMessageField = value
            End Set
        End Property
        
        Public Property Discount() As Double
            Get
                Return Me.discountField
            End Get
            Set
                Me.discountField = value
            End Set
        End Property
        
        Public Property Freight() As Double
            Get
                Return Me.freightField
            End Get
            Set
                Me.freightField = value
            End Set
        End Property
        
        Public Property SalesTax() As String
            Get
                Return Me.salesTaxField
            End Get
            Set
                Me.salesTaxField = value
            End Set
        End Property
        
        Public Property Tax() As Double
            Get
                Return Me.taxField
            End Get
            Set
                Me.taxField = value
            End Set
        End Property
        
        Public Property TaxTotal() As Double
            Get
                Return Me.taxTotalField
            End Get
            Set
                Me.taxTotalField = value
            End Set
        End Property
        
        Public Property Total() As Double
            Get
                Return Me.totalField
            End Get
            Set
                Me.totalField = value
            End Set
        End Property
        
        Public Property Handling() As Double
            Get
                Return Me.handlingField
            End Get
            Set
                Me.handlingField = value
            End Set
        End Property
        
        Public Property Posted() As Boolean
            Get
                Return Me.postedField
            End Get
            Set
                Me.postedField = value
            End Set
        End Property
        
        Public Property Subtotal() As Double
            Get
                Return Me.subtotalField
            End Get
            Set
                Me.subtotalField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer uses the property name verbatim and matches it case-sensitively, so this
        ''' list travels as an element named creditDetailList, unlike the capitalised names
        ''' elsewhere. Renaming or recasing the property changes the XML, and peers expecting the
        ''' current name would no longer see the lines.
        ''' </summary>
        Public Property creditDetailList() As CreditDetailItem()
            Get
                Return Me.creditDetailListField
            End Get
            Set
                Me.creditDetailListField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Line of a customer payment. FDate is a String, not a Date, so the text passes through
    ''' unparsed and any date comparison needs a conversion that can fail on text that is not a
    ''' date. ToPay and TextboxAmount are independent Doubles, and Checked does not change either.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class PaymentDetailItem
        
        Private referenceField As String
        
        Private fIDField As String
        
        Private fDateField As String
        
        Private toPayField As Double
        
        Private textboxAmountField As Double
        
        Private checkedField As Boolean
        
        Public Property Reference() As String
            Get
                Return Me.referenceField
            End Get
            Set
                Me.referenceField = value
            End Set
        End Property
        
        Public Property FID() As String
            Get
                Return Me.fIDField
            End Get
            Set
                Me.fIDField = value
            End Set
        End Property
        
        Public Property FDate() As String
            Get
                Return Me.fDateField
            End Get
            Set
                Me.fDateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' ToPay and TextboxAmount are stored separately. For example, ToPay 80 with TextboxAmount
        ''' 50 stays exactly that, and no remainder is worked out here.
        ''' </summary>
        Public Property ToPay() As Double
            Get
                Return Me.toPayField
            End Get
            Set
                Me.toPayField = value
            End Set
        End Property
        
        Public Property TextboxAmount() As Double
            Get
                Return Me.textboxAmountField
            End Get
            Set
                Me.textboxAmountField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Brackets make Checked an escaped identifier; the serialized element name is still
        ''' Checked.
        ''' </summary>
        Public Property [Checked]() As Boolean
            Get
                Return Me.checkedField
            End Get
            Set
                Me.checkedField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Customer payment header whose PaymentDetailList carries its lines. It mixes method details
    ''' (CheckNo, card fields) with application figures (Apply, TotalToApply, TotalApplied,
    ''' UnappliedAmount) and routing flags (UndepFunds, DepositTo, Deposit). Nothing links these
    ''' groups: PaymentMethod does not clear card fields, and the flags do not exclude each other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class PaymentItem
        
        Private referenceField As String
        
        Private customerField As String
        
        Private paymentAmountField As Double
        
        Private paymentDateField As Date
        
        Private paymentMethodField As String
        
        Private memoField As String
        
        Private checkNoField As String
        
        ''' <summary>
        ''' Card number kept as a String, so leading zeros and any spacing the caller supplies pass
        ''' through unchanged.
        ''' </summary>
        Private creditCardNoField As String
        
        ''' <summary>
        ''' CardExpires defaults to Date.MinValue and is sent even for payments with no card.
        ''' </summary>
        Private cardExpiresField As Date
        
        Private nameOnCardField As String
        
        Private cardZipCodeField As String
        
        ''' <summary>
        ''' CardApproved is only stored here, and nothing in these classes sets it from a card
        ''' check.
        ''' </summary>
        Private cardApprovedField As Boolean
        
        Private undepFundsField As Boolean
        
        ''' <summary>
        ''' DepositTo is a Boolean, while the account itself is the separate Account string;
        ''' switching either does not change the other.
        ''' </summary>
        Private depositToField As Boolean
        
        Private accountField As String
        
        Private applyExistingCreditsField As Boolean
        
        ''' <summary>
        ''' Apply, TotalToApply, TotalApplied and UnappliedAmount are independent. For example,
        ''' PaymentAmount 100 and TotalApplied 70 do not make UnappliedAmount 30; it stays 0 until a
        ''' caller writes it.
        ''' </summary>
        Private applyField As Double
        
        Private totalToApplyField As Double
        
        Private totalAppliedField As Double
        
        Private unappliedAmountField As Double
        
        Private depositField As Boolean
        
        Private payAmountField As Double
        
        Private receivedField As Boolean
        
        Private clearedField As Boolean
        
        Private postedField As Boolean
        
        Private paymentDetailListField() As PaymentDetailItem
        
        Public Property Reference() As String
            Get
                Return Me.referenceField
            End Get
            Set
                Me.referenceField = value
            End Set
        End Property
        
        Public Property Customer() As String
            Get
                Return Me.customerField
            End Get
            Set
                Me.customerField = value
            End Set
        End Property
        
        Public Property PaymentAmount() As Double
            Get
                Return Me.paymentAmountField
            End Get
            Set
                Me.paymentAmountField = value
            End Set
        End Property
        
        Public Property PaymentDate() As Date
            Get
                Return Me.paymentDateField
            End Get
            Set
                Me.paymentDateField = value
            End Set
        End Property
        
        Public Property PaymentMethod() As String
            Get
                Return Me.paymentMethodField
            End Get
            Set
                Me.paymentMethodField = value
            End Set
        End Property
        
        Public Property Memo() As String
            Get
                Return Me.memoField
            End Get
            Set
                Me.memoField = value
            End Set
        End Property
        
        Public Property CheckNo() As String
            Get
                Return Me.checkNoField
            End Get
            Set
                Me.checkNoField = value
            End Set
        End Property
        
        Public Property CreditCardNo() As String
            Get
                Return Me.creditCardNoField
            End Get
            Set
                Me.creditCardNoField = value
            End Set
        End Property
        
        Public Property CardExpires() As Date
            Get
                Return Me.cardExpiresField
            End Get
            Set
                Me.cardExpiresField = value
            End Set
        End Property
        
        Public Property NameOnCard() As String
            Get
                Return Me.nameOnCardField
            End Get
            Set
                Me.nameOnCardField = value
            End Set
        End Property
        
        Public Property CardZipCode() As String
            Get
                Return Me.cardZipCodeField
            End Get
            Set
                Me.cardZipCodeField = value
            End Set
        End Property
        
        Public Property CardApproved() As Boolean
            Get
                Return Me.cardApprovedField
            End Get
            Set
                Me.cardApprovedField = value
            End Set
        End Property
        
        Public Property UndepFunds() As Boolean
            Get
                Return Me.undepFundsField
            End Get
            Set
                Me.undepFundsField = value
            End Set
        End Property
        
        Public Property DepositTo() As Boolean
            Get
                Return Me.depositToField
            End Get
            Set
                Me.depositToField = value
            End Set
        End Property
        
        Public Property Account() As String
            Get
                Return Me.accountField
            End Get
            Set
                Me.accountField = value
            End Set
        End Property
        
        Public Property ApplyExistingCredits() As Boolean
            Get
                Return Me.applyExistingCreditsField
            End Get
            Set
                Me.applyExistingCreditsField = value
            End Set
        End Property
        
        Public Property Apply() As Double
            Get
                Return Me.applyField
            End Get
            Set
                Me.applyField = value
            End Set
        End Property
        
        Public Property TotalToApply() As Double
            Get
                Return Me.totalToApplyField
            End Get
            Set
                Me.totalToApplyField = value
            End Set
        End Property
        
        Public Property TotalApplied() As Double
            Get
                Return Me.totalAppliedField
            End Get
            Set
                Me.totalAppliedField = value
            End Set
        End Property
        
        Public Property UnappliedAmount() As Double
            Get
                Return Me.unappliedAmountField
            End Get
            Set
                Me.unappliedAmountField = value
            End Set
        End Property
        
        Public Property Deposit() As Boolean
            Get
                Return Me.depositField
            End Get
            Set
                Me.depositField = value
            End Set
        End Property
        
        Public Property PayAmount() As Double
            Get
                Return Me.payAmountField
            End Get
            Set
                Me.payAmountField = value
            End Set
        End Property
        
        Public Property Received() As Boolean
            Get
                Return Me.receivedField
            End Get
            Set
                Me.receivedField = value
            End Set
        End Property
        
        Public Property Cleared() As Boolean
            Get
                Return Me.clearedField
            End Get
            Set
                Me.clearedField = value
            End Set
        End Property
        
        Public Property Posted() As Boolean
            Get
                Return Me.postedField
            End Get
            Set
                Me.postedField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Exposes the stored array directly, so detail edits are shared with any other holder of
        ''' the reference, and a list missing from the XML reads back as Nothing.
        ''' </summary>
        Public Property PaymentDetailList() As PaymentDetailItem()
            Get
                Return Me.paymentDetailListField
            End Get
            Set
                Me.paymentDetailListField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Invoice line that carries its own shipping state: Shipped, ShippedDate and TrackingNumber.
    ''' These can differ per line and from the header's ShipDate and TrackingNumber. ItemWeight is
    ''' not rolled into InvoiceItem.TotalWeight by anything here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class InvoiceDetailItem
        
        Private invoiceNoField As String
        
        Private noField As Integer
        
        Private itemField As String
        
        Private descriptionField As String
        
        Private quantityField As Double
        
        Private rateField As Double
        
        Private amountField As Double
        
        Private itemWeightField As Double
        
        Private shippedField As Boolean
        
        ''' <summary>
        ''' ShippedDate defaults to Date.MinValue whether or not Shipped is True; the flag and the
        ''' date are not kept consistent here.
        ''' </summary>
        Private shippedDateField As Date
        
        Private trackingNumberField As String
        
        Public Property InvoiceNo() As String
            Get
                Return Me.invoiceNoField
            End Get
            Set
                Me.invoiceNoField = value
            End Set
        End Property
        
        Public Property No() As Integer
            Get
                Return Me.noField
            End Get
            Set
                Me.noField = value
            End Set
        End Property
        
        Public Property Item() As String
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
        
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        Public Property Quantity() As Double
            Get
                Return Me.quantityField
            End Get
            Set
                Me.quantityField = value
            End Set
        End Property
        
        Public Property Rate() As Double
            Get
                Return Me.rateField
            End Get
            Set
                Me.rateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Not derived from Quantity and Rate. For example, Quantity 4 at Rate 12.5 keeps Amount at
        ''' 0 until 50 is stored.
        ''' </summary>
        Public Property Amount() As Double
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
        
        Public Property ItemWeight() As Double
            Get
                Return Me.itemWeightField
            End Get
            Set
                Me.itemWeightField = value
            End Set
        End Property
        
        Public Property Shipped() As Boolean
            Get
                Return Me.shippedField
            End Get
            Set
                Me.shippedField = value
            End Set
        End Property
        
        Public Property ShippedDate() As Date
            Get
                Return Me.shippedDateField
            End Get
            Set
                Me.shippedDateField = value
            End Set
        End Property
        
        Public Property TrackingNumber() As String
            Get
                Return Me.trackingNumberField
            End Get
            Set
                Me.trackingNumberField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Invoice header whose InvoiceDetailList holds its lines. Charge, tax, weight and total fields
    ''' are stored independently and never recomputed from the lines. Apply, Paid and Posted are
    ''' separate flags, and PayAmount and PaymentAmount are separate Doubles, with no rule among
    ''' them enforced here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class InvoiceItem
        
        Private invoiceNoField As String
        
        Private invoiceDateField As Date
        
        Private customerField As String
        
        Private shipToIDField As String
        
        Private invoiceClassField As String
        
        Private memoField As String
        
        Private termField As String
        
        ''' <summary>
        ''' Unlike InvoiceDate and ShipDate, DueDate is a String, so whatever text the caller sets
        ''' is sent unparsed. A conversion such as CDate(DueDate) throws InvalidCastException when
        ''' the text is not a date.
        ''' </summary>
        Private dueDateField As String
        
        Private shipViaField As String
        
        Private shipDateField As Date
        
        Private pOIDField As String
        
        Private customerMessageField As String
        
        Private trackingNumberField As String
        
        Private handlingField As Double
        
        Private freightField As Double
        
        Private discountField As Double
        
        ''' <summary>
        ''' Text like CreditItem.SalesTax, kept apart from the numeric Tax and TaxTotal fields.
        ''' </summary>
        Private salesTaxField As String
        
        Private taxField As Double
        
        Private taxTotalField As Double
        
        Private totalField As Double
        
        ''' <summary>
        ''' Not summed from the lines' ItemWeight. For example, two lines weighing 1.5 each leave
        ''' TotalWeight at 0 until 3 is stored.
        ''' </summary>
        Private totalWeightField As Double
        
        Private shippingChargeField As Double
        
        Private applyField As Boolean
        
        ''' <summary>
        ''' Paid is not set from PayAmount or PaymentAmount; an invoice with both at its full total
        ''' still reads False until marked.
        ''' </summary>
        Private paidField As Boolean
        
        Private payAmountField As Double
        
        Private postedField As Boolean
        
        Private subtotalField As Double
        
        Private invoiceDetailListField() As InvoiceDetailItem
        
        ''' <summary>
        ''' Declared after the detail array, so XmlSerializer writes this element after
        ''' InvoiceDetailList. Moving the declaration moves the element in the output.
        ''' </summary>
        Private paymentAmountField As Double
        
        Public Property InvoiceNo() As String
            Get
                Return Me.invoiceNoField
            End Get
            Set
                Me.invoiceNoField = value
            End Set
        End Property
        
        Public Property InvoiceDate() As Date
            Get
                Return Me.invoiceDateField
            End Get
            Set
                Me.invoiceDateField = value
            End Set
        End Property
        
        Public Property Customer() As String
            Get
                Return Me.customerField
            End Get
            Set
                Me.customerField = value
            End Set
        End Property
        
        Public Property ShipToID() As String
            Get
                Return Me.shipToIDField
            End Get
            Set
                Me.shipToIDField = value
            End Set
        End Property
        
        Public Property InvoiceClass() As String
            Get
                Return Me.invoiceClassField
            End Get
            Set
                Me.invoiceClassField = value
            End Set
        End Property
        
        Public Property Memo() As String
            Get
                Return Me.memoField
            End Get
            Set
                Me.memoField = value
            End Set
        End Property
        
        Public Property Term() As String
            Get
                Return Me.termField
            End Get
            Set
                Me.termField = value
            End Set
        End Property
        
        Public Property DueDate() As String
            Get
                Return Me.dueDateField
            End Get
            Set
                Me.dueDateField = value
            End Set
        End Property
        
        Public Property ShipVia() As String
            Get
                Return Me.shipViaField
            End Get
            Set
                Me.shipViaField = value
            End Set
        End Property
        
        Public Property ShipDate() As Date
            Get
                Return Me.shipDateField
            End Get
            Set
                Me.shipDateField = value
            End Set
        End Property
        
        Public Property POID() As String
            Get
                Return Me.pOIDField
            End Get
            Set
                Me.pOIDField = value
            End Set
        End Property
        
        Public Property CustomerMessage() As String
            Get
                Return Me.customerMessageField
            End Get
            Set
                Me.customerMessageField = value
            End Set
        End Property
        
        Public Property TrackingNumber() As String
            Get
                Return Me.trackingNumberField
            End Get
            Set
                Me.trackingNumberField = value
            End Set
        End Property
        
        Public Property Handling() As Double
            Get
                Return Me.handlingField
            End Get
            Set
                Me.handlingField = value
            End Set
        End Property
        
        Public Property Freight() As Double
            Get
                Return Me.freightField
            End Get
            Set
                Me.freightField = value
            End Set
        End Property
        
        Public Property Discount() As Double
            Get
                Return Me.discountField
            End Get
            Set
                Me.discountField = value
            End Set
        End Property
        
        Public Property SalesTax() As String
            Get
                Return Me.salesTaxField
            End Get
            Set
                Me.salesTaxField = value
            End Set
        End Property
        
        Public Property Tax() As Double
            Get
                Return Me.taxField
            End Get
            Set
                Me.taxField = value
            End Set
        End Property
        
        Public Property TaxTotal() As Double
            Get
                Return Me.taxTotalField
            End Get
            Set
                Me.taxTotalField = value
            End Set
        End Property
        
        Public Property Total() As Double
            Get
                Return Me.totalField
            End Get
            Set
                Me.totalField = value
            End Set
        End Property
        
        Public Property TotalWeight() As Double
            Get
                Return Me.totalWeightField
            End Get
            Set
                Me.totalWeightField = value
            End Set
        End Property
        
        Public Property ShippingCharge() As Double
            Get
                Return Me.shippingChargeField
            End Get
            Set
                Me.shippingChargeField = value
            End Set
        End Property
        
        Public Property Apply() As Boolean
            Get
                Return Me.applyField
            End Get
            Set
                Me.applyField = value
            End Set
        End Property
        
        Public Property Paid() As Boolean
            Get
                Return Me.paidField
            End Get
            Set
                Me.paidField = value
            End Set
        End Property
        
        ''' <summary>
        ''' PayAmount and PaymentAmount do not update each other, and neither updates Paid; callers
        ''' keep any relation between them.
        ''' </summary>
        Public Property PayAmount() As Double
            Get
                Return Me.payAmountField
            End Get
            Set
                Me.payAmountField = value
            End Set
        End Property
        
        Public Property Posted() As Boolean
            Get
                Return Me.postedField
            End Get
            Set
                Me.postedField = value
            End Set
        End Property
        
        Public Property Subtotal() As Double
            Get
                Return Me.subtotalField
            End Get
            Set
                Me.subtotalField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the stored array itself, so edits made through it change this invoice's lines.
        ''' An invoice read from XML without this element has Nothing here, not an empty array.
        ''' </summary>
        Public Property InvoiceDetailList() As InvoiceDetailItem()
            Get
                Return Me.invoiceDetailListField
            End Get
            Set
                Me.invoiceDetailListField = value
            End Set
        End Property
        
        Public Property PaymentAmount() As Double
            Get
                Return Me.paymentAmountField
            End Get
            Set
                Me.paymentAmountField = value
            End Set
        End Property
    End Class
    
End Namespace
