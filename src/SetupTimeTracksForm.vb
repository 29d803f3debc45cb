' Lists time tracks from the web service in a grid and lets the user open or remove the selected
' one. The grid is filled on Load and again by RefreshForm. Double-clicking opens an edit form
' under the same MDI parent, passing it the first cell of the selected row. RemoveTimeTrack sends
' that same cell value to the service and reloads the grid only if the service accepts the
' removal.
Imports System.Windows.Forms

Public Class SetupTimeTracksForm

    Private service As New MelvatoOnlineWebService.Service

    Private Sub SetupTimeTracksForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TimeTracksDataGridView.DataSource = service.GetTimeTracksList
    End Sub

    Private Sub TimeTracksDataGridView_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TimeTracksDataGridView.MouseDoubleClick
        If Me.TimeTracksDataGridView.SelectedRows.Count = 0 Then Exit Sub
        Dim timeTrackForm As New SetupTimeTrackForm

        timeTrackForm.MdiParent = Me.MdiParent
        ' The first cell's value is the key shared by the edit form and by RemoveTimeTrack.
        timeTrackForm.timeTrack = Me.TimeTracksDataGridView.SelectedRows(0).Cells(0).Value
        timeTrackForm.Show()
    End Sub

    Public Sub RefreshForm()

        ' Reuses the Load handler to rebind the grid to a fresh list; the handler ignores its
        ' arguments, so Nothing is fine.
        SetupTimeTracksForm_Load(Me, Nothing)
    End Sub

    Public Sub RemoveTimeTrack()
        If Me.TimeTracksDataGridView.SelectedRows.Count = 0 Then Exit Sub

        ' A False result means the service refused the removal; the message is shown and the grid
        ' is left unchanged.
        If Not service.RemoveTimeTrack(Me.TimeTracksDataGridView.SelectedRows(0).Cells(0).Value) Then
            MessageBox.Show(String.Format("You can't remove the time track '{0}', becouse there are related data.", Me.TimeTracksDataGridView.SelectedRows(0).Cells(0).Value), "Removing Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        RefreshForm()
    End Sub

    Private Sub SetupTimeTracksForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ToolBar(Me.ParentForm, True, False, True, True, False, False, False, False, False)
    End Sub
End Class
