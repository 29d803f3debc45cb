''' <summary>
''' Shows the project list from the web service in a grid, opens a SetupProjectForm for the selected
''' project on double-click, and removes the selected project through the service, reloading the
''' grid only when the service reports success.
''' </summary>
Public Class SetupProjectsForm

    'a key to the Melvato WEB server
    Private service As New MelvatoOnlineWebService.Service

    Private Sub SetupProjectsForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Replaces the grid's entire data source with a freshly fetched list; RefreshForm reuses
        ' this handler with Nothing as the event args, which it never reads.
        ProjectsDataGridView.DataSource = service.GetProjectsList
    End Sub

    Private Sub ProjectsDataGridView_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ProjectsDataGridView.MouseDoubleClick
        If ProjectsDataGridView.SelectedRows.Count = 0 Then Exit Sub
        Dim form As New SetupProjectForm()
        form.MdiParent = MdiParent
        ' The first cell of the first selected row is the project name passed to the detail form.
        form.project = CStr(ProjectsDataGridView.SelectedRows(0).Cells(0).Value)
        form.Show()
    End Sub

    Public Sub RefreshForm()
        SetupProjectsForm_Load(Me, Nothing)
    End Sub

    Public Sub RemoveProject()
        If ProjectsDataGridView.SelectedRows.Count = 0 Then Exit Sub
        ' A False result is reported to the user as related data blocking removal.
        If Not service.RemoveProject(CStr(ProjectsDataGridView.SelectedRows(0).Cells(0).Value)) Then
            MessageBox.Show(String.Format("You can't remove the project '{0}'" + _
              ", becouse there are related data.", ProjectsDataGridView.SelectedRows(0).Cells(0).Value), "Removing Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            RefreshForm()
        End If
    End Sub

    Private Sub SetupProjectsForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' Reapplies this form's toolbar flags on every activation, so switching between MDI
        ' children restores them.
        Common.ToolBar(CType(ParentForm, MainForm), _
                        True, _
                        False, _
                        True, _
                        True, _
                        False, _
                        False, _
                        False, _
                        False, _
                        False)
    End Sub

End Class
