''' <summary>
''' Loads the account list from the web service into a grid and treats the second cell of the
''' selected row as the account key. Double-clicking opens an account form for that key, and
''' clicking a cell in that column opens a register form. RemoveAccount asks the service to delete
''' the account and reloads the grid only on success. RefreshForm re-queries by reusing the load
''' handler.
''' </summary>
Public Class GLAccountsForm

    Private service As New MelvatoOnlineWebService.Service  'Local nebulaonline variable to handle the web service functions

    Private Sub LedgerAccountsForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Load account data into the grid
        AccountsDataGridView.DataSource = service.GetAccountsList()

    End Sub
    Private Sub AccountsDataGridView_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles AccountsDataGridView.MouseDoubleClick
        ' With no selected row there is no account key to pass on.
        If AccountsDataGridView.SelectedRows.Count = 0 Then Return
        Dim form As New GLAccountForm
        form.MdiParent = Me.MdiParent
        form.account = CStr(AccountsDataGridView.SelectedRows.Item(0).Cells(1).Value)
        form.Show()
    End Sub

    Public Sub RefreshForm()
        ' The load handler ignores its arguments, so passing Nothing is enough.
        LedgerAccountsForm_Load(Me, Nothing)
    End Sub

    Public Sub RemoveAccount()
        If AccountsDataGridView.SelectedRows.Count = 0 Then Return
        ' A False result is taken to mean related data blocks removal, and the grid is left
        ' unchanged.
        If Not service.RemoveAccount(CStr(AccountsDataGridView.SelectedRows.Item(0).Cells(1).Value)) Then
            MessageBox.Show(String.Format("You can't remove the account '{0}', becouse there are related data.", AccountsDataGridView.SelectedRows.Item(0).Cells(1).Value), "Removing Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            RefreshForm()
        End If

    End Sub


    Private Sub LedgerAccountsForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' The parent form must be a MainForm, or DirectCast throws.
        ToolBar(DirectCast(ParentForm, MainForm), True, False, True, True, False, False, False, False, False)
    End Sub

    Private Sub AccountsDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles AccountsDataGridView.CellContentClick
        If (e.ColumnIndex = 1) Then
            Dim form As New GLAccountRegisterForm
            form.MdiParent = Me.MdiParent
            form.account = CStr(AccountsDataGridView.SelectedRows.Item(0).Cells(1).Value)
            form.Show()
        End If

    End Sub
End Class
