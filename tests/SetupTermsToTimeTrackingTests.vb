' The setup lists and editors from Terms to Time tracking, and Memorize from a document.
Imports System.Reflection

Public Class SetupTermsToTimeTrackingTests

    ''' <summary>One stored item of each kind, as the forms make them, and what the editors' lists must hold.</summary>
    Private Shared Function Seeded() As Service
        Dim service As Service = FreshService()
        service.NewCategory(New CategoryItem With {.Name = "Parts"})
        service.NewItem(New ItemItem With {.ItemName = "Widget", .Category = "Parts"})
        service.NewCustomer(New CustomerItem With {.Customer = "Acme"})
        service.NewEmployee(New EmployeeItem With {.Name = "Ann"})
        service.NewProject(New ProjectItem With {.Project = "Seed project", .Customer = "Acme", .ProjectManager = "Ann", .StartDate = Date.Today, .EndDate = Date.Today})
        service.NewService(New ServiceItem With {.ItemName = "Seed service", .ItemType = 9, .Category = "Parts", .SubitemOf = "Widget", .Account = "Sales"})
        service.NewClass(New ClassItem With {.Name = "Seed class"})
        service.NewTax(New TaxItem With {.TaxID = "Seed tax", .Percent = 5, .Account = "Sales"})
        service.NewTerm(New TermItem With {.Term = "Net 30"})
        service.NewNonStock(New NonStockItem With {.ItemName = "Freight", .ItemType = 5, .Category = "Parts", .SubitemOf = "Widget", .Account = "Sales"})
        service.NewTaxGroup(New TaxGroupItem With {.TaxGroupId = "Seed group", .GroupDetails = {service.GetTax("Seed tax")}})
        service.NewCustomerMessage(New CustomerMessageItem With {.Message = "Thanks"})
        service.NewPaymentMethod(New PaymentMethodItem With {.PaymentMethod = "Cash"})
        service.NewShippingMethod(New ShippingMethodItem With {.ShippingMethod = "UPS"})
        service.NewMemorizedTransaction(New MemorizedTransactionItem With {.Name = "Rent"})
        service.NewTimeTrack(New TimeTrackItem With {.Reference = "Seed track", .Project = "Seed project", .ServiceItem = "Seed service", .ClassItem = "Seed class", .Employee = "Ann", .StartDate = Date.Today})
        Return service
    End Function

    ''' <summary>Enter for a text box, and the same for a check box with "True".</summary>
    Private Shared Sub SetField(ByVal form As Form, ByVal name As String, ByVal value As String)
        ' A text box goes through Enter. A check box is set and its value written straight through
        ' its first binding to the bound item.
        Dim box As Control = Control(form, name)
        If TypeOf box IsNot CheckBox Then Enter(form, name, value) : Return
        CType(box, CheckBox).Checked = CBool(value)
        box.DataBindings(0).WriteValue()
    End Sub

    Private Shared Function Grid(ByVal list As Form) As DataGridView
        ' Single throws unless the list form has exactly one DataGridView as a direct child.
        ' Nested grids are not searched.
        Return list.Controls.OfType(Of DataGridView)().Single()
    End Function

    Private Shared Function Row(ByVal list As Form, ByVal name As String) As DataGridViewRow
        ' The match is on the first cell only. Nothing is returned when no row has the name, which
        ' lets the tests assert a row is gone.
        Return Grid(list).Rows.Cast(Of DataGridViewRow)().FirstOrDefault(Function(r) CStr(r.Cells(0).Value) = name)
    End Function

    ''' <summary>Selects the row of the name and double-clicks it, as the user does to edit.</summary>
    Private Shared Function DoubleClick(ByVal main As MainForm, ByVal list As Form, ByVal name As String) As Form
        ' The qualified call reaches the shared Support helper rather than this overload of the
        ' same name.
        Support.DoubleClick(Grid(list), Row(list, name).Index)
        Return main.ActiveMdiChild
    End Function

    Private Shared Function Stored(ByVal service As Service, ByVal getter As String, ByVal name As String) As Object
        ' The getter is called by name at run time with the item's name. Each theory row must
        ' therefore name a public Service method taking one string.
        Return CallByName(service, getter, CallType.Method, name)
    End Function

    ''' <summary>New from the list makes two, a double-click edits the first, Remove drops the second.</summary>
    <Theory>
    <InlineData("Terms", "TermTextBox", "DayTillNetDueTextBox", "30", "GetTerm", "SDayTillNetDue")>
    <InlineData("NonStock", "ItemNameTextBox", "SalesPriceTextBox", "12.50", "GetNonStock", "SalesPrice")>
    <InlineData("Service", "ItemNameTextBox", "RateTextBox", "40", "GetServiceItem", "Rate")>
    <InlineData("Taxes", "TaxIDTextBox", "PercentTextBox", "7.25", "GetTax", "Percent")>
    <InlineData("TaxGroups", "GroupIDTextBox", "GroupDescriptionTextBox", "State taxes", "GetTaxGroup", "TaxGroupName")>
    <InlineData("Projects", "ProjectNameTextBox", "DescriptionTextBox", "New roof", "GetProject", "Description")>
    <InlineData("Classes", "NameTextBox", "ClassIsInactiveCheckBox", "True", "GetClass", "ClassIsInactive")>
    <InlineData("Message", "CustomerMessageTextBox", "ClassIsInactiveCheckBox", "True", "GetCustomerMessage", "MessageIsInactive")>
    <InlineData("PayTypes", "PaymentMethodTextBox", "ExternalAccessCheckBox", "True", "GetPaymentMethod", "ExternalAccess")>
    <InlineData("ShipTypes", "ShippingMethodTextBox", "AccountNoTextBox", "A-1", "GetShippingMethod", "AccountNumber")>
    <InlineData("Memorized", "NameTextBox", Nothing, Nothing, "GetMemorizedTransaction", "Name")>
    <InlineData("TimeTracking", "ReferenceTextBox", "DurationTextBox", "2.50", "GetTimeTrack", "Duration")>
    Public Sub ScreenAddsEditsAndRemoves(ByVal tag As String, ByVal nameBox As String, ByVal editBox As String, ByVal value As String, ByVal getter As String, ByVal field As String)
        Dim service As Service = Seeded()
        Dim main As MainForm = LoggedInMain()
        Dim list As Form = OpenNode(main, tag)
        For Each name As String In {"First", "Second"}
            ' The list is activated before each New, so the toolbar acts on the list and not on
            ' the editor left open by the previous pass.
            list.Activate()
            ClickTool(main, "NewToolStripButton")
            Dim editor As Form = main.ActiveMdiChild
            Assert.NotSame(list, editor)
            Enter(editor, nameBox, name)
            ClickTool(main, "SaveToolStripButton")
            Assert.NotNull(Stored(service, getter, name))
            ' After a save the name box is disabled, so a stored item's key can't be changed from
            ' its editor.
            Assert.False(Control(editor, nameBox).Enabled)
        Next
        list.Activate()
        ClickTool(main, "RefreshToolStripButton")
        Dim edit As Form = DoubleClick(main, list, "First")
        Assert.Equal("First", Control(edit, nameBox).Text)
        If editBox IsNot Nothing Then SetField(edit, editBox, value)
        ClickTool(main, "SaveToolStripButton")
        ' The Memorized case passes no edit box, so its check falls back to the name "First" it
        ' was saved with.
        Dim expected As Object = If(editBox Is Nothing, "First", value)
        Dim actual As Object = CallByName(Stored(service, getter, "First"), field, CallType.Get)
        ' The expected text is converted to the stored property's type, so "12.50" or "True"
        ' compares as a value of that type rather than as a string.
        Assert.Equal(Convert.ChangeType(expected, actual.GetType()), actual)
        list.Activate()
        ' Only "Second" is selected, so Remove must drop that item and leave "First" in the
        ' service and the list.
        Row(list, "Second").Selected = True
        ClickTool(main, "RemoveToolStripButton")
        Assert.Null(Stored(service, getter, "Second"))
        Assert.Null(Row(list, "Second"))
        main.Close()
    End Sub

    ''' <summary>An amount saved with two decimals is shown again with both, so the record saves again when another field is changed.</summary>
    <Theory>
    <InlineData("Items", "Widget", "CostTextBox", "12.50", "SalesDescriptionTextBox", "GetItem", "SalesDescription")>
    <InlineData("Terms", "Net 30", "DiscountTextBox", "1.50", "DayTillNetDueTextBox", "GetTerm", "SDayTillNetDue")>
    <InlineData("Taxes", "Seed tax", "PercentTextBox", "7.50", "DescriptionTextBox", "GetTax", "Description")>
    <InlineData("TimeTracking", "Seed track", "DurationTextBox", "2.50", "MemoTextBox", "GetTimeTrack", "Memo")>
    Public Sub TwoDecimalAmountIsShownAgainAndSavesAgain(ByVal tag As String, ByVal name As String, ByVal amountBox As String, ByVal amount As String, ByVal otherBox As String, ByVal getter As String, ByVal otherField As String)
        Dim service As Service = Seeded()
        Dim main As MainForm = LoggedInMain()
        Dim list As Form = OpenNode(main, tag)
        Dim editor As Form = DoubleClick(main, list, name)
        Enter(editor, amountBox, amount)
        ClickTool(main, "SaveToolStripButton")
        ' The editor is closed and reopened from the list, so the amount box shows the stored
        ' value rather than the typed text.
        editor.Close()
        editor = DoubleClick(main, list, name)
        Assert.Equal(amount, Control(editor, amountBox).Text)
        ' Changing another field and saving must succeed with the reloaded two-decimal amount
        ' still in its box.
        Enter(editor, otherBox, "7")
        ClickTool(main, "SaveToolStripButton")
        Assert.Equal("7", CStr(CallByName(Stored(service, getter, name), otherField, CallType.Get)))
        main.Close()
    End Sub

    ''' <summary>A missing name, then a name already stored, keep Save from sending the item.</summary>
    <Theory>
    <InlineData("Terms", "TermTextBox", "net 30", "Term")>
    <InlineData("NonStock", "ItemNameTextBox", "Freight", "Item Name")>
    <InlineData("Service", "ItemNameTextBox", "Seed service", "Item Name")>
    <InlineData("Taxes", "TaxIDTextBox", "Seed tax", "Tax")>
    <InlineData("TaxGroups", "GroupIDTextBox", "Seed group", "Group ID")>
    <InlineData("Projects", "ProjectNameTextBox", "Seed project", "Project Name")>
    <InlineData("Classes", "NameTextBox", "Seed class", "Name")>
    <InlineData("Message", "CustomerMessageTextBox", "Thanks", "Customer Message")>
    <InlineData("PayTypes", "PaymentMethodTextBox", "Cash", "Payment Method")>
    <InlineData("ShipTypes", "ShippingMethodTextBox", "UPS", "Shipping Method")>
    <InlineData("Memorized", "NameTextBox", "Rent", "Name")>
    <InlineData("TimeTracking", "ReferenceTextBox", "Seed track", "Reference Name")>
    Public Sub MissingOrTakenNameBlocksSave(ByVal tag As String, ByVal nameBox As String, ByVal taken As String, ByVal label As String)
        ' The returned service isn't needed. Only the stored items are, as names for the "already
        ' exist" check.
        Seeded()
        Dim main As MainForm = LoggedInMain()
        OpenNode(main, tag)
        ClickTool(main, "NewToolStripButton")
        Dim editor As Form = main.ActiveMdiChild
        ClickTool(main, "SaveToolStripButton")
        Assert.Equal(label & " is required.", ErrorOf(editor, nameBox))
        ' For Terms the taken name is typed as "net 30" against the stored "Net 30", so the name
        ' check is expected to ignore case.
        Enter(editor, nameBox, taken)
        ClickTool(main, "SaveToolStripButton")
        Assert.Equal(label & " allready exist.", ErrorOf(editor, nameBox))
        ' The name box stays enabled after a failed save, unlike after a successful one, so the
        ' user can still correct it.
        Assert.True(Control(editor, nameBox).Enabled)
        main.Close()
    End Sub

    ''' <summary>Remove, from the list and from the editor, keeps an item that another stored item names.</summary>
    <Theory>
    <InlineData("Terms", "Net 30", "term")>
    <InlineData("NonStock", "Freight", "non stock item")>
    <InlineData("Service", "Seed service", "service")>
    <InlineData("Taxes", "Seed tax", "tax")>
    <InlineData("TaxGroups", "Seed group", "tax group")>
    <InlineData("Projects", "Seed project", "project")>
    <InlineData("Classes", "Seed class", "class")>
    <InlineData("Message", "Thanks", "customer message")>
    <InlineData("PayTypes", "Cash", "payment method")>
    <InlineData("ShipTypes", "UPS", "shipping method")>
    Public Sub RemoveKeepsAnItemThatAnotherNames(ByVal tag As String, ByVal name As String, ByVal kind As String)
        Dim service As Service = Seeded()
        ' These records name the seeded items, so each case's item is in use. Bolt names the term
        ' and the tax group, the order names UPS, Thanks and Freight, and the payment names Cash.
        ' The seeded time record names the project, the service and the class, and the tax group
        ' names the tax.
        service.NewCustomer(New CustomerItem With {.Customer = "Bolt", .Terms = "Net 30", .TaxGroup = "Seed group"})
        service.NewOrder(New OrderItem With {.OrderNo = "O-1", .ShipVia = "UPS", .CustomerMessage = "Thanks", .OrderDetailList = {New OrderDetailItem With {.Item = "Freight"}}})
        service.NewPayment(New PaymentItem With {.Reference = "P-1", .PaymentMethod = "Cash"})
        Dim main As MainForm = LoggedInMain()
        Dim list As Form = OpenNode(main, tag)
        Row(list, name).Selected = True
        Assert.Equal(String.Format("You can't remove the {0} '{1}', becouse there are related data.", kind, name), MessageOf(Sub() ClickTool(main, "RemoveToolStripButton")))
        Dim editor As Form = DoubleClick(main, list, name)
        ' Remove from the editor must give a message naming the item, and it must leave the editor
        ' open and active.
        Assert.Contains(name, MessageOf(Sub() ClickTool(main, "RemoveToolStripButton")))
        Assert.Same(editor, main.ActiveMdiChild)
        list.Activate()
        ClickTool(main, "RefreshToolStripButton")
        ' After a refresh the row is still listed, so neither Remove deleted the item from the
        ' service.
        Assert.NotNull(Row(list, name))
        main.Close()
    End Sub

    ''' <summary>Memorize on a stored document opens the memorized transaction editor for it, as MainForm's Memorize button does.</summary>
    <Theory>
    <InlineData(GetType(APPurchaseOrderForm), "purchaseOrder", "Purchase Order")>
    <InlineData(GetType(APVoucherForm), "voucher", "Voucher")>
    <InlineData(GetType(ARInvoiceForm), "invoice", "Invoice")>
    Public Sub MemorizeFromADocumentKeepsItsReferenceAndType(ByVal type As Type, ByVal key As String, ByVal trType As String)
        Dim service As Service = Seeded()
        service.NewVendor(New VendorItem With {.Vendor = "Supplier"})
        service.NewPurchaseOrder(New PurchaseOrderItem With {.PORef = "D-1", .Vendor = "Supplier", .PODate = Date.Today, .DueDate = Date.Today, .ReceiveBy = Date.Today, .PurchaseOrderDetailList = {}})
        service.NewVoucher(New VoucherItem With {.Reference = "D-1", .Vendor = "Supplier", .Term = "Net 30", .VoucherDate = Date.Today, .DueDate = Date.Today, .VoucherDetailList = {}})
        service.NewInvoice(New InvoiceItem With {.InvoiceNo = "D-1", .Customer = "Acme", .Term = "Net 30", .DueDate = CStr(Date.Today), .InvoiceDate = Date.Today, .ShipDate = Date.Today, .InvoiceDetailList = {}})
        Dim main As MainForm = LoggedInMain()
        Dim document As Form = Activator.CreateInstance(type)
        ' GetField finds only public fields, so each document form must expose its key field by
        ' the name given. All three documents are stored under "D-1".
        type.GetField(key).SetValue(document, "D-1")
        document.MdiParent = main
        document.Show()
        Pump(Function() True)
        ClickTool(main, "MemorizeStripButton")
        Dim editor As Form = main.ActiveMdiChild
        Assert.Equal("SetupMemorizedTransactionForm", editor.Name)
        Enter(editor, "NameTextBox", "Monthly")
        ClickTool(main, "SaveToolStripButton")
        Dim memorized As MemorizedTransactionItem = service.GetMemorizedTransaction("Monthly")
        ' The memorized transaction must keep the document's key and the type text for its kind.
        Assert.Equal({"D-1", trType}, {memorized.TransID, memorized.TrType})
        main.Close()
    End Sub

    ''' <summary>A tax group holds the taxes added to it as lines, shows them and totals their percents.</summary>
    <Fact>
    Public Sub TaxGroupLinesAreShownTotalledAndSaved()
        Dim service As Service = Seeded()
        Dim main As MainForm = LoggedInMain()
        OpenNode(main, "TaxGroups")
        ClickTool(main, "NewToolStripButton")
        Dim editor As Form = main.ActiveMdiChild
        Enter(editor, "GroupIDTextBox", "County")
        ' The service holds one tax, so each Add is expected to add "Seed tax" at 5%. Two lines
        ' total 5 + 5 = 10.
        Press(Control(editor, "AddButton"))
        Press(Control(editor, "AddButton"))
        Dim lines As DataGridView = Control(editor, "GroupDetailsGridView")
        Assert.Equal({"Seed tax", "Seed tax"}, lines.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(0).Value)))
        Assert.Equal("10", Control(editor, "TotalTextBox").Text)
        lines.Rows(1).Selected = True
        ' Removing the selected second line leaves one line, so the saved group totals 5.
        Press(Control(editor, "RemoveButton"))
        ClickTool(main, "SaveToolStripButton")
        Dim group As TaxGroupItem = service.GetTaxGroup("County")
        Assert.Equal(5.0, group.TotalPercent)
        Assert.Equal("Seed tax", group.GroupDetails.Single().TaxID)
        main.Close()
    End Sub

    ''' <summary>A name typed by hand is committed by leaving its box with Tab, as on the other editors, before Save sends it.</summary>
    <Fact>
    Public Sub MemorizedNameLeftWithTabIsSaved()
        Dim service As Service = Seeded()
        Dim main As MainForm = LoggedInMain()
        OpenNode(main, "Memorized")
        ClickTool(main, "NewToolStripButton")
        Dim editor As Form = main.ActiveMdiChild
        Dim box As Control = Control(editor, "NameTextBox")
        ' The text is set while the box has focus, and SelectNextControl moves focus forward as
        ' Tab does. The pump then waits until the box has lost focus, so the save sends the typed
        ' name.
        box.Focus()
        box.Text = "Weekly"
        editor.SelectNextControl(box, True, True, True, True)
        Pump(Function() Not box.Focused)
        ClickTool(main, "SaveToolStripButton")
        Assert.NotNull(service.GetMemorizedTransaction("Weekly"))
        main.Close()
    End Sub

    ''' <summary>A class under no other class can be left and closed: its editor closes when Remove takes it away.</summary>
    <Fact>
    Public Sub ClassWithoutParentIsRemovedFromItsEditor()
        Dim service As Service = FreshService()
        Dim main As MainForm = LoggedInMain()
        OpenNode(main, "Classes")
        ClickTool(main, "NewToolStripButton")
        Dim editor As Form = main.ActiveMdiChild
        Enter(editor, "NameTextBox", "Top")
        ClickTool(main, "SaveToolStripButton")
        ' Remove is pressed while the editor of the just-saved class is still active.
        ClickTool(main, "RemoveToolStripButton")
        Assert.Null(service.GetClass("Top"))
        ' Removing the class must dispose its editor and delete the stored class.
        Assert.True(editor.IsDisposed)
        main.Close()
    End Sub

End Class
