' The reports. Mono's WebBrowser has no engine here, so each report is checked by the
' form its tree node (or Print Preview) opens and by the HTML that the operation ReportsForm calls
' for it returns: the page's title is the form's, and the stored rows and totals are in it.
Public Class ReportTests

    ''' <summary>Two or more of everything the reports are about, made through the service.</summary>
    Private Shared Function Company() As Service
        ' Every expected figure in the report theories below is worked out from these records, so
        ' changing an amount, flag or date here changes what those theories must find. The journal
        ' entries and invoice 101 have fixed early dates, and the other documents are dated from
        ' today, so their age relative to the run day stays the same.
        Dim s As Service = FreshService()
        Dim today As Date = Date.Today
        ' Each account is given the same opening balance and balance. The Income Statement expects
        ' Consulting Income at 1750.00, which is this 1500 plus J1's 250 credit.
        s.NewAccount(New AccountItem With {.AccountName = "Consulting Income", .AccountType = "Income", .AccountNumber = "4100", .OpeningBalance = 1500, .Balance = 1500})
        s.NewAccount(New AccountItem With {.AccountName = "Rent", .AccountType = "Expense", .AccountNumber = "6100", .OpeningBalance = 400, .Balance = 400})
        ' J1 and J2 are posted, and J2 carries the earlier date, so the ledger by date is expected
        ' to list J2 on 2024-01-03.
        s.NewJournalEntry(New JournalEntryItem With {.EntryNo = "J1", .EntryDate = #1/5/2024#, .Posted = True, .JournalEntryDetailList = {
            New JournalEntryDetailItem With {.Account = "Checking", .Debit = 250}, New JournalEntryDetailItem With {.Account = "Consulting Income", .Credit = 250}}})
        s.NewJournalEntry(New JournalEntryItem With {.EntryNo = "J2", .EntryDate = #1/3/2024#, .Posted = True, .JournalEntryDetailList = {
            New JournalEntryDetailItem With {.Account = "Rent", .Debit = 80}, New JournalEntryDetailItem With {.Account = "Checking", .Credit = 80}}})
        ' J3 is left unposted and has the memo "draft". The "!draft" checks on both ledgers
        ' require that it appears in neither.
        s.NewJournalEntry(New JournalEntryItem With {.EntryNo = "J3", .EntryDate = #1/4/2024#, .JournalEntryDetailList = {New JournalEntryDetailItem With {.Account = "Checking", .Debit = 999, .Memo = "draft"}}})
        ' Only Jane has commission, at 10, and she is Acme's rep. That is why the commission
        ' report expects her row and no row for Tom.
        s.NewEmployee(New EmployeeItem With {.Name = "Jane", .Commission = True, .CommissionRate = 10})
        s.NewEmployee(New EmployeeItem With {.Name = "Tom"})
        s.NewCustomer(New CustomerItem With {.Customer = "Acme", .City = "Oslo", .Rep = "Jane"})
        s.NewCustomer(New CustomerItem With {.Customer = "Birch", .City = "Bergen", .Rep = "Tom"})
        s.NewProject(New ProjectItem With {.Project = "Roof", .Customer = "Acme"})
        s.NewProject(New ProjectItem With {.Project = "Fence", .Customer = "Birch"})
        s.NewItem(New ItemItem With {.ItemName = "Widget", .Cost = 4, .SalesPrice = 10})
        s.NewService(New ServiceItem With {.ItemName = "Setup", .Rate = 50})
        s.NewNonStock(New NonStockItem With {.ItemName = "Manual", .SalesPrice = 15})
        s.NewTax(New TaxItem With {.TaxID = "State", .Percent = 8})
        s.NewTax(New TaxItem With {.TaxID = "City", .Percent = 2})
        ' Metro groups both taxes, so the group report is expected to total 8 + 2 = 10.00.
        s.NewTaxGroup(New TaxGroupItem With {.TaxGroupId = "Metro", .GroupDetails = {s.GetTax("State"), s.GetTax("City")}})
        ' Invoice 101 has 3 Widgets at 10 (30) and 2 Setup at 50 (100), a subtotal of 130. The
        ' State tax at 8% adds 10.4, for a total of 140.4. Its fixed due date puts it over 90 days
        ' past due.
        s.NewInvoice(New InvoiceItem With {.InvoiceNo = "101", .Customer = "Acme", .InvoiceDate = #2/1/2024#, .ShipDate = #2/1/2024#, .DueDate = "2024-02-15", .Posted = True, .SalesTax = "State",
            .Subtotal = 130, .TaxTotal = 10.4, .Total = 140.4, .InvoiceDetailList = {
            New InvoiceDetailItem With {.Item = "Widget", .Quantity = 3, .Rate = 10, .Amount = 30}, New InvoiceDetailItem With {.Item = "Setup", .Quantity = 2, .Rate = 50, .Amount = 100}}})
        ' Invoice 102 is posted and due 30 days from today, so its 50 is expected under Current in
        ' the aging.
        s.NewInvoice(New InvoiceItem With {.InvoiceNo = "102", .Customer = "Birch", .InvoiceDate = today, .DueDate = today.AddDays(30).ToString("yyyy-MM-dd"), .Posted = True,
            .Subtotal = 50, .Total = 50, .InvoiceDetailList = {New InvoiceDetailItem With {.Item = "Widget", .Quantity = 5, .Rate = 10, .Amount = 50}}})
        ' Invoice 103 is not posted. The "!1000.00" and "!>103<" checks require that its 1000
        ' stays out of every sales and open-invoice report.
        s.NewInvoice(New InvoiceItem With {.InvoiceNo = "103", .Customer = "Acme", .InvoiceDate = today, .Subtotal = 1000, .Total = 1000,
            .InvoiceDetailList = {New InvoiceDetailItem With {.Item = "Widget", .Quantity = 100, .Rate = 10, .Amount = 1000}}})
        ' Credit C1 takes 5 off Birch. It is part of the A/R register balance of 140.40 + 50 - 40
        ' - 5 = 145.40.
        s.NewCredit(New CreditItem With {.CreditNo = "C1", .Customer = "Birch", .CreditDate = today, .Posted = True, .Total = 5})
        ' Payment P1 puts 40 against invoice 101, so 140.40 - 40 = 100.40 is expected to remain
        ' open and aged.
        s.NewPayment(New PaymentItem With {.Reference = "P1", .Customer = "Acme", .PaymentDate = today, .PaymentDetailList = {New PaymentDetailItem With {.FID = "101", .TextboxAmount = 40, .Checked = True}}})
        s.NewOrder(New OrderItem With {.OrderNo = "O1", .Customer = "Birch", .OrderDate = today, .DueDate = today, .ShipDate = today, .CCExpDate = today, .Total = 20, .OrderDetailList = {New OrderDetailItem With {.Item = "Widget", .Quantity = 2, .Rate = 10, .Amount = 20}}})
        s.NewVendor(New VendorItem With {.Vendor = "Ace Supply", .City = "Oslo"})
        s.NewVendor(New VendorItem With {.Vendor = "Bolt Co", .City = "Bergen"})
        s.NewPurchaseOrder(New PurchaseOrderItem With {.PORef = "PO1", .Vendor = "Ace Supply", .PODate = today, .Total = 40, .PurchaseOrderDetailList = {
            New PurchaseOrderDetailItem With {.Item = "Widget", .Quantity = 10, .Rate = 4, .Amount = 40}}})
        ' PO2 is marked received, so the open purchase orders report must leave it out. Its two
        ' lines total 20 + 15 = 35.
        s.NewPurchaseOrder(New PurchaseOrderItem With {.PORef = "PO2", .Vendor = "Bolt Co", .PODate = today, .ReceiveBy = today, .Total = 35, .Received = True, .PurchaseOrderDetailList = {
            New PurchaseOrderDetailItem With {.Item = "Widget", .Quantity = 5, .Rate = 4, .Amount = 20}, New PurchaseOrderDetailItem With {.Item = "Manual", .Quantity = 1, .Rate = 15, .Amount = 15}}})
        ' V1 fell due 45 days ago, which puts it in the 31 - 60 days bucket. V2 is paid in full
        ' (PayAmount 35), so it must not appear in the AP aging.
        s.NewVoucher(New VoucherItem With {.Reference = "V1", .Vendor = "Ace Supply", .VoucherDate = today.AddDays(-75), .DueDate = today.AddDays(-45), .Posted = True, .Amount = 120})
        s.NewVoucher(New VoucherItem With {.Reference = "V2", .Vendor = "Bolt Co", .VoucherDate = today, .DueDate = today, .Posted = True, .Amount = 35, .PayAmount = 35})
        ' Check 1007 pays V2. Check 1008 is voided, so of the two only 1007's 35 is expected as
        ' the register total.
        s.NewCheck(New CheckItem With {.CheckNo = "1007", .Account = "Checking", .DebitAccount = "Accounts Payable", .Payee = "Bolt Co", .CheckDate = today, .Amount = 35,
            .CheckDetailList = {New CheckDetailItem With {.InvRef = "V2", .InvOrigAmount = 35, .Amount = 35}}})
        s.NewCheck(New CheckItem With {.CheckNo = "1008", .Account = "Checking", .Payee = "Ace Supply", .CheckDate = today, .Amount = 60, .Voided = True})
        ' The time records give Jane 2.5 + 1.5 = 4 hours on Roof and Tom 3 hours on Fence, 7 hours
        ' in all.
        s.NewTimeTrack(New TimeTrackItem With {.Reference = "T1", .Employee = "Jane", .Project = "Roof", .StartDate = today, .Duration = 2.5})
        s.NewTimeTrack(New TimeTrackItem With {.Reference = "T2", .Employee = "Jane", .Project = "Roof", .StartDate = today, .Duration = 1.5})
        s.NewTimeTrack(New TimeTrackItem With {.Reference = "T3", .Employee = "Tom", .Project = "Fence", .StartDate = today, .Duration = 3})
        Return s
    End Function

    ''' <summary>
    ''' Opens each report from its tree node and checks the HTML of the operation ReportsForm calls
    ''' for it: the form's title, the company and a table; and with the company's data, each of the
    ''' report's {node tag, operation, text the page holds…}, where "!" marks text it must not hold.
    ''' </summary>
    Private Shared Sub Check(ByVal empty As Boolean, ByVal ParamArray reports As String()())
        ' With empty set, the reports run against a service holding none of Company's records.
        ' This checks that each page still builds its title, company heading and table header.
        Dim service As Service = If(empty, FreshService(), Company())
        Dim main As MainForm = LoggedInMain()
        For Each report As String() In reports
            Dim form As ReportsForm = OpenNode(main, report(0))
            ' The form's report field must equal the tree node's tag. That tag is also what the
            ' print-preview cases compare.
            Assert.Equal(report(0), form.report)
            ' CallByName binds the operation name at run time. Each row's second string must
            ' therefore name a public method of Service that takes WebServiceRoot as its only
            ' argument.
            Dim html As String = CallByName(service, report(1), CallType.Method, WebServiceRoot)
            ' The page title must be exactly the form's caption, and the page must be closed by
            ' the company heading that follows it.
            Assert.Contains("<title>" & form.Text & "</title></head><body><h3>New Company</h3>", html)
            Assert.Contains("<table border=""1""><tr><th>", html)
            ' The filter ignores each text and tests only empty. On an empty run it drops every
            ' expected text, so only the page frame checked above is asserted.
            For Each text As String In report.Skip(2).Where(Function(t) Not empty)
                ' A leading "!" turns the text into one that must be absent. Wrapping a value as
                ' ">103<" or ">V2<" matches only a cell holding exactly that value, not a longer
                ' number or name containing it.
                If text.StartsWith("!") Then Assert.DoesNotContain(text.Substring(1), html) Else Assert.Contains(text, html)
            Next
            form.Close()
        Next
        main.Close()
    End Sub

    <Theory, InlineData(False), InlineData(True)>
    Public Sub FinancialReportsShowTheAccountsAndPostedEntries(ByVal empty As Boolean)
        ' Rent is expected at 400 + 80 (J2) = 480.00, and net income at 1750 - 480 = 1270.00. The
        ' unposted J3 adds nothing.
        Check(empty,
            {"IncomeStatement", "RepIncomeStatement", "<td>Consulting Income</td><td>1750.00</td>", "<td>Rent</td><td>480.00</td>", "<th>Total Expense</th>", "<td>1270.00</td>"},
            {"ChartOfAccounts", "RepChartOfAccounts", "<td>Consulting Income</td><td>Income</td>", "<td>Checking</td><td>Bank</td>"},
            {"GLByAccount", "RepGeneralLedger", "<th>Total Checking</th><th></th><th></th><th></th><th></th><th>250.00</th><th>115.00</th>", "!draft"},
            {"GLByDate", "RepGeneralLedgerDate", "<td>2024-01-03</td><td>Journal Entry</td><td>J2</td><td>Rent</td>", "<td>Invoice</td><td>101</td><td>Accounts Receivable</td>", "!draft"})
    End Sub

    <Theory, InlineData(False), InlineData(True)>
    Public Sub CustomerReportsShowPostedSalesAndOpenInvoices(ByVal empty As Boolean)
        ' The AR aging expects 100.40 over 90 days and a 150.40 total, which is 100.40 plus
        ' invoice 102's 50.
        Check(empty,
            {"CheckRegister", "RepCheckRegister", "<td>1007</td>", "<td>1008</td>", "<th>35.00</th>"},
            {"ARAgingDetail", "RepAgingDetail", "<th>Total Over 90 days past due</th>", "<td>100.40</td>", "<th>Total Current</th>", "<th>150.40</th>"},
            {"ARRegister", "RepArRegister", "<td>Credit</td>", "<td>-40.00</td>", "<th>Balance</th>", "<th>145.40</th>"},
            {"ItemSales", "RepSaleByItemSummary", "<td>Widget</td><td>8.00</td><td>80.00</td>", "<th>180.00</th>", "!1000.00"},
            {"ItemSalesDetail", "RepSaleByItemDetail", "<th>Total Setup</th>", "<th>80.00</th>", "!1000.00"},
            {"CustomerSales", "RepSaleByCustomerSummary", "<td>Acme</td><td>130.00</td>", "<td>Birch</td><td>50.00</td>", "!1000.00"},
            {"CustomerSalesDetail", "RepSaleByCustomerDetail", "<th>Total Acme</th>", "<th>130.00</th>", "<th>180.00</th>"},
            {"CustomerProfitability", "RepProfitabilityByCustomerDetail", "<th>Total Acme</th><th></th><th></th><th></th><th>5.00</th><th>130.00</th><th>12.00</th><th>118.00</th>"},
            {"ItemProfitability", "RepProfitabilityByItemDetail", "<th>Total Widget</th><th></th><th></th><th></th><th>8.00</th><th>80.00</th><th>32.00</th><th>48.00</th>"},
            {"OpenInvoices", "RepOpenInvoices", "<th>Total Acme</th>", "<td>140.40</td><td>100.40</td>", "<th>Total Birch</th>", "!>103<"},
            {"CustomerList", "RepCustomerList", "<td>Acme</td>", "<td>Bergen</td>"},
            {"ProjectList", "RepProjectList", "<td>Roof</td><td>Acme</td>", "<td>Fence</td><td>Birch</td>"},
            {"ItemList", "RepItemList", "<td>Widget</td><td>Inventory</td>", "<td>Setup</td><td>Service</td>", "<td>Manual</td><td>Non-stock</td>"})
    End Sub

    <Theory, InlineData(False), InlineData(True)>
    Public Sub VendorReportsShowPurchasesAndOpenVouchers(ByVal empty As Boolean)
        Check(empty,
            {"APAgingDetail", "RepApAgingDetail", "<th>Total 31 - 60 days past due</th>", "<td>V1</td>", "!>V2<"},
            {"APRegister", "RepApRegister", "<td>Bill Payment</td>", "<th>Balance</th>", "<th>120.00</th>"},
            {"ItemPurchase", "RepPurchaseSummaryByItem", "<td>Widget</td><td>15.00</td><td>60.00</td>", "<th>75.00</th>"},
            {"ItemPurchaseDetail", "RepPurchaseDetailByItem", "<th>Total Manual</th>", "<td>PO2</td>"},
            {"VendorPurchase", "RepPurchaseSummaryByVendor", "<td>Ace Supply</td><td>40.00</td>", "<td>Bolt Co</td><td>35.00</td>"},
            {"VendorPurchaseDetail", "RepPurchaseDetailByVendor", "<th>Total Bolt Co</th>", "<th>35.00</th>"},
            {"VendorList", "RepVendorList", "<td>Ace Supply</td>", "<td>Bolt Co</td>"},
            {"OpenPurchaseOrders", "RepOpenPo", "<td>PO1</td>", "!>PO2<", "<th>40.00</th>"})
    End Sub

    <Theory, InlineData(False), InlineData(True)>
    Public Sub TaxReportsShowTaxesGroupsAndTaxedSales(ByVal empty As Boolean)
        Check(empty,
            {"TaxAuthorities", "RepTaxAuth", "<td>State</td>", "<td>City</td>"},
            {"TaxGroupsRep", "RepTaxGroups", "<th>Total Metro</th>", "<th>10.00</th>"},
            {"SalesTax", "RepSalesTax", "<th>Total State</th><th></th><th></th><th></th><th>130.00</th><th>10.40</th>"})
    End Sub

    <Theory, InlineData(False), InlineData(True)>
    Public Sub PayrollReportsShowEmployeesCommissionAndTime(ByVal empty As Boolean)
        Check(empty,
            {"EmployeeList", "RepEmployeeList", "<td>Jane</td>", "<td>Tom</td>"},
            {"CommissionReport", "RepCommission", "<td>Jane</td><td>10.00</td><td>130.00</td><td>13.00</td>", "!>Tom<"},
            {"TimeDetail", "RepTimeDetail", "<th>Total Jane</th>", "<th>4.00</th>", "<th>7.00</th>"},
            {"TimeSummary", "RepTimeSummary", "<td>Jane</td><td>Roof</td><td>4.00</td>", "<td>Tom</td><td>Fence</td><td>3.00</td>"})
    End Sub

    ''' <summary>Print Preview from an open document shows that document.</summary>
    <Theory>
    <InlineData("CheckPrint", "RepCheck", "1", "<td>1007</td><td>", "<td>V2</td>")>
    <InlineData("PurchaseOrderPrint", "RepPurchaseOrder", "PO2", "<td>Bolt Co</td>", "<td>Manual</td>")>
    <InlineData("OrderPrint", "RepOrder", "O1", "<td>Birch</td>", "<td>Widget</td><td></td><td>2.00</td><td>10.00</td><td>20.00</td>")>
    <InlineData("InvoicePrint", "RepInvoice", "101", "<td>Acme</td><td>2024-02-15</td>", "<td>Setup</td><td></td><td>2.00</td><td>50.00</td><td>100.00</td>")>
    Public Sub PrintPreviewOfAnOpenDocumentShowsIt(ByVal report As String, ByVal operation As String, ByVal docNo As String, ByVal header As String, ByVal line As String)
        ' The document's number is set on the editor before it is shown, and Print Preview on the
        ' main toolbar is expected to open the report for that document.
        Dim service As Service = Company()
        Dim main As MainForm = LoggedInMain()
        Dim editor As Form
        Select Case report
            ' With isID set, the check is opened by the id "1". The page for that id is expected
            ' to show check number 1007 and its V2 line.
            Case "CheckPrint" : editor = New APCheckForm With {.check = docNo, .isID = True}
            Case "PurchaseOrderPrint" : editor = New APPurchaseOrderForm With {.purchaseOrder = docNo}
            Case "OrderPrint" : editor = New AROrderForm With {.order = docNo}
            ' Every case not matched above, which here is only InvoicePrint, opens an invoice
            ' editor.
            Case Else : editor = New ARInvoiceForm With {.invoice = docNo}
        End Select
        editor.MdiParent = main
        editor.Show()
        Pump(Function() True)
        ClickTool(main, "PrintPreviewToolStripButton")
        ' The preview is expected to become the active MDI child, so the cast to ReportsForm fails
        ' if another window is in front.
        Dim form As ReportsForm = main.ActiveMdiChild
        Assert.Equal(report, form.report)
        Assert.Equal(docNo, form.docNo)
        ' The operation gets the form's own docNo, so the page that is checked is the one the
        ' preview would request.
        Dim html As String = CallByName(service, operation, CallType.Method, WebServiceRoot, form.docNo)
        ' Only the start of the title is compared here, unlike the list reports, so the title may
        ' continue after the form's caption.
        Assert.Contains("<title>" & form.Text, html)
        Assert.Contains(header, html)
        Assert.Contains(line, html)
        main.Close()
    End Sub

End Class
