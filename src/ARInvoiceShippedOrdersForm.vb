Public Class ARInvoiceShippedOrdersForm

    Dim service As New MelvatoOnlineWebService.Service

#Region " Form Methodes "

    ''' <summary>
    ''' The row count picks the title: 0 keeps the plain title, 1 uses the singular text, and 3 rows
    ''' put 3 into the plural text.
    ''' </summary>
    Private Sub ARInvoiceShippedOrdersForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Setting form settings
        InvoiceShippedOrdersDataGridView.DataSource = service.GetInvoiceShippedOrdersList

        'Setting form Text
        Select Case InvoiceShippedOrdersDataGridView.RowCount

            'If there aren't any Order items
            Case 0
                Text = "Invoice Orders"

                'If there only one Order item
            Case 1
                Text = String.Format("Invoice Orders - 1 order was invoiced")

                'If there are more than 1 Order items
            Case Else
                Text = String.Format("Invoice Orders - {0} orders ware invoiced", InvoiceShippedOrdersDataGridView.RowCount)

        End Select

    End Sub

    ''' <summary>
    ''' Fires for a double-click anywhere on the grid and opens the row already selected;
    ''' MultiSelect is off, so at most one row is selected.
    ''' </summary>
    Private Sub InvoiceShippedOrdersDataGridView_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles InvoiceShippedOrdersDataGridView.MouseDoubleClick

        If InvoiceShippedOrdersDataGridView.SelectedRows.Count = 0 Then Exit Sub

        'Opening selected Order
        Dim orderForm As New AROrderForm

        'We are doing all this to make sure that the child form is docked in the mdi parent
        orderForm.MdiParent = Me.MdiParent

        ' Cells(0) is the Order No column.
        orderForm.order = InvoiceShippedOrdersDataGridView.SelectedRows.Item(0).Cells(0).Value
        orderForm.Show()

    End Sub

    Public Sub RefreshForm()

        ' Re-runs the load with no event args, which fetches the list again and recomputes the
        ' title.
        ARInvoiceShippedOrdersForm_Load(Me, Nothing)

    End Sub

    ''' <summary>
    ''' DirectCast requires the parent form to be a MainForm.
    ''' </summary>
    Private Sub ARInvoiceShippedOrdersForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

        'Setting menu and toolbar enfable options
        Common.ToolBar(DirectCast(Me.ParentForm, MainForm), False, False, True, False, False, False, False, False, False)
    End Sub

#End Region

End Class
