Public Class APVoucherForm
    Inherits System.Windows.Forms.Form

    Dim service As New MelvatoOnlineWebService.Service
    Dim hasErrors As Boolean = False
    ''' <summary>
    ''' Empty means a new voucher. Set it to an existing reference before the form loads to edit
    ''' that voucher.
    ''' </summary>
    Public voucher As String = String.Empty

    'Form load.
    Private Sub APVoucherForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Setting teh Vendor objects.
        VendorComboBox.DataSource = service.GetVendorsList
        VendorComboBox.DisplayMember = "Vendor"
        VendorComboBox.ValueMember = "Vendor"
        'Setting the Project objects.
        ProjectComboBox.DataSource = service.GetProjectsList
        ProjectComboBox.DisplayMember = "Project"
        ProjectComboBox.ValueMember = "Project"
        'Setting the Term objects.
        TermsComboBox.DataSource = service.GetTermsList
        TermsComboBox.DisplayMember = "Term"
        TermsComboBox.ValueMember = "Term"
        'Setting the Account objects.
        AccountComboBox.DataSource = service.GetAccountsList
        AccountComboBox.DisplayMember = "AccountNumber"
        ' The list shows the account number, but SelectedValue is the account name, and that name
        ' is what a detail line stores as Account.
        AccountComboBox.ValueMember = "AccountName"

        'If string is null or empty, then we will create a new voucher.
        If String.IsNullOrEmpty(voucher) Then
            'Code to create new Voucher.
            Dim tempVoucher As New MelvatoOnlineWebService.VoucherItem
            tempVoucher.Reference = service.GetNewDocumentNumber("BILL")
            ' This needs at least one vendor and one term, since SelectedValue is Nothing on an
            ' empty list.
            tempVoucher.Vendor = VendorComboBox.SelectedValue.ToString
            tempVoucher.Term = TermsComboBox.SelectedValue.ToString
            tempVoucher.VoucherDate = DateTime.Now
            tempVoucher.DueDate = DateTime.Now
            'taking away the existing detail item list.
            tempVoucher.VoucherDetailList = New List(Of MelvatoOnlineWebService.VoucherDetailItem)().ToArray
            VoucherItemBindingSource.DataSource = tempVoucher
            Common.ToolBar(CType(Me.ParentForm, MainForm), False, True, False, False, False, False, False, False, False)
        Else
            'editing voucher.
            VoucherItemBindingSource.DataSource = service.GetVoucher(voucher)
            'unabling reference number textbox.
            ReferenceNumberTextBox.Enabled = False
            'Checking whether the voucher is posted.
            If CBool(VoucherItemBindingSource.DataSource.Posted) Then
                'If the voucher is posted we just disabeling all control and tollbar buttons.
                VoucherDetailsGroupBox.Enabled = False
                ' A posted voucher stays readable, but its detail lines are locked and the toolbar
                ' offers fewer actions.
                Common.ToolBar(CType(Me.ParentForm, MainForm), False, False, True, False, False, False, False, False, True)
                ' RefreshForm runs Load again, so this check keeps " - Posted" from being appended
                ' twice.
                If Me.Text.IndexOf(" - Posted") < 0 Then Me.Text = Me.Text & " - Posted"
            Else
                'If the voucher is not posted we just enabling all control and tollbar buttons.
                Common.ToolBar(CType(Me.ParentForm, MainForm), False, True, True, True, False, False, False, True, True)
            End If
        End If
        ' Under Mono the designer's binding of the lines to the voucher does not hold, so the lines
        ' are bound here and the grid bound again to map its columns to their fields; it lets go
        ' of the old lines first, as a shorter list past its current row throws.
        VoucherDetailsGridView.DataSource = Nothing
        VoucherDetailListBindingSource.DataSource = VoucherItemBindingSource.DataSource.VoucherDetailList
        VoucherDetailsGridView.DataSource = VoucherDetailListBindingSource
        'Calculating.
        Calculate()
        ' SelectedIndex = 0 requires both the account and project lists to be non-empty.
        ClearDetailFields()
    End Sub

    Private Sub TermsComboBox_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TermsComboBox.SelectedValueChanged
        'Checking if binding it is Ok .
        If TermsComboBox.SelectedItem IsNot Nothing And VoucherItemBindingSource.Current IsNot Nothing Then
            'Selting default value to the Due Date.
            DueDateDateTimePicker.Value = DateTime.Now.AddDays(TermsComboBox.SelectedItem.SDayTillNetDue)
            ' The due date is today plus the term's SDayTillNetDue, so a 30-day term gives a date
            ' 30 days from now. The guard skips this while the binding source has no current
            ' voucher, as happens when the term list is first bound during load.
            VoucherItemBindingSource.DataSource.DueDate = DateTime.Now.AddDays(TermsComboBox.SelectedItem.SDayTillNetDue).ToString("")
        End If
    End Sub

