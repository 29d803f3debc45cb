' Shows the transaction register of one general ledger account and lets the user open the document
' behind any row. The caller sets account before the form loads, and Load then fills the grid from
' the web service. Double-clicking a row reads the type in column 1 and the identifier in column
' 0, and opens the matching detail form in the same MDI parent. RefreshForm reloads the grid by
' calling the Load handler again.
Imports ObleVik.MelvatoOnlineWebService

Public Class GLAccountRegisterForm

    ''' <summary>
    ''' One service instance serves both the first load and every later refresh.
    ''' </summary>
    Private service As New Service

    ''' <summary>
    ''' Callers must set this before showing the form, because an empty value closes the form during
    ''' Load.
    ''' </summary>
    Public account As String = String.Empty

    Private Sub GLAccountRegisterForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If String.IsNullOrEmpty(account) Then
            ' Return stops the service call from running after the form has been closed.
            Me.Close()
            Return
        End If
        ' Assigning the list replaces the whole grid, so a refresh never adds duplicate rows.
        TransfersDataGridView.DataSource = service.GetAccountRegisterList(account)
    End Sub

    Private Sub TransfersDataGridView_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TransfersDataGridView.MouseDoubleClick
        ' Only the first selected row is used, and nothing happens when no row is selected.
        If TransfersDataGridView.SelectedRows.Count = 0 Then Return
        ' Type texts not listed here open nothing. "Receiving" and "Journal Entry" both open the
        ' journal entry form, and "Bill Pmt" and "Void Check" both open the check form with isID
        ' set.
        Select Case TransfersDataGridView.SelectedRows(0).Cells(1).Value
            Case "Voucher"
                Dim frm As New APVoucherForm
                frm.MdiParent = Me.MdiParent
                frm.voucher = TransfersDataGridView.SelectedRows(0).Cells(0).Value
                frm.Show()
                Exit Select
            Case "Receiving"
                Dim frm As New GLJournalEntryForm
                frm.MdiParent = Me.MdiParent
                frm.journalEntry = TransfersDataGridView.SelectedRows(0).Cells(0).Value
                frm.Show()
                Exit Select
            Case "Cust Credit"
                Dim frm As New ARCreditForm
                frm.MdiParent = Me.MdiParent
                frm.credit = TransfersDataGridView.SelectedRows(0).Cells(0).Value
                frm.Show()
                Exit Select
            Case "Invoice"
                Dim frm As New ARInvoiceForm
                frm.MdiParent = Me.MdiParent
                frm.invoice = TransfersDataGridView.SelectedRows(0).Cells(0).Value
                frm.Show()
                Exit Select
            Case "Bill Pmt"
                Dim frm As New APCheckForm
                frm.MdiParent = Me.MdiParent
                frm.check = TransfersDataGridView.SelectedRows(0).Cells(0).Value
                frm.isID = True
                frm.Show()
                Exit Select
            Case "Transfer"
                Dim frm As New GLTransferForm
                frm.MdiParent = Me.MdiParent
                frm.transfer = TransfersDataGridView.SelectedRows(0).Cells(0).Value
                frm.Show()
                Exit Select
            Case "Inv Adjust"
                Dim frm As New GLAdjustmentForm
                frm.MdiParent = Me.MdiParent
                frm.adjustment = TransfersDataGridView.SelectedRows(0).Cells(0).Value
                frm.Show()
                Exit Select
            Case "Journal Entry"
                Dim frm As New GLJournalEntryForm
                frm.MdiParent = Me.MdiParent
                frm.journalEntry = TransfersDataGridView.SelectedRows(0).Cells(0).Value
                frm.Show()
            Case "Void Check"
                Dim frm As New APCheckForm
                frm.MdiParent = Me.MdiParent
                frm.check = TransfersDataGridView.SelectedRows(0).Cells(0).Value
                frm.isID = True
                frm.Show()
            Case "Cust Pmt"
                Dim frm As New ARPaymentForm
                frm.MdiParent = Me.MdiParent
                frm.payment = TransfersDataGridView.SelectedRows(0).Cells(0).Value
                frm.Show()
                Exit Select

        End Select
    End Sub

    Public Sub RefreshForm()
        ' Load ignores its arguments, so passing Nothing is harmless here, but an emptied account
        ' would close the form.
        GLAccountRegisterForm_Load(Me, Nothing)
    End Sub

    Private Sub GLAccountRegisterForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Each time this form gains focus, it sets the parent MainForm's toolbar flags, and only
        ' the third flag is True.
        ToolBar(CType(Me.ParentForm, MainForm), False, False, True, False, False, False, False, False, False)
    End Sub
End Class
