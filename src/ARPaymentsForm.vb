' Shows the payment list from the web service in a grid, opens a payment form for a double-clicked
' row and removes the selected payment. The first cell of the selected row holds the key passed to
' both the detail form and the removal call.
Imports ObleVik.MelvatoOnlineWebService
Public Class ARPaymentsForm

    Private service As New MelvatoOnlineWebService.Service

    Private Sub ARPaymentsForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PaymentsDataGridView.DataSource = service.GetPaymentsList
    End Sub

    Private Sub PaymentsDataGridView_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PaymentsDataGridView.MouseDoubleClick
        If PaymentsDataGridView.SelectedRows.Count = 0 Then Exit Sub
        Dim paymentForm As New ARPaymentForm
        paymentForm.MdiParent = Me.MdiParent
        paymentForm.payment = PaymentsDataGridView.SelectedRows(0).Cells(0).Value

        paymentForm.Show()
    End Sub

    Public Sub RefreshForm()
        ' Reuses the load handler, so a refresh fetches a new list from the service and rebinds
        ' the grid.
        ARPaymentsForm_Load(Me, Nothing)
    End Sub

    Public Sub RemovePayment()
        If PaymentsDataGridView.SelectedRows.Count = 0 Then Exit Sub
        Dim id As String = PaymentsDataGridView.SelectedRows(0).Cells(0).Value
        ' A False result shows the error and leaves the grid as it was; only a successful removal
        ' reloads the list.
        If Not service.RemovePayment(id) Then
            MessageBox.Show(String.Format("You can't remove the payment '{0}', becouse there are related data.", PaymentsDataGridView.SelectedRows(0).Cells(0).Value), "Removing Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        RefreshForm()
    End Sub

    Private Sub ARPaymentsForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ToolBar(CType(ParentForm, MainForm), True, False, True, True, False, False, False, False, False)
    End Sub

End Class
