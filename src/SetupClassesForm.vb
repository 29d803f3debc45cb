' Lists classes from the web service in a grid and acts on the selected row, whose first cell
' holds the class key. Double-clicking opens a SetupClassForm for that key as a sibling MDI child,
' and RemoveClass asks the service to delete it, reloading the grid on success.
Imports ObleVik.MelvatoOnlineWebService

Public Class SetupClassesForm

    Private service As New MelvatoOnlineWebService.Service

    Private Sub SetupClassesForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ClassesDataGridView.DataSource = service.GetClassesList
    End Sub

    Private Sub ClassesDataGridView_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ClassesDataGridView.MouseDoubleClick
        If ClassesDataGridView.SelectedRows.Count = 0 Then Exit Sub
        Dim frm As New SetupClassForm
        frm.MdiParent = Me.MdiParent
        frm.classI = CType(ClassesDataGridView.SelectedRows(0).Cells(0).Value, String)
        frm.Show()
    End Sub

    Public Sub RefreshForm()
        SetupClassesForm_Load(Me, Nothing)
    End Sub

    Public Sub RemoveClass()
        If ClassesDataGridView.SelectedRows.Count = 0 Then Exit Sub
        ' A False result is reported as related data blocking the removal, and in that case the
        ' grid is not reloaded.
        If Not service.RemoveClass(CType(ClassesDataGridView.SelectedRows(0).Cells(0).Value, String)) Then
            MessageBox.Show(String.Format("You can't remove the class '{0}', becouse there are related data.", ClassesDataGridView.SelectedRows(0).Cells(0).Value), "Removing Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            RefreshForm()
        End If
    End Sub

    Private Sub SetupClassesForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Common.ToolBar(CType(Me.ParentForm, MainForm), True, False, True, True, False, False, False, False, False)
    End Sub
End Class
