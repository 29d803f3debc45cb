''' <summary>
''' A bank reconciliation screen for a bank or credit-card account, backed by a web service that
''' supplies the accounts and the outstanding items and records cleared ones. Loading binds the
''' account list and calls RefreshForm, which fetches the credit and debit items for the chosen
''' account, totals them into text boxes and calls Calculate. Calculate reads those boxes back as
''' numbers, so the total and cleared boxes are the state shared by the grid handlers, the
''' validators and the figures. Changing account, ending a grid edit or passing a validator reruns
''' the figures, and Save sends each checked item to the service before refreshing.
''' </summary>
Public Class GLBankReconcilationForm
    ''' <summary>
    ''' One service instance serves every load, update and fetch made by this form.
    ''' </summary>
    Dim service As New MelvatoOnlineWebService.Service
    Dim hasErrors As Boolean = False

    Private Sub GLBankReconcilationForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        AccountComboBox.DataSource = service.GetAccountsList_BankAndCreditCard
        AccountComboBox.DisplayMember = "AccountNumber"
        ' Calculate reads Balance straight off SelectedItem, and RefreshForm reads AccountName
        ' from it, so each list item must carry both.
        AccountComboBox.ValueMember = "Balance"
        RefreshForm()
    End Sub

    Public Sub Save()
        ' Committing pending grid edits first makes each item's Checked flag hold what the user
        ' last ticked before the loops read it.
        CreditsDataGridView.EndEdit()
        DebitsDataGridView.EndEdit()

        ' Only checked items are sent, one UpdateBankRec call each, with the item's Reference and
        ' RecType; an empty list sends nothing.
        For Each Item As MelvatoOnlineWebService.BankReconcilationItem In BankReconcilationCreditItemBindingSource.DataSource
            If Item.Checked Then
                service.UpdateBankRec(Item.Reference, Item.RecType)
            End If
        Next

        For Each Item As MelvatoOnlineWebService.BankReconcilationItem In BankReconcilationDebitItemBindingSource.DataSource
            If Item.Checked Then
                service.UpdateBankRec(Item.Reference, Item.RecType)
            End If
        Next

        ' Reloading refetches both lists, rebuilds the totals and sets both cleared totals back to
        ' 0.00.
        RefreshForm()
    End Sub

    Public Sub RefreshForm()
        ' Under Mono a grid whose current row lies past the end of a shorter list throws, so
        ' each lets go of the old list first and is bound again after.
        CreditsDataGridView.DataSource = Nothing
        DebitsDataGridView.DataSource = Nothing
        ' Credits are fetched by the selected account's AccountName, and each refresh restarts
        ' both of its boxes at 0.00.
        BankReconcilationCreditItemBindingSource.DataSource = service.GetBankRecCredits(AccountComboBox.SelectedItem.AccountName.ToString)
        PosTotalCreditsTextBox.Text = "0.00"
        ClearedCreditsOSTextBox.Text = "0.00"
        For Each Item As MelvatoOnlineWebService.BankReconcilationItem In BankReconcilationCreditItemBindingSource.DataSource
            ' The running total lives in the text box: it is parsed, added to and written back for
            ' each item, so 0.00 then 12.5 then 7.5 gives "12.5" then "20".
            PosTotalCreditsTextBox.Text = (Double.Parse(PosTotalCreditsTextBox.Text) + Item.Amount).ToString
        Next
        BankReconcilationDebitItemBindingSource.DataSource = service.GetBankRecDebits(AccountComboBox.SelectedItem.AccountName.ToString)
        NegTotalDebitsTextBox.Text = "0.00"
        ClearedDebitsOSTextBox.Text = "0.00"
        For Each Item As MelvatoOnlineWebService.BankReconcilationItem In BankReconcilationDebitItemBindingSource.DataSource
            NegTotalDebitsTextBox.Text = (Double.Parse(NegTotalDebitsTextBox.Text) + Item.Amount).ToString
        Next
        ' Both grids are bound again only once both lists and totals are in place.
        CreditsDataGridView.DataSource = BankReconcilationCreditItemBindingSource
        DebitsDataGridView.DataSource = BankReconcilationDebitItemBindingSource

        Calculate()
    End Sub

    Private Sub GLBankReconcilationForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ToolBar(CType(Me.ParentForm, MainForm), False, True, True, False, False, False, False, False, False)
    End Sub

    Private Sub Calculate()
        Dim BookStartingBalance, BookEndingBalanceNegativeAmount, BookEndingBalancePositiveAmount, BankEndingBalanceAmount As Double

        ' The figures wait while a box the user fills holds no number; its validator marks it.
        Dim number As Double
        If Not (Double.TryParse(InterestEarnedTextBox.Text, number) And Double.TryParse(BankChargesTextBox.Text, number) And Double.TryParse(StatementBalanceTextBox.Text, number)) Then Exit Sub

        ' The account's current Balance is the book figure the other figures are worked back from.
        BookStartingBalance = Double.Parse(AccountComboBox.SelectedItem.Balance.ToString)
        BookEndingBalanceNegativeAmount = 0.00
        BookEndingBalancePositiveAmount = 0.00
        BankEndingBalanceAmount = 0.00

        'Calculate Starting Balance from end of last period
        BookStartingBalance = BookStartingBalance - Double.Parse(PosTotalCreditsTextBox.Text)
        ' Worked example with Balance 1000, credits 200 and debits 50: the starting balance
        ' becomes 1000 - 200 + 50 = 850 and the positive ending amount 200 - 50 = 150.
        BookEndingBalancePositiveAmount = BookEndingBalancePositiveAmount + Double.Parse(PosTotalCreditsTextBox.Text)
        BankEndingBalanceAmount = BankEndingBalanceAmount + Double.Parse(PosTotalCreditsTextBox.Text)

        BookStartingBalance = BookStartingBalance + Double.Parse(NegTotalDebitsTextBox.Text)
        BookEndingBalancePositiveAmount = BookEndingBalancePositiveAmount - Double.Parse(NegTotalDebitsTextBox.Text)
        BookEndingBalanceNegativeAmount = BookEndingBalanceNegativeAmount - Double.Parse(NegTotalDebitsTextBox.Text)

        BookStartingBalanceTextBox.Text = BookStartingBalance.ToString("f")
        ' Outstanding credits are the total less the cleared part, so 200 total with 120 cleared
        ' gives 80.00.
        NegCreditsOSTextBox.Text = (Double.Parse(PosTotalCreditsTextBox.Text) - Double.Parse(ClearedCreditsOSTextBox.Text)).ToString("f")
        PosDebitsOSTextBox.Text = (Double.Parse(NegTotalDebitsTextBox.Text) - Double.Parse(ClearedDebitsOSTextBox.Text)).ToString("f")


        ' Continuing with interest 5, charges 2 and no debits cleared: 850 - 50 + 200 + 5 - 2 =
        ' 1003.00.
        AdjBookBalanceTextBox.Text = (BookStartingBalance - Double.Parse(NegTotalDebitsTextBox.Text) + Double.Parse(PosTotalCreditsTextBox.Text) + Double.Parse(InterestEarnedTextBox.Text) - Double.Parse(BankChargesTextBox.Text)).ToString("f")
        ' This reads back the box just written, so the adjusted figure is rounded to two places
        ' first; 1003 + 50 - 80 = 973.00.
        BankBalanceTextBox.Text = (Double.Parse(AdjBookBalanceTextBox.Text) + Double.Parse(PosDebitsOSTextBox.Text) - Double.Parse(NegCreditsOSTextBox.Text)).ToString("f")
        ' A statement balance of 973.00 leaves 0.00 unreconciled here; any other value shows the
        ' gap.
        UnreconciledTextBox.Text = (Double.Parse(BankBalanceTextBox.Text) - Double.Parse(StatementBalanceTextBox.Text)).ToString("f")

        ' With the example figures this is 850 + 150 + 5 - 2 = 1003.00.
        EndBookBalanceTextBox.Text = (BookStartingBalance + BookEndingBalancePositiveAmount + Double.Parse(InterestEarnedTextBox.Text) - Double.Parse(BankChargesTextBox.Text)).ToString("f")
        ' With the example figures this is 850 - 200 - 50 + 150 = 750.00.
        BankStartingBalanceTextBox.Text = (BookStartingBalance - Double.Parse(PosTotalCreditsTextBox.Text) + -Double.Parse(NegTotalDebitsTextBox.Text) + BookEndingBalancePositiveAmount).ToString("f")
    End Sub

    Private Sub AccountComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AccountComboBox.SelectedIndexChanged
        RefreshForm()
    End Sub

