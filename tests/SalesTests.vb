' Orders, invoices, credits, customer payments and the order processing screens of
' accounts receivable, each opened from its MainForm tree node.
Imports System.Reflection

Public Class SalesTests

    ''' <summary>A fresh service holding what the sales documents' screens pick their first entries from.</summary>
    Private Function SeededService() As Service
        ' Each list gets exactly one entry: customer, term, payment method, class, shipping
        ' method, message and item. The sales editors' first entries are therefore Acme, Net 30
        ' and the others. Widget's price of 12.5 and its 10 on hand give the 37.5 totals and the 7
        ' left that the tests below expect.
        Dim service As Service = FreshService()
        service.NewCustomer(New CustomerItem With {.Customer = "Acme", .Address1 = "1 Main St", .Zip = "12345"})
        service.NewTerm(New TermItem With {.Term = "Net 30", .SDayTillNetDue = 30})
        service.NewPaymentMethod(New PaymentMethodItem With {.PaymentMethod = "Visa"})
        service.NewClass(New ClassItem With {.Name = "Retail"})
        service.NewShippingMethod(New ShippingMethodItem With {.ShippingMethod = "Post"})
        service.NewCustomerMessage(New CustomerMessageItem With {.Message = "Thanks"})
        service.NewItem(New ItemItem With {.ItemName = "Widget", .SalesPrice = 12.5, .SalesDescription = "A widget", .Weight = 1, .QuantityOnHand = 10})
        Return service
    End Function

    ''' <summary>From a document list: New, a line of three widgets, Save. Returns the editor.</summary>
    Private Function SaveNewDocument(ByVal main As MainForm) As Form
        ' New is expected to open the editor as the active MDI child, with Widget already picked.
        ClickTool(main, "NewToolStripButton")
        Dim editor As Form = main.ActiveMdiChild
        ' Three Widgets at 12.5 make the 37.5 total that every test built on this helper asserts.
        Enter(editor, "QuantityTextBox", "3")
        Press(Control(editor, "AddButton"))
        ClickTool(main, "SaveToolStripButton")
        Return editor
    End Function

    ''' <summary>
    ''' The search is depth first and returns the first DataGridView found among nested controls. It
    ''' returns Nothing when the control tree holds none.
    ''' </summary>
    Private Function Grid(ByVal form As Control) As DataGridView
        If TypeOf form Is DataGridView Then Return form
        Return form.Controls.Cast(Of Control)().Select(Function(c) Grid(c)).FirstOrDefault(Function(g) g IsNot Nothing)
    End Function

    ''' <summary>The first cell of each row of a screen's grid.</summary>
    Private Function Keys(ByVal form As Form) As String()
        Return Grid(form).Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(0).Value)).ToArray()
    End Function

    ''' <summary>Sets the cell of a field in the grid row that shows the key, as the user's edit does.</summary>
    Private Sub SetCell(ByVal form As Form, ByVal key As String, ByVal field As String, ByVal value As Object)
        Dim view As DataGridView = Grid(form)
        ' The row is matched by any cell equal to the key, not only the first one. First throws
        ' when no row shows the key.
        Dim row As DataGridViewRow = view.Rows.Cast(Of DataGridViewRow)().First(Function(r) r.Cells.Cast(Of DataGridViewCell)().Any(Function(c) CStr(c.Value) = key))
        ' The column is found by its bound property name, so a column renamed in the designer but
        ' still bound to the field keeps working.
        row.Cells(view.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.DataPropertyName = field).Index).Value = value
    End Sub

    ''' <summary>The invoice and the amount left to pay of each line of a customer payment.</summary>
    Private Function PaymentLines(ByVal payment As Form) As String
        ' The second and fourth cells are read, and rows are joined by spaces. "100:100" means
        ' invoice 100 with 100 left to pay, and an empty grid gives "".
        Return String.Join(" ", Grid(payment).Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells(1).Value & ":" & r.Cells(3).Value))
    End Function

    <Fact>
    Public Sub NewOrderIsSavedListedAndRemoved()
        Dim service As Service = SeededService()
        Dim main As MainForm = LoggedInMain()
        ' The list is opened before the order exists, so a Refresh is needed before its grid shows
        ' the new order.
        Dim list As AROrdersForm = OpenNode(main, "Orders")
        Dim no As String = CType(SaveNewDocument(main), AROrderForm).order
        Dim order As OrderItem = service.GetOrder(no)
        ' The total must come out at 3 × 12.5 = 37.5, and the order must have exactly one line.
        Assert.Equal({"Acme", "Widget", "37.5"}, {order.Customer, order.OrderDetailList.Single().Item, CStr(order.Total)})
        list.Activate()
        ClickTool(main, "RefreshToolStripButton")
        Assert.Equal({no}, Keys(list))
        ' Remove acts on the list's single row, deleting the order from the service and from the
        ' grid.
        ClickTool(main, "RemoveToolStripButton")
        Assert.Null(service.GetOrder(no))
        Assert.Empty(Keys(list))
        main.Close()
    End Sub

    <Fact>
    Public Sub NewInvoiceIsSavedPostedAndMemorized()
        Dim service As Service = SeededService()
        Dim main As MainForm = LoggedInMain()
        OpenNode(main, "Invoices")
        Dim editor As ARInvoiceForm = SaveNewDocument(main)
        Dim lines As DataGridView = Control(editor, "InvoiceDetailsGridView")
        Assert.Equal({"Widget", "3"}, {CStr(lines.Rows(0).Cells(0).Value), CStr(lines.Rows(0).Cells(2).Value)})
        ClickTool(main, "PostToolStripButton")
        Dim invoice As InvoiceItem = service.GetInvoice(editor.invoice)
        ' Posting raises Acme's balance by the 37.5 total. It also takes the 3 Widgets off stock,
        ' leaving 10 - 3 = 7.
        Assert.Equal({"True", "37.5"}, {CStr(invoice.Posted), CStr(invoice.Total)})
        Assert.Equal(37.5, service.GetCustomer("Acme").Balance)
        Assert.Equal(7, service.GetItem("Widget").QuantityOnHand)
        ' Once posted, the caption gains " - Posted" and the detail lines are disabled, so the
        ' document can no longer be edited.
        Assert.Equal({"Invoice - Posted", "False"}, {editor.Text, CStr(Control(editor, "InvoiceDetailsGroupBox").Enabled)})
        ClickTool(main, "MemorizeStripButton")
        Dim memorize As SetupMemorizedTransactionForm = main.ActiveMdiChild
        ' Memorize is expected to open the memorized transaction editor tied to this invoice's
        ' number and the type "Invoice".
        Assert.Equal({editor.invoice, "Invoice"}, {memorize.transID, memorize.trType})
        main.Close()
    End Sub

    <Fact>
    Public Sub NewCreditIsSavedAndPosted()
        Dim service As Service = SeededService()
        Dim main As MainForm = LoggedInMain()
        OpenNode(main, "Credits")
        Dim editor As ARCreditForm = SaveNewDocument(main)
        ClickTool(main, "PostToolStripButton")
        Assert.True(service.GetCredit(editor.credit).Posted)
        ' The credit's bill-to is expected to be taken from Acme's first address line.
        Assert.Equal("1 Main St", service.GetCredit(editor.credit).BillTo)
        ' A posted credit is expected to lower the customer's balance, here from 0 to -37.5.
        Assert.Equal(-37.5, service.GetCustomer("Acme").Balance)
        Assert.Equal("Credit - Posted", editor.Text)
        main.Close()
    End Sub

    <Fact>
    Public Sub APaymentPaysAnInvoiceInPartAndItsRemovalTakesItBack()
        Dim service As Service = SeededService()
        ' Invoice 100 has no lines, is posted with a total of 100, and is the only document a new
        ' payment can list.
        service.NewInvoice(New InvoiceItem With {.InvoiceNo = "100", .Customer = "Acme", .Total = 100, .InvoiceDetailList = {}})
        service.PostInvoice("100")
        Dim main As MainForm = LoggedInMain()
        Dim list As ARPaymentsForm = OpenNode(main, "Payments")
        ClickTool(main, "NewToolStripButton")
        Dim editor As ARPaymentForm = main.ActiveMdiChild
        ' The amount is set before the line is ticked, the same order a user follows on the grid.
        SetCell(editor, "100", "TextboxAmount", 40.0)
        SetCell(editor, "100", "Checked", True)
        ClickTool(main, "SaveToolStripButton")
        ' A 40 payment on 100 leaves the invoice unpaid. Acme's balance drops to 60, and Checking
        ' rises from 0 to 40.
        Assert.Equal({"40", "False"}, {CStr(service.GetInvoice("100").PaymentAmount), CStr(service.GetInvoice("100").Paid)})
        Assert.Equal({60.0, 40.0}, {service.GetCustomer("Acme").Balance, service.GetAccount("Checking").Balance})
        list.Activate()
        ClickTool(main, "RefreshToolStripButton")
        Assert.Equal({editor.payment}, Keys(list))
        ClickTool(main, "RemoveToolStripButton")
        ' Removing the payment is expected to reverse all three effects: nothing paid, a balance
        ' of 100 again, and Checking back at 0.
        Assert.Equal({0.0, 100.0, 0.0}, {service.GetInvoice("100").PaymentAmount, service.GetCustomer("Acme").Balance, service.GetAccount("Checking").Balance})
        main.Close()
    End Sub

    ''' <summary>An emptied quantity shows its error when another item is picked, instead of ending the program.</summary>
    <Theory>
    <InlineData("Orders")>
    <InlineData("Invoices")>
    <InlineData("Credits")>
    <InlineData("Purchases")>
    Public Sub AnEmptiedQuantityShowsItsErrorWhenAnotherItemIsPicked(ByVal tag As String)
        Dim service As Service = SeededService()
        ' A second item gives the item box an index 1 to pick. The vendor and project are stored
        ' as well, so the Purchases case has them alongside the seeded customer.
        service.NewItem(New ItemItem With {.ItemName = "Zinc", .SalesPrice = 2})
        service.NewVendor(New VendorItem With {.Vendor = "Acme", .Address1 = "1 Main St"})
        service.NewProject(New ProjectItem With {.Project = "Main"})
        Dim main As MainForm = LoggedInMain()
        OpenNode(main, tag)
        ClickTool(main, "NewToolStripButton")
        Dim editor As Form = main.ActiveMdiChild
        Control(editor, "QuantityTextBox").Text = ""
        ' Picking another item with the quantity box empty must set the "required" error on that
        ' box rather than throw.
        CType(Control(editor, "ItemComboBox"), ComboBox).SelectedIndex = 1
        Assert.Equal("Quantity is required.", ErrorOf(editor, "QuantityTextBox"))
        main.Close()
    End Sub

    ''' <summary>With freight taxed, the tax is on the lines after discount plus freight and handling.</summary>
    <Theory>
    <InlineData("Orders")>
    <InlineData("Invoices")>
    <InlineData("Credits")>
    Public Sub TaxedFreightAddsToTheLinesInTheTaxBase(ByVal tag As String)
        Dim service As Service = SeededService()
        Dim company As CompanyItem = service.GetSetupCompany()
        ' The company setting that taxes freight is turned on before any editor opens.
        company.TaxFreight = True
        service.SetSetupCompany(company)
        service.NewTax(New TaxItem With {.TaxID = "State", .Percent = 10})
        service.NewTaxGroup(New TaxGroupItem With {.TaxGroupId = "Metro", .TotalPercent = 10, .GroupDetails = {service.GetTax("State")}})
        Dim main As MainForm = LoggedInMain()
        OpenNode(main, tag)
        ClickTool(main, "NewToolStripButton")
        Dim editor As Form = main.ActiveMdiChild
        CType(Control(editor, "SalesTaxComboBox"), ComboBox).SelectedValue = "Metro"
        Enter(editor, "FreightTextBox", "5.00")
        Enter(editor, "HandlingTextBox", "2.00")
        Enter(editor, "QuantityTextBox", "3")
        Press(Control(editor, "AddButton"))
        ' The lines come to 3 × 12.5 = 37.5, and with freight 5 and handling 2 the tax base is
        ' 44.5. Tax at 10% is 4.45, and the total is 37.5 + 5 + 2 + 4.45 = 48.95.
        Assert.Equal({"4.45", "48.95"}, {Control(editor, "TaxTotalTextBox").Text, Control(editor, "TotalTextBox").Text})
        main.Close()
    End Sub

    ''' <summary>A new payment lists the posted invoices only, and not one paid in full.</summary>
    <Fact>
    Public Sub ANewPaymentListsThePostedInvoicesNotPaidInFull()
        Dim service As Service = SeededService()
        service.NewInvoice(New InvoiceItem With {.InvoiceNo = "100", .Customer = "Acme", .Total = 100, .InvoiceDetailList = {}})
        ' Invoice 101 is never posted, so the first new payment must list only invoice 100.
        service.NewInvoice(New InvoiceItem With {.InvoiceNo = "101", .Customer = "Acme", .Total = 50, .InvoiceDetailList = {}})
        service.PostInvoice("100")
        Dim main As MainForm = LoggedInMain()
        Dim list As Form = OpenNode(main, "Payments")
        ClickTool(main, "NewToolStripButton")
        Dim editor As Form = main.ActiveMdiChild
        Assert.Equal("100:100", PaymentLines(editor))
        SetCell(editor, "100", "TextboxAmount", 100.0)
        SetCell(editor, "100", "Checked", True)
        ClickTool(main, "SaveToolStripButton")
        list.Activate()
        ' The list is activated first so New makes another payment. Invoice 100 is now paid in
        ' full, so nothing is left to list.
        ClickTool(main, "NewToolStripButton")
        Assert.Equal("", PaymentLines(main.ActiveMdiChild))
        main.Close()
    End Sub

    <Fact>
    Public Sub AnOrderIsPickedShippedBilledAndInvoiced()
        Dim service As Service = SeededService()
        Dim main As MainForm = LoggedInMain()
        OpenNode(main, "Orders")
        Dim no As String = CType(SaveNewDocument(main), AROrderForm).order
        Dim pick As Form = OpenNode(main, "Pick")
        ' Each stage's screen lists the order only once the previous stage has set its flag, so
        ' the stages must run in this order.
        SetCell(pick, no, "Checked", True)
        ClickTool(main, "SaveToolStripButton")
        ' A picked order drops off the Pick screen as soon as the save is done.
        Assert.Empty(Keys(pick))
        Dim ship As Form = OpenNode(main, "Ship")
        SetCell(ship, no, "TrackingNumber", "TR-1")
        SetCell(ship, no, "Checked", True)
        ClickTool(main, "SaveToolStripButton")
        Dim bill As Form = OpenNode(main, "BillOrders")
        SetCell(bill, no, "AppNumber", "AP-1")
        SetCell(bill, no, "Checked", True)
        ClickTool(main, "SaveToolStripButton")
        Assert.Empty(Keys(bill))
        Dim invoicing As Form = OpenNode(main, "InvoiceShippedOrders")
        ' Opening this node is expected to invoice the shipped and billed orders at once and
        ' report how many in the caption.
        Assert.Equal("Invoice Orders - 1 order was invoiced", invoicing.Text)
        Dim order As OrderItem = service.GetOrder(no)
        Assert.Equal({True, True, True, True}, {order.Picked, order.Shipped, order.Billed, order.Invoiced})
        Assert.Equal({"TR-1", "AP-1"}, {order.TrackingNumber, order.ApprovalNumber})
        Dim invoice As InvoiceItem = service.GetInvoicesList().Single()
        ' The single invoice made must carry the order's customer, its 37.5 total and its Widget
        ' line.
        Assert.Equal({"Acme", "37.5", "Widget"}, {invoice.Customer, CStr(invoice.Total), invoice.InvoiceDetailList.Single().Item})
        main.Close()
    End Sub

    ''' <summary>Orders 1-7 as they stand along the way: new, picked, shipped, billed, done, backordered, backordered and shipped.</summary>
    <Theory>
    <InlineData("Pick", "1 4 6")>
    <InlineData("Ship", "2")>
    <InlineData("BillOrders", "1 2 3 6 7")>
    <InlineData("BilledNotShipped", "4")>
    <InlineData("ShippedNotInvoiced", "3 7")>
    <InlineData("BillingReport", "4 5")>
    <InlineData("Backorders", "6")>
    Public Sub EachOrderListShowsTheOrdersItsFlagsLeaveThere(ByVal tag As String, ByVal expected As String)
        Dim service As Service = FreshService()
        ' The seven orders are numbered 1 to 7 in this order. Each expected list follows from the
        ' flags: Pick shows the unpicked 1, 4 and 6, and Ship shows 2, the only one picked but not
        ' shipped. The two lists of shipped orders hold 3 and 7, the billed ones 4 and 5, and
        ' Backorders only 6, since 7 has shipped.
        Dim states As New List(Of OrderItem) From {
            New OrderItem, New OrderItem With {.Picked = True}, New OrderItem With {.Picked = True, .Shipped = True},
            New OrderItem With {.Billed = True}, New OrderItem With {.Picked = True, .Shipped = True, .Billed = True, .Invoiced = True},
            New OrderItem With {.Backordered = True}, New OrderItem With {.Backordered = True, .Picked = True, .Shipped = True}}
        For i As Integer = 0 To states.Count - 1
            states(i).OrderNo = CStr(i + 1)
            ' Each order is passed to both NewOrder and SetOrder, and the lists are read from what
            ' these two calls store.
            service.NewOrder(states(i))
            service.SetOrder(states(i))
        Next
        Dim main As MainForm = LoggedInMain()
        Assert.Equal(expected, String.Join(" ", Keys(OpenNode(main, tag))))
        main.Close()
    End Sub

    <Theory>
    <InlineData("Ship", "Incorrect Tracking Number Value in order 1.")>
    <InlineData("BillOrders", "Incorrect App Number Value in order 1.")>
    Public Sub ATickedOrderWithoutItsNumberStopsTheSave(ByVal tag As String, ByVal expected As String)
        Dim service As Service = FreshService()
        ' Both orders are picked, so they appear on the Ship and BillOrders screens alike.
        service.NewOrder(New OrderItem With {.OrderNo = "1", .Picked = True})
        service.NewOrder(New OrderItem With {.OrderNo = "2", .Picked = True})
        Dim main As MainForm = LoggedInMain()
        Dim screen As Form = OpenNode(main, tag)
        ' Order 2 gets its number and is ticked before order 1, which has none. The save must
        ' still stop on order 1.
        SetCell(screen, "2", If(tag = "Ship", "TrackingNumber", "AppNumber"), "X-2")
        SetCell(screen, "2", "Checked", True)
        SetCell(screen, "1", "Checked", True)
        Assert.Equal(expected, MessageOf(Sub() ClickTool(main, "SaveToolStripButton")))
        ' Order 2 is expected to remain neither shipped nor billed, so one bad ticked row keeps
        ' every order from being saved.
        Assert.Equal({False, False}, {service.GetOrder("2").Shipped, service.GetOrder("2").Billed})
        main.Close()
    End Sub

    ''' <summary>Print from an order or invoice opened from its list, or from the billing report list.</summary>
    <Theory>
    <InlineData("Orders", "PrintToolStripButton", "OrderPrint", "7")>
    <InlineData("Invoices", "PrintPreviewToolStripButton", "InvoicePrint", "7")>
    <InlineData("BillingReport", "PrintPreviewToolStripButton", "BillingReport", "")>
    Public Sub PrintOpensTheReportOfTheDocument(ByVal tag As String, ByVal button As String, ByVal report As String, ByVal docNo As String)
        Dim service As Service = SeededService()
        ' Order 7 is billed, so it appears on the billing report list as well as the orders list.
        ' The invoice shares its number, so both print cases expect docNo 7.
        service.NewOrder(New OrderItem With {.OrderNo = "7", .Customer = "Acme", .Billed = True, .OrderDate = Today, .DueDate = Today,
                         .ShipDate = Today, .CCExpDate = Today, .OrderDetailList = {}})
        service.NewInvoice(New InvoiceItem With {.InvoiceNo = "7", .Customer = "Acme", .InvoiceDate = Today, .DueDate = CStr(Today),
                           .ShipDate = Today, .InvoiceDetailList = {}})
        Dim main As MainForm = LoggedInMain()
        Dim list As Form = OpenNode(main, tag)
        If docNo <> "" Then
            ' For the document cases, the first grid row is double-clicked to open its editor
            ' before the print button is pressed.
            DoubleClick(Grid(list), 0)
        End If
        ClickTool(main, button)
        ' Single requires that exactly one report window is open after the click.
        Dim shown As ReportsForm = main.MdiChildren.OfType(Of ReportsForm)().Single()
        Assert.Equal({report, docNo}, {shown.report, shown.docNo})
        ' The document reports' HTML is checked in ReportTests; the billing report lists the billed order.
        If docNo = "" Then Assert.Contains("<td>7</td>", service.RepBillingReport(WebServiceRoot))
        main.Close()
    End Sub

End Class
