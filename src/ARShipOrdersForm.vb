''' <summary>
''' Shows the orders waiting for shipment from the web service in a grid, opens an order form when a
''' row is double-clicked, and on Save sends each checked row's tracking number back to the service.
''' Save checks every checked row before making any service call, so one checked row with an empty
''' tracking number stops the whole save. After saving, the grid is reloaded by rerunning the load
''' handler.
''' </summary>
Public Class ARShipOrdersForm
    Private service As New MelvatoOnlineWebService.Service
    Private Sub ARShipOrdersForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ShipOrdersDataGridView.DataSource = service.GetShipOrdersList
    End Sub
    Private Sub ShipOrdersDataGridView_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ShipOrdersDataGridView.MouseDoubleClick
        If ShipOrdersDataGridView.SelectedRows.Count = 0 Then Return
        Dim Child As New AROrderForm
        Child.MdiParent = Me.MdiParent
        ' The first cell of the first selected row is passed to the child form as the order key.
        Child.order = ShipOrdersDataGridView.SelectedRows(0).Cells(0).Value
        Child.Show()
    End Sub
    Public Sub RefreshForm()
        ARShipOrdersForm_Load(Me, Nothing)
    End Sub
    Public Sub Save()
        Me.ShipOrdersDataGridView.EndEdit()
        ' Both edits are committed first so a tracking number still being typed is included in the
        ' checks below.
        Me.ShipOrderItemBindingSource.EndEdit()

        For Each item As MelvatoOnlineWebService.ShipOrderItem In Me.ShipOrdersDataGridView.DataSource
            If (item.Checked = True And String.IsNullOrEmpty(item.TrackingNumber) = True) Then
                MessageBox.Show(String.Format("Incorrect Tracking Number Value in order {0}.", item.OrdeNo), "Ship Orders", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return
            End If
        Next

        ' This loop is reached only when the check loop found no checked row without a tracking
        ' number.
        For Each item As MelvatoOnlineWebService.ShipOrderItem In Me.ShipOrdersDataGridView.DataSource
            If (item.Checked = True) Then
                service.SaveShipOrder(item.OrdeNo, item.TrackingNumber)
            End If
        Next
        RefreshForm()
    End Sub
    Private Sub ARShipOrdersForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        Common.ToolBar(Me.ParentForm, False, True, True, False, False, False, False, False, False)
    End Sub
End Class
