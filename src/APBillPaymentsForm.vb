''' <summary>
''' Shows bill payments fetched from the web service in a grid and opens a check form for a
''' double-clicked row. RefreshForm reloads the grid by rerunning the load handler, and activation
''' resets the parent MainForm's toolbar.
''' </summary>
Public Class APBillPaymentsForm

    Dim service As New MelvatoOnlineWebService.Service

    Private Sub APBillPaymentsForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        BillPaymentsDataGridView.DataSource = service.GetBillPaymentsList()
    End Sub

    Private Sub BillPaymentsDataGridView_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
    BillPaymentsDataGridView.MouseDoubleClick
        ' A double-click with no selected row opens nothing.
        If BillPaymentsDataGridView.SelectedRows.Count = 0 Then
            Exit Sub
        End If
        Dim form As New APCheckForm()
        form.MdiParent = Me.MdiParent
        ' Passes the first cell of the first selected row.
        form.check = BillPaymentsDataGridView.SelectedRows(0).Cells(0).Value
        form.isID = True
        form.Show()
    End Sub

    Public Sub RefreshForm()
        ' Passing Nothing as the event args works because the load handler never reads them.
        APBillPaymentsForm_Load(Me, Nothing)
    End Sub

    Private Sub APBillPaymentsForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ToolBar(CType(Me.ParentForm, MainForm), True, False, True, False, False, False, False, False, False)
    End Sub

End Class
