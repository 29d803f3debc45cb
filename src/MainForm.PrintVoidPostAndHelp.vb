' The main MDI window sends toolbar and menu commands (print, print preview, void, post, memorize)
' to the active child form. It picks a branch by comparing the child's Name with fixed strings and
' does nothing when no child is open or no name matches. Print and preview open a new ReportsForm
' child with a report key and, for document screens, the document number read from the child's
' binding source. When a ReportsForm is itself active, they call its Print or PrintPreview
' instead. A modal LoginForm appears after the window is first shown and again on re-login, which
' first closes every child.
Imports System.Windows.Forms

Partial Public Class MainForm

    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

    ''' <summary>
    ''' The toolbar button and the menu item share this handler. Branches are chosen by the child's
    ''' Name string, not its type, so a child whose Name matches must really be that form class.
    ''' Otherwise the implicit conversion from ActiveMdiChild to the typed variable throws.
    ''' </summary>
    Private Sub PrintToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripButton.Click, PrintToolStripMenuItem.Click

        If Not Me.ActiveMdiChild Is Nothing Then

            Dim activeScreen As String
            activeScreen = Me.ActiveMdiChild.Name

            If activeScreen = "APCheckForm" Then

                Dim checkForm As APCheckForm
                checkForm = Me.ActiveMdiChild

                Dim reportsForm As ReportsForm
                reportsForm = New ReportsForm
                reportsForm.MdiParent = Me
                reportsForm.report = "CheckPrint"
                ' DataSource is late-bound, so CheckID is looked up at run time on whatever object
                ' the binding source holds when the button is clicked. The report therefore gets
                ' the check currently loaded in the form.
                reportsForm.docNo = checkForm.CheckItemBindingSource.DataSource.CheckID
                reportsForm.Show()

            ElseIf activeScreen = "APPurchaseOrderForm" Then

                Dim poForm As APPurchaseOrderForm
                poForm = Me.ActiveMdiChild

                Dim reportsForm As ReportsForm
                reportsForm = New ReportsForm
                reportsForm.MdiParent = Me
                reportsForm.report = "PurchaseOrderPrint"
                reportsForm.docNo = poForm.PurchaseOrderItemBindingSource.DataSource.PORef
                reportsForm.Show()

            ElseIf activeScreen = "ARBillingReportForm" Then

                ' The billing report is not tied to a single document, so no docNo is set and the
                ' ReportsForm child needs no data from the active screen.
                Dim reportsForm As ReportsForm
                reportsForm = New ReportsForm
                reportsForm.MdiParent = Me
                reportsForm.report = "BillingReport"
                reportsForm.Show()

            ElseIf activeScreen = "AROrderForm" Then

                Dim orderForm As AROrderForm
                orderForm = Me.ActiveMdiChild

                Dim reportsForm As ReportsForm
                reportsForm = New ReportsForm
                reportsForm.MdiParent = Me
                reportsForm.report = "OrderPrint"
                reportsForm.docNo = orderForm.OrderItemBindingSource.DataSource.OrderNo
                reportsForm.Show()

            ElseIf activeScreen = "ARInvoiceForm" Then

                Dim invoiceForm As ARInvoiceForm
                invoiceForm = Me.ActiveMdiChild

                Dim reportsForm As ReportsForm
                reportsForm = New ReportsForm
                reportsForm.MdiParent = Me
                reportsForm.report = "InvoicePrint"
                reportsForm.docNo = invoiceForm.InvoiceItemBindingSource.DataSource.InvoiceNo
                reportsForm.Show()

            ElseIf activeScreen = "ReportsForm" Then

                ' When the report window is already active, the command is passed to it rather
                ' than opening another ReportsForm.
                Dim reportsForm As ReportsForm
                reportsForm = Me.ActiveMdiChild
                reportsForm.Print()

            End If

        End If

    End Sub

    ''' <summary>
    ''' Void is wired only for the check screen. Clicking it on any other screen, or with no child
    ''' open, does nothing.
    ''' </summary>
    Private Sub VoidToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VoidToolStripButton.Click, VoidToolStripMenuItem.Click

        If Not Me.ActiveMdiChild Is Nothing Then

            Dim activeScreen As String
            activeScreen = Me.ActiveMdiChild.Name

            If activeScreen = "APCheckForm" Then

                Dim checkForm As APCheckForm
                checkForm = Me.ActiveMdiChild
                checkForm.Void()

            End If

        End If

    End Sub

    ''' <summary>
    ''' Post is routed to six screens, and each one's own Post method does the work. Any screen not
    ''' named here ignores the command without a message.
    ''' </summary>
    Private Sub PostToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PostToolStripButton.Click, PostToolStripMenuItem.Click

        If Not Me.ActiveMdiChild Is Nothing Then

            Dim activeScreen As String
            activeScreen = Me.ActiveMdiChild.Name

            If activeScreen = "APVoucherForm" Then

                Dim voucherForm As APVoucherForm
                voucherForm = Me.ActiveMdiChild
                voucherForm.Post()

            ElseIf activeScreen = "ARInvoiceForm" Then

                Dim invoiceForm As ARInvoiceForm
                invoiceForm = Me.ActiveMdiChild
                invoiceForm.Post()

            ElseIf activeScreen = "ARCreditForm" Then

                Dim creditForm As ARCreditForm
                creditForm = Me.ActiveMdiChild
                creditForm.Post()

            ElseIf activeScreen = "GLJournalEntryForm" Then

                Dim entryForm As GLJournalEntryForm
                entryForm = Me.ActiveMdiChild
                entryForm.Post()

            ElseIf activeScreen = "GLTransferForm" Then

                Dim transferForm As GLTransferForm
                transferForm = Me.ActiveMdiChild
                transferForm.Post()

            ElseIf activeScreen = "GLAdjustmentForm" Then

                Dim adjustmentForm As GLAdjustmentForm
                adjustmentForm = Me.ActiveMdiChild
                adjustmentForm.Post()

            End If

        End If

    End Sub

    ''' <summary>
    ''' Memorize uses the same name-based routing as Post, but for the voucher, purchase order and
    ''' invoice screens only.
    ''' </summary>
    Private Sub MemorizeStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MemorizeStripButton.Click, MemorizeToolStripMenuItem.Click

        If Not Me.ActiveMdiChild Is Nothing Then

            Dim activeScreen As String
            activeScreen = Me.ActiveMdiChild.Name

            If activeScreen = "APVoucherForm" Then

                Dim voucherForm As APVoucherForm
                voucherForm = Me.ActiveMdiChild
                voucherForm.Memorize()

            ElseIf activeScreen = "APPurchaseOrderForm" Then

                Dim poForm As APPurchaseOrderForm
                poForm = Me.ActiveMdiChild
                poForm.Memorize()

            ElseIf activeScreen = "ARInvoiceForm" Then

                Dim invoiceForm As ARInvoiceForm
                invoiceForm = Me.ActiveMdiChild
                invoiceForm.Memorize()

            End If

        End If

    End Sub

    ''' <summary>
    ''' Each click creates a new AboutForm child, so repeated clicks open several About windows.
    ''' </summary>
    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click

        Dim aboutForm As AboutForm
        aboutForm = New AboutForm
        aboutForm.MdiParent = Me
        aboutForm.Show()

    End Sub

    Private Sub HelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem.Click

        Dim myFullFileName, startPath, myFileName As String
        Dim myPID As Double

        startPath = Application.StartupPath
        ' The leading backslash joins the file name onto StartupPath, which has no trailing
        ' separator: "C:\App" becomes "C:\App\Melvato Accounting OnLine.chm".
        myFileName = "\Melvato Accounting OnLine.chm"
        myFullFileName = startPath & myFileName

        ' Shell starts hh.exe, the Windows HTML Help viewer, with the file path as its argument
        ' and returns at once without waiting for the viewer to close.
        myPID = Shell("hh.exe " & myFullFileName, vbNormalFocus)

    End Sub

    ''' <summary>
    ''' Every branch here matches the Print handler except the ReportsForm case, which calls
    ''' PrintPreview. Document screens get the same newly opened ReportsForm in both handlers, so a
    ''' branch added to one handler needs the same change in the other.
    ''' </summary>
    Private Sub PrintPreviewToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintPreviewToolStripButton.Click, PrintPreviewToolStripMenuItem.Click

        If Not Me.ActiveMdiChild Is Nothing Then

            Dim activeScreen As String
            activeScreen = Me.ActiveMdiChild.Name

            If activeScreen = "APCheckForm" Then

                Dim checkForm As APCheckForm
                checkForm = Me.ActiveMdiChild

                Dim reportsForm As ReportsForm
                reportsForm = New ReportsForm
                reportsForm.MdiParent = Me
                reportsForm.report = "CheckPrint"
                reportsForm.docNo = checkForm.CheckItemBindingSource.DataSource.CheckID
                reportsForm.Show()

            ElseIf activeScreen = "APPurchaseOrderForm" Then

                Dim poForm As APPurchaseOrderForm
                poForm = Me.ActiveMdiChild

                Dim reportsForm As ReportsForm
                reportsForm = New ReportsForm
                reportsForm.MdiParent = Me
                reportsForm.report = "PurchaseOrderPrint"
                reportsForm.docNo = poForm.PurchaseOrderItemBindingSource.DataSource.PORef
                reportsForm.Show()

            ElseIf activeScreen = "ARBillingReportForm" Then

                Dim reportsForm As ReportsForm
                reportsForm = New ReportsForm
                reportsForm.MdiParent = Me
                reportsForm.report = "BillingReport"
                reportsForm.Show()

            ElseIf activeScreen = "AROrderForm" Then

                Dim orderForm As AROrderForm
                orderForm = Me.ActiveMdiChild

                Dim reportsForm As ReportsForm
                reportsForm = New ReportsForm
                reportsForm.MdiParent = Me
                reportsForm.report = "OrderPrint"
                reportsForm.docNo = orderForm.OrderItemBindingSource.DataSource.OrderNo
                reportsForm.Show()

            ElseIf activeScreen = "ARInvoiceForm" Then

                Dim invoiceForm As ARInvoiceForm
                invoiceForm = Me.ActiveMdiChild

                Dim reportsForm As ReportsForm
                reportsForm = New ReportsForm
                reportsForm.MdiParent = Me
                reportsForm.report = "InvoicePrint"
                reportsForm.docNo = invoiceForm.InvoiceItemBindingSource.DataSource.InvoiceNo
                reportsForm.Show()

            ElseIf activeScreen = "ReportsForm" Then

                Dim reportsForm As ReportsForm
                reportsForm = Me.ActiveMdiChild
                reportsForm.PrintPreview()

            End If

        End If

    End Sub

    ''' <summary>
    ''' Shown fires after the main window first becomes visible, so the login dialog opens over it.
    ''' ShowDialog blocks until the dialog closes, and Owner = Me keeps the dialog on top of the
    ''' main window.
    ''' </summary>
    Private Sub MainForm_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

        Dim loginForm As LoginForm
        loginForm = New LoginForm
        loginForm.Owner = Me
        loginForm.ShowDialog()

    End Sub

    Private Sub ReLoginToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReLoginToolStripMenuItem.Click

        ' MdiChildren returns an array, so closing forms inside the loop does not change the
        ' collection being enumerated. A child that cancels its own closing stays open through the
        ' new login.
        For Each mdiForm As System.Windows.Forms.Form In Me.MdiChildren
            mdiForm.Close()
        Next
        ' The user panel is cleared before the dialog opens, so the status bar shows no user while
        ' nobody is logged in.
        Me.StatusStrip.Panels("sbpUser").Text = ""
        Dim loginForm As LoginForm
        loginForm = New LoginForm
        loginForm.Owner = Me
        loginForm.ShowDialog()

    End Sub

    Private Sub MainTreeView_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles MainTreeView.AfterSelect

    End Sub

End Class
