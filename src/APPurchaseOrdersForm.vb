''' <summary>
''' Lists purchase orders from the web service in a grid, opens a detail form for a double-clicked
''' row, and removes the selected order. The first cell of the selected row supplies the order key
''' for both actions, and RefreshForm reloads the grid by rerunning the load handler.
''' </summary>
Public Class APPurchaseOrdersForm
    Dim service As New MelvatoOnlineWebService.Service
    Private Sub APPurchaseOrdersForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.PurchaseOrdersDataGridView.DataSource = service.GetPurchaseOrdersList()
    End Sub

    Private Sub PurchaseOrdersDataGridView_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PurchaseOrdersDataGridView.MouseDoubleClick
        If PurchaseOrdersDataGridView.SelectedRows.Count = 0 Then Exit Sub
        Dim frm As New APPurchaseOrderForm
        frm.MdiParent = Me.MdiParent
        ' Only the first selected row is used, even when several rows are selected.
        frm.purchaseOrder = CType(PurchaseOrdersDataGridView.SelectedRows(0).Cells(0).Value, String)
        frm.Show()
    End Sub

    Public Sub RefreshForm()
        ' Passes Nothing as the event arguments, which the load handler never reads.
        Me.APPurchaseOrdersForm_Load(Me, Nothing)
    End Sub

    ''' <summary>
    ''' Remove the selected PURCHASE ORDERS from database, if it is available.
    ''' </summary>
    Public Sub RemovePurchaseOrder()
        If Me.PurchaseOrdersDataGridView.SelectedRows.Count = 0 Then Exit Sub
        ' A False result means the order was kept, so the grid is reloaded only after a successful
        ' removal.
        If Not service.RemovePurchaseOrder(CStr(Me.PurchaseOrdersDataGridView.SelectedRows(0).Cells(0).Value)) Then
            MessageBox.Show(String.Format("You can't remove the purchase order '{0}', becouse there are related data.", _
                             PurchaseOrdersDataGridView.SelectedRows(0).Cells(0).Value), "Removing Error", _
                             MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            Me.RefreshForm()
        End If

    End Sub

    Private Sub APPurchaseOrdersForm_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' Runs on every activation, so the toolbar is set again each time this form gains focus.
        ToolBar(CType(Me.ParentForm, MainForm), True, False, True, True, False, False, False, False, False)
    End Sub
End Class
