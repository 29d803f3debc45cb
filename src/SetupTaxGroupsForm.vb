''' <summary>
''' Shows the service's tax groups in a grid and lets the user open one in an editor or remove it.
''' Loading binds the grid to the service list, RefreshForm reruns that load, and RemoveTaxGroup
''' calls RefreshForm only after a successful removal.
''' </summary>
Public Class SetupTaxGroupsForm
    Dim service As New MelvatoOnlineWebService.Service

    Private Sub SetupTaxGroupsForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TaxGroupsDataGridView.DataSource = service.GetTaxGroupsList
    End Sub

    Private Sub TaxGroupsDataGridView_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TaxGroupsDataGridView.MouseDoubleClick
        If TaxGroupsDataGridView.SelectedRows.Count = 0 Then Exit Sub

        Dim form As New SetupTaxGroupForm
        form.MdiParent = Me.MdiParent

        ' Only the first cell of the first selected row is passed to the editor.
        form.taxGroup = TaxGroupsDataGridView.SelectedRows(0).Cells(0).Value
        form.Show()
    End Sub

    Public Sub RefreshForm()
        ' Passing Nothing for the event arguments is harmless because the load handler never reads
        ' them.
        SetupTaxGroupsForm_Load(Me, Nothing)
    End Sub

    Public Sub RemoveTaxGroup()
        If TaxGroupsDataGridView.SelectedRows.Count = 0 Then Exit Sub

        ' A False result skips the refresh, so the grid keeps its rows.
        If Not service.RemoveTaxGroup(TaxGroupsDataGridView.SelectedRows(0).Cells(0).Value) Then
            MessageBox.Show(String.Format("You can't remove the tax group '{0}', becouse there are related data.", TaxGroupsDataGridView.SelectedRows(0).Cells(0).Value), "Removing Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        RefreshForm()
    End Sub

    Private Sub SetupTaxGroupsForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' Runs on every activation, so the parent's toolbar is reset whenever this form regains
        ' focus.
        Common.ToolBar(Me.ParentForm, True, False, True, True, False, False, False, False, False)
    End Sub
End Class
