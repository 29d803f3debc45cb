' Lists transfers fetched from the web service in a grid and opens a GLTransferForm for the row
' the user double-clicks. It also lets a caller remove the selected transfer and then reload the
' list. The first cell of the selected row serves as the transfer key for both opening and
' removal.
Imports ObleVik.MelvatoOnlineWebService

Public Class GLTransfersForm
    Dim service As New Service

    Private Sub GLTransfersForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TransfersDataGridView.DataSource = service.GetTransfersList
    End Sub

    Private Sub TransfersDataGridView_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TransfersDataGridView.MouseDoubleClick
        ' A double-click with no selected row does nothing.
        If TransfersDataGridView.SelectedRows.Count = 0 Then Exit Sub
        Dim transferForm As New GLTransferForm
        transferForm.MdiParent = Me.MdiParent
        transferForm.transfer = TransfersDataGridView.SelectedRows(0).Cells(0).Value
        transferForm.Show()
    End Sub

    Sub RefreshForm()
        ' Reloads by re-running the Load handler, which rebinds the grid to a freshly fetched
        ' list.
        GLTransfersForm_Load(Me, Nothing)
    End Sub

    Sub RemoveTransfer()
        If TransfersDataGridView.SelectedRows.Count = 0 Then Exit Sub
        ' A False result means the service refused the removal, so the list is reloaded only after
        ' a successful removal.
        If Not service.RemoveTransfer(TransfersDataGridView.SelectedRows(0).Cells(0).Value) Then
            MessageBox.Show(String.Format("You can't remove the transfer '{0}', becouse there are related data.", TransfersDataGridView.SelectedRows(0).Cells(0).Value), "Removing Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            RefreshForm()
        End If
    End Sub

    Private Sub GLTransfersForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Resets the parent form's toolbar each time this form becomes active.
        Common.ToolBar(Me.ParentForm, True, False, True, True, False, False, False, False, False)
    End Sub
End Class
