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
        ''' The action URI must match the one the service advertises for this operation. With
        ''' Wrapped parameters, the request body is a single GetAccountsList element in the
        ''' tempuri.org namespace, with the arguments as its children (none here). The XmlArrayItem
        ''' on the return type makes each account in the response an item element, and IsNullable
        ''' False means no item is written as an explicit nil.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetAccountsList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAccountsList() As <System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> AccountItem()
            ' New Object(-1) {} is a zero-length array, matching the operation's empty parameter
            ' list. Invoke looks up this method's SOAP metadata by the name string, so that string
            ' must stay equal to the VB method name. It serializes the arguments, posts them to
            ' Url and returns the response values with the return value first. A SOAP fault
            ' surfaces here as a SoapException.
            Dim results() As Object = Me.Invoke("GetAccountsList", New Object(-1) {})
            ' results(0) is the deserialized return element, and CType hands it back as the
            ' declared array type, with the accounts in the order they appear in the response.
            Return CType(results(0),AccountItem())
        End Function
        
        ''' <summary>
        ''' Each GetAccountsList_ variant repeats this pattern and differs only in the operation
        ''' name, which appears three times: in the action URI, the method name and the Invoke
        ''' string. All three must change together, or Invoke cannot find the metadata or the
        ''' request goes out under a different action.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetAccountsList_Asset", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAccountsList_Asset() As <System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> AccountItem()
            Dim results() As Object = Me.Invoke("GetAccountsList_Asset", New Object(-1) {})
            Return CType(results(0),AccountItem())
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetAccountsList_Bank", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAccountsList_Bank() As <System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> AccountItem()
            Dim results() As Object = Me.Invoke("GetAccountsList_Bank", New Object(-1) {})
            Return CType(results(0),AccountItem())
        End Function
        
        ''' <summary>
        ''' BankAndCreditCard is one operation with a single Invoke, not a client-side merge of the
        ''' Bank list with another call.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetAccountsList_BankAndCreditCard", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAccountsList_BankAndCreditCard() As <System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> AccountItem()
            Dim results() As Object = Me.Invoke("GetAccountsList_BankAndCreditCard", New Object(-1) {})
            Return CType(results(0),AccountItem())
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetAccountsList_COGS", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAccountsList_COGS() As <System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> AccountItem()
            Dim results() As Object = Me.Invoke("GetAccountsList_COGS", New Object(-1) {})
            Return CType(results(0),AccountItem())
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetAccountsList_Expense", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAccountsList_Expense() As <System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> AccountItem()
            Dim results() As Object = Me.Invoke("GetAccountsList_Expense", New Object(-1) {})
            Return CType(results(0),AccountItem())
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetAccountsList_Income", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAccountsList_Income() As <System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> AccountItem()
            Dim results() As Object = Me.Invoke("GetAccountsList_Income", New Object(-1) {})
            Return CType(results(0),AccountItem())
        End Function
        
        ''' <summary>
        ''' NotBank is likewise fetched in one call, and this client applies no filtering of its
        ''' own.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetAccountsList_NotBank", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAccountsList_NotBank() As <System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> AccountItem()
            Dim results() As Object = Me.Invoke("GetAccountsList_NotBank", New Object(-1) {})
            Return CType(results(0),AccountItem())
        End Function
        
        ''' <summary>
        ''' In this parameterized operation, accountName is sent as a child element named after the
        ''' VB parameter, so renaming the parameter changes what goes on the wire.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetAccount", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAccount(ByVal accountName As String) As AccountItem
            ' The argument array is positional and must follow the method's parameter order.
            Dim results() As Object = Me.Invoke("GetAccount", New Object() {accountName})
            Return CType(results(0),AccountItem)
        End Function
        
        ''' <summary>
        ''' The AccountItem is serialized whole by the XmlSerializer, so only its public read/write
        ''' members reach the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NewAccount", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub NewAccount(ByVal account As AccountItem)
            ' The operation returns nothing, so Invoke's result array is discarded.
            Me.Invoke("NewAccount", New Object() {account})
        End Sub
        
        ''' <summary>
        ''' SetAccount sends the same shape as NewAccount. No separate key is passed, so any lookup
        ''' of the record to change can rely only on the item's own fields.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetAccount", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SetAccount(ByVal account As AccountItem)
            Me.Invoke("SetAccount", New Object() {account})
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RemoveAccount", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RemoveAccount(ByVal accountName As String) As Object
            ' Unlike the other functions, this one returns its result as Object with no cast,
            ' which leaves the conversion to the caller under late binding.
            Dim results() As Object = Me.Invoke("RemoveAccount", New Object() {accountName})
            Return results(0)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AccountNameIsPresent", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AccountNameIsPresent(ByVal accountName As String) As Boolean
            Dim results() As Object = Me.Invoke("AccountNameIsPresent", New Object() {accountName})
            ' CType unboxes the deserialized Boolean result.
            Return CType(results(0),Boolean)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetAccountTypesList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAccountTypesList() As <System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> AccountTypeItem()
            ' Account types come back as AccountTypeItem elements, each wrapped as item like the
            ' account lists.
            Dim results() As Object = Me.Invoke("GetAccountTypesList", New Object(-1) {})
            Return CType(results(0),AccountTypeItem())
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetAccountRegisterList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAccountRegisterList(ByVal accountName As String) As <System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> AccountRegisterItem()
            ' accountName is the only argument, and the whole register list for it arrives in one
            ' round trip.
            Dim results() As Object = Me.Invoke("GetAccountRegisterList", New Object() {accountName})
            Return CType(results(0),AccountRegisterItem())
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetSetupCompany", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SetSetupCompany(ByVal company As CompanyItem)
            ' Nothing is returned to confirm the write, so a failure shows only as an exception
            ' from Invoke.
            Me.Invoke("SetSetupCompany", New Object() {company})
        End Sub
    End Class
    
    ''' <summary>
    ''' The kind of an item in ItemItem.ItemType. Non-stock items are written as 5 and service
    ''' items as 9 by their own forms.
    ''' </summary>
    Public Enum ItemTypeEnum
        ''' <summary>
        ''' An ItemType value other than 1 has no named member here, so converting it to this enum
        ''' gives an unnamed value whose ToString is just the number.
        ''' </summary>
        Inventory = 1
    End Enum
    
End Namespace
