' The company record, and the setup lists with their editors for users, customer
' types, customers, vendor types, vendors, families, categories, inventory items and employees.
Imports System.Reflection

''' <summary>
''' Each test starts its own service through FreshService or SeededService, opens a logged-in main
''' window, drives the screens through the Support helpers, and closes the main window at its end.
''' </summary>
Public Class SetupTests

    ''' <summary>A fresh service holding one of each thing the customer, vendor, category and item editors choose from.</summary>
    Private Shared Function SeededService(Optional ByVal withItem As Boolean = True) As Service
        ' FreshService stops any service left by an earlier test and starts a new one, so the
        ' records added below sit on top of only what a new company starts with.
        Dim service As Service = FreshService()
        ' The types, term, tax group and employee are added before the records that name them. For
        ' example, vendor Acme names Supplier and Net 30, and customer Bob names Retail, Ann, Net
        ' 30 and State.
        service.NewCustomerType(New CustomerTypeItem With {.CustomerType = "Retail"})
        service.NewVendorType(New VendorTypeItem With {.VendorType = "Supplier"})
        service.NewTerm(New TermItem With {.Term = "Net 30"})
        service.NewTaxGroup(New TaxGroupItem With {.TaxGroupId = "State", .TaxGroupName = "State"})
        service.NewEmployee(New EmployeeItem With {.Name = "Ann", .Account = "Checking"})
        service.NewFamily(New FamilyItem With {.Name = "Tools"})
        service.NewCategory(New CategoryItem With {.Name = "Hammers", .BelongsToFamily = "Tools"})
        service.NewVendor(New VendorItem With {.Vendor = "Acme", .VendorType = "Supplier", .Terms = "Net 30"})
        ' withItem is False only for the Items case of NewSavedEditedAndRemoved, so that test's
        ' "Zed" is made on an empty item list.
        If withItem Then service.NewItem(New ItemItem With {.ItemName = "Claw Hammer", .Category = "Hammers", .PreferredVendor = "Acme"})
        service.NewCustomer(New CustomerItem With {.Customer = "Bob", .CustomerType = "Retail", .Rep = "Ann", .Terms = "Net 30", .TaxGroup = "State"})
        Return service
    End Function

    ''' <summary>Fills fields given as "Box=value;Box=value" and leaves each, as the user does.</summary>
    Private Shared Sub Fill(ByVal form As Form, ByVal fields As String)
        ' Empty pieces are skipped, so an empty fields string fills nothing, and the trailing ";"
        ' of nameBox & "=Zed;" adds no pair. Each pair needs an "=", and parts(1) is only the text
        ' up to any second "=".
        For Each pair As String In fields.Split(";"c).Where(Function(p) p <> "")
            Dim parts As String() = pair.Split("="c)
            ' A name that finds no CheckBox is typed through Enter. A CheckBox takes its value
            ' through CBool, so the value must be "True" or "False".
            Dim box As CheckBox = TryCast(Control(form, parts(0)), CheckBox)
            If box Is Nothing Then
                Enter(form, parts(0), parts(1))
            Else
                box.Checked = CBool(parts(1))
                ' Setting Checked does not reach the bound object until the box is left, so the
                ' first binding is written now. The box must have at least one binding.
                box.DataBindings(0).WriteValue()
            End If
        Next
    End Sub

    Private Shared Function ListGrid(ByVal list As Form) As DataGridView
        ' Only the list form's direct controls are searched, and Single throws unless exactly one
        ' of them is a grid.
        Return list.Controls.Cast(Of Control)().OfType(Of DataGridView)().Single()
    End Function

    Private Shared Function Names(ByVal grid As DataGridView) As IEnumerable(Of String)
        ' Rows are named by their first cell, which is the column Pick matches on.
        Return grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(0).Value))
    End Function

    ''' <summary>Selects the list row of the name, and double-clicks it when asked to open it.</summary>
    Private Shared Sub Pick(ByVal list As Form, ByVal grid As DataGridView, ByVal name As String, Optional ByVal open As Boolean = False)
        ' The list is activated first so that it is the active child the toolbar acts on.
        list.Activate()
        grid.ClearSelection()
        ' First throws when no row carries the name. The ClearSelection call above leaves this row
        ' as the only one selected.
        Dim row As DataGridViewRow = grid.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(0).Value) = name)
        row.Selected = True
        ' The condition in Pump is already true, so it runs one round of DoEvents, which lets the
        ' selection be handled before the next toolbar click.
        If open Then DoubleClick(grid, row.Index) Else Pump(Function() True)
    End Sub

    <Fact>
    Public Sub CompanyEditedAndSavedIsKept()
        ' Nothing is seeded, because the company screen chooses from none of the setup lists.
        Dim service As Service = FreshService()
        Dim main As MainForm = LoggedInMain()
        Dim form As SetupCompanyForm = OpenNode(main, "SetupCompany")
        ' TaxFreightCheckBox goes through the CheckBox branch of Fill, and the other two fields go
        ' through Enter.
        Fill(form, "CompanyNameTextBox=Oak Ltd;PhoneTextBox=555-1234;TaxFreightCheckBox=True")
        ClickTool(main, "SaveToolStripButton")
        ' The values are read back from the service, not the form, so they prove the save reached
        ' the service.
        Assert.Equal("555-1234", service.GetSetupCompany().Phone)
        Assert.Equal("Oak Ltd", service.GetSetupCompany().CompanyName)
        Assert.True(service.GetCompanyFreight())
        main.Close()
    End Sub

    ''' <summary>
    ''' New from the list opens the editor; Save, Refresh, double-click to edit, Save, and Remove from
    ''' the editor, which then closes. The first inventory item is made on an empty item list.
    ''' </summary>
    <Theory>
    <InlineData("Users", "UserNameTextBox", "PasswordTextBox=pw", "PasswordTextBox=pw2")>
    <InlineData("CustomerType", "CustomerTypeTextBox", "", "IsInactiveCheckBox=True")>
    <InlineData("Customers", "CustomerTextBox", "LoginTextBox=x;PasswordTextBox=y", "PhoneTextBox=555-0100")>
    <InlineData("VendorType", "VendorTypeTextBox", "", "IsInactiveCheckBox=True")>
    <InlineData("Vendors", "VendorTextBox", "", "PhoneTextBox=555-0100")>
    <InlineData("Families", "FamilyNameTextBox", "", "FamilyDescriptionTextBox=Hand tools")>
    <InlineData("Categories", "CategoryNameTextBox", "", "CategoryDescriptionTextBox=Heavy")>
    <InlineData("Items", "ItemNameTextBox", "CostTextBox=3;QuantityOnHandTextBox=4", "SalesDescriptionTextBox=Big")>
    <InlineData("Employees", "NameTextBox", "", "PhoneTextBox=555-0100")>
    Public Sub NewSavedEditedAndRemoved(ByVal tag As String, ByVal nameBox As String, ByVal fields As String, ByVal edit As String)
        ' No check reads the service directly. Every assertion in this test goes through the
        ' forms.
        SeededService(withItem:=tag <> "Items")
        Dim main As MainForm = LoggedInMain()
        Dim list As Form = OpenNode(main, tag)
        Dim grid As DataGridView = ListGrid(list)
        ClickTool(main, "NewToolStripButton")
        Dim editor As Form = main.ActiveMdiChild
        ' For Items this fills "ItemNameTextBox=Zed;CostTextBox=3;QuantityOnHandTextBox=4".
        Fill(editor, nameBox & "=Zed;" & fields)
        ClickTool(main, "SaveToolStripButton")
        editor.Close()
        list.Activate()
        ' Without this Refresh the grid would not show Zed, and the First call in Pick would
        ' throw.
        ClickTool(main, "RefreshToolStripButton")
        Pick(list, grid, "Zed", True)
        editor = main.ActiveMdiChild
        ' The name box of a saved record is expected to be disabled.
        Assert.False(Control(editor, nameBox).Enabled)
        Fill(editor, edit)
        ClickTool(main, "SaveToolStripButton")
        editor.Close()
        Pick(list, grid, "Zed", True)
        editor = main.ActiveMdiChild
        ' edit holds a single pair. The text before its "=" names the field and the text after it
        ' is the expected value. For example, "IsInactiveCheckBox=True" is compared with
        ' Checked.ToString(), which gives "True".
        Dim field As Control = Control(editor, edit.Split("="c)(0))
        Assert.Equal(edit.Split("="c)(1), If(TypeOf field Is CheckBox, CType(field, CheckBox).Checked.ToString(), field.Text))
        ' MessageOf gives Nothing when no message box was shown, so removing the unreferenced Zed
        ' must raise no message.
        Assert.Null(MessageOf(Sub() ClickTool(main, "RemoveToolStripButton")))
        Assert.False(editor.Visible)
        list.Activate()
        ClickTool(main, "RefreshToolStripButton")
        ' The second Refresh rereads the list, otherwise the grid would still show the removed
        ' row.
        Assert.DoesNotContain("Zed", Names(grid))
        main.Close()
    End Sub

    <Fact>
    Public Sub ANewVendorStoresTheAccountNumberItShows()
        Dim service As Service = SeededService()
        Dim main As MainForm = LoggedInMain()
        OpenNode(main, "Vendors")
        ClickTool(main, "NewToolStripButton")
        Fill(main.ActiveMdiChild, "VendorTextBox=Zed")
        ClickTool(main, "SaveToolStripButton")
        ' After Save the vendor editor is still the active child, so the combo's displayed Text is
        ' compared with what was stored.
        Assert.Equal(Control(main.ActiveMdiChild, "AccountNumberComboBox").Text, service.GetVendor("Zed").AccountNumber)
        main.Close()
    End Sub

    <Fact>
    Public Sub CustomerKeepsTheShipToAddressesLeftInItsList()
        Dim service As Service = SeededService()
        Dim main As MainForm = LoggedInMain()
        OpenNode(main, "Customers")
        ClickTool(main, "NewToolStripButton")
        Dim editor As SetupCustomerForm = main.ActiveMdiChild
        Fill(editor, "CustomerTextBox=Cy;LoginTextBox=cy;PasswordTextBox=pw")
        For Each address As String In {"1 Elm St", "2 Oak St"}
            ' Both addresses share the zip 12345, and the field name is used as it stands.
            Fill(editor, "ShipToShippimgAddressTextBox=" & address & ";ShipToZipTextBox=12345")
            Press(Control(editor, "AddButton"))
        Next
        Dim grid As DataGridView = Control(editor, "ShipToDataGridView")
        ' Row 0 is "1 Elm St". Once it is removed, "2 Oak St" moves up to index 0.
        grid.Rows(0).Selected = True
        Press(Control(editor, "RemoveButton"))
        Assert.Equal("2 Oak St", grid.Rows(0).Cells(0).Value)
        ClickTool(main, "SaveToolStripButton")
        ' Single requires exactly one stored ship-to row, and its CustomerName must be the new
        ' customer's name.
        Dim shipTo As CustomerShipToItem = service.GetCustomer("Cy").CustomerShipToList.Single()
        Assert.Equal("2 Oak St", shipTo.ShippingAddress)
        Assert.Equal("Cy", shipTo.CustomerName)
        main.Close()
    End Sub

    ''' <summary>Save from the toolbar keeps the edit of the field that still has the focus, even where no other field takes it.</summary>
    <Theory>
    <InlineData("Users", "admin", "PasswordTextBox", "secret", "GetUser", "Password")>
    <InlineData("CustomerType", "Retail", "IsInactiveCheckBox", "True", "GetCustomerType", "Inactive")>
    <InlineData("Message", "Thanks", "ClassIsInactiveCheckBox", "True", "GetCustomerMessage", "MessageIsInactive")>
    <InlineData("Employees", "Ann", "PhoneTextBox", "555-0100", "GetEmployee", "Phone")>
    Public Sub FocusedEditIsSavedFromTheToolbar(ByVal tag As String, ByVal name As String, ByVal box As String, ByVal value As String, ByVal getter As String, ByVal field As String)
        Dim service As Service = SeededService()
        ' The customer message is added here for the Message case, on top of the usual seed.
        service.NewCustomerMessage(New CustomerMessageItem With {.Message = "Thanks"})
        Dim main As MainForm = LoggedInMain()
        Dim list As Form = OpenNode(main, tag)
        Pick(list, ListGrid(list), name, True)
        Dim editor As Form = main.ActiveMdiChild
        Dim edited As Control = Control(editor, box)
        edited.Focus()
        ' The test waits until the field really holds the focus. The value is then set without
        ' WriteValue, unlike Fill, so only the toolbar Save can carry it to the record.
        Pump(Function() edited.Focused)
        If TypeOf edited Is CheckBox Then CType(edited, CheckBox).Checked = CBool(value) Else edited.Text = value
        ClickTool(main, "SaveToolStripButton")
        ' For example, the Users case calls GetUser("admin") and reads Password. CStr turns a
        ' Boolean True into "True", which matches the value string.
        Assert.Equal(value, CStr(CallByName(CallByName(service, getter, CallType.Method, name), field, CallType.Get)))
        editor.Close()
        ' The record is reopened to check that the editor also shows the saved value.
        Pick(list, ListGrid(list), name, True)
        edited = Control(main.ActiveMdiChild, box)
        Assert.Equal(value, If(TypeOf edited Is CheckBox, CType(edited, CheckBox).Checked.ToString(), edited.Text))
        main.Close()
    End Sub

    ''' <summary>On a list with no rows, a double-click opens nothing and Remove and Receive do nothing.</summary>
    <Theory>
    <InlineData("Families")>
    <InlineData("Customers")>
    <InlineData("TimeTracking")>
    <InlineData("Transfer")>
    <InlineData("Adjustments")>
    <InlineData("Payments")>
    <InlineData("ReceivePurchases")>
    Public Sub AnEmptyListOpensAndRemovesNothing(ByVal tag As String)
        ' No seed is added, so these lists are expected to start with no rows.
        FreshService()
        Dim main As MainForm = LoggedInMain()
        Dim list As Form = OpenNode(main, tag)
        ' The double-click goes straight to the grid with no row selected, unlike DoubleClick in
        ' Support, which selects a row first.
        GetType(Control).GetMethod("OnMouseDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(ListGrid(list), {New MouseEventArgs(MouseButtons.Left, 2, 5, 5, 0)})
        ClickTool(main, "RemoveToolStripButton")
        ClickTool(main, "ReceiveToolStripButton")
        ' The main window must still hold exactly the list: no editor was opened and the list was
        ' not closed.
        Assert.Equal({list}, main.MdiChildren)
        main.Close()
    End Sub

    ''' <summary>The editor's checks: a name the service already has, or a required field left empty, blocks the save.</summary>
    <Theory>
    <InlineData("Users", "UserNameTextBox=Admin;PasswordTextBox=pw", "UserNameTextBox", "User Name allready exist.")>
    <InlineData("Users", "UserNameTextBox=Dee", "PasswordTextBox", "Password is required.")>
    <InlineData("CustomerType", "CustomerTypeTextBox=Retail", "CustomerTypeTextBox", "Customer Type allready exist.")>
    <InlineData("Customers", "CustomerTextBox=Cy;PasswordTextBox=pw", "LoginTextBox", "Login is required.")>
    <InlineData("VendorType", "", "VendorTypeTextBox", "Vendor Type is required.")>
    <InlineData("Vendors", "VendorTextBox=acme", "VendorTextBox", "Vendor allready exist.")>
    <InlineData("Families", "FamilyNameTextBox=Tools", "FamilyNameTextBox", "Family Name allready exist.")>
    <InlineData("Categories", "", "CategoryNameTextBox", "Category Name is required.")>
    <InlineData("Items", "ItemNameTextBox=Claw Hammer", "ItemNameTextBox", "Item Name allready exist.")>
    <InlineData("Employees", "NameTextBox=Ann", "NameTextBox", "Employee allready exist.")>
    Public Sub SaveIsRefusedForATakenNameOrAMissingField(ByVal tag As String, ByVal fields As String, ByVal box As String, ByVal expected As String)
        ' The seed supplies the names the cases collide with. The Vendors case enters "acme"
        ' against the seeded "Acme", so its expected error holds only if the name check ignores
        ' letter case.
        SeededService()
        Dim main As MainForm = LoggedInMain()
        Dim list As Form = OpenNode(main, tag)
        ' The row count taken before New is compared after the refused save.
        Dim count As Integer = ListGrid(list).Rows.Count
        ClickTool(main, "NewToolStripButton")
        Dim editor As Form = main.ActiveMdiChild
        Fill(editor, fields)
        ClickTool(main, "SaveToolStripButton")
        ' The error is read from the editor's ErrorProvider at the named field.
        Assert.Equal(expected, ErrorOf(editor, box))
        list.Activate()
        ClickTool(main, "RefreshToolStripButton")
        ' An unchanged count after Refresh shows the refused record was not stored.
        Assert.Equal(count, ListGrid(list).Rows.Count)
        main.Close()
    End Sub

    ''' <summary>Remove from a list answers False and keeps the item while another stored item names it.</summary>
    <Theory>
    <InlineData("CustomerType", "Retail", "customer type")>
    <InlineData("VendorType", "Supplier", "vendor type")>
    <InlineData("Vendors", "Acme", "vendor")>
    <InlineData("Families", "Tools", "family")>
    <InlineData("Categories", "Hammers", "category")>
    <InlineData("Employees", "Ann", "employee")>
    Public Sub RemoveIsRefusedWhileAnotherItemNamesIt(ByVal tag As String, ByVal name As String, ByVal kind As String)
        ' Each named item is referenced in the seed. Retail and Ann by customer Bob, Supplier by
        ' vendor Acme, Acme and Hammers by item Claw Hammer, and Tools by category Hammers.
        SeededService()
        Dim main As MainForm = LoggedInMain()
        Dim list As Form = OpenNode(main, tag)
        Dim grid As DataGridView = ListGrid(list)
        Pick(list, grid, name)
        ' For example, Families gives "You can't remove the family 'Tools', becouse there are
        ' related data."
        Assert.Equal(String.Format("You can't remove the {0} '{1}', becouse there are related data.", kind, name), MessageOf(Sub() ClickTool(main, "RemoveToolStripButton")))
        ' No editor was opened, so the list is still the active child and needs no Activate before
        ' Refresh.
        ClickTool(main, "RefreshToolStripButton")
        Assert.Contains(name, Names(grid))
        main.Close()
    End Sub

End Class
