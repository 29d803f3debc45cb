' The general ledger, through MainForm's tree, toolbar and the screens' own buttons; and
' the account register, opened from the chart of accounts.
Imports System.Reflection

''' <summary>
''' Every test starts from FreshService, directly or through BookedCompany or SearchableCompany,
''' logs in to a new MainForm and closes it at its end.
''' </summary>
Public Class LedgerTests

    ''' <summary>
    ''' Checking and Sales both end at 100, although one was debited and the other credited, so
    ''' balances are kept on each account's normal side.
    ''' </summary>
    <Fact>
    Public Sub JournalEntryPostedFromTheToolbarMovesBalancesAndOpensReadOnlyFromTheRegister()
        Dim service As Service = FreshService()
        Dim main As MainForm = LoggedInMain()
        OpenNode(main, "GLEntries")
        ClickTool(main, "NewToolStripButton")
        Dim editor As GLJournalEntryForm = main.ActiveMdiChild
        Enter(editor, "EntryNoTextBox", "JE1")
        ' Each line carries both amounts, with 0.00 on the unused side. Checking takes the debit
        ' and Sales the credit, 100 each, so the entry balances.
        AddLine(editor, "Checking", "100.00", "0.00")
        AddLine(editor, "Sales", "0.00", "100.00")
        ClickTool(main, "SaveToolStripButton")
        ' Post follows Save on the same active editor.
        ClickTool(main, "PostToolStripButton")
        Assert.True(service.GetJournalEntry("JE1").Posted)
        Assert.EndsWith(" - Posted", editor.Text)
        Assert.Equal(100.0, service.GetAccount("Checking").Balance)
        Assert.Equal(100.0, service.GetAccount("Sales").Balance)

        Dim register As DataGridView = OpenRegister(main, "Checking")
        ' Columns 0, 1, 6 and 5 are the reference, type, amount and other account. RowText
        ' converts the raw cell value, so the amount reads 100 with no decimals.
        Assert.Equal({"JE1", "Journal Entry", "100", "Sales"}, RowText(register.Rows(0), 0, 1, 6, 5))
        DoubleClick(register, 0)
        Dim opened As GLJournalEntryForm = main.ActiveMdiChild
        Assert.Equal("JE1", opened.journalEntry)
        ' A disabled details group shows that a posted entry reopens read-only.
        Assert.False(Control(opened, "JournalEntryDetailsGroupBox").Enabled)
        main.Close()
    End Sub

    <Fact>
    Public Sub TransferPostedFromTheToolbarMovesBothBankBalances()
        Dim service As Service = FreshService()
        ' Savings, number 1010, is the second bank account that receives the transfer from the
        ' seeded Checking.
        service.NewAccount(New AccountItem With {.AccountName = "Savings", .AccountType = "Bank", .AccountNumber = "1010"})
        Dim main As MainForm = LoggedInMain()
        OpenNode(main, "Transfer")
        ClickTool(main, "NewToolStripButton")
        Dim editor As GLTransferForm = main.ActiveMdiChild
        Enter(editor, "ReferenceTextBox", "T1")
        Pick(editor, "FromAccountComboBox", "Checking")
        Pick(editor, "ToAccountComboBox", "Savings")
        Enter(editor, "AmountTextBox", "40.00")
        ClickTool(main, "SaveToolStripButton")
        ClickTool(main, "PostToolStripButton")
        Assert.True(service.GetTransfer("T1").Posted)
        Assert.EndsWith(" - Posted", editor.Text)
        ' The transfer list is opened again and its only row, T1, is double-clicked, so the
        ' balances below come from a reopened, posted transfer.
        DoubleClick(Control(OpenNode(main, "Transfer"), "TransfersDataGridView"), 0)
        Dim opened As GLTransferForm = main.ActiveMdiChild
        ' The two balance boxes read −40.00 and 40.00: one side is lowered and the other raised by
        ' the transfer's amount.
        Assert.Equal({"-40.00", "40.00"}, {Control(opened, "Ballance1TextBox").Text, Control(opened, "Ballance2TextBox").Text})
        Assert.False(Control(opened, "FromAccountComboBox").Enabled)
        ' In the Savings register the other account of T1 is Checking, and the amount is positive
        ' on the receiving side.
        Assert.Equal({"T1", "Transfer", "40", "Checking"}, RowText(OpenRegister(main, "Savings").Rows(0), 0, 1, 6, 5))
        main.Close()
    End Sub

    <Fact>
    Public Sub AdjustmentPostedFromTheToolbarBooksItsValueDifferenceAndTheItemsNewQuantity()
        Dim service As Service = FreshService()
        ' Widget holds 4 units worth 120, which is 30 each. Counting 3 removes one unit, so the
        ' adjustment is 3 × 30 − 120 = −30.
        service.NewItem(New ItemItem With {.ItemName = "Widget", .QuantityOnHand = 4, .TotalValue = 120, .PurchaseDescription = "A widget", .AssetAccount = "Inventory Asset"})
        Dim main As MainForm = LoggedInMain()
        OpenNode(main, "Adjustments")
        ClickTool(main, "NewToolStripButton")
        Dim editor As GLAdjustmentForm = main.ActiveMdiChild
        Enter(editor, "RefNumberTextBox", "A1")
        Pick(editor, "AdjustmentAccountComboBox", "Office Expense")
        Enter(editor, "NewQtyTextBox", "3")
        Press(Control(editor, "AddButton"))
        ' The −30.00 is shown as soon as the line is added, before Save.
        Assert.Equal("-30.00", Control(editor, "TotalValueTextBox").Text)
        ClickTool(main, "SaveToolStripButton")
        ClickTool(main, "PostToolStripButton")
        Assert.True(service.GetAdjustment("A1").Posted)
        ' Posting books the 30 to Office Expense, shown positive on its expense side, and takes 30
        ' from Inventory Asset.
        Assert.Equal({30.0, -30.0}, {service.GetAccount("Office Expense").Balance, service.GetAccount("Inventory Asset").Balance})
        ' The item keeps its unit value, so 3 units at 30 give 90.
        Assert.Equal({3.0, 90.0}, {service.GetItem("Widget").QuantityOnHand, service.GetItem("Widget").TotalValue})
        Assert.False(Control(editor, "AdjustmentDetailsGroupBox").Enabled)
        Assert.Equal({"A1", "Inv Adjust", "30"}, RowText(OpenRegister(main, "Office Expense").Rows(0), 0, 1, 6))
        ' The total row of the date-ordered ledger carries 30.00 in both of its last two columns,
        ' the two sides of the one adjustment.
        Assert.Contains("<th>Total</th><th></th><th></th><th></th><th></th><th>30.00</th><th>30.00</th>", ReportHtml(main, service, "GLByDate", "RepGeneralLedgerDate"))
        main.Close()
    End Sub

    <Fact>
    Public Sub AccountsSummaryShowsTheBalancesPostingLeft()
        Dim service As Service = FreshService()
        ' The entry balances at 105.30: debits of 75 + 10.10 + 20.20 against credits of 75 +
        ' 30.30. Posting it gives the summary's grids their balances.
        service.NewJournalEntry(New JournalEntryItem With {.EntryNo = "JE1", .EntryDate = Date.Today, .JournalEntryDetailList = {
            New JournalEntryDetailItem With {.Account = "Checking", .Debit = 75}, New JournalEntryDetailItem With {.Account = "Accounts Payable", .Credit = 75},
            New JournalEntryDetailItem With {.Account = "Accounts Receivable", .Debit = 10.1}, New JournalEntryDetailItem With {.Account = "Accounts Receivable", .Debit = 20.2},
            New JournalEntryDetailItem With {.Account = "Sales", .Credit = 30.3}}})
        service.PostJournalEntry("JE1")
        Dim main As MainForm = LoggedInMain()
        Dim summary As Form = OpenNode(main, "Summary")
        ' Summary grids hold the account name in column 1 and its balance in column 2.
        Assert.Equal({"Checking", "75"}, RowText(CType(Control(summary, "BankAccountsDataGridView"), DataGridView).Rows(0), 1, 2))
        Assert.Equal({"Accounts Payable", "75"}, RowText(CType(Control(summary, "AccountsPayableDataGridView"), DataGridView).Rows(0), 1, 2))
        ' The two Accounts Receivable lines of 10.10 and 20.20 appear as one row of 30.3. The
        ' cell's formatted value is read here, so the column's display format decides the text.
        Assert.Equal("30.3", CType(Control(summary, "AccountsReceivableDataGridView"), DataGridView).Rows(0).Cells(2).FormattedValue)
        main.Close()
    End Sub

    <Fact>
    Public Sub OpeningBalanceSavedFromTheGridSetsTheAccountsBalance()
        Dim service As Service = FreshService()
        Dim main As MainForm = LoggedInMain()
        Dim form As Form = OpenNode(main, "OpeningBalances")
        Dim grid As DataGridView = Control(form, "OpeningBalancessDataGridView")
        ' Column 2 of row 0, the Checking row, holds the opening balance; it is set straight on
        ' the grid before Save.
        grid.Rows(0).Cells(2).Value = 500.0
        ClickTool(main, "SaveToolStripButton")
        ' On an account with no postings, saving an opening balance also sets the current balance
        ' to the same 500.
        Assert.Equal({500.0, 500.0}, {service.GetAccount("Checking").OpeningBalance, service.GetAccount("Checking").Balance})
        Assert.Equal("500", RowText(grid.Rows(0), 2)(0))
        ' A balance of zero is saved back too, clearing the 500 from OpeningBalance.
        grid.Rows(0).Cells(2).Value = 0.0
        ClickTool(main, "SaveToolStripButton")
        Assert.Equal(0.0, service.GetAccount("Checking").OpeningBalance)
        main.Close()
    End Sub

    <Fact>
    Public Sub BankStatementReconciledFromItsScreenLeavesOnlyTheUnclearedItems()
        Dim service As Service = FreshService()
        service.NewAccount(New AccountItem With {.AccountName = "Savings", .AccountType = "Bank", .AccountNumber = "1010"})
        ' Into Checking come T1 for 300 and T3 for 30. Out go T2 for 120 and check 101 for 50,
        ' which is not posted in this test.
        PostedTransfer(service, "T1", "Savings", "Checking", 300)
        PostedTransfer(service, "T2", "Checking", "Savings", 120)
        PostedTransfer(service, "T3", "Savings", "Checking", 30)
        service.NewCheck(New CheckItem With {.CheckNo = "101", .Account = "Checking", .DebitAccount = "Office Expense", .Amount = 50, .CheckDate = Date.Today})
        Dim main As MainForm = LoggedInMain()
        Dim form As Form = OpenNode(main, "ReconcileStatements")
        Dim credits As DataGridView = Control(form, "CreditsDataGridView")
        Dim debits As DataGridView = Control(form, "DebitsDataGridView")
        ' Credits hold money into Checking and debits hold money out; columns 2 and 3 are the type
        ' and an unsigned amount.
        Assert.Equal({"Transfer 300", "Transfer 30"}, credits.Rows.Cast(Of DataGridViewRow)().Select(Function(r) String.Join(" ", RowText(r, 2, 3))))
        Assert.Equal({"Transfer 120", "Check 50"}, debits.Rows.Cast(Of DataGridViewRow)().Select(Function(r) String.Join(" ", RowText(r, 2, 3))))
        ' Interest that is no number leaves the figures as they are while rows are ticked and saved.
        Control(form, "InterestEarnedTextBox").Text = "abc"
        Tick(debits, 0)
        Tick(debits, 1)
        ' Ticking debits 0 and 1 and credits 0 marks T2, the check and T1 as cleared, so Save
        ' keeps only the unticked T3.
        Tick(credits, 0)
        ClickTool(main, "SaveToolStripButton")
        Assert.Equal("T3", service.GetBankRecCredits("Checking").Single().Reference)
        Assert.Empty(service.GetBankRecDebits("Checking"))
        Assert.True(service.GetChecksList().Single().Cleared)
        ' The grids are reloaded after Save: one credit is left and no debits.
        Assert.Equal({1, 0}, {credits.Rows.Count, debits.Rows.Count})
        ' Interest is set back to a number before Refresh, so both balances are worked out with no
        ' interest added.
        Control(form, "InterestEarnedTextBox").Text = "0.00"
        ClickTool(main, "RefreshToolStripButton")
        ' Checking holds 300 - 120 + 30 - 50 = 160; only T3 is outstanding: the book started at 160 - 30,
        ' and the bank holds that until T3 clears.
        Assert.Equal({"130.00", "130.00"}, {Control(form, "BookStartingBalanceTextBox").Text, Control(form, "BankBalanceTextBox").Text})
        main.Close()
    End Sub

    <Fact>
    Public Sub FindTransactionFindsOneDocumentOrNoneAndOpensWhatItFound()
        Dim service As Service = SearchableCompany()
        Dim main As MainForm = LoggedInMain()
        Dim find As Form = OpenNode(main, "FindTransaction")
        ' The date and memo criteria both apply. T1 is dated today and its memo Office rent
        ' contains rent, while T2 fails both.
        CType(Control(find, "EqualDateRadioButton"), RadioButton).Checked = True
        CType(Control(find, "EqualDateDateTimePicker"), DateTimePicker).Value = Date.Today
        CType(Control(find, "ContainsMemoRadioButton"), RadioButton).Checked = True
        Enter(find, "MemoTextBox", "rent")
        Press(Control(find, "GeneralSubmitButton"))
        Dim found As DataGridView = Control(main.ActiveMdiChild, "ResultDataGridView")
        ' Results list the type in column 0 and the reference in column 1.
        Assert.Equal({"Transfer T1"}, found.Rows.Cast(Of DataGridViewRow)().Select(Function(r) String.Join(" ", RowText(r, 0, 1))))
        DoubleClick(found, 0)
        ' Double-clicking a result opens the transfer in its own editor, whose transfer member
        ' holds T1.
        Assert.Equal("T1", CType(main.ActiveMdiChild, GLTransferForm).transfer)

        ' The results window became the active child, so the search form is activated again before
        ' each new search.
        find.Activate()
        Enter(find, "MemoTextBox", "no such memo")
        Press(Control(find, "GeneralSubmitButton"))
        ' A search with no match still opens a results window, with an empty grid.
        Assert.Equal(0, CType(Control(main.ActiveMdiChild, "ResultDataGridView"), DataGridView).Rows.Count)

        find.Activate()
        ' The billing search uses its own submit button. PO 12 falls between 10 and 20 and no
        ' invoice exists, so only the purchase-order grid has a row.
        CType(Control(find, "BetweenPONumberRadioButton"), RadioButton).Checked = True
        Enter(find, "FromPONumberTextBox", "10")
        Enter(find, "ToPONumberTextBox", "20")
        Press(Control(find, "BillingSubmitButton"))
        Dim billing As Form = main.ActiveMdiChild
        Assert.Equal("12", RowText(CType(Control(billing, "PurchaseOrdersDataGridView"), DataGridView).Rows(0), 0)(0))
        Assert.Equal(0, CType(Control(billing, "InvoicesDataGridView"), DataGridView).Rows.Count)
        main.Close()
    End Sub

    ''' <summary>Transfer T1 (40.00, today, "Office rent", Checking to Savings), T2 (250.00, 1 June 2025, "Groceries", Checking to Petty Cash 1020), journal entry JE1 (2024).</summary>
    <Theory>
    <InlineData("EqualRadioButton AmountTextBox=40", "T1")>
    <InlineData("MoreRadioButton AmountTextBox=100.00", "T2")>
    <InlineData("LessRadioButton AmountTextBox=40", "")>
    <InlineData("EqualDateRadioButton EqualDateDateTimePicker=today", "T1")>
    <InlineData("FromToDateRadioButton FromDateDateTimePicker=2025-01-01 ToDateDateTimePicker=2025-06-01", "T2")>
    <InlineData("IsMemoRadioButton MemoTextBox=groceries", "T2")>
    <InlineData("AccountTextBox=Savings", "T1")>
    <InlineData("AccountTextBox=1020", "T2")>
    <InlineData("TransactionTypeComboBox=15 FromToDateRadioButton FromDateDateTimePicker=2024-01-01 ToDateDateTimePicker=today", "JE1")>
    <InlineData("EqualRadioButton AmountTextBox=1.5", "Incorrect Amount.")>
    Public Sub GeneralSearchCriteriaSelectTheDocumentsThatMeetThem(ByVal criteria As String, ByVal expected As String)
        SearchableCompany()
        Dim main As MainForm = LoggedInMain()
        Dim find As Form = OpenNode(main, "FindTransaction")
        ' Each case starts with TransactionTypeComboBox at 3. Only the JE1 case overrides it, with
        ' 15, in its first token.
        CType(Control(find, "TransactionTypeComboBox"), ComboBox).SelectedValue = 3
        ' Criteria are space-separated tokens, each a control name optionally followed by =value,
        ' so no value may contain a space.
        For Each criterion As String In criteria.Split(" "c)
            Dim parts As String() = criterion.Split("="c)
            Dim field As Control = Control(find, parts(0))
            If TypeOf field Is RadioButton Then
                CType(field, RadioButton).Checked = True
            ElseIf TypeOf field Is DateTimePicker Then
                ' Dates are either "today" or invariant text such as 2025-06-01. The range case
                ' expects T2, dated 1 June, so the To date is inclusive.
                CType(field, DateTimePicker).Value = If(parts(1) = "today", Date.Today, Date.Parse(parts(1), Globalization.CultureInfo.InvariantCulture))
            ElseIf TypeOf field Is ComboBox Then
                CType(field, ComboBox).SelectedValue = CInt(parts(1))
            Else
                ' Any other control is treated as a text box and filled through Enter.
                Enter(find, parts(0), parts(1))
            End If
        Next
        Press(Control(find, "GeneralSubmitButton"))
        ' If the search form is still the active child, no results window opened; expected then
        ' holds the ErrorProvider text of AmountTextBox, as in the 1.5 case.
        If main.ActiveMdiChild Is find Then
            Assert.Equal(expected, GetErrorOf(find, "AmountTextBox"))
        Else
            Dim found As DataGridView = Control(main.ActiveMdiChild, "ResultDataGridView")
            ' Column 1 references are joined by spaces, so the Less-than-40 case, which matches
            ' neither 40 nor 250, is compared with an empty expected value. IsMemo with groceries
            ' finds Groceries, so the exact memo match ignores case.
            Assert.Equal(expected, String.Join(" ", found.Rows.Cast(Of DataGridViewRow)().Select(Function(r) RowText(r, 1)(0))))
        End If
        main.Close()
    End Sub

    ''' <summary>A posted document is kept when removed from its list, as its lines are in the books; an unposted one goes.</summary>
    <Theory>
    <InlineData("GLEntries", "JournalEntriesDataGridView", "journal entry")>
    <InlineData("Transfer", "TransfersDataGridView", "transfer")>
    <InlineData("Adjustments", "AdjustmentsDataGridView", "adjustment")>
    <InlineData("Invoices", "InvoicesDataGridView", "invoice")>
    <InlineData("Credits", "CreditsDataGridView", "credit")>
    <InlineData("Vouchers", "VouchersDataGridView", "voucher")>
    Public Sub PostedDocumentStaysWhenRemovedFromItsList(ByVal tag As String, ByVal gridName As String, ByVal kind As String)
        Dim service As Service = FreshService()
        For Each name As String In {"D1", "D2"}
            ' D1 is stored posted and D2 unposted, in that order, and the grid is expected to list
            ' D1 first.
            Dim posted As Boolean = name = "D1"
            Select Case kind
                Case "journal entry" : service.NewJournalEntry(New JournalEntryItem With {.EntryNo = name, .Posted = posted})
                Case "transfer" : service.NewTransfer(New TransferItem With {.Reference = name, .FromAccount = "Checking", .ToAccount = "Checking", .Posted = posted})
                Case "adjustment" : service.NewAdjustment(New AdjustmentItem With {.Reference = name, .AdjustmentAccount = "Office Expense", .Posted = posted})
                Case "invoice" : service.NewInvoice(New InvoiceItem With {.InvoiceNo = name, .Posted = posted})
                Case "credit" : service.NewCredit(New CreditItem With {.CreditNo = name, .Posted = posted})
                Case Else : service.NewVoucher(New VoucherItem With {.Reference = name, .Posted = posted})
            End Select
        Next
        Dim main As MainForm = LoggedInMain()
        Dim grid As DataGridView = Control(OpenNode(main, tag), gridName)
        grid.Rows(0).Selected = True
        ' The refusal names the document kind and reference in the same wording as the account
        ' message.
        Assert.Equal("You can't remove the " & kind & " 'D1', becouse there are related data.", MessageOf(Sub() ClickTool(main, "RemoveToolStripButton")))
        grid.Rows(1).Selected = True
        ' Removing the unposted D2 leaves only D1, read from column 0.
        ClickTool(main, "RemoveToolStripButton")
        Assert.Equal({"D1"}, grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(0).Value)))
        main.Close()
    End Sub

    ''' <summary>
    ''' Every document posted from its screen books both its sides, by each account's normal side,
    ''' and the balances, the register, bank reconciliation and the ledger reports read the same lines:
    ''' invoices of 148.50 (37.50 Sales, 100.00 Hardware Sales, 11.00 tax) and 12.50, a credit of
    ''' 12.50, a payment of 100.00 into Checking, a voucher of 80.00 + 20.00, its bill payment from
    ''' Checking, a check of 30.00 on Checking and one of 45.00 on the Visa card.
    ''' </summary>
    <Fact>
    Public Sub PostedDocumentsBookBothSidesAndTheRegisterReconciliationAndReportsAgree()
        ' The register window is opened first and stays open while every document is entered; it
        ' is refreshed at the end.
        Dim service As Service = BookedCompany()
        Dim main As MainForm = LoggedInMain()
        Dim register As DataGridView = OpenRegister(main, "Checking")
        Dim invoices As Form = OpenNode(main, "Invoices")
        ' Invoice 1 has Widget 3 × 12.50 = 37.50 to Sales, Bolt 2 × 50 = 100.00 to Hardware Sales,
        ' and Metro's 8% of 137.50 = 11.00, for a total of 148.50.
        SaveDocument(main, {"Widget", "3", "Bolt", "2"}, "Metro")
        ClickTool(main, "PostToolStripButton")
        ' The invoice list is reactivated so that the next New makes a second invoice, of one
        ' Widget at 12.50 with no tax.
        invoices.Activate()
        SaveDocument(main, {"Widget", "1"})
        ClickTool(main, "PostToolStripButton")
        ' The credit of one Widget reverses 12.50 of Sales and Accounts Receivable.
        OpenNode(main, "Credits")
        SaveDocument(main, {"Widget", "1"})
        ClickTool(main, "PostToolStripButton")
        OpenNode(main, "Payments")
        ClickTool(main, "NewToolStripButton")
        Dim lines As DataGridView = Control(main.ActiveMdiChild, "PaymentDetailsDataGridView")
        ' Payment columns are found by DataPropertyName, not by position; 100.00 is applied to the
        ' first line, and that line is ticked.
        lines.Rows(0).Cells(lines.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.DataPropertyName = "TextboxAmount").Index).Value = 100.0
        lines.Rows(0).Cells(lines.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.DataPropertyName = "Checked").Index).Value = True
        ClickTool(main, "SaveToolStripButton")
        OpenNode(main, "Vouchers")
        ClickTool(main, "NewToolStripButton")
        Dim voucher As Form = main.ActiveMdiChild
        ' The voucher has two lines, 80.00 to Office Expense and 20.00 to Rent, for 100.00 in all.
        For Each line As String() In {({"Office Expense", "80.00"}), ({"Rent", "20.00"})}
            CType(Control(voucher, "AccountComboBox"), ComboBox).SelectedValue = line(0)
            Enter(voucher, "AmountTextBox", line(1))
            Press(Control(voucher, "AddButton"))
        Next
        ClickTool(main, "SaveToolStripButton")
        ClickTool(main, "PostToolStripButton")
        OpenNode(main, "BillPayments")
        ClickTool(main, "NewToolStripButton")
        ' Ticking the first bill pays the 100.00 voucher from Checking.
        CType(Control(main.ActiveMdiChild, "BillDetailsGridView"), DataGridView).Rows(0).Cells(0).Value = True
        ClickTool(main, "SaveToolStripButton")
        Dim checks As Form = OpenNode(main, "Checks")
        ' Accounts are typed by number. 2100 is the Visa Card set up in BookedCompany, and the
        ' register and reports expect 1000 to reach Checking and 6000 to reach Office Expense.
        For Each check As String() In {({"1000", "30.00"}), ({"2100", "45.00"})}
            checks.Activate()
            ClickTool(main, "NewToolStripButton")
            Enter(main.ActiveMdiChild, "AccountComboBox", check(0))
            Enter(main.ActiveMdiChild, "DebitAccountComboBox", "6000")
            Enter(main.ActiveMdiChild, "AmountTextBox", check(1))
            ClickTool(main, "SaveToolStripButton")
        Next

        register.FindForm().Activate()
        ClickTool(main, "RefreshToolStripButton")
        ' Register columns 1, 6 and 5 are the type, the signed amount and the other account: money
        ' in is positive and money out is negative.
        Assert.Equal({"Cust Pmt 100 Accounts Receivable", "Bill Pmt -100 Accounts Payable", "Check -30 Office Expense"},
                     register.Rows.Cast(Of DataGridViewRow)().Select(Function(r) String.Join(" ", RowText(r, 1, 6, 5))))
        Dim reconcile As Form = OpenNode(main, "ReconcileStatements")
        ' The Visa check is on another account, so the payment is Checking's only credit.
        Assert.Equal({"Cust Pmt 100"}, CType(Control(reconcile, "CreditsDataGridView"), DataGridView).Rows.Cast(Of DataGridViewRow)().Select(Function(r) String.Join(" ", RowText(r, 2, 3))))
        Dim debits As DataGridView = Control(reconcile, "DebitsDataGridView")
        ' The debits grid sits on a tab page; its tab is selected and messages are pumped before
        ' the grid is read.
        CType(debits.Parent.Parent, TabControl).SelectedTab = debits.Parent
        Pump(Function() True)
        ' Reconciliation shows the amounts unsigned, unlike the register.
        Assert.Equal({"Bill Pmt 100", "Check 30"}, debits.Rows.Cast(Of DataGridViewRow)().Select(Function(r) String.Join(" ", RowText(r, 2, 3))))
        Dim amounts As String() = {"<td>Sales</td><td>37.50</td>", "<td>Hardware Sales</td><td>100.00</td>", "<td>Office Expense</td><td>155.00</td>", "<td>Rent</td><td>20.00</td>"}
        ' Sales is 37.50 + 12.50 − 12.50 = 37.50, and Office Expense is 80 + 30 + 45 = 155. Net
        ' income is 137.50 − 175.00 = −37.50.
        Assert.All(amounts.Concat({"<tr><td>-37.50</td></tr>"}), Sub(text) Assert.Contains(text, ReportHtml(main, service, "IncomeStatement", "RepIncomeStatement")))
        ' Checking is 100 − 100 − 30 = −30, Accounts Receivable is 148.50 + 12.50 − 12.50 − 100 =
        ' 48.50, and Accounts Payable is 100 − 100 = 0.
        Dim balances As String() = {"<td>Checking</td><td>Bank</td><td></td><td>-30.00</td>", "<td>Accounts Receivable</td><td>Accounts Receivable</td><td></td><td>48.50</td>",
            "<td>Accounts Payable</td><td>Accounts Payable</td><td></td><td>0.00</td>", "<td>Visa Card</td><td>Credit Card</td><td></td><td>45.00</td>",
            "<td>Sales Tax Payable</td><td>Other Current Liability</td><td></td><td>11.00</td>", "<td>Sales</td><td>Income</td><td></td><td>37.50</td>"}
        Assert.All(balances, Sub(text) Assert.Contains(text, ReportHtml(main, service, "ChartOfAccounts", "RepChartOfAccounts")))
        Dim ledger As String = ReportHtml(main, service, "GLByAccount", "RepGeneralLedger")
        ' Each account shows its debit and credit totals. Accounts Receivable, for example, has
        ' 148.50 + 12.50 = 161.00 against 12.50 + 100.00 = 112.50, and all lines sum to 548.50 on
        ' each side.
        Assert.All({"Checking</th><th></th><th></th><th></th><th></th><th>100.00</th><th>130.00</th>", "Accounts Receivable</th><th></th><th></th><th></th><th></th><th>161.00</th><th>112.50</th>",
                    "Visa Card</th><th></th><th></th><th></th><th></th><th>0.00</th><th>45.00</th>", "Office Expense</th><th></th><th></th><th></th><th></th><th>155.00</th><th>0.00</th>",
                    "<th>Total</th><th></th><th></th><th></th><th></th><th>548.50</th><th>548.50</th>"}, Sub(text) Assert.Contains(text, ledger))
        ' The date-ordered ledger reads the same lines and must give the same 548.50 totals.
        Assert.Contains("<th>548.50</th><th>548.50</th>", ReportHtml(main, service, "GLByDate", "RepGeneralLedgerDate"))
        main.Close()
    End Sub

    ' ---- helpers of this file ----

    ''' <summary>A company whose sales and payables screens open, with items of two income accounts, a taxed group and a card account.</summary>
    Private Function BookedCompany() As Service
        Dim service As Service = FreshService()
        service.NewAccount(New AccountItem With {.AccountName = "Hardware Sales", .AccountType = "Income", .AccountNumber = "4100"})
        service.NewAccount(New AccountItem With {.AccountName = "Rent", .AccountType = "Expense", .AccountNumber = "6100"})
        service.NewAccount(New AccountItem With {.AccountName = "Visa Card", .AccountType = "Credit Card", .AccountNumber = "2100"})
        service.NewAccount(New AccountItem With {.AccountName = "Sales Tax Payable", .AccountType = "Other Current Liability", .AccountNumber = "2200"})
        service.NewCustomer(New CustomerItem With {.Customer = "Acme", .Address1 = "1 Main St"})
        service.NewVendor(New VendorItem With {.Vendor = "Supplies Inc", .Address1 = "2 Main St"})
        service.NewTerm(New TermItem With {.Term = "Net 30", .SDayTillNetDue = 30})
        service.NewClass(New ClassItem With {.Name = "Retail"})
        service.NewShippingMethod(New ShippingMethodItem With {.ShippingMethod = "Post"})
        service.NewCustomerMessage(New CustomerMessageItem With {.Message = "Thanks"})
        service.NewPaymentMethod(New PaymentMethodItem With {.PaymentMethod = "Visa"})
        service.NewProject(New ProjectItem With {.Project = "Main"})
        ' Widget sells at 12.50 into Sales and Bolt at 50 into Hardware Sales. The Metro group
        ' holds only the State tax, and both carry 8%.
        service.NewItem(New ItemItem With {.ItemName = "Widget", .SalesPrice = 12.5, .IncomeAccount = "Sales"})
        service.NewItem(New ItemItem With {.ItemName = "Bolt", .SalesPrice = 50, .IncomeAccount = "Hardware Sales"})
        service.NewTax(New TaxItem With {.TaxID = "State", .Percent = 8, .Account = "Sales Tax Payable"})
        service.NewTaxGroup(New TaxGroupItem With {.TaxGroupId = "Metro", .TotalPercent = 8, .GroupDetails = {service.GetTax("State")}})
        Return service
    End Function

    ''' <summary>From an invoice or credit list: New, a line of each item and quantity given in pairs, the tax group, Save.</summary>
    Private Sub SaveDocument(ByVal main As MainForm, ByVal lines As String(), Optional ByVal taxGroup As String = Nothing)
        ClickTool(main, "NewToolStripButton")
        Dim editor As Form = main.ActiveMdiChild
        ' Lines come as item and quantity pairs; an odd-length array throws
        ' IndexOutOfRangeException on its last item.
        For i As Integer = 0 To lines.Length - 1 Step 2
            CType(Control(editor, "ItemComboBox"), ComboBox).SelectedValue = lines(i)
            Enter(editor, "QuantityTextBox", lines(i + 1))
            Press(Control(editor, "AddButton"))
        Next
        ' The tax group is picked only when given, after the lines, and Pick writes it through to
        ' the bound data.
        If taxGroup IsNot Nothing Then Pick(editor, "SalesTaxComboBox", taxGroup)
        ClickTool(main, "SaveToolStripButton")
    End Sub

    ''' <summary>
    ''' Opens the report of the tree node and returns the HTML of the operation its window calls (Mono's
    ''' WebBrowser keeps no text it is given).
    ''' </summary>
    Private Function ReportHtml(ByVal main As MainForm, ByVal service As Service, ByVal tag As String, ByVal operation As String) As String
        Dim report As ReportsForm = OpenNode(main, tag)
        ' The check that the window shows the expected report comes first. The HTML itself is
        ' taken from the service, with WebServiceRoot as the one argument.
        Assert.Equal(tag, report.report)
        report.Close()
        ' CallByName finds the method by name at run time, so a misspelt operation fails only when
        ' the test runs.
        Return CallByName(service, operation, CallType.Method, WebServiceRoot)
    End Function

    Private Sub PostedTransfer(ByVal service As Service, ByVal reference As String, ByVal from As String, ByVal [to] As String, ByVal amount As Double)
        service.NewTransfer(New TransferItem With {.Reference = reference, .FromAccount = from, .ToAccount = [to], .Amount = amount, .TransferDate = Date.Today})
        ' Posting takes the reference, amount and accounts again, so they are passed exactly as
        ' the transfer was created.
        service.PostTransfer(reference, amount, from, [to])
    End Sub

    ''' <summary>A company whose find-transaction screen can open (its lists are not empty) and has documents to find.</summary>
    Private Function SearchableCompany() As Service
        Dim service As Service = FreshService()
        service.NewClass(New ClassItem With {.Name = "Main"})
        service.NewItem(New ItemItem With {.ItemName = "Widget"})
        service.NewTerm(New TermItem With {.Term = "Net 30"})
        service.NewCustomerType(New CustomerTypeItem With {.CustomerType = "Retail"})
        service.NewVendorType(New VendorTypeItem With {.VendorType = "Supplier"})
        service.NewVendor(New VendorItem With {.Vendor = "Acme", .VendorType = "Supplier"})
        service.NewPurchaseOrder(New PurchaseOrderItem With {.PORef = "12", .Vendor = "Acme", .PODate = Date.Today, .Total = 99})
        service.NewAccount(New AccountItem With {.AccountName = "Savings", .AccountType = "Bank", .AccountNumber = "1010"})
        service.NewAccount(New AccountItem With {.AccountName = "Petty Cash", .AccountType = "Bank", .AccountNumber = "1020"})
        ' T1 takes Date.Now, time included. The today-date cases still expect to find it, so a
        ' match on the day ignores the time.
        service.NewTransfer(New TransferItem With {.Reference = "T1", .FromAccount = "Checking", .ToAccount = "Savings", .Amount = 40, .TransferDate = Date.Now, .Memo = "Office rent"})
        ' T2's account number 1020 and its date of 1 June 2025 are what the account and date-range
        ' cases look for.
        service.NewTransfer(New TransferItem With {.Reference = "T2", .FromAccount = "Checking", .ToAccount = "Petty Cash", .Amount = 250, .TransferDate = New Date(2025, 6, 1), .Memo = "Groceries"})
        ' JE1 is found only once the search range reaches back to 2024.
        service.NewJournalEntry(New JournalEntryItem With {.EntryNo = "JE1", .EntryDate = New Date(2024, 3, 1)})
        Return service
    End Function

    Private Function GetErrorOf(ByVal form As Form, ByVal name As String) As String
        ' The form's ErrorProvider is read through a non-public instance property. If the form has
        ' none, GetProperty returns Nothing and the call throws.
        Dim provider As ErrorProvider = form.GetType().GetProperty("ErrorProvider", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form, Nothing)
        Return provider.GetError(Control(form, name))
    End Function

    Private Sub Pick(ByVal form As Form, ByVal name As String, ByVal value As String)
        Dim box As ComboBox = Control(form, name)
        box.SelectedValue = value
        For Each binding As Binding In box.DataBindings
            ' WriteValue pushes the selection to the bound source at once, instead of waiting for
            ' the combo box to be validated.
            binding.WriteValue()
        Next
    End Sub

    Private Sub AddLine(ByVal editor As GLJournalEntryForm, ByVal account As String, ByVal debit As String, ByVal credit As String)
        ' The account is picked before the amounts, and Add takes all three into one line.
        Pick(editor, "AccountComboBox", account)
        Enter(editor, "DebitTextBox", debit)
        Enter(editor, "CreditTextBox", credit)
        Press(Control(editor, "AddButton"))
    End Sub

    Private Function RowText(ByVal row As DataGridViewRow, ByVal ParamArray columns As Integer()) As String()
        ' The invariant culture keeps a period as the decimal mark on any machine, and a whole
        ' Double such as 100 prints as "100".
        Return columns.Select(Function(c) Convert.ToString(row.Cells(c).Value, Globalization.CultureInfo.InvariantCulture)).ToArray()
    End Function

End Class
