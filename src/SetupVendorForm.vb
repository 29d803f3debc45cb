''' <summary>
''' Hosts a vendor editor that runs in either create or edit mode, chosen by whether the public
''' vendor field is empty. Load fills the lookup combo boxes from the web service and binds either a
''' fresh VendorItem or the stored vendor to VendorItemBindingSource. Save, RefreshForm and
''' RemoveVendor are public entry points. ValidateForm runs every field's Validating handler
''' directly, and those handlers report failures through the shared hasErrors flag. After a
''' successful create, Save stores the new name in vendor, which switches the form into edit mode.
''' </summary>
Public Class SetupVendorForm

    Private service As New MelvatoOnlineWebService.Service
    Private hasErrors As Boolean = False
    ''' <summary>
    ''' Empty means a new vendor is being created. Otherwise it holds the name of the vendor being
    ''' edited, and it is passed to GetVendor, RemoveVendor and the mode checks.
    ''' </summary>
    Public vendor As String = String.Empty

    Private Sub SetupVendorForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        AccountNumberComboBox.DataSource = service.GetAccountsList
        AccountNumberComboBox.DisplayMember = "AccountNumber"
        AccountNumberComboBox.ValueMember = "AccountNumber"
        TypeComboBox.DataSource = service.GetVendorTypesList
        TypeComboBox.DisplayMember = "VendorType"
        TypeComboBox.ValueMember = "VendorType"
        TermsComboBox.DataSource = service.GetTermsList
        TermsComboBox.DisplayMember = "Term"
        TermsComboBox.ValueMember = "Term"
        DefaultExpenseAccountComboBox.DataSource = service.GetAccountsList_Expense()
        DefaultExpenseAccountComboBox.DisplayMember = "AccountNumber"
        ' The value member is AccountName, not AccountNumber, so SelectedValue for this box is an
        ' account name.
        DefaultExpenseAccountComboBox.ValueMember = "AccountName"
        If String.IsNullOrEmpty(vendor) Then
            'New
            Dim newVendor As New MelvatoOnlineWebService.VendorItem
            newVendor.OpeningBalanceDate = DateTime.Now
            ' Defaults are taken from each list's current selection, so each list must return at
            ' least one row or ToString fails on a null SelectedValue.
            newVendor.AccountNumber = AccountNumberComboBox.SelectedValue.ToString
            newVendor.VendorType = TypeComboBox.SelectedValue.ToString
            newVendor.Terms = TermsComboBox.SelectedValue.ToString
            ' Given the value member set above, this stores the selected expense account's name.
            newVendor.DefaultExpenceAccount = DefaultExpenseAccountComboBox.SelectedValue.ToString
            VendorItemBindingSource.DataSource = newVendor
            ToolBar(ParentForm, False, True, False, False, False, False, False, False, False)
        Else
            'Edit
            VendorItemBindingSource.DataSource = service.GetVendor(vendor)
            ' The name cannot change while editing, and a disabled box also makes
            ' VendorTextBox_Validating skip its checks, so the existing name is not reported as a
            ' duplicate of itself.
            VendorTextBox.Enabled = False
            ' Edit mode turns on the third and fourth toolbar flags, which are left off for a new
            ' vendor.
            ToolBar(ParentForm, False, True, True, True, False, False, False, False, False)
        End If
    End Sub

    Public Sub Save()
        ' Commits pending control edits into the bound VendorItem so validation and the service
        ' call see current values.
        VendorItemBindingSource.EndEdit()
        If ValidateForm() Then
            If String.IsNullOrEmpty(vendor) Then
                service.NewVendor(VendorItemBindingSource.DataSource)
                ' DataSource is typed Object, so Vendor is read through late binding. Storing it
                ' switches later saves, refreshes and activations to edit mode.
                vendor = VendorItemBindingSource.DataSource.Vendor
                VendorTextBox.Enabled = False
            Else
                service.SetVendor(VendorItemBindingSource.DataSource)
            End If
        End If
    End Sub

    Public Sub RefreshForm()
        ' Rerunning Load rebinds every list. In edit mode it reloads the stored vendor, and in new
        ' mode it binds a fresh item, dropping unsaved input.
        SetupVendorForm_Load(Me, Nothing)
        ValidateForm()
    End Sub

    Public Sub RemoveVendor()
        ' A False result leaves the vendor in place and the form open.
        If Not service.RemoveVendor(vendor) Then
            MessageBox.Show(String.Format("You can't remove the vendor '{0}', becouse there are related data.", vendor), "Removing Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            Me.Close()
        End If
    End Sub

    Private Function CustomValidator(ByVal text As String) As Boolean
        ' True means the name is already taken, which the vendor check treats as an error.
        Return service.VendorNameIsPresent(text)
    End Function

    Private Function ValidateForm() As Boolean
        ' Each handler below only ever sets hasErrors to True, so it is cleared first. All
        ' handlers run, so every invalid field shows its error at once rather than stopping at the
        ' first one.
        hasErrors = False
        ' Nothing is passed for the event args because the handlers never read them.
        VendorTextBox_Validating(VendorTextBox, Nothing)
        EmailTextBox_Validating(EmailTextBox, Nothing)
        ZipTextBox_Validating(ZipTextBox, Nothing)
        PhoneTextBox_Validating(PhoneTextBox, Nothing)
        AltPhoneTextBox_Validating(AltPhoneTextBox, Nothing)
        FaxTextBox_Validating(FaxTextBox, Nothing)
        OpeningBalanceTextBox_Validating(OpeningBalanceTextBox, Nothing)
        CreditLimitTextBox_Validating(CreditLimitTextBox, Nothing)
        Return Not hasErrors
    End Function

    Private Sub SetupVendorForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' Reapplies the mode's toolbar state whenever this form is activated again.
        If String.IsNullOrEmpty(vendor) Then
            'New
            ToolBar(ParentForm, False, True, False, False, False, False, False, False, False)
        Else
            'Edit
            ToolBar(ParentForm, False, True, True, True, False, False, False, False, False)
        End If
    End Sub

    Private Sub VendorTextBox_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles VendorTextBox.Validating
        If VendorTextBox.Enabled Then
            If RequiredFieldValidator(VendorTextBox.Text) Then
                ErrorProvider.SetError(sender, "Vendor is required.")
                hasErrors = True
            Else
                ErrorProvider.SetError(sender, "")
                ' Only reached for non-empty text, so the service is never asked about a blank
                ' name.
                If CustomValidator(VendorTextBox.Text) Then
                    ErrorProvider.SetError(sender, "Vendor allready exist.")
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
        ' Accepts 5 to 9 letters or digits with no spaces or dashes, so 56348 passes and 563-48
        ' fails.
        If RegularExpressionValidator(ZipTextBox.Text, "^[a-zA-Z0-9]{5,9}$") Then
            ErrorProvider.SetError(sender, "Incorrect zip (56348).")
            hasErrors = True
        Else
            ErrorProvider.SetError(sender, "")
        End If
    End Sub

    Private Sub PhoneTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles PhoneTextBox.Validating
        ' Allows digits, dashes, parentheses and whitespace in any count, including none.
        If RegularExpressionValidator(PhoneTextBox.Text, "^[0-9\-()\s]*?$") Then
            ErrorProvider.SetError(sender, "Incorrect phone.")
            hasErrors = True
        Else
            ErrorProvider.SetError(sender, "")
        End If
    End Sub

    Private Sub AltPhoneTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles AltPhoneTextBox.Validating
        If RegularExpressionValidator(AltPhoneTextBox.Text, "^[0-9\-()\s]*?$") Then
            ErrorProvider.SetError(sender, "Incorrect alt. phone.")
            hasErrors = True
        Else
            ErrorProvider.SetError(sender, "")
        End If
    End Sub

    Private Sub FaxTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles FaxTextBox.Validating
        If RegularExpressionValidator(FaxTextBox.Text, "^[0-9\-()\s]*?$") Then
            ErrorProvider.SetError(sender, "Incorrect fax.")
            hasErrors = True
        Else
            ErrorProvider.SetError(sender, "")
        End If
    End Sub

    Private Sub OpeningBalanceTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpeningBalanceTextBox.Validating
        ' Whole number with an optional leading minus and an optional exactly-two-digit fraction:
        ' -12.50 and 300 pass, while 12.5 and 1,000 fail.
        If RegularExpressionValidator(OpeningBalanceTextBox.Text, "^(-)?\d+(\.\d\d)?$") Then
            ErrorProvider.SetError(sender, "Incorrect Opening Balance.")
            hasErrors = True
        Else
            ErrorProvider.SetError(sender, "")
        End If
    End Sub

    Private Sub CreditLimitTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles CreditLimitTextBox.Validating
        ' Uses the same amount rule as the opening balance.
        If RegularExpressionValidator(CreditLimitTextBox.Text, "^(-)?\d+(\.\d\d)?$") Then
            ErrorProvider.SetError(sender, "Incorrect Credit Limit.")
            hasErrors = True
        Else
            ErrorProvider.SetError(sender, "")
        End If
    End Sub

End Class
