' Sends the shared Remove and Receive commands of this MDI parent to whichever child window is
' active, and resets the toolbar when no child is active. Dispatch goes by the child's Name
' string: each recognised name is cast to its form type, and that form's own method is called, so
' the child decides what is removed and how. Receive works only from the purchase-order receiving
' list, where it opens a new child window for the selected row's order. On load, and whenever
' activation leaves no active child, Common.ToolBar is called with all nine flags set to False.
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' One handler serves both the toolbar button and the menu item, so both run the same path and
    ''' stay in step.
    ''' </summary>
    Private Sub RemoveToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveToolStripButton.Click, RemoveToolStripMenuItem.Click
        ' With no active child there is nothing to act on, and reading Name would throw a
        ' NullReferenceException.
        If Me.ActiveMdiChild IsNot Nothing Then
            ' Matching is on the Form.Name property, not the runtime type. A Name that is not
            ' listed is ignored without any message. A listed Name on a form of another type makes
            ' the CType throw InvalidCastException. A new removable form needs its own case here.
            ' For example, an active child named "ARInvoiceForm" is cast to ARInvoiceForm, and its
            ' RemoveInvoice runs.
            Select Case Me.ActiveMdiChild.Name
                ' This case string differs from the class it casts to, so the match depends on the
                ' form's Name property being set to this text rather than to its class name.
                Case "LedgerAccountsForm"
                    ' Cases come in list and single-record pairs that call the same-named method.
                    ' Which record each form removes is left to that form.
                    Dim activeForm As GLAccountsForm = CType(Me.ActiveMdiChild, GLAccountsForm)
                    activeForm.RemoveAccount()
                ' This pairs with the case above: the Name text again differs from the
                ' GLAccountForm class it is cast to.
                Case "LedgerAccountForm"
                    Dim activeForm As GLAccountForm = CType(Me.ActiveMdiChild, GLAccountForm)
                    activeForm.RemoveAccount()
                Case "SetupUsersForm"
                    Dim activeForm As SetupUsersForm = CType(Me.ActiveMdiChild, SetupUsersForm)
                    activeForm.RemoveUser()
                Case "SetupUserForm"
                    Dim activeForm As SetupUserForm = CType(Me.ActiveMdiChild, SetupUserForm)
                    activeForm.RemoveUser()
                Case "SetupCustomerTypesForm"
                    Dim activeForm As SetupCustomerTypesForm = CType(Me.ActiveMdiChild, SetupCustomerTypesForm)
                    activeForm.RemoveCustomerType()
                Case "SetupCustomerTypeForm"
                    Dim activeForm As SetupCustomerTypeForm = CType(Me.ActiveMdiChild, SetupCustomerTypeForm)
                    activeForm.RemoveCustomerType()
                Case "SetupCustomersForm"
                    Dim activeForm As SetupCustomersForm = CType(Me.ActiveMdiChild, SetupCustomersForm)
                    activeForm.RemoveCustomer()
                Case "SetupCustomerForm"
                    Dim activeForm As SetupCustomerForm = CType(Me.ActiveMdiChild, SetupCustomerForm)
                    activeForm.RemoveCustomer()
                Case "SetupVendorTypesForm"
                    Dim activeForm As SetupVendorTypesForm = CType(Me.ActiveMdiChild, SetupVendorTypesForm)
                    activeForm.RemoveVendorType()
                Case "SetupVendorTypeForm"
                    Dim activeForm As SetupVendorTypeForm = CType(Me.ActiveMdiChild, SetupVendorTypeForm)
                    activeForm.RemoveVendorType()
                Case "SetupVendorsForm"
                    Dim activeForm As SetupVendorsForm = CType(Me.ActiveMdiChild, SetupVendorsForm)
                    activeForm.RemoveVendor()
                Case "SetupVendorForm"
                    Dim activeForm As SetupVendorForm = CType(Me.ActiveMdiChild, SetupVendorForm)
                    activeForm.RemoveVendor()
                Case "SetupFamiliesForm"
                    Dim activeForm As SetupFamiliesForm = CType(Me.ActiveMdiChild, SetupFamiliesForm)
                    activeForm.RemoveFamily()
                Case "SetupFamilyForm"
                    Dim activeForm As SetupFamilyForm = CType(Me.ActiveMdiChild, SetupFamilyForm)
                    activeForm.RemoveFamily()
                Case "SetupCategoriesForm"
                    Dim activeForm As SetupCategoriesForm = CType(Me.ActiveMdiChild, SetupCategoriesForm)
                    activeForm.RemoveCategory()
                Case "SetupCategoryForm"
                    Dim activeForm As SetupCategoryForm = CType(Me.ActiveMdiChild, SetupCategoryForm)
                    activeForm.RemoveCategory()
                Case "SetupItemsForm"
                    Dim activeForm As SetupItemsForm = CType(Me.ActiveMdiChild, SetupItemsForm)
                    activeForm.RemoveItem()
                Case "SetupItemForm"
                    Dim activeForm As SetupItemForm = CType(Me.ActiveMdiChild, SetupItemForm)
                    activeForm.RemoveItem()
                Case "SetupEmployeesForm"
                    Dim activeForm As SetupEmployeesForm = CType(Me.ActiveMdiChild, SetupEmployeesForm)
                    activeForm.RemoveEmployee()
                Case "SetupEmployeeForm"
                    Dim activeForm As SetupEmployeeForm = CType(Me.ActiveMdiChild, SetupEmployeeForm)
                    activeForm.RemoveEmployee()
                Case "SetupTermsForm"
                    Dim activeForm As SetupTermsForm = CType(Me.ActiveMdiChild, SetupTermsForm)
                    activeForm.RemoveTerm()
                Case "SetupTermForm"
                    Dim activeForm As SetupTermForm = CType(Me.ActiveMdiChild, SetupTermForm)
                    activeForm.RemoveTerm()
                Case "SetupNonStocksForm"
                    Dim activeForm As SetupNonStocksForm = CType(Me.ActiveMdiChild, SetupNonStocksForm)
                    activeForm.RemoveNonStock()
                Case "SetupNonStockForm"
                    Dim activeForm As SetupNonStockForm = CType(Me.ActiveMdiChild, SetupNonStockForm)
                    activeForm.RemoveNonStock()
                Case "SetupServicesForm"
                    Dim activeForm As SetupServicesForm = CType(Me.ActiveMdiChild, SetupServicesForm)
                    activeForm.RemoveService()
                Case "SetupServiceForm"
                    Dim activeForm As SetupServiceForm = CType(Me.ActiveMdiChild, SetupServiceForm)
                    activeForm.RemoveService()
                Case "SetupTaxesForm"
                    Dim activeForm As SetupTaxesForm = CType(Me.ActiveMdiChild, SetupTaxesForm)
                    activeForm.RemoveTax()
                Case "SetupTaxForm"
                    Dim activeForm As SetupTaxForm = CType(Me.ActiveMdiChild, SetupTaxForm)
                    activeForm.RemoveTax()
                Case "SetupTaxGroupsForm"
                    Dim activeForm As SetupTaxGroupsForm = CType(Me.ActiveMdiChild, SetupTaxGroupsForm)
                    activeForm.RemoveTaxGroup()
                Case "SetupTaxGroupForm"
                    Dim activeForm As SetupTaxGroupForm = CType(Me.ActiveMdiChild, SetupTaxGroupForm)
                    activeForm.RemoveTaxGroup()
                Case "SetupProjectsForm"
                    Dim activeForm As SetupProjectsForm = CType(Me.ActiveMdiChild, SetupProjectsForm)
                    activeForm.RemoveProject()
                Case "SetupProjectForm"
                    Dim activeForm As SetupProjectForm = CType(Me.ActiveMdiChild, SetupProjectForm)
                    activeForm.RemoveProject()
                Case "SetupClassesForm"
                    Dim activeForm As SetupClassesForm = CType(Me.ActiveMdiChild, SetupClassesForm)
                    activeForm.RemoveClass()
                Case "SetupClassForm"
                    Dim activeForm As SetupClassForm = CType(Me.ActiveMdiChild, SetupClassForm)
                    activeForm.RemoveClass()
                Case "SetupCustomerMessagesForm"
                    Dim activeForm As SetupCustomerMessagesForm = CType(Me.ActiveMdiChild, SetupCustomerMessagesForm)
                    activeForm.RemoveCustomerMessage()
                Case "SetupCustomerMessageForm"
                    Dim activeForm As SetupCustomerMessageForm = CType(Me.ActiveMdiChild, SetupCustomerMessageForm)
                    activeForm.RemoveCustomerMessage()
                Case "SetupPaymentMethodsForm"
                    Dim activeForm As SetupPaymentMethodsForm = CType(Me.ActiveMdiChild, SetupPaymentMethodsForm)
                    activeForm.RemovePaymentMethod()
                Case "SetupPaymentMethodForm"
                    Dim activeForm As SetupPaymentMethodForm = CType(Me.ActiveMdiChild, SetupPaymentMethodForm)
                    activeForm.RemovePaymentMethod()
                Case "SetupShippingMethodsForm"
                    Dim activeForm As SetupShippingMethodsForm = CType(Me.ActiveMdiChild, SetupShippingMethodsForm)
                    activeForm.RemoveShippingMethod()
                Case "SetupShippingMethodForm"
                    Dim activeForm As SetupShippingMethodForm = CType(Me.ActiveMdiChild, SetupShippingMethodForm)
                    activeForm.RemoveShippingMethod()
                Case "SetupMemorizedTransactionsForm"
                    Dim activeForm As SetupMemorizedTransactionsForm = CType(Me.ActiveMdiChild, SetupMemorizedTransactionsForm)
                    activeForm.RemoveMemorizedTransaction()
                Case "SetupMemorizedTransactionForm"
                    Dim activeForm As SetupMemorizedTransactionForm = CType(Me.ActiveMdiChild, SetupMemorizedTransactionForm)
                    activeForm.RemoveMemorizedTransaction()
                Case "SetupTimeTracksForm"
                    Dim activeForm As SetupTimeTracksForm = CType(Me.ActiveMdiChild, SetupTimeTracksForm)
                    activeForm.RemoveTimeTrack()
                Case "SetupTimeTrackForm"
                    Dim activeForm As SetupTimeTrackForm = CType(Me.ActiveMdiChild, SetupTimeTrackForm)
                    activeForm.RemoveTimeTrack()
                ' The GL, AR and AP cases below keep the same list/single pairing as the setup
                ' cases above.
                Case "GLJournalEntriesForm"
                    Dim activeForm As GLJournalEntriesForm = CType(Me.ActiveMdiChild, GLJournalEntriesForm)
                    activeForm.RemoveJournalEntry()
                Case "GLJournalEntryForm"
                    Dim activeForm As GLJournalEntryForm = CType(Me.ActiveMdiChild, GLJournalEntryForm)
                    activeForm.RemoveJournalEntry()
                Case "GLTransfersForm"
                    Dim activeForm As GLTransfersForm = CType(Me.ActiveMdiChild, GLTransfersForm)
                    activeForm.RemoveTransfer()
                Case "GLTransferForm"
                    Dim activeForm As GLTransferForm = CType(Me.ActiveMdiChild, GLTransferForm)
                    activeForm.RemoveTransfer()
                Case "GLAdjustmentsForm"
                    Dim activeForm As GLAdjustmentsForm = CType(Me.ActiveMdiChild, GLAdjustmentsForm)
                    activeForm.RemoveAdjustment()
                Case "GLAdjustmentForm"
                    Dim activeForm As GLAdjustmentForm = CType(Me.ActiveMdiChild, GLAdjustmentForm)
                    activeForm.RemoveAdjustment()
                Case "AROrdersForm"
                    Dim activeForm As AROrdersForm = CType(Me.ActiveMdiChild, AROrdersForm)
                    activeForm.RemoveOrder()
                Case "AROrderForm"
                    Dim activeForm As AROrderForm = CType(Me.ActiveMdiChild, AROrderForm)
                    activeForm.RemoveOrder()
                Case "ARInvoicesForm"
                    Dim activeForm As ARInvoicesForm = CType(Me.ActiveMdiChild, ARInvoicesForm)
                    activeForm.RemoveInvoice()
                Case "ARInvoiceForm"
                    Dim activeForm As ARInvoiceForm = CType(Me.ActiveMdiChild, ARInvoiceForm)
                    activeForm.RemoveInvoice()
                Case "ARCreditsForm"
                    Dim activeForm As ARCreditsForm = CType(Me.ActiveMdiChild, ARCreditsForm)
                    activeForm.RemoveCredit()
                Case "ARCreditForm"
                    Dim activeForm As ARCreditForm = CType(Me.ActiveMdiChild, ARCreditForm)
                    activeForm.RemoveCredit()
                Case "ARPaymentsForm"
                    Dim activeForm As ARPaymentsForm = CType(Me.ActiveMdiChild, ARPaymentsForm)
                    activeForm.RemovePayment()
                Case "ARPaymentForm"
                    Dim activeForm As ARPaymentForm = CType(Me.ActiveMdiChild, ARPaymentForm)
                    activeForm.RemovePayment()
                ' Purchase-order list and detail forms are listed separately from the receiving
                ' forms below, even though all four call a method of the same name.
                Case "APPurchaseOrdersForm"
                    Dim activeForm As APPurchaseOrdersForm = CType(Me.ActiveMdiChild, APPurchaseOrdersForm)
                    activeForm.RemovePurchaseOrder()
                Case "APPurchaseOrderForm"
                    Dim activeForm As APPurchaseOrderForm = CType(Me.ActiveMdiChild, APPurchaseOrderForm)
                    activeForm.RemovePurchaseOrder()
                ' The receiving forms also expose RemovePurchaseOrder, so Remove on a receiving
                ' window calls that form's own version and not the purchase-order form's.
                Case "APReceivePurchaseOrdersForm"
                    Dim activeForm As APReceivePurchaseOrdersForm = CType(Me.ActiveMdiChild, APReceivePurchaseOrdersForm)
                    activeForm.RemovePurchaseOrder()
                Case "APReceivePurchaseOrderForm"
                    Dim activeForm As APReceivePurchaseOrderForm = CType(Me.ActiveMdiChild, APReceivePurchaseOrderForm)
                    activeForm.RemovePurchaseOrder()
                ' APVouchersForm and APVoucherForm are the last entries; any other active child
                ' passes through the Select without effect.
                Case "APVouchersForm"
                    Dim activeForm As APVouchersForm = CType(Me.ActiveMdiChild, APVouchersForm)
                    activeForm.RemoveVoucher()
                Case "APVoucherForm"
                    Dim activeForm As APVoucherForm = CType(Me.ActiveMdiChild, APVoucherForm)
                    activeForm.RemoveVoucher()
            End Select
        End If
    End Sub

    ''' <summary>
    ''' MdiChildActivate also fires when the last child closes, and ActiveMdiChild is then Nothing.
    ''' This handler changes the toolbar only in that case and leaves it alone when a child becomes
    ''' active.
    ''' </summary>
    Private Sub MainForm_MdiChildActivate(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.MdiChildActivate
        If (Me.ActiveMdiChild Is Nothing) Then
            ' All nine flags are False, the same call as in Load, so the toolbar looks the same at
            ' startup as after the last child closes.
            Common.ToolBar(Me, False, False, False, False, False, False, False, False, False)
        End If
    End Sub

    ''' <summary>
    ''' At startup no child has been opened yet, so the toolbar starts in the same all-False state
    ''' that MdiChildActivate restores.
    ''' </summary>
    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The guard matches MdiChildActivate, so a child already active at Load time would leave
        ' the toolbar untouched.
        If (Me.ActiveMdiChild Is Nothing) Then
            Common.ToolBar(Me, False, False, False, False, False, False, False, False, False)
        End If
    End Sub

    ''' <summary>
    ''' Like Remove, this handler serves both a button and a menu item. Only the receiving list form
    ''' is handled, so Receive from any other child, including the single receiving form, does
    ''' nothing.
    ''' </summary>
    Private Sub ReceiveToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReceiveToolStripButton.Click, ReceiveToolStripMenuItem.Click
        ' The guard stops a NullReferenceException on Name when no child is open.
        If Me.ActiveMdiChild IsNot Nothing Then
            ' Dispatch is again by Name, so the receiving list must keep this exact Name for
            ' Receive to work.
            Select Case Me.ActiveMdiChild.Name
                Case "APReceivePurchaseOrdersForm"
                    Dim listForm As New APReceivePurchaseOrdersForm
                    ' The cast gives access to the list's PurchaseOrdersDataGridView. If this Name
                    ' ever belonged to a form of another type, the cast would throw
                    ' InvalidCastException.
                    listForm = CType(Me.ActiveMdiChild, APReceivePurchaseOrdersForm)
                    ' With no selected row there is no order to receive.
                    If listForm.PurchaseOrdersDataGridView.SelectedRows.Count = 0 Then Exit Sub
                    ' A new detail form is created on each click, so receiving the same row twice
                    ' opens two windows.
                    Dim detailForm As New APReceivePurchaseOrderForm
                    ' Setting MdiParent before Show makes the form open inside this window as a
                    ' child. Once it is shown, it becomes the active child, and MdiChildActivate
                    ' then finds a non-null ActiveMdiChild and leaves the toolbar alone.
                    detailForm.MdiParent = Me
                    ' The order key is read from the first cell of the selected row. It is assigned
                    ' before Show so it is already set when the form's Load event runs.
                    detailForm.purchaseOrder = CStr(listForm.PurchaseOrdersDataGridView.SelectedRows(0).Cells(0).Value)
                    ' Show is non-modal, so the handler returns at once and the list stays open
                    ' behind the new form. If the selected row's first cell holds DBNull, CStr
                    ' throws on the line above before Show is reached, and no form appears.
                    detailForm.Show()
            End Select
        End If
    End Sub
End Class