#Region "Public methods and functions"

    'Function of saving a voucher.
    Public Sub Save()
        'Ending binding edit.
        VoucherItemBindingSource.EndEdit()
        'Validing  form.
        If ValidateForm() Then
            'checking whether the string is null or empty and creating a new Voucher.
            If String.IsNullOrEmpty(voucher) Then
                service.NewVoucher(VoucherItemBindingSource.DataSource)
                ' After this, later saves go to SetVoucher, and the reference is used to reload,
                ' post, remove and memorize.
                voucher = VoucherItemBindingSource.DataSource.Reference
                ReferenceNumberTextBox.Enabled = False
            Else
                service.SetVoucher(VoucherItemBindingSource.DataSource)
            End If
            'Refreshing content of the form.
            RefreshForm()
        End If
    End Sub

    'Method of refreshing the form.
    Public Sub RefreshForm()
        ' Reloading after a save takes the edit branch, because voucher now holds the reference.
        ' This refetches the voucher from the service and rebinds every list.
        APVoucherForm_Load(Me, Nothing)
        ValidateForm()
    End Sub

    'Voucherremoving function.
    Public Sub RemoveVoucher()
        ' False means the service refused because related data exists. The form then stays open.
        If Not service.RemoveVoucher(voucher) Then
            MessageBox.Show(String.Format("You can't remove the voucher '{0}', becouse there are related data.", voucher), "Removing Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            Me.Close()
        End If
    End Sub

    'Custom validation method.
    Private Function CustomValidator(ByVal text As String) As Boolean
        Return service.VoucherNameIsPresent(text)
    End Function

    'Function of validating tbe Master Form.
    Private Function ValidateForm() As Boolean
        ' The Validating handlers are called directly with Nothing for e. They never touch e, and
        ' only set hasErrors and the error icons. All three always run, so every bad field gets
        ' its icon, not just the first one.
        hasErrors = False
        MiscChargesTextBox_Validating(MiscChargesTextBox, Nothing)
        FreightTextBox_Validating(FreightTextBox, Nothing)
        DiscountTextBox_Validating(DiscountTextBox, Nothing)
        Return Not hasErrors
    End Function

#End Region

#Region "Form, Toolbar and Controls events"

    ''' <summary>
    ''' The toolbar belongs to the parent MainForm, so its state is reapplied each time this child
    ''' window is activated. The flags match the ones set in Load.
    ''' </summary>
    Private Sub APVoucherForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        If String.IsNullOrEmpty(voucher) Then
            Common.ToolBar(CType(Me.ParentForm, MainForm), False, True, False, False, False, False, False, False, False)
        Else
            If CBool(VoucherItemBindingSource.DataSource.Posted) Then
                Common.ToolBar(CType(Me.ParentForm, MainForm), False, False, True, False, False, False, False, False, True)
            Else
                Common.ToolBar(CType(Me.ParentForm, MainForm), False, True, True, True, False, False, False, True, True)
            End If
        End If
    End Sub

#End Region

#Region "Form Detail Form Control events"

    Private Sub AddButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddButton.Click
        hasErrors = False
        If ValidateDetailForm() Then
            ' Arrays cannot grow, so the details are copied into a list, the new line is added,
            ' and a new array is assigned. The grid is then rebound so it shows the new array.
            With CType(VoucherItemBindingSource.DataSource, MelvatoOnlineWebService.VoucherItem)
                'Add code.
                Dim newVouchDetails As New List(Of MelvatoOnlineWebService.VoucherDetailItem)
                'Taking details away.
                For i As Integer = 0 To .VoucherDetailList.Length - 1
                    newVouchDetails.Add(.VoucherDetailList(i))
                Next
                'Adding the new detail item.
                Dim newVouchDetail As New MelvatoOnlineWebService.VoucherDetailItem
                newVouchDetail.Reference = ""
                newVouchDetail.No = 0
                newVouchDetail.Account = AccountComboBox.SelectedValue.ToString
                ' This parse relies on ValidateDetailForm having passed, and it uses the current
                ' culture.
                newVouchDetail.Amount = Double.Parse(AmountTextBox.Text.Trim)
                newVouchDetail.Memo = DescriptionTextBox.Text.Trim
                newVouchDetail.Project = ProjectComboBox.SelectedValue.ToString
                newVouchDetails.Add(newVouchDetail)
                'Setting the new detail item list on the voucher object.
                .VoucherDetailList = newVouchDetails.ToArray
                'Setting the new detail item list as the BindingSource datasource.
                VoucherDetailListBindingSource.DataSource = .VoucherDetailList
                'Calculate code
                Calculate()
                'Clear Detail Form Fields
                ClearDetailFields()
            End With
        End If
    End Sub

    Private Sub ClearButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearButton.Click
        With CType(VoucherItemBindingSource.DataSource, MelvatoOnlineWebService.VoucherItem)
            'taking away detail items.
            Dim noVoucherDetails As New List(Of MelvatoOnlineWebService.VoucherDetailItem)
            .VoucherDetailList = noVoucherDetails.ToArray
            'setting the new or empty collection of detail items to grid's datasource.
            VoucherDetailListBindingSource.DataSource = .VoucherDetailList
            'calculate code.
            Calculate()
            'clear detail form fields.
            ClearDetailFields()
        End With
    End Sub

    Private Sub RemoveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveButton.Click
        'Nothing to remove without a selected row.
        If VoucherDetailsGridView.SelectedRows.Count = 0 Then Return
        With CType(VoucherItemBindingSource.DataSource, MelvatoOnlineWebService.VoucherItem)
            'Remove code.
            Dim newVouchDetails As New List(Of MelvatoOnlineWebService.VoucherDetailItem)
            'Taking details away.
            For i As Integer = 0 To .VoucherDetailList.Length - 1
                newVouchDetails.Add(.VoucherDetailList(i))
            Next
            'Remove current item.
            newVouchDetails.RemoveAt(VoucherDetailsGridView.SelectedRows(0).Index)
            'Setting the new detail item list on the voucher object.
            .VoucherDetailList = newVouchDetails.ToArray
            ' Under Mono the grid lets go of the old list first, as in Load.
            VoucherDetailsGridView.DataSource = Nothing
            'Setting the new detail item list as the BindingSource datasource.
            VoucherDetailListBindingSource.DataSource = .VoucherDetailList
            VoucherDetailsGridView.DataSource = VoucherDetailListBindingSource
            'Calculate code
            Calculate()
            'Clear Detail Form Fields
            ClearDetailFields()
        End With
    End Sub

#End Region

#Region "Calculation and clearing the form details"

    'Calculation method.
    Private Sub Calculate()
        'init of subtotal.
        Dim totalSum As Double = 0
        'Calculating subtotal.
        For Each voucherDetailItem As MelvatoOnlineWebService.VoucherDetailItem In VoucherItemBindingSource.DataSource.voucherDetailList
            totalSum += voucherDetailItem.Amount
        Next
        ' "f" gives two decimals in the current culture, for example 1234.5 becomes "1234.50".
        SubtotalTextBox.Text = totalSum.ToString("f")
        VoucherItemBindingSource.DataSource.Subtotal = totalSum.ToString("f")
        'Calculating discount.
        Dim discountValue As Double = totalSum * Double.Parse(DiscountTextBox.Text) / 100
        'Calculating total amount.
        TotalTextBox.Text = (totalSum - discountValue + Double.Parse(MiscChargesTextBox.Text) + Double.Parse(FreightTextBox.Text)).ToString("f")
        ' This is the same formula as the displayed total, stored on the voucher so that it is
        ' saved with it.
        VoucherItemBindingSource.DataSource.Amount = (totalSum - discountValue + Double.Parse(MiscChargesTextBox.Text) + Double.Parse(FreightTextBox.Text)).ToString("f")
    End Sub

    'Cleating fields.
    Private Sub ClearDetailFields()
        AmountTextBox.Text = "0"
        AccountComboBox.SelectedIndex = 0
        ProjectComboBox.SelectedIndex = 0
        DescriptionTextBox.Text = String.Empty
    End Sub

#End Region

#Region "Form Master Validation events"

    'Validate Form Details.
    Private Function ValidateDetailForm() As Boolean
        hasErrors = False
        AmountTextBox_Validating(AmountTextBox, Nothing)
        Return Not hasErrors
    End Function

    'Form Details Form Validation methods.

    'Validating  textboxes.

    Private Sub DiscountTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles DiscountTextBox.Validated
        If ValidateForm() Then Calculate()
    End Sub

    Private Sub MiscChargesTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MiscChargesTextBox.Validated
        If ValidateForm() Then Calculate()
    End Sub

    Private Sub FreightTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles FreightTextBox.Validated
        If ValidateForm() Then Calculate()
    End Sub

    Private Sub TotalTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TotalTextBox.TextChanged
        ' Setting Text again yields the same two-decimal string on the second pass, so the
        ' reformatting settles. The text must always parse as a number.
        DirectCast(sender, TextBox).Text = Double.Parse(DirectCast(sender, TextBox).Text).ToString("f")
    End Sub

    Private Sub SubtotalTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SubtotalTextBox.TextChanged
        DirectCast(sender, TextBox).Text = Double.Parse(DirectCast(sender, TextBox).Text).ToString("f")
    End Sub

    Private Sub MiscChargesTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MiscChargesTextBox.Validating
        If Common.RequiredFieldValidator(MiscChargesTextBox.Text) Then
            ErrorProvider.SetError(sender, "Misc Charges is required.")
            hasErrors = True
        Else
            ErrorProvider.SetError(sender, "")
            ' A True result from RegularExpressionValidator is treated as a failed match here, the
            ' same sense as RequiredFieldValidator. The pattern accepts "12", "-12.50" and "0.05"
            ' but rejects "12.5", ".50" and "1,000".
            If Common.RegularExpressionValidator(MiscChargesTextBox.Text, "^(-)?\d+(\.\d\d)?$") Then
                ErrorProvider.SetError(sender, "Incorrect Misc Charges.")
                hasErrors = True
            Else
                ErrorProvider.SetError(sender, "")
            End If
        End If
    End Sub

    Private Sub FreightTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles FreightTextBox.Validating
        If Common.RequiredFieldValidator(FreightTextBox.Text) Then
            ErrorProvider.SetError(sender, "Freight is required.")
            hasErrors = True
        Else
            ErrorProvider.SetError(sender, "")
            If Common.RegularExpressionValidator(FreightTextBox.Text, "^(-)?\d+(\.\d\d)?$") Then
                ErrorProvider.SetError(sender, "Freight Handling.")
                hasErrors = True
            Else
                ErrorProvider.SetError(sender, "")
            End If
        End If
    End Sub

    Private Sub DiscountTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles DiscountTextBox.Validating
        If Common.RequiredFieldValidator(DiscountTextBox.Text) Then
            ErrorProvider.SetError(sender, "Discount is required.")
            hasErrors = True
        Else
            ErrorProvider.SetError(sender, "")
            If Common.RegularExpressionValidator(DiscountTextBox.Text, "^(-)?\d+(\.\d\d)?$") Then
                ErrorProvider.SetError(sender, "Incorrect Discount.")
                hasErrors = True
            Else
                ErrorProvider.SetError(sender, "")
            End If
        End If
    End Sub

    Private Sub AmountTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles AmountTextBox.Validating
        If Common.RequiredFieldValidator(AmountTextBox.Text) Then
            ErrorProvider.SetError(sender, "Amount is required.")
            hasErrors = True
        Else
            ErrorProvider.SetError(sender, "")
            If Common.RegularExpressionValidator(AmountTextBox.Text, "^(-)?\d+(\.\d\d)?$") Then
                ErrorProvider.SetError(sender, "Incorrect Amount.")
                hasErrors = True
            Else
                ErrorProvider.SetError(sender, "")
            End If
        End If
    End Sub

#End Region

#Region "Post and memorize methods"

    'Method of posting the voucher.
    Public Sub Post()
        ' Reloading afterwards picks up the Posted flag, which locks the details and changes the
        ' toolbar.
        service.PostVoucher(voucher)
        RefreshForm()
    End Sub

    'Method of memorizing the voucher.
    Public Sub Memorize()
        Dim newMemorizeTransactionForm As New SetupMemorizedTransactionForm
        newMemorizeTransactionForm.MdiParent = MdiParent
        ' The memorized transaction is keyed by this reference together with the type name
        ' "Voucher".
        newMemorizeTransactionForm.transID = voucher
        newMemorizeTransactionForm.trType = "Voucher"
        newMemorizeTransactionForm.Show()
    End Sub

#End Region

End Class
