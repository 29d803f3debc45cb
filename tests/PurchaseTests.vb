' Purchase orders, receiving, vouchers, checks, bill payments, printing checks and
' paying vendors and employees, and the payables rules they rest on, through the program's own forms.
Public Class PurchaseTests

    ''' <summary>A fresh service with what the payables screens list: a vendor, an item, a class, a ship-via, a project and a term.</summary>
    Private Shared Function Seeded() As Service
        Dim service As Service = FreshService()
        ' Acme is the only vendor, and the tests below never choose one, yet their new documents
        ' come out with Acme as vendor or payee.
        service.NewVendor(New VendorItem With {.Vendor = "Acme", .Address1 = "1 Main St"})
        service.NewItem(New ItemItem With {.ItemName = "Widget", .SalesPrice = 12.5, .SalesDescription = "A widget"})
        service.NewClass(New ClassItem With {.Name = "Retail"})
        service.NewShippingMethod(New ShippingMethodItem With {.ShippingMethod = "Truck"})
        service.NewProject(New ProjectItem With {.Project = "Main"})
        service.NewTerm(New TermItem With {.Term = "Net 30", .SDayTillNetDue = 30})
        Return service
    End Function

    ''' <summary>An order PO1 of three widgets and then two.</summary>
    Private Shared Sub Order(ByVal service As Service)
        ' Total 62.5 is 3 × 12.5 = 37.5 plus 2 × 12.5 = 25; the two lines let receiving be done
        ' one line at a time.
        service.NewPurchaseOrder(New PurchaseOrderItem With {.PORef = "PO1", .Vendor = "Acme", .PODate = Date.Today, .ReceiveBy = Date.Today, .DueDate = Date.Today, .Total = 62.5,
            .PurchaseOrderDetailList = {New PurchaseOrderDetailItem With {.PORef = "PO1", .Item = "Widget", .Quantity = 3, .Rate = 12.5, .Amount = 37.5, .Project = "Main"},
                                        New PurchaseOrderDetailItem With {.PORef = "PO1", .Item = "Widget", .Quantity = 2, .Rate = 12.5, .Amount = 25, .Project = "Main"}}})
    End Sub

    ''' <summary>
    ''' Opens a document's report from the toolbar. Mono hands a fault in the report window's Load to
    ''' Application.ThreadException and goes on, so the fault is taken from there and fails the test.
    ''' </summary>
    Private Shared Function Report(ByVal main As MainForm, ByVal tool As String) As ReportsForm
        Dim fault As Exception = Nothing
        ' The handler is attached only around the click, so a fault raised elsewhere is not
        ' recorded; the newest ReportsForm among the children is the one just opened.
        Dim record As Threading.ThreadExceptionEventHandler = Sub(sender, e) fault = e.Exception
        AddHandler Application.ThreadException, record
        ClickTool(main, tool)
        RemoveHandler Application.ThreadException, record
        Assert.Null(fault)
        Return main.MdiChildren.OfType(Of ReportsForm)().Last()
    End Function

    ''' <summary>A posted voucher of the vendor, for the amount.</summary>
    Private Shared Sub Bill(ByVal service As Service, ByVal reference As String, ByVal vendor As String, ByVal amount As Double, Optional ByVal daysAgo As Integer = 0)
        ' Only the voucher date moves back by daysAgo, while the due date stays today; this is
        ' what makes B1 the oldest voucher in the multiple-vendors test.
        service.NewVoucher(New VoucherItem With {.Reference = reference, .Vendor = vendor, .VoucherDate = Date.Today.AddDays(-daysAgo), .DueDate = Date.Today, .Amount = amount,
            .VoucherDetailList = {New VoucherDetailItem With {.Account = "Office Expense", .Amount = amount}}})
        ' Posting makes the voucher payable: the bill payment test shows an unposted voucher is
        ' not offered.
        service.PostVoucher(reference)
    End Sub

    ''' <summary>Selects the first row of the list's grid and double-clicks it, and returns the screen it opens.</summary>
    Private Shared Function DoubleClickFirst(ByVal main As MainForm, ByVal list As Form, ByVal grid As String) As Form
        DoubleClick(Control(list, grid), 0)
        ' The screen the double-click opens is taken as the active MDI child.
        Return main.ActiveMdiChild
    End Function

    <Fact>
    Public Sub NewPurchaseOrderIsSavedPrintedAndMemorized()
        Dim service As Service = Seeded()
        Dim main As MainForm = LoggedInMain()
        Dim list As APPurchaseOrdersForm = OpenNode(main, "Purchases")
        ClickTool(main, "NewToolStripButton")
        Dim editor As APPurchaseOrderForm = main.ActiveMdiChild
        ' Only the quantity is entered, yet the line comes out as Widget at 12.5, so 3 × 12.5 =
        ' 37.5 is the total.
        Enter(editor, "QuantityTextBox", "3")
        Press(Control(editor, "AddButton"))
        ClickTool(main, "SaveToolStripButton")
        Dim po As PurchaseOrderItem = service.GetPurchaseOrdersList().Single()
        Assert.Equal({"Widget"}, po.PurchaseOrderDetailList.Select(Function(l) l.Item))
        Assert.Equal(37.5, po.Total)
        ' The toolbar acts on the active window, so the editor is activated before Memorize,
        ' before Print, and the list before Refresh.
        editor.Activate()
        ClickTool(main, "MemorizeStripButton")
        Dim memorize As SetupMemorizedTransactionForm = main.ActiveMdiChild
        Assert.Equal({po.PORef, "Purchase Order"}, {memorize.transID, memorize.trType})
        list.Activate()
        ClickTool(main, "RefreshToolStripButton")
        ' The new order reaches the list only after Refresh; cell 0 holds its reference.
        Assert.Equal(po.PORef, CType(Control(list, "PurchaseOrdersDataGridView"), DataGridView).Rows(0).Cells(0).Value)
        editor.Activate()
        Dim reports As ReportsForm = Report(main, "PrintToolStripButton")
        Assert.Equal({"PurchaseOrderPrint", po.PORef}, {reports.report, reports.docNo})
        main.Close()
    End Sub

    ''' <summary>Each save adds what came in to the stock; the order is received once every line is.</summary>
    <Fact>
    Public Sub ReceivingEveryLineMarksTheOrderReceived()
        Dim service As Service = Seeded()
        Order(service)
        Dim main As MainForm = LoggedInMain()
        OpenNode(main, "ReceivePurchases")
        ClickTool(main, "ReceiveToolStripButton")
        Dim receive As APReceivePurchaseOrderForm = main.ActiveMdiChild
        ' Receiving all 3 of the first line is not enough: the second line still has none, so the
        ' order stays unreceived.
        Enter(receive, "ReceivedTextBox", "3")
        Press(Control(receive, "UpdateButton"))
        ClickTool(main, "SaveToolStripButton")
        Assert.False(service.GetPurchaseOrder("PO1").Received)
        Assert.DoesNotContain(" - Received", receive.Text)
        Dim lines As DataGridView = Control(receive, "PurchaseOrderDetailsGridView")
        ' Moving the current cell to row 1 makes the next quantity apply to the second line.
        lines.CurrentCell = lines.Rows(1).Cells(0)
        Enter(receive, "ReceivedTextBox", "2")
        Press(Control(receive, "UpdateButton"))
        ClickTool(main, "SaveToolStripButton")
        Dim po As PurchaseOrderItem = service.GetPurchaseOrder("PO1")
        Assert.True(po.Received)
        Assert.Equal({3.0, 2.0}, po.PurchaseOrderDetailList.Select(Function(l) l.ReceivedQty))
        ' Stock rises by each received quantity: Widget was created without one, so 3 + 2 = 5.
        Assert.Equal(5, service.GetItem("Widget").QuantityOnHand)
        Assert.EndsWith(" - Received", receive.Text)
        main.Close()
    End Sub

    <Fact>
    Public Sub NewVoucherIsSavedPostedAndMemorized()
        Dim service As Service = Seeded()
        Dim main As MainForm = LoggedInMain()
        OpenNode(main, "Vouchers")
        ClickTool(main, "NewToolStripButton")
        Dim editor As APVoucherForm = main.ActiveMdiChild
        CType(Control(editor, "AccountComboBox"), ComboBox).SelectedValue = "Office Expense"
        Enter(editor, "AmountTextBox", "100.00")
        Press(Control(editor, "AddButton"))
        ClickTool(main, "SaveToolStripButton")
        ' Post follows Save and acts on the voucher just saved.
        ClickTool(main, "PostToolStripButton")
        Dim voucher As VoucherItem = service.GetVouchersList().Single()
        Assert.True(voucher.Posted)
        ' Posting 100 raises both the expense account and Acme's balance by 100.
        Assert.Equal({100.0, 100.0}, {service.GetAccount("Office Expense").Balance, service.GetVendor("Acme").Balance})
        Assert.EndsWith(" - Posted", editor.Text)
        ClickTool(main, "MemorizeStripButton")
        Dim memorize As SetupMemorizedTransactionForm = main.ActiveMdiChild
        Assert.Equal({voucher.Reference, "Voucher"}, {memorize.transID, memorize.trType})
        main.Close()
    End Sub

    ''' <summary>The company uses account numbers: the check names its bank by number, and the books find it by that number.</summary>
    <Fact>
    Public Sub NewCheckIsListedViewedVoidedAndPrinted()
        Dim service As Service = Seeded()
        Dim company As CompanyItem = service.GetSetupCompany()
        ' Account numbers are switched on before login, so the screens opened below use them.
        company.UseAccountNumbers = True
        service.SetSetupCompany(company)
        Dim main As MainForm = LoggedInMain()
        Dim list As APChecksForm = OpenNode(main, "Checks")
        ClickTool(main, "NewToolStripButton")
        Dim editor As APCheckCreateForm = main.ActiveMdiChild
        ' The debit account is typed as its number; the books take 6000 as Office Expense and the
        ' bank 1000 as Checking, as the balances below show.
        Enter(editor, "DebitAccountComboBox", "6000")
        Enter(editor, "AmountTextBox", "50.00")
        ClickTool(main, "SaveToolStripButton")
        Dim check As CheckItem = service.GetChecksList().Single()
        Assert.Equal({"Acme", "1000", "6000"}, {check.Payee, check.Account, check.DebitAccount})
        ' The 50 check takes Checking to −50 and Office Expense to 50; voiding below brings both
        ' back to 0.
        Assert.Equal({-50.0, 50.0}, {service.GetAccount("Checking").Balance, service.GetAccount("Office Expense").Balance})
        list.Activate()
        ClickTool(main, "RefreshToolStripButton")
        Dim view As APCheckForm = DoubleClickFirst(main, list, "ChecksDataGridView")
        Assert.Equal(check.CheckNo, Control(view, "CheckNumberTextBox").Text)
        ClickTool(main, "VoidToolStripButton")
        Assert.True(service.GetCheck(check.CheckNo).Voided)
        Assert.Equal({0.0, 0.0}, {service.GetAccount("Checking").Balance, service.GetAccount("Office Expense").Balance})
        Assert.EndsWith(" - Voided", view.Text)
        Dim reports As ReportsForm = Report(main, "PrintPreviewToolStripButton")
        ' The check's report is keyed by its CheckID, not its check number.
        Assert.Equal({"CheckPrint", check.CheckID.ToString()}, {reports.report, reports.docNo})
        main.Close()
    End Sub

    ''' <summary>
    ''' Only posted vouchers are offered; Save with none ticked writes no check; a ticked voucher is
    ''' paid by its amount to pay and keeps the rest due; the check opens from the list, and voiding it
    ''' puts the bill, the vendor and the bank back.
    ''' </summary>
    <Fact>
    Public Sub BillPaymentPaysTheTickedVoucherAndVoidingItsCheckPutsItBack()
        Dim service As Service = Seeded()
        Bill(service, "B1", "Acme", 80)
        ' B2 is saved but never posted, so only B1 appears on the screen.
        service.NewVoucher(New VoucherItem With {.Reference = "B2", .Vendor = "Acme", .Amount = 40})
        Dim main As MainForm = LoggedInMain()
        Dim list As APBillPaymentsForm = OpenNode(main, "BillPayments")
        ClickTool(main, "NewToolStripButton")
        Dim bills As DataGridView = Control(main.ActiveMdiChild, "BillDetailsGridView")
        ClickTool(main, "SaveToolStripButton")
        Assert.Empty(service.GetChecksList())
        ' Columns 3 and 4 hold the voucher reference and its amount due.
        Assert.Equal({"B1 80"}, Cells(bills, 3, 4))
        ' Cell 5 is the amount to pay: 30 of the 80 leaves 80 − 30 = 50 due on B1 and with Acme.
        bills.Rows(0).Cells(5).Value = 30.0
        Tick(bills, 0)
        ClickTool(main, "SaveToolStripButton")
        Dim check As CheckItem = service.GetChecksList().Single()
        Assert.Equal({"Acme", "B1"}, {check.Payee, check.CheckDetailList.Single().BillID})
        Assert.Equal({30.0, -30.0, 50.0}, {check.Amount, service.GetAccount("Checking").Balance, service.GetVendor("Acme").Balance})
        Assert.Equal({"B1 50"}, Cells(bills, 3, 4))
        ' The same check opens from the first row of the Checking register and from the bill
        ' payments list.
        DoubleClick(OpenRegister(main, "Checking"), 0)
        Assert.Equal(check.CheckNo, Control(main.ActiveMdiChild, "CheckNumberTextBox").Text)
        list.Activate()
        ClickTool(main, "RefreshToolStripButton")
        Dim view As APCheckForm = DoubleClickFirst(main, list, "BillPaymentsDataGridView")
        Assert.Equal(check.CheckNo, Control(view, "CheckNumberTextBox").Text)
        ClickTool(main, "VoidToolStripButton")
        Assert.Equal({0.0, 80.0}, {service.GetAccount("Checking").Balance, service.GetVendor("Acme").Balance})
        ' After the void, B1 is due its full 80 again.
        Assert.Equal({80.0}, service.GetBillPaymentDetailsList("Acme").Select(Function(d) d.Amount))
        main.Close()
    End Sub

    <Fact>
    Public Sub PrintingACheckTakesItOffThePrintList()
        Dim service As Service = Seeded()
        ' A check written straight through the service has not been printed, so it is on the print
        ' list.
        service.NewCheck(New CheckItem With {.CheckNo = "101", .Payee = "Acme", .Account = "Checking", .CheckDate = Date.Today, .Amount = 30})
        Dim main As MainForm = LoggedInMain()
        Dim list As APPrintChecksForm = OpenNode(main, "PrintChecks")
        Assert.IsType(Of APCheckForm)(DoubleClickFirst(main, list, "ChecksDataGridView"))
        Dim reports As ReportsForm = Report(main, "PrintToolStripButton")
        Assert.Equal({"CheckPrint", service.GetCheck("101").CheckID.ToString()}, {reports.report, reports.docNo})
        Assert.Empty(service.GetPrintChecksList())
        main.Close()
    End Sub

    ''' <summary>One check to each ticked vendor, for its amount to pay; a vendor paid in part pays its oldest vouchers first and keeps the rest due.</summary>
    <Fact>
    Public Sub PayingMultipleVendorsWritesACheckToEachTickedVendor()
        Dim service As Service = Seeded()
        service.NewVendor(New VendorItem With {.Vendor = "Beta"})
        Bill(service, "B2", "Acme", 30)
        ' B1 is dated ten days back, so it is Acme's oldest voucher though added after B2.
        Bill(service, "B1", "Acme", 50, 10)
        Bill(service, "B3", "Beta", 40)
        Dim main As MainForm = LoggedInMain()
        Dim pay As APPayMultipleVendorsForm = OpenNode(main, "PayMultipleVendors")
        Dim grid As DataGridView = Control(pay, "PayMultipleVendorsGridView")
        ' Acme owes 30 + 50 = 80 and Beta 40; column 1 is the vendor and column 2 the amount due.
        Assert.Equal({"Acme 80", "Beta 40"}, Cells(grid, 1, 2))
        ' Acme is ticked through cell 0 and given 60 to pay; Beta, ticked through Tick, pays its
        ' full 40.
        grid.Rows(0).Cells(0).Value = True
        grid.Rows(0).Cells(3).Value = 60.0
        Tick(grid, 1)
        ClickTool(main, "SaveToolStripButton")
        ' Acme's 60 pays the older B1 in full (50) and the other 10 toward B2; Beta's 40 pays B3.
        Assert.Equal({"Acme Checking B1:50 B2:10", "Beta Checking B3:40"}, service.GetChecksList().Select(Function(c) c.Payee & " " & c.Account & " " &
            String.Join(" ", c.CheckDetailList.Select(Function(l) l.BillID & ":" & l.Amount))))
        ' The two checks take 60 + 40 = 100 out of Checking.
        Assert.Equal(-100.0, service.GetAccount("Checking").Balance)
        Assert.All(service.GetChecksList(), Sub(c) Assert.Equal(Date.Today, c.CheckDate.Date))
        ' Beta, paid in full, leaves the list; Acme keeps B2's 30 − 10 = 20 due.
        Assert.Equal({"Acme 20"}, Cells(grid, 1, 2))
        main.Close()
    End Sub

    ''' <summary>
    ''' With no employee on file the screen opens and Save pays no one. Commission is owed on the
    ''' subtotal of the posted invoices of the employee's customers, and none to an employee without
    ''' commission; a check pays the ticked ones, and voiding it makes them owed again.
    ''' </summary>
    <Fact>
    Public Sub PayingAnEmployeeWritesTheCheckForTheTickedCommissions()
        Dim service As Service = Seeded()
        Dim main As MainForm = LoggedInMain()
        Dim pay As APPayEmployeesForm = OpenNode(main, "PayEmployees")
        ClickTool(main, "SaveToolStripButton")
        Assert.Empty(service.GetChecksList())
        ' Ann is on commission at 10%; Tom has a rate but not the Commission flag, so nothing is
        ' owed to him.
        service.NewEmployee(New EmployeeItem With {.Name = "Ann", .Commission = True, .CommissionRate = 10, .Account = "Office Expense"})
        service.NewEmployee(New EmployeeItem With {.Name = "Tom", .CommissionRate = 10})
        service.NewCustomer(New CustomerItem With {.Customer = "Bob", .Rep = "Ann"})
        service.NewCustomer(New CustomerItem With {.Customer = "Cy", .Rep = "Tom"})
        ' Only I1 counts for Ann: I2 is not posted. Commission is taken on the subtotal, 10% of
        ' 180 = 18, not on the total of 200.
        service.NewInvoice(New InvoiceItem With {.InvoiceNo = "I1", .Customer = "Bob", .InvoiceDate = Date.Today, .Subtotal = 180, .Total = 200, .Posted = True})
        service.NewInvoice(New InvoiceItem With {.InvoiceNo = "I2", .Customer = "Bob", .InvoiceDate = Date.Today, .Subtotal = 500})
        service.NewInvoice(New InvoiceItem With {.InvoiceNo = "I3", .Customer = "Cy", .InvoiceDate = Date.Today, .Subtotal = 300, .Posted = True})
        ' The employees and invoices were added through the service after the screen opened, so
        ' Refresh is needed to list them.
        ClickTool(main, "RefreshToolStripButton")
        Dim grid As DataGridView = Control(pay, "PayEmployeesGridView")
        Assert.Equal({"18"}, Cells(grid, 2))
        Tick(grid, 0)
        ClickTool(main, "SaveToolStripButton")
        Dim check As CheckItem = service.GetChecksList().Single()
        Assert.Equal({"Ann", "Checking"}, {check.Payee, check.Account})
        Assert.Equal(Date.Today, check.CheckDate.Date)
        Assert.Equal({18.0, -18.0}, {check.Amount, service.GetAccount("Checking").Balance})
        ' The commission check is the one entry in the Checking register, with transfer type
        ' Check.
        Assert.Equal("Check", service.GetAccountRegisterList("Checking").Single().TransferType)
        Assert.Contains("<th>Balance</th><th></th><th></th><th></th><th></th><th>0.00</th>", service.RepApRegister(WebServiceRoot))
        ' Once paid, the commission drops off the grid, and choosing Tom still lists nothing.
        Assert.Equal(0, grid.Rows.Count)
        CType(Control(pay, "EmployeeComboBox"), ComboBox).SelectedValue = "Tom"
        Assert.Equal(0, grid.Rows.Count)
        Dim checks As APChecksForm = OpenNode(main, "Checks")
        ' The only check on file is the commission check, so the first row of the list opens it
        ' for voiding.
        DoubleClickFirst(main, checks, "ChecksDataGridView")
        ClickTool(main, "VoidToolStripButton")
        pay.Activate()
        ClickTool(main, "RefreshToolStripButton")
        ' After the void, Refresh shows Ann's 18 owed again.
        Assert.Equal({"18"}, Cells(grid, 2))
        main.Close()
    End Sub

    ''' <summary>The texts of the columns of each row, joined by a space.</summary>
    Private Shared Function Cells(ByVal grid As DataGridView, ByVal ParamArray columns As Integer()) As String()
        ' The invariant culture keeps numbers such as 80.0 reading "80" whatever the machine's
        ' culture.
        Return grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) String.Join(" ", columns.Select(Function(c) Convert.ToString(r.Cells(c).Value, Globalization.CultureInfo.InvariantCulture)))).ToArray()
    End Function

End Class
