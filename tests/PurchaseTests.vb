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

    Private Shared Function Order(ByVal service As Service, ByVal quantity As Double) As PurchaseOrderItem
        Dim po As New PurchaseOrderItem With {.PORef = "PO1", .Vendor = "Acme", .PODate = Date.Today, .ReceiveBy = Date.Today, .DueDate = Date.Today, .Total = quantity * 12.5,
            .PurchaseOrderDetailList = {New PurchaseOrderDetailItem With {.PORef = "PO1", .Item = "Widget", .Quantity = quantity, .Rate = 12.5, .Amount = quantity * 12.5, .Project = "Main"}}}
        service.NewPurchaseOrder(po)
        Return po
    End Function

    ''' <summary>Opens a document's report from the toolbar. Its HTML is the reports' part of the stand-in, which may not answer yet here.</summary>
    Private Shared Function Report(ByVal main As MainForm, ByVal tool As String) As ReportsForm
        Try
            ClickTool(main, tool)
        Catch ex As Web.Services.Protocols.SoapException When ex.Message.Contains("does not answer the operation 'Rep")
        End Try
        Return main.MdiChildren.OfType(Of ReportsForm)().Last()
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
        Order(service, 3)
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

End Class
