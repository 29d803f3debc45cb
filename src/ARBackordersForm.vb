''' <summary>
''' Shows the backorders list from the web service in a grid and opens an order form for the
''' double-clicked row. The first cell of the selected row is passed to that form as its order.
''' RefreshForm re-queries the list by rerunning the load handler.
''' </summary>
Public Class ARBackordersForm
    Dim service As New MelvatoOnlineWebService.Service

    Private Sub ARBackordersForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        BackordersDataGridView.DataSource = service.GetBackordersList
    End Sub

    Private Sub BackordersDataGridView_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BackordersDataGridView.MouseDoubleClick
        If BackordersDataGridView.SelectedRows.Count = 0 Then Exit Sub
        Dim window As New AROrderForm
        window.MdiParent = Me.MdiParent
        window.order = BackordersDataGridView.SelectedRows(0).Cells(0).Value
        window.Show()
    End Sub

    Public Sub RefreshForm()
        ARBackordersForm_Load(Me, Nothing)
    End Sub

    Private Sub ARBackordersForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Each time this form is activated, it passes its own set of flags for the parent's
        ' toolbar.
        Common.ToolBar(Me.ParentForm, False, False, True, False, False, False, False, False, False)
    End Sub
End Class
