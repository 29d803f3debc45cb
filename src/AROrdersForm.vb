' Shows the web service's order list in a grid, opens the selected order in its own MDI child form
' on double-click, and lets callers reload the list or remove the selected order.
Imports System.Windows.Forms
Public Class AROrdersForm
    Dim service As New MelvatoOnlineWebService.Service

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub AROrdersForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Rebinding the grid to a freshly fetched list replaces all rows, which is why RefreshForm
        ' reuses this handler.
        OrdersDataGridView.DataSource = service.GetOrdersList
    End Sub
    Private Sub OrdersDataGridView_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles OrdersDataGridView.MouseDoubleClick
        If OrdersDataGridView.SelectedRows.Count = 0 Then Exit Sub
        Dim form As New AROrderForm
        form.MdiParent = Me.MdiParent
        ' The first cell of the selected row is handed to the detail form as its order.
        form.order = OrdersDataGridView.SelectedRows(0).Cells(0).Value
        form.Show()
    End Sub
    Public Sub RefreshForm()
        AROrdersForm_Load(Me, Nothing)
    End Sub

    Public Sub RemoveOrder()
        If OrdersDataGridView.SelectedRows.Count = 0 Then Exit Sub
        ' A False result means the service refused the removal, so the grid is left unrefreshed.
        If Not service.RemoveOrder(OrdersDataGridView.SelectedRows(0).Cells.Item(0).Value) Then
            MessageBox.Show(String.Format("You can't remove the order '{0}', becouse there are related data.", OrdersDataGridView.SelectedRows(0).Cells.Item(0).Value), "Removing Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        RefreshForm()
    End Sub

    Private Sub AROrdersForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Reapplies this form's toolbar state whenever it gains focus.
        Common.ToolBar(CType(Me.ParentForm, MainForm), True, False, True, True, False, False, False, False, False)
    End Sub

End Class
