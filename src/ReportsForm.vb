''' <summary>
''' Shows one report as HTML from the web service inside a browser control, and lets the hosting MDI
''' window print or preview it. A caller sets report, and docNo for the single-document reports,
''' before the form loads. The Load handler then picks the matching service call, puts the returned
''' HTML into ReportWebBrowser and sets the window title. RefreshForm reruns that same handler to
''' fetch the report again, while Print and PrintPreview act on whatever HTML the browser already
''' holds. On activation the form has Common.ToolBar set up the MainForm toolbar for this window.
''' </summary>
Public Class ReportsForm

    ''' <summary>
    ''' One service proxy per form instance; every report fetch here, refreshes included, goes
    ''' through it and blocks until the HTML string is returned.
    ''' </summary>
    Private service As New MelvatoOnlineWebService.Service

    ''' <summary>
    ''' Key that selects the report; it must match one of the Case labels below, such as
    ''' "InvoicePrint", or Load changes nothing and the title and browser keep whatever they already
    ''' had.
    ''' </summary>
    Public report As String = String.Empty
    ''' <summary>
    ''' Sent only by the CheckPrint, PurchaseOrderPrint, OrderPrint and InvoicePrint cases; every
    ''' other report ignores it. If it is left unset for those four, the empty string is what gets
    ''' sent.
    ''' </summary>
    Public docNo As String = String.Empty

    ''' <summary>
    ''' Runs on first show and again through RefreshForm; sender and e are never read, which is why
    ''' RefreshForm can pass Nothing.
    ''' </summary>
    Private Sub ReportsForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each branch does the same two steps, title then DocumentText, with a different service
        ' method. To add a report, add a Case with its key and call, and pass docNo only if the
        ' report covers a single document.
        Select Case report
            Case "CheckPrint"
                Me.Text = "Check"
                ' Assigning DocumentText replaces the whole page, so a refresh shows only the
                ' newly fetched HTML rather than adding to the old one.
                ReportWebBrowser.DocumentText = service.RepCheck(WebServiceRoot, docNo)
            Case "PurchaseOrderPrint"
                Me.Text = "Purchase Order"
                ReportWebBrowser.DocumentText = service.RepPurchaseOrder(WebServiceRoot, docNo)
            Case "BillingReport"
                Me.Text = "Billing Report"
                ReportWebBrowser.DocumentText = service.RepBillingReport(WebServiceRoot)
            Case "OrderPrint"
                Me.Text = "Order"
                ReportWebBrowser.DocumentText = service.RepOrder(WebServiceRoot, docNo)
            Case "InvoicePrint"
                Me.Text = "Invoice"
                ReportWebBrowser.DocumentText = service.RepInvoice(WebServiceRoot, docNo)
                '*******************************************************************************
                'Financial Rep
                '*******************************************************************************
            Case "IncomeStatement"
                Me.Text = "Income Statement"
                ReportWebBrowser.DocumentText = service.RepIncomeStatement(WebServiceRoot)
                '*******************************************************************************
            Case "ChartOfAccounts"
                Me.Text = "Chart Of Accounts"
                ReportWebBrowser.DocumentText = service.RepChartOfAccounts(WebServiceRoot)
            Case "GLByAccount"
                Me.Text = "General Ledger By Account"
                ReportWebBrowser.DocumentText = service.RepGeneralLedger(WebServiceRoot)
            Case "GLByDate"
                Me.Text = "General Ledger By Date"
                ReportWebBrowser.DocumentText = service.RepGeneralLedgerDate(WebServiceRoot)
                '*******************************************************************************
                'Customer Rep
                '*******************************************************************************
            Case "CheckRegister"
                Me.Text = "Check Register"
                ReportWebBrowser.DocumentText = service.RepCheckRegister(WebServiceRoot)
            Case "ARAgingDetail"
                Me.Text = "A/R Aging Detail"
                ReportWebBrowser.DocumentText = service.RepAgingDetail(WebServiceRoot)
            Case "ARRegister"
                Me.Text = "A/R Register"
                ReportWebBrowser.DocumentText = service.RepArRegister(WebServiceRoot)
            Case "ItemSales"
                Me.Text = "Item Sales"
                ReportWebBrowser.DocumentText = service.RepSaleByItemSummary(WebServiceRoot)
            Case "ItemSalesDetail"
                Me.Text = "Item Sales Detail"
                ReportWebBrowser.DocumentText = service.RepSaleByItemDetail(WebServiceRoot)
            Case "CustomerSales"
                Me.Text = "Customer Sales"
                ReportWebBrowser.DocumentText = service.RepSaleByCustomerSummary(WebServiceRoot)
            Case "CustomerSalesDetail"
                Me.Text = "Customer Sales Detail"
                ReportWebBrowser.DocumentText = service.RepSaleByCustomerDetail(WebServiceRoot)
            Case "CustomerProfitability"
                Me.Text = "Customer Profitability"
                ReportWebBrowser.DocumentText = service.RepProfitabilityByCustomerDetail(WebServiceRoot)
            Case "ItemProfitability"
                Me.Text = "Item Profitability"
                ReportWebBrowser.DocumentText = service.RepProfitabilityByItemDetail(WebServiceRoot)
            Case "OpenInvoices"
                Me.Text = "Open Invoices"
                ReportWebBrowser.DocumentText = service.RepOpenInvoices(WebServiceRoot)
            Case "CustomerList"
                Me.Text = "Customer List"
                ReportWebBrowser.DocumentText = service.RepCustomerList(WebServiceRoot)
            Case "ProjectList"
                Me.Text = "Project List"
                ReportWebBrowser.DocumentText = service.RepProjectList(WebServiceRoot)
            Case "ItemList"
                Me.Text = "Item List"
                ReportWebBrowser.DocumentText = service.RepItemList(WebServiceRoot)
                '*******************************************************************************
                'Vendor Rep
                '*******************************************************************************
            Case "APAgingDetail"
                Me.Text = "A/P Aging Detail"
                ReportWebBrowser.DocumentText = service.RepApAgingDetail(WebServiceRoot)
            Case "APRegister"
                Me.Text = "A/P Register"
                ReportWebBrowser.DocumentText = service.RepApRegister(WebServiceRoot)
            Case "ItemPurchase"
                Me.Text = "Item Purchase"
                ReportWebBrowser.DocumentText = service.RepPurchaseSummaryByItem(WebServiceRoot)
            Case "ItemPurchaseDetail"
                Me.Text = "Item Purchase Detail"
                ReportWebBrowser.DocumentText = service.RepPurchaseDetailByItem(WebServiceRoot)
            Case "VendorPurchase"
                Me.Text = "Vendor Purchase"
                ReportWebBrowser.DocumentText = service.RepPurchaseSummaryByVendor(WebServiceRoot)
            Case "VendorPurchaseDetail"
                Me.Text = "Vendor Purchase Detail"
                ReportWebBrowser.DocumentText = service.RepPurchaseDetailByVendor(WebServiceRoot)
            Case "VendorList"
                Me.Text = "Vendor List"
                ReportWebBrowser.DocumentText = service.RepVendorList(WebServiceRoot)
            Case "OpenPurchaseOrders"
                Me.Text = "Open Purchase Orders"
                ReportWebBrowser.DocumentText = service.RepOpenPo(WebServiceRoot)
                '*******************************************************************************
                'Tax Rep
                '*******************************************************************************
            Case "TaxAuthorities"
                Me.Text = "Tax Authorities"
                ReportWebBrowser.DocumentText = service.RepTaxAuth(WebServiceRoot)
            Case "TaxGroupsRep"
                Me.Text = "Tax Groups"
                ReportWebBrowser.DocumentText = service.RepTaxGroups(WebServiceRoot)
            Case "SalesTax"
                Me.Text = "Sales Tax"
                ReportWebBrowser.DocumentText = service.RepSalesTax(WebServiceRoot)
                '*******************************************************************************
                'Payroll Rep
                '*******************************************************************************
            Case "EmployeeList"
                Me.Text = "Employee List"
                ReportWebBrowser.DocumentText = service.RepEmployeeList(WebServiceRoot)
            Case "CommissionReport"
                Me.Text = "Commission Report"
                ReportWebBrowser.DocumentText = service.RepCommission(WebServiceRoot)
            Case "TimeDetail"
                Me.Text = "Time Detail"
                ReportWebBrowser.DocumentText = service.RepTimeDetail(WebServiceRoot)
            Case "TimeSummary"
                Me.Text = "Time Summary"
                ReportWebBrowser.DocumentText = service.RepTimeSummary(WebServiceRoot)
                '*******************************************************************************
        End Select
    End Sub

    ''' <summary>
    ''' Fetches the report again by rerunning the Load handler with the current report and docNo
    ''' values; setting those fields first and then calling this switches the report shown.
    ''' </summary>
    Public Sub RefreshForm()
        ReportsForm_Load(Me, Nothing)
    End Sub

    Private Sub ReportsForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' Runs each time this child window gains focus, so the toolbar matches the active form;
        ' the nine flags are passed by position. DirectCast throws InvalidCastException if the
        ' parent is a form of another type.
        Common.ToolBar(DirectCast(Me.ParentForm, MainForm), False, False, True, False, False, True, False, False, False)
    End Sub

    ''' <summary>
    ''' Opens the browser control's own print dialog for the loaded report; nothing is fetched
    ''' again.
    ''' </summary>
    Public Sub Print()
        ReportWebBrowser.ShowPrintDialog()
    End Sub

    ''' <summary>
    ''' Like Print, this previews only the HTML already in the browser.
    ''' </summary>
    Public Sub PrintPreview()
        ReportWebBrowser.ShowPrintPreviewDialog()
    End Sub

End Class
