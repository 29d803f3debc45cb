' Routes clicks on the main tree view to the application's windows. Each node's Tag holds a key
' string, and the handler creates the matching form, makes it a child of this MDI window and shows
' it. Setup, GL, AR and AP keys each open their own form class. Every report key opens the same
' ReportsForm and passes the key through its report member. Nothing here keeps track of open
' windows, so no state is shared between clicks. The only order the code needs is that MdiParent,
' and report where used, are set before Show.
Option Explicit On
Imports System.Data.SqlClient
Imports System.Net.Mail

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The TreeView raises this for a mouse click on a node with any mouse button, so a right click
    ''' opens a form just as a left click does. Selecting a node with the keyboard does not raise
    ''' it. Only the Tag of e.Node decides which form opens; the node's text, level and parent play
    ''' no part.
    ''' </summary>
    Private Sub MainTreeView_NodeMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeNodeMouseClickEventArgs) Handles MainTreeView.NodeMouseClick
        ' Tag is typed Object, so each Case compares it with a String through late-bound
        ' comparison. A node whose Tag is Nothing, or a string matching no label, falls through
        ' with no effect, because there is no Case Else. A new tree node therefore needs a Tag
        ' equal to one of these labels, and a new form needs a Case added here.
        Select Case e.Node.Tag

            ' Every Case follows one pattern: create, attach, show. The local variable is not
            ' stored anywhere in this class, so once the Case ends the window is reachable only
            ' through the MDI parent's children.
            Case "SetupCompany"
                ' A new instance is built on every click, so clicking the same node twice opens
                ' two independent windows of the same form rather than bringing the first one
                ' forward.
                Dim frmSetupCompany As New SetupCompanyForm

                ' MdiParent is assigned before Show so the window opens inside this form's client
                ' area. WinForms throws an ArgumentException on this assignment if this form is
                ' not an MDI container.
                frmSetupCompany.MdiParent = Me
                frmSetupCompany.Show()

            ' The Accounts key opens GLAccountsForm rather than a Setup form, even though the
            ' master-data keys around it open Setup forms.
            Case "Accounts"
                Dim frmGLAccounts As New GLAccountsForm

                frmGLAccounts.MdiParent = Me
                frmGLAccounts.Show()

            Case "Users"
                Dim frmSetupUsers As New SetupUsersForm

                frmSetupUsers.MdiParent = Me
                frmSetupUsers.Show()

            Case "CustomerType"
                Dim frmSetupCustomerTypes As New SetupCustomerTypesForm

                frmSetupCustomerTypes.MdiParent = Me
                frmSetupCustomerTypes.Show()

            Case "Customers"
                Dim frmSetupCustomers As New SetupCustomersForm

                frmSetupCustomers.MdiParent = Me
                frmSetupCustomers.Show()

            Case "VendorType"
                Dim frmSetupVendorTypes As New SetupVendorTypesForm

                frmSetupVendorTypes.MdiParent = Me
                frmSetupVendorTypes.Show()

            Case "Vendors"
                Dim frmSetupVendors As New SetupVendorsForm

                frmSetupVendors.MdiParent = Me
                frmSetupVendors.Show()

            Case "Families"
                Dim frmSetupFamilies As New SetupFamiliesForm

                frmSetupFamilies.MdiParent = Me
                frmSetupFamilies.Show()

            Case "Categories"
                Dim frmSetupCategories As New SetupCategoriesForm

                frmSetupCategories.MdiParent = Me
                frmSetupCategories.Show()

            Case "Items"
                Dim frmSetupItems As New SetupItemsForm

                frmSetupItems.MdiParent = Me
                frmSetupItems.Show()

            Case "Employees"
                Dim frmSetupEmployees As New SetupEmployeesForm

                frmSetupEmployees.MdiParent = Me
                frmSetupEmployees.Show()

            Case "Terms"
                Dim frmSetupTerms As New SetupTermsForm

                frmSetupTerms.MdiParent = Me
                frmSetupTerms.Show()

            ' The local names here drop the Setup prefix, but the classes opened are
            ' SetupNonStocksForm and SetupServicesForm, like the rest of this group.
            Case "NonStock"
                Dim frmNonStocks As New SetupNonStocksForm

                frmNonStocks.MdiParent = Me
                frmNonStocks.Show()

            Case "Service"
                Dim frmServices As New SetupServicesForm

                frmServices.MdiParent = Me
                frmServices.Show()

            Case "Taxes"
                Dim frmSetupTaxes As New SetupTaxesForm

                frmSetupTaxes.MdiParent = Me
                frmSetupTaxes.Show()

            ' TaxGroups opens the setup form, while the report on tax groups uses the separate key
            ' TaxGroupsRep further down. The two Tags must stay distinct, because Select Case
            ' takes the first matching label and the report Case would never be reached.
            Case "TaxGroups"
                Dim frmSetupTaxGroups As New SetupTaxGroupsForm

                frmSetupTaxGroups.MdiParent = Me
                frmSetupTaxGroups.Show()

            Case "Projects"
                Dim frmSetupProjects As New SetupProjectsForm

                frmSetupProjects.MdiParent = Me
                frmSetupProjects.Show()

            Case "Classes"
                Dim frmSetupClasses As New SetupClassesForm

                frmSetupClasses.MdiParent = Me
                frmSetupClasses.Show()

            ' The key is Message, singular, while the class is SetupCustomerMessagesForm, so a
            ' node Tag must use this exact short key.
            Case "Message"
                Dim frmSetupCustomerMessages As New SetupCustomerMessagesForm

                frmSetupCustomerMessages.MdiParent = Me
                frmSetupCustomerMessages.Show()

            Case "PayTypes"
                Dim frmSetupPaymentMethods As New SetupPaymentMethodsForm

                frmSetupPaymentMethods.MdiParent = Me
                frmSetupPaymentMethods.Show()

            Case "ShipTypes"
                Dim frmSetupShippingMethods As New SetupShippingMethodsForm

                frmSetupShippingMethods.MdiParent = Me
                frmSetupShippingMethods.Show()

            Case "Memorized"
                Dim frmSetupMemorizedTransactions As New SetupMemorizedTransactionsForm

                frmSetupMemorizedTransactions.MdiParent = Me
                frmSetupMemorizedTransactions.Show()

            Case "TimeTracking"
                Dim frmTimeTrack As New SetupTimeTracksForm

                frmTimeTrack.MdiParent = Me
                frmTimeTrack.Show()

            ' Summary opens GLAccountsSummaryForm. The key carries no GL prefix, so no other
            ' summary node can reuse it without landing here.
            Case "Summary"
                Dim frmGLAccountsSummary As New GLAccountsSummaryForm

                frmGLAccountsSummary.MdiParent = Me
                frmGLAccountsSummary.Show()

            Case "GLEntries"
                Dim frmGLJournalEntries As New GLJournalEntriesForm

                frmGLJournalEntries.MdiParent = Me
                frmGLJournalEntries.Show()

            Case "Transfer"
                Dim frmGLTransfers As New GLTransfersForm

                frmGLTransfers.MdiParent = Me
                frmGLTransfers.Show()

            Case "Adjustments"
                Dim frmGLAdjustments As New GLAdjustmentsForm

                frmGLAdjustments.MdiParent = Me
                frmGLAdjustments.Show()

            Case "OpeningBalances"
                Dim frmGLOpeningBalances As New GLOpeningBalancesForm

                frmGLOpeningBalances.MdiParent = Me
                frmGLOpeningBalances.Show()

            ' The ReconcileStatements key maps to the class GLBankReconcilationForm, spelled as
            ' that class is declared. Renaming the class means changing this line too.
            Case "ReconcileStatements"
                Dim frmGLBankReconciliation As New GLBankReconcilationForm

                frmGLBankReconciliation.MdiParent = Me
                frmGLBankReconciliation.Show()

            Case "FindTransaction"
                Dim frmGLFindTransaction As New GLFindTransactionForm

                frmGLFindTransaction.MdiParent = Me
                frmGLFindTransaction.Show()

            ' The AR keys start here. Each opens its own form class with nothing passed in beyond
            ' MdiParent, so any choice of records happens inside those forms.
            Case "Orders"
                Dim frmAROrder As New AROrdersForm

                frmAROrder.MdiParent = Me
                frmAROrder.Show()

            Case "Invoices"
                Dim frmARInvoice As New ARInvoicesForm

                frmARInvoice.MdiParent = Me
                frmARInvoice.Show()

            Case "Credits"
                Dim frmARCredit As New ARCreditsForm

                frmARCredit.MdiParent = Me
                frmARCredit.Show()

            Case "Payments"
                Dim frmARPayment As New ARPaymentsForm

                frmARPayment.MdiParent = Me
                frmARPayment.Show()

            ' BilledNotShipped, ShippedNotInvoiced and InvoiceShippedOrders are three separate
            ' keys with three separate classes. A Tag must name the exact one, since no key here
            ' is a prefix match for another.
            Case "BilledNotShipped"
                Dim frmARBilledNotShipped As New ARBilledNotShippedForm

                frmARBilledNotShipped.MdiParent = Me
                frmARBilledNotShipped.Show()

            Case "ShippedNotInvoiced"
                Dim frmARShippedNotInvoiced As New ARShippedNotInvoicedForm

                frmARShippedNotInvoiced.MdiParent = Me
                frmARShippedNotInvoiced.Show()

            Case "InvoiceShippedOrders"
                Dim frmARInvoiceShippedOrders As New ARInvoiceShippedOrdersForm

                frmARInvoiceShippedOrders.MdiParent = Me
                frmARInvoiceShippedOrders.Show()

            Case "BillingReport"
                Dim frmARBillingReport As New ARBillingReportForm

                frmARBillingReport.MdiParent = Me
                frmARBillingReport.Show()

            Case "Backorders"
                Dim frmARBackorders As New ARBackordersForm

                frmARBackorders.MdiParent = Me
                frmARBackorders.Show()

            Case "Pick"
                Dim frmARPickOrders As New ARPickOrdersForm

                frmARPickOrders.MdiParent = Me
                frmARPickOrders.Show()

            Case "Ship"
                Dim frmARShipOrders As New ARShipOrdersForm

                frmARShipOrders.MdiParent = Me
                frmARShipOrders.Show()

            Case "BillOrders"
                Dim frmARBillOrders As New ARBillOrdersForm

                frmARBillOrders.MdiParent = Me
                frmARBillOrders.Show()

            ' The AP keys follow the same create, attach, show pattern. Purchases and
            ' ReceivePurchases open two different purchase order forms, not one form in two modes.
            Case "Purchases"
                Dim frmAPPurchases As New APPurchaseOrdersForm

                frmAPPurchases.MdiParent = Me
                frmAPPurchases.Show()

            Case "ReceivePurchases"
                Dim frmAPReceivePurchases As New APReceivePurchaseOrdersForm

                frmAPReceivePurchases.MdiParent = Me
                frmAPReceivePurchases.Show()

            Case "Vouchers"
                Dim frmAPVoucher As New APVouchersForm

                frmAPVoucher.MdiParent = Me
                frmAPVoucher.Show()

            Case "Checks"
                Dim frmAPCheck As New APChecksForm

                frmAPCheck.MdiParent = Me
                frmAPCheck.Show()

            Case "BillPayments"
                Dim frmAPBillPayments As New APBillPaymentsForm

                frmAPBillPayments.MdiParent = Me
                frmAPBillPayments.Show()

            ' PrintChecks opens its own form with no link to the Checks window above. Each click
            ' creates a separate instance regardless of which AP windows are already open.
            Case "PrintChecks"
                Dim frmAPPrintChecks As New APPrintChecksForm

                frmAPPrintChecks.MdiParent = Me
                frmAPPrintChecks.Show()

            Case "PayMultipleVendors"
                Dim frmAPPayMultipleVendors As New APPayMultipleVendorsForm

                frmAPPayMultipleVendors.MdiParent = Me
                frmAPPayMultipleVendors.Show()

            Case "PayEmployees"
                Dim frmAPPayEmployees As New APPayEmployeesForm

                frmAPPayEmployees.MdiParent = Me
                frmAPPayEmployees.Show()

            ' From here to the end every key opens a ReportsForm, and only the report string
            ' differs between cases. In each of these cases the string assigned equals the Case
            ' label, so the Tag value and the report name are the same text, for example
            ' IncomeStatement for both.
            Case "IncomeStatement"
                Dim frmIncomeStatement As New ReportsForm

                frmIncomeStatement.MdiParent = Me
                ' The report value is assigned between creation and Show, so it already holds the
                ' key when Show raises the form's Load event.
                frmIncomeStatement.report = "IncomeStatement"
                frmIncomeStatement.Show()

            Case "ChartOfAccounts"
                Dim frmChartOfAccounts As New ReportsForm

                frmChartOfAccounts.MdiParent = Me
                frmChartOfAccounts.report = "ChartOfAccounts"
                frmChartOfAccounts.Show()

            Case "GLByAccount"
                Dim frmGLByAccount As New ReportsForm

                frmGLByAccount.MdiParent = Me
                frmGLByAccount.report = "GLByAccount"
                frmGLByAccount.Show()

            Case "GLByDate"
                Dim frmGLByDate As New ReportsForm

                frmGLByDate.MdiParent = Me
                frmGLByDate.report = "GLByDate"
                frmGLByDate.Show()

            Case "CheckRegister"
                Dim frmCheckRegister As New ReportsForm

                frmCheckRegister.MdiParent = Me
                frmCheckRegister.report = "CheckRegister"
                frmCheckRegister.Show()

            ' The AR report keys carry the AR prefix in both the Tag and the report string. This
            ' keeps them apart from the AR transaction keys above, such as Orders or Invoices,
            ' which open their own forms instead of ReportsForm.
            Case "ARAgingDetail"
                Dim frmARAgingDetail As New ReportsForm

                frmARAgingDetail.MdiParent = Me
                frmARAgingDetail.report = "ARAgingDetail"
                frmARAgingDetail.Show()

            Case "ARRegister"
                Dim frmARRegister As New ReportsForm

                frmARRegister.MdiParent = Me
                frmARRegister.report = "ARRegister"
                frmARRegister.Show()

            Case "ItemSales"
                Dim frmItemSales As New ReportsForm

                frmItemSales.MdiParent = Me
                frmItemSales.report = "ItemSales"
                frmItemSales.Show()

            Case "ItemSalesDetail"
                Dim frmItemSalesDetail As New ReportsForm

                frmItemSalesDetail.MdiParent = Me
                frmItemSalesDetail.report = "ItemSalesDetail"
                frmItemSalesDetail.Show()

            Case "CustomerSales"
                Dim frmCustomerSales As New ReportsForm

                frmCustomerSales.MdiParent = Me
                frmCustomerSales.report = "CustomerSales"
                frmCustomerSales.Show()

            Case "CustomerSalesDetail"
                Dim frmCustomerSalesDetail As New ReportsForm

                frmCustomerSalesDetail.MdiParent = Me
                frmCustomerSalesDetail.report = "CustomerSalesDetail"
                frmCustomerSalesDetail.Show()

            Case "CustomerProfitability"
                Dim frmCustomerProfitability As New ReportsForm

                frmCustomerProfitability.MdiParent = Me
                frmCustomerProfitability.report = "CustomerProfitability"
                frmCustomerProfitability.Show()

            Case "ItemProfitability"
                Dim frmItemProfitability As New ReportsForm

                frmItemProfitability.MdiParent = Me
                frmItemProfitability.report = "ItemProfitability"
                frmItemProfitability.Show()

            Case "OpenInvoices"
                Dim frmOpenInvoices As New ReportsForm

                frmOpenInvoices.MdiParent = Me
                frmOpenInvoices.report = "OpenInvoices"
                frmOpenInvoices.Show()

            Case "CustomerList"
                Dim frmCustomerList As New ReportsForm

                frmCustomerList.MdiParent = Me
                frmCustomerList.report = "CustomerList"
                frmCustomerList.Show()

            Case "ProjectList"
                Dim frmProjectList As New ReportsForm

                frmProjectList.MdiParent = Me
                frmProjectList.report = "ProjectList"
                frmProjectList.Show()

            Case "ItemList"
                Dim frmItemList As New ReportsForm

                frmItemList.MdiParent = Me
                frmItemList.report = "ItemList"
                frmItemList.Show()

            ' The AP reports likewise pass APAgingDetail and APRegister. The local variable names
            ' differ in letter case, which has no effect, since only the string reaches
            ' ReportsForm.
            Case "APAgingDetail"
                Dim frmApAgingDetail As New ReportsForm

                frmApAgingDetail.MdiParent = Me
                frmApAgingDetail.report = "APAgingDetail"
                frmApAgingDetail.Show()

            Case "APRegister"
                Dim frmApRegister As New ReportsForm

                frmApRegister.MdiParent = Me
                frmApRegister.report = "APRegister"
                frmApRegister.Show()

            Case "ItemPurchase"
                Dim frmItemPurchase As New ReportsForm

                frmItemPurchase.MdiParent = Me
                frmItemPurchase.report = "ItemPurchase"
                frmItemPurchase.Show()

            Case "ItemPurchaseDetail"
                Dim frmItemPurchaseDetail As New ReportsForm

                frmItemPurchaseDetail.MdiParent = Me
                frmItemPurchaseDetail.report = "ItemPurchaseDetail"
                frmItemPurchaseDetail.Show()

            Case "VendorPurchase"
                Dim frmVendorPurchase As New ReportsForm

                frmVendorPurchase.MdiParent = Me
                frmVendorPurchase.report = "VendorPurchase"
                frmVendorPurchase.Show()

            Case "VendorPurchaseDetail"
                Dim frmVendorPurchaseDetail As New ReportsForm

                frmVendorPurchaseDetail.MdiParent = Me
                frmVendorPurchaseDetail.report = "VendorPurchaseDetail"
                frmVendorPurchaseDetail.Show()

            Case "VendorList"
                Dim frmVendorList As New ReportsForm

                frmVendorList.MdiParent = Me
                frmVendorList.report = "VendorList"
                frmVendorList.Show()

            Case "OpenPurchaseOrders"
                Dim frmOpenPurchaseOrders As New ReportsForm

                frmOpenPurchaseOrders.MdiParent = Me
                frmOpenPurchaseOrders.report = "OpenPurchaseOrders"
                frmOpenPurchaseOrders.Show()

            Case "TaxAuthorities"
                Dim frmTaxAuthorities As New ReportsForm

                frmTaxAuthorities.MdiParent = Me
                frmTaxAuthorities.report = "TaxAuthorities"
                frmTaxAuthorities.Show()

            ' The report string keeps the Rep suffix, so ReportsForm receives TaxGroupsRep, not
            ' TaxGroups. This suffix is what keeps the Tag apart from the setup key TaxGroups
            ' above.
            Case "TaxGroupsRep"
                Dim frmTaxGroupsRep As New ReportsForm

                frmTaxGroupsRep.MdiParent = Me
                frmTaxGroupsRep.report = "TaxGroupsRep"
                frmTaxGroupsRep.Show()

            Case "SalesTax"
                Dim frmSalesTax As New ReportsForm

                frmSalesTax.MdiParent = Me
                frmSalesTax.report = "SalesTax"
                frmSalesTax.Show()

            Case "EmployeeList"
                Dim frmEmployeeList As New ReportsForm

                frmEmployeeList.MdiParent = Me
                frmEmployeeList.report = "EmployeeList"
                frmEmployeeList.Show()

            Case "CommissionReport"
                Dim frmCommissionReport As New ReportsForm

                frmCommissionReport.MdiParent = Me
                frmCommissionReport.report = "CommissionReport"
                frmCommissionReport.Show()

            Case "TimeDetail"
                Dim frmTimeDetail As New ReportsForm

                frmTimeDetail.MdiParent = Me
                frmTimeDetail.report = "TimeDetail"
                frmTimeDetail.Show()

            ' This is the last key. A node whose Tag matches neither this nor any earlier label,
            ' including one left without a Tag, is ignored, and no window opens.
            Case "TimeSummary"
                Dim frmTimeSummary As New ReportsForm

                frmTimeSummary.MdiParent = Me
                frmTimeSummary.report = "TimeSummary"
                frmTimeSummary.Show()

        End Select

    End Sub

End Class
