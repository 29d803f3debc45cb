''' <summary>
''' Lists the journal entries from the web service in a grid, opens the selected entry in a detail
''' form on double-click, and deletes it through the same service. The entry used by every action is
''' the value in the first cell of the first selected row, and refreshing simply reruns the Load
''' handler.
''' </summary>
Public Class GLJournalEntriesForm

    ''' <summary>
    ''' One service instance serves both loading and removal.
    ''' </summary>
    Dim service As New MelvatoOnlineWebService.Service

    Private Sub GLJournalEntriesForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        JournalEntriesDataGridView.DataSource = service.GetJournalEntriesList()

    End Sub

    Private Sub JournalEntriesDataGridView_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles JournalEntriesDataGridView.MouseDoubleClick
        ' Without a selected row there is no entry to open.
        If JournalEntriesDataGridView.SelectedRows.Count = 0 Then Return

        Dim frm As New GLJournalEntryForm()
        frm.MdiParent = Me.MdiParent

        frm.journalEntry = JournalEntriesDataGridView.SelectedRows(0).Cells(0).Value

        frm.Show()
    End Sub

    Public Sub RefreshForm()
        GLJournalEntriesForm_Load(Me, Nothing)
    End Sub

    Public Sub RemoveJournalEntry()
        If JournalEntriesDataGridView.SelectedRows.Count = 0 Then Return

        ' A False result leaves the grid unchanged and shows the entry's value; only success
        ' reloads the list.
        If Not service.RemoveJournalEntry(JournalEntriesDataGridView.SelectedRows(0).Cells(0).Value) Then
            MessageBox.Show(String.Format("You can't remove the journal entry '{0}', becouse there are related data.", JournalEntriesDataGridView.SelectedRows(0).Cells(0).Value), _
                            "Removing Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Else
            RefreshForm()

        End If

    End Sub

    Private Sub GLJournalEntriesForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' Reapplies the toolbar settings each time this form becomes active.
        ToolBar(ParentForm, True, False, True, True, False, False, False, False, False)
    End Sub

End Class
