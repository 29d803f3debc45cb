''' <summary>
''' Lists families from the web service in a grid and works on the first selected row, whose first
''' cell identifies the family. A double-click opens a SetupFamilyForm with that value in the shared
''' MDI parent. RemoveFamily asks the service to delete it and reloads the grid through the Load
''' handler only on success. Activation sets the MainForm toolbar.
''' </summary>
Public Class SetupFamiliesForm

    Private service As New MelvatoOnlineWebService.Service

    Private Sub SetupFamiliesForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FamiliesDataGridView.DataSource = service.GetFamiliesList
    End Sub

    Private Sub FamiliesDataGridView_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles FamiliesDataGridView.MouseDoubleClick
        If FamiliesDataGridView.SelectedRows.Count = 0 Then Exit Sub
        Dim familyForm As New SetupFamilyForm

        ' Sharing this form's MDI parent opens the new form inside the same container window.
        familyForm.MdiParent = Me.MdiParent
        familyForm.familyName = FamiliesDataGridView.SelectedRows(0).Cells(0).Value
        familyForm.Show()
    End Sub

    Public Sub RefreshForm()
        SetupFamiliesForm_Load(Me, Nothing)
    End Sub

    Public Sub RemoveFamily()
        If FamiliesDataGridView.SelectedRows.Count = 0 Then Exit Sub
        ' On a False result the grid is left unchanged and the user sees an error naming the
        ' selected family.
        If Not service.RemoveFamily(FamiliesDataGridView.SelectedRows(0).Cells(0).Value) Then
            MessageBox.Show(String.Format("You can't remove the family '{0}', becouse there are related data.", FamiliesDataGridView.SelectedRows(0).Cells(0).Value), "Removing Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        RefreshForm()
    End Sub

    Private Sub SetupFamiliesForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Dim form As MainForm = CType(Me.ParentForm, MainForm)
        Common.ToolBar(form, True, False, True, True, False, False, False, False, False)
    End Sub
End Class
