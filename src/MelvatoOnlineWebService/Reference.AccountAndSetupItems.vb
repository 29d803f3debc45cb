Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace MelvatoOnlineWebService
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class EmployeeItem
        Inherits Object
        
        ''' <summary>
        ''' Backing fields hold exactly what the setters receive, so a string field stays Nothing
        ''' until it is assigned. Because the class is Serializable, binary serialization records
        ''' these private field names. Renaming one changes that form, even though the XML form,
        ''' which follows the public property names, stays the same.
        ''' </summary>
        Private nameField As String
        
        Private address1Field As String
        
        Private address2Field As String
        
        Private countryField As String
        
        Private stateField As String
        
        Private cityField As String
        
        Private zipField As String
        
        Private emailField As String
        
        Private mr_msField As String
        
        Private phoneField As String
        
        Private firstNameField As String
        
        Private lastNameField As String
        
        ''' <summary>
        ''' Initials and Initial are separate fields with separate elements. Setting one leaves the
        ''' other untouched, and the serializer writes each one that is not Nothing.
        ''' </summary>
        Private initialsField As String
        
        Private initialField As String
        
        Private accountField As String
        
        Private taxIdField As String
        
        ''' <summary>
        ''' As a Double value type this can never be Nothing. An employee whose CommissionRate was
        ''' never set still carries 0, and the serializer writes 0, so a receiver cannot tell a
        ''' missing value from zero. The same holds for every Integer, Boolean and Date field here,
        ''' because no class declares the companion Specified members the XML serializer looks for.
        ''' </summary>
        Private commissionRateField As Double
        
        Private salesmanIdField As String
        
        ''' <summary>
        ''' Defaults to 0, and the setter accepts any Integer, including negative values, and stores
        ''' it unchanged.
        ''' </summary>
        Private referalsField As Integer
        
        ''' <summary>
        ''' Commission and CommissionRate are stored independently. Nothing here clears the rate
        ''' when the flag is False or sets the flag when a rate is given.
        ''' </summary>
        Private commissionField As Boolean
        
        Private employeeIsInactiveField As Boolean
        
        ''' <summary>
        ''' Name sits beside FirstName, LastName and the initials but is not built from them. For
        ''' example, setting FirstName to "Ann" leaves Name as it was, so keeping the parts
        ''' consistent is left to the caller.
        ''' </summary>
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set(ByVal value As String)
                ' Assigning Nothing stores Nothing, and the serializer then leaves out the Name
                ' element. An empty string writes an empty Name element, so the two read back
                ' differently: one as Nothing, the other as an empty string.
                Me.nameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The class is marked DebuggerStepThrough, so stepping into a property like this one in
        ''' the debugger moves straight past its body.
        ''' </summary>
        Public Property Address1() As String
            Get
                Return Me.address1Field
            End Get
            Set(ByVal value As String)
                Me.address1Field = value
            End Set
        End Property
        
        Public Property Address2() As String
            Get
                Return Me.address2Field
            End Get
            Set(ByVal value As String)
                Me.address2Field = value
            End Set
        End Property
        
        Public Property Country() As String
            Get
                Return Me.countryField
            End Get
            Set(ByVal value As String)
                Me.countryField = value
            End Set
        End Property
        
        Public Property State() As String
            Get
                Return Me.stateField
            End Get
            Set(ByVal value As String)
                Me.stateField = value
            End Set
        End Property
        
        Public Property City() As String
            Get
                Return Me.cityField
            End Get
            Set(ByVal value As String)
                Me.cityField = value
            End Set
        End Property
        
        Public Property Zip() As String
            Get
                Return Me.zipField
            End Get
            Set(ByVal value As String)
                Me.zipField = value
            End Set
        End Property
        
        Public Property Email() As String
            Get
                Return Me.emailField
            End Get
            Set(ByVal value As String)
                Me.emailField = value
            End Set
        End Property
        
        Public Property Mr_ms() As String
            Get
                Return Me.mr_msField
            End Get
            Set(ByVal value As String)
                Me.mr_msField = value
            End Set
        End Property
        
        Public Property Phone() As String
            Get
                Return Me.phoneField
            End Get
            Set(ByVal value As String)
                Me.phoneField = value
            End Set
        End Property
        
        Public Property FirstName() As String
            Get
                Return Me.firstNameField
            End Get
            Set(ByVal value As String)
                Me.firstNameField = value
            End Set
        End Property
        
        Public Property LastName() As String
            Get
                Return Me.lastNameField
            End Get
            Set(ByVal value As String)
                Me.lastNameField = value
            End Set
        End Property
        
        Public Property Initials() As String
            Get
                Return Me.initialsField
            End Get
            Set(ByVal value As String)
                Me.initialsField = value
            End Set
        End Property
        
        Public Property Initial() As String
            Get
                Return Me.initialField
            End Get
            Set(ByVal value As String)
                Me.initialField = value
            End Set
        End Property
        
        Public Property Account() As String
            Get
                Return Me.accountField
            End Get
            Set(ByVal value As String)
                Me.accountField = value
            End Set
        End Property
        
        Public Property TaxId() As String
            Get
                Return Me.taxIdField
            End Get
            Set(ByVal value As String)
                Me.taxIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' With Option Strict Off, a caller may assign a String such as "12.5" to this property,
        ''' and VB converts it to 12.5 at run time. A string that does not parse, such as "abc",
        ''' throws InvalidCastException in the caller before the setter runs.
        ''' </summary>
        Public Property CommissionRate() As Double
            Get
                Return Me.commissionRateField
            End Get
            Set(ByVal value As Double)
                Me.commissionRateField = value
            End Set
        End Property
        
        Public Property SalesmanId() As String
            Get
                Return Me.salesmanIdField
            End Get
            Set(ByVal value As String)
                Me.salesmanIdField = value
            End Set
        End Property
        
        Public Property Referals() As Integer
            Get
                Return Me.referalsField
            End Get
            Set(ByVal value As Integer)
                Me.referalsField = value
            End Set
        End Property
        
        Public Property Commission() As Boolean
            Get
                Return Me.commissionField
            End Get
            Set(ByVal value As Boolean)
                Me.commissionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Defaults to False, so a newly built employee serializes as active unless the caller sets
        ''' this flag.
        ''' </summary>
        Public Property EmployeeIsInactive() As Boolean
            Get
                Return Me.employeeIsInactiveField
            End Get
            Set(ByVal value As Boolean)
                Me.employeeIsInactiveField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class CustomerShipToItem
        Inherits Object
        
        ''' <summary>
        ''' A ship-to entry carries its own CustomerName string. Nothing links it to the Customer or
        ''' Company value of the CustomerItem whose list holds it, so the two can differ unless the
        ''' caller copies one into the other.
        ''' </summary>
        Private customerNameField As String
        
        ''' <summary>
        ''' The street part is a single string with no second address line, unlike EmployeeItem,
        ''' CustomerItem and CompanyItem, which each have Address1 and Address2.
        ''' </summary>
        Private shippingAddressField As String
        
        Private cityField As String
        
        Private stateField As String
        
        Private zipField As String
        
        Private countryField As String
        
        ''' <summary>
        ''' The element name on the wire is CustomerName, taken from the property name because no
        ''' XmlElement attribute overrides it. Renaming the property changes the element the service
        ''' receives.
        ''' </summary>
        Public Property CustomerName() As String
            Get
                Return Me.customerNameField
            End Get
            Set(ByVal value As String)
                Me.customerNameField = value
            End Set
        End Property
        
        Public Property ShippingAddress() As String
            Get
                Return Me.shippingAddressField
            End Get
            Set(ByVal value As String)
                Me.shippingAddressField = value
            End Set
        End Property
        
        Public Property City() As String
            Get
                Return Me.cityField
            End Get
            Set(ByVal value As String)
                Me.cityField = value
            End Set
        End Property
        
        Public Property State() As String
            Get
                Return Me.stateField
            End Get
            Set(ByVal value As String)
                Me.stateField = value
            End Set
        End Property
        
        Public Property Zip() As String
            Get
                Return Me.zipField
            End Get
            Set(ByVal value As String)
                Me.zipField = value
            End Set
        End Property
        
        Public Property Country() As String
            Get
                Return Me.countryField
            End Get
            Set(ByVal value As String)
                Me.countryField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class CustomerItem
        Inherits Object
        
        ''' <summary>
        ''' Login and Password travel inside the customer record as ordinary string elements. Any
        ''' code that serializes or logs a CustomerItem therefore includes them exactly as they were
        ''' set.
        ''' </summary>
        Private loginField As String
        
        Private passwordField As String
        
        ''' <summary>
        ''' Customer, Company, Contact and the name parts are independent strings. No property
        ''' derives one from another, and none falls back to another when it is Nothing.
        ''' </summary>
        Private customerField As String
        
        Private address1Field As String
        
        Private address2Field As String
        
        Private contactField As String
        
        Private countryField As String
        
        Private stateField As String
        
        Private cityField As String
        
        Private zipField As String
        
        Private companyField As String
        
        Private emailField As String
        
        Private mr_msField As String
        
        Private phoneField As String
        
        Private faxField As String
        
        Private firstNameField As String
        
        Private lastNameField As String
        
        Private initialField As String
        
        Private accountField As String
        
        ''' <summary>
        ''' Holds the customer type as free text. Nothing here checks it against CustomerTypeItem
        ''' entries, so any string, including Nothing or one naming an inactive type, is accepted.
        ''' </summary>
        Private customerTypeField As String
        
        Private termsField As String
        
        Private repField As String
        
        ''' <summary>
        ''' CreditLimit and Balance are separate Doubles, and the setters never compare them, so a
        ''' Balance above CreditLimit is stored as given. As binary floating point, an amount such
        ''' as 0.1 is held as its nearest binary value, so sums of many amounts may differ from
        ''' decimal arithmetic in the last digits.
        ''' </summary>
        Private creditLimitField As Double
        
        Private altContactField As String
        
        Private altPhoneField As String
        
        Private taxableField As Boolean
        
        Private taxGroupField As String
        
        Private resaleNumberField As String
        
        Private openingBalanceField As Double
        
        ''' <summary>
        ''' An unset Date holds DateTime.MinValue and is still written out, because Date is a value
        ''' type. The serializer uses xs:dateTime form, and the DateTimeKind of the assigned value
        ''' decides whether a time-zone offset appears in the text.
        ''' </summary>
        Private openingBalanceDateField As Date
        
        Private balanceField As Double
        
        Private customerIsInactiveField As Boolean
        
        ''' <summary>
        ''' The array starts as Nothing. When it is Nothing the serializer leaves out the
        ''' CustomerShipToList element entirely, and an empty array writes an empty wrapper element.
        ''' Otherwise each entry becomes a child element named CustomerShipToItem. Reading XML that
        ''' lacks the element leaves the field Nothing, so loops over it must test for Nothing
        ''' first.
        ''' </summary>
        Private customerShipToListField() As CustomerShipToItem
        
        Public Property Login() As String
            Get
                Return Me.loginField
            End Get
            Set(ByVal value As String)
                Me.loginField = value
            End Set
        End Property
        
        Public Property Password() As String
            Get
                Return Me.passwordField
            End Get
            Set(ByVal value As String)
                Me.passwordField = value
            End Set
        End Property
        
        Public Property Customer() As String
            Get
                Return Me.customerField
            End Get
            Set(ByVal value As String)
                Me.customerField = value
            End Set
        End Property
        
        Public Property Address1() As String
            Get
                Return Me.address1Field
            End Get
            Set(ByVal value As String)
                Me.address1Field = value
            End Set
        End Property
        
        Public Property Address2() As String
            Get
                Return Me.address2Field
            End Get
            Set(ByVal value As String)
                Me.address2Field = value
            End Set
        End Property
        
        Public Property Contact() As String
            Get
                Return Me.contactField
            End Get
            Set(ByVal value As String)
                Me.contactField = value
            End Set
        End Property
        
        Public Property Country() As String
            Get
                Return Me.countryField
            End Get
            Set(ByVal value As String)
                Me.countryField = value
            End Set
        End Property
        
        Public Property State() As String
            Get
                Return Me.stateField
            End Get
            Set(ByVal value As String)
                Me.stateField = value
            End Set
        End Property
        
        Public Property City() As String
            Get
                Return Me.cityField
            End Get
            Set(ByVal value As String)
                Me.cityField = value
            End Set
        End Property
        
        Public Property Zip() As String
            Get
                Return Me.zipField
            End Get
            Set(ByVal value As String)
                Me.zipField = value
            End Set
        End Property
        
        Public Property Company() As String
            Get
                Return Me.companyField
            End Get
            Set(ByVal value As String)
                Me.companyField = value
            End Set
        End Property
        
        Public Property Email() As String
            Get
                Return Me.emailField
            End Get
            Set(ByVal value As String)
                Me.emailField = value
            End Set
        End Property
        
        Public Property Mr_ms() As String
            Get
                Return Me.mr_msField
            End Get
            Set(ByVal value As String)
                Me.mr_msField = value
            End Set
        End Property
        
        Public Property Phone() As String
            Get
                Return Me.phoneField
            End Get
            Set(ByVal value As String)
                Me.phoneField = value
            End Set
        End Property
        
        Public Property Fax() As String
            Get
                Return Me.faxField
            End Get
            Set(ByVal value As String)
                Me.faxField = value
            End Set
        End Property
        
        Public Property FirstName() As String
            Get
                Return Me.firstNameField
            End Get
            Set(ByVal value As String)
                Me.firstNameField = value
            End Set
        End Property
        
        Public Property LastName() As String
            Get
                Return Me.lastNameField
            End Get
            Set(ByVal value As String)
                Me.lastNameField = value
            End Set
        End Property
        
        Public Property Initial() As String
            Get
                Return Me.initialField
            End Get
            Set(ByVal value As String)
                Me.initialField = value
            End Set
        End Property
        
        Public Property Account() As String
            Get
                Return Me.accountField
            End Get
            Set(ByVal value As String)
                Me.accountField = value
            End Set
        End Property
        
        Public Property CustomerType() As String
            Get
                Return Me.customerTypeField
            End Get
            Set(ByVal value As String)
                Me.customerTypeField = value
            End Set
        End Property
        
        Public Property Terms() As String
            Get
                Return Me.termsField
            End Get
            Set(ByVal value As String)
                Me.termsField = value
            End Set
        End Property
        
        Public Property Rep() As String
            Get
                Return Me.repField
            End Get
            Set(ByVal value As String)
                Me.repField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The setter accepts negative values and NaN unchanged. The serializer writes NaN as the
        ''' literal text NaN, and infinities as INF or -INF.
        ''' </summary>
        Public Property CreditLimit() As Double
            Get
                Return Me.creditLimitField
            End Get
            Set(ByVal value As Double)
                Me.creditLimitField = value
            End Set
        End Property
        
        Public Property AltContact() As String
            Get
                Return Me.altContactField
            End Get
            Set(ByVal value As String)
                Me.altContactField = value
            End Set
        End Property
        
        Public Property AltPhone() As String
            Get
                Return Me.altPhoneField
            End Get
            Set(ByVal value As String)
                Me.altPhoneField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Taxable and TaxGroup are stored independently. A customer with Taxable False can still
        ''' carry a TaxGroup string, and that string is serialized.
        ''' </summary>
        Public Property Taxable() As Boolean
            Get
                Return Me.taxableField
            End Get
            Set(ByVal value As Boolean)
                Me.taxableField = value
            End Set
        End Property
        
        Public Property TaxGroup() As String
            Get
                Return Me.taxGroupField
            End Get
            Set(ByVal value As String)
                Me.taxGroupField = value
            End Set
        End Property
        
        Public Property ResaleNumber() As String
            Get
                Return Me.resaleNumberField
            End Get
            Set(ByVal value As String)
                Me.resaleNumberField = value
            End Set
        End Property
        
        Public Property OpeningBalance() As Double
            Get
                Return Me.openingBalanceField
            End Get
            Set(ByVal value As Double)
                Me.openingBalanceField = value
            End Set
        End Property
        
        Public Property OpeningBalanceDate() As Date
            Get
                Return Me.openingBalanceDateField
            End Get
            Set(ByVal value As Date)
                Me.openingBalanceDateField = value
            End Set
        End Property
        
        Public Property Balance() As Double
            Get
                Return Me.balanceField
            End Get
            Set(ByVal value As Double)
                Me.balanceField = value
            End Set
        End Property
        
        Public Property CustomerIsInactive() As Boolean
            Get
                Return Me.customerIsInactiveField
            End Get
            Set(ByVal value As Boolean)
                Me.customerIsInactiveField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Get returns the stored array itself, not a copy, so changing an element through the
        ''' returned array changes this customer. Set keeps the caller's array reference, so later
        ''' changes the caller makes to that array are also seen here.
        ''' </summary>
        Public Property CustomerShipToList() As CustomerShipToItem()
            Get
                Return Me.customerShipToListField
            End Get
            Set(ByVal value As CustomerShipToItem())
                Me.customerShipToListField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class CustomerTypeItem
        Inherits Object
        
        ''' <summary>
        ''' A customer type is a name plus an Inactive flag. Duplicate names across CustomerTypeItem
        ''' objects are not detected here.
        ''' </summary>
        Private customerTypeField As String
        
        ''' <summary>
        ''' Defaults to False, so a type built without setting this flag serializes as active.
        ''' </summary>
        Private inactiveField As Boolean
        
        Public Property CustomerType() As String
            Get
                Return Me.customerTypeField
            End Get
            Set(ByVal value As String)
                Me.customerTypeField = value
            End Set
        End Property
        
        Public Property Inactive() As Boolean
            Get
                Return Me.inactiveField
            End Get
            Set(ByVal value As Boolean)
                Me.inactiveField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class UserItem
        Inherits Object
        
        ''' <summary>
        ''' User and Password are plain strings with no length or format rule. Whatever is assigned,
        ''' including an empty string, is serialized as is, and a Nothing value drops the element
        ''' from the output.
        ''' </summary>
        Private userField As String
        
        Private passwordField As String
        
        Public Property User() As String
            Get
                Return Me.userField
            End Get
            Set(ByVal value As String)
                Me.userField = value
            End Set
        End Property
        
        Public Property Password() As String
            Get
                Return Me.passwordField
            End Get
            Set(ByVal value As String)
                Me.passwordField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class AccountTypeItem
        Inherits Object
        
        ''' <summary>
        ''' The only content is a Description string. When it is Nothing, the serialized
        ''' AccountTypeItem element has no child at all.
        ''' </summary>
        Private descriptionField As String
        
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set(ByVal value As String)
                Me.descriptionField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class AccountRegisterItem
        Inherits Object
        
        ''' <summary>
        ''' TransferId and TransferNum are both strings and are stored separately. Neither is
        ''' parsed, so leading zeros such as "007" survive a round trip unchanged.
        ''' </summary>
        Private transferIdField As String
        
        Private transferTypeField As String
        
        ''' <summary>
        ''' Holds DateTime.MinValue until set, and that value is serialized like any other date, so
        ''' a register entry with no date still carries one on the wire.
        ''' </summary>
        Private transferDateField As Date
        
        Private transferNumField As String
        
        Private memoField As String
        
        ''' <summary>
        ''' Split is a String property whose name matches String.Split. On this class it only reads
        ''' and writes the stored text, so dividing the text needs a second call on the returned
        ''' value, as in entry.Split.Split(","c).
        ''' </summary>
        Private splitField As String
        
        ''' <summary>
        ''' Amount is one Double with no paired debit or credit field. The setter stores negative
        ''' values as given.
        ''' </summary>
        Private amountField As Double
        
        ''' <summary>
        ''' Path is stored as plain text. Nothing here checks that it is well formed or that it
        ''' refers to anything.
        ''' </summary>
        Private pathField As String
        
        Public Property TransferId() As String
            Get
                Return Me.transferIdField
            End Get
            Set(ByVal value As String)
                Me.transferIdField = value
            End Set
        End Property
        
        Public Property TransferType() As String
            Get
                Return Me.transferTypeField
            End Get
            Set(ByVal value As String)
                Me.transferTypeField = value
            End Set
        End Property
        
        Public Property TransferDate() As Date
            Get
                Return Me.transferDateField
            End Get
            Set(ByVal value As Date)
                Me.transferDateField = value
            End Set
        End Property
        
        Public Property TransferNum() As String
            Get
                Return Me.transferNumField
            End Get
            Set(ByVal value As String)
                Me.transferNumField = value
            End Set
        End Property
        
        Public Property Memo() As String
            Get
                Return Me.memoField
            End Get
            Set(ByVal value As String)
                Me.memoField = value
            End Set
        End Property
        
        Public Property Split() As String
            Get
                Return Me.splitField
            End Get
            Set(ByVal value As String)
                Me.splitField = value
            End Set
        End Property
        
        Public Property Amount() As Double
            Get
                Return Me.amountField
            End Get
            Set(ByVal value As Double)
                Me.amountField = value
            End Set
        End Property
        
        Public Property Path() As String
            Get
                Return Me.pathField
            End Get
            Set(ByVal value As String)
                Me.pathField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class AccountItem
        Inherits Object
        
        ''' <summary>
        ''' Subaccount and SubaccountOf are independent. Setting SubaccountOf does not set the flag,
        ''' and clearing the flag leaves the parent name in place, where it is still serialized.
        ''' </summary>
        Private subaccountField As Boolean
        
        Private subaccountOfField As String
        
        ''' <summary>
        ''' AccountType is free text. Nothing here ties it to any AccountTypeItem.Description, so
        ''' values outside that list are accepted.
        ''' </summary>
        Private accountTypeField As String
        
        ''' <summary>
        ''' OpeningBalance and Balance are both plain stored values. Balance is not computed from
        ''' OpeningBalance or from AccountRegisterItem amounts, so callers must set it themselves.
        ''' </summary>
        Private openingBalanceField As Double
        
        Private balanceField As Double
        
        ''' <summary>
        ''' Kept as a String, so values like "1000-01" and leading zeros survive unchanged.
        ''' CompanyItem.UseAccountNumbers is a separate flag, and this field is serialized whether
        ''' or not that flag is set.
        ''' </summary>
        Private accountNumberField As String
        
        Private accountDateField As Date
        
        Private accountNameField As String
        
        Private descriptionField As String
        
        ''' <summary>
        ''' An Integer with no enumeration attached. The setter accepts any Integer value, and it is
        ''' written as a plain number.
        ''' </summary>
        Private balanceTypeField As Integer
        
        Private accountIsInactiveField As Boolean
        
        Public Property Subaccount() As Boolean
            Get
                Return Me.subaccountField
            End Get
            Set(ByVal value As Boolean)
                Me.subaccountField = value
            End Set
        End Property
        
        Public Property SubaccountOf() As String
            Get
                Return Me.subaccountOfField
            End Get
            Set(ByVal value As String)
                Me.subaccountOfField = value
            End Set
        End Property
        
        Public Property AccountType() As String
            Get
                Return Me.accountTypeField
            End Get
            Set(ByVal value As String)
                Me.accountTypeField = value
            End Set
        End Property
        
        Public Property OpeningBalance() As Double
            Get
                Return Me.openingBalanceField
            End Get
            Set(ByVal value As Double)
                Me.openingBalanceField = value
            End Set
        End Property
        
        Public Property Balance() As Double
            Get
                Return Me.balanceField
            End Get
            Set(ByVal value As Double)
                Me.balanceField = value
            End Set
        End Property
        
        Public Property AccountNumber() As String
            Get
                Return Me.accountNumberField
            End Get
            Set(ByVal value As String)
                Me.accountNumberField = value
            End Set
        End Property
        
        Public Property AccountDate() As Date
            Get
                Return Me.accountDateField
            End Get
            Set(ByVal value As Date)
                Me.accountDateField = value
            End Set
        End Property
        
        Public Property AccountName() As String
            Get
                Return Me.accountNameField
            End Get
            Set(ByVal value As String)
                Me.accountNameField = value
            End Set
        End Property
        
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set(ByVal value As String)
                Me.descriptionField = value
            End Set
        End Property
        
        Public Property BalanceType() As Integer
            Get
                Return Me.balanceTypeField
            End Get
            Set(ByVal value As Integer)
                Me.balanceTypeField = value
            End Set
        End Property
        
        Public Property AccountIsInactive() As Boolean
            Get
                Return Me.accountIsInactiveField
            End Get
            Set(ByVal value As Boolean)
                Me.accountIsInactiveField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class CompanyItem
        Inherits Object
        
        ''' <summary>
        ''' CompanyName and LegalName are separate strings, and neither falls back to the other when
        ''' it is Nothing or empty.
        ''' </summary>
        Private companyNameField As String
        
        Private legalNameField As String
        
        Private address1Field As String
        
        Private address2Field As String
        
        Private countryField As String
        
        Private stateField As String
        
        Private cityField As String
        
        Private zipField As String
        
        Private phoneField As String
        
        Private faxField As String
        
        Private emailField As String
        
        Private webSiteField As String
        
        ''' <summary>
        ''' The logo is held as a string, not as image bytes, and whatever text is assigned is
        ''' written unchanged.
        ''' </summary>
        Private companyLogoField As String
        
        ''' <summary>
        ''' Held as a String rather than a number or Date, so no range check applies. A value such
        ''' as "13" or a month name is stored unchanged.
        ''' </summary>
        Private firstFiscalMonthField As String
        
        Private confirmRecordDeletionField As Boolean
        
        Private salesTaxForShoppingCartField As String
        
        ''' <summary>
        ''' The symbol is data only. None of the Double amounts in these classes carries a currency,
        ''' so formatting amounts with this symbol is left to the caller.
        ''' </summary>
        Private currencySymbolField As String
        
        Private useAccountNumbersField As Boolean
        
        Private taxFreightField As Boolean
        
        Private defaultShippingMethodField As String
        
        Private agingReportsUseField As Boolean
        
        ''' <summary>
        ''' ChargeHandling, HandlingAsPercent and HandlingRate are three independent values. The
        ''' class computes no handling charge, and it does not reject, for example, a HandlingRate
        ''' of 150 while HandlingAsPercent is True.
        ''' </summary>
        Private chargeHandlingField As Boolean
        
        Private handlingAsPercentField As Boolean
        
        Private handlingRateField As Double
        
        Public Property CompanyName() As String
            Get
                Return Me.companyNameField
            End Get
            Set(ByVal value As String)
                Me.companyNameField = value
            End Set
        End Property
        
        Public Property LegalName() As String
            Get
                Return Me.legalNameField
            End Get
            Set(ByVal value As String)
                Me.legalNameField = value
            End Set
        End Property
        
        Public Property Address1() As String
            Get
                Return Me.address1Field
            End Get
            Set(ByVal value As String)
                Me.address1Field = value
            End Set
        End Property
        
        Public Property Address2() As String
            Get
                Return Me.address2Field
            End Get
            Set(ByVal value As String)
                Me.address2Field = value
            End Set
        End Property
        
        Public Property Country() As String
            Get
                Return Me.countryField
            End Get
            Set(ByVal value As String)
                Me.countryField = value
            End Set
        End Property
        
        Public Property State() As String
            Get
                Return Me.stateField
            End Get
            Set(ByVal value As String)
                Me.stateField = value
            End Set
        End Property
        
        Public Property City() As String
            Get
                Return Me.cityField
            End Get
            Set(ByVal value As String)
                Me.cityField = value
            End Set
        End Property
        
        Public Property Zip() As String
            Get
                Return Me.zipField
            End Get
            Set(ByVal value As String)
                Me.zipField = value
            End Set
        End Property
        
        Public Property Phone() As String
            Get
                Return Me.phoneField
            End Get
            Set(ByVal value As String)
                Me.phoneField = value
            End Set
        End Property
        
        Public Property Fax() As String
            Get
                Return Me.faxField
            End Get
            Set(ByVal value As String)
                Me.faxField = value
            End Set
        End Property
        
        Public Property Email() As String
            Get
                Return Me.emailField
            End Get
            Set(ByVal value As String)
                Me.emailField = value
            End Set
        End Property
        
        Public Property WebSite() As String
            Get
                Return Me.webSiteField
            End Get
            Set(ByVal value As String)
                Me.webSiteField = value
            End Set
        End Property
        
        Public Property CompanyLogo() As String
            Get
                Return Me.companyLogoField
            End Get
            Set(ByVal value As String)
                Me.companyLogoField = value
            End Set
        End Property
        
        Public Property FirstFiscalMonth() As String
            Get
                Return Me.firstFiscalMonthField
            End Get
            Set(ByVal value As String)
                Me.firstFiscalMonthField = value
            End Set
        End Property
        
        Public Property ConfirmRecordDeletion() As Boolean
            Get
                Return Me.confirmRecordDeletionField
            End Get
            Set(ByVal value As Boolean)
                Me.confirmRecordDeletionField = value
            End Set
        End Property
        
        Public Property SalesTaxForShoppingCart() As String
            Get
                Return Me.salesTaxForShoppingCartField
            End Get
            Set(ByVal value As String)
                Me.salesTaxForShoppingCartField = value
            End Set
        End Property
        
        Public Property CurrencySymbol() As String
            Get
                Return Me.currencySymbolField
            End Get
            Set(ByVal value As String)
                Me.currencySymbolField = value
            End Set
        End Property
        
        Public Property UseAccountNumbers() As Boolean
            Get
                Return Me.useAccountNumbersField
            End Get
            Set(ByVal value As Boolean)
                Me.useAccountNumbersField = value
            End Set
        End Property
        
        Public Property TaxFreight() As Boolean
            Get
                Return Me.taxFreightField
            End Get
            Set(ByVal value As Boolean)
                Me.taxFreightField = value
            End Set
        End Property
        
        Public Property DefaultShippingMethod() As String
            Get
                Return Me.defaultShippingMethodField
            End Get
            Set(ByVal value As String)
                Me.defaultShippingMethodField = value
            End Set
        End Property
        
        Public Property AgingReportsUse() As Boolean
            Get
                Return Me.agingReportsUseField
            End Get
            Set(ByVal value As Boolean)
                Me.agingReportsUseField = value
            End Set
        End Property
        
        Public Property ChargeHandling() As Boolean
            Get
                Return Me.chargeHandlingField
            End Get
            Set(ByVal value As Boolean)
                Me.chargeHandlingField = value
            End Set
        End Property
        
        Public Property HandlingAsPercent() As Boolean
            Get
                Return Me.handlingAsPercentField
            End Get
            Set(ByVal value As Boolean)
                Me.handlingAsPercentField = value
            End Set
        End Property
        
        ''' <summary>
        ''' OrderItem.Handling is a separate stored amount. Nothing in these classes turns this rate
        ''' into that amount.
        ''' </summary>
        Public Property HandlingRate() As Double
            Get
                Return Me.handlingRateField
            End Get
            Set(ByVal value As Double)
                Me.handlingRateField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class OrderDetailItem
        Inherits Object
        
        ''' <summary>
        ''' Each detail line repeats its order number as a string. Nothing checks that it matches
        ''' the OrderNo of the OrderItem whose OrderDetailList contains the line.
        ''' </summary>
        Private orderNoField As String
        
        ''' <summary>
        ''' No is an Integer that defaults to 0. The setter enforces no uniqueness or ordering, so
        ''' two lines with the same No are both kept and both serialized.
        ''' </summary>
        Private noField As Integer
        
        Private itemField As String
        
        Private descriptionField As String
        
        ''' <summary>
        ''' Quantity and Ship are Doubles, so fractional values such as 2.5 are kept as given. The
        ''' setters never compare Ship with Quantity.
        ''' </summary>
        Private quantityField As Double
        
        Private shipField As Double
        
        Private rateField As Double
        
        ''' <summary>
        ''' Amount is stored, not computed. Setting Quantity to 3 and Rate to 4 leaves Amount at its
        ''' earlier value (0 on a new object) until the caller assigns 12 or another figure.
        ''' </summary>
        Private amountField As Double
        
        Private itemWeightField As Double
        
        ''' <summary>
        ''' Each line has its own ShipDate, separate from OrderItem.ShipDate. An unset line date
        ''' serializes as DateTime.MinValue rather than being left out.
        ''' </summary>
        Private shipDateField As Date
        
        Public Property OrderNo() As String
            Get
                Return Me.orderNoField
            End Get
            Set(ByVal value As String)
                Me.orderNoField = value
            End Set
        End Property
        
        Public Property No() As Integer
            Get
                Return Me.noField
            End Get
            Set(ByVal value As Integer)
                Me.noField = value
            End Set
        End Property
        
        Public Property Item() As String
            Get
                Return Me.itemField
            End Get
            Set(ByVal value As String)
                Me.itemField = value
            End Set
        End Property
        
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set(ByVal value As String)
                Me.descriptionField = value
            End Set
        End Property
        
        Public Property Quantity() As Double
            Get
                Return Me.quantityField
            End Get
            Set(ByVal value As Double)
                Me.quantityField = value
            End Set
        End Property
        
        Public Property Ship() As Double
            Get
                Return Me.shipField
            End Get
            Set(ByVal value As Double)
                Me.shipField = value
            End Set
        End Property
        
        Public Property Rate() As Double
            Get
                Return Me.rateField
            End Get
            Set(ByVal value As Double)
                Me.rateField = value
            End Set
        End Property
        
        Public Property Amount() As Double
            Get
                Return Me.amountField
            End Get
            Set(ByVal value As Double)
                Me.amountField = value
            End Set
        End Property
        
        Public Property ItemWeight() As Double
            Get
                Return Me.itemWeightField
            End Get
            Set(ByVal value As Double)
                Me.itemWeightField = value
            End Set
        End Property
        
        Public Property ShipDate() As Date
            Get
                Return Me.shipDateField
            End Get
            Set(ByVal value As Date)
                Me.shipDateField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class OrderItem
        Inherits Object
        
        ''' <summary>
        ''' Kept as a String, so formatting such as leading zeros or prefixes passes through
        ''' unchanged.
        ''' </summary>
        Private orderNoField As String
        
        Private orderDateField As Date
        
        Private customerField As String
        
        ''' <summary>
        ''' ShipToID is a string, and CustomerShipToItem has no ID property. Nothing in these
        ''' classes resolves this value to a particular ship-to entry.
        ''' </summary>
        Private shipToIDField As String
        
        Private orderClassField As String
        
        Private memoField As String
        
        Private termField As String
        
        ''' <summary>
        ''' DueDate is stored, not derived from OrderDate and Term. Changing Term leaves DueDate as
        ''' it was.
        ''' </summary>
        Private dueDateField As Date
        
        Private shipViaField As String
        
        Private shipDateField As Date
        
        ''' <summary>
        ''' The backing field starts with a lower-case p, but the XML element takes the property
        ''' name POID. The field name therefore has no effect on the wire, only on binary
        ''' serialization.
        ''' </summary>
        Private pOIDField As String
        
        Private customerMessageField As String
        
        ''' <summary>
        ''' Discount, Freight, Tax, TaxTotal, Total, Subtotal, ShippingCharge and Handling are all
        ''' independent stored Doubles, and no setter recomputes another. For example, adding a
        ''' detail line with Amount 12 leaves Subtotal and Total unchanged until the caller assigns
        ''' new values.
        ''' </summary>
        Private discountField As Double
        
        Private freightField As Double
        
        ''' <summary>
        ''' SalesTax is a String, while Tax and TaxTotal are Doubles. The string is not parsed into
        ''' either amount.
        ''' </summary>
        Private salesTaxField As String
        
        Private taxField As Double
        
        Private taxTotalField As Double
        
        Private totalField As Double
        
        Private totalWeightField As Double
        
        Private shippingChargeField As Double
        
        Private handlingField As Double
        
        ''' <summary>
        ''' ApplyYN is a Boolean, so it serializes as true or false.
        ''' </summary>
        Private applyYNField As Boolean
        
        ''' <summary>
        ''' The flags Picked, Billed, Printed, Shipped, Backordered, Invoiced and Posted all start
        ''' False and are set one at a time. Nothing enforces an order among them, so Shipped can be
        ''' True while Picked is False.
        ''' </summary>
        Private pickedField As Boolean
        
        Private billedField As Boolean
        
        Private printedField As Boolean
        
        Private shippedField As Boolean
        
        Private backorderedField As Boolean
        
        Private invoicedField As Boolean
        
        Private trackingNumberField As String
        
        ''' <summary>
        ''' The card fields are ordinary strings plus a Date. They are serialized with the rest of
        ''' the order whenever it is sent, so CCNumber appears in the XML exactly as it was
        ''' assigned.
        ''' </summary>
        Private cCTypeField As String
        
        Private cCNameField As String
        
        Private cCNumberField As String
        
        ''' <summary>
        ''' Kept as a full Date. An unset value is DateTime.MinValue and is still written out.
        ''' </summary>
        Private cCExpDateField As Date
        
        Private approvalNumberField As String
        
        Private postedField As Boolean
        
        Private subtotalField As Double
        
        ''' <summary>
        ''' Nothing by default. When set, it serializes as an OrderDetailList wrapper holding
        ''' OrderDetailItem child elements, and it is left out entirely when Nothing. An array's
        ''' length is fixed once created, so adding a line means building a new array, for example
        ''' with ReDim Preserve, and assigning it back.
        ''' </summary>
        Private orderDetailListField() As OrderDetailItem
        
        Public Property OrderNo() As String
            Get
                Return Me.orderNoField
            End Get
            Set(ByVal value As String)
                Me.orderNoField = value
            End Set
        End Property
        
        Public Property OrderDate() As Date
            Get
                Return Me.orderDateField
            End Get
            Set(ByVal value As Date)
                Me.orderDateField = value
            End Set
        End Property
        
        Public Property Customer() As String
            Get
                Return Me.customerField
            End Get
            Set(ByVal value As String)
                Me.customerField = value
            End Set
        End Property
        
        Public Property ShipToID() As String
            Get
                Return Me.shipToIDField
            End Get
            Set(ByVal value As String)
                Me.shipToIDField = value
            End Set
        End Property
        
        Public Property OrderClass() As String
            Get
                Return Me.orderClassField
            End Get
            Set(ByVal value As String)
                Me.orderClassField = value
            End Set
        End Property
        
        Public Property Memo() As String
            Get
                Return Me.memoField
            End Get
            Set(ByVal value As String)
                Me.memoField = value
            End Set
        End Property
        
        Public Property Term() As String
            Get
                Return Me.termField
            End Get
            Set(ByVal value As String)
                Me.termField = value
            End Set
        End Property
        
        Public Property DueDate() As Date
            Get
                Return Me.dueDateField
            End Get
            Set(ByVal value As Date)
                Me.dueDateField = value
            End Set
        End Property
        
        Public Property ShipVia() As String
            Get
                Return Me.shipViaField
            End Get
            Set(ByVal value As String)
                Me.shipViaField = value
            End Set
        End Property
        
        Public Property ShipDate() As Date
            Get
                Return Me.shipDateField
            End Get
            Set(ByVal value As Date)
                Me.shipDateField = value
            End Set
        End Property
        
        Public Property POID() As String
            Get
                Return Me.pOIDField
            End Get
            Set(ByVal value As String)
                Me.pOIDField = value
            End Set
        End Property
        
        Public Property CustomerMessage() As String
            Get
                Return Me.customerMessageField
            End Get
            Set(ByVal value As String)
                Me.customerMessageField = value
            End Set
        End Property
        
        Public Property Discount() As Double
            Get
                Return Me.discountField
            End Get
            Set(ByVal value As Double)
                Me.discountField = value
            End Set
        End Property
        
        Public Property Freight() As Double
            Get
                Return Me.freightField
            End Get
            Set(ByVal value As Double)
                Me.freightField = value
            End Set
        End Property
        
        Public Property SalesTax() As String
            Get
                Return Me.salesTaxField
            End Get
            Set(ByVal value As String)
                Me.salesTaxField = value
            End Set
        End Property
        
        Public Property Tax() As Double
            Get
                Return Me.taxField
            End Get
            Set(ByVal value As Double)
                Me.taxField = value
            End Set
        End Property
        
        Public Property TaxTotal() As Double
            Get
                Return Me.taxTotalField
            End Get
            Set(ByVal value As Double)
                Me.taxTotalField = value
            End Set
        End Property
        
        Public Property Total() As Double
            Get
                Return Me.totalField
            End Get
            Set(ByVal value As Double)
                Me.totalField = value
            End Set
        End Property
        
        Public Property TotalWeight() As Double
            Get
                Return Me.totalWeightField
            End Get
            Set(ByVal value As Double)
                Me.totalWeightField = value
            End Set
        End Property
        
        Public Property ShippingCharge() As Double
            Get
                Return Me.shippingChargeField
            End Get
            Set(ByVal value As Double)
                Me.shippingChargeField = value
            End Set
        End Property
        
        Public Property Handling() As Double
            Get
                Return Me.handlingField
            End Get
            Set(ByVal value As Double)
                Me.handlingField = value
            End Set
        End Property
        
        Public Property ApplyYN() As Boolean
            Get
                Return Me.applyYNField
            End Get
            Set(ByVal value As Boolean)
                Me.applyYNField = value
            End Set
        End Property
        
        Public Property Picked() As Boolean
            Get
                Return Me.pickedField
            End Get
            Set(ByVal value As Boolean)
                Me.pickedField = value
            End Set
        End Property
        
        Public Property Billed() As Boolean
            Get
                Return Me.billedField
            End Get
            Set(ByVal value As Boolean)
                Me.billedField = value
            End Set
        End Property
        
        Public Property Printed() As Boolean
            Get
                Return Me.printedField
            End Get
            Set(ByVal value As Boolean)
                Me.printedField = value
            End Set
        End Property
        
        Public Property Shipped() As Boolean
            Get
                Return Me.shippedField
            End Get
            Set(ByVal value As Boolean)
                Me.shippedField = value
            End Set
        End Property
        
        Public Property Backordered() As Boolean
            Get
                Return Me.backorderedField
            End Get
            Set(ByVal value As Boolean)
                Me.backorderedField = value
            End Set
        End Property
        
        Public Property Invoiced() As Boolean
            Get
                Return Me.invoicedField
            End Get
            Set(ByVal value As Boolean)
                Me.invoicedField = value
            End Set
        End Property
        
        Public Property TrackingNumber() As String
            Get
                Return Me.trackingNumberField
            End Get
            Set(ByVal value As String)
                Me.trackingNumberField = value
            End Set
        End Property
        
        Public Property CCType() As String
            Get
                Return Me.cCTypeField
            End Get
            Set(ByVal value As String)
                Me.cCTypeField = value
            End Set
        End Property
        
        Public Property CCName() As String
            Get
                Return Me.cCNameField
            End Get
            Set(ByVal value As String)
                Me.cCNameField = value
            End Set
        End Property
        
        Public Property CCNumber() As String
            Get
                Return Me.cCNumberField
            End Get
            Set(ByVal value As String)
                Me.cCNumberField = value
            End Set
        End Property
        
        Public Property CCExpDate() As Date
            Get
                Return Me.cCExpDateField
            End Get
            Set(ByVal value As Date)
                Me.cCExpDateField = value
            End Set
        End Property
        
        Public Property ApprovalNumber() As String
            Get
                Return Me.approvalNumberField
            End Get
            Set(ByVal value As String)
                Me.approvalNumberField = value
            End Set
        End Property
        
        Public Property Posted() As Boolean
            Get
                Return Me.postedField
            End Get
            Set(ByVal value As Boolean)
                Me.postedField = value
            End Set
        End Property
        
        Public Property Subtotal() As Double
            Get
                Return Me.subtotalField
            End Get
            Set(ByVal value As Double)
                Me.subtotalField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the very array it stores. ReDim Preserve on a variable holding the returned
        ''' array creates a new array that this order does not see until it is assigned back through
        ''' this property.
        ''' </summary>
        Public Property OrderDetailList() As OrderDetailItem()
            Get
                Return Me.orderDetailListField
            End Get
            Set(ByVal value As OrderDetailItem())
                Me.orderDetailListField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class ItemItem
        Inherits Object
        
        ''' <summary>
        ''' ItemName is the only identifying string, since the class has no numeric ID field.
        ''' OrderDetailItem.Item is a separate string that nothing here checks against it.
        ''' </summary>
        Private itemNameField As String
        
        ''' <summary>
        ''' An Integer whose allowed values are not defined here. Any Integer is accepted and
        ''' serialized as a number.
        ''' </summary>
        Private itemTypeField As Integer
        
        ''' <summary>
        ''' Subitem and SubitemOf are independent. A parent name can be stored while the flag is
        ''' False, and it is serialized either way.
        ''' </summary>
        Private subitemField As Boolean
        
        Private subitemOfField As String
        
        Private purchaseDescriptionField As String
        
        ''' <summary>
        ''' Cost and SalesPrice are independent Doubles, so a SalesPrice below Cost is stored
        ''' without complaint.
        ''' </summary>
        Private costField As Double
        
        ''' <summary>
        ''' AccountCOGS, IncomeAccount and AssetAccount are plain strings. None is checked against
        ''' AccountItem records.
        ''' </summary>
        Private accountCOGSField As String
        
        Private preferredVendorField As String
        
        Private incomeAccountField As String
        
        Private salesPriceField As Double
        
        Private categoryField As String
        
        Private weightField As Double
        
        Private salesDescriptionField As String
        
        Private assetAccountField As String
        
        ''' <summary>
        ''' An Integer, unlike the Double quantities on order lines. Under Option Strict Off,
        ''' assigning a Double rounds half to even: 2.5 stores 2 and 3.5 stores 4. A value beyond
        ''' Integer range throws OverflowException.
        ''' </summary>
        Private quantityOnHandField As Integer
        
        ''' <summary>
        ''' TotalValue is stored, not derived. With QuantityOnHand 10 and Cost 2.5 it keeps whatever
        ''' was assigned, not 25, unless the caller sets it.
        ''' </summary>
        Private totalValueField As Double
        
        ''' <summary>
        ''' Nothing here compares ReorderPoint with QuantityOnHand. The class raises no signal when
        ''' stock drops to or below it.
        ''' </summary>
        Private reorderPointField As Integer
        
        ''' <summary>
        ''' A plain string, not parsed as a Uri, so relative paths or malformed text pass through
        ''' unchanged.
        ''' </summary>
        Private pictureURLField As String
        
        Private itemIsInactiveField As Boolean
        
        Public Property ItemName() As String
            Get
                Return Me.itemNameField
            End Get
            Set(ByVal value As String)
                Me.itemNameField = value
            End Set
        End Property
        
        Public Property ItemType() As Integer
            Get
                Return Me.itemTypeField
            End Get
            Set(ByVal value As Integer)
                Me.itemTypeField = value
            End Set
        End Property
        
        Public Property Subitem() As Boolean
            Get
                Return Me.subitemField
            End Get
            Set(ByVal value As Boolean)
                Me.subitemField = value
            End Set
        End Property
        
        Public Property SubitemOf() As String
            Get
                Return Me.subitemOfField
            End Get
            Set(ByVal value As String)
                Me.subitemOfField = value
            End Set
        End Property
        
        Public Property PurchaseDescription() As String
            Get
                Return Me.purchaseDescriptionField
            End Get
            Set(ByVal value As String)
                Me.purchaseDescriptionField = value
            End Set
        End Property
        
        Public Property Cost() As Double
            Get
                Return Me.costField
            End Get
            Set(ByVal value As Double)
                Me.costField = value
            End Set
        End Property
        
        Public Property AccountCOGS() As String
            Get
                Return Me.accountCOGSField
            End Get
            Set(ByVal value As String)
                Me.accountCOGSField = value
            End Set
        End Property
        
        Public Property PreferredVendor() As String
            Get
                Return Me.preferredVendorField
            End Get
            Set(ByVal value As String)
                Me.preferredVendorField = value
            End Set
        End Property
        
        Public Property IncomeAccount() As String
            Get
                Return Me.incomeAccountField
            End Get
            Set(ByVal value As String)
                Me.incomeAccountField = value
            End Set
        End Property
        
        Public Property SalesPrice() As Double
            Get
                Return Me.salesPriceField
            End Get
            Set(ByVal value As Double)
                Me.salesPriceField = value
            End Set
        End Property
        
        Public Property Category() As String
            Get
                Return Me.categoryField
            End Get
            Set(ByVal value As String)
                Me.categoryField = value
            End Set
        End Property
        
        Public Property Weight() As Double
            Get
                Return Me.weightField
            End Get
            Set(ByVal value As Double)
                Me.weightField = value
            End Set
        End Property
        
        Public Property SalesDescription() As String
            Get
                Return Me.salesDescriptionField
            End Get
            Set(ByVal value As String)
                Me.salesDescriptionField = value
            End Set
        End Property
        
        Public Property AssetAccount() As String
            Get
                Return Me.assetAccountField
            End Get
            Set(ByVal value As String)
                Me.assetAccountField = value
            End Set
        End Property
        
        Public Property QuantityOnHand() As Integer
            Get
                Return Me.quantityOnHandField
            End Get
            Set(ByVal value As Integer)
                Me.quantityOnHandField = value
            End Set
        End Property
        
        Public Property TotalValue() As Double
            Get
                Return Me.totalValueField
            End Get
            Set(ByVal value As Double)
                Me.totalValueField = value
            End Set
        End Property
        
        Public Property ReorderPoint() As Integer
            Get
                Return Me.reorderPointField
            End Get
            Set(ByVal value As Integer)
                Me.reorderPointField = value
            End Set
        End Property
        
        Public Property PictureURL() As String
            Get
                Return Me.pictureURLField
            End Get
            Set(ByVal value As String)
                Me.pictureURLField = value
            End Set
        End Property
        
        Public Property ItemIsInactive() As Boolean
            Get
                Return Me.itemIsInactiveField
            End Get
            Set(ByVal value As Boolean)
                Me.itemIsInactiveField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class CategoryItem
        Inherits Object
        
        ''' <summary>
        ''' Name is the only key-like field. Duplicates across CategoryItem objects are not detected
        ''' here, and ItemItem.Category is a separate string with no link to it.
        ''' </summary>
        Private nameField As String
        
        Private descriptionField As String
        
        Private pictureURLField As String
        
        ''' <summary>
        ''' A free-text string. Nothing here checks it against other CategoryItem names, so any
        ''' value, including one equal to this category's own Name, is stored as given.
        ''' </summary>
        Private belongsToFamilyField As String
        
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set(ByVal value As String)
                Me.nameField = value
            End Set
        End Property
        
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set(ByVal value As String)
                Me.descriptionField = value
            End Set
        End Property
        
        Public Property PictureURL() As String
            Get
                Return Me.pictureURLField
            End Get
            Set(ByVal value As String)
                Me.pictureURLField = value
            End Set
        End Property
        
        Public Property BelongsToFamily() As String
            Get
                Return Me.belongsToFamilyField
            End Get
            Set(ByVal value As String)
                Me.belongsToFamilyField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Carries the outcome of an asynchronous call that returns an array of PayEmployeeDetailItem.
    ''' It is built from the raw result array, the exception or Nothing, the cancelled flag and the
    ''' caller's state token, and hands the typed value out through Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetPayEmployeeDetailsListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the caller's array by reference, not a copy. Index 0 is the only slot Result
        ''' reads, and nothing checks the array's length.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Declared Friend, so only code in the same assembly can create one. The base constructor
        ''' keeps the exception, the cancelled flag and the user state, which are exposed as Error,
        ''' Cancelled and UserState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' ReadOnly and evaluated on every read. Reading it twice repeats the error check and the
        ''' cast, and returns the same array reference both times when the call succeeded.
        ''' </summary>
        Public ReadOnly Property Result() As PayEmployeeDetailItem()
            Get
                ' This call must come before any access to results. If Error is set, it throws a
                ' TargetInvocationException wrapping that error; otherwise, if Cancelled is True,
                ' it throws InvalidOperationException. Only when both checks pass does the cast
                ' below run, so a failed or cancelled call never yields a value.
                Me.RaiseExceptionIfNecessary
                ' CType from Object to an array type is a run-time cast. Nothing yields Nothing, a
                ' PayEmployeeDetailItem array is returned as that same array, and anything else
                ' throws InvalidCastException. An empty results array throws
                ' IndexOutOfRangeException here.
                Return CType(Me.results(0),PayEmployeeDetailItem())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same shape as the class above, but for a call whose single result is a String. Result
    ''' applies the same error and cancellation checks before reading slot 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class RepCheckCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the caller's array by reference. Only slot 0 is read, and nothing checks the
        ''' array's length.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Declared Friend, so only code in the same assembly can create one. The base class keeps
        ''' the exception, the cancelled flag and the user state.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The array is kept exactly as passed. If the creator later replaces results(0),
            ' Result returns the replaced value.
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' An error takes precedence over cancellation. When both are present, the caller
                ' receives the TargetInvocationException, whose InnerException is the original
                ' error.
                Me.RaiseExceptionIfNecessary
                ' CType from Object to String converts rather than only casting. A boxed Integer 5
                ' in slot 0 comes back as "5", and Nothing comes back as Nothing. An empty results
                ' array throws IndexOutOfRangeException.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
End Namespace
