Option Strict On
Option Explicit On


Namespace MelvatoOnlineWebService
    
    ''' <summary>
    ''' Each class below is a plain message record for XmlSerializer. Every public read/write
    ''' property becomes a child element named exactly like the property, written in declaration
    ''' order. The class name is the XML type name because XmlType sets no TypeName, and the XmlType
    ''' namespace has to match the service's. Renaming a class or property, or reordering
    ''' properties, changes the wire format, so change them only together with the service contract.
    ''' Edits here are also lost when the web reference is updated.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class BankReconcilationItem
        
        ''' <summary>
        ''' Reference defaults to Nothing. XmlSerializer writes no element for a Nothing string,
        ''' while an empty string produces an empty element. A receiver can therefore tell "not set"
        ''' from "set to blank" only by whether the element is there. This holds for every String
        ''' property in this file, because none of them carries an attribute that changes it.
        ''' </summary>
        Private referenceField As String
        
        ''' <summary>
        ''' Date is a value type, so RecDate is always written. A record that never sets it sends
        ''' Date.MinValue (1/1/0001 00:00:00) instead of leaving the element out. The value's Kind
        ''' decides whether a time zone offset is written. The same holds for every Date property
        ''' below.
        ''' </summary>
        Private recDateField As Date
        
        ''' <summary>
        ''' RecType is free text. Nothing limits it to a fixed set of values or normalizes its case,
        ''' so any string, Nothing included, is sent as is.
        ''' </summary>
        Private recTypeField As String
        
        ''' <summary>
        ''' Amount is a Double, so decimal amounts are binary approximations: 0.1 + 0.2 gives
        ''' 0.30000000000000004. Round or use a tolerance before comparing totals. Because Double
        ''' cannot be Nothing, an unset amount is sent as 0 and cannot be told apart from a real
        ''' zero.
        ''' </summary>
        Private amountField As Double
        
        ''' <summary>
        ''' Checked starts as False and is always serialized, so an unset flag goes out as an
        ''' explicit false rather than being omitted.
        ''' </summary>
        Private checkedField As Boolean
        
        ''' <summary>
        ''' Every property in this file is a plain pass-through. The getter returns the backing
        ''' field, and the setter stores the value with no check, trimming or conversion. Any
        ''' validation has to be done before a value is assigned.
        ''' </summary>
        Public Property Reference() As String
            Get
                Return Me.referenceField
            End Get
            Set
                Me.referenceField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The whole DateTime, time of day included, is written as an xs:dateTime value. A date
        ''' entered without a time carries 00:00:00, so comparing two RecDate values also compares
        ''' their times.
        ''' </summary>
        Public Property RecDate() As Date
            Get
                Return Me.recDateField
            End Get
            Set
                Me.recDateField = value
            End Set
        End Property
        
        Public Property RecType() As String
            Get
                Return Me.recTypeField
            End Get
            Set
                Me.recTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer writes a Double in round-trip form, so the value read back equals the
        ''' value sent. The setter accepts NaN and the infinities, which are written as NaN and INF
        ''' rather than rejected.
        ''' </summary>
        Public Property Amount() As Double
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
        
        ''' <summary>
        ''' When reading, XmlSerializer accepts true, false, 1 or 0 for a Boolean element. Any other
        ''' text makes the whole record fail to deserialize, rather than leaving Checked as False.
        ''' </summary>
        Public Property Checked() As Boolean
            Get
                Return Me.checkedField
            End Get
            Set
                Me.checkedField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The five attributes on this class match those on every class in this file. GeneratedCode
    ''' only labels the type. Serializable lets runtime serializers copy the private fields, so
    ''' renaming a field changes that format. DebuggerStepThrough makes the debugger step over the
    ''' accessors. DesignerCategory("code") makes Visual Studio open the file as code rather than in
    ''' a component designer. Only XmlType affects the XML. This class is one adjustment line, and
    ''' AdjustmentItem.AdjustmentDetailList is the member here that holds such lines.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class AdjustmentDetailItem
        
        ''' <summary>
        ''' A detail's Reference is independent of the parent AdjustmentItem.Reference. Nothing here
        ''' ties a detail to its parent, so set it on every line.
        ''' </summary>
        Private referenceField As String
        
        ''' <summary>
        ''' Item is a plain String name. No lookup against an item record is made, so a misspelled
        ''' or unknown item is sent unchanged.
        ''' </summary>
        Private itemField As String
        
        ''' <summary>
        ''' Description is free text kept apart from Item. Setting one never fills the other.
        ''' </summary>
        Private descriptionField As String
        
        ''' <summary>
        ''' Quantities are Doubles, so fractional quantities such as 2.5 are accepted, and nothing
        ''' rejects a negative quantity.
        ''' </summary>
        Private currentQtyField As Double
        
        ''' <summary>
        ''' CurrentValue and NewValue are money amounts held as Doubles, with the same rounding
        ''' behavior as the other Double amounts in this file.
        ''' </summary>
        Private currentValueField As Double
        
        ''' <summary>
        ''' NewQty is independent of CurrentQty. Assigning it leaves CurrentQty and QtyDifference
        ''' exactly as they were.
        ''' </summary>
        Private newQtyField As Double
        
        Private newValueField As Double
        
        ''' <summary>
        ''' QtyDifference and ValueDifference are stored, not computed. Setting CurrentQty, NewQty,
        ''' CurrentValue or NewValue never updates them, so whoever fills the record keeps all six
        ''' consistent.
        ''' </summary>
        Private qtyDifferenceField As Double
        
        ''' <summary>
        ''' Example: with CurrentValue 40 and NewValue 55, ValueDifference still reads 0 until some
        ''' value is assigned to it, because no accessor looks at the other fields.
        ''' </summary>
        Private valueDifferenceField As Double
        
        Public Property Reference() As String
            Get
                Return Me.referenceField
            End Get
            Set
                Me.referenceField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Item is written as an element named Item in this class's namespace. Element names are
        ''' scoped to their parent type, so it does not clash with Item elsewhere.
        ''' </summary>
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
        
        Public Property CurrentQty() As Double
            Get
                Return Me.currentQtyField
            End Get
            Set
                Me.currentQtyField = value
            End Set
        End Property
        
        Public Property CurrentValue() As Double
            Get
                Return Me.currentValueField
            End Get
            Set
                Me.currentValueField = value
            End Set
        End Property
        
        Public Property NewQty() As Double
            Get
                Return Me.newQtyField
            End Get
            Set
                Me.newQtyField = value
            End Set
        End Property
        
        Public Property NewValue() As Double
            Get
                Return Me.newValueField
            End Get
            Set
                Me.newValueField = value
            End Set
        End Property
        
        Public Property QtyDifference() As Double
            Get
                Return Me.qtyDifferenceField
            End Get
            Set
                Me.qtyDifferenceField = value
            End Set
        End Property
        
        Public Property ValueDifference() As Double
            Get
                Return Me.valueDifferenceField
            End Get
            Set
                Me.valueDifferenceField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' An adjustment header with its date, adjustment account, customer, memo, stored total and
    ''' Posted flag, plus the lines in AdjustmentDetailList. Header and lines make one XML element
    ''' tree, so serializing the header also writes every line, and deserializing it rebuilds them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class AdjustmentItem
        
        ''' <summary>
        ''' The header's Reference is written before AdjDate. Its element position follows
        ''' declaration order, like every other member.
        ''' </summary>
        Private referenceField As String
        
        ''' <summary>
        ''' AdjDate is the only date the adjustment carries, because AdjustmentDetailItem has no
        ''' date field.
        ''' </summary>
        Private adjDateField As Date
        
        ''' <summary>
        ''' The adjustment account is named by a String. Nothing here checks that it names an
        ''' existing account.
        ''' </summary>
        Private adjustmentAccountField As String
        
        ''' <summary>
        ''' Customer is an optional name string. Left as Nothing, the element is omitted from the
        ''' XML.
        ''' </summary>
        Private customerField As String
        
        ''' <summary>
        ''' Memo belongs to the header only. The detail lines carry Description instead and have no
        ''' Memo.
        ''' </summary>
        Private memoField As String
        
        ''' <summary>
        ''' TotalValue is not summed from AdjustmentDetailList. It is sent as set, even if it
        ''' differs from the sum of the detail lines.
        ''' </summary>
        Private totalValueField As Double
        
        ''' <summary>
        ''' Posted is only a stored flag. Setting it to True posts nothing, and nothing in this
        ''' class blocks edits to a record whose flag is True.
        ''' </summary>
        Private postedField As Boolean
        
        ''' <summary>
        ''' With no XmlArray attribute, the list is written as an AdjustmentDetailList element
        ''' holding one AdjustmentDetailItem element per entry. Nothing omits the element, and a
        ''' missing element reads back as Nothing. A zero-length array writes an empty wrapper and
        ''' reads back as an empty array. Check for Nothing before looping.
        ''' </summary>
        Private adjustmentDetailListField As AdjustmentDetailItem()
        
        Public Property Reference() As String
            Get
                Return Me.referenceField
            End Get
            Set
                Me.referenceField = value
            End Set
        End Property
        
        Public Property AdjDate() As Date
            Get
                Return Me.adjDateField
            End Get
            Set
                Me.adjDateField = value
            End Set
        End Property
        
        Public Property AdjustmentAccount() As String
            Get
                Return Me.adjustmentAccountField
            End Get
            Set
                Me.adjustmentAccountField = value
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
        
        Public Property Memo() As String
            Get
                Return Me.memoField
            End Get
            Set
                Me.memoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Example: for two lines whose values are meant to total 10 and 15, TotalValue still reads
        ''' 0 until 25 is assigned explicitly. Adding Doubles such as 0.1 and 0.2 gives
        ''' 0.30000000000000004, so round the sum before assigning it.
        ''' </summary>
        Public Property TotalValue() As Double
            Get
                Return Me.totalValueField
            End Get
            Set
                Me.totalValueField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Posted is a Boolean, so it is always present in the XML, as false when never set.
        ''' </summary>
        Public Property Posted() As Boolean
            Get
                Return Me.postedField
            End Get
            Set
                Me.postedField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter returns the stored array itself, not a copy, so changing an element through
        ''' it changes this record. Arrays cannot grow, so adding a line means assigning a new
        ''' array.
        ''' </summary>
        Public Property AdjustmentDetailList() As AdjustmentDetailItem()
            Get
                Return Me.adjustmentDetailListField
            End Get
            Set
                Me.adjustmentDetailListField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A flat transfer record pairing FromAccount and ToAccount with an Amount, a TransferDate, a
    ''' Memo and a Posted flag. It has no line array, so the whole transfer is one element with
    ''' seven children in declaration order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class TransferItem
        
        ''' <summary>
        ''' Reference is a String, so leading zeros and letters in a reference survive serialization
        ''' unchanged.
        ''' </summary>
        Private referenceField As String
        
        ''' <summary>
        ''' FromAccount names the source account as a string, with no lookup or existence check.
        ''' </summary>
        Private fromAccountField As String
        
        ''' <summary>
        ''' FromAccount and ToAccount are not compared here. The same account in both is accepted
        ''' and sent as is.
        ''' </summary>
        Private toAccountField As String
        
        ''' <summary>
        ''' TransferDate is the only date on the transfer, and it is unrelated to any other record's
        ''' dates.
        ''' </summary>
        Private transferDateField As Date
        
        ''' <summary>
        ''' Amount's sign is not checked. A negative amount is sent as is, and the two accounts are
        ''' not swapped.
        ''' </summary>
        Private amountField As Double
        
        ''' <summary>
        ''' Memo is optional text that is omitted from the XML when Nothing.
        ''' </summary>
        Private memoField As String
        
        ''' <summary>
        ''' Posted defaults to False, so a new transfer goes out explicitly marked as not posted.
        ''' </summary>
        Private postedField As Boolean
        
        Public Property Reference() As String
            Get
                Return Me.referenceField
            End Get
            Set
                Me.referenceField = value
            End Set
        End Property
        
        Public Property FromAccount() As String
            Get
                Return Me.fromAccountField
            End Get
            Set
                Me.fromAccountField = value
            End Set
        End Property
        
        Public Property ToAccount() As String
            Get
                Return Me.toAccountField
            End Get
            Set
                Me.toAccountField = value
            End Set
        End Property
        
        Public Property TransferDate() As Date
            Get
                Return Me.transferDateField
            End Get
            Set
                Me.transferDateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter returns the stored Double exactly as it was set. No rounding to cents happens
        ''' on the way out.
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
        
        Public Property Posted() As Boolean
            Get
                Return Me.postedField
            End Get
            Set
                Me.postedField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One journal entry line, held in JournalEntryItem.JournalEntryDetailList. Each line names one
    ''' Account and carries both a Debit and a Credit amount.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class JournalEntryDetailItem
        
        ''' <summary>
        ''' EntryNo on a detail line is separate from JournalEntryItem.EntryNo, and nothing here
        ''' keeps the two equal.
        ''' </summary>
        Private entryNoField As String
        
        ''' <summary>
        ''' No is an Integer and is always written. An unnumbered line goes out as 0, so lines that
        ''' never set it all share that number.
        ''' </summary>
        Private noField As Integer
        
        ''' <summary>
        ''' Account is the account name string for this line. It is not validated here.
        ''' </summary>
        Private accountField As String
        
        ''' <summary>
        ''' Debit and Credit are both kept on every line. Nothing in these classes limits a line to
        ''' one side or checks that total debits equal total credits across JournalEntryDetailList.
        ''' For example, lines of Debit 100 and Credit 60 are sent unchanged.
        ''' </summary>
        Private debitField As Double
        
        ''' <summary>
        ''' A two-line entry of Debit 100 against Credit 99.99 is sent unchanged. Any balance check
        ''' has to total the Double values and compare them within a small tolerance, not with exact
        ''' equality.
        ''' </summary>
        Private creditField As Double
        
        ''' <summary>
        ''' Each line has its own Memo. JournalEntryItem has no Memo field at all, so line memos are
        ''' the only text the entry carries.
        ''' </summary>
        Private memoField As String
        
        Public Property EntryNo() As String
            Get
                Return Me.entryNoField
            End Get
            Set
                Me.entryNoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' No has to fit an Int32 when read back. An incoming value outside −2,147,483,648 to
        ''' 2,147,483,647, or one with a fraction, makes deserialization fail. Lines are written in
        ''' array order, not sorted by No.
        ''' </summary>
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
        ''' Debit and Credit both default to 0. A line that sets only Debit still sends Credit as an
        ''' explicit 0.
        ''' </summary>
        Public Property Debit() As Double
            Get
                Return Me.debitField
            End Get
            Set
                Me.debitField = value
            End Set
        End Property
        
        Public Property Credit() As Double
            Get
                Return Me.creditField
            End Get
            Set
                Me.creditField = value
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
    End Class
    
    ''' <summary>
    ''' A journal entry header with EntryNo, EntryDate, TrType, TrID and Posted, and its lines in
    ''' JournalEntryDetailList. Header and lines are serialized and deserialized together as one
    ''' element tree.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class JournalEntryItem
        
        ''' <summary>
        ''' EntryNo is a String, so a value such as 0012 keeps its leading zeros on the wire.
        ''' </summary>
        Private entryNoField As String
        
        ''' <summary>
        ''' EntryDate applies to the whole entry, because the detail lines carry no date.
        ''' </summary>
        Private entryDateField As Date
        
        ''' <summary>
        ''' TrType is an Integer here but a String in MemorizedTransactionItem. Moving a value
        ''' between the two needs an explicit conversion under Option Strict On, and the two
        ''' elements have different XML types.
        ''' </summary>
        Private trTypeField As Integer
        
        ''' <summary>
        ''' TrID is a String while TrType is an Integer. They are separate values with nothing
        ''' linking them.
        ''' </summary>
        Private trIDField As String
        
        ''' <summary>
        ''' Posted is stored only. It changes nothing about how the entry or its lines are
        ''' serialized.
        ''' </summary>
        Private postedField As Boolean
        
        ''' <summary>
        ''' Same array rules as AdjustmentDetailList: Nothing omits the element, a missing element
        ''' reads back as Nothing, and the getter hands out the stored array.
        ''' </summary>
        Private journalEntryDetailListField As JournalEntryDetailItem()
        
        Public Property EntryNo() As String
            Get
                Return Me.entryNoField
            End Get
            Set
                Me.entryNoField = value
            End Set
        End Property
        
        Public Property EntryDate() As Date
            Get
                Return Me.entryDateField
            End Get
            Set
                Me.entryDateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' TrType is written as an xs:int. An incoming value that is not a whole number in Int32
        ''' range fails deserialization of the whole entry.
        ''' </summary>
        Public Property TrType() As Integer
            Get
                Return Me.trTypeField
            End Get
            Set
                Me.trTypeField = value
            End Set
        End Property
        
        Public Property TrID() As String
            Get
                Return Me.trIDField
            End Get
            Set
                Me.trIDField = value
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
        ''' The setter stores the array reference it is given and keeps no copy. If the caller later
        ''' changes an element of that array, the change shows up in this entry too.
        ''' </summary>
        Public Property JournalEntryDetailList() As JournalEntryDetailItem()
            Get
                Return Me.journalEntryDetailListField
            End Get
            Set
                Me.journalEntryDetailListField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One time record naming an Employee, a Project, a ServiceItem and a ClassItem, each as a
    ''' plain string, plus a StartDate, a Duration and a Memo. It holds no nested records, so it
    ''' serializes as one flat element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class TimeTrackItem
        
        ''' <summary>
        ''' Reference identifies the time record as free text. Nothing here keeps references unique.
        ''' </summary>
        Private referenceField As String
        
        ''' <summary>
        ''' Project is a plain String here. Nothing links it to a ProjectItem record.
        ''' </summary>
        Private projectField As String
        
        ''' <summary>
        ''' Employee is a name string, with no check that the employee exists.
        ''' </summary>
        Private employeeField As String
        
        ''' <summary>
        ''' StartDate is the only date, and there is no end time. Duration alone carries the length.
        ''' </summary>
        Private startDateField As Date
        
        Private serviceItemField As String
        
        ''' <summary>
        ''' This property shares its name with the ClassItem class, but it holds a String, not a
        ''' ClassItem record.
        ''' </summary>
        Private classItemField As String
        
        ''' <summary>
        ''' Duration is a Double with no unit fixed here. A value such as 1.5 is sent as 1.5 with no
        ''' conversion, and negative values are not rejected.
        ''' </summary>
        Private durationField As Double
        
        ''' <summary>
        ''' Memo is optional and is omitted from the XML when Nothing.
        ''' </summary>
        Private memoField As String
        
        Public Property Reference() As String
            Get
                Return Me.referenceField
            End Get
            Set
                Me.referenceField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Project here is an element of TimeTrackItem. ProjectItem also has an element named
        ''' Project, but the two sit under different parent types and do not interfere.
        ''' </summary>
        Public Property Project() As String
            Get
                Return Me.projectField
            End Get
            Set
                Me.projectField = value
            End Set
        End Property
        
        Public Property Employee() As String
            Get
                Return Me.employeeField
            End Get
            Set
                Me.employeeField = value
            End Set
        End Property
        
        Public Property StartDate() As Date
            Get
                Return Me.startDateField
            End Get
            Set
                Me.startDateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This property shares its name with the ServiceItem class, but it holds a String, not a
        ''' ServiceItem record.
        ''' </summary>
        Public Property ServiceItem() As String
            Get
                Return Me.serviceItemField
            End Get
            Set
                Me.serviceItemField = value
            End Set
        End Property
        
        Public Property ClassItem() As String
            Get
                Return Me.classItemField
            End Get
            Set
                Me.classItemField = value
            End Set
        End Property
        
        Public Property Duration() As Double
            Get
                Return Me.durationField
            End Get
            Set
                Me.durationField = value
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
    End Class
    
    ''' <summary>
    ''' A flat record of three strings: Name, TrType and TransID. Each string is omitted from the
    ''' XML when Nothing. TransID is spelled differently from JournalEntryItem.TrID, so they are
    ''' distinct element names.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class MemorizedTransactionItem
        
        ''' <summary>
        ''' Name is free text, and nothing here makes names unique among records of this type.
        ''' </summary>
        Private nameField As String
        
        ''' <summary>
        ''' Because this TrType is a String, leaving it unset omits the element entirely.
        ''' JournalEntryItem.TrType, by contrast, is always sent, as 0 when unset.
        ''' </summary>
        Private trTypeField As String
        
        ''' <summary>
        ''' TransID is a String, so it can hold any text, including values that are not numbers.
        ''' </summary>
        Private transIDField As String
        
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        Public Property TrType() As String
            Get
                Return Me.trTypeField
            End Get
            Set
                Me.trTypeField = value
            End Set
        End Property
        
        Public Property TransID() As String
            Get
                Return Me.transIDField
            End Get
            Set
                Me.transIDField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A setup record for a shipping method: its name in ShippingMethod, an AccountNumber string
    ''' and the MethodIsInactive flag.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ShippingMethodItem
        
        ''' <summary>
        ''' The method's name is held in a property named ShippingMethod, so the child element
        ''' repeats the type's stem rather than using Name.
        ''' </summary>
        Private shippingMethodField As String
        
        ''' <summary>
        ''' AccountNumber is a String, so leading zeros and non-digit characters survive
        ''' serialization.
        ''' </summary>
        Private accountNumberField As String
        
        ''' <summary>
        ''' Inactive flags start as False, so a newly built record is active unless the flag is set.
        ''' The same applies to every *IsInactive and Inactive flag below.
        ''' </summary>
        Private methodIsInactiveField As Boolean
        
        Public Property ShippingMethod() As String
            Get
                Return Me.shippingMethodField
            End Get
            Set
                Me.shippingMethodField = value
            End Set
        End Property
        
        Public Property AccountNumber() As String
            Get
                Return Me.accountNumberField
            End Get
            Set
                Me.accountNumberField = value
            End Set
        End Property
        
        Public Property MethodIsInactive() As Boolean
            Get
                Return Me.methodIsInactiveField
            End Get
            Set
                Me.methodIsInactiveField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A setup record for a payment method: its name, an ExternalAccess flag and an inactive flag.
    ''' Both flags are always written.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class PaymentMethodItem
        
        ''' <summary>
        ''' PaymentMethod holds the method's name. It is not checked for blanks or duplicates.
        ''' </summary>
        Private paymentMethodField As String
        
        ''' <summary>
        ''' ExternalAccess is a plain flag that defaults to False, and nothing in this class acts on
        ''' it.
        ''' </summary>
        Private externalAccessField As Boolean
        
        ''' <summary>
        ''' MethodIsInactive has the same element name as in ShippingMethodItem. It is scoped to
        ''' each parent type, so each record keeps its own value.
        ''' </summary>
        Private methodIsInactiveField As Boolean
        
        Public Property PaymentMethod() As String
            Get
                Return Me.paymentMethodField
            End Get
            Set
                Me.paymentMethodField = value
            End Set
        End Property
        
        Public Property ExternalAccess() As Boolean
            Get
                Return Me.externalAccessField
            End Get
            Set
                Me.externalAccessField = value
            End Set
        End Property
        
        Public Property MethodIsInactive() As Boolean
            Get
                Return Me.methodIsInactiveField
            End Get
            Set
                Me.methodIsInactiveField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A setup record holding one Message string and a MessageIsInactive flag.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class CustomerMessageItem
        
        ''' <summary>
        ''' Message is the record's only text. A Nothing message leaves the element out, so the
        ''' record then carries only its flag.
        ''' </summary>
        Private messageField As String
        
        Private messageIsInactiveField As Boolean
        
        Public Property Message() As String
            Get
                Return Me.messageField
            End Get
            Set
                Me.messageField = value
            End Set
        End Property
        
        Public Property MessageIsInactive() As Boolean
            Get
                Return Me.messageIsInactiveField
            End Get
            Set
                Me.messageIsInactiveField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A setup record for a class entry with a Name and an optional parent. The parent is given in
    ''' SubitemOf as a name string, not as a nested ClassItem.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ClassItem
        
        ''' <summary>
        ''' Subitem and SubitemOf are independent. Nothing clears SubitemOf when Subitem is False or
        ''' requires it when Subitem is True. The same holds in ServiceItem and NonStockItem.
        ''' </summary>
        Private subitemField As Boolean
        
        ''' <summary>
        ''' SubitemOf refers to a parent by name only. Renaming the parent does not update the
        ''' children that name it, and a record naming itself or forming a cycle is not detected
        ''' here.
        ''' </summary>
        Private subitemOfField As String
        
        ''' <summary>
        ''' Name is the class entry's own name. It is the value another record's SubitemOf would
        ''' have to match as text.
        ''' </summary>
        Private nameField As String
        
        ''' <summary>
        ''' ClassIsInactive does not affect subitems. Each record's flag is set and sent on its own.
        ''' </summary>
        Private classIsInactiveField As Boolean
        
        Public Property Subitem() As Boolean
            Get
                Return Me.subitemField
            End Get
            Set
                Me.subitemField = value
            End Set
        End Property
        
        Public Property SubitemOf() As String
            Get
                Return Me.subitemOfField
            End Get
            Set
                Me.subitemOfField = value
            End Set
        End Property
        
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        Public Property ClassIsInactive() As Boolean
            Get
                Return Me.classIsInactiveField
            End Get
            Set
                Me.classIsInactiveField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A setup record for a project: its name in Project, a description, customer, manager, start
    ''' and end dates, and an inactive flag, written as seven child elements in declaration order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ProjectItem
        
        ''' <summary>
        ''' The project's name is held in a property named Project, so the element is Project rather
        ''' than Name.
        ''' </summary>
        Private projectField As String
        
        Private descriptionField As String
        
        ''' <summary>
        ''' StartDate and EndDate are separate Date values. If both are left unset, they are equal,
        ''' at Date.MinValue.
        ''' </summary>
        Private startDateField As Date
        
        ''' <summary>
        ''' Customer is a name string, with no link to any other record type here.
        ''' </summary>
        Private customerField As String
        
        ''' <summary>
        ''' ProjectManager is free text. It is not tied to VendorItem, TimeTrackItem.Employee or any
        ''' other record.
        ''' </summary>
        Private projectManagerField As String
        
        ''' <summary>
        ''' EndDate cannot be Nothing. A project with no end date is sent with Date.MinValue unless
        ''' the caller sets something else, and that value is earlier than any StartDate. Nothing
        ''' here checks that EndDate is on or after StartDate.
        ''' </summary>
        Private endDateField As Date
        
        ''' <summary>
        ''' ProjectIsInactive is independent of EndDate. A project whose EndDate has passed is still
        ''' sent as active unless this flag is set.
        ''' </summary>
        Private projectIsInactiveField As Boolean
        
        Public Property Project() As String
            Get
                Return Me.projectField
            End Get
            Set
                Me.projectField = value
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
        
        Public Property StartDate() As Date
            Get
                Return Me.startDateField
            End Get
            Set
                Me.startDateField = value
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
        
        Public Property ProjectManager() As String
            Get
                Return Me.projectManagerField
            End Get
            Set
                Me.projectManagerField = value
            End Set
        End Property
        
        Public Property EndDate() As Date
            Get
                Return Me.endDateField
            End Get
            Set
                Me.endDateField = value
            End Set
        End Property
        
        Public Property ProjectIsInactive() As Boolean
            Get
                Return Me.projectIsInactiveField
            End Get
            Set
                Me.projectIsInactiveField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Groups several TaxItem records under one TaxGroupId, together with a group name, an inactive
    ''' flag and a stored TotalPercent. The member taxes travel inside the group element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class TaxGroupItem
        
        ''' <summary>
        ''' TaxGroupId and TaxItem.TaxID are Strings in separate types. Nothing prevents a group and
        ''' a tax from sharing the same id.
        ''' </summary>
        Private taxGroupIdField As String
        
        ''' <summary>
        ''' TaxGroupName is separate from TaxGroupId. Setting one never fills the other.
        ''' </summary>
        Private taxGroupNameField As String
        
        ''' <summary>
        ''' GroupIsInactive and each member's TaxIsInactive are separate values. Marking the group
        ''' inactive leaves its members' flags unchanged.
        ''' </summary>
        Private groupIsInactiveField As Boolean
        
        ''' <summary>
        ''' TotalPercent is stored, not derived from GroupDetails. A group whose details have
        ''' Percent 5 and 2.5 still sends 0 unless TotalPercent is set to 7.5.
        ''' </summary>
        Private totalPercentField As Double
        
        ''' <summary>
        ''' GroupDetails reuses TaxItem, so each member carries its own Account and TaxIsInactive.
        ''' On the wire it is a GroupDetails element holding TaxItem elements, with the same Nothing
        ''' and empty rules as the other arrays.
        ''' </summary>
        Private groupDetailsField As TaxItem()
        
        Public Property TaxGroupId() As String
            Get
                Return Me.taxGroupIdField
            End Get
            Set
                Me.taxGroupIdField = value
            End Set
        End Property
        
        Public Property TaxGroupName() As String
            Get
                Return Me.taxGroupNameField
            End Get
            Set
                Me.taxGroupNameField = value
            End Set
        End Property
        
        Public Property GroupIsInactive() As Boolean
            Get
                Return Me.groupIsInactiveField
            End Get
            Set
                Me.groupIsInactiveField = value
            End Set
        End Property
        
        Public Property TotalPercent() As Double
            Get
                Return Me.totalPercentField
            End Get
            Set
                Me.totalPercentField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The same TaxItem instance can be placed in more than one group's array. Because the
        ''' setter stores the reference, a change to that TaxItem then shows in every group that
        ''' holds it.
        ''' </summary>
        Public Property GroupDetails() As TaxItem()
            Get
                Return Me.groupDetailsField
            End Get
            Set
                Me.groupDetailsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A single tax rate with its id, description, Percent, posting Account and inactive flag. It
    ''' is serialized the same way whether it stands alone or sits inside TaxGroupItem.GroupDetails.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class TaxItem
        
        ''' <summary>
        ''' This property is spelled TaxID with a capital D. XML names are case-sensitive, so
        ''' VendorItem's TaxId element is a different name.
        ''' </summary>
        Private taxIDField As String
        
        ''' <summary>
        ''' Description is free text, omitted from the XML when Nothing.
        ''' </summary>
        Private descriptionField As String
        
        ''' <summary>
        ''' Nothing in this class fixes the scale of Percent, so 5 and 0.05 are both accepted as is.
        ''' TotalPercent in a group has to use the same scale as its members.
        ''' </summary>
        Private percentField As Double
        
        ''' <summary>
        ''' Account names where the tax is posted, as a string with no existence check.
        ''' </summary>
        Private accountField As String
        
        ''' <summary>
        ''' TaxIsInactive defaults to False, so a member copied into a group stays active unless
        ''' set.
        ''' </summary>
        Private taxIsInactiveField As Boolean
        
        Public Property TaxID() As String
            Get
                Return Me.taxIDField
            End Get
            Set
                Me.taxIDField = value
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
        
        Public Property Percent() As Double
            Get
                Return Me.percentField
            End Get
            Set
                Me.percentField = value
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
        
        Public Property TaxIsInactive() As Boolean
            Get
                Return Me.taxIsInactiveField
            End Get
            Set
                Me.taxIsInactiveField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A setup record for a service, priced by Rate and optionally nested under another item
    ''' through Subitem and SubitemOf. It has ten child elements in declaration order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ServiceItem
        
        ''' <summary>
        ''' ItemName is the name a child's SubitemOf would have to match as text.
        ''' </summary>
        Private itemNameField As String
        
        ''' <summary>
        ''' ItemType is an Integer whose values are not defined in this file. An unset type is
        ''' always written as 0.
        ''' </summary>
        Private itemTypeField As Integer
        
        Private subitemField As Boolean
        
        ''' <summary>
        ''' SubitemOf is a name string, not a reference to a ServiceItem, so a parent can be named
        ''' that has no record.
        ''' </summary>
        Private subitemOfField As String
        
        Private descriptionField As String
        
        ''' <summary>
        ''' Account is a name string, not checked against any account list.
        ''' </summary>
        Private accountField As String
        
        ''' <summary>
        ''' Rate is a Double with no unit or scale fixed here. Negative or zero rates are accepted,
        ''' and an unset rate is sent as 0.
        ''' </summary>
        Private rateField As Double
        
        ''' <summary>
        ''' Category is free text, with no link to FamilyItem or any other record type.
        ''' </summary>
        Private categoryField As String
        
        ''' <summary>
        ''' PictureURL is stored and sent as plain text. It is neither checked nor fetched here.
        ''' </summary>
        Private pictureURLField As String
        
        ''' <summary>
        ''' ItemIsInactive is sent as false for any record that never sets it.
        ''' </summary>
        Private itemIsInactiveField As Boolean
        
        Public Property ItemName() As String
            Get
                Return Me.itemNameField
            End Get
            Set
                Me.itemNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' When reading, the ItemType element has to be an integer in Int32 range. Text such as 1.0
        ''' or an empty element makes deserialization of the record fail.
        ''' </summary>
        Public Property ItemType() As Integer
            Get
                Return Me.itemTypeField
            End Get
            Set
                Me.itemTypeField = value
            End Set
        End Property
        
        Public Property Subitem() As Boolean
            Get
                Return Me.subitemField
            End Get
            Set
                Me.subitemField = value
            End Set
        End Property
        
        Public Property SubitemOf() As String
            Get
                Return Me.subitemOfField
            End Get
            Set
                Me.subitemOfField = value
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
        
        Public Property Account() As String
            Get
                Return Me.accountField
            End Get
            Set
                Me.accountField = value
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
        
        Public Property Category() As String
            Get
                Return Me.categoryField
            End Get
            Set
                Me.categoryField = value
            End Set
        End Property
        
        Public Property PictureURL() As String
            Get
                Return Me.pictureURLField
            End Get
            Set
                Me.pictureURLField = value
            End Set
        End Property
        
        Public Property ItemIsInactive() As Boolean
            Get
                Return Me.itemIsInactiveField
            End Get
            Set
                Me.itemIsInactiveField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' NonStockItem has the same element names as ServiceItem except SalesPrice in place of Rate.
    ''' They are distinct XML types, so one cannot be sent where the other is expected.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class NonStockItem
        
        ''' <summary>
        ''' ItemName here is the same element name as in ServiceItem, but it belongs to a different
        ''' XML type, so a reader expecting one type does not accept the other.
        ''' </summary>
        Private itemNameField As String
        
        ''' <summary>
        ''' ItemType is an Integer, and it has the same always-written behavior as
        ''' ServiceItem.ItemType.
        ''' </summary>
        Private itemTypeField As Integer
        
        Private subitemField As Boolean
        
        Private subitemOfField As String
        
        Private descriptionField As String
        
        Private accountField As String
        
        ''' <summary>
        ''' SalesPrice sits where Rate sits in ServiceItem, so the two types differ only in this one
        ''' element name and in their type names.
        ''' </summary>
        Private salesPriceField As Double
        
        Private categoryField As String
        
        ''' <summary>
        ''' PictureURL is stored and sent as plain text, just as in ServiceItem.
        ''' </summary>
        Private pictureURLField As String
        
        ''' <summary>
        ''' ItemIsInactive defaults to False and is always written.
        ''' </summary>
        Private itemIsInactiveField As Boolean
        
        Public Property ItemName() As String
            Get
                Return Me.itemNameField
            End Get
            Set
                Me.itemNameField = value
            End Set
        End Property
        
        Public Property ItemType() As Integer
            Get
                Return Me.itemTypeField
            End Get
            Set
                Me.itemTypeField = value
            End Set
        End Property
        
        Public Property Subitem() As Boolean
            Get
                Return Me.subitemField
            End Get
            Set
                Me.subitemField = value
            End Set
        End Property
        
        Public Property SubitemOf() As String
            Get
                Return Me.subitemOfField
            End Get
            Set
                Me.subitemOfField = value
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
        
        Public Property Account() As String
            Get
                Return Me.accountField
            End Get
            Set
                Me.accountField = value
            End Set
        End Property
        
        Public Property SalesPrice() As Double
            Get
                Return Me.salesPriceField
            End Get
            Set
                Me.salesPriceField = value
            End Set
        End Property
        
        Public Property Category() As String
            Get
                Return Me.categoryField
            End Get
            Set
                Me.categoryField = value
            End Set
        End Property
        
        Public Property PictureURL() As String
            Get
                Return Me.pictureURLField
            End Get
            Set
                Me.pictureURLField = value
            End Set
        End Property
        
        Public Property ItemIsInactive() As Boolean
            Get
                Return Me.itemIsInactiveField
            End Get
            Set
                Me.itemIsInactiveField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The smallest descriptive record: Name, Description and PictureURL, all strings. Each is left
    ''' out of the XML when Nothing, so an empty FamilyItem serializes as an element with no
    ''' children.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class FamilyItem
        
        ''' <summary>
        ''' Name is the only identifying field. Nothing here checks it for uniqueness or blanks.
        ''' </summary>
        Private nameField As String
        
        Private descriptionField As String
        
        ''' <summary>
        ''' The property spells URL in capitals, and that exact casing is the element name. XML
        ''' names are case-sensitive, so PictureUrl would be a different element and would not be
        ''' read into this field.
        ''' </summary>
        Private pictureURLField As String
        
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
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
        
        Public Property PictureURL() As String
            Get
                Return Me.pictureURLField
            End Get
            Set
                Me.pictureURLField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The largest record here: a vendor's name, address, contacts, account and terms settings,
    ''' credit limit, tax id, opening and running balances, and an inactive flag. These are written
    ''' as thirty child elements in declaration order. Strings that are Nothing are omitted, while
    ''' the Double, Date and Boolean members are always present.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class VendorItem
        
        ''' <summary>
        ''' Vendor is the record's name. Other records such as VendorTypeItem link to nothing by it,
        ''' since no type here holds a vendor reference.
        ''' </summary>
        Private vendorField As String
        
        ''' <summary>
        ''' The address parts are separate free-text strings, and no format is checked for Zip,
        ''' State, City or Country.
        ''' </summary>
        Private address1Field As String
        
        Private address2Field As String
        
        Private contactField As String
        
        ''' <summary>
        ''' Country is a String, so any naming style, code or full name, is accepted and sent
        ''' unchanged.
        ''' </summary>
        Private countryField As String
        
        Private stateField As String
        
        Private cityField As String
        
        ''' <summary>
        ''' Zip is a String, so leading zeros and postal codes with letters survive serialization.
        ''' </summary>
        Private zipField As String
        
        Private companyField As String
        
        ''' <summary>
        ''' Email is sent as plain text. No format check is made.
        ''' </summary>
        Private emailField As String
        
        ''' <summary>
        ''' Mr_ms is the element name exactly as spelled, and changing it changes the element.
        ''' </summary>
        Private mr_msField As String
        
        ''' <summary>
        ''' Phone and Fax are Strings, so formatting characters such as spaces and dashes are kept
        ''' exactly as entered.
        ''' </summary>
        Private phoneField As String
        
        Private faxField As String
        
        ''' <summary>
        ''' FirstName, LastName and Initial are stored apart from Contact and Company. Setting any
        ''' one of them does not fill the others.
        ''' </summary>
        Private firstNameField As String
        
        Private lastNameField As String
        
        Private initialField As String
        
        Private accountNumberField As String
        
        ''' <summary>
        ''' VendorType holds a name string, not a VendorTypeItem record. Nothing checks that a
        ''' matching VendorTypeItem exists.
        ''' </summary>
        Private vendorTypeField As String
        
        ''' <summary>
        ''' Terms is likewise a name string. It does not carry a TermItem record's day counts or
        ''' discounts.
        ''' </summary>
        Private termsField As String
        
        ''' <summary>
        ''' DefaultExpenceAccount is also the element name as spelled. Changing the spelling renames
        ''' the element, and the service would no longer fill or read this value.
        ''' </summary>
        Private defaultExpenceAccountField As String
        
        ''' <summary>
        ''' An unset CreditLimit is sent as 0. This class cannot tell "no limit" from a limit of
        ''' zero.
        ''' </summary>
        Private creditLimitField As Double
        
        ''' <summary>
        ''' AltContact and AltPhone are independent of Contact and Phone, and each may be set
        ''' without the other.
        ''' </summary>
        Private altContactField As String
        
        Private altPhoneField As String
        
        ''' <summary>
        ''' PrintOnCheckAs is separate text from Vendor and Company. Leaving it Nothing omits the
        ''' element, and it is not filled from either of those.
        ''' </summary>
        Private printOnCheckAsField As String
        
        ''' <summary>
        ''' Eligible defaults to False and is always written, so an unset vendor is sent explicitly
        ''' as not eligible.
        ''' </summary>
        Private eligibleField As Boolean
        
        ''' <summary>
        ''' This property is TaxId with a lower-case d, while TaxItem uses TaxID. XML names are
        ''' case-sensitive, so these are distinct element names.
        ''' </summary>
        Private taxIdField As String
        
        ''' <summary>
        ''' OpeningBalance and OpeningBalanceDate are set independently. Assigning an amount does
        ''' not set its date, so both have to be assigned to describe one opening figure.
        ''' </summary>
        Private openingBalanceField As Double
        
        Private openingBalanceDateField As Date
        
        ''' <summary>
        ''' Balance is stored independently of OpeningBalance. Nothing here recomputes it, so both
        ''' go out exactly as set.
        ''' </summary>
        Private balanceField As Double
        
        Private vendorIsInactiveField As Boolean
        
        Public Property Vendor() As String
            Get
                Return Me.vendorField
            End Get
            Set
                Me.vendorField = value
            End Set
        End Property
        
        Public Property Address1() As String
            Get
                Return Me.address1Field
            End Get
            Set
                Me.address1Field = value
            End Set
        End Property
        
        Public Property Address2() As String
            Get
                Return Me.address2Field
            End Get
            Set
                Me.address2Field = value
            End Set
        End Property
        
        Public Property Contact() As String
            Get
                Return Me.contactField
            End Get
            Set
                Me.contactField = value
            End Set
        End Property
        
        Public Property Country() As String
            Get
                Return Me.countryField
            End Get
            Set
                Me.countryField = value
            End Set
        End Property
        
        Public Property State() As String
            Get
                Return Me.stateField
            End Get
            Set
                Me.stateField = value
            End Set
        End Property
        
        Public Property City() As String
            Get
                Return Me.cityField
            End Get
            Set
                Me.cityField = value
            End Set
        End Property
        
        Public Property Zip() As String
            Get
                Return Me.zipField
            End Get
            Set
                Me.zipField = value
            End Set
        End Property
        
        Public Property Company() As String
            Get
                Return Me.companyField
            End Get
            Set
                Me.companyField = value
            End Set
        End Property
        
        Public Property Email() As String
            Get
                Return Me.emailField
            End Get
            Set
                Me.emailField = value
            End Set
        End Property
        
        Public Property Mr_ms() As String
            Get
                Return Me.mr_msField
            End Get
            Set
                Me.mr_msField = value
            End Set
        End Property
        
        Public Property Phone() As String
            Get
                Return Me.phoneField
            End Get
            Set
                Me.phoneField = value
            End Set
        End Property
        
        Public Property Fax() As String
            Get
                Return Me.faxField
            End Get
            Set
                Me.faxField = value
            End Set
        End Property
        
        Public Property FirstName() As String
            Get
                Return Me.firstNameField
            End Get
            Set
                Me.firstNameField = value
            End Set
        End Property
        
        Public Property LastName() As String
            Get
                Return Me.lastNameField
            End Get
            Set
                Me.lastNameField = value
            End Set
        End Property
        
        Public Property Initial() As String
            Get
                Return Me.initialField
            End Get
            Set
                Me.initialField = value
            End Set
        End Property
        
        Public Property AccountNumber() As String
            Get
                Return Me.accountNumberField
            End Get
            Set
                Me.accountNumberField = value
            End Set
        End Property
        
        Public Property VendorType() As String
            Get
                Return Me.vendorTypeField
            End Get
            Set
                Me.vendorTypeField = value
            End Set
        End Property
        
        Public Property Terms() As String
            Get
                Return Me.termsField
            End Get
            Set
                Me.termsField = value
            End Set
        End Property
        
        Public Property DefaultExpenceAccount() As String
            Get
                Return Me.defaultExpenceAccountField
            End Get
            Set
                Me.defaultExpenceAccountField = value
            End Set
        End Property
        
        Public Property CreditLimit() As Double
            Get
                Return Me.creditLimitField
            End Get
            Set
                Me.creditLimitField = value
            End Set
        End Property
        
        Public Property AltContact() As String
            Get
                Return Me.altContactField
            End Get
            Set
                Me.altContactField = value
            End Set
        End Property
        
        Public Property AltPhone() As String
            Get
                Return Me.altPhoneField
            End Get
            Set
                Me.altPhoneField = value
            End Set
        End Property
        
        Public Property PrintOnCheckAs() As String
            Get
                Return Me.printOnCheckAsField
            End Get
            Set
                Me.printOnCheckAsField = value
            End Set
        End Property
        
        Public Property Eligible() As Boolean
            Get
                Return Me.eligibleField
            End Get
            Set
                Me.eligibleField = value
            End Set
        End Property
        
        Public Property TaxId() As String
            Get
                Return Me.taxIdField
            End Get
            Set
                Me.taxIdField = value
            End Set
        End Property
        
        Public Property OpeningBalance() As Double
            Get
                Return Me.openingBalanceField
            End Get
            Set
                Me.openingBalanceField = value
            End Set
        End Property
        
        Public Property OpeningBalanceDate() As Date
            Get
                Return Me.openingBalanceDateField
            End Get
            Set
                Me.openingBalanceDateField = value
            End Set
        End Property
        
        Public Property Balance() As Double
            Get
                Return Me.balanceField
            End Get
            Set
                Me.balanceField = value
            End Set
        End Property
        
        Public Property VendorIsInactive() As Boolean
            Get
                Return Me.vendorIsInactiveField
            End Get
            Set
                Me.vendorIsInactiveField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A setup record for a vendor type: a VendorType name string and a single inactive flag.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class VendorTypeItem
        
        ''' <summary>
        ''' VendorType here is the same text that VendorItem.VendorType holds. Nothing enforces that
        ''' the two match.
        ''' </summary>
        Private vendorTypeField As String
        
        ''' <summary>
        ''' This flag is named Inactive, not VendorTypeIsInactive like the pattern elsewhere, and
        ''' the element name follows the property.
        ''' </summary>
        Private inactiveField As Boolean
        
        Public Property VendorType() As String
            Get
                Return Me.vendorTypeField
            End Get
            Set
                Me.vendorTypeField = value
            End Set
        End Property
        
        Public Property Inactive() As Boolean
            Get
                Return Me.inactiveField
            End Get
            Set
                Me.inactiveField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A payment term record with a Term name, the Standart flag, one group of settings whose names
    ''' start with Dd and another whose names start with S, and TermIsInactive. Every setting is a
    ''' value type, so all ten elements are present even on a fresh record.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class TermItem
        
        ''' <summary>
        ''' Term is the name that VendorItem.Terms would have to match as text.
        ''' </summary>
        Private termField As String
        
        ''' <summary>
        ''' Standart is the element name as spelled. It does not clear or select either group of
        ''' fields below; both groups are always sent.
        ''' </summary>
        Private standartField As Boolean
        
        ''' <summary>
        ''' The Dd and S fields are Integer and Double values that default to 0. Every one is
        ''' written whether or not Standart is set, so unused fields go out as zeros.
        ''' </summary>
        Private ddDayOfMonthNetDueField As Integer
        
        ''' <summary>
        ''' The element name keeps the lower-case d in Withindays exactly. Spelling it WithinDays
        ''' would make a different element that the other side would not match.
        ''' </summary>
        Private ddDueNextMonthIfWithindaysField As Integer
        
        ''' <summary>
        ''' DdDiscount and SDiscount are Doubles. As with TaxItem.Percent, no scale is fixed, so 2
        ''' and 0.02 are both accepted unchanged.
        ''' </summary>
        Private ddDiscountField As Double
        
        ''' <summary>
        ''' DdDayDiscountExpires is an Int32 with no range check, so a value of 0 or a negative
        ''' number is stored as given.
        ''' </summary>
        Private ddDayDiscountExpiresField As Integer
        
        ''' <summary>
        ''' The integer day counts in both groups accept any Int32, including negatives and values
        ''' above 31. Nothing here limits them to a calendar range.
        ''' </summary>
        Private sDayTillNetDueField As Integer
        
        Private sDiscountField As Double
        
        Private sDayDiscountExpiresField As Integer
        
        ''' <summary>
        ''' TermIsInactive defaults to False and is always written. Inactivating a term does not
        ''' touch any vendor whose Terms names it.
        ''' </summary>
        Private termIsInactiveField As Boolean
        
        Public Property Term() As String
            Get
                Return Me.termField
            End Get
            Set
                Me.termField = value
            End Set
        End Property
        
        Public Property Standart() As Boolean
            Get
                Return Me.standartField
            End Get
            Set
                Me.standartField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Example: setting DdDayOfMonthNetDue to 40 stores and sends 40 unchanged, even though no
        ''' month has 40 days.
        ''' </summary>
        Public Property DdDayOfMonthNetDue() As Integer
            Get
                Return Me.ddDayOfMonthNetDueField
            End Get
            Set
                Me.ddDayOfMonthNetDueField = value
            End Set
        End Property
        
        Public Property DdDueNextMonthIfWithindays() As Integer
            Get
                Return Me.ddDueNextMonthIfWithindaysField
            End Get
            Set
                Me.ddDueNextMonthIfWithindaysField = value
            End Set
        End Property
        
        Public Property DdDiscount() As Double
            Get
                Return Me.ddDiscountField
            End Get
            Set
                Me.ddDiscountField = value
            End Set
        End Property
        
        Public Property DdDayDiscountExpires() As Integer
            Get
                Return Me.ddDayDiscountExpiresField
            End Get
            Set
                Me.ddDayDiscountExpiresField = value
            End Set
        End Property
        
        Public Property SDayTillNetDue() As Integer
            Get
                Return Me.sDayTillNetDueField
            End Get
            Set
                Me.sDayTillNetDueField = value
            End Set
        End Property
        
        Public Property SDiscount() As Double
            Get
                Return Me.sDiscountField
            End Get
            Set
                Me.sDiscountField = value
            End Set
        End Property
        
        Public Property SDayDiscountExpires() As Integer
            Get
                Return Me.sDayDiscountExpiresField
            End Get
            Set
                Me.sDayDiscountExpiresField = value
            End Set
        End Property
        
        Public Property TermIsInactive() As Boolean
            Get
                Return Me.termIsInactiveField
            End Get
            Set
                Me.termIsInactiveField = value
            End Set
        End Property
    End Class
    
End Namespace
