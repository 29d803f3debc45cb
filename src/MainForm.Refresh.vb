' Sends one refresh request from the parent window to whichever child window has focus. The click
' handler reads the active MDI child and compares its Name string against a fixed list of form
' names. It then casts the child to the matching form type and calls that form's own RefreshForm,
' so all reloading logic lives in the child forms. The only state used is the parent's
' ActiveMdiChild at the moment of the click. A child form takes part only if its Name matches a
' Case string and its runtime type matches the cast on that branch.
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

#Region " Local Variable/Class Declarations "

#End Region

#Region " Form Event Procedures "

#Region " Local CRUD/Command Button Event Procedures "

    ''' <summary>
    ''' One handler serves both the toolbar button and the menu item through the Handles list, so
    ''' both give identical behavior. Neither sender nor e is read, so it makes no difference which
    ''' control raised the event.
    ''' </summary>
    Private Sub RefreshToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefreshToolStripButton.Click, RefreshToolStripMenuItem.Click
        ' ActiveMdiChild is Nothing when no child window is open, and reading Name on it would
        ' throw a NullReferenceException. In that case the whole dispatch is skipped and the click
        ' does nothing.
        If Not Me.ActiveMdiChild Is Nothing Then
            Dim myChildFormName As String
            ' Dispatch is keyed on the Control.Name property, not on the object's type. A form
            ' whose Name is changed in the designer or at runtime stops being refreshed, with no
            ' error, even though its class is still listed below.
            myChildFormName = Me.ActiveMdiChild.Name
            ' There is no Case Else, so an active child whose Name matches none of these strings
            ' is silently ignored. String matching follows the project's Option Compare setting,
            ' which is case-sensitive under the default Binary mode. Each branch casts to a
            ' concrete type rather than a shared interface, so every listed form type must declare
            ' its own accessible parameterless RefreshForm. Adding a new child form means adding a
            ' Case with both its Name string and its type.
            Select Case myChildFormName
                ' Every branch takes the same two steps. CType converts the active child to the
                ' named form type, and throws InvalidCastException if the object is not that type.
                ' The call then runs that form's own refresh.
                Case "SetupCompanyForm"
                    Dim myChild As SetupCompanyForm = CType(Me.ActiveMdiChild, SetupCompanyForm)
                    myChild.RefreshForm()
                ' The Name string here and on the next case differs from the type in the cast.
                ' This branch runs only for a child whose Name property was set to this exact
                ' string, and the cast succeeds only if that child is actually a GLAccountsForm.
                Case "LedgerAccountsForm"
                    Dim myChild As GLAccountsForm = CType(Me.ActiveMdiChild, GLAccountsForm)
                    myChild.RefreshForm()
                ' Same pairing as the branch above: the form must carry this Name and be of type
                ' GLAccountForm. If the Name differs the branch is skipped, and if the type
                ' differs the cast throws.
                Case "LedgerAccountForm"
                    Dim myChild As GLAccountForm = CType(Me.ActiveMdiChild, GLAccountForm)
                    myChild.RefreshForm()
                ' From here on, most setup forms come in pairs, one with a plural name and one
                ' with a singular name, and each member of a pair gets its own branch. Only the
                ' active child is touched, so refreshing one does not refresh the other even when
                ' both are open.
                Case "SetupUsersForm"
                    Dim myChild As SetupUsersForm = CType(Me.ActiveMdiChild, SetupUsersForm)
                    myChild.RefreshForm()
                Case "SetupUserForm"
                    Dim myChild As SetupUserForm = CType(Me.ActiveMdiChild, SetupUserForm)
                    myChild.RefreshForm()
                Case "SetupCustomerTypesForm"
                    Dim myChild As SetupCustomerTypesForm = CType(Me.ActiveMdiChild, SetupCustomerTypesForm)
                    myChild.RefreshForm()
                Case "SetupCustomerTypeForm"
                    Dim myChild As SetupCustomerTypeForm = CType(Me.ActiveMdiChild, SetupCustomerTypeForm)
                    myChild.RefreshForm()
                Case "SetupCustomersForm"
                    Dim myChild As SetupCustomersForm = CType(Me.ActiveMdiChild, SetupCustomersForm)
                    myChild.RefreshForm()
                Case "SetupCustomerForm"
                    Dim myChild As SetupCustomerForm = CType(Me.ActiveMdiChild, SetupCustomerForm)
                    myChild.RefreshForm()
                Case "SetupVendorTypesForm"
                    Dim myChild As SetupVendorTypesForm = CType(Me.ActiveMdiChild, SetupVendorTypesForm)
                    myChild.RefreshForm()
                Case "SetupVendorTypeForm"
                    Dim myChild As SetupVendorTypeForm = CType(Me.ActiveMdiChild, SetupVendorTypeForm)
                    myChild.RefreshForm()
                Case "SetupVendorsForm"
                    Dim myChild As SetupVendorsForm = CType(Me.ActiveMdiChild, SetupVendorsForm)
                    myChild.RefreshForm()
                Case "SetupVendorForm"
                    Dim myChild As SetupVendorForm = CType(Me.ActiveMdiChild, SetupVendorForm)
                    myChild.RefreshForm()
                Case "SetupFamiliesForm"
                    Dim myChild As SetupFamiliesForm = CType(Me.ActiveMdiChild, SetupFamiliesForm)
                    myChild.RefreshForm()
                Case "SetupFamilyForm"
                    Dim myChild As SetupFamilyForm = CType(Me.ActiveMdiChild, SetupFamilyForm)
                    myChild.RefreshForm()
                Case "SetupCategoriesForm"
                    Dim myChild As SetupCategoriesForm = CType(Me.ActiveMdiChild, SetupCategoriesForm)
                    myChild.RefreshForm()
                Case "SetupCategoryForm"
                    Dim myChild As SetupCategoryForm = CType(Me.ActiveMdiChild, SetupCategoryForm)
                    myChild.RefreshForm()
                Case "SetupItemsForm"
                    Dim myChild As SetupItemsForm = CType(Me.ActiveMdiChild, SetupItemsForm)
                    myChild.RefreshForm()
                Case "SetupItemForm"
                    Dim myChild As SetupItemForm = CType(Me.ActiveMdiChild, SetupItemForm)
                    myChild.RefreshForm()
                Case "SetupEmployeesForm"
                    Dim myChild As SetupEmployeesForm = CType(Me.ActiveMdiChild, SetupEmployeesForm)
                    myChild.RefreshForm()
                Case "SetupEmployeeForm"
                    Dim myChild As SetupEmployeeForm = CType(Me.ActiveMdiChild, SetupEmployeeForm)
                    myChild.RefreshForm()
                Case "SetupTermsForm"
                    Dim myChild As SetupTermsForm = CType(Me.ActiveMdiChild, SetupTermsForm)
                    myChild.RefreshForm()
                Case "SetupTermForm"
                    Dim myChild As SetupTermForm = CType(Me.ActiveMdiChild, SetupTermForm)
                    myChild.RefreshForm()
                Case "SetupNonStocksForm"
                    Dim myChild As SetupNonStocksForm = CType(Me.ActiveMdiChild, SetupNonStocksForm)
                    myChild.RefreshForm()
                Case "SetupNonStockForm"
                    Dim myChild As SetupNonStockForm = CType(Me.ActiveMdiChild, SetupNonStockForm)
                    myChild.RefreshForm()
                Case "SetupServicesForm"
                    Dim myChild As SetupServicesForm = CType(Me.ActiveMdiChild, SetupServicesForm)
                    myChild.RefreshForm()
                Case "SetupServiceForm"
                    Dim myChild As SetupServiceForm = CType(Me.ActiveMdiChild, SetupServiceForm)
                    myChild.RefreshForm()
                Case "SetupTaxesForm"
                    Dim myChild As SetupTaxesForm = CType(Me.ActiveMdiChild, SetupTaxesForm)
                    myChild.RefreshForm()
                Case "SetupTaxForm"
                    Dim myChild As SetupTaxForm = CType(Me.ActiveMdiChild, SetupTaxForm)
                    myChild.RefreshForm()
                Case "SetupTaxGroupsForm"
                    Dim myChild As SetupTaxGroupsForm = CType(Me.ActiveMdiChild, SetupTaxGroupsForm)
                    myChild.RefreshForm()
                Case "SetupTaxGroupForm"
                    Dim myChild As SetupTaxGroupForm = CType(Me.ActiveMdiChild, SetupTaxGroupForm)
                    myChild.RefreshForm()
                Case "SetupProjectsForm"
                    Dim myChild As SetupProjectsForm = CType(Me.ActiveMdiChild, SetupProjectsForm)
                    myChild.RefreshForm()
                Case "SetupProjectForm"
                    Dim myChild As SetupProjectForm = CType(Me.ActiveMdiChild, SetupProjectForm)
                    myChild.RefreshForm()
                Case "SetupClassesForm"
                    Dim myChild As SetupClassesForm = CType(Me.ActiveMdiChild, SetupClassesForm)
                    myChild.RefreshForm()
                Case "SetupClassForm"
                    Dim myChild As SetupClassForm = CType(Me.ActiveMdiChild, SetupClassForm)
                    myChild.RefreshForm()
                Case "SetupCustomerMessagesForm"
                    Dim myChild As SetupCustomerMessagesForm = CType(Me.ActiveMdiChild, SetupCustomerMessagesForm)
                    myChild.RefreshForm()
                Case "SetupCustomerMessageForm"
                    Dim myChild As SetupCustomerMessageForm = CType(Me.ActiveMdiChild, SetupCustomerMessageForm)
                    myChild.RefreshForm()
                Case "SetupPaymentMethodsForm"
                    Dim myChild As SetupPaymentMethodsForm = CType(Me.ActiveMdiChild, SetupPaymentMethodsForm)
                    myChild.RefreshForm()
                Case "SetupPaymentMethodForm"
                    Dim myChild As SetupPaymentMethodForm = CType(Me.ActiveMdiChild, SetupPaymentMethodForm)
                    myChild.RefreshForm()
                Case "SetupShippingMethodsForm"
                    Dim myChild As SetupShippingMethodsForm = CType(Me.ActiveMdiChild, SetupShippingMethodsForm)
                    myChild.RefreshForm()
                Case "SetupShippingMethodForm"
                    Dim myChild As SetupShippingMethodForm = CType(Me.ActiveMdiChild, SetupShippingMethodForm)
                    myChild.RefreshForm()
                Case "SetupMemorizedTransactionsForm"
                    Dim myChild As SetupMemorizedTransactionsForm = CType(Me.ActiveMdiChild, SetupMemorizedTransactionsForm)
                    myChild.RefreshForm()
                Case "SetupMemorizedTransactionForm"
                    Dim myChild As SetupMemorizedTransactionForm = CType(Me.ActiveMdiChild, SetupMemorizedTransactionForm)
                    myChild.RefreshForm()
                Case "SetupTimeTracksForm"
                    Dim myChild As SetupTimeTracksForm = CType(Me.ActiveMdiChild, SetupTimeTracksForm)
                    myChild.RefreshForm()
                Case "SetupTimeTrackForm"
                    Dim myChild As SetupTimeTrackForm = CType(Me.ActiveMdiChild, SetupTimeTrackForm)
                    myChild.RefreshForm()

                ' General ledger forms start here. Unlike the ledger-account branches above, each
                ' Case string is identical to its cast type's name, which is the Name the Windows
                ' Forms designer gives a form by default.
                Case "GLJournalEntriesForm"
                    Dim myChild As GLJournalEntriesForm = CType(Me.ActiveMdiChild, GLJournalEntriesForm)
                    myChild.RefreshForm()
                Case "GLJournalEntryForm"
                    Dim myChild As GLJournalEntryForm = CType(Me.ActiveMdiChild, GLJournalEntryForm)
                    myChild.RefreshForm()
                Case "GLTransfersForm"
                    Dim myChild As GLTransfersForm = CType(Me.ActiveMdiChild, GLTransfersForm)
                    myChild.RefreshForm()
                Case "GLTransferForm"
                    Dim myChild As GLTransferForm = CType(Me.ActiveMdiChild, GLTransferForm)
                    myChild.RefreshForm()
                Case "GLAdjustmentsForm"
                    Dim myChild As GLAdjustmentsForm = CType(Me.ActiveMdiChild, GLAdjustmentsForm)
                    myChild.RefreshForm()
                Case "GLAdjustmentForm"
                    Dim myChild As GLAdjustmentForm = CType(Me.ActiveMdiChild, GLAdjustmentForm)
                    myChild.RefreshForm()
                Case "GLOpeningBalancesForm"
                    Dim myChild As GLOpeningBalancesForm = CType(Me.ActiveMdiChild, GLOpeningBalancesForm)
                    myChild.RefreshForm()
                ' This string must match the form's Name letter for letter, including its
                ' spelling. The cast type uses the same spelling, so changing one without the
                ' other sends the form into the skipped path or the throwing cast.
                Case "GLBankReconcilationForm"
                    Dim myChild As GLBankReconcilationForm = CType(Me.ActiveMdiChild, GLBankReconcilationForm)
                    myChild.RefreshForm()
                Case "GLAccountRegisterForm"
                    Dim myChild As GLAccountRegisterForm = CType(Me.ActiveMdiChild, GLAccountRegisterForm)
                    myChild.RefreshForm()

                ' Receivables forms follow. As elsewhere, a form reached only through these
                ' strings must keep its Name and type in step with its branch, or Refresh does
                ' nothing for it.
                Case "AROrdersForm"
                    Dim myChild As AROrdersForm = CType(Me.ActiveMdiChild, AROrdersForm)
                    myChild.RefreshForm()
                Case "AROrderForm"
                    Dim myChild As AROrderForm = CType(Me.ActiveMdiChild, AROrderForm)
                    myChild.RefreshForm()
                Case "ARInvoicesForm"
                    Dim myChild As ARInvoicesForm = CType(Me.ActiveMdiChild, ARInvoicesForm)
                    myChild.RefreshForm()
                Case "ARInvoiceForm"
                    Dim myChild As ARInvoiceForm = CType(Me.ActiveMdiChild, ARInvoiceForm)
                    myChild.RefreshForm()
                Case "ARCreditsForm"
                    Dim myChild As ARCreditsForm = CType(Me.ActiveMdiChild, ARCreditsForm)
                    myChild.RefreshForm()
                Case "ARCreditForm"
                    Dim myChild As ARCreditForm = CType(Me.ActiveMdiChild, ARCreditForm)
                    myChild.RefreshForm()
                Case "ARPaymentsForm"
                    Dim myChild As ARPaymentsForm = CType(Me.ActiveMdiChild, ARPaymentsForm)
                    myChild.RefreshForm()
                Case "ARPaymentForm"
                    Dim myChild As ARPaymentForm = CType(Me.ActiveMdiChild, ARPaymentForm)
                    myChild.RefreshForm()
                ' The order-processing forms below are single entries with no plural or singular
                ' partner, but they are dispatched the same way. Select Case stops at the first
                ' matching string, so the order of the cases has no effect as long as no string
                ' appears twice.
                Case "ARBilledNotShippedForm"
                    Dim myChild As ARBilledNotShippedForm = CType(Me.ActiveMdiChild, ARBilledNotShippedForm)
                    myChild.RefreshForm()
                Case "ARShippedNotInvoicedForm"
                    Dim myChild As ARShippedNotInvoicedForm = CType(Me.ActiveMdiChild, ARShippedNotInvoicedForm)
                    myChild.RefreshForm()
                Case "ARInvoiceShippedOrdersForm"
                    Dim myChild As ARInvoiceShippedOrdersForm = CType(Me.ActiveMdiChild, ARInvoiceShippedOrdersForm)
                    myChild.RefreshForm()
                Case "ARBillingReportForm"
                    Dim myChild As ARBillingReportForm = CType(Me.ActiveMdiChild, ARBillingReportForm)
                    myChild.RefreshForm()
                Case "ARBackordersForm"
                    Dim myChild As ARBackordersForm = CType(Me.ActiveMdiChild, ARBackordersForm)
                    myChild.RefreshForm()
                Case "ARPickOrdersForm"
                    Dim myChild As ARPickOrdersForm = CType(Me.ActiveMdiChild, ARPickOrdersForm)
                    myChild.RefreshForm()
                Case "ARShipOrdersForm"
                    Dim myChild As ARShipOrdersForm = CType(Me.ActiveMdiChild, ARShipOrdersForm)
                    myChild.RefreshForm()
                Case "ARBillOrdersForm"
                    Dim myChild As ARBillOrdersForm = CType(Me.ActiveMdiChild, ARBillOrdersForm)
                    myChild.RefreshForm()

                ' Payables forms use the same Name-plus-cast pattern. APCheckCreateForm and the
                ' printing and multi-payee forms near the end have no paired counterpart, and each
                ' is refreshed only when it is itself the active child.
                Case "APPurchaseOrdersForm"
                    Dim myChild As APPurchaseOrdersForm = CType(Me.ActiveMdiChild, APPurchaseOrdersForm)
                    myChild.RefreshForm()
                Case "APPurchaseOrderForm"
                    Dim myChild As APPurchaseOrderForm = CType(Me.ActiveMdiChild, APPurchaseOrderForm)
                    myChild.RefreshForm()
                Case "APReceivePurchaseOrdersForm"
                    Dim myChild As APReceivePurchaseOrdersForm = CType(Me.ActiveMdiChild, APReceivePurchaseOrdersForm)
                    myChild.RefreshForm()
                Case "APReceivePurchaseOrderForm"
                    Dim myChild As APReceivePurchaseOrderForm = CType(Me.ActiveMdiChild, APReceivePurchaseOrderForm)
                    myChild.RefreshForm()
                Case "APVouchersForm"
                    Dim myChild As APVouchersForm = CType(Me.ActiveMdiChild, APVouchersForm)
                    myChild.RefreshForm()
                Case "APVoucherForm"
                    Dim myChild As APVoucherForm = CType(Me.ActiveMdiChild, APVoucherForm)
                    myChild.RefreshForm()
                Case "APChecksForm"
                    Dim myChild As APChecksForm = CType(Me.ActiveMdiChild, APChecksForm)
                    myChild.RefreshForm()
                Case "APCheckForm"
                    Dim myChild As APCheckForm = CType(Me.ActiveMdiChild, APCheckForm)
                    myChild.RefreshForm()
                Case "APCheckCreateForm"
                    Dim myChild As APCheckCreateForm = CType(Me.ActiveMdiChild, APCheckCreateForm)
                    myChild.RefreshForm()
                Case "APBillPaymentsForm"
                    Dim myChild As APBillPaymentsForm = CType(Me.ActiveMdiChild, APBillPaymentsForm)
                    myChild.RefreshForm()
                Case "APBillPaymentForm"
                    Dim myChild As APBillPaymentForm = CType(Me.ActiveMdiChild, APBillPaymentForm)
                    myChild.RefreshForm()
                Case "APPrintChecksForm"
                    Dim myChild As APPrintChecksForm = CType(Me.ActiveMdiChild, APPrintChecksForm)
                    myChild.RefreshForm()
                Case "APPayMultipleVendorsForm"
                    Dim myChild As APPayMultipleVendorsForm = CType(Me.ActiveMdiChild, APPayMultipleVendorsForm)
                    myChild.RefreshForm()
                Case "APPayEmployeesForm"
                    Dim myChild As APPayEmployeesForm = CType(Me.ActiveMdiChild, APPayEmployeesForm)
                    myChild.RefreshForm()

                ' The reports window is the last branch. Once RefreshForm returns, control leaves
                ' the Select and the handler ends. Any exception raised inside a child's
                ' RefreshForm is not caught here and travels back out through this click event.
                Case "ReportsForm"
                    Dim myChild As ReportsForm = CType(Me.ActiveMdiChild, ReportsForm)
                    myChild.RefreshForm()

            End Select
        End If
    End Sub

#End Region

#End Region


End Class
