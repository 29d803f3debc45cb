' Jobs 46-53: purchase orders, receiving, vouchers, checks, bill payments, printing checks and
' paying vendors and employees, through the program's own forms; then the payables rules.
Public Class PurchaseTests

    ''' <summary>A fresh service with what the payables screens list: a vendor, an item, a class, a ship-via, a project and a term.</summary>
    Private Shared Function Seeded() As Service
        Dim service As Service = FreshService()
        service.NewVendor(New VendorItem With {.Vendor = "Acme", .Address1 = "1 Main St"})
        service.NewItem(New ItemItem With {.ItemName = "Widget", .SalesPrice = 12.5, .SalesDescription = "A widget"})
        service.NewClass(New ClassItem With {.Name = "Retail"})
        service.NewShippingMethod(New ShippingMethodItem With {.ShippingMethod = "Truck"})
        service.NewProject(New ProjectItem With {.Project = "Main"})
        service.NewTerm(New TermItem With {.Term = "Net 30", .SDayTillNetDue = 30})
        Return service
    End Function

    ''' <summary>An order PO1 of three widgets.</summary>
    Private Shared Function Order(ByVal service As Service) As PurchaseOrderItem
        Dim po As New PurchaseOrderItem With {.PORef = "PO1", .Vendor = "Acme", .PODate = Date.Today, .ReceiveBy = Date.Today, .DueDate = Date.Today, .Total = 37.5,
            .PurchaseOrderDetailList = {New PurchaseOrderDetailItem With {.PORef = "PO1", .Item = "Widget", .Quantity = 3, .Rate = 12.5, .Amount = 37.5, .Project = "Main"}}}
        service.NewPurchaseOrder(po)
        Return po
    End Function

    ''' <summary>
    ''' Opens a document's report from the toolbar. Its HTML is the reports' part of the stand-in, which
    ''' may not answer yet here; under Mono a fault in the report's Load closes the main window, so
    ''' the tests print last.
    ''' </summary>
    Private Shared Function Report(ByVal main As MainForm, ByVal tool As String) As ReportsForm
        Try
            ClickTool(main, tool)
        Catch ex As Web.Services.Protocols.SoapException When ex.Message.Contains("does not answer the operation 'Rep")
        End Try
        Return main.MdiChildren.OfType(Of ReportsForm)().Last()
    End Function

    ''' <summary>A posted voucher of the vendor, for the amount.</summary>
    Private Shared Sub Bill(ByVal service As Service, ByVal reference As String, ByVal vendor As String, ByVal amount As Double, Optional ByVal daysAgo As Integer = 0)
        service.NewVoucher(New VoucherItem With {.Reference = reference, .Vendor = vendor, .VoucherDate = Date.Today.AddDays(-daysAgo), .DueDate = Date.Today, .Amount = amount,
            .VoucherDetailList = {New VoucherDetailItem With {.Account = "Office Expense", .Amount = amount}}})
        service.PostVoucher(reference)
    End Sub

    ''' <summary>Selects the first row of the list's grid and double-clicks it, and returns the screen it opens.</summary>
    Private Shared Function DoubleClickFirst(ByVal main As MainForm, ByVal list As Form, ByVal grid As String) As Form
        DoubleClick(Control(list, grid), 0)
        Return main.ActiveMdiChild
    End Function

    <Fact>
    Public Sub NewPurchaseOrderIsSavedPrintedAndMemorized()
        Dim service As Service = Seeded()
        Dim main As MainForm = LoggedInMain()
        Dim list As APPurchaseOrdersForm = OpenNode(main, "Purchases")
        ClickTool(main, "NewToolStripButton")
        Dim editor As APPurchaseOrderForm = main.ActiveMdiChild
        Enter(editor, "QuantityTextBox", "3")
        Press(Control(editor, "AddButton"))
        ClickTool(main, "SaveToolStripButton")
        Dim po As PurchaseOrderItem = service.GetPurchaseOrdersList().Single()
        Assert.Equal({"Widget"}, po.PurchaseOrderDetailList.Select(Function(l) l.Item))
        Assert.Equal(37.5, po.Total)
        editor.Activate()
        ClickTool(main, "MemorizeStripButton")
        Dim memorize As SetupMemorizedTransactionForm = main.ActiveMdiChild
        Assert.Equal({po.PORef, "Purchase Order"}, {memorize.transID, memorize.trType})
        list.Activate()
        ClickTool(main, "RefreshToolStripButton")
        Assert.Equal(po.PORef, CType(Control(list, "PurchaseOrdersDataGridView"), DataGridView).Rows(0).Cells(0).Value)
        editor.Activate()
        Dim reports As ReportsForm = Report(main, "PrintToolStripButton")
        Assert.Equal({"PurchaseOrderPrint", po.PORef}, {reports.report, reports.docNo})
        main.Close()
    End Sub

    <Fact>
    Public Sub ReceivingEveryLineMarksTheOrderReceived()
        Dim service As Service = Seeded()
        Order(service)
        Dim main As MainForm = LoggedInMain()
        OpenNode(main, "ReceivePurchases")
        ClickTool(main, "ReceiveToolStripButton")
        Dim receive As APReceivePurchaseOrderForm = main.ActiveMdiChild
        Enter(receive, "ReceivedTextBox", "3")
        Press(Control(receive, "UpdateButton"))
        ClickTool(main, "SaveToolStripButton")
        Dim po As PurchaseOrderItem = service.GetPurchaseOrder("PO1")
        Assert.True(po.Received)
        Assert.Equal(3, po.PurchaseOrderDetailList.Single().ReceivedQty)
        Assert.Equal(3, service.GetItem("Widget").QuantityOnHand)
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
        ClickTool(main, "PostToolStripButton")
        Dim voucher As VoucherItem = service.GetVouchersList().Single()
        Assert.True(voucher.Posted)
        Assert.Equal({100.0, 100.0}, {service.GetAccount("Office Expense").Balance, service.GetVendor("Acme").Balance})
        Assert.EndsWith(" - Posted", editor.Text)
        ClickTool(main, "MemorizeStripButton")
        Dim memorize As SetupMemorizedTransactionForm = main.ActiveMdiChild
        Assert.Equal({voucher.Reference, "Voucher"}, {memorize.transID, memorize.trType})
        main.Close()
    End Sub

    <Fact>
    Public Sub NewCheckIsListedViewedVoidedAndPrinted()
        Dim service As Service = Seeded()
        Dim main As MainForm = LoggedInMain()
        Dim list As APChecksForm = OpenNode(main, "Checks")
        ClickTool(main, "NewToolStripButton")
        Dim editor As APCheckCreateForm = main.ActiveMdiChild
        Enter(editor, "DebitAccountComboBox", "6000")
        Enter(editor, "AmountTextBox", "50.00")
        ClickTool(main, "SaveToolStripButton")
        Dim check As CheckItem = service.GetChecksList().Single()
        Assert.Equal({"Acme", "Checking"}, {check.Payee, check.Account})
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
        Assert.Equal({"CheckPrint", check.CheckID.ToString()}, {reports.report, reports.docNo})
        main.Close()
    End Sub

    <Fact>
    Public Sub BillPaymentPaysTheTickedVoucherAndOpensAsItsCheck()
        Dim service As Service = Seeded()
        Bill(service, "B1", "Acme", 80)
        Dim main As MainForm = LoggedInMain()
        Dim list As APBillPaymentsForm = OpenNode(main, "BillPayments")
        ClickTool(main, "NewToolStripButton")
        Dim payment As APBillPaymentForm = main.ActiveMdiChild
        CType(Control(payment, "BillDetailsGridView"), DataGridView).Rows(0).Cells(0).Value = True
        ClickTool(main, "SaveToolStripButton")
        Dim check As CheckItem = service.GetChecksList().Single()
        Assert.Equal({"Acme", "B1"}, {check.Payee, check.CheckDetailList.Single().BillID})
        Assert.Equal({80.0, -80.0}, {check.Amount, service.GetAccount("Checking").Balance})
        Assert.Empty(service.GetBillPaymentDetailsList("Acme"))
        list.Activate()
        ClickTool(main, "RefreshToolStripButton")
        Dim view As APCheckForm = DoubleClickFirst(main, list, "BillPaymentsDataGridView")
        Assert.Equal(check.CheckNo, Control(view, "CheckNumberTextBox").Text)
        main.Close()
    End Sub

    <Fact>
    Public Sub PrintingACheckTakesItOffThePrintList()
        Dim service As Service = Seeded()
        service.NewCheck(New CheckItem With {.CheckNo = "101", .Payee = "Acme", .Account = "Checking", .CheckDate = Date.Today, .Amount = 30})
        Dim main As MainForm = LoggedInMain()
        Dim list As APPrintChecksForm = OpenNode(main, "PrintChecks")
        Assert.IsType(Of APCheckForm)(DoubleClickFirst(main, list, "ChecksDataGridView"))
        Dim reports As ReportsForm = Report(main, "PrintToolStripButton")
        Assert.Equal({"CheckPrint", service.GetCheck("101").CheckID.ToString()}, {reports.report, reports.docNo})
        Assert.Empty(service.GetPrintChecksList())
        main.Close()
    End Sub

    <Fact>
    Public Sub PayingMultipleVendorsWritesACheckToEachTickedVendor()
        Dim service As Service = Seeded()
        service.NewVendor(New VendorItem With {.Vendor = "Beta"})
        Bill(service, "B1", "Acme", 80)
        Bill(service, "B2", "Beta", 40)
        Dim main As MainForm = LoggedInMain()
        Dim pay As APPayMultipleVendorsForm = OpenNode(main, "PayMultipleVendors")
        Dim grid As DataGridView = Control(pay, "PayMultipleVendorsGridView")
        Assert.Equal({"Acme", "Beta"}, grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(1).Value)))
        grid.Rows(1).Cells(0).Value = True
        ClickTool(main, "SaveToolStripButton")
        Dim check As CheckItem = service.GetChecksList().Single()
        Assert.Equal({"Beta", "Checking"}, {check.Payee, check.Account})
        Assert.Equal({40.0, -40.0}, {check.Amount, service.GetAccount("Checking").Balance})
        Assert.Equal({"Acme"}, service.GetPayMultipleVendorDetailsList().Select(Function(d) d.Vendor))
        Assert.Equal(1, grid.Rows.Count)
        main.Close()
    End Sub

    <Fact>
    Public Sub PayingAnEmployeeWritesTheCheckForTheTickedCommissions()
        Dim service As Service = Seeded()
        service.NewEmployee(New EmployeeItem With {.Name = "Ann", .Commission = True, .CommissionRate = 10})
        service.NewCustomer(New CustomerItem With {.Customer = "Bob", .Rep = "Ann"})
        service.NewInvoice(New InvoiceItem With {.InvoiceNo = "I1", .Customer = "Bob", .InvoiceDate = Date.Today, .Subtotal = 180, .Total = 200, .Posted = True})
        Dim main As MainForm = LoggedInMain()
        Dim pay As APPayEmployeesForm = OpenNode(main, "PayEmployees")
        Dim grid As DataGridView = Control(pay, "PayEmployeesGridView")
        grid.Rows(0).Cells(0).Value = True
        ClickTool(main, "SaveToolStripButton")
        Dim check As CheckItem = service.GetChecksList().Single()
        Assert.Equal({"Ann", "Checking"}, {check.Payee, check.Account})
        Assert.Equal({18.0, -18.0}, {check.Amount, service.GetAccount("Checking").Balance})
        Assert.Equal(0, grid.Rows.Count)
        main.Close()
    End Sub

    ' The payables rules that the screens rest on.

    Private Shared Sub PayBill(ByVal service As Service, ByVal reference As String, ByVal amount As Double)
        service.BillPaymentSubmit(New CheckItem With {.CheckNo = "7", .Payee = "Acme", .Account = "Checking"}, {New BillPaymentDetailItem With {.Id = reference, .Checked = True, .AmountToPay = amount}})
    End Sub

    <Theory>
    <InlineData(3.0, 1.0, False)>
    <InlineData(3.0, 2.0, True)>
    Public Sub AnOrderIsReceivedOnlyWhenEveryLineIs(ByVal first As Double, ByVal second As Double, ByVal received As Boolean)
        Dim service As Service = Seeded()
        Dim po As PurchaseOrderItem = Order(service)
        po.PurchaseOrderDetailList = {po.PurchaseOrderDetailList(0), New PurchaseOrderDetailItem With {.Item = "Widget", .Quantity = 2}}
        po.PurchaseOrderDetailList(0).ReceivedQty = first
        po.PurchaseOrderDetailList(1).ReceivedQty = second
        service.UpdatePurchaseOrder(po)
        Assert.Equal(received, service.GetPurchaseOrder("PO1").Received)
        Assert.Equal({first, second}, service.GetPurchaseOrder("PO1").PurchaseOrderDetailList.Select(Function(l) l.ReceivedQty))
    End Sub

    <Fact>
    Public Sub OnlyPostedVouchersAreOpenAndASecondPostIsRefused()
        Dim service As Service = Seeded()
        service.NewVoucher(New VoucherItem With {.Reference = "B2", .Vendor = "Acme", .Amount = 40})
        Bill(service, "B1", "Acme", 80)
        Assert.ThrowsAny(Of Web.Services.Protocols.SoapException)(Sub() service.PostVoucher("B1"))
        Assert.Equal({"B1"}, service.GetBillPaymentDetailsList("Acme").Select(Function(d) d.Id))
        Assert.Equal({80.0, 80.0}, {service.GetAccount("Office Expense").Balance, service.GetVendor("Acme").Balance})
    End Sub

    <Theory>
    <InlineData(30.0, 50.0)>
    <InlineData(80.0, 0.0)>
    Public Sub APaidVoucherLeavesTheOpenListAndAPartPaidOneKeepsWhatIsDue(ByVal paid As Double, ByVal due As Double)
        Dim service As Service = Seeded()
        Bill(service, "B1", "Acme", 80)
        PayBill(service, "B1", paid)
        Assert.Equal(If(due > 0, {due}, New Double() {}), service.GetBillPaymentDetailsList("Acme").Select(Function(d) d.Amount))
        Assert.Equal({-paid, due}, {service.GetAccount("Checking").Balance, service.GetVendor("Acme").Balance})
    End Sub

    <Fact>
    Public Sub PayingAVendorPaysItsOldestVouchersFirst()
        Dim service As Service = Seeded()
        Bill(service, "B2", "Acme", 30)
        Bill(service, "B1", "Acme", 50, 10)
        service.PayMultipleVendorSubmit("Checking", Date.Today, {New PayMultipleVendorDetailItem With {.Vendor = "Acme", .Checked = True, .AmountToPay = 60}})
        Assert.Equal({"B1:50", "B2:10"}, service.GetChecksList().Single().CheckDetailList.Select(Function(l) l.BillID & ":" & l.Amount))
        Assert.Equal({20.0}, service.GetPayMultipleVendorDetailsList().Select(Function(d) d.Amount))
    End Sub

    <Fact>
    Public Sub NothingTickedWritesNoCheck()
        Dim service As Service = Seeded()
        Bill(service, "B1", "Acme", 80)
        service.BillPaymentSubmit(New CheckItem With {.CheckNo = "7", .Payee = "Acme", .Account = "Checking"}, service.GetBillPaymentDetailsList("Acme"))
        service.PayMultipleVendorSubmit("Checking", Date.Today, service.GetPayMultipleVendorDetailsList())
        Assert.Empty(service.GetChecksList())
        Assert.Equal(0.0, service.GetAccount("Checking").Balance)
    End Sub

    <Fact>
    Public Sub VoidingACheckPutsBackWhatItPaidOnlyOnce()
        Dim service As Service = Seeded()
        Bill(service, "B1", "Acme", 80)
        PayBill(service, "B1", 80)
        Dim id As Integer = service.GetCheck("7").CheckID
        service.VoidCheck(id)
        service.VoidCheck(id)
        Assert.Equal({0.0, 80.0}, {service.GetAccount("Checking").Balance, service.GetVendor("Acme").Balance})
        Assert.Equal({80.0}, service.GetBillPaymentDetailsList("Acme").Select(Function(d) d.Amount))
        Assert.Empty(service.GetPrintChecksList())
    End Sub

    <Theory>
    <InlineData("Checking")>
    <InlineData("1000")>
    Public Sub EachNewCheckHasItsOwnIDAndTakesItsAmountFromItsBankByNameOrNumber(ByVal account As String)
        Dim service As Service = Seeded()
        service.NewCheck(New CheckItem With {.CheckNo = "7", .Payee = "Acme", .Account = account, .DebitAccount = "Office Expense", .Amount = 25})
        service.NewCheck(New CheckItem With {.CheckNo = "8", .Payee = "Acme", .Account = account, .Amount = 5})
        Assert.Equal({"7", "8"}, {service.GetCheckByID("1").CheckNo, service.GetCheckByID("2").CheckNo})
        Assert.Equal({-30.0, 25.0}, {service.GetAccount("Checking").Balance, service.GetAccount("Office Expense").Balance})
    End Sub

    <Theory>
    <InlineData(True, True, 20.0)>
    <InlineData(False, True, 0.0)>
    <InlineData(True, False, 0.0)>
    Public Sub AnEmployeeIsOwedItsRateOnThePostedInvoicesOfItsCustomersUntilPaid(ByVal commission As Boolean, ByVal posted As Boolean, ByVal owed As Double)
        Dim service As Service = Seeded()
        service.NewEmployee(New EmployeeItem With {.Name = "Ann", .Commission = commission, .CommissionRate = 10})
        service.NewCustomer(New CustomerItem With {.Customer = "Bob", .Rep = "Ann"})
        service.NewCustomer(New CustomerItem With {.Customer = "Cy"})
        service.NewInvoice(New InvoiceItem With {.InvoiceNo = "I1", .Customer = "Bob", .Subtotal = 200, .Posted = posted})
        service.NewInvoice(New InvoiceItem With {.InvoiceNo = "I2", .Customer = "Cy", .Subtotal = 500, .Posted = True})
        Dim list As PayEmployeeDetailItem() = service.GetPayEmployeeDetailsList("Ann")
        Assert.Equal(owed, list.Sum(Function(d) d.Amount))
        If owed = 0 Then Return
        list(0).Checked = True
        service.PayEmployeeSubmit("Checking", "Ann", owed, "7", Date.Today, list)
        Assert.Empty(service.GetPayEmployeeDetailsList("Ann"))
        service.VoidCheck(service.GetCheck("7").CheckID)
        Assert.Equal(owed, service.GetPayEmployeeDetailsList("Ann").Single().Amount)
    End Sub

End Class
