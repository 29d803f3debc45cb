' Stand-in for the accounting web service: the items it keeps, in memory, per item type of the
' client's proxy, each keyed by the field that the client's forms use as the item's name.
Imports System.IO
Imports System.Reflection
Imports System.Xml
Imports System.Xml.Serialization

Public Class Store

    ''' <summary>The name field of each item type, as the forms record it after their New… call.</summary>
    Private Shared ReadOnly KeyFields As New Dictionary(Of String, String) From {
        {"AccountItem", "AccountName"}, {"AdjustmentItem", "Reference"}, {"BillPaymentItem", "Reference"},
        {"CategoryItem", "Name"}, {"CheckItem", "CheckID"}, {"ClassItem", "Name"},
        {"CompanyItem", "CompanyName"}, {"CreditItem", "CreditNo"}, {"CustomerItem", "Customer"},
        {"CustomerMessageItem", "Message"}, {"CustomerTypeItem", "CustomerType"}, {"EmployeeItem", "Name"},
        {"FamilyItem", "Name"}, {"InvoiceItem", "InvoiceNo"}, {"ItemItem", "ItemName"},
        {"JournalEntryItem", "EntryNo"}, {"MemorizedTransactionItem", "Name"}, {"NonStockItem", "ItemName"},
        {"OrderItem", "OrderNo"}, {"PaymentItem", "Reference"}, {"PaymentMethodItem", "PaymentMethod"},
        {"ProjectItem", "Project"}, {"PurchaseOrderItem", "PORef"}, {"ServiceItem", "ItemName"},
        {"ShippingMethodItem", "ShippingMethod"}, {"TaxItem", "TaxID"}, {"TaxGroupItem", "TaxGroupId"},
        {"TermItem", "Term"}, {"TimeTrackItem", "Reference"}, {"TransferItem", "Reference"},
        {"UserItem", "User"}, {"VendorItem", "Vendor"}, {"VendorTypeItem", "VendorType"},
        {"VoucherItem", "Reference"}, {"AccountTypeItem", "Description"}}

    Private ReadOnly items As New Dictionary(Of Type, List(Of Object))
    Private ReadOnly lastNumbers As New Dictionary(Of String, Integer)

    ''' <summary>Starts from the data file of what a new company holds.</summary>
    Public Sub New(ByVal dataFile As String)
        Dim document As New XmlDocument
        document.Load(dataFile)
        For Each element As XmlElement In document.DocumentElement.ChildNodes.OfType(Of XmlElement)()
            Dim type As Type = GetType(Service).Assembly.GetType(GetType(Service).Namespace & "." & element.LocalName, True)
            Add(New XmlSerializer(type, New XmlRootAttribute(element.LocalName) With {.Namespace = element.NamespaceURI}).Deserialize(New XmlNodeReader(element)))
        Next
    End Sub

    Public Shared Function KeyOf(ByVal item As Object) As String
        Return Convert.ToString(item.GetType().GetProperty(KeyFields(item.GetType().Name)).GetValue(item, Nothing))
    End Function

    ''' <summary>The stored items of a type, in the order they were added.</summary>
    Public Function All(ByVal type As Type) As List(Of Object)
        Dim list As List(Of Object) = Nothing
        If Not items.TryGetValue(type, list) Then
            list = New List(Of Object)
            items(type) = list
        End If
        Return list
    End Function

    Public Function All(Of T)() As List(Of T)
        Return All(GetType(T)).Cast(Of T)().ToList()
    End Function

    Public Function Find(ByVal type As Type, ByVal name As String) As Object
        Return All(type).FirstOrDefault(Function(i) String.Equals(KeyOf(i), name, StringComparison.OrdinalIgnoreCase))
    End Function

    Public Function Find(Of T)(ByVal name As String) As T
        Return CType(Find(GetType(T), name), T)
    End Function

    ''' <summary>The stored item of the name; the call is refused when there is none.</summary>
    Public Function Stored(Of T)(ByVal name As String) As T
        Dim item As T = Find(Of T)(name)
        If item Is Nothing Then Throw New ArgumentException("The " & GetType(T).Name & " '" & name & "' is not present.")
        Return item
    End Function

    Public Sub Add(ByVal item As Object)
        If String.IsNullOrEmpty(KeyOf(item)) Then Throw New ArgumentException("The " & item.GetType().Name & " has no name.")
        If Find(item.GetType(), KeyOf(item)) IsNot Nothing Then Throw New ArgumentException("'" & KeyOf(item) & "' is already present.")
        All(item.GetType()).Add(item)
    End Sub

    ''' <summary>Puts the item in the place of the stored one of the same name.</summary>
    Public Sub Replace(ByVal item As Object)
        Dim list As List(Of Object) = All(item.GetType())
        Dim index As Integer = list.IndexOf(Find(item.GetType(), KeyOf(item)))
        If index < 0 Then Throw New ArgumentException("'" & KeyOf(item) & "' is not present.")
        list(index) = item
    End Sub

    Public Sub Remove(ByVal item As Object)
        All(item.GetType()).Remove(item)
    End Sub

    ''' <summary>True while another stored item, or a line of one, names this item.</summary>
    Public Function IsNamed(ByVal item As Object) As Boolean
        Dim name As String = KeyOf(item)
        For Each other As Object In items.Values.SelectMany(Function(l) l)
            If other IsNot item AndAlso Names(other, name, True) Then Return True
        Next
        Return False
    End Function

    Private Shared Function Names(ByVal other As Object, ByVal name As String, ByVal skipKey As Boolean) As Boolean
        For Each p As PropertyInfo In other.GetType().GetProperties()
            If skipKey AndAlso KeyFields(other.GetType().Name) = p.Name Then Continue For
            ' A SubitemOf or SubaccountOf names its parent only while its Subitem or Subaccount is set.
            Dim flag As PropertyInfo = If(p.Name.EndsWith("Of"), other.GetType().GetProperty(p.Name.Substring(0, p.Name.Length - 2)), Nothing)
            If flag IsNot Nothing AndAlso flag.PropertyType Is GetType(Boolean) AndAlso Not CBool(flag.GetValue(other, Nothing)) Then Continue For
            Dim value As Object = p.GetValue(other, Nothing)
            If TypeOf value Is String AndAlso String.Equals(CStr(value), name, StringComparison.OrdinalIgnoreCase) Then Return True
            If TypeOf value Is Array Then
                For Each line As Object In CType(value, Array)
                    If line IsNot Nothing AndAlso Names(line, name, False) Then Return True
                Next
            End If
        Next
        Return False
    End Function

    ''' <summary>The next number of a document type that no stored item uses as its name.</summary>
    Public Function NextNumber(ByVal docType As String) As String
        Dim last As Integer = 0
        lastNumbers.TryGetValue(docType, last)
        Do
            last += 1
        Loop While items.Values.SelectMany(Function(l) l).Any(Function(i) KeyOf(i) = last.ToString())
        lastNumbers(docType) = last
        Return last.ToString()
    End Function

End Class
