' The chart of accounts, its editor and an account's register.
Public Class LedgerAccountTests

    ''' <summary>
    ''' The account list is opened before the new account exists, so the test reactivates it and
    ''' presses Refresh before reading its grid. The service is checked first, straight after Save.
    ''' </summary>
    <Fact>
    Public Sub NewAccountSavedFromTheToolbarIsListed()
        Dim service As Service = FreshService()
        Dim main As MainForm = LoggedInMain()
        Dim list As GLAccountsForm = OpenNode(main, "Accounts")
        ClickTool(main, "NewToolStripButton")
        ' The editor is reached as the active MDI child that New leaves behind.
        Dim editor As GLAccountForm = main.ActiveMdiChild
        Enter(editor, "NameTextBox", "Petty Cash")
        Enter(editor, "NumberTextBox", "1010")
        ClickTool(main, "SaveToolStripButton")
        Assert.Equal("Petty Cash", service.GetAccount("Petty Cash").AccountName)
        list.Activate()
        ClickTool(main, "RefreshToolStripButton")
        Dim grid As DataGridView = Control(list, "AccountsDataGridView")
        ' Column 1 of the accounts grid holds the account name, and the other tests find rows by
        ' the same column.
        Assert.Contains("Petty Cash", grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(1).Value)))
        main.Close()
    End Sub

    ''' <summary>A seeded account, under no other account, opens from the list as the program opens it, and its editor closes.</summary>
    <Fact>
    Public Sub ASeededAccountOpensInItsEditorWithItsOpeningBalanceDateAndCloses()
        FreshService()
        Dim main As MainForm = LoggedInMain()
        Dim grid As DataGridView = Control(OpenNode(main, "Accounts"), "AccountsDataGridView")
        ' First throws if no row reads Checking, so the seeded account must be listed for the
        ' double-click to run.
        DoubleClick(grid, grid.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(1).Value) = "Checking").Index)
        Dim editor As GLAccountForm = main.ActiveMdiChild
        Assert.Equal("Checking", Control(editor, "NameTextBox").Text)
        Assert.Equal(#1/1/2024#, CType(Control(editor, "DateDateTimePicker"), DateTimePicker).Value)
        editor.Close()
        Assert.True(editor.IsDisposed)
        main.Close()
    End Sub

    ''' <summary>
    ''' Checking has Savings as a true subaccount, so its removal is refused. Savings is named only
    ''' by Till's SubaccountOf, with Subaccount left False, so Savings is removed.
    ''' </summary>
    <Fact>
    Public Sub AnAccountThatAnotherNamesIsNotRemoved()
        Dim service As Service = FreshService()
        service.NewAccount(New AccountItem With {.AccountName = "Savings", .AccountType = "Bank", .AccountNumber = "1020", .Subaccount = True, .SubaccountOf = "Checking"})
        ' Not a subaccount: its SubaccountOf, as the editor fills it, does not hold Savings.
        service.NewAccount(New AccountItem With {.AccountName = "Till", .AccountType = "Bank", .AccountNumber = "1030", .SubaccountOf = "Savings"})
        Dim main As MainForm = LoggedInMain()
        Dim list As GLAccountsForm = OpenNode(main, "Accounts")
        Dim grid As DataGridView = Control(list, "AccountsDataGridView")
        grid.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(1).Value) = "Checking").Selected = True
        ' The message is matched word for word, spelling included.
        Assert.Equal("You can't remove the account 'Checking', becouse there are related data.", MessageOf(Sub() ClickTool(main, "RemoveToolStripButton")))
        Assert.NotNull(service.GetAccount("Checking"))
        grid.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(1).Value) = "Savings").Selected = True
        ' A Nothing result means that removing Savings raised no message; the service check below
        ' confirms that it is gone.
        Assert.Null(MessageOf(Sub() ClickTool(main, "RemoveToolStripButton")))
        Assert.Null(service.GetAccount("Savings"))
        main.Close()
    End Sub

End Class
