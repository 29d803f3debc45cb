' Shows the service's term list in a grid, where double-clicking opens the selected term in a
' SetupTermForm and RemoveTerm deletes it. RefreshForm reuses the Load handler, so each reload
' rebinds the grid from a new service call.
Imports System.Windows.Forms
Imports ObleVik.MelvatoOnlineWebService

Public Class SetupTermsForm

    Private service As New Service

    Private Sub SetupTermsForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TermsDataGridView.DataSource = service.GetTermsList()
    End Sub

    Private Sub TermsDataGridView_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TermsDataGridView.MouseDoubleClick
        If TermsDataGridView.SelectedRows.Count = 0 Then Return
        Dim termForm As New SetupTermForm
        termForm.MdiParent = Me.MdiParent
        ' The term is taken from the first cell of the first selected row, converted to a String.
        termForm.term = CStr(TermsDataGridView.SelectedRows(0).Cells(0).Value)
        termForm.Show()
    End Sub

    Public Sub RefreshForm()
        SetupTermsForm_Load(Me, Nothing)
    End Sub

    Sub RemoveTerm()
        If TermsDataGridView.SelectedRows.Count = 0 Then Return
        ' When the service returns False, only a message is shown and the grid is not reloaded.
        If Not service.RemoveTerm(TermsDataGridView.SelectedRows(0).Cells(0).Value) Then
            MessageBox.Show(String.Format("You can't remove the term '{0}', becouse there are related data.", TermsDataGridView.SelectedRows(0).Cells(0).Value), "Removing Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            RefreshForm()
        End If
    End Sub

    Private Sub SetupTermsForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        Dim parentMainForm As MainForm = ParentForm

        ' This runs on every activation of the form.
        ToolBar(parentMainForm, True, False, True, True, False, False, False, False, False)
    End Sub
End Class
