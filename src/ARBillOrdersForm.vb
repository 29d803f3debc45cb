''' <summary>
''' Lists bill orders fetched from the web service in a grid, opens a chosen order in its own form,
''' and saves checked rows back. Save validates every checked row, then sends each checked row's
''' order number and app number, then reloads the list.
''' </summary>
Public Class ARBillOrdersForm

    Private service As New MelvatoOnlineWebService.Service

    Private Sub ARBillOrdersForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        BillOrdersDataGridView.DataSource = service.GetBillOrdersList
    End Sub

    Private Sub BillOrdersDataGridView_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BillOrdersDataGridView.MouseDoubleClick
        If BillOrdersDataGridView.SelectedRows.Count = 0 Then Exit Sub
        ' Opens the order from the first selected row's first cell as a sibling MDI child.
        Dim frm As New AROrderForm()
        frm.MdiParent = Me.MdiParent
        frm.order = CStr(BillOrdersDataGridView.SelectedRows(0).Cells(0).Value)
        frm.Show()
    End Sub

    Public Sub RefreshForm()
        ARBillOrdersForm_Load(Me, Nothing)
    End Sub

    Public Sub Save()
        ' Commits pending cell edits into the bound items before they are read.
        BillOrdersDataGridView.EndEdit()
        BillOrderItemBindingSource.EndEdit()
        ' Every row is validated before any save call, so one checked row without an app number
        ' cancels the whole save.
        For Each item As MelvatoOnlineWebService.BillOrderItem In BillOrdersDataGridView.DataSource
            If item.Checked And String.IsNullOrEmpty(item.AppNumber) Then
                MessageBox.Show(String.Format("Incorrect App Number Value in order {0}.", item.OrdeNo), "Bill Orders", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
        Next
        For Each item As MelvatoOnlineWebService.BillOrderItem In BillOrdersDataGridView.DataSource
            If item.Checked Then
                service.SaveBillOrder(item.OrdeNo, item.AppNumber)
            End If
        Next
        Me.RefreshForm()
    End Sub

    Private Sub ARBillOrdersForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ToolBar(Me.ParentForm(), False, True, True, False, False, False, False, False, False)
    End Sub
End Class
