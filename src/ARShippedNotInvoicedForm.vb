''' <summary>
''' Shows shipped orders that are not yet invoiced in a read-only list from the web service, and
''' opens an order form for the double-clicked row. RefreshForm reloads the grid by rerunning the
''' load handler, which ignores its arguments.
''' </summary>
Public Class ARShippedNotInvoicedForm
    Private service As New MelvatoOnlineWebService.Service
    Private Sub ARShippedNotInvoicedForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ShippedNotInvoicedDataGridView.DataSource = service.GetShippedNotInvoicedOrdersList
    End Sub
    Private Sub ShippedNotInvoicedDataGridView_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ShippedNotInvoicedDataGridView.MouseDoubleClick
        If ShippedNotInvoicedDataGridView.SelectedRows.Count = 0 Then Return
        Dim Child As New AROrderForm
        Child.MdiParent = Me.MdiParent
        ' The first cell of the first selected row is passed to the child form as the order key.
        Child.order = ShippedNotInvoicedDataGridView.SelectedRows(0).Cells(0).Value
        Child.Show()
    End Sub
    Public Sub RefreshForm()
        ARShippedNotInvoicedForm_Load(Me, Nothing)
    End Sub
    Private Sub ARShippedNotInvoicedForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        Common.ToolBar(Me.ParentForm, False, False, True, False, False, False, False, False, False)
    End Sub
End Class
