''' <summary>
''' Shows the credits list from the web service in a grid and acts on the selected row, whose first
''' cell holds the value passed on. Double-click opens an ARCreditForm as a sibling MDI child.
''' RemoveCredit asks the service to delete, and only on success reruns the load handler through
''' RefreshForm to rebind the grid.
''' </summary>
Public Class ARCreditsForm

    Dim service As New MelvatoOnlineWebService.Service

    Private Sub ARCreditsForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CreditsDataGridView.DataSource = service.GetCreditsList()
    End Sub

    Private Sub CreditsDataGridView_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CreditsDataGridView.MouseDoubleClick
        If CreditsDataGridView.SelectedRows.Count = 0 Then Return
        Dim creditForm As New ARCreditForm()
        creditForm.MdiParent = Me.MdiParent
        creditForm.credit = CreditsDataGridView.SelectedRows(0).Cells(0).Value
        creditForm.Show()
    End Sub

    Public Sub RefreshForm()
        ARCreditsForm_Load(Me, Nothing)
    End Sub

    Public Sub RemoveCredit()
        If CreditsDataGridView.SelectedRows.Count = 0 Then Return
        ' On False nothing reloads, and the user sees an error naming the value.
        If Not service.RemoveCredit(CreditsDataGridView.SelectedRows(0).Cells(0).Value) Then
            MessageBox.Show(String.Format("You can't remove the credit '{0}', becouse there are related data.", CreditsDataGridView.SelectedRows(0).Cells(0).Value), "Removing Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            RefreshForm()
        End If
    End Sub

    Private Sub ARCreditsForm_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' DirectCast throws if the parent form is not a MainForm.
        Dim frm As MainForm = DirectCast(Me.ParentForm, MainForm)
        Common.ToolBar(frm, True, False, True, True, False, False, False, False, False)
    End Sub
End Class
