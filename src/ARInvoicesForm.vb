''' <summary>
''' Shows the web service's invoice list in a grid, opens a double-clicked invoice in an
''' ARInvoiceForm under the same MDI parent, and removes the selected invoice through the service.
''' The first cell of the selected row serves as the invoice key for both actions, and refreshing
''' re-runs the load handler to refetch the list.
''' </summary>
Public Class ARInvoicesForm


    Dim service As New MelvatoOnlineWebService.Service

#Region " Form Methodes "

    Private Sub ARInvoicesForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Setting form settings
        InvoicesDataGridView.DataSource = service.GetInvoicesList

    End Sub

    Private Sub InvoicesDataGridView_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles InvoicesDataGridView.MouseDoubleClick

        ' With no selected row, nothing opens, so SelectedRows.Item(0) is never read on an empty
        ' collection.
        If InvoicesDataGridView.SelectedRows.Count = 0 Then Exit Sub

        'Opening selected Invoice
        Dim invoiceForm As New ARInvoiceForm

        'We are doing all this to make sure that the child form is docked in the mdi parent
        invoiceForm.MdiParent = Me.MdiParent

        invoiceForm.invoice = InvoicesDataGridView.SelectedRows.Item(0).Cells(0).Value
        invoiceForm.Show()

    End Sub

    Public Sub RefreshForm()

        ARInvoicesForm_Load(Me, Nothing)

    End Sub

    Public Sub RemoveInvoice()

        If InvoicesDataGridView.SelectedRows.Count = 0 Then Exit Sub

        ' A False result leaves the grid as is and shows an error blaming related data; only
        ' success refetches the list.
        If Not service.RemoveInvoice(InvoicesDataGridView.SelectedRows.Item(0).Cells(0).Value) Then
            MessageBox.Show(String.Format("You can't remove the invoice '{0}', becouse there are related data.", InvoicesDataGridView.SelectedRows.Item(0).Cells(0).Value), "Removing Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            RefreshForm()
        End If

    End Sub

    Private Sub ARInvoicesForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

        'Setting menu and toolbar enfable options
        Common.ToolBar(DirectCast(Me.ParentForm, MainForm), True, False, True, True, False, False, False, False, False)

    End Sub

#End Region

End Class
