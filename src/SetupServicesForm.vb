''' <summary>
''' Loads the service list from the web service into a grid and lets the user open or delete the
''' selected row. A double-click opens SetupServiceForm in the same MDI parent for the first
''' selected row, keyed by the row's first cell value. RemoveService deletes that row through the
''' web service and reloads the grid only when the call succeeds.
''' </summary>
Public Class SetupServicesForm
    Dim service As New MelvatoOnlineWebService.Service
    Private Sub SetupServicesForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ServicesDataGridView.DataSource = service.GetServicesList()
    End Sub

    Private Sub ServicesDataGridView_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ServicesDataGridView.MouseDoubleClick
        If Me.ServicesDataGridView.SelectedRows.Count = 0 Then Exit Sub
        Dim serviceForm As New SetupServiceForm
        serviceForm.MdiParent = Me.MdiParent
        serviceForm.serviceI = Me.ServicesDataGridView.SelectedRows(0).Cells(0).Value
        serviceForm.Show()
    End Sub

    Public Sub RefreshForm()
        ' Reruns the Load handler, which rebinds the grid to a fresh list from the web service.
        SetupServicesForm_Load(Me, Nothing)
    End Sub

    Public Sub RemoveService()
        If Me.ServicesDataGridView.SelectedRows.Count = 0 Then Exit Sub
        ' A False result is reported to the user as related data blocking removal, and the grid is
        ' left as it was.
        If (Not service.RemoveService(Me.ServicesDataGridView.SelectedRows(0).Cells(0).Value)) Then
            MessageBox.Show(String.Format("You can't remove the service '{0}', becouse there are related data.", Me.ServicesDataGridView.SelectedRows(0).Cells(0).Value), "Removing Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            Me.RefreshForm()
        End If
    End Sub

    Private Sub SetupServicesForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        Common.ToolBar(CType(Me.ParentForm, MainForm), True, False, True, True, False, False, False, False, False)
    End Sub
End Class
