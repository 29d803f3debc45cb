' Loads the list from service.GetPrintChecksList into the grid when the form opens, and opens an
' APCheckForm in the same MDI parent when a row is double-clicked. RefreshForm and a successful
' RemoveVoucher both reload the grid by rerunning the load handler. On activation it sets the
' parent MainForm's toolbar buttons.
Imports ObleVik.MelvatoOnlineWebService


Public Class APPrintChecksForm
    Private service As New Service

    Private Sub APPrintChecksForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ChecksDataGridView.DataSource = service.GetPrintChecksList()
    End Sub

    Private Sub ChecksDataGridView_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ChecksDataGridView.MouseDoubleClick
        If ChecksDataGridView.SelectedRows.Count = 0 Then Exit Sub
        Dim form As New APCheckForm

        form.MdiParent = MdiParent
        ' The first cell of the first selected row is passed to the detail form as the check key.
        form.check = ChecksDataGridView.SelectedRows(0).Cells(0).Value
        form.Show()
    End Sub

    Public Sub RefreshForm()
        ' The load handler ignores its event args, so Nothing is enough.
        APPrintChecksForm_Load(Me, Nothing)
    End Sub

    Public Sub RemoveVoucher()
        If ChecksDataGridView.SelectedRows.Count = 0 Then Exit Sub
        ' A False result from the service leaves the grid unchanged and shows an error naming the
        ' same key.
        If Not service.RemoveVoucher(ChecksDataGridView.SelectedRows(0).Cells(0).Value) Then
            MessageBox.Show(String.Format("You can't remove the check '{0}', becouse there are related data.", _
                            ChecksDataGridView.SelectedRows(0).Cells(0).Value), "Removing Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            RefreshForm()
        End If

    End Sub

    Private Sub APPrintChecksForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Common.ToolBar(DirectCast(Me.ParentForm, MainForm), True, False, True, False, False, False, False, False, False)

    End Sub
End Class
