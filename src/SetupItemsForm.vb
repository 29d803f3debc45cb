''' <summary>
''' Shows the web service's item list in a grid and opens an edit form for the double-clicked row.
''' RefreshForm reloads the grid by rerunning the load handler. RemoveItem asks the service to
''' delete the selected row's item: on success it reloads the grid, and on refusal it shows an
''' error.
''' </summary>
Public Class SetupItemsForm
    Dim service As New MelvatoOnlineWebService.Service
    Private Sub SetupItemsForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ItemsDataGridView.DataSource = service.GetItemsList()
    End Sub

    Private Sub ItemsDataGridView_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ItemsDataGridView.MouseDoubleClick
        ' A double-click with no row selected opens nothing; otherwise only the first selected row
        ' is used.
        If Me.ItemsDataGridView.SelectedRows.Count = 0 Then Exit Sub
        Dim itemForm As New SetupItemForm
        itemForm.MdiParent = Me.MdiParent
        ' Cells(0) is the Item Name column, so the item name is the key handed to the edit form.
        itemForm.item = Me.ItemsDataGridView.SelectedRows(0).Cells(0).Value
        itemForm.Show()
    End Sub

    Public Sub RefreshForm()
        SetupItemsForm_Load(Me, Nothing)
    End Sub

    Public Sub RemoveItem()
        If Me.ItemsDataGridView.SelectedRows.Count = 0 Then Exit Sub
        ' A False result means the service kept the item, so the grid is left as it was.
        If (Not service.RemoveItem(Me.ItemsDataGridView.SelectedRows(0).Cells(0).Value)) Then
            MessageBox.Show(String.Format("You can't remove the item '{0}', becouse there are related data.", Me.ItemsDataGridView.SelectedRows(0).Cells(0).Value), "Removing Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            Me.RefreshForm()
        End If
    End Sub

    Private Sub SetupItemsForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' Each form sets its own flags when it becomes active, so the main window's toolbar is
        ' rebuilt here every time.
        Common.ToolBar(CType(Me.ParentForm, MainForm), True, False, True, True, False, False, False, False, False)
    End Sub
End Class
