''' <summary>
''' Edits a company setup record held by a web service: loading fills the tax and shipping lists and
''' binds the company object to CompanyBindingSource. Each text box's Validating handler sets or
''' clears its own ErrorProvider mark and may set the shared hasErrors flag. ValidateForm resets
''' that flag, runs every handler and reports whether none failed. Save sends the bound object back
''' only when that check passes, and RefreshForm reloads and rechecks.
''' </summary>
Public Class SetupCompanyForm

    Private service As New MelvatoOnlineWebService.Service
    ''' <summary>
    ''' Handlers only ever set this to True, so it must be reset before each validation pass.
    ''' </summary>
    Private hasErrors As Boolean = False

    Private Sub SetupCompanyForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SalesTaxforShoppingCartComboBox.DataSource = service.GetTaxGroupsList()
        SalesTaxforShoppingCartComboBox.DisplayMember = "TaxGroupName"
        SalesTaxforShoppingCartComboBox.ValueMember = "TaxGroupId"
        DefaultShippingMethodComboBox.DataSource = service.GetShippingMethodsList()
        DefaultShippingMethodComboBox.DisplayMember = "ShippingMethod"
        ' Value and display both use ShippingMethod, so the selected value is the method name
        ' itself.
        DefaultShippingMethodComboBox.ValueMember = "ShippingMethod"
        CompanyBindingSource.DataSource = service.GetSetupCompany()
    End Sub

    Private Sub DueDateRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DueDateRadioButton.CheckedChanged
        ' Keeps the pair exclusive: checking due date clears transaction date, and unchecking it
        ' checks transaction date.
        TrxDateRadioButton.Checked = Not DueDateRadioButton.Checked
    End Sub

    Public Sub Save()
        ' Commits the pending edit into the bound object before it is sent; validation reads the
        ' text boxes directly.
        CompanyBindingSource.EndEdit()
        If ValidateForm() Then
            service.SetSetupCompany(CompanyBindingSource.DataSource)
        End If
    End Sub

    Public Sub RefreshForm()
        ' Reuses the load handler to fetch everything anew, then rechecks so the error marks match
        ' the reloaded values.
        SetupCompanyForm_Load(Me, Nothing)
        ValidateForm()
    End Sub

    Private Function ValidateForm() As Boolean
        hasErrors = False

        ' Every handler runs even after a failure, so all fields get fresh marks in one pass; the
        ' handlers never read the Nothing event args.
        EmailTextBox_Validating(EmailTextBox, Nothing)
        CompanyNameTextBox_Validating(CompanyNameTextBox, Nothing)
        PhoneTextBox_Validating(PhoneTextBox, Nothing)
        FaxTextBox_Validating(FaxTextBox, Nothing)
        ZipTextBox_Validating(ZipTextBox, Nothing)
        WebSiteTextBox_Validating(WebSiteTextBox, Nothing)
        HandlingRateTextBox_Validating(HandlingRateTextBox, Nothing)

        Return Not hasErrors
    End Function

    Private Sub EmailTextBox_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles EmailTextBox.Validating
        ' A True result from the validator counts as failure, so the field is flagged with an
        ' example of the expected form.
        If Common.RegularExpressionValidator(EmailTextBox.Text, "\w+([-+.']\w+)*@\w+([-.]\w+)*\.\w+([-.]\w+)*") Then
            ErrorProvider.SetError(sender, "Incorrect email (someone@example.com).")
            hasErrors = True
        Else
            ' An empty message clears a mark left by an earlier failed check.
            ErrorProvider.SetError(sender, "")
        End If
    End Sub

    Private Sub CompanyNameTextBox_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles CompanyNameTextBox.Validating
        If Common.RequiredFieldValidator(CompanyNameTextBox.Text) Then
            ErrorProvider.SetError(sender, "Company Name is required.")
            hasErrors = True
        Else
            ErrorProvider.SetError(sender, "")
        End If
    End Sub

    Private Sub PhoneTextBox_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles PhoneTextBox.Validating
        If Common.RegularExpressionValidator(PhoneTextBox.Text, "^[0-9\-()\s]*?$") Then
            ErrorProvider.SetError(sender, "Incorrect phone (555-555-1211).")
            hasErrors = True
        Else
            ErrorProvider.SetError(sender, "")
        End If
    End Sub

    Private Sub FaxTextBox_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles FaxTextBox.Validating
        If Common.RegularExpressionValidator(FaxTextBox.Text, "^[0-9\-()\s]*?$") Then
            ErrorProvider.SetError(sender, "Incorrect fax (555-555-1211).")
            hasErrors = True
        Else
            ErrorProvider.SetError(sender, "")
        End If
    End Sub

    Private Sub ZipTextBox_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ZipTextBox.Validating
        ' The pattern allows five to nine letters or digits, so "56348" fits while "123" or
        ' "12345-678" do not.
        If Common.RegularExpressionValidator(ZipTextBox.Text, "^[a-zA-Z0-9]{5,9}$") Then
            ErrorProvider.SetError(sender, "Incorrect zip (56348).")
            hasErrors = True
        Else
            ErrorProvider.SetError(sender, "")
        End If
    End Sub

    Private Sub WebSiteTextBox_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles WebSiteTextBox.Validating
        If Common.RegularExpressionValidator(WebSiteTextBox.Text, "^http(s)?://([\w-]+\.)+[\w-]+(/[\w- ./?%&=]*)?$") Then
            ErrorProvider.SetError(sender, "Incorrect web site (http://example.com).")
            hasErrors = True
        Else
            ErrorProvider.SetError(sender, "")
        End If
    End Sub

    Private Sub HandlingRateTextBox_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles HandlingRateTextBox.Validating
        ' The pattern allows at most ten digits, so "150" and an empty box fit but "1.5" does not.
        If Common.RegularExpressionValidator(HandlingRateTextBox.Text, "^[0-9]{0,10}$") Then
            ErrorProvider.SetError(sender, "Incorrect handling rate.")
            hasErrors = True
        Else
            ErrorProvider.SetError(sender, "")
        End If
    End Sub

    Private Sub SetupCompanyForm_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' Runs on every activation, so the parent's toolbar gets this form's flag set each time it
        ' regains focus.
        Common.ToolBar(ParentForm, False, True, True, False, False, False, False, False, False)
    End Sub
End Class
