''' <summary>
''' Shows the customer types returned by the web service in a grid and reloads them when the service
''' list is refetched. Double-clicking a selected row opens a detail form for that row's first-cell
''' value, as a child of the same MDI parent. Removal sends the same value to the service, shows an
''' error when the service returns False, and otherwise reloads the grid.
''' </summary>
Public Class SetupCustomerTypesForm

    Private service As New MelvatoOnlineWebService.Service

    Private Sub SetupCustomerTypesForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CustomerTypesDataGridView.DataSource = service.GetCustomerTypesList
    End Sub

    Private Sub CustomerTypesDataGridView_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CustomerTypesDataGridView.MouseDoubleClick
        ' Without a selected row, double-clicking does nothing.
        If CustomerTypesDataGridView.SelectedRows.Count = 0 Then Exit Sub
        Dim setupCustomerTypeForm As New SetupCustomerTypeForm
        setupCustomerTypeForm.MdiParent = Me.MdiParent
        ' The first column's value is the key, and it must be set before Show.
        setupCustomerTypeForm.customerType = CStr(CustomerTypesDataGridView.SelectedRows(0).Cells(0).Value)
        setupCustomerTypeForm.Show()
    End Sub

    Public Sub RefreshForm()
        ' The load handler ignores its arguments, so passing Nothing is harmless.
        SetupCustomerTypesForm_Load(Me, Nothing)
    End Sub

    Public Sub RemoveCustomerType()
        If CustomerTypesDataGridView.SelectedRows.Count = 0 Then Exit Sub
        If Not service.RemoveCustomerType(CStr(CustomerTypesDataGridView.SelectedRows(0).Cells(0).Value)) Then
            MessageBox.Show(String.Format("You can't remove the customer type '{0}', becouse there are related data.", CustomerTypesDataGridView.SelectedRows(0).Cells(0).Value), "Removing Error", MessageBoxButtons.OK, MessageBoxIcon.Hand)
        Else
            ' Reloads only on success, so a refused removal leaves the grid unchanged.
            RefreshForm()
        End If
    End Sub

    Private Sub SetupCustomerTypesForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Reapplies the parent's toolbar flags on every activation.
        Common.ToolBar(CType(Me.ParentForm, MainForm), True, False, True, True, False, False, False, False, False)
    End Sub
End Class
