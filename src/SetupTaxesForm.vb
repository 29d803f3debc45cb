Public Class SetupTaxesForm

    ' Variables
    Dim service As New ObleVik.MelvatoOnlineWebService.Service

    '
    ' SetupTaxesForm_Load
    '
    Private Sub SetupTaxesForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The data source is replaced on every call, so the grid always reflects the service's
        ' current list.
        Me.TaxesDataGridView.DataSource = service.GetTaxesList()

    End Sub

    '
    ' TaxesDataGridView_MouseDoubleClick
    '
    Private Sub TaxesDataGridView_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TaxesDataGridView.MouseDoubleClick

        ' Guards the Item(0) access below against an empty selection.
        If TaxesDataGridView.SelectedRows.Count = 0 Then Exit Sub

        ' Setup create&edit tax form
        Dim form As New SetupTaxForm
        form.MdiParent = Me.MdiParent
        form.tax = CStr(TaxesDataGridView.SelectedRows.Item(0).Cells(0).Value)
        form.Show()

    End Sub

    '
    ' RefreshForm
    '
    Public Sub RefreshForm()

        Call SetupTaxesForm_Load(Me, Nothing)

    End Sub

    '
    ' RemoveTax
    '
    Public Sub RemoveTax()
        If TaxesDataGridView.SelectedRows.Count = 0 Then Exit Sub

        ' On False, the message quotes the same key, and the grid is not reloaded.
        If Not service.RemoveTax(CStr(TaxesDataGridView.SelectedRows.Item(0).Cells(0).Value)) Then

            MessageBox.Show(String.Format("You can't remove the tax '{0}', becouse there are related data.", TaxesDataGridView.SelectedRows.Item(0).Cells(0).Value), "Removing Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Else

            RefreshForm()

        End If

    End Sub

    '
    ' SetupTaxesForm_Activated
    '
    Private Sub SetupTaxesForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

        ' These toolbar flags match the shipping methods list form's flags.
        Call Common.ToolBar(CType(Me.ParentForm, MainForm), True, False, True, True, False, False, False, False, False)

    End Sub

End Class
