''' <summary>
''' A payment form for employees. On load it fills the bank accounts, the employees, a new check
''' number and today's date from one web service instance. It also binds the selected employee's pay
''' detail rows to the grid through a binding source. Editing a grid cell re-totals the checked rows
''' into the amount box. Save commits the grid edit, submits the payment, reloads the form by
''' re-running the load handler, and then restores the account and employee that were chosen.
''' </summary>
Public Class APPayEmployeesForm

    Private service As New MelvatoOnlineWebService.Service
    Private hasErrors As Boolean = False
    Public billPayment As String = String.Empty

    Private Sub APPayEmployeesForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        AccountComboBox.DataSource = service.GetAccountsList_Bank
        AccountComboBox.DisplayMember = "AccountNumber"
        ' The list shows account numbers, but SelectedValue is the account name, and that name is
        ' what Save submits.
        AccountComboBox.ValueMember = "AccountName"
        EmployeeComboBox.DataSource = service.GetEmployeesList
        EmployeeComboBox.DisplayMember = "Name"
        EmployeeComboBox.ValueMember = "Name"

        ' Each load asks the service for the next check number, so a reload after Save shows a
        ' fresh one.
        CheckNumberTextBox.Text = service.GetNewDocumentNumber("CHECK")
        DateDateTimePicker.Value = Date.Now

        ' Under Mono a grid whose current row lies past the end of a shorter list throws, so it lets
        ' go of the old list first and is bound again after.
        PayEmployeesGridView.DataSource = Nothing
        ' An empty employee list leaves SelectedValue Nothing, which asks for no one's details.
        PayEmployeeDetailItemBindingSource.DataSource = service.GetPayEmployeeDetailsList(CStr(EmployeeComboBox.SelectedValue))
        PayEmployeesGridView.DataSource = PayEmployeeDetailItemBindingSource
        AmountTextBox.Text = "0.00"

        Common.ToolBar(ParentForm, False, True, True, False, False, False, False, False, False)
    End Sub

    Sub Save()
        ' With no employee on file there is no one to pay.
        If EmployeeComboBox.SelectedValue Is Nothing Then Exit Sub
        ' Commits any cell still being edited into its bound item, so the submitted list holds the
        ' latest values.
        PayEmployeesGridView.EndEdit()
        service.PayEmployeeSubmit(AccountComboBox.SelectedValue.ToString, EmployeeComboBox.SelectedValue.ToString, Double.Parse(AmountTextBox.Text), CheckNumberTextBox.Text, DateDateTimePicker.Value, PayEmployeeDetailItemBindingSource.DataSource)

        ' Both selections are read before RefreshForm rebinds the combo boxes, because rebinding
        ' resets them.
        Dim account As String = AccountComboBox.SelectedValue.ToString()
        Dim employee As String = EmployeeComboBox.SelectedValue.ToString()

        RefreshForm()
        AccountComboBox.SelectedValue = account
        EmployeeComboBox.SelectedValue = employee
    End Sub

    Sub RefreshForm()
        APPayEmployeesForm_Load(Me, Nothing)
    End Sub

    Private Sub APPayEmployeesForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        Common.ToolBar(ParentForm, False, True, True, False, False, False, False, False, False)
    End Sub

    Private Sub AccountComboBox_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AccountComboBox.SelectedValueChanged
        If AccountComboBox.SelectedItem IsNot Nothing Then
            ' SelectedItem is typed Object, so Balance is resolved by late binding at run time.
            BalanceTextBox.Text = AccountComboBox.SelectedItem.Balance
        End If
    End Sub

    Private Sub PayEmployeesGridView_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles PayEmployeesGridView.CellEndEdit
        ' The total is rebuilt from zero on every edit, so unchecking a row lowers it. For
        ' example, checked rows of 100 and 50.25 give 150.25.
        AmountTextBox.Text = "0.00"
        For Each employee As MelvatoOnlineWebService.PayEmployeeDetailItem In PayEmployeeDetailItemBindingSource.DataSource
            If employee.Checked Then
                AmountTextBox.Text = (Double.Parse(AmountTextBox.Text) + employee.Amount).ToString()
            End If
        Next
    End Sub

    Private Sub EmployeeComboBox_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles EmployeeComboBox.SelectedValueChanged
        ' This guard skips rebinding while the selection is Nothing, as it can be while the list
        ' is being rebound.
        If EmployeeComboBox.SelectedItem IsNot Nothing Then
            ' Under Mono the grid lets go of the old list first, as in Load.
            PayEmployeesGridView.DataSource = Nothing
            PayEmployeeDetailItemBindingSource.DataSource = service.GetPayEmployeeDetailsList(EmployeeComboBox.SelectedValue.ToString)
            PayEmployeesGridView.DataSource = PayEmployeeDetailItemBindingSource
            PayEmployeesGridView.Refresh()
        End If
    End Sub

End Class
