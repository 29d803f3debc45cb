' Stand-in for the accounting web service, which is another program and not in this repository.
' This part answers the general ledger: posting journal entries, transfers and adjustments, the
' accounts' opening balances, bank reconciliation, an account's register and the find-transaction
' searches, all from the documents the Store keeps (whichever screen created them).
Imports System.Globalization
Imports System.Text.RegularExpressions

Partial Public Class Operations

    ''' <summary>Reconciled items whose item type has no Cleared field of its own, as "type|id".</summary>
    Private ReadOnly clearedItems As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)

    Private Shared ReadOnly CreditNormalTypes As String() = {"Accounts Payable", "Credit Card", "Other Current Liability",
        "Long Term Liability", "Equity", "Income", "Other Income"}

#Region "Accounts and their movements"
    ''' <summary>The account a document names, by its name or, where the company uses account numbers, its number.</summary>
    Private Function AccountOf(ByVal nameOrNumber As String) As AccountItem
        If String.IsNullOrEmpty(nameOrNumber) Then Return Nothing
        Return If(Store.Find(Of AccountItem)(nameOrNumber),
                  Store.All(Of AccountItem)().FirstOrDefault(Function(a) String.Equals(a.AccountNumber, nameOrNumber, StringComparison.OrdinalIgnoreCase)))
    End Function

    ''' <summary>A check's view asks for its bank account as the check names it: by name, or by number where the company uses numbers.</summary>
    Public Function GetAccount(ByVal accountName As String) As AccountItem
        Return AccountOf(accountName)
    End Function

    Private Function SameAccount(ByVal named As String, ByVal account As String) As Boolean
        Dim a As AccountItem = AccountOf(named)
        Dim b As AccountItem = AccountOf(account)
        If a IsNot Nothing AndAlso b IsNot Nothing Then Return a Is b
        Return String.Equals(named, account, StringComparison.OrdinalIgnoreCase)
    End Function

    ''' <summary>
    ''' What a debit and a credit do to an account's balance: a credit-normal account (balance type
    ''' Credit, or by its type when the balance type is N/A) grows by credits, any other by debits.
    ''' </summary>
    Private Function Movement(ByVal account As String, ByVal debit As Double, ByVal credit As Double) As Double
        Dim item As AccountItem = AccountOf(account)
        Dim creditNormal As Boolean = item IsNot Nothing AndAlso (item.BalanceType = 1 OrElse
            (item.BalanceType = 0 AndAlso CreditNormalTypes.Contains(item.AccountType)))
        Return If(creditNormal, credit - debit, debit - credit)
    End Function

    ''' <summary>The company's account of the type (its Accounts Receivable, its Accounts Payable).</summary>
    Private Function AccountOfType(ByVal type As String) As String
        Return AccountsOfType(type).Select(Function(a) a.AccountName).FirstOrDefault()
    End Function

    ''' <summary>A bill payment is a check on Accounts Payable; any other (a commission, an expense) is a plain check.</summary>
    Private Function IsBillPayment(ByVal check As CheckItem) As Boolean
        Return AccountOf(check.DebitAccount) IsNot Nothing AndAlso SameAccount(check.DebitAccount, AccountOfType("Accounts Payable"))
    End Function

    ''' <summary>Each account's balance, in cents: its opening balance and what the lines of the booked documents do to it.</summary>
    Friend Sub SettleBalances()
        Dim booked As List(Of Line) = Lines()
        For Each account As AccountItem In Store.All(Of AccountItem)()
            account.Balance = Math.Round(account.OpeningBalance + booked.Where(Function(l) l.Account = account.AccountName).Sum(Function(l) Movement(l.Account, l.Debit, l.Credit)), 2)
        Next
    End Sub
#End Region

