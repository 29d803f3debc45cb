''' <summary>
''' Lists vendors from the web service in a grid and acts on the selected row, taking its first cell
''' as the vendor key. A double-click opens a SetupVendorForm for that key under the same MDI
''' parent. RemoveVendor asks the service to delete the vendor and reloads the grid on success.
''' RefreshForm simply repeats the load.
''' </summary>
Public Class SetupVendorsForm

    Private service As New MelvatoOnlineWebService.Service

    Private Sub SetupVendorsForm_Load(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles Me.Load

        VendorsDataGridView.DataSource = service.GetVendorsList

    End Sub

    Private Sub VendorsDataGridView_MouseDoubleClick(ByVal sender As Object, _
        ByVal e As System.Windows.Forms.MouseEventArgs) _
    Handles VendorsDataGridView.MouseDoubleClick

        ' A double-click with no selected row does nothing.
        If VendorsDataGridView.SelectedRows.Count = 0 Then Exit Sub

        Dim vendorForm As New SetupVendorForm
        vendorForm.MdiParent = MdiParent
        vendorForm.vendor = VendorsDataGridView.SelectedRows(0).Cells(0).Value
        vendorForm.Show()

    End Sub

    Public Sub RefreshForm()

        SetupVendorsForm_Load(Me, Nothing)

    End Sub

    Public Sub RemoveVendor()

        If VendorsDataGridView.SelectedRows.Count = 0 Then Exit Sub

        ' A False result means the service refused the removal, and the same first-cell key is
        ' shown in the message.
        If Not service.RemoveVendor(VendorsDataGridView.SelectedRows(0).Cells(0).Value) Then
            MessageBox.Show( _
             String.Format( _
              "You can't remove the vendor '{0}', becouse there are related data.", _
               VendorsDataGridView.SelectedRows(0).Cells(0).Value), _
               "Removing Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            ' Reloads the list so the removed vendor disappears from the grid.
            RefreshForm()
        End If

    End Sub

    Private Sub SetupVendorsForm_Activated(ByVal sender As Object, _
        ByVal e As System.EventArgs) Handles Me.Activated

        ' Reapplies this list form's toolbar state whenever it becomes the active child.
        ToolBar(ParentForm, True, False, True, True, False, False, False, False, False)

    End Sub

End Class
