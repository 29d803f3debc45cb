''' <summary>
''' Shows the memorized transactions returned by the web service in a grid, opens the selected one
''' in a separate setup form on double-click, and removes it through the service. Reloading and
''' refreshing share one path, so after a successful removal the whole list is fetched again. Each
''' time the form is activated, it sets the parent MainForm's toolbar.
''' </summary>
Public Class SetupMemorizedTransactionsForm
    Private service As New MelvatoOnlineWebService.Service

    Private Sub SetupMemorizedTransactionsForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MemorizedTransactionsDataGridView.DataSource = service.GetMemorizedTransactionsList
    End Sub

    Private Sub MemorizedTransactionsDataGridView_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MemorizedTransactionsDataGridView.MouseDoubleClick
        If MemorizedTransactionsDataGridView.SelectedRows.Count = 0 Then Exit Sub
        Dim frm As New SetupMemorizedTransactionForm
        frm.MdiParent = Me.MdiParent
        ' The first cell of the selected row is used as the transaction's identifier and handed to
        ' the setup form as text.
        frm.memorizedTransaction = CStr(MemorizedTransactionsDataGridView.SelectedRows(0).Cells(0).Value)
        frm.Show()
    End Sub

    Public Sub RefreshForm()
        ' Passing Nothing for the event arguments works because the Load handler never reads them.
        SetupMemorizedTransactionsForm_Load(Me, Nothing)
    End Sub

    Public Sub RemoveMemorizedTransaction()
        If MemorizedTransactionsDataGridView.SelectedRows.Count = 0 Then Exit Sub
        ' When the service returns False, the error is shown and the grid is not reloaded.
        If Not service.RemoveMemorizedTransaction(CStr(MemorizedTransactionsDataGridView.SelectedRows(0).Cells(0).Value)) Then
            MessageBox.Show(String.Format("You can't remove the memorized transaction '{0}', becouse there are related data.", MemorizedTransactionsDataGridView.SelectedRows(0).Cells(0).Value), "Removing Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        RefreshForm()
    End Sub

    Private Sub SetupMemorizedTransactionsForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Common.ToolBar(CType(ParentForm, MainForm), True, False, True, True, False, False, False, False, False)
    End Sub

End Class
