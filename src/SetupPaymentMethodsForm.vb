''' <summary>
''' Shows the payment methods returned by the web service in a grid and lets the user open, remove
''' or reload them. Double-clicking opens an edit form under the same MDI parent, keyed by the
''' selected row's first cell. Removal asks the service first and reloads the grid only when the
''' service returns True.
''' </summary>
Public Class SetupPaymentMethodsForm
    Dim service As New MelvatoOnlineWebService.Service

    Private Sub SetupPaymentMethodsForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PaymentMethodsDataGridView.DataSource = service.GetPaymentMethodsList
    End Sub

    Private Sub PaymentMethodsDataGridView_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PaymentMethodsDataGridView.MouseDoubleClick
        If PaymentMethodsDataGridView.SelectedRows.Count = 0 Then Exit Sub
        Dim f As New SetupPaymentMethodForm()
        f.MdiParent = Me.MdiParent
        ' The first cell's value is the key passed to the edit form and to the service.
        f.paymentMethod = PaymentMethodsDataGridView.SelectedRows(0).Cells(0).Value
        f.Show()
    End Sub

    Public Sub RefreshForm()
        ' Reruns the load handler, so the grid is rebound to a fresh list.
        Call SetupPaymentMethodsForm_Load(Me, Nothing)
    End Sub

    Public Sub RemovePaymentMethod()
        If PaymentMethodsDataGridView.SelectedRows.Count = 0 Then Exit Sub
        ' A False result leaves the grid unchanged and explains why instead.
        If Not (service.RemovePaymentMethod(PaymentMethodsDataGridView.SelectedRows(0).Cells(0).Value)) Then
            MessageBox.Show(String.Format("You can't remove the payment method '{0}', becouse there are related data.", PaymentMethodsDataGridView.SelectedRows(0).Cells(0).Value), "Removing Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            RefreshForm()
        End If
    End Sub

    Private Sub SetupPaymentMethodsForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Common.ToolBar(Me.ParentForm, True, False, True, True, False, False, False, False, False)
    End Sub

End Class
