''' <summary>
''' Edits a single employee record through the web service. On load it binds either a blank
''' EmployeeItem, when employee is empty, or the item fetched by that name, and sets the parent
''' form's toolbar to match. The employee field acts as the mode switch: empty means a new record,
''' otherwise it names the record being edited. Save fills it in after the first insert.
''' ValidateForm calls every field's Validating handler directly, each handler raises hasErrors on
''' failure, and Save writes only when none did.
''' </summary>
Public Class SetupEmployeeForm

    Dim service As New MelvatoOnlineWebService.Service()
    ''' <summary>
    ''' Shared by the Validating handlers, which only ever set it to True, and reset by ValidateForm
    ''' before each full pass.
    ''' </summary>
    Dim hasErrors As Boolean = False
    Public employee As String = String.Empty

#Region "Public Methods"

    Private Sub SetupEmployeeForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        AccountComboBox.DataSource = service.GetAccountsList()
        AccountComboBox.DisplayMember = "AccountNumber"
        ' SelectedValue therefore yields the AccountName, and that is what a new employee's
        ' Account receives.
        AccountComboBox.ValueMember = "AccountName"

        If (String.IsNullOrEmpty(employee)) Then
            Dim newEmployee As New MelvatoOnlineWebService.EmployeeItem()
            If AccountComboBox.SelectedValue IsNot Nothing Then newEmployee.Account = AccountComboBox.SelectedValue.ToString()
            EmployeeItemBindingSource.DataSource = newEmployee
            ' Only the second toolbar flag is on for a new record; the editing branch also turns
            ' on the third and fourth.
            Common.ToolBar(Me.ParentForm, False, True, False, False, False, False, False, False, False)
        Else
            EmployeeItemBindingSource.DataSource = service.GetEmployee(employee)
            ' An existing employee's name stays fixed, which also makes NameTextBox_Validating
            ' skip its duplicate check.
            NameTextBox.Enabled = False
            Common.ToolBar(Me.ParentForm, False, True, True, True, False, False, False, False, False)
        End If
    End Sub
    Public Sub Save()
        ' Commits pending edits from the bound controls into the EmployeeItem before it is
        ' validated and sent.
        EmployeeItemBindingSource.EndEdit()
        If ValidateForm() Then

            If (String.IsNullOrEmpty(employee)) Then
                service.NewEmployee(DirectCast(EmployeeItemBindingSource.DataSource, MelvatoOnlineWebService.EmployeeItem))
                ' Switches the form to edit mode, so the next Save calls SetEmployee and Activated
                ' shows the editing toolbar.
                employee = EmployeeItemBindingSource.DataSource.Name
                NameTextBox.Enabled = False
            Else
                service.SetEmployee(DirectCast(EmployeeItemBindingSource.DataSource, MelvatoOnlineWebService.EmployeeItem))
            End If
        End If

    End Sub
    Public Sub RefreshForm()
        ' Rebinds from the service, or to a fresh item while still new, then shows error markers
        ' for the reloaded values.
        SetupEmployeeForm_Load(Me, Nothing)
        ValidateForm()
    End Sub
    Public Sub RemoveEmployee()

        If Not service.RemoveEmployee(employee) Then
            MessageBox.Show(String.Format("You can't remove the employee '{0}', becouse there are related data.", employee), "Removing Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            Me.Close()
        End If
    End Sub
#End Region

#Region "Custom Validation"
    ''' <summary>
    ''' True means the name is already taken, which the caller reports as an error.
    ''' </summary>
    Private Function CustomValidator(ByVal text As String) As Boolean

        Return service.EmployeeNameIsPresent(text)

    End Function

#End Region

#Region "Form Validation"
    Private Function ValidateForm() As Boolean

        hasErrors = False

        ' The handlers never read e, so passing Nothing is harmless and no focus change is needed.
        NameTextBox_Validating(NameTextBox, Nothing)
        EmailTextBox_Validating(EmailTextBox, Nothing)
        ZipTextBox_Validating(ZipTextBox, Nothing)
        PhoneTextBox_Validating(PhoneTextBox, Nothing)
        CommissionRateTextBox_Validating(CommissionRateTextBox, Nothing)
        RefferalsTextBox_Validating(RefferalsTextBox, Nothing)

        Return Not hasErrors
    End Function

    Private Sub SetupEmployeeForm_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated

        If (String.IsNullOrEmpty(employee)) Then
            Common.ToolBar(Me.ParentForm, False, True, False, False, False, False, False, False, False)
        Else
            Common.ToolBar(Me.ParentForm, False, True, True, True, False, False, False, False, False)
        End If
    End Sub

    Private Sub NameTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles NameTextBox.Validating

        ' Runs only while the name can still be typed. Otherwise the employee's own stored name
        ' would be reported as a duplicate.
        If NameTextBox.Enabled Then
            ' A True result from either validator marks the field as failing.
            If RequiredFieldValidator(NameTextBox.Text) Then
                ErrorProvider.SetError(sender, "Employee is required.")
                hasErrors = True
            Else
                ErrorProvider.SetError(sender, "")
                If CustomValidator(NameTextBox.Text) Then
                    ErrorProvider.SetError(sender, "Employee allready exist.")
                    hasErrors = True
                Else
                    ErrorProvider.SetError(sender, "")
                End If
            End If
        End If
    End Sub
    Private Sub EmailTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles EmailTextBox.Validating
        If RegularExpressionValidator(EmailTextBox.Text, "^\w+([-+.']\w+)*@\w+([-.]\w+)*\.\w+([-.]\w+)*$") Then
            ErrorProvider.SetError(sender, "Incorrect email (someone@example.com).")
            hasErrors = True
        Else
            ErrorProvider.SetError(sender, "")
        End If
    End Sub

    Private Sub ZipTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ZipTextBox.Validating
        ' Accepts 5 to 9 letters or digits: "56348" passes, while "1234" and "5634-8" fail.
        If RegularExpressionValidator(ZipTextBox.Text, "^[a-zA-Z0-9]{5,9}$") Then
            ErrorProvider.SetError(sender, "Incorrect zip (56348).")
            hasErrors = True
        Else
            ErrorProvider.SetError(sender, "")
        End If
    End Sub

    Private Sub PhoneTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles PhoneTextBox.Validating
        ' Digits, hyphens, parentheses and whitespace in any mix. An empty field passes.
        If RegularExpressionValidator(PhoneTextBox.Text, "^[0-9\-()\s]*?$") Then
            ErrorProvider.SetError(sender, "Incorrect phone.")
            hasErrors = True
        Else
            ErrorProvider.SetError(sender, "")
        End If
    End Sub

    Private Sub CommissionRateTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles CommissionRateTextBox.Validating
        ' Optional minus, digits, then optionally exactly two decimals: "12.50" and "-3" pass,
        ' "12.5" fails.
        If RegularExpressionValidator(CommissionRateTextBox.Text, "^(-)?\d+(\.\d\d)?$") Then
            ErrorProvider.SetError(sender, "Incorrect Commission Rate.")
            hasErrors = True
        Else
            ErrorProvider.SetError(sender, "")
        End If
    End Sub

    Private Sub RefferalsTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles RefferalsTextBox.Validating
        ' Up to ten digits. An empty field passes.
        If RegularExpressionValidator(RefferalsTextBox.Text, "^[0-9]{0,10}$") Then
            ErrorProvider.SetError(sender, "Incorrect Refferals.")
            hasErrors = True
        Else
            ErrorProvider.SetError(sender, "")
        End If
    End Sub

#End Region

End Class
