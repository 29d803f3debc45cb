''' <summary>
''' Lists categories from the web service in a grid and lets the user open one for editing or remove
''' it. The first cell of the selected row is treated as the category name by both the double-click
''' editor and RemoveCategory.
''' </summary>
Public Class SetupCategoriesForm

    Private service As New MelvatoOnlineWebService.Service

    Private Sub SetupCategoriesForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CategoriesDataGridView.DataSource = service.GetCategoriesList()
    End Sub

    Private Sub CategoriesDataGridView_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CategoriesDataGridView.MouseDoubleClick
        If CategoriesDataGridView.SelectedRows.Count = 0 Then Exit Sub
        Dim frm As New SetupCategoryForm
        frm.MdiParent = Me.MdiParent
        ' With no selected row the handler has already exited, so Item(0) is always present here.
        frm.categoryName = CategoriesDataGridView.SelectedRows.Item(0).Cells(0).Value
        frm.Show()
    End Sub

    Public Sub RefreshForm()
        SetupCategoriesForm_Load(Me, Nothing)
    End Sub

    Public Sub RemoveCategory()
        If CategoriesDataGridView.SelectedRows.Count = 0 Then Exit Sub
        ' A False return means the service refused the removal; the grid is reloaded only when it
        ' succeeds.
        If Not service.RemoveCategory(CategoriesDataGridView.SelectedRows.Item(0).Cells(0).Value) Then
            MessageBox.Show(String.Format("You can't remove the category '{0}', becouse there are related data.", CategoriesDataGridView.SelectedRows.Item(0).Cells(0).Value), "Removing Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            RefreshForm()
        End If
    End Sub

    Private Sub SetupCategoriesForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        Common.ToolBar(DirectCast(Me.ParentForm, MainForm), True, False, True, True, False, False, False, False, False)
    End Sub

End Class