#Region "Posting"
    ''' <summary>True when the document has a Posted field and it is set.</summary>
    Friend Shared Function IsPosted(ByVal document As Object) As Boolean
        Dim posted = document.GetType().GetProperty("Posted")
        Return posted IsNot Nothing AndAlso CBool(posted.GetValue(document, Nothing))
    End Function

    ''' <summary>
    ''' Posts the document once, and its lines (LinesOf) are then in the books; refused when a line
    ''' names an account that is not present. A document posted already (from another window of it)
    ''' is left as it is, and Nothing is returned.
    ''' </summary>
    Private Function Post(Of T)(ByVal id As String) As T
        Dim document As Object = Store.Stored(Of T)(id)
        If document.Posted Then Return Nothing
        Dim missing As Line = LinesOf(document).FirstOrDefault(Function(l) AccountOf(l.Account) Is Nothing)
        If missing IsNot Nothing Then Throw New ArgumentException("The account '" & missing.Account & "' is not present.")
        document.Posted = True
        Return document
    End Function

    Public Sub PostJournalEntry(ByVal id As String)
        Post(Of JournalEntryItem)(id)
    End Sub

    ''' <summary>The transfer moves its amount from one account to the other, as it was saved with them.</summary>
    Public Sub PostTransfer(ByVal id As String, ByVal amount As Double, ByVal fromaccount As String, ByVal toaccount As String)
        Post(Of TransferItem)(id)
    End Sub

    ''' <summary>Books each line's value difference (LinesOf); each line's item takes its new quantity and value.</summary>
    Public Sub PostAdjustment(ByVal id As String, ByVal value As Double, ByVal accountID As String)
        Dim adjustment As AdjustmentItem = Post(Of AdjustmentItem)(id)
        If adjustment Is Nothing Then Return
        For Each line As AdjustmentDetailItem In If(adjustment.AdjustmentDetailList, {})
            Dim item As ItemItem = Store.Find(Of ItemItem)(line.Item)
            If item Is Nothing Then Continue For
            item.QuantityOnHand = CInt(line.NewQty)
            item.TotalValue = line.NewValue
        Next
    End Sub
#End Region

