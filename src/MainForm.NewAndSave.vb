' Handles the shared Save and New commands of this MDI parent, each wired to both a toolbar button
' and a menu item. Both handlers look at the active MDI child and choose an action by comparing
' that child's Name string, not its type. Save first moves the focus out of the child's active
' field and back, so a pending edit is validated. It then casts the child to its form class and
' calls that form's Save method. New treats the active child as a list window and opens a fresh
' single-record form for it as another MDI child of this form; neither handler keeps any state
' between clicks.
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Save goes to whichever child is active at the moment of the click. With no active child, or
    ''' a child whose Name matches none of the cases, the click does nothing. Because the Select
    ''' Case has no Case Else, a new child form can only be saved from the toolbar or menu once a
    ''' case for it is written here.
    ''' </summary>
    Private Sub SaveToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripButton.Click, SaveToolStripMenuItem.Click
        If Not Me.ActiveMdiChild Is Nothing Then
            ' A binding takes a typed value when its field is validated, as the focus leaves it, and
            ' a click here moves no focus. So the focus leaves the child's active field for the tree
            ' and comes back, as Tab would, and the value being edited reaches the record first. A
            ' field that refuses its value keeps the focus. (Mono does not implement Form.Validate.)
            Dim field As Control = Me.ActiveMdiChild.ActiveControl
            ' AndAlso stops at a null active control, so a child with no focused field goes
            ' straight to the save. If the tree cannot take the focus, Focus returns False and the
            ' field is not refocused, so the save runs with the record as it stands.
            If field IsNot Nothing AndAlso MainTreeView.Focus() Then field.Focus()
            ' The match is on the Name property of the child instance. A child whose Name differs
            ' from every string here falls through unsaved. A Name that matches while the instance
            ' is of another class makes CType throw InvalidCastException.
            Select Case Me.ActiveMdiChild.Name
                Case "SetupCompanyForm"
                    CType(Me.ActiveMdiChild, SetupCompanyForm).Save()
                Case "LedgerAccountForm"
                    ' The child named LedgerAccountForm is an instance of GLAccountForm. The
                    ' string and the class name differ, and New opens this same class from the
                    ' LedgerAccountsForm list.
                    CType(Me.ActiveMdiChild, GLAccountForm).Save()
                Case "SetupUserForm"
                    CType(Me.ActiveMdiChild, SetupUserForm).Save()
                Case "SetupCustomerTypeForm"
                    CType(Me.ActiveMdiChild, SetupCustomerTypeForm).Save()
                Case "SetupCustomerForm"
                    CType(Me.ActiveMdiChild, SetupCustomerForm).Save()
                Case "SetupVendorTypeForm"
                    CType(Me.ActiveMdiChild, SetupVendorTypeForm).Save()
                Case "SetupVendorForm"
                    CType(Me.ActiveMdiChild, SetupVendorForm).Save()
                Case "SetupFamilyForm"
                    CType(Me.ActiveMdiChild, SetupFamilyForm).Save()
                Case "SetupCategoryForm"
                    CType(Me.ActiveMdiChild, SetupCategoryForm).Save()
                Case "SetupItemForm"
                    CType(Me.ActiveMdiChild, SetupItemForm).Save()
                Case "SetupEmployeeForm"
                    CType(Me.ActiveMdiChild, SetupEmployeeForm).Save()
                Case "SetupTermForm"
                    CType(Me.ActiveMdiChild, SetupTermForm).Save()
                Case "SetupNonStockForm"
                    CType(Me.ActiveMdiChild, SetupNonStockForm).Save()
                Case "SetupServiceForm"
                    CType(Me.ActiveMdiChild, SetupServiceForm).Save()
                Case "SetupTaxForm"
                    CType(Me.ActiveMdiChild, SetupTaxForm).Save()
                Case "SetupTaxGroupForm"
                    CType(Me.ActiveMdiChild, SetupTaxGroupForm).Save()
                Case "SetupProjectForm"
                    CType(Me.ActiveMdiChild, SetupProjectForm).Save()
                Case "SetupClassForm"
                    CType(Me.ActiveMdiChild, SetupClassForm).Save()
                Case "SetupCustomerMessageForm"
                    CType(Me.ActiveMdiChild, SetupCustomerMessageForm).Save()
                Case "SetupPaymentMethodForm"
                    CType(Me.ActiveMdiChild, SetupPaymentMethodForm).Save()
                Case "SetupShippingMethodForm"
                    CType(Me.ActiveMdiChild, SetupShippingMethodForm).Save()
                Case "SetupMemorizedTransactionForm"
                    CType(Me.ActiveMdiChild, SetupMemorizedTransactionForm).Save()
                Case "SetupTimeTrackForm"
                    CType(Me.ActiveMdiChild, SetupTimeTrackForm).Save()
                ' GLOpeningBalancesForm and GLBankReconcilationForm are saved here, but the New
                ' handler has no case that opens them.
                Case "GLJournalEntryForm"
                    CType(Me.ActiveMdiChild, GLJournalEntryForm).Save()
                Case "GLTransferForm"
                    CType(Me.ActiveMdiChild, GLTransferForm).Save()
                Case "GLAdjustmentForm"
                    CType(Me.ActiveMdiChild, GLAdjustmentForm).Save()
                Case "GLOpeningBalancesForm"
                    CType(Me.ActiveMdiChild, GLOpeningBalancesForm).Save()
                Case "GLBankReconcilationForm"
                    CType(Me.ActiveMdiChild, GLBankReconcilationForm).Save()
                Case "AROrderForm"
                    CType(Me.ActiveMdiChild, AROrderForm).Save()
                Case "ARInvoiceForm"
                    CType(Me.ActiveMdiChild, ARInvoiceForm).Save()
                Case "ARCreditForm"
                    CType(Me.ActiveMdiChild, ARCreditForm).Save()
                Case "ARPaymentForm"
                    CType(Me.ActiveMdiChild, ARPaymentForm).Save()
                ' The pick, ship and bill order forms likewise appear only in this Save dispatch
                ' and have no New counterpart below.
                Case "ARPickOrdersForm"
                    CType(Me.ActiveMdiChild, ARPickOrdersForm).Save()
                Case "ARShipOrdersForm"
                    CType(Me.ActiveMdiChild, ARShipOrdersForm).Save()
                Case "ARBillOrdersForm"
                    CType(Me.ActiveMdiChild, ARBillOrdersForm).Save()
                Case "APPurchaseOrderForm"
                    CType(Me.ActiveMdiChild, APPurchaseOrderForm).Save()
                ' APReceivePurchaseOrderForm, APPayMultipleVendorsForm and APPayEmployeesForm are
                ' saved here, but no list name in New leads to them.
                Case "APReceivePurchaseOrderForm"
                    CType(Me.ActiveMdiChild, APReceivePurchaseOrderForm).Save()
                Case "APVoucherForm"
                    CType(Me.ActiveMdiChild, APVoucherForm).Save()
                Case "APCheckCreateForm"
                    CType(Me.ActiveMdiChild, APCheckCreateForm).Save()
                Case "APBillPaymentForm"
                    CType(Me.ActiveMdiChild, APBillPaymentForm).Save()
                Case "APPayMultipleVendorsForm"
                    CType(Me.ActiveMdiChild, APPayMultipleVendorsForm).Save()
                Case "APPayEmployeesForm"
                    CType(Me.ActiveMdiChild, APPayEmployeesForm).Save()
            End Select
        End If
    End Sub

    ''' <summary>
    ''' New reads the active child as a list window and opens the matching single-record form. The
    ''' list names are the plural of the record form names, e.g. an active SetupCustomersForm leads
    ''' to a new SetupCustomerForm. With no active child, or a Name not in the cases, nothing opens.
    ''' </summary>
    Private Sub NewToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripButton.Click, NewToolStripMenuItem.Click
        If Not Me.ActiveMdiChild Is Nothing Then
            ' Each click builds a new instance, and nothing checks for a form already open, so two
            ' clicks on the same list give two separate blank record forms. Only list names appear
            ' as cases here, so a New click while a record form is the active child opens nothing.
            Select Case Me.ActiveMdiChild.Name
                ' LedgerAccountsForm opens GLAccountForm, the class that Save reaches through the
                ' child name LedgerAccountForm.
                Case "LedgerAccountsForm"
                    Dim myAccountForm As New GLAccountForm
                    ' Setting MdiParent before Show places the record form inside this window's
                    ' client area as a child, not as a separate top-level window.
                    myAccountForm.MdiParent = Me
                    myAccountForm.Show()
                Case "SetupUsersForm"
                    Dim mySetupUserForm As New SetupUserForm
                    mySetupUserForm.MdiParent = Me
                    mySetupUserForm.Show()
                Case "SetupCustomerTypesForm"
                    Dim mySetupCustomerTypeForm As New SetupCustomerTypeForm
                    mySetupCustomerTypeForm.MdiParent = Me
                    mySetupCustomerTypeForm.Show()
                Case "SetupCustomersForm"
                    Dim mySetupCustomerForm As New SetupCustomerForm
                    mySetupCustomerForm.MdiParent = Me
                    mySetupCustomerForm.Show()
                Case "SetupVendorTypesForm"
                    Dim mySetupVendorTypeForm As New SetupVendorTypeForm
                    mySetupVendorTypeForm.MdiParent = Me
                    mySetupVendorTypeForm.Show()
                Case "SetupVendorsForm"
                    Dim mySetupVendorForm As New SetupVendorForm
                    mySetupVendorForm.MdiParent = Me
                    mySetupVendorForm.Show()
                Case "SetupFamiliesForm"
                    Dim mySetupFamilyForm As New SetupFamilyForm
                    mySetupFamilyForm.MdiParent = Me
                    mySetupFamilyForm.Show()
                Case "SetupCategoriesForm"
                    Dim mySetupCategoryForm As New SetupCategoryForm
                    mySetupCategoryForm.MdiParent = Me
                    mySetupCategoryForm.Show()
                Case "SetupItemsForm"
                    Dim mySetupItemForm As New SetupItemForm
                    mySetupItemForm.MdiParent = Me
                    mySetupItemForm.Show()
                Case "SetupEmployeesForm"
                    Dim mySetupEmployeeForm As New SetupEmployeeForm
                    mySetupEmployeeForm.MdiParent = Me
                    mySetupEmployeeForm.Show()
                Case "SetupTermsForm"
                    Dim mySetupTermForm As New SetupTermForm
                    mySetupTermForm.MdiParent = Me
                    mySetupTermForm.Show()
                Case "SetupNonStocksForm"
                    Dim mySetupNonStockForm As New SetupNonStockForm
                    mySetupNonStockForm.MdiParent = Me
                    mySetupNonStockForm.Show()
                Case "SetupServicesForm"
                    Dim mySetupServiceForm As New SetupServiceForm
                    mySetupServiceForm.MdiParent = Me
                    mySetupServiceForm.Show()
                Case "SetupTaxesForm"
                    Dim mySetupTaxForm As New SetupTaxForm
                    mySetupTaxForm.MdiParent = Me
                    mySetupTaxForm.Show()
                Case "SetupTaxGroupsForm"
                    Dim mySetupTaxGroupForm As New SetupTaxGroupForm
                    mySetupTaxGroupForm.MdiParent = Me
                    mySetupTaxGroupForm.Show()
                Case "SetupProjectsForm"
                    Dim mySetupProjectForm As New SetupProjectForm
                    mySetupProjectForm.MdiParent = Me
                    mySetupProjectForm.Show()
                Case "SetupClassesForm"
                    Dim mySetupClassForm As New SetupClassForm
                    mySetupClassForm.MdiParent = Me
                    mySetupClassForm.Show()
                Case "SetupCustomerMessagesForm"
                    Dim mySetupCustomerMessageForm As New SetupCustomerMessageForm
                    mySetupCustomerMessageForm.MdiParent = Me
                    mySetupCustomerMessageForm.Show()
                Case "SetupPaymentMethodsForm"
                    Dim mySetupPaymentMethodForm As New SetupPaymentMethodForm
                    mySetupPaymentMethodForm.MdiParent = Me
                    mySetupPaymentMethodForm.Show()
                Case "SetupShippingMethodsForm"
                    Dim mySetupShippingMethodForm As New SetupShippingMethodForm
                    mySetupShippingMethodForm.MdiParent = Me
                    mySetupShippingMethodForm.Show()
                Case "SetupMemorizedTransactionsForm"
                    Dim mySetupMemorizedTransactionForm As New SetupMemorizedTransactionForm
                    mySetupMemorizedTransactionForm.MdiParent = Me
                    mySetupMemorizedTransactionForm.Show()
                Case "SetupTimeTracksForm"
                    Dim mySetupTimeTrackForm As New SetupTimeTrackForm
                    mySetupTimeTrackForm.MdiParent = Me
                    mySetupTimeTrackForm.Show()
                ' The GL transaction lists open their entry, transfer and adjustment forms, each
                ' saved later through the matching singular name in the Save handler.
                Case "GLJournalEntriesForm"
                    Dim myGLJournalEntryForm As New GLJournalEntryForm
                    myGLJournalEntryForm.MdiParent = Me
                    myGLJournalEntryForm.Show()
                Case "GLTransfersForm"
                    Dim myGLTransferForm As New GLTransferForm
                    myGLTransferForm.MdiParent = Me
                    myGLTransferForm.Show()
                Case "GLAdjustmentsForm"
                    Dim myGLAdjustmentForm As New GLAdjustmentForm
                    myGLAdjustmentForm.MdiParent = Me
                    myGLAdjustmentForm.Show()
                ' The receivables lists follow the same pattern: each plural list name yields a
                ' blank instance of its singular form.
                Case "AROrdersForm"
                    Dim myAROrderForm As New AROrderForm
                    myAROrderForm.MdiParent = Me
                    myAROrderForm.Show()
                Case "ARInvoicesForm"
                    Dim myARInvoiceForm As New ARInvoiceForm
                    myARInvoiceForm.MdiParent = Me
                    myARInvoiceForm.Show()
                Case "ARCreditsForm"
                    Dim myARCreditForm As New ARCreditForm
                    myARCreditForm.MdiParent = Me
                    myARCreditForm.Show()

                Case "ARPaymentsForm"
                    Dim myARPaymentForm As New ARPaymentForm
                    myARPaymentForm.MdiParent = Me
                    myARPaymentForm.Show()
                ' A purchase order list opens a blank APPurchaseOrderForm. Receiving against an
                ' order uses a different form, which this handler never opens.
                Case "APPurchaseOrdersForm"
                    Dim myAPPurchaseOrderForm As New APPurchaseOrderForm
                    myAPPurchaseOrderForm.MdiParent = Me
                    myAPPurchaseOrderForm.Show()
                Case "APVouchersForm"
                    Dim myAPVoucherForm As New APVoucherForm
                    myAPVoucherForm.MdiParent = Me
                    myAPVoucherForm.Show()
                ' The APChecksForm list opens APCheckCreateForm, whose Save case in the handler
                ' above is APCheckCreateForm.
                Case "APChecksForm"
                    Dim myAPCheckCreateForm As New APCheckCreateForm
                    myAPCheckCreateForm.MdiParent = Me
                    myAPCheckCreateForm.Show()
                Case "APBillPaymentsForm"
                    Dim myAPBillPaymentForm As New APBillPaymentForm
                    myAPBillPaymentForm.MdiParent = Me
                    myAPBillPaymentForm.Show()
                ' Apart from the variable name, this case opens the same APCheckCreateForm class
                ' as APChecksForm, so both lists give the same kind of blank check form.
                Case "APPrintChecksForm"
                    Dim myAPCheckDisburseForm As New APCheckCreateForm
                    myAPCheckDisburseForm.MdiParent = Me
                    myAPCheckDisburseForm.Show()
            End Select
        End If
    End Sub

End Class
