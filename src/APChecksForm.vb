' Shows a grid of checks from the web service. Double-clicking a row opens a detail form for the
' value in that row's first cell. Removing a check, or calling RefreshForm, reloads the whole grid
' from the service.
Imports System.Windows.Forms

Public Class APChecksForm
    Private service As New MelvatoOnlineWebService.Service

    Private Sub APChecksForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each call replaces the grid's data source with a fresh list, and RefreshForm reuses this
        ' handler to do so.
        ChecksDataGridView.DataSource = service.GetChecksList
    End Sub

    Private Sub ChecksDataGridView_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ChecksDataGridView.MouseDoubleClick
        If ChecksDataGridView.SelectedRows.Count = 0 Then Exit Sub
        Dim checkForm As APCheckForm = New APCheckForm
        checkForm.MdiParent = MdiParent
        checkForm.check = ChecksDataGridView.SelectedRows(0).Cells(0).Value
        checkForm.Show()
    End Sub

    Public Sub RefreshForm()
        APChecksForm_Load(Me, Nothing)
    End Sub

    Public Sub RemoveVoucher()
        If ChecksDataGridView.SelectedRows.Count = 0 Then Exit Sub
        ' When the service returns False, the grid is left as it is and an error box is shown
        ' instead of refreshing.
        If Not service.RemoveVoucher(ChecksDataGridView.SelectedRows(0).Cells(0).Value) Then
            MessageBox.Show(String.Format("You can't remove the check '{0}', becouse there are related data.", ChecksDataGridView.SelectedRows(0).Cells(0).Value), _
                            "Removing Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        RefreshForm()
    End Sub

    Private Sub APChecksForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Each time the form is activated, it resets the toolbar buttons on the parent MainForm.
        Common.ToolBar(CType(Me.ParentForm, MainForm), True, False, True, False, False, False, False, False, False)
    End Sub
End Class
