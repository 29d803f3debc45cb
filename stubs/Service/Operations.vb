' Stand-in for the accounting web service: how it answers each operation. An operation that has a
' method of its own name here is answered by that method; the plain Get…, Get…List, New…, Set…,
' Remove… and …NameIsPresent operations of every item type are answered by Generic. The accounts'
' balances are settled from the books before each operation.
Imports System.Reflection

Partial Public Class Operations

    Public ReadOnly Store As Store

    Public Sub New(ByVal store As Store)
        Me.Store = store
    End Sub

    Public Function Invoke(ByVal method As MethodInfo, ByVal args As Object()) As Object
        SettleBalances()
        Dim own As MethodInfo = GetType(Operations).GetMethod(method.Name, BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.DeclaredOnly)
        If own IsNot Nothing Then Return own.Invoke(Me, args)
        Return Generic(method, args)
    End Function

    Private Function Generic(ByVal method As MethodInfo, ByVal args As Object()) As Object
        Dim name As String = method.Name
        Dim returns As Type = method.ReturnType
        If name.EndsWith("NameIsPresent") Then
            Return Store.Find(TypeOfStem(name.Substring(0, name.Length - "NameIsPresent".Length)), CStr(args(0))) IsNot Nothing
        ElseIf name.StartsWith("Get") AndAlso returns.IsArray AndAlso args.Length = 0 Then
            Return ToArray(returns.GetElementType(), Store.All(returns.GetElementType()))
        ElseIf name.StartsWith("Get") AndAlso args.Length = 1 AndAlso Not returns.IsArray Then
            Return Store.Find(returns, CStr(args(0)))
        ElseIf name.StartsWith("New") AndAlso args.Length = 1 Then
            Store.Add(args(0))
            Return Nothing
        ElseIf name.StartsWith("Set") AndAlso args.Length = 1 Then
            Store.Replace(args(0))
            Return Nothing
        ElseIf name.StartsWith("Remove") AndAlso args.Length = 1 Then
            Dim item As Object = Store.Find(TypeOfStem(name.Substring("Remove".Length)), CStr(args(0)))
            If item Is Nothing OrElse Store.IsNamed(item) OrElse IsPosted(item) Then Return False
            Store.Remove(item)
            Return True
        End If
        Throw New NotSupportedException("The stand-in service does not answer the operation '" & name & "'.")
    End Function

    ''' <summary>The item type of an operation stem, from the proxy's New… or Set… of that stem.</summary>
    Private Shared Function TypeOfStem(ByVal stem As String) As Type
        Dim method As MethodInfo = If(GetType(Service).GetMethod("New" & stem), GetType(Service).GetMethod("Set" & stem))
        Return method.GetParameters()(0).ParameterType
    End Function

    Public Shared Function ToArray(ByVal type As Type, ByVal list As IEnumerable(Of Object)) As Array
        Dim items As Object() = list.ToArray()
        Dim result As Array = Array.CreateInstance(type, items.Length)
        items.CopyTo(result, 0)
        Return result
    End Function

#Region "Login and company"
    Public Function ValidateConnection() As Boolean
        Return True
    End Function

    Public Function ValidateUser(ByVal userName As String, ByVal password As String) As Boolean
        Dim user As UserItem = Store.Find(Of UserItem)(userName)
        Return user IsNot Nothing AndAlso user.Password = password
    End Function

    Public Function GetSetupCompany() As CompanyItem
        Return Store.All(Of CompanyItem)().First()
    End Function

    Public Sub SetSetupCompany(ByVal company As CompanyItem)
        Store.Remove(GetSetupCompany())
        Store.Add(company)
    End Sub

    ''' <summary>Whether freight is taxed, as the company is set up.</summary>
    Public Function GetCompanyFreight() As Boolean
        Return GetSetupCompany().TaxFreight
    End Function

    Public Function GetNewDocumentNumber(ByVal docType As String) As String
        Return Store.NextNumber(docType)
    End Function
#End Region

#Region "Accounts by type"
    Private Function AccountsOfType(ByVal ParamArray types As String()) As AccountItem()
        Return Store.All(Of AccountItem)().Where(Function(a) types.Contains(a.AccountType)).ToArray()
    End Function

    Public Function GetAccountsList_Asset() As AccountItem()
        Return AccountsOfType("Other Current Asset", "Fixed Asset", "Other Asset")
    End Function

    Public Function GetAccountsList_Bank() As AccountItem()
        Return AccountsOfType("Bank")
    End Function

    Public Function GetBankAccountsList() As AccountItem()
        Return GetAccountsList_Bank()
    End Function

    Public Function GetAccountsList_BankAndCreditCard() As AccountItem()
        Return AccountsOfType("Bank", "Credit Card")
    End Function

    Public Function GetAccountsList_COGS() As AccountItem()
        Return AccountsOfType("Cost of Goods Sold")
    End Function

    Public Function GetAccountsList_Expense() As AccountItem()
        Return AccountsOfType("Expense", "Other Expense")
    End Function

    Public Function GetAccountsList_Income() As AccountItem()
        Return AccountsOfType("Income", "Other Income")
    End Function

    Public Function GetAccountsList_NotBank() As AccountItem()
        Return Store.All(Of AccountItem)().Where(Function(a) a.AccountType <> "Bank").ToArray()
    End Function

    Public Function GetAccountsPayableList() As AccountItem()
        Return AccountsOfType("Accounts Payable")
    End Function

    Public Function GetAccountsReceivableList() As AccountItem()
        Return AccountsOfType("Accounts Receivable")
    End Function
#End Region

End Class
