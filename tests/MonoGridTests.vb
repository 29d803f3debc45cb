' What ended the program or held a window open under Mono: a grid handed a shorter list while its
' current row lay past the new end, a second adjustment window in one session, and an order or
' invoice for a customer with no ship-to address; each through the program's own forms.
Public Class MonoGridTests

    ''' <summary>
    ''' Two of each row the screens below list: vouchers B1 and B2 of Acme and B3 of Beta, checks 101
    ''' and 102, and posted invoices I1 and I2 of Acme, whose rep Ann is owed on them, and I3 of Zed,
    ''' whose rep is Bob. No customer has a ship-to address.
    ''' </summary>
    Private Shared Function Seeded() As Service
        Dim service As Service = FreshService()
        service.NewVendor(New VendorItem With {.Vendor = "Acme"})
        service.NewVendor(New VendorItem With {.Vendor = "Beta"})
        service.NewEmployee(New EmployeeItem With {.Name = "Ann", .Commission = True, .CommissionRate = 10})
        service.NewEmployee(New EmployeeItem With {.Name = "Bob", .Commission = True, .CommissionRate = 10})
        service.NewCustomer(New CustomerItem With {.Customer = "Acme", .Rep = "Ann", .CustomerShipToList = {}})
        service.NewCustomer(New CustomerItem With {.Customer = "Zed", .Rep = "Bob", .CustomerShipToList = {}})
        service.NewItem(New ItemItem With {.ItemName = "Widget", .SalesPrice = 12.5, .SalesDescription = "A widget", .QuantityOnHand = 4, .TotalValue = 120})
        service.NewClass(New ClassItem With {.Name = "Retail"})
        service.NewShippingMethod(New ShippingMethodItem With {.ShippingMethod = "Truck"})
        service.NewProject(New ProjectItem With {.Project = "Main"})
        service.NewTerm(New TermItem With {.Term = "Net 30", .SDayTillNetDue = 30})
        service.NewPaymentMethod(New PaymentMethodItem With {.PaymentMethod = "Visa"})
        service.NewCustomerMessage(New CustomerMessageItem With {.Message = "Thanks"})
        service.NewCustomerType(New CustomerTypeItem With {.CustomerType = "Retail"})
        service.NewTax(New TaxItem With {.TaxID = "State", .Percent = 5, .Account = "Sales"})
        service.NewTax(New TaxItem With {.TaxID = "County", .Percent = 2, .Account = "Sales"})
        service.NewTaxGroup(New TaxGroupItem With {.TaxGroupId = "Local", .GroupDetails = {}})
        For i As Integer = 1 To 3
            service.NewVoucher(New VoucherItem With {.Reference = "B" & i, .Vendor = If(i < 3, "Acme", "Beta"), .VoucherDate = Date.Today, .DueDate = Date.Today,
                .Amount = 10 * i, .VoucherDetailList = {New VoucherDetailItem With {.Account = "Office Expense", .Amount = 10 * i}}})
            service.PostVoucher("B" & i)
            service.NewInvoice(New InvoiceItem With {.InvoiceNo = "I" & i, .Customer = If(i < 3, "Acme", "Zed"), .InvoiceDate = Date.Today, .Total = 100 * i, .Posted = True})
        Next
        For i As Integer = 1 To 2
            service.NewCheck(New CheckItem With {.CheckNo = "10" & i, .Account = "Checking", .DebitAccount = "Office Expense", .Amount = 30 * i, .CheckDate = Date.Today})
        Next
        Return service
    End Function

    ''' <summary>Fills a document editor's line fields with the line's number in its amount, and adds the line.</summary>
    Private Shared Sub AddLine(ByVal editor As Form, ByVal line As Integer)
        Select Case editor.Name
            Case "APVoucherForm"
                CType(Control(editor, "AccountComboBox"), ComboBox).SelectedValue = "Office Expense"
                Enter(editor, "AmountTextBox", line & "0.00")
            Case "GLJournalEntryForm"
                CType(Control(editor, "AccountComboBox"), ComboBox).SelectedValue = "Checking"
                Enter(editor, "DebitTextBox", line & "0.00")
                Enter(editor, "CreditTextBox", "0.00")
            Case "GLAdjustmentForm"
                Enter(editor, "NewQtyTextBox", CStr(line))
            Case "SetupTaxGroupForm"
                CType(Control(editor, "TaxIDComboBox"), ComboBox).SelectedIndex = line - 1
            Case "SetupCustomerForm"
                For Each field As String In {"CustomerTextBox=Cy", "LoginTextBox=cy", "PasswordTextBox=pw", "ShipToShippimgAddressTextBox=" & line & " Elm St", "ShipToZipTextBox=12345"}
                    Enter(editor, field.Split("="c)(0), field.Split("="c)(1))
                Next
            Case Else
                Enter(editor, "QuantityTextBox", CStr(line))
        End Select
        Press(Control(editor, "AddButton"))
    End Sub

    ''' <summary>What each row of the grid shows, one text a row.</summary>
    Private Shared Function Shown(ByVal grid As DataGridView) As String()
        Return grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) String.Join("|", r.Cells.Cast(Of DataGridViewCell)().Select(Function(c) CStr(c.FormattedValue)))).ToArray()
    End Function

    ''' <summary>
    ''' With the current cell in the last of two rows, the grid gets a list of one row: Remove of a
    ''' line; Refresh of a document saved with one line; Save of a screen whose ticked last row leaves
    ''' its list; or the choice of a vendor or employee with one row. The program goes on and the grid
    ''' shows the row that is left.
    ''' </summary>
    <Theory>
    <InlineData("Vouchers", "VoucherDetailsGridView", "Remove")>
    <InlineData("Purchases", "PurchaseOrderDetailsGridView", "Remove")>
    <InlineData("Orders", "OrderDetailsGridView", "Remove")>
    <InlineData("Invoices", "InvoiceDetailsGridView", "Remove")>
    <InlineData("Credits", "CreditDetailsGridView", "Remove")>
    <InlineData("GLEntries", "JournalEntryDetailsGridView", "Remove")>
    <InlineData("Adjustments", "AdjustmentDetailsGridView", "Remove")>
    <InlineData("TaxGroups", "GroupDetailsGridView", "Remove")>
    <InlineData("Customers", "ShipToDataGridView", "Remove")>
    <InlineData("Vouchers", "VoucherDetailsGridView", "Refresh")>
    <InlineData("Customers", "ShipToDataGridView", "Refresh")>
    <InlineData("PayMultipleVendors", "PayMultipleVendorsGridView", "Save")>
    <InlineData("ReconcileStatements", "DebitsDataGridView", "Save")>
    <InlineData("BillPayments", "BillDetailsGridView", "Save")>
    <InlineData("PayEmployees", "PayEmployeesGridView", "Save")>
    <InlineData("BillPayments", "BillDetailsGridView", "VendorComboBox")>
    <InlineData("PayEmployees", "PayEmployeesGridView", "EmployeeComboBox")>
    Public Sub AGridGivenAShorterListShowsTheRowLeft(ByVal tag As String, ByVal gridName As String, ByVal action As String)
        Seeded()
        Dim main As MainForm = LoggedInMain()
        Dim form As Form = OpenNode(main, tag)
        If form.Controls.Find(gridName, True).Length = 0 Then
            ClickTool(main, "NewToolStripButton")
            form = main.ActiveMdiChild
        End If
        Dim grid As DataGridView = Control(form, gridName)
        If action = "Remove" OrElse action = "Refresh" Then
            AddLine(form, 1)
            If action = "Refresh" Then ClickTool(main, "SaveToolStripButton")
            AddLine(form, 2)
        End If
        Dim left As String() = Shown(grid).Take(1).ToArray()
        Dim choice As ComboBox = TryCast(form.Controls.Find(action, True).FirstOrDefault(), ComboBox)
        If choice IsNot Nothing Then
            choice.SelectedIndex = 1
            left = Shown(grid)
            choice.SelectedIndex = 0
        End If
        Assert.Equal(2, grid.Rows.Count)
        grid.CurrentCell = grid.Rows(1).Cells(grid.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.Visible AndAlso c.DataPropertyName <> "").Index)
        Select Case action
            Case "Remove"
                Press(Control(form, "RemoveButton"))
            Case "Refresh"
                ClickTool(main, "RefreshToolStripButton")
            Case "Save"
                grid.CurrentCell = grid.Rows(1).Cells(grid.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.DataPropertyName = "Checked").Index)
                grid.CurrentCell.Value = True
                ClickTool(main, "SaveToolStripButton")
            Case Else
                choice.SelectedIndex = 1
        End Select
        Assert.Equal(left, Shown(grid))
        main.Close()
    End Sub

    ''' <summary>Every adjustment window of a session, new or opened from the list, shows the item's current value.</summary>
    <Fact>
    Public Sub EachAdjustmentOfASessionShowsTheItemsCurrentValue()
        Dim service As Service = FreshService()
        service.NewItem(New ItemItem With {.ItemName = "Widget", .QuantityOnHand = 4, .TotalValue = 120})
        service.NewAdjustment(New AdjustmentItem With {.Reference = "A1", .AdjDate = Date.Today, .AdjustmentAccount = "Office Expense", .AdjustmentDetailList = {}})
        Dim main As MainForm = LoggedInMain()
        Dim list As Form = OpenNode(main, "Adjustments")
        For Each open As Action In {Sub() ClickTool(main, "NewToolStripButton"), Sub() DoubleClick(Control(list, "AdjustmentsDataGridView"), 0), Sub() ClickTool(main, "NewToolStripButton")}
            list.Activate()
            open()
            Dim editor As GLAdjustmentForm = main.ActiveMdiChild
            Assert.Equal({"120", "30.00"}, {Control(editor, "CurrentValueTextBox").Text, Control(editor, "NewValueTextBox").Text})
        Next
        Assert.Equal(3, main.MdiChildren.OfType(Of GLAdjustmentForm)().Count())
        main.Close()
    End Sub

    ''' <summary>An order or invoice of a customer with no ship-to address closes once saved, and again once opened from its list.</summary>
    <Theory>
    <InlineData("Orders")>
    <InlineData("Invoices")>
    Public Sub ADocumentOfACustomerWithoutShipToCloses(ByVal tag As String)
        Seeded()
        Dim main As MainForm = LoggedInMain()
        Dim list As Form = OpenNode(main, tag)
        ClickTool(main, "NewToolStripButton")
        Dim editor As Form = main.ActiveMdiChild
        AddLine(editor, 1)
        ClickTool(main, "SaveToolStripButton")
        Dim no As String = Control(editor, If(tag = "Orders", "OrderNumberTextBox", "InvoiceNumberTextBox")).Text
        editor.Close()
        Assert.True(editor.IsDisposed)
        list.Activate()
        ClickTool(main, "RefreshToolStripButton")
        Dim grid As DataGridView = list.Controls.OfType(Of DataGridView)().Single()
        DoubleClick(grid, grid.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CStr(r.Cells(0).Value) = no).Index)
        Assert.Equal(editor.GetType(), main.ActiveMdiChild.GetType())
        ClickMenu(main, "CloseAllToolStripMenuItem")
        Assert.Empty(main.MdiChildren)
        main.Close()
    End Sub

End Class
