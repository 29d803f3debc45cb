' Stand-in for the accounting web service: the Rep… operations that ReportsForm calls. Each answers
' plain HTML built from the stored items: the company, a title, and a table of the rows the report
' is about with the totals its name promises. One table writer serves every report.
Imports System.Globalization
Imports System.Net

Partial Public Class Operations

#Region "Page and table writer"
    Private Shared Function Row(ByVal ParamArray cells As Object()) As Object()
        Return cells
    End Function

    Private Shared Function Lines(Of T)(ByVal list As T()) As T()
        Return If(list, New T() {})
    End Function

    Private Function Page(ByVal root As String, ByVal title As String, ByVal ParamArray parts As String()) As String
        Return "<html><head><base href=""" & WebUtility.HtmlEncode(root & "/") & """><title>" & WebUtility.HtmlEncode(title) & "</title></head><body><h3>" &
            WebUtility.HtmlEncode(GetSetupCompany().CompanyName) & "</h3><h1>" & WebUtility.HtmlEncode(title) & "</h1>" & String.Concat(parts) & "</body></html>"
    End Function

    ''' <summary>
    ''' A header of the columns and one line per row. The columns in sums get a last line labelled
    ''' total (none when total is Nothing). With a group column, the rows of one group value stand
    ''' together, in the order the groups first come, and each group ends with its own total line.
    ''' </summary>
    Private Shared Function Table(ByVal columns As String(), ByVal rows As IEnumerable(Of Object()), Optional ByVal sums As Integer() = Nothing,
                                  Optional ByVal group As Integer = -1, Optional ByVal total As String = "Total") As String
        sums = If(sums, New Integer() {})
        Dim html As New Text.StringBuilder("<table border=""1"">" & RowHtml(columns, "th"))
        Dim groups As IEnumerable(Of List(Of Object())) = If(group < 0, {rows.ToList()}, rows.GroupBy(Function(r) Cell(r(group))).Select(Function(g) g.ToList()))
        For Each part As List(Of Object()) In groups
            For Each r As Object() In part
                html.Append(RowHtml(r, "td"))
            Next
            If group >= 0 AndAlso sums.Length > 0 Then html.Append(RowHtml(Totals(columns.Length, part, sums, "Total " & Cell(part(0)(group))), "th"))
        Next
        If total IsNot Nothing AndAlso sums.Length > 0 Then html.Append(RowHtml(Totals(columns.Length, rows, sums, total), "th"))
        Return html.Append("</table>").ToString()
    End Function

    Private Shared Function Totals(ByVal width As Integer, ByVal rows As IEnumerable(Of Object()), ByVal sums As Integer(), ByVal label As String) As Object()
        Dim cells(width - 1) As Object
        cells(0) = label
        For Each c As Integer In sums
            cells(c) = rows.Sum(Function(r) CDbl(r(c)))
        Next
        Return cells
    End Function

    Private Shared Function RowHtml(ByVal cells As Object(), ByVal tag As String) As String
        Return "<tr>" & String.Concat(cells.Select(Function(c) "<" & tag & ">" & WebUtility.HtmlEncode(Cell(c)) & "</" & tag & ">")) & "</tr>"
    End Function

    Private Shared Function Cell(ByVal value As Object) As String
        If TypeOf value Is Double Then Return CDbl(value).ToString("0.00", CultureInfo.InvariantCulture)
        If TypeOf value Is Date Then Return If(CDate(value) = Date.MinValue, "", CDate(value).ToString("yyyy-MM-dd", CultureInfo.InvariantCulture))
        If TypeOf value Is Boolean Then Return If(CBool(value), "Yes", "")
        Return Convert.ToString(value, CultureInfo.InvariantCulture)
    End Function

    Private Function Missing(ByVal root As String, ByVal title As String, ByVal docNo As String) As String
        Return Page(root, title & " " & docNo, "<p>There is no " & WebUtility.HtmlEncode(title.ToLower() & " " & docNo) & ".</p>")
    End Function
#End Region

#Region "What the reports read"
    ''' <summary>Sales are the lines of posted invoices.</summary>
    Private Function SalesLines() As IEnumerable(Of (Invoice As InvoiceItem, Line As InvoiceDetailItem))
        Return Store.All(Of InvoiceItem)().Where(Function(i) i.Posted).SelectMany(Function(i) Lines(i.InvoiceDetailList).Select(Function(l) (i, l)))
    End Function

    Private Function PurchaseLines() As IEnumerable(Of (PO As PurchaseOrderItem, Line As PurchaseOrderDetailItem))
        Return Store.All(Of PurchaseOrderItem)().SelectMany(Function(p) Lines(p.PurchaseOrderDetailList).Select(Function(l) (p, l)))
    End Function

    ''' <summary>What a posted invoice still waits for: its total less what was paid on it.</summary>
    Private Function OpenInvoices() As IEnumerable(Of (Invoice As InvoiceItem, Open As Double, Due As Date))
        Return Store.All(Of InvoiceItem)().Where(Function(i) i.Posted AndAlso Not i.Paid AndAlso i.Total - i.PaymentAmount > 0).
            Select(Function(i) (i, i.Total - i.PaymentAmount, If(IsDate(i.DueDate), CDate(i.DueDate), i.InvoiceDate)))
    End Function

    Private Shared ReadOnly Ages As String() = {"Current", "1 - 30 days past due", "31 - 60 days past due", "61 - 90 days past due", "Over 90 days past due"}

    Private Shared Function AgeOf(ByVal due As Date) As Integer
        Dim days As Integer = (Date.Today - due.Date).Days
        Return If(days <= 0, 0, Math.Min(4, (days - 1) \ 30 + 1))
    End Function

    Private Function CostOf(ByVal item As String) As Double
        Dim stock As ItemItem = Store.Find(Of ItemItem)(item)
        Return If(stock Is Nothing, 0, stock.Cost)
    End Function
#End Region

#Region "Financial"
    Public Function RepIncomeStatement(ByVal root As String) As String
        Dim income As AccountItem() = AccountsOfType("Income", "Other Income"), expense As AccountItem() = AccountsOfType("Cost of Goods Sold", "Expense", "Other Expense")
        Dim rows = income.Select(Function(a) Row("Income", a.AccountNumber, a.AccountName, a.Balance)).Concat(expense.Select(Function(a) Row("Expense", a.AccountNumber, a.AccountName, a.Balance)))
        Return Page(root, "Income Statement", Table({"Section", "Number", "Account", "Amount"}, rows, {3}, 0, Nothing),
                    Table({"Net Income"}, {Row(income.Sum(Function(a) a.Balance) - expense.Sum(Function(a) a.Balance))}))
    End Function

    Public Function RepChartOfAccounts(ByVal root As String) As String
        Return Page(root, "Chart Of Accounts", Table({"Number", "Account", "Type", "Description", "Balance"},
            Store.All(Of AccountItem)().Select(Function(a) Row(a.AccountNumber, a.AccountName, a.AccountType, a.Description, a.Balance))))
    End Function

    ''' <summary>The lines of the books (every booked document): account, date, type, number, memo, debit, credit.</summary>
    Private Function LedgerLines() As IEnumerable(Of Object())
        Return Lines().Select(Function(l) Row(l.Account, l.Date, l.Type, l.Number, l.Memo, l.Debit, l.Credit))
    End Function

    Public Function RepGeneralLedger(ByVal root As String) As String
        Return Page(root, "General Ledger By Account", Table({"Account", "Date", "Type", "Number", "Memo", "Debit", "Credit"},
            LedgerLines().OrderBy(Function(r) CStr(r(0))).ThenBy(Function(r) CDate(r(1))), {5, 6}, 0))
    End Function

    Public Function RepGeneralLedgerDate(ByVal root As String) As String
        Return Page(root, "General Ledger By Date", Table({"Date", "Type", "Number", "Account", "Memo", "Debit", "Credit"},
            LedgerLines().Select(Function(r) Row(r(1), r(2), r(3), r(0), r(4), r(5), r(6))).OrderBy(Function(r) CDate(r(0))), {5, 6}))
    End Function
#End Region

#Region "Customers"
    Public Function RepCheckRegister(ByVal root As String) As String
        Return Page(root, "Check Register", Table({"Date", "Check No", "Account", "Pay To", "Memo", "Voided", "Amount"},
            Store.All(Of CheckItem)().OrderBy(Function(c) c.CheckDate).Select(Function(c) Row(c.CheckDate, c.CheckNo, c.Account, c.Payee, c.Memo, c.Voided, If(c.Voided, 0, c.Amount))), {6}))
    End Function

    Public Function RepAgingDetail(ByVal root As String) As String
        Return Page(root, "A/R Aging Detail", Table({"Age", "Invoice", "Date", "Due", "Customer", "Open Balance"},
            OpenInvoices().OrderBy(Function(o) AgeOf(o.Due)).Select(Function(o) Row(Ages(AgeOf(o.Due)), o.Invoice.InvoiceNo, o.Invoice.InvoiceDate, o.Due, o.Invoice.Customer, o.Open)), {5}, 0))
    End Function

    Public Function RepArRegister(ByVal root As String) As String
        Dim rows = Store.All(Of InvoiceItem)().Where(Function(i) i.Posted).Select(Function(i) Row(i.InvoiceDate, "Invoice", i.InvoiceNo, i.Customer, i.Memo, i.Total)).
            Concat(Store.All(Of CreditItem)().Where(Function(c) c.Posted).Select(Function(c) Row(c.CreditDate, "Credit", c.CreditNo, c.Customer, c.Memo, -c.Total))).
            Concat(Store.All(Of PaymentItem)().Select(Function(p) Row(p.PaymentDate, "Payment", p.Reference, p.Customer, p.Memo, -p.PaymentAmount)))
        Return Page(root, "A/R Register", Table({"Date", "Type", "Number", "Customer", "Memo", "Amount"}, rows.OrderBy(Function(r) CDate(r(0))), {5}, -1, "Balance"))
    End Function

    Public Function RepSaleByItemSummary(ByVal root As String) As String
        Return Page(root, "Item Sales", Table({"Item", "Quantity", "Amount"},
            SalesLines().GroupBy(Function(s) s.Line.Item).Select(Function(g) Row(g.Key, g.Sum(Function(s) s.Line.Quantity), g.Sum(Function(s) s.Line.Amount))), {1, 2}))
    End Function

    Public Function RepSaleByItemDetail(ByVal root As String) As String
        Return Page(root, "Item Sales Detail", Table({"Item", "Date", "Invoice", "Customer", "Quantity", "Rate", "Amount"},
            SalesLines().Select(Function(s) Row(s.Line.Item, s.Invoice.InvoiceDate, s.Invoice.InvoiceNo, s.Invoice.Customer, s.Line.Quantity, s.Line.Rate, s.Line.Amount)), {4, 6}, 0))
    End Function

    Public Function RepSaleByCustomerSummary(ByVal root As String) As String
        Return Page(root, "Customer Sales", Table({"Customer", "Amount"},
            SalesLines().GroupBy(Function(s) s.Invoice.Customer).Select(Function(g) Row(g.Key, g.Sum(Function(s) s.Line.Amount))), {1}))
    End Function

    Public Function RepSaleByCustomerDetail(ByVal root As String) As String
        Return Page(root, "Customer Sales Detail", Table({"Customer", "Date", "Invoice", "Item", "Quantity", "Rate", "Amount"},
            SalesLines().Select(Function(s) Row(s.Invoice.Customer, s.Invoice.InvoiceDate, s.Invoice.InvoiceNo, s.Line.Item, s.Line.Quantity, s.Line.Rate, s.Line.Amount)), {4, 6}, 0))
    End Function

    ''' <summary>Sales lines with their cost (quantity times the inventory item's cost) and profit.</summary>
    Private Function Profitability(ByVal root As String, ByVal title As String, ByVal byCustomer As Boolean) As String
        Return Page(root, title, Table({If(byCustomer, "Customer", "Item"), "Date", "Invoice", If(byCustomer, "Item", "Customer"), "Quantity", "Sales", "Cost", "Profit"},
            SalesLines().Select(Function(s) Row(If(byCustomer, s.Invoice.Customer, s.Line.Item), s.Invoice.InvoiceDate, s.Invoice.InvoiceNo, If(byCustomer, s.Line.Item, s.Invoice.Customer),
                s.Line.Quantity, s.Line.Amount, s.Line.Quantity * CostOf(s.Line.Item), s.Line.Amount - s.Line.Quantity * CostOf(s.Line.Item))), {4, 5, 6, 7}, 0))
    End Function

    Public Function RepProfitabilityByCustomerDetail(ByVal root As String) As String
        Return Profitability(root, "Customer Profitability", True)
    End Function

    Public Function RepProfitabilityByItemDetail(ByVal root As String) As String
        Return Profitability(root, "Item Profitability", False)
    End Function

    Public Function RepOpenInvoices(ByVal root As String) As String
        Return Page(root, "Open Invoices", Table({"Customer", "Invoice", "Date", "Due", "Total", "Open Balance"},
            OpenInvoices().Select(Function(o) Row(o.Invoice.Customer, o.Invoice.InvoiceNo, o.Invoice.InvoiceDate, o.Due, o.Invoice.Total, o.Open)), {4, 5}, 0))
    End Function

    Public Function RepCustomerList(ByVal root As String) As String
        Return Page(root, "Customer List", Table({"Customer", "Company", "Contact", "Phone", "City", "Balance"},
            Store.All(Of CustomerItem)().Select(Function(c) Row(c.Customer, c.Company, c.Contact, c.Phone, c.City, c.Balance)), {5}))
    End Function

    Public Function RepProjectList(ByVal root As String) As String
        Return Page(root, "Project List", Table({"Project", "Customer", "Description", "Start", "End"},
            Store.All(Of ProjectItem)().Select(Function(p) Row(p.Project, p.Customer, p.Description, p.StartDate, p.EndDate))))
    End Function

    Public Function RepItemList(ByVal root As String) As String
        Return Page(root, "Item List", Table({"Item", "Type", "Description", "Price", "On Hand"},
            Store.All(Of ItemItem)().Select(Function(i) Row(i.ItemName, "Inventory", i.SalesDescription, i.SalesPrice, i.QuantityOnHand)).
            Concat(Store.All(Of NonStockItem)().Select(Function(i) Row(i.ItemName, "Non-stock", i.Description, i.SalesPrice, ""))).
            Concat(Store.All(Of ServiceItem)().Select(Function(i) Row(i.ItemName, "Service", i.Description, i.Rate, "")))))
    End Function
#End Region

#Region "Vendors"
    Public Function RepApAgingDetail(ByVal root As String) As String
        Return Page(root, "A/P Aging Detail", Table({"Age", "Voucher", "Date", "Due", "Vendor", "Open Balance"},
            Store.All(Of VoucherItem)().Where(Function(v) v.Posted AndAlso v.Amount - v.PayAmount > 0).OrderBy(Function(v) AgeOf(v.DueDate)).
            Select(Function(v) Row(Ages(AgeOf(v.DueDate)), v.Reference, v.VoucherDate, v.DueDate, v.Vendor, v.Amount - v.PayAmount)), {5}, 0))
    End Function

    Public Function RepApRegister(ByVal root As String) As String
        Dim rows = Store.All(Of VoucherItem)().Where(Function(v) v.Posted).Select(Function(v) Row(v.VoucherDate, "Voucher", v.Reference, v.Vendor, v.Memo, v.Amount)).
            Concat(Store.All(Of CheckItem)().Where(Function(c) Not c.Voided AndAlso IsBillPayment(c)).
                Select(Function(c) Row(c.CheckDate, "Bill Payment", c.CheckNo, c.Payee, c.Memo, -c.Amount)))
        Return Page(root, "A/P Register", Table({"Date", "Type", "Number", "Vendor", "Memo", "Amount"}, rows.OrderBy(Function(r) CDate(r(0))), {5}, -1, "Balance"))
    End Function

    Public Function RepPurchaseSummaryByItem(ByVal root As String) As String
        Return Page(root, "Item Purchase", Table({"Item", "Quantity", "Amount"},
            PurchaseLines().GroupBy(Function(p) p.Line.Item).Select(Function(g) Row(g.Key, g.Sum(Function(p) p.Line.Quantity), g.Sum(Function(p) p.Line.Amount))), {1, 2}))
    End Function

    Public Function RepPurchaseDetailByItem(ByVal root As String) As String
        Return Page(root, "Item Purchase Detail", Table({"Item", "Date", "Purchase Order", "Vendor", "Quantity", "Rate", "Amount"},
            PurchaseLines().Select(Function(p) Row(p.Line.Item, p.PO.PODate, p.PO.PORef, p.PO.Vendor, p.Line.Quantity, p.Line.Rate, p.Line.Amount)), {4, 6}, 0))
    End Function

    Public Function RepPurchaseSummaryByVendor(ByVal root As String) As String
        Return Page(root, "Vendor Purchase", Table({"Vendor", "Amount"},
            PurchaseLines().GroupBy(Function(p) p.PO.Vendor).Select(Function(g) Row(g.Key, g.Sum(Function(p) p.Line.Amount))), {1}))
    End Function

    Public Function RepPurchaseDetailByVendor(ByVal root As String) As String
        Return Page(root, "Vendor Purchase Detail", Table({"Vendor", "Date", "Purchase Order", "Item", "Quantity", "Rate", "Amount"},
            PurchaseLines().Select(Function(p) Row(p.PO.Vendor, p.PO.PODate, p.PO.PORef, p.Line.Item, p.Line.Quantity, p.Line.Rate, p.Line.Amount)), {4, 6}, 0))
    End Function

    Public Function RepVendorList(ByVal root As String) As String
        Return Page(root, "Vendor List", Table({"Vendor", "Company", "Contact", "Phone", "City", "Balance"},
            Store.All(Of VendorItem)().Select(Function(v) Row(v.Vendor, v.Company, v.Contact, v.Phone, v.City, v.Balance)), {5}))
    End Function

    Public Function RepOpenPo(ByVal root As String) As String
        Return Page(root, "Open Purchase Orders", Table({"Purchase Order", "Date", "Vendor", "Receive By", "Total"},
            Store.All(Of PurchaseOrderItem)().Where(Function(p) Not p.Received).Select(Function(p) Row(p.PORef, p.PODate, p.Vendor, p.ReceiveBy, p.Total)), {4}))
    End Function
#End Region

#Region "Taxes"
    Public Function RepTaxAuth(ByVal root As String) As String
        Return Page(root, "Tax Authorities", Table({"Tax", "Description", "Percent", "Account"},
            Store.All(Of TaxItem)().Select(Function(t) Row(t.TaxID, t.Description, t.Percent, t.Account))))
    End Function

    ''' <summary>Each group with its taxes; the group's total is its total percent.</summary>
    Public Function RepTaxGroups(ByVal root As String) As String
        Return Page(root, "Tax Groups", Table({"Group", "Name", "Tax", "Description", "Percent"},
            Store.All(Of TaxGroupItem)().SelectMany(Function(g) Lines(g.GroupDetails).DefaultIfEmpty(New TaxItem).
                Select(Function(t) Row(g.TaxGroupId, g.TaxGroupName, t.TaxID, t.Description, t.Percent))), {4}, 0, Nothing))
    End Function

    Public Function RepSalesTax(ByVal root As String) As String
        Return Page(root, "Sales Tax", Table({"Sales Tax", "Invoice", "Date", "Customer", "Sales", "Tax"},
            Store.All(Of InvoiceItem)().Where(Function(i) i.Posted AndAlso Not String.IsNullOrEmpty(i.SalesTax)).
            Select(Function(i) Row(i.SalesTax, i.InvoiceNo, i.InvoiceDate, i.Customer, i.Subtotal, i.TaxTotal)), {4, 5}, 0))
    End Function
#End Region

#Region "Payroll"
    Public Function RepEmployeeList(ByVal root As String) As String
        Return Page(root, "Employee List", Table({"Employee", "First Name", "Last Name", "Phone", "City", "Commission", "Rate"},
            Store.All(Of EmployeeItem)().Select(Function(e) Row(e.Name, e.FirstName, e.LastName, e.Phone, e.City, e.Commission, e.CommissionRate))))
    End Function

    ''' <summary>Employees on commission: the posted sales to the customers they are the rep of, times their rate.</summary>
    Public Function RepCommission(ByVal root As String) As String
        Dim salesOf = Function(e As EmployeeItem) Store.All(Of InvoiceItem)().Where(Function(i) i.Posted AndAlso
            String.Equals(Store.Find(Of CustomerItem)(i.Customer)?.Rep, e.Name, StringComparison.OrdinalIgnoreCase)).Sum(Function(i) i.Subtotal)
        Return Page(root, "Commission Report", Table({"Employee", "Rate", "Sales", "Commission"},
            Store.All(Of EmployeeItem)().Where(Function(e) e.Commission).Select(Function(e) Row(e.Name, e.CommissionRate, salesOf(e), salesOf(e) * e.CommissionRate / 100)), {2, 3}))
    End Function

    Public Function RepTimeDetail(ByVal root As String) As String
        Return Page(root, "Time Detail", Table({"Employee", "Date", "Project", "Service", "Memo", "Hours"},
            Store.All(Of TimeTrackItem)().OrderBy(Function(t) t.StartDate).Select(Function(t) Row(t.Employee, t.StartDate, t.Project, t.ServiceItem, t.Memo, t.Duration)), {5}, 0))
    End Function

    Public Function RepTimeSummary(ByVal root As String) As String
        Return Page(root, "Time Summary", Table({"Employee", "Project", "Hours"},
            Store.All(Of TimeTrackItem)().GroupBy(Function(t) (t.Employee, t.Project)).Select(Function(g) Row(g.Key.Employee, g.Key.Project, g.Sum(Function(t) t.Duration))), {2}, 0))
    End Function
#End Region

#Region "Documents"
    Public Function RepCheck(ByVal root As String, ByVal docNo As String) As String
        Dim c As CheckItem = Store.Find(Of CheckItem)(docNo)
        If c Is Nothing Then Return Missing(root, "Check", docNo)
        CheckPrinted(docNo)
        Return Page(root, "Check " & c.CheckNo,
            Table({"Check No", "Date", "Pay To", "Address", "Account", "Memo", "Voided", "Amount"}, {Row(c.CheckNo, c.CheckDate, c.Payee, c.Address, c.Account, c.Memo, c.Voided, c.Amount)}),
            Table({"Bill", "Date", "Original Amount", "Paid"}, Lines(c.CheckDetailList).Select(Function(l) Row(l.InvRef, l.InvDate, l.InvOrigAmount, l.Amount)), {3}))
    End Function

    Public Function RepBillingReport(ByVal root As String) As String
        Return Page(root, "Billing Report", Table({"Order", "Date", "Customer", "Card", "Approval", "Total"},
            GetBillingReportOrdersList().Select(Function(o) Row(o.OrderNo, o.OrderDate, o.Customer, o.CCNumber, o.ApprovalNumber, o.Total)), {5}))
    End Function

    Public Function RepPurchaseOrder(ByVal root As String, ByVal docNo As String) As String
        Dim p As PurchaseOrderItem = Store.Find(Of PurchaseOrderItem)(docNo)
        If p Is Nothing Then Return Missing(root, "Purchase Order", docNo)
        Return Page(root, "Purchase Order " & p.PORef,
            Table({"Purchase Order", "Date", "Vendor", "Ship To", "Receive By", "Memo", "Total"}, {Row(p.PORef, p.PODate, p.Vendor, p.ShipTo, p.ReceiveBy, p.Memo, p.Total)}),
            Table({"Item", "Description", "Quantity", "Rate", "Amount"}, Lines(p.PurchaseOrderDetailList).Select(Function(l) Row(l.Item, l.Description, l.Quantity, l.Rate, l.Amount)), {4}))
    End Function

    Public Function RepOrder(ByVal root As String, ByVal docNo As String) As String
        Dim o As OrderItem = Store.Find(Of OrderItem)(docNo)
        If o Is Nothing Then Return Missing(root, "Order", docNo)
        Return Page(root, "Order " & o.OrderNo,
            Table({"Order", "Date", "Customer", "Ship Via", "Memo", "Tax", "Total"}, {Row(o.OrderNo, o.OrderDate, o.Customer, o.ShipVia, o.Memo, o.TaxTotal, o.Total)}),
            Table({"Item", "Description", "Quantity", "Rate", "Amount"}, Lines(o.OrderDetailList).Select(Function(l) Row(l.Item, l.Description, l.Quantity, l.Rate, l.Amount)), {4}))
    End Function

    Public Function RepInvoice(ByVal root As String, ByVal docNo As String) As String
        Dim i As InvoiceItem = Store.Find(Of InvoiceItem)(docNo)
        If i Is Nothing Then Return Missing(root, "Invoice", docNo)
        Return Page(root, "Invoice " & i.InvoiceNo,
            Table({"Invoice", "Date", "Customer", "Due", "Memo", "Tax", "Total"}, {Row(i.InvoiceNo, i.InvoiceDate, i.Customer, i.DueDate, i.Memo, i.TaxTotal, i.Total)}),
            Table({"Item", "Description", "Quantity", "Rate", "Amount"}, Lines(i.InvoiceDetailList).Select(Function(l) Row(l.Item, l.Description, l.Quantity, l.Rate, l.Amount)), {4}))
    End Function
#End Region

End Class
