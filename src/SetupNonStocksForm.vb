''' <summary>
''' Lists the non-stock items from the web service in a grid and lets the user open one for editing
''' or remove it. Load fills the grid, and RefreshForm simply reruns that load. A double-click hands
''' the first cell of the selected row to a new SetupNonStockForm in the same MDI parent. Removal
''' reloads the list only when the service reports success, and activation sets the main toolbar's
''' buttons.
''' </summary>
Public Class SetupNonStocksForm
    ''' <summary>
    ''' One service proxy is shared by all of this form's calls.
    ''' </summary>
    Dim service As New MelvatoOnlineWebService.Service
    Private Sub SetupNonStocksForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.NonStocksDataGridView.DataSource = service.GetNonStocksList()
    End Sub

    Private Sub NonStocksDataGridView_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NonStocksDataGridView.MouseDoubleClick
        If Me.NonStocksDataGridView.SelectedRows.Count = 0 Then Exit Sub
        Dim nonStockForm As New SetupNonStockForm
        nonStockForm.MdiParent = Me.MdiParent
        ' Cells(0) is the Item Name column, so the item name is the key handed to the edit form.
        nonStockForm.nonStock = Me.NonStocksDataGridView.SelectedRows(0).Cells(0).Value
        nonStockForm.Show()
    End Sub

    Public Sub RefreshForm()
        SetupNonStocksForm_Load(Me, Nothing)
    End Sub

    Public Sub RemoveNonStock()
        If Me.NonStocksDataGridView.SelectedRows.Count = 0 Then Exit Sub
        ' A False result means related data blocks removal; the list reloads only after success.
        If (Not service.RemoveNonStock(Me.NonStocksDataGridView.SelectedRows(0).Cells(0).Value)) Then
            MessageBox.Show(String.Format("You can't remove the non stock item '{0}', becouse there are related data.", Me.NonStocksDataGridView.SelectedRows(0).Cells(0).Value), "Removing Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            Me.RefreshForm()
        End If
    End Sub

    Private Sub SetupNonStocksForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        Common.ToolBar(CType(Me.ParentForm, MainForm), True, False, True, True, False, False, False, False, False)
    End Sub
End Class
