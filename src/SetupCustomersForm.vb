''' <summary>
''' Lists customers from the web service in a grid and acts on the selected row, whose first cell
''' holds the customer key. Double-clicking opens SetupCustomerForm for that key as another MDI
''' child, and RemoveCustomer asks the service to delete it, then reloads the list on success.
''' RefreshForm just reruns the load handler.
''' </summary>
Public Class SetupCustomersForm

#Region "Fields"

    Private service As New MelvatoOnlineWebService.Service

#End Region

#Region "Methods"

    Private Sub SetupCustomersForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        CustomersDataGridView.DataSource = service.GetCustomersList()

    End Sub

    Public Sub RefreshForm()
        SetupCustomersForm_Load(Me, Nothing)
    End Sub

    Public Sub RemoveCustomer()
        ' With no row selected there is nothing to remove, so the call does nothing.
        If Me.CustomersDataGridView.SelectedRows.Count = 0 Then Exit Sub

        If Not service.RemoveCustomer(Me.CustomersDataGridView.SelectedRows(0).Cells(0).Value) Then
            MessageBox.Show(String.Format("You can't remove the customer '{0}', becouse there are related data.", Me.CustomersDataGridView.SelectedRows(0).Cells(0).Value), "Removing Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            ' Reloading the whole list drops the removed customer from the grid.
            Me.RefreshForm()
        End If
    End Sub

#End Region

#Region "Events"

    Private Sub CustomersDataGridView_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CustomersDataGridView.MouseDoubleClick

        If Me.CustomersDataGridView.SelectedRows.Count = 0 Then Exit Sub

        Dim customerForm As New SetupCustomerForm
        ' Sharing the MDI parent keeps the detail form inside the same main window.
        customerForm.MdiParent = Me.MdiParent
        customerForm.customer = Me.CustomersDataGridView.SelectedRows(0).Cells(0).Value
        customerForm.Show()

    End Sub

    Private Sub SetupCustomersForm_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated

        Common.ToolBar(CType(Me.ParentForm, MainForm), True, False, True, True, False, False, False, False, False)

    End Sub

#End Region

End Class
