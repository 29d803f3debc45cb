''' <summary>
''' Shows the vendor types returned by the web service in a grid and lets the user open one for
''' editing or remove it. The load handler fills the grid, and RefreshForm reruns that handler.
''' Double-clicking a row opens a SetupVendorTypeForm under the same MDI parent with the first cell
''' of the selected row. RemoveVendorType sends that same cell value to the service and reloads the
''' grid only when the service returns True.
''' </summary>
Public Class SetupVendorTypesForm
    Dim service As New MelvatoOnlineWebService.Service

    Private Sub SetupVendorTypesForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.VendorTypesDataGridView.DataSource = Me.service.GetVendorTypesList()

    End Sub

    Private Sub VendorTypesDataGridView_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles VendorTypesDataGridView.MouseDoubleClick

        If VendorTypesDataGridView.SelectedRows.Count = 0 Then Exit Sub

        Dim vendorTypeItemForm As SetupVendorTypeForm = New SetupVendorTypeForm
        vendorTypeItemForm.MdiParent = MdiParent
        ' The first cell of the selected row is used as the vendor type key, the same value
        ' RemoveVendorType passes to the service.
        vendorTypeItemForm.vendorType = VendorTypesDataGridView.SelectedRows.Item(0).Cells(0).Value
        vendorTypeItemForm.Show()

    End Sub

    Public Sub RefreshForm()

        ' Passing Nothing for the event arguments works because the load handler does not use
        ' either argument.
        SetupVendorTypesForm_Load(Me, Nothing)

    End Sub

    Public Sub RemoveVendorType()

        If VendorTypesDataGridView.SelectedRows.Count = 0 Then Exit Sub

        If Not service.RemoveVendorType(VendorTypesDataGridView.SelectedRows.Item(0).Cells(0).Value) Then
            MessageBox.Show(String.Format("You can't remove the vendor type '{0}', becouse there are related data.", VendorTypesDataGridView.SelectedRows.Item(0).Cells(0).Value), "Removing Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            Me.RefreshForm()
        End If

    End Sub

    Private Sub SetupVendorTypesForm_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated

        Common.ToolBar(CType(Me.ParentForm, MainForm), 1, 0, 1, 1, 0, 0, 0, 0, 0)

    End Sub

End Class
