''' <summary>
''' Shows the vouchers list from the web service in a grid and opens a voucher form for the selected
''' row. RefreshForm re-queries the list by rerunning the load handler. RemoveVoucher asks the
''' service to delete the selected voucher and reloads the grid only when the call succeeds. Both
''' opening and removing use the first cell of the selected row as the voucher key.
''' </summary>
Public Class APVouchersForm
    Dim service As New MelvatoOnlineWebService.Service

    Private Sub APVouchersForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        VouchersDataGridView.DataSource = service.GetVouchersList
    End Sub

    Private Sub VouchersDataGridView_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles VouchersDataGridView.MouseDoubleClick
        ' A double-click with no row selected does nothing.
        If VouchersDataGridView.SelectedRows.Count = 0 Then Exit Sub
        Dim window As New APVoucherForm
        ' The voucher form opens under the same MDI parent as this list.
        window.MdiParent = Me.MdiParent
        window.voucher = VouchersDataGridView.SelectedRows(0).Cells(0).Value
        window.Show()
    End Sub

    Public Sub RefreshForm()
        ' Nothing is passed as the event args because the load handler does not read them.
        APVouchersForm_Load(Me, Nothing)
    End Sub

    Public Sub RemoveVoucher()
        If VouchersDataGridView.SelectedRows.Count = 0 Then Exit Sub
        ' A False result keeps the grid as it is and shows an error instead of reloading.
        If Not service.RemoveVoucher(VouchersDataGridView.SelectedRows(0).Cells(0).Value) Then
            MessageBox.Show(String.Format("You can't remove the voucher '{0}', becouse there are related data.", VouchersDataGridView.SelectedRows(0).Cells(0).Value), "Removing Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            RefreshForm()
        End If
    End Sub


    Private Sub APVouchersForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Common.ToolBar(Me.ParentForm, True, False, True, True, False, False, False, False, False)
    End Sub
End Class
