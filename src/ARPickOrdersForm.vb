' Shows pick orders from the web service in a grid, opens an order form for a double-clicked row
' and saves checked rows. Save sends each checked item's order number to the service one at a
' time, then reloads the list.
Imports ObleVik.MelvatoOnlineWebService
Public Class ARPickOrdersForm

    Private service As New MelvatoOnlineWebService.Service

    Private Sub ARPickOrdersForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PickOrdersDataGridView.DataSource = service.GetPickOrdersList
    End Sub

    Private Sub PickOrdersDataGridView_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PickOrdersDataGridView.MouseDoubleClick
        If PickOrdersDataGridView.SelectedRows.Count = 0 Then Exit Sub
        Dim orderForm As AROrderForm = New AROrderForm
        orderForm.MdiParent = Me.MdiParent
        orderForm.order = PickOrdersDataGridView.SelectedRows(0).Cells(0).Value
        orderForm.Show()
    End Sub

    Public Sub RefreshForm()
        ARPickOrdersForm_Load(Me, Nothing)
    End Sub

    Public Sub Save()
        ' Both EndEdit calls run before the loop so that a checkbox still being edited is written
        ' into its item's Checked value before it is read.
        PickOrdersDataGridView.EndEdit()
        PickOrderItemBindingSource.EndEdit()
        For Each item As MelvatoOnlineWebService.PickOrderItem In PickOrdersDataGridView.DataSource
            If item.Checked Then
                service.SavePickOrder(item.OrdeNo)
            End If
        Next

        ' The reload replaces the bound list, which discards the checkbox states.
        RefreshForm()
    End Sub

    Private Sub ARPickOrdersForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ToolBar(CType(ParentForm, MainForm), False, True, True, False, False, False, False, False, False)
    End Sub

End Class