#Region "Validators"

    Private Sub InterestEarnedTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles InterestEarnedTextBox.Validating
        ' RequiredFieldValidator and RegularExpressionValidator are taken to return True on
        ' failure, and either failure stops here with no recalculation and without cancelling the
        ' event.
        If Common.RequiredFieldValidator(InterestEarnedTextBox.Text) Then
            ErrorProvider.SetError(sender, "Interest Earned is required.")
            hasErrors = True
            Exit Sub
        Else
            ErrorProvider.SetError(sender, "")
        End If
        ' The pattern takes an optional minus, digits and either no decimals or exactly two, so
        ' "12" and "-3.50" pass but "3.5" fails.
        If Common.RegularExpressionValidator(InterestEarnedTextBox.Text, "^(-)?\d+(\.\d\d)?$") Then
            ErrorProvider.SetError(sender, "Incorrect Interest Earned.")
            hasErrors = True
            Exit Sub
        Else
            ErrorProvider.SetError(sender, "")
            Calculate()
        End If
    End Sub

    ''' <summary>
    ''' Same two checks as the interest box, and only a passing value reruns Calculate.
    ''' </summary>
    Private Sub StatementBalanceTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles StatementBalanceTextBox.Validating
        If Common.RequiredFieldValidator(StatementBalanceTextBox.Text) Then
            ErrorProvider.SetError(sender, "Statement Balance is required.")
            hasErrors = True
            Exit Sub
        Else
            ErrorProvider.SetError(sender, "")
        End If
        If Common.RegularExpressionValidator(StatementBalanceTextBox.Text, "^(-)?\d+(\.\d\d)?$") Then
            ErrorProvider.SetError(sender, "Incorrect Statement Balance.")
            hasErrors = True
            Exit Sub
        Else
            ErrorProvider.SetError(sender, "")
            Calculate()
        End If
    End Sub

    ''' <summary>
    ''' Same two checks as the interest box, and only a passing value reruns Calculate.
    ''' </summary>
    Private Sub BankChargesTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles BankChargesTextBox.Validating
        If Common.RequiredFieldValidator(BankChargesTextBox.Text) Then
            ErrorProvider.SetError(sender, "Bank Charges is required.")
            hasErrors = True
            Exit Sub
        Else
            ErrorProvider.SetError(sender, "")
        End If
        If Common.RegularExpressionValidator(BankChargesTextBox.Text, "^(-)?\d+(\.\d\d)?$") Then
            ErrorProvider.SetError(sender, "Incorrect Bank Charges.")
            hasErrors = True
            Exit Sub
        Else
            ErrorProvider.SetError(sender, "")
            Calculate()
        End If
    End Sub

    Private Sub DebitsDataGridView_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DebitsDataGridView.CellEndEdit
        ' Cleared debits are summed again from scratch over every item, so unticking an item takes
        ' its amount back out.
        ClearedDebitsOSTextBox.Text = "0.00"
        For Each Item As MelvatoOnlineWebService.BankReconcilationItem In BankReconcilationDebitItemBindingSource.DataSource
            If Item.Checked Then
                ClearedDebitsOSTextBox.Text = (Double.Parse(ClearedDebitsOSTextBox.Text) + Item.Amount).ToString
            End If
        Next
        Calculate()
    End Sub

    Private Sub CreditsDataGridView_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles CreditsDataGridView.CellEndEdit
        ' Cleared credits are rebuilt the same way, from 0.00 over every checked item, before the
        ' figures are recalculated.
        ClearedCreditsOSTextBox.Text = "0.00"
        For Each Item As MelvatoOnlineWebService.BankReconcilationItem In BankReconcilationCreditItemBindingSource.DataSource
            If Item.Checked Then
                ClearedCreditsOSTextBox.Text = (Double.Parse(ClearedCreditsOSTextBox.Text) + Item.Amount).ToString
            End If
        Next
        Calculate()
    End Sub
#End Region
End Class
