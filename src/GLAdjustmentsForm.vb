' Shows the adjustments returned by the web service in a grid, opening the selected one in a
' GLAdjustmentForm on double-click and removing it on request. Column 0 of the selected row
' supplies the adjustment for both actions, and refreshing reruns the Load handler.
Imports ObleVik.MelvatoOnlineWebService

Public Class GLAdjustmentsForm
    Dim service As New Service

#Region "Form Events"
    Private Sub GLAdjustmentsForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        AdjustmentsDataGridView.DataSource = service.GetAdjustmentsList
    End Sub

    Private Sub AdjustmentsDataGridView_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles AdjustmentsDataGridView.MouseDoubleClick
        If AdjustmentsDataGridView.SelectedRows.Count = 0 Then Exit Sub
        Dim f As New GLAdjustmentForm
        f.MdiParent = Me.MdiParent
        f.adjustment = AdjustmentsDataGridView.SelectedRows(0).Cells(0).Value
        f.Show()
    End Sub
#End Region

#Region "Public"
    Public Sub RefreshForm()
        ' Passing Nothing as the event args is harmless here, since the handler only rebinds the
        ' grid.
        GLAdjustmentsForm_Load(Me, Nothing)
    End Sub

    Public Sub RemoveAdjustment()
        ' Does nothing when no row is selected.
        If AdjustmentsDataGridView.SelectedRows.Count = 0 Then Exit Sub
        ' A False result means the service refused the removal; the grid reloads only on success.
        If Not service.RemoveAdjustment(AdjustmentsDataGridView.SelectedRows(0).Cells(0).Value) Then
            MessageBox.Show(String.Format("You can't remove the adjustment '{0}', becouse there are related data.", AdjustmentsDataGridView.SelectedRows(0).Cells(0).Value), "Removing Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            Me.RefreshForm()
        End If

    End Sub
#End Region

    Private Sub GLAdjustmentsForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Re-applies this form's toolbar state on the parent MainForm each time the form is
        ' activated.
        Common.ToolBar(CType(Me.ParentForm, MainForm), True, False, True, True, False, False, False, False, False)
    End Sub

End Class
