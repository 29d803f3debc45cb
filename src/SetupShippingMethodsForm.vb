''' <summary>
''' Shows the shipping methods returned by the web service in a grid and lets the user open the
''' editor for one method or remove it. Both actions use the first cell of the first selected row as
''' the method key. RefreshForm reloads the grid by re-running the Load handler, and removal calls
''' it after success. Activation sets the main form's toolbar state.
''' </summary>
Public Class SetupShippingMethodsForm

    ' Variables
    Dim service As New ObleVik.MelvatoOnlineWebService.Service

    '
    ' SetupShippingMethodsForm_Load
    '
    Private Sub SetupShippingMethodsForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Each call queries the service again and replaces the grid's whole data source, so it
        ' also serves as the refresh path.
        Me.ShippingMethodsDataGridView.DataSource = service.GetShippingMethodsList()

    End Sub

    '
    ' ShippingMethodsDataGridView_MouseDoubleClick
    '
    Private Sub ShippingMethodsDataGridView_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ShippingMethodsDataGridView.MouseDoubleClick

        ' Without this guard, SelectedRows.Item(0) below would throw when nothing is selected.
        If ShippingMethodsDataGridView.SelectedRows.Count = 0 Then Exit Sub

        ' Setup create&edit shipping methods form
        Dim form As New SetupShippingMethodForm
        ' Sharing this form's MDI parent opens the editor inside the same main window.
        form.MdiParent = Me.MdiParent
        form.shippingMethod = CStr(ShippingMethodsDataGridView.SelectedRows.Item(0).Cells(0).Value)
        form.Show()

    End Sub

    '
    ' RefreshForm
    '
    Public Sub RefreshForm()

        ' Passing Nothing is fine because the Load handler ignores its arguments.
        Call SetupShippingMethodsForm_Load(Me, Nothing)

    End Sub

    '
    ' RemoveShippingMethod
    '
    Public Sub RemoveShippingMethod()
        If ShippingMethodsDataGridView.SelectedRows.Count = 0 Then Exit Sub

        ' A False result means the service refused the removal, and the grid is left as it was.
        If Not service.RemoveShippingMethod(CStr(ShippingMethodsDataGridView.SelectedRows.Item(0).Cells(0).Value)) Then

            MessageBox.Show(String.Format("You can't remove the shipping method '{0}', becouse there are related data.", ShippingMethodsDataGridView.SelectedRows.Item(0).Cells(0).Value), "Removing Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Else

            RefreshForm()

        End If

    End Sub

    Private Sub SetupShippingMethodsForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

        Call Common.ToolBar(CType(Me.ParentForm, MainForm), True, False, True, True, False, False, False, False, False)

    End Sub

End Class
