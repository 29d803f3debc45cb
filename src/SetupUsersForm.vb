''' <summary>
''' Shows the user list from the web service in a grid, opens an editing form for a user on
''' double-click, and removes the selected user when asked. Both actions take the user name from the
''' first cell of the first selected row. Refreshing reruns the load handler to rebind the grid, and
''' activation passes the parent form, cast to MainForm, to Common.ToolBar.
''' </summary>
Public Class SetupUsersForm

    Dim service As New MelvatoOnlineWebService.Service

    Private Sub SetupUsersForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.UsersDataGridView.DataSource = service.GetUsersList
    End Sub

    Private Sub UsersDataGridView_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles UsersDataGridView.MouseDoubleClick
        ' With no row selected there is no user name to pass, so nothing opens.
        If UsersDataGridView.SelectedRows.Count = 0 Then Exit Sub
        Dim newSetupUserForm As New SetupUserForm
        newSetupUserForm.MdiParent = Me.MdiParent
        newSetupUserForm.userName = UsersDataGridView.SelectedRows.Item(0).Cells.Item(0).Value

        newSetupUserForm.Show()
    End Sub

    Public Sub RefreshForm()
        ' The load handler ignores its event arguments, so passing Nothing is enough to rebind the
        ' grid.
        SetupUsersForm_Load(Me, Nothing)
    End Sub

    Public Sub RemoveUser()
        If UsersDataGridView.SelectedRows.Count = 0 Then Exit Sub

        ' When the service returns False, the grid is left as it is and only the error message
        ' appears.
        If Not service.RemoveUser(UsersDataGridView.SelectedRows.Item(0).Cells.Item(0).Value) Then
            MessageBox.Show(String.Format("You can't remove the user '{0}', becouse there are related data.", UsersDataGridView.SelectedRows.Item(0).Cells.Item(0).Value), "Removing Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            RefreshForm()
        End If

    End Sub

    Private Sub SetupUsersForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Common.ToolBar(CType(Me.ParentForm, MainForm), True, False, True, True, False, False, False, False, False)
    End Sub

End Class
