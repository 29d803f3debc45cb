''' <summary>
''' Lists every customer message from the web service in a grid and opens SetupCustomerMessageForm
''' for the row the user double-clicks. The first cell of the selected row is used as the message
''' key, both for editing and for removal. After a successful removal the list is reloaded from the
''' service.
''' </summary>
Public Class SetupCustomerMessagesForm

    Private service As New MelvatoOnlineWebService.Service

    Private Sub SetupCustomerMessagesForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CustomerMessagesDataGridView.DataSource = service.GetCustomerMessagesList()
    End Sub

    Private Sub CustomerMessagesDataGridView_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CustomerMessagesDataGridView.MouseDoubleClick

        ' A double-click that leaves no row selected does nothing.
        If CustomerMessagesDataGridView.SelectedRows.Count = 0 Then Exit Sub

        Dim setupCustomerMessageForm As New SetupCustomerMessageForm
        setupCustomerMessageForm.MdiParent = Me.MdiParent
        ' Setting the key before Show makes the child's Load fetch this message in update mode.
        setupCustomerMessageForm.customerMessage = CType(CustomerMessagesDataGridView.SelectedRows(0).Cells(0).Value, String)
        setupCustomerMessageForm.Show()

    End Sub

    Public Sub RefreshForm()

        SetupCustomerMessagesForm_Load(Me, Nothing)

    End Sub

    Public Sub RemoveCustomerMessage()

        If CustomerMessagesDataGridView.SelectedRows.Count = 0 Then Exit Sub

        ' The service returns False when related data blocks the removal; the error is shown and
        ' the grid is left unchanged.
        If Not service.RemoveCustomerMessage(CType(CustomerMessagesDataGridView.SelectedRows(0).Cells(0).Value, String)) Then
            MessageBox.Show(String.Format("You can't remove the customer message '{0}', becouse there are related data.", CustomerMessagesDataGridView.SelectedRows(0).Cells(0).Value), "Removing Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        ' Reloading the grid drops the removed row.
        RefreshForm()

    End Sub

    Private Sub SetupCustomerMessagesForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated

        ToolBar(CType(Me.ParentForm, MainForm), True, False, True, True, False, False, False, False, False)

    End Sub

End Class
