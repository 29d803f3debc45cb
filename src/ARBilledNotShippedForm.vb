' Shows the web service's billed-not-shipped order list in a grid and, on double-click, opens an
' AROrderForm for the order in the selected row. The load handler fetches and binds the list, and
' RefreshForm reruns that handler to get fresh data.
Imports ObleVik.MelvatoOnlineWebService

Public Class ARBilledNotShippedForm

    'ref to WS
    Private webService As New Service

    Private Sub ARBilledNotShippedForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        BilledNotShippedDataGridView.DataSource = webService.GetBilledNotShippedOrdersList

    End Sub

    Private Sub BilledNotShippedDataGridView_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BilledNotShippedDataGridView.MouseDoubleClick

        ' With no row selected there is no order to open, so the double-click does nothing.
        If BilledNotShippedDataGridView.SelectedRows.Count = 0 Then Exit Sub

        Dim frmOrder As New AROrderForm
        frmOrder.MdiParent = MdiParent
        ' The order is the value in the first cell of the first selected row.
        frmOrder.order = BilledNotShippedDataGridView.SelectedRows(0).Cells(0).Value
        frmOrder.Show()

    End Sub

    Public Sub RefreshForm()

        ARBilledNotShippedForm_Load(Me, Nothing)

    End Sub

    Private Sub ARBilledNotShippedForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        Dim mf As MainForm = ParentForm
        ToolBar(mf, False, False, True, False, False, False, False, False, False)
    End Sub
End Class
