''' <summary>
''' Shows the employee list from the web service in a grid and acts on its selected row.
''' Double-clicking passes the first cell of the first selected row to a new SetupEmployeeForm.
''' RemoveEmployee sends that same value to the service and, only when removal succeeds, reloads the
''' grid by rerunning the Load handler. Each activation updates the toolbar of the parent MainForm.
''' </summary>
Public Class SetupEmployeesForm

    Private service As New MelvatoOnlineWebService.Service

    Private Sub SetupEmployeesForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        EmployeesDataGridView.DataSource = service.GetEmployeesList
    End Sub

    Private Sub EmployeesDataGridView_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles EmployeesDataGridView.MouseDoubleClick
        ' Without a selected row, SelectedRows(0) below would throw.
        If EmployeesDataGridView.SelectedRows.Count = 0 Then Exit Sub
        Dim employeeForm As New SetupEmployeeForm

        employeeForm.MdiParent = Me.MdiParent
        employeeForm.employee = EmployeesDataGridView.SelectedRows(0).Cells(0).Value
        employeeForm.Show()
    End Sub

    Public Sub RefreshForm()
        ' Setting DataSource again replaces the grid contents with a freshly fetched list.
        SetupEmployeesForm_Load(Me, Nothing)
    End Sub

    Public Sub RemoveEmployee()
        If EmployeesDataGridView.SelectedRows.Count = 0 Then Exit Sub
        If Not service.RemoveEmployee(EmployeesDataGridView.SelectedRows(0).Cells(0).Value) Then
            MessageBox.Show(String.Format("You can't remove the employee '{0}', becouse there are related data.", EmployeesDataGridView.SelectedRows(0).Cells(0).Value), "Removing Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        RefreshForm()
    End Sub

    Private Sub SetupEmployeesForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Dim form As MainForm = CType(Me.ParentForm, MainForm)
        Common.ToolBar(form, True, False, True, True, False, False, False, False, False)
    End Sub
End Class
