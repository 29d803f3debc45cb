' Runs a child window of MainForm for creating or editing one customer record and its list of
' ship-to addresses, with every lookup, read and write going through a web service proxy. The Load
' handler fills five lookup combo boxes and binds a CustomerItem either built with defaults or
' fetched by name, and the ship-to grid is bound to that item's array. The field validators share
' the hasErrors flag; ValidateForm and AddButton_Click reset it and then call their own set of
' validators. Save, RefreshForm and RemoveCustomer are public and are driven from outside the
' form, with Save switching the form from create mode to edit mode.
Imports System.ComponentModel

Public Class SetupCustomerForm
    ''' <summary>
    ''' Each form instance holds its own proxy, and every list, lookup, save and remove call goes
    ''' through it.
    ''' </summary>
    Private service As MelvatoOnlineWebService.Service = New MelvatoOnlineWebService.Service
    ''' <summary>
    ''' Each validating handler sets this to True on failure and never clears it, so callers reset
    ''' it before running a batch of checks.
    ''' </summary>
    Private hasErrors As Boolean = False
    ''' <summary>
    ''' An empty value means create mode; a caller sets it before Load to edit that customer, and
    ''' Save fills it after a create.
    ''' </summary>
    Public customer As String = String.Empty

    Private Sub SetupCustomerForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        AccountComboBox.DataSource = service.GetAccountsList
        AccountComboBox.DisplayMember = "AccountNumber"
        AccountComboBox.ValueMember = "AccountName"

        TypeComboBox.DataSource = service.GetCustomerTypesList
        TypeComboBox.DisplayMember = "CustomerType"
        TypeComboBox.ValueMember = "CustomerType"

        TaxGroupComboBox.DataSource = service.GetTaxGroupsList
        TaxGroupComboBox.DisplayMember = "TaxGroupID"
        TaxGroupComboBox.ValueMember = "TaxGroupID"

        TermsComboBox.DataSource = service.GetTermsList
        TermsComboBox.DisplayMember = "Term"
        TermsComboBox.ValueMember = "Term"

        RepComboBox.DataSource = service.GetEmployeesList
        RepComboBox.DisplayMember = "Name"
        RepComboBox.ValueMember = "Name"

        ' Create mode takes its defaults from the first row of each combo box, so each of the five
        ' lists must hold at least one row for SelectedValue.ToString to succeed.
        If String.IsNullOrEmpty(customer) Then
            Dim customerItem As New MelvatoOnlineWebService.CustomerItem
            customerItem.OpeningBalanceDate = Date.Now
            customerItem.Account = AccountComboBox.SelectedValue.ToString
            customerItem.CustomerType = TypeComboBox.SelectedValue.ToString
            customerItem.TaxGroup = TaxGroupComboBox.SelectedValue.ToString
            customerItem.Terms = TermsComboBox.SelectedValue.ToString
            customerItem.Rep = RepComboBox.SelectedValue.ToString
            customerItem.CustomerShipToList = (New List(Of MelvatoOnlineWebService.CustomerShipToItem)).ToArray
            CustomerItemBindingSource.DataSource = customerItem


            ' In create mode only the second toolbar flag is on; edit mode also turns on the third
            ' and fourth, matching the Activated handler.
            Common.ToolBar(DirectCast(ParentForm, MainForm), False, True, False, False, False, False, False, False, False)
        Else
            ' Disabling the name box keeps the key from changing and makes
            ' CustomerTextBox_Validating skip the duplicate check for this existing name.
            CustomerItemBindingSource.DataSource = service.GetCustomer(customer)
            CustomerTextBox.Enabled = False
            Common.ToolBar(DirectCast(ParentForm, MainForm), False, True, True, True, False, False, False, False, False)
        End If

        ' Under Mono a grid whose current row lies past the end of a shorter list throws, so it lets
        ' go of the old list first and is bound again after.
        ShipToDataGridView.DataSource = Nothing
        ' DataSource is typed Object, so CustomerShipToList is found at run time on whichever
        ' CustomerItem was bound above.
        CustomerShipToListBindingSource.DataSource = CustomerItemBindingSource.DataSource.CustomerShipToList
        ShipToDataGridView.DataSource = CustomerShipToListBindingSource
    End Sub

    Public Sub Save()
        ' EndEdit pushes pending text box edits into the bound CustomerItem before it is checked
        ' and sent.
        CustomerItemBindingSource.EndEdit()

        ' When any check fails nothing is sent; the error icons set by ValidateForm stay visible.
        If ValidateForm() Then
            If String.IsNullOrEmpty(customer) Then
                service.NewCustomer(DirectCast(CustomerItemBindingSource.DataSource, MelvatoOnlineWebService.CustomerItem))
                ' Reading the name back from the item switches the form to edit mode, so the next
                ' Save calls SetCustomer and the Activated handler shows the edit toolbar.
                customer = CustomerItemBindingSource.DataSource.Customer
                CustomerTextBox.Enabled = False
            Else
                service.SetCustomer(DirectCast(CustomerItemBindingSource.DataSource, MelvatoOnlineWebService.CustomerItem))
            End If
        End If
    End Sub

    Public Sub RefreshForm()
        ' Re-running Load rebinds from the service, or from fresh defaults while still in create
        ' mode, which drops unsaved edits; ValidateForm then refreshes the error icons.
        SetupCustomerForm_Load(Me, Nothing)
        ValidateForm()
    End Sub

    Public Sub RemoveCustomer()
        ' A False result keeps the form open with the message; only a True result closes it.
        If Not service.RemoveCustomer(customer) Then
            MessageBox.Show(String.Format("You can't remove the customer '{0}', becouse there are related data.", customer), "Removing Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            Me.Close()
        End If
    End Sub

    Private Function CustomValidator(ByVal text As String) As Boolean
        ' Returns True when the name is already taken, which the caller treats as an error.
        Return service.CustomerNameIsPresent(text)
    End Function

    Private Function ValidateForm() As Boolean
        ' All main field checks run even after one fails, so every bad field gets its icon in one
        ' pass; the ship-to fields are not included and are checked only by AddButton_Click.
        hasErrors = False

        ' The handlers are called directly with Nothing for the event args, which works because
        ' none of them reads or cancels e.
        LoginTextBox_Validating(LoginTextBox, Nothing)
        PasswordTextBox_Validating(PasswordTextBox, Nothing)
        CustomerTextBox_Validating(CustomerTextBox, Nothing)
        EmailTextBox_Validating(EmailTextBox, Nothing)
        ZipTextBox_Validating(ZipTextBox, Nothing)

        PhoneTextBox_Validating(PhoneTextBox, Nothing)
        AltPhoneTextBox_Validating(AltPhoneTextBox, Nothing)
        FaxTextBox_Validating(FaxTextBox, Nothing)
        ResaleNumberTextBox_Validating(ResaleNumberTextBox, Nothing)
        OpeningBalanceTextBox_Validating(OpeningBalanceTextBox, Nothing)

        CreditLimitTextBox_Validating(CreditLimitTextBox, Nothing)

        Return Not hasErrors
    End Function

    Private Sub SetupCustomerForm_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' The toolbar belongs to the parent MainForm, so it is set again each time this window
        ' becomes active.
        If String.IsNullOrEmpty(customer) Then
            Common.ToolBar(DirectCast(ParentForm, MainForm), False, True, False, False, False, False, False, False, False)
        Else
            Common.ToolBar(DirectCast(ParentForm, MainForm), False, True, True, True, False, False, False, False, False)
        End If
    End Sub

    Private Sub LoginTextBox_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles LoginTextBox.Validating
        ' A True result from RequiredFieldValidator is treated as a failure, here and in the other
        ' required checks.
        If Common.RequiredFieldValidator(Me.LoginTextBox.Text) Then
            ErrorProvider.SetError(sender, "Login is required.")
            hasErrors = True
        Else
            ErrorProvider.SetError(sender, "")
        End If
    End Sub

    Private Sub PasswordTextBox_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles PasswordTextBox.Validating
        If Common.RequiredFieldValidator(Me.PasswordTextBox.Text) Then
            ErrorProvider.SetError(sender, "Password is required.")
            hasErrors = True
        Else
            ErrorProvider.SetError(sender, "")
        End If
    End Sub

    Private Sub CustomerTextBox_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles CustomerTextBox.Validating
        ' The box is disabled in edit mode and after a create, so the customer's own name is never
        ' reported as a duplicate.
        If Not CustomerTextBox.Enabled Then Return

        ' The required check runs first, so only a non-empty name reaches the service for the
        ' duplicate lookup.
        If Common.RequiredFieldValidator(Me.CustomerTextBox.Text) Then
            ErrorProvider.SetError(sender, "Customer is required.")
            hasErrors = True
        Else
            ErrorProvider.SetError(sender, "")

            If CustomValidator(CustomerTextBox.Text) Then
                ErrorProvider.SetError(sender, "Customer allready exist.")
                hasErrors = True
            Else
                ErrorProvider.SetError(sender, "")
            End If
        End If
    End Sub

    Private Sub EmailTextBox_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles EmailTextBox.Validating
        ' The pattern needs word characters on both sides of @ and a dot-separated ending:
        ' "a.b@x-y.com" matches, while "a@b" does not because it has no dot part.
        If Common.RegularExpressionValidator(Me.EmailTextBox.Text, "^\w+([-+.']\w+)*@\w+([-.]\w+)*\.\w+([-.]\w+)*$") Then
            ErrorProvider.SetError(sender, "Incorrect email (someone@example.com).")
            hasErrors = True
        Else
            ErrorProvider.SetError(sender, "")
        End If
    End Sub

    Private Sub ZipTextBox_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles ZipTextBox.Validating
        ' Five to nine letters or digits: "56348" and "SW1A1AA" match, "563-48" does not.
        If Common.RegularExpressionValidator(Me.ZipTextBox.Text, "^[a-zA-Z0-9]{5,9}$") Then
            ErrorProvider.SetError(sender, "Incorrect zip (56348).")
            hasErrors = True
        Else
            ErrorProvider.SetError(sender, "")
        End If
    End Sub

    Private Sub PhoneTextBox_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles PhoneTextBox.Validating
        ' Any run of digits, hyphens, parentheses and whitespace matches, including an empty box:
        ' "(555) 123-4567" matches, "+1 555" does not.
        If Common.RegularExpressionValidator(Me.PhoneTextBox.Text, "^[0-9\-()\s]*?$") Then
            ErrorProvider.SetError(sender, "Incorrect phone.")
            hasErrors = True
        Else
            ErrorProvider.SetError(sender, "")
        End If
    End Sub

    Private Sub AltPhoneTextBox_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles AltPhoneTextBox.Validating
        If Common.RegularExpressionValidator(Me.AltPhoneTextBox.Text, "^[0-9\-()\s]*?$") Then
            ErrorProvider.SetError(sender, "Incorrect alt. phone.")
            hasErrors = True
        Else
            ErrorProvider.SetError(sender, "")
        End If
    End Sub

    Private Sub FaxTextBox_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles FaxTextBox.Validating
        If Common.RegularExpressionValidator(Me.FaxTextBox.Text, "^[0-9\-()\s]*?$") Then
            ErrorProvider.SetError(sender, "Incorrect fax.")
            hasErrors = True
        Else
            ErrorProvider.SetError(sender, "")
        End If
    End Sub

    Private Sub ResaleNumberTextBox_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles ResaleNumberTextBox.Validating
        ' Up to ten digits, so an empty box matches and "12345678901" does not.
        If Common.RegularExpressionValidator(Me.ResaleNumberTextBox.Text, "^[0-9]{0,10}$") Then
            ErrorProvider.SetError(sender, "Incorrect Resale Number.")
            hasErrors = True
        Else
            ErrorProvider.SetError(sender, "")
        End If
    End Sub

    Private Sub OpeningBalanceTextBox_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles OpeningBalanceTextBox.Validating
        ' An optional minus, digits, and either no decimals or exactly two: "-12.50" and "300"
        ' match, "12.5" and ".50" do not.
        If Common.RegularExpressionValidator(Me.OpeningBalanceTextBox.Text, "^(-)?\d+(\.\d\d)?$") Then
            ErrorProvider.SetError(sender, "Incorrect Opening Balance.")
            hasErrors = True
        Else
            ErrorProvider.SetError(sender, "")
        End If
    End Sub

    Private Sub CreditLimitTextBox_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles CreditLimitTextBox.Validating
        ' Same pattern as the opening balance, so a negative limit such as "-100" matches.
        If Common.RegularExpressionValidator(Me.CreditLimitTextBox.Text, "^(-)?\d+(\.\d\d)?$") Then
            ErrorProvider.SetError(sender, "Incorrect Credit Limit.")
            hasErrors = True
        Else
            ErrorProvider.SetError(sender, "")
        End If
    End Sub

    Private Sub ShipToShippimgAddressTextBox_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles ShipToShippimgAddressTextBox.Validating
        ' Checked only from AddButton_Click or when the box loses focus, not by ValidateForm.
        If Common.RequiredFieldValidator(Me.ShipToShippimgAddressTextBox.Text) Then
            ErrorProvider.SetError(sender, "Shipping Address is required.")
            hasErrors = True
        Else
            ErrorProvider.SetError(sender, "")
        End If
    End Sub

    Private Sub ShipToZipTextBox_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles ShipToZipTextBox.Validating
        If Common.RegularExpressionValidator(Me.ShipToZipTextBox.Text, "^[a-zA-Z0-9]{5,9}$") Then
            ErrorProvider.SetError(sender, "Incorrect zip (56348).")
            hasErrors = True
        Else
            ErrorProvider.SetError(sender, "")
        End If
    End Sub

    Private Sub AddButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddButton.Click
        ' Only the two ship-to checks run here, so errors in the main customer fields do not block
        ' adding an address.
        hasErrors = False
        ShipToShippimgAddressTextBox_Validating(ShipToShippimgAddressTextBox, Nothing)
        ShipToZipTextBox_Validating(ShipToZipTextBox, Nothing)

        If hasErrors Then Return

        Dim shipToItem As New MelvatoOnlineWebService.CustomerShipToItem
        ' The name is copied as typed at this moment, so an entry added before the name is changed
        ' keeps the old name.
        shipToItem.CustomerName = CustomerTextBox.Text
        shipToItem.ShippingAddress = ShipToShippimgAddressTextBox.Text
        shipToItem.Country = ShipToCountryTextBox.Text
        shipToItem.State = ShipToSateTextBox.Text
        shipToItem.City = ShipToCityTextBox.Text
        shipToItem.Zip = ShipToZipTextBox.Text
        Dim customerItem As MelvatoOnlineWebService.CustomerItem = DirectCast(CustomerItemBindingSource.DataSource, MelvatoOnlineWebService.CustomerItem)

        ' CustomerShipToList is an array, so it is copied into a list, extended and turned back
        ' into a new array; with 2 entries the result holds 3.
        Dim csList As New List(Of MelvatoOnlineWebService.CustomerShipToItem)()
        For i As Integer = 0 To customerItem.CustomerShipToList.Length - 1
            csList.Add(customerItem.CustomerShipToList(i))
        Next
        csList.Add(shipToItem)

        customerItem.CustomerShipToList = csList.ToArray

        ' Pointing the binding source at the new array is what makes the grid show the added row.
        CustomerShipToListBindingSource.DataSource = customerItem.CustomerShipToList

        FieldClear()
    End Sub

    Private Sub FieldClear()
        ' Empties the five ship-to inputs after an add, a clear or a remove.
        ShipToShippimgAddressTextBox.Text = String.Empty
        ShipToCountryTextBox.Text = String.Empty
        ShipToSateTextBox.Text = String.Empty
        ShipToCityTextBox.Text = String.Empty
        ShipToZipTextBox.Text = String.Empty
    End Sub

    Private Sub ClearButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearButton.Click
        Dim customerItem As MelvatoOnlineWebService.CustomerItem = DirectCast(CustomerItemBindingSource.DataSource, MelvatoOnlineWebService.CustomerItem)
        Dim csList As New List(Of MelvatoOnlineWebService.CustomerShipToItem)()
        ' Every ship-to entry is dropped from the bound item; nothing reaches the service until
        ' Save.
        customerItem.CustomerShipToList = csList.ToArray
        CustomerShipToListBindingSource.DataSource = customerItem.CustomerShipToList
        FieldClear()
    End Sub

    Private Sub RemoveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveButton.Click
        Dim customerItem As MelvatoOnlineWebService.CustomerItem = DirectCast(CustomerItemBindingSource.DataSource, MelvatoOnlineWebService.CustomerItem)
        Dim csList As New List(Of MelvatoOnlineWebService.CustomerShipToItem)()
        For i As Integer = 0 To customerItem.CustomerShipToList.Length - 1
            csList.Add(customerItem.CustomerShipToList(i))
        Next

        ' No selection, or a selected row past the end of the array, ends the handler without
        ' change.
        If ShipToDataGridView.SelectedRows.Count = 0 OrElse ShipToDataGridView.SelectedRows(0).Index >= csList.Count Then Return

        ' The grid row index is used as the array index, which relies on the grid showing the
        ' array in order: with 3 entries and row 1 selected, the second entry goes and 2 remain.
        csList.RemoveAt(ShipToDataGridView.SelectedRows(0).Index)
        customerItem.CustomerShipToList = csList.ToArray
        ' Under Mono the grid lets go of the old list first, as in Load.
        ShipToDataGridView.DataSource = Nothing
        CustomerShipToListBindingSource.DataSource = customerItem.CustomerShipToList
        ShipToDataGridView.DataSource = CustomerShipToListBindingSource
        FieldClear()
    End Sub
End Class
