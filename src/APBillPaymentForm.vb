''' <summary>
''' Lets the user pay a vendor's open bills with one check. On load it fills the vendor list and the
''' bank and credit-card account list from the web service, starts a new check item with fresh check
''' and reference numbers, and binds that vendor's bill payment details to the grid. Changing the
''' vendor reloads the address and the grid, and ending a cell edit re-sums the checked bills into
''' the amount box. Save commits pending edits and submits the check and the details together, then
''' reruns the load logic and restores the earlier vendor and account choices.
''' </summary>
Public Class APBillPaymentForm

    Private service As New MelvatoOnlineWebService.Service
    Private hasErrors As Boolean = False
    Public billPayment As String = String.Empty

    Private Sub APBillPaymentForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.VendorComboBox.DataSource = Me.service.GetVendorsList
        Me.VendorComboBox.DisplayMember = "Vendor"
        Me.VendorComboBox.ValueMember = "Vendor"

        Me.AccountComboBox.DataSource = Me.service.GetAccountsList_BankAndCreditCard()
        Me.AccountComboBox.DisplayMember = "AccountNumber"
        ' The company setup decides whether an account's selected value, and so the check's
        ' Account, is its number or its name.
        If service.GetSetupCompany.UseAccountNumbers Then
            Me.AccountComboBox.ValueMember = "AccountNumber"
        Else
            Me.AccountComboBox.ValueMember = "AccountName"
        End If

        Dim checkItem As New MelvatoOnlineWebService.CheckItem
        checkItem.CheckNo = Me.service.GetNewDocumentNumber("CHECK")
        ' Takes the first vendor and account, because binding a list selects its first item; both
        ' lists need at least one entry before ToString is called.
        checkItem.Payee = Me.VendorComboBox.SelectedValue.ToString
        checkItem.Account = Me.AccountComboBox.SelectedValue.ToString
        checkItem.CheckDate = Date.Now
        ' Starts with an empty detail array, since the bills go to BillPaymentSubmit as a separate
        ' list.
        checkItem.CheckDetailList = New List(Of MelvatoOnlineWebService.CheckDetailItem)().ToArray

        Me.CheckItemBindingSource.DataSource = checkItem
        ' Under Mono a grid whose current row lies past the end of a shorter list throws, so it lets
        ' go of the old list first and is bound again after.
        Me.BillDetailsGridView.DataSource = Nothing
        Me.BillPaymentDetailItemBindingSource.DataSource = Me.service.GetBillPaymentDetailsList(VendorComboBox.SelectedValue.ToString)
        Me.BillDetailsGridView.DataSource = Me.BillPaymentDetailItemBindingSource
        Me.ReferenceTextBox.Text = Me.service.GetNewDocumentNumber("BP")

        Common.ToolBar(CType(Me.ParentForm, MainForm), False, True, True, False, False, False, False, False, False)
    End Sub

    Private Sub VendorComboBox_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles VendorComboBox.SelectedValueChanged
        ' Setting a combo's DataSource in Load raises this event before the check item is bound,
        ' so the Current check skips those early calls.
        If (Not Me.VendorComboBox.SelectedItem Is Nothing) And (Not Me.CheckItemBindingSource.Current Is Nothing) Then
            Me.AddressTextBox.Text = Me.VendorComboBox.SelectedItem.Address1
            ' Late-bound write onto the bound check item, so the vendor's address goes out with
            ' the payment.
            Me.CheckItemBindingSource.DataSource.Address = Me.VendorComboBox.SelectedItem.Address1
            ' Under Mono the grid lets go of the old list first, as in Load.
            Me.BillDetailsGridView.DataSource = Nothing
            Me.BillPaymentDetailItemBindingSource.DataSource = Me.service.GetBillPaymentDetailsList(VendorComboBox.SelectedValue.ToString)
            Me.BillDetailsGridView.DataSource = Me.BillPaymentDetailItemBindingSource
            Me.BillDetailsGridView.Refresh()
        End If
    End Sub

    Public Sub Save()
        ' Pushes pending edits from the grid into its bills and from the bound controls into the
        ' CheckItem before they are submitted.
        Me.BillDetailsGridView.EndEdit()
        Me.CheckItemBindingSource.EndEdit()
        Me.service.BillPaymentSubmit(Me.CheckItemBindingSource.DataSource, _
         Me.BillPaymentDetailItemBindingSource.DataSource)
        ' RefreshForm rebinds both combos back to their first items, so the choices are saved
        ' first. Restoring the vendor raises SelectedValueChanged, which reloads that vendor's
        ' bills.
        Dim accSelectedValue As String = Me.AccountComboBox.SelectedValue.ToString()
        Dim vendorSelectedValue As String = Me.VendorComboBox.SelectedValue.ToString()
        Me.RefreshForm()
        Me.AccountComboBox.SelectedValue = accSelectedValue
        Me.VendorComboBox.SelectedValue = vendorSelectedValue
    End Sub

    Sub RefreshForm()
        ' Reruns the whole load, which also builds a new check item with new check and reference
        ' numbers.
        APBillPaymentForm_Load(Me, Nothing)
    End Sub

    Private Sub APBillPaymentForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' Sets the toolbar again whenever this form is activated, with the same arguments as Load.
        Common.ToolBar(CType(Me.ParentForm, MainForm), False, True, True, False, False, False, False, False, False)
    End Sub

    Private Sub BillDetailsGridView_RowValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles BillDetailsGridView.RowValidating
        ' Validate "Amount to Pay" cell value
        If Common.RequiredFieldValidator(DirectCast(sender, DataGridView).Item(5, e.RowIndex).Value.ToString) Then
            MessageBox.Show(String.Format("Amount To Pay Value is required in row #{0}.", e.RowIndex + 1), "Bill Payments", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
        ' The pattern accepts "12" and "-3.50" but not "3.5", because it needs exactly two
        ' decimals or none.
        If Common.RegularExpressionValidator(DirectCast(sender, DataGridView).Item(5, e.RowIndex).Value.ToString, "^(-)?\d+(\.\d\d)?$") Then
            MessageBox.Show(String.Format("Incorrect Amount To Pay Value in row  #{0}.", e.RowIndex + 1), "Bill Payments", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    Private Sub BillDetailsGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles BillDetailsGridView.DataError
        ' Raised when a typed value cannot be converted to the bound column's type. The row number
        ' is shown 1-based.
        MessageBox.Show(String.Format("Incorrect Amount To Pay Value in row  #{0}.", e.RowIndex + 1), "Bill Payments", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub

    Private Sub AccountComboBox_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AccountComboBox.SelectedValueChanged
        If (Not Me.AccountComboBox.SelectedItem Is Nothing) And (Not Me.CheckItemBindingSource.Current Is Nothing) Then
            Me.BalanceTextBox.Text = Me.AccountComboBox.SelectedItem.Balance
        End If
    End Sub

    Private Sub BillDetailsGridView_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles BillDetailsGridView.CellEndEdit
        Dim item As MelvatoOnlineWebService.BillPaymentDetailItem

        ' Resets the total and sums it again over all checked bills. For example, 10.25 and 4.75
        ' give "10.25" and then "15", since Double.ToString drops the trailing zeros.
        Me.AmountTextBox.Text = "0.00"

        For Each item In DirectCast(Me.BillPaymentDetailItemBindingSource.DataSource, Global.System.Collections.IEnumerable)
            If item.Checked Then
                Me.AmountTextBox.Text = (Double.Parse(Me.AmountTextBox.Text) + item.AmountToPay).ToString()
            End If
        Next
    End Sub
End Class
