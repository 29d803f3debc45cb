' Shows the web service's billing-report order list in a grid and, on double-click, opens an
' AROrderForm for the order in the selected row. The load handler fetches and binds the list, and
' RefreshForm reruns that handler to get fresh data.
Imports ObleVik.MelvatoOnlineWebService

Public Class ARBillingReportForm

    'ref to WS
    Private webService As New Service

    Private Sub ARBillingReportForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        BillingReportDataGridView.DataSource = webService.GetBillingReportOrdersList

    End Sub

    Private Sub BillingReportDataGridView_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BillingReportDataGridView.MouseDoubleClick

        If BillingReportDataGridView.SelectedRows.Count = 0 Then Exit Sub

        Dim frmOrder As New AROrderForm
        frmOrder.MdiParent = MdiParent
        frmOrder.order = BillingReportDataGridView.SelectedRows(0).Cells(0).Value
        frmOrder.Show()

    End Sub

    Public Sub RefreshForm()

        ARBillingReportForm_Load(Me, Nothing)

    End Sub

    Private Sub ARBillingReportForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        Dim mf As MainForm = ParentForm
        ' This is the same call as the billed-not-shipped form makes, except that the sixth flag
        ' is True.
        ToolBar(mf, False, False, True, False, False, True, False, False, False)
    End Sub
End Class