#Region "Opening balances"
    Public Function GetOpBalances() As AccountItem()
        Return Store.All(Of AccountItem)().ToArray()
    End Function

    ''' <summary>Sets an account's opening balance; its balance moves by the change (SettleBalances).</summary>
    Public Sub SetOpBalances(ByVal accountName As String, ByVal openingBalance As Double)
        Dim account As AccountItem = AccountOf(accountName)
        If account Is Nothing Then Throw New ArgumentException("The account '" & accountName & "' is not present.")
        account.OpeningBalance = openingBalance
    End Sub
#End Region

#Region "Register and bank reconciliation"
    ''' <summary>One debit or credit that a booked document puts on one account, named as the chart names it.</summary>
    Private Class Line
        Public Type, Id, Number, Memo, Account As String
        Public [Date] As Date
        Public Debit, Credit As Double
        Public Document As Object
    End Class

    Private Shared ReadOnly DocumentTypes As Type() = {GetType(JournalEntryItem), GetType(TransferItem), GetType(AdjustmentItem), GetType(CheckItem),
        GetType(PaymentItem), GetType(VoucherItem), GetType(InvoiceItem), GetType(CreditItem)}

    ''' <summary>
    ''' The books: the lines of every booked document. Account balances, the register, bank
    ''' reconciliation and the general ledger reports all read them.
    ''' </summary>
    Private Function Lines() As List(Of Line)
        Return DocumentTypes.SelectMany(Function(type) Store.All(type)).Where(AddressOf Booked).SelectMany(AddressOf LinesOf).ToList()
    End Function

    ''' <summary>True once a document is in the books: posted, where the service posts its kind.</summary>
    Private Shared Function Booked(ByVal document As Object) As Boolean
        Dim kind As String = document.GetType().Name
        Return GetType(Service).GetMethod("Post" & kind.Substring(0, kind.Length - "Item".Length)) Is Nothing OrElse IsPosted(document)
    End Function

    ''' <summary>
    ''' The one booking rule: what a document debits and credits, each account by its normal side
    ''' (Movement). A sale's total is on Accounts Receivable against its lines' income accounts and
    ''' its tax group's accounts, a credit the reverse; a customer payment is on its deposit account
    ''' against Accounts Receivable; a voucher's lines are on their accounts against Accounts
    ''' Payable; an inventory adjustment's lines' value differences are on their items' asset
    ''' accounts against the adjustment account; a check is on its debit account (Accounts Payable
    ''' for a bill payment) against its bank or card account, and a voided one is at nothing.
    ''' </summary>
    Private Function LinesOf(ByVal document As Object) As List(Of Line)
        Dim list As New List(Of Line)
        ' A debit as a positive amount, a credit as a negative one; a line that names no account books nothing.
        Dim add = Sub(account As String, amount As Double, note As String)
                      If String.IsNullOrEmpty(account) Then Return
                      Dim named As AccountItem = AccountOf(account)
                      list.Add(New Line With {.Account = If(named Is Nothing, account, named.AccountName), .Memo = note,
                          .Debit = Math.Max(amount, 0), .Credit = Math.Max(-amount, 0), .Document = document})
                  End Sub
        ' The total on one account against the parts on theirs; what the parts leave of the total
        ' (discount, freight, handling) falls on the first part's account.
        Dim against = Sub(account As String, total As Double, parts As IEnumerable(Of (Account As String, Amount As Double, Memo As String)))
                          add(account, total, Nothing)
                          Dim rest As Double = total - parts.Sum(Function(p) p.Amount)
                          For Each part In parts.Where(Function(p) Not String.IsNullOrEmpty(p.Account))
                              add(part.Account, -part.Amount - rest, part.Memo)
                              rest = 0
                          Next
                      End Sub
        Dim type As String, id As String, number As String = Nothing, day As Date, memo As String = Nothing
        If TypeOf document Is JournalEntryItem Then
            Dim e As JournalEntryItem = document
            type = "Journal Entry" : id = e.EntryNo : day = e.EntryDate
            For Each l As JournalEntryDetailItem In Lines(e.JournalEntryDetailList)
                add(l.Account, l.Debit - l.Credit, l.Memo)
            Next
        ElseIf TypeOf document Is TransferItem Then
            Dim t As TransferItem = document
            type = "Transfer" : id = t.Reference : day = t.TransferDate : memo = t.Memo
            add(t.ToAccount, t.Amount, Nothing)
            add(t.FromAccount, -t.Amount, Nothing)
        ElseIf TypeOf document Is AdjustmentItem Then
            Dim a As AdjustmentItem = document
            type = "Inv Adjust" : id = a.Reference : day = a.AdjDate : memo = a.Memo
            against(a.AdjustmentAccount, -Lines(a.AdjustmentDetailList).Sum(Function(l) l.ValueDifference),
                Lines(a.AdjustmentDetailList).Select(Function(l) (Store.Find(Of ItemItem)(l.Item)?.AssetAccount, -l.ValueDifference, CStr(Nothing))))
        ElseIf TypeOf document Is CheckItem Then
            Dim c As CheckItem = document
            type = If(c.Voided, "Void Check", If(IsBillPayment(c), "Bill Pmt", "Check"))
            id = c.CheckID.ToString() : number = c.CheckNo : day = c.CheckDate : memo = c.Memo
            add(c.DebitAccount, If(c.Voided, 0, c.Amount), Nothing)
            add(c.Account, -If(c.Voided, 0, c.Amount), Nothing)
        ElseIf TypeOf document Is PaymentItem Then
            Dim p As PaymentItem = document
            type = "Cust Pmt" : id = p.Reference : number = If(p.CheckNo, p.Reference) : day = p.PaymentDate : memo = p.Memo
            add(p.Account, p.PaymentAmount, Nothing)
            add(AccountOfType("Accounts Receivable"), -p.PaymentAmount, Nothing)
        ElseIf TypeOf document Is VoucherItem Then
            Dim v As VoucherItem = document
            type = "Voucher" : id = v.Reference : day = v.VoucherDate : memo = v.Memo
            against(AccountOfType("Accounts Payable"), -v.Amount, Lines(v.VoucherDetailList).Select(Function(l) (l.Account, -l.Amount, l.Memo)))
        ElseIf TypeOf document Is InvoiceItem Then
            Dim i As InvoiceItem = document
            type = "Invoice" : id = i.InvoiceNo : day = i.InvoiceDate : memo = i.Memo
            against(AccountOfType("Accounts Receivable"), i.Total, Lines(i.InvoiceDetailList).Select(Function(l) (IncomeAccountOf(l.Item), l.Amount, CStr(Nothing))).
                Concat(TaxOf(i.SalesTax, i.TaxTotal)))
        Else
            Dim c As CreditItem = document
            type = "Cust Credit" : id = c.CreditNo : day = c.CreditDate : memo = c.Memo
            against(AccountOfType("Accounts Receivable"), -c.Total, Lines(c.creditDetailList).Select(Function(l) (IncomeAccountOf(l.Item), -l.Amount, CStr(Nothing))).
                Concat(TaxOf(c.SalesTax, -c.TaxTotal)))
        End If
        For Each l As Line In list
            l.Type = type : l.Id = id : l.Number = If(number, id) : l.Date = day : l.Memo = If(l.Memo, memo)
        Next
        Return list
    End Function

    ''' <summary>A sale's tax on the accounts of its tax group's taxes, in proportion to their percents.</summary>
    Private Function TaxOf(ByVal group As String, ByVal tax As Double) As IEnumerable(Of (Account As String, Amount As Double, Memo As String))
        Dim found As TaxGroupItem = Store.Find(Of TaxGroupItem)(group)
        Dim taxes As TaxItem() = Lines(If(found Is Nothing, Nothing, found.GroupDetails)).Select(Function(t) If(Store.Find(Of TaxItem)(t.TaxID), t)).ToArray()
        Dim percent As Double = taxes.Sum(Function(t) t.Percent)
        Return taxes.Where(Function(t) percent <> 0).Select(Function(t) (t.Account, tax * t.Percent / percent, t.TaxID))
    End Function

    ''' <summary>The income account of a sold item, whichever kind of item it is.</summary>
    Private Function IncomeAccountOf(ByVal itemName As String) As String
        Dim item As ItemItem = Store.Find(Of ItemItem)(itemName)
        If item IsNot Nothing Then Return item.IncomeAccount
        Dim nonStock As NonStockItem = Store.Find(Of NonStockItem)(itemName)
        If nonStock IsNot Nothing Then Return nonStock.Account
        Dim service As ServiceItem = Store.Find(Of ServiceItem)(itemName)
        Return If(service Is Nothing, Nothing, service.Account)
    End Function

    ''' <summary>Each booked document that touches the account, with what it does to the account's balance.</summary>
    Public Function GetAccountRegisterList(ByVal accountName As String) As AccountRegisterItem()
        Dim all As List(Of Line) = Lines()
        Dim result As New List(Of AccountRegisterItem)
        For Each document In all.Where(Function(l) SameAccount(l.Account, accountName)).GroupBy(Function(l) l.Document)
            Dim first As Line = document.First()
            Dim others As String() = all.Where(Function(l) l.Document Is document.Key AndAlso Not SameAccount(l.Account, accountName)).
                Select(Function(l) l.Account).Distinct(StringComparer.OrdinalIgnoreCase).ToArray()
            result.Add(New AccountRegisterItem With {.TransferId = first.Id, .TransferType = first.Type, .TransferDate = first.Date,
                .TransferNum = first.Number, .Memo = first.Memo, .Split = If(others.Length = 1, others(0), If(others.Length = 0, "", "-split-")),
                .Amount = document.Sum(Function(l) Movement(accountName, l.Debit, l.Credit))})
        Next
        Return result.OrderBy(Function(r) r.TransferDate).ToArray()
    End Function

    Private Function IsCleared(ByVal line As Line) As Boolean
        Dim cleared = line.Document.GetType().GetProperty("Cleared")
        If cleared IsNot Nothing Then Return CBool(cleared.GetValue(line.Document, Nothing))
        Return clearedItems.Contains(line.Type & "|" & line.Id)
    End Function

    ''' <summary>The account's booked, uncleared items, voided checks aside, each with what it does to the balance.</summary>
    Private Function Uncleared(ByVal accountName As String) As IEnumerable(Of BankReconcilationItem)
        Return Lines().Where(Function(l) SameAccount(l.Account, accountName) AndAlso l.Type <> "Void Check" AndAlso Not IsCleared(l)).
            GroupBy(Function(l) l.Document).
            Select(Function(d) New BankReconcilationItem With {.Reference = d.First().Id, .RecType = d.First().Type, .RecDate = d.First().Date,
                .Amount = d.Sum(Function(l) Movement(accountName, l.Debit, l.Credit))}).ToList()
    End Function

    ''' <summary>The uncleared items that raise the account's balance (deposits, transfers in…).</summary>
    Public Function GetBankRecCredits(ByVal accountName As String) As BankReconcilationItem()
        Return Uncleared(accountName).Where(Function(i) i.Amount > 0).ToArray()
    End Function

    ''' <summary>The uncleared items that lower the account's balance (checks, payments, transfers out…), as positive amounts.</summary>
    Public Function GetBankRecDebits(ByVal accountName As String) As BankReconcilationItem()
        Dim items As BankReconcilationItem() = Uncleared(accountName).Where(Function(i) i.Amount < 0).ToArray()
        For Each item As BankReconcilationItem In items
            item.Amount = -item.Amount
        Next
        Return items
    End Function

    ''' <summary>Marks the item of that type and reference Cleared.</summary>
    Public Sub UpdateBankRec(ByVal ref As String, ByVal itemType As String)
        Dim line As Line = Lines().FirstOrDefault(Function(l) l.Type = itemType AndAlso l.Id = ref)
        If line Is Nothing Then Throw New ArgumentException("The " & itemType & " '" & ref & "' is not present.")
        Dim cleared = line.Document.GetType().GetProperty("Cleared")
        If cleared IsNot Nothing Then
            cleared.SetValue(line.Document, True, Nothing)
        Else
            clearedItems.Add(line.Type & "|" & line.Id)
        End If
    End Sub
#End Region

#Region "Find transaction"
    ''' <summary>
    ''' Whether a field meets a criterion as the search screens write it: LIKE 'pattern' (% and _),
    ''' or =, &lt;&gt;, &lt;, &gt;, &lt;=, &gt;= with a quoted value or a bare 0/1. Dates compare by
    ''' day, numbers by value, flags as 0/1, other text without regard to case.
    ''' </summary>
    Friend Shared Function Meets(ByVal field As Object, ByVal criterion As String) As Boolean
        Dim m As Match = Regex.Match(If(criterion, ""), "^\s*(LIKE|=|<>|!=|<=|>=|<|>)\s*(?:'((?:[^']|'')*)'|([-\w.]+))\s*$", RegexOptions.IgnoreCase)
        If Not m.Success Then Throw New ArgumentException("The search criterion '" & criterion & "' is not understood.")
        Dim op As String = m.Groups(1).Value.ToUpperInvariant()
        Dim operand As String = If(m.Groups(2).Success, m.Groups(2).Value.Replace("''", "'"), m.Groups(3).Value)
        If op = "LIKE" Then
            Dim text As String = If(TypeOf field Is Date, CDate(field).ToString(CultureInfo.CurrentCulture), Convert.ToString(field, CultureInfo.InvariantCulture))
            Dim pattern As String = "^" & Regex.Escape(operand).Replace("%", ".*").Replace("_", ".") & "$"
            Return Regex.IsMatch(If(text, ""), pattern, RegexOptions.IgnoreCase Or RegexOptions.Singleline)
        End If
        Dim order As Integer = Compare(field, operand)
        Select Case op
            Case "=" : Return order = 0
            Case "<>", "!=" : Return order <> 0
            Case "<" : Return order < 0
            Case ">" : Return order > 0
            Case "<=" : Return order <= 0
            Case Else : Return order >= 0
        End Select
    End Function

    Private Shared Function Compare(ByVal field As Object, ByVal operand As String) As Integer
        Dim day As Date, number As Double
        If TypeOf field Is Date Then
            If Not ParseDate(operand, day) Then Throw New ArgumentException("'" & operand & "' is not a date.")
            Return CDate(field).Date.CompareTo(day.Date)
        ElseIf TypeOf field Is Boolean Then
            Return If(CBool(field), 1, 0).CompareTo(If(operand = "1" OrElse operand.Equals("true", StringComparison.OrdinalIgnoreCase), 1, 0))
        ElseIf TypeOf field Is Double OrElse TypeOf field Is Integer Then
            If Not Double.TryParse(operand, NumberStyles.Float, CultureInfo.InvariantCulture, number) Then Throw New ArgumentException("'" & operand & "' is not a number.")
            Return Convert.ToDouble(field).CompareTo(number)
        End If
        Dim text As String = If(Convert.ToString(field), "")
        Dim fieldNumber As Double, fieldDay As Date
        If Double.TryParse(text, NumberStyles.Float, CultureInfo.InvariantCulture, fieldNumber) AndAlso
           Double.TryParse(operand, NumberStyles.Float, CultureInfo.InvariantCulture, number) Then Return fieldNumber.CompareTo(number)
        If ParseDate(text, fieldDay) AndAlso ParseDate(operand, day) Then Return fieldDay.Date.CompareTo(day.Date)
        Return String.Compare(text, operand, StringComparison.OrdinalIgnoreCase)
    End Function

    ''' <summary>A date as the search screen's date pickers write it (this machine's short date), or ISO.</summary>
    Private Shared Function ParseDate(ByVal text As String, ByRef day As Date) As Boolean
        Return Date.TryParse(text, CultureInfo.CurrentCulture, DateTimeStyles.None, day) OrElse
               Date.TryParse(text, CultureInfo.InvariantCulture, DateTimeStyles.None, day)
    End Function

    Private Shared Function MeetsAll(ByVal ParamArray pairs As Object()) As Boolean
        For i As Integer = 0 To pairs.Length - 1 Step 2
            If Not Meets(pairs(i), CStr(pairs(i + 1))) Then Return False
        Next
        Return True
    End Function

    ''' <summary>An empty account, class or item asks for any; otherwise the document must name it.</summary>
    Private Function NamesAccount(ByVal wanted As String, ByVal ParamArray accounts As String()) As Boolean
        Return String.IsNullOrEmpty(wanted) OrElse accounts.Any(Function(a) SameAccount(a, wanted))
    End Function

    Private Shared Function Same(ByVal wanted As String, ByVal ParamArray values As String()) As Boolean
        Return String.IsNullOrEmpty(wanted) OrElse values.Any(Function(v) String.Equals(v, wanted, StringComparison.OrdinalIgnoreCase))
    End Function

    Public Function FindTransactionGeneralGetChecksList(ByVal txtAccount As String, ByVal sqlAmount As String, ByVal sqlDate1 As String, ByVal sqlDate2 As String, ByVal sqlMemo As String) As CheckItem()
        Return Store.All(Of CheckItem)().Where(Function(c) NamesAccount(txtAccount, c.Account, c.DebitAccount) AndAlso
            MeetsAll(c.Amount, sqlAmount, c.CheckDate, sqlDate1, c.CheckDate, sqlDate2, c.Memo, sqlMemo)).ToArray()
    End Function

    Public Function FindTransactionGeneralGetTransfersList(ByVal txtAccount As String, ByVal sqlAmount As String, ByVal sqlDate1 As String, ByVal sqlDate2 As String, ByVal sqlMemo As String) As TransferItem()
        Return Store.All(Of TransferItem)().Where(Function(t) NamesAccount(txtAccount, t.FromAccount, t.ToAccount) AndAlso
            MeetsAll(t.Amount, sqlAmount, t.TransferDate, sqlDate1, t.TransferDate, sqlDate2, t.Memo, sqlMemo)).ToArray()
    End Function

    Public Function FindTransactionGeneralGetAdjustmentsList(ByVal txtAccount As String, ByVal sqlAmount As String, ByVal sqlDate1 As String, ByVal sqlDate2 As String, ByVal sqlMemo As String, ByVal txtItem As String) As AdjustmentItem()
        Return Store.All(Of AdjustmentItem)().Where(Function(a) NamesAccount(txtAccount, a.AdjustmentAccount) AndAlso
            Same(txtItem, If(a.AdjustmentDetailList, {}).Select(Function(l) l.Item).ToArray()) AndAlso
            MeetsAll(a.TotalValue, sqlAmount, a.AdjDate, sqlDate1, a.AdjDate, sqlDate2, a.Memo, sqlMemo)).ToArray()
    End Function

    Public Function FindTransactionGeneralGetJournalEntriesList(ByVal sqlDate1 As String, ByVal sqlDate2 As String) As JournalEntryItem()
        Return Store.All(Of JournalEntryItem)().Where(Function(e) MeetsAll(e.EntryDate, sqlDate1, e.EntryDate, sqlDate2)).ToArray()
    End Function

    Public Function FindTransactionGeneralGetTimeTracksList(ByVal txtClass As String, ByVal sqlDate1 As String, ByVal sqlDate2 As String, ByVal sqlMemo As String) As TimeTrackItem()
        Return Store.All(Of TimeTrackItem)().Where(Function(t) Same(txtClass, t.ClassItem) AndAlso
            MeetsAll(t.StartDate, sqlDate1, t.StartDate, sqlDate2, t.Memo, sqlMemo)).ToArray()
    End Function

    Public Function FindTransactionGeneralGetInvoicesList(ByVal txtClass As String, ByVal sqlAmount As String, ByVal sqlDate1 As String, ByVal sqlDate2 As String, ByVal sqlMemo As String, ByVal txtItem As String, ByVal sqlNum1 As String, ByVal sqlNum2 As String, ByVal sqlClear As String) As InvoiceItem()
        Return Store.All(Of InvoiceItem)().Where(Function(i) Same(txtClass, i.InvoiceClass) AndAlso
            Same(txtItem, If(i.InvoiceDetailList, {}).Select(Function(l) l.Item).ToArray()) AndAlso
            MeetsAll(i.Total, sqlAmount, i.InvoiceDate, sqlDate1, i.InvoiceDate, sqlDate2, i.Memo, sqlMemo,
                     i.InvoiceNo, sqlNum1, i.InvoiceNo, sqlNum2, i.Paid, sqlClear)).ToArray()
    End Function

    Public Function FindTransactionGeneralGetPaymentsList(ByVal txtAccount As String, ByVal sqlAmount As String, ByVal sqlDate1 As String, ByVal sqlDate2 As String, ByVal sqlMemo As String) As PaymentItem()
        Return Store.All(Of PaymentItem)().Where(Function(p) NamesAccount(txtAccount, p.Account) AndAlso
            MeetsAll(p.PaymentAmount, sqlAmount, p.PaymentDate, sqlDate1, p.PaymentDate, sqlDate2, p.Memo, sqlMemo)).ToArray()
    End Function

    Public Function FindTransactionGeneralGetCreditsList(ByVal sqlAmount As String, ByVal sqlDate1 As String, ByVal sqlDate2 As String, ByVal sqlMemo As String) As CreditItem()
        Return Store.All(Of CreditItem)().Where(Function(c) MeetsAll(c.Total, sqlAmount, c.CreditDate, sqlDate1, c.CreditDate, sqlDate2, c.Memo, sqlMemo)).ToArray()
    End Function

    Public Function FindTransactionGeneralGetPurchaseOrdersList(ByVal txtClass As String, ByVal sqlAmount As String, ByVal sqlDate1 As String, ByVal sqlDate2 As String, ByVal sqlMemo As String, ByVal txtItem As String, ByVal sqlNum1 As String, ByVal sqlNum2 As String, ByVal sqlClear As String) As PurchaseOrderItem()
        Return Store.All(Of PurchaseOrderItem)().Where(Function(p) Same(txtClass, p.POClass) AndAlso
            Same(txtItem, If(p.PurchaseOrderDetailList, {}).Select(Function(l) l.Item).ToArray()) AndAlso
            MeetsAll(p.Total, sqlAmount, p.PODate, sqlDate1, p.PODate, sqlDate2, p.Memo, sqlMemo,
                     p.PORef, sqlNum1, p.PORef, sqlNum2, p.Received, sqlClear)).ToArray()
    End Function

    Public Function FindTransactionGeneralGetVouchersList(ByVal sqlAmount As String, ByVal sqlDate1 As String, ByVal sqlDate2 As String, ByVal sqlMemo As String) As VoucherItem()
        Return Store.All(Of VoucherItem)().Where(Function(v) MeetsAll(v.Amount, sqlAmount, v.VoucherDate, sqlDate1, v.VoucherDate, sqlDate2, v.Memo, sqlMemo)).ToArray()
    End Function

    Public Function FindTransactionGeneralGetBillPaymentsList(ByVal txtAccount As String, ByVal sqlAmount As String, ByVal sqlDate1 As String, ByVal sqlDate2 As String, ByVal sqlMemo As String) As BillPaymentItem()
        Return Store.All(Of BillPaymentItem)().Where(Function(b) NamesAccount(txtAccount, b.Account) AndAlso
            MeetsAll(b.Amount, sqlAmount, b.BillPaymentDate, sqlDate1, b.BillPaymentDate, sqlDate2, b.Memo, sqlMemo)).ToArray()
    End Function

    ''' <summary>Invoices by due date, ship date, the customer's PO number, paid, terms and the customer's type.</summary>
    Public Function FindTransactionBillingGetInvoicesList(ByVal sqlDueDate1 As String, ByVal sqlDueDate2 As String, ByVal sqlShipDate1 As String, ByVal sqlShipDate2 As String, ByVal sqlPONum1 As String, ByVal sqlPONum2 As String, ByVal sqlPaid As String, ByVal cmbTerms As String, ByVal cmbCustomerType As String) As InvoiceItem()
        Return Store.All(Of InvoiceItem)().Where(Function(i) Same(cmbTerms, i.Term) AndAlso Same(cmbCustomerType, CustomerTypeOf(i.Customer)) AndAlso
            MeetsAll(i.DueDate, sqlDueDate1, i.DueDate, sqlDueDate2, i.ShipDate, sqlShipDate1, i.ShipDate, sqlShipDate2,
                     i.POID, sqlPONum1, i.POID, sqlPONum2, i.Paid, sqlPaid)).ToArray()
    End Function

    ''' <summary>Purchase orders by number, received and the vendor's type.</summary>
    Public Function FindTransactionBillingGetPurchaseOrdersList(ByVal sqlPONum1 As String, ByVal sqlPONum2 As String, ByVal sqlReceived As String, ByVal cmbVendorType As String) As PurchaseOrderItem()
        Return Store.All(Of PurchaseOrderItem)().Where(Function(p) Same(cmbVendorType, VendorTypeOf(p.Vendor)) AndAlso
            MeetsAll(p.PORef, sqlPONum1, p.PORef, sqlPONum2, p.Received, sqlReceived)).ToArray()
    End Function

    Private Function CustomerTypeOf(ByVal customer As String) As String
        Dim item As CustomerItem = Store.Find(Of CustomerItem)(customer)
        Return If(item Is Nothing, Nothing, item.CustomerType)
    End Function

    Private Function VendorTypeOf(ByVal vendor As String) As String
        Dim item As VendorItem = Store.Find(Of VendorItem)(vendor)
        Return If(item Is Nothing, Nothing, item.VendorType)
    End Function
#End Region

End Class
