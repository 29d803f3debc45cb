''' <summary>
''' Edits one customer payment through a web service. A PaymentItem is bound to the controls and its
''' invoice lines to the grid, then sent back as a new or changed payment. The payment field drives
''' everything: empty builds a fresh payment, otherwise the stored one is fetched and its Posted
''' flag decides whether invoices stay editable and which toolbar flags go to the parent form. Save
''' reruns the Load handler, so lists and the bound payment are fetched again after each save.
''' </summary>
Public Class ARPaymentForm

    ''' <summary>
    ''' One service proxy serves every call on the form, including the lookups repeated each time
    ''' Load reruns.
    ''' </summary>
    Dim service As MelvatoOnlineWebService.Service = New MelvatoOnlineWebService.Service()
    Dim hasErrors As Boolean = False
    ''' <summary>
    ''' Reference of the payment being edited. An empty value makes Load build a new payment, and
    ''' Save fills it after the first insert so later saves update instead.
    ''' </summary>
    Public payment As String = String.Empty

    Private Sub ARPaymentForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CustomerComboBox.DisplayMember = "Customer"
        CustomerComboBox.ValueMember = "Customer"
        CustomerComboBox.DataSource = service.GetCustomersList()

        'combo banco de creditos
        DepositToComboBox.DataSource = service.GetAccountsList_Bank()
        DepositToComboBox.DisplayMember = "AccountName"
        DepositToComboBox.ValueMember = "AccountName"

        PaymentMethodComboBox.DataSource = service.GetPaymentMethodsList
        PaymentMethodComboBox.DisplayMember = "PaymentMethod"
        PaymentMethodComboBox.ValueMember = "PaymentMethod"

        If String.IsNullOrEmpty(payment) Then
            Dim newPayment As MelvatoOnlineWebService.PaymentItem = New MelvatoOnlineWebService.PaymentItem
            newPayment.Reference = service.GetNewDocumentNumber("CP")
            ' The defaults come from whatever each combo selected after binding, and the invoice
            ' lines are then fetched for that customer.
            newPayment.Customer = CustomerComboBox.SelectedValue.ToString
            newPayment.PaymentMethod = PaymentMethodComboBox.SelectedValue.ToString
            newPayment.Account = DepositToComboBox.SelectedValue.ToString
            newPayment.PaymentDate = DateTime.Now
            newPayment.CardExpires = DateTime.Now
            newPayment.PaymentDetailList = service.GetCustomerPaymentInvoicesList(newPayment.Customer)
            PaymentItemBindingSource.DataSource = newPayment

            Common.ToolBar(CType(Me.ParentForm, MainForm), False, True, False, False, False, False, False, False, False)
        Else
            PaymentItemBindingSource.DataSource = service.GetPayment(payment)

            ReferenceTextBox.Enabled = False

            ' DataSource is typed Object, so Posted is read by late binding on the PaymentItem
            ' returned by the service.
            If PaymentItemBindingSource.DataSource.Posted Then
                CustomerInvoicesGroupBox.Enabled = False
                Common.ToolBar(CType(Me.ParentForm, MainForm), False, False, True, False, False, False, False, False, False)
                ' Load runs again on every refresh, so the suffix is appended only when the title
                ' lacks it.
                If Not Text.IndexOf(" - Posted") >= 0 Then Text &= " - Posted"
            Else
                Common.ToolBar(CType(Me.ParentForm, MainForm), False, True, True, True, False, False, False, False, False)
            End If
        End If
        ' The invoices grid is bound to the payment's own lines, here and when the customer
        ' changes: a binding source over PaymentItemBindingSource does not follow a new list.
        PaymentDetailsDataGridView.DataSource = PaymentItemBindingSource.DataSource.PaymentDetailList

    End Sub

    Public Sub Save()

        ' Pushes pending edits from the grid and the bound controls into the PaymentItem before it
        ' is sent.
        PaymentDetailsDataGridView.EndEdit()
        PaymentItemBindingSource.EndEdit()
        ' After the insert the reference is kept in payment, so the reload below fetches the
        ' stored payment with the reference box locked.
        If String.IsNullOrEmpty(payment) Then
            service.NewPayment(PaymentItemBindingSource.DataSource)
            payment = PaymentItemBindingSource.DataSource.Reference
            ReferenceTextBox.Enabled = False
        Else
            service.SetPayment(PaymentItemBindingSource.DataSource)
        End If

        ' Reloads from the service, replacing the bound object and its lines with the stored
        ' version.
        RefreshForm()

    End Sub

    Public Sub RefreshForm()
        ARPaymentForm_Load(Me, Nothing)
    End Sub

    Public Sub RemovePayment()
        ' A False result means the service refused the removal, and the form stays open on the
        ' same payment.
        If Not service.RemovePayment(payment) Then
            MessageBox.Show(String.Format("You can't remove the payment '{0}', becouse there are related data.", payment), "Removing Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            Close()
        End If
    End Sub

    Private Function CustomValidator(ByVal text As String) As Boolean
        Return service.PaymentNameIsPresent(text)
    End Function

    ''' <summary>
    ''' Repeats the toolbar choice from Load, so the parent's toolbar matches this payment whenever
    ''' this window becomes active again.
    ''' </summary>
    Private Sub ARPaymentForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        If String.IsNullOrEmpty(payment) Then
            Common.ToolBar(CType(Me.ParentForm, MainForm), False, True, False, False, False, False, False, False, False)
        Else
            If PaymentItemBindingSource.DataSource.Posted Then
                Common.ToolBar(CType(Me.ParentForm, MainForm), False, False, True, False, False, False, False, False, False)
            Else
                Common.ToolBar(CType(Me.ParentForm, MainForm), False, True, True, True, False, False, False, False, False)
            End If
        End If
    End Sub

    Private Sub CustomerComboBox_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CustomerComboBox.SelectedValueChanged
        If Not CustomerComboBox.SelectedItem Is Nothing Then
            CustomerBalanceTextBox.Text = CustomerComboBox.SelectedItem.Balance.ToString
            ' This handler also fires while Load binds the customer combo, when no payment may be
            ' bound yet, so Current is checked before the payment is touched.
            If Not PaymentItemBindingSource.Current Is Nothing Then
                'cuando cambio customer actualizo la lista de invoices
                If Not PaymentItemBindingSource.DataSource.Posted Then
                    PaymentItemBindingSource.DataSource.PaymentDetailList = service.GetCustomerPaymentInvoicesList(CustomerComboBox.SelectedValue.ToString)
                    PaymentDetailsDataGridView.DataSource = PaymentItemBindingSource.DataSource.PaymentDetailList
                End If
            End If
        End If
    End Sub

    Private Sub PaymentDetailsDataGridView_RowValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles PaymentDetailsDataGridView.RowValidating
        ' Column 4 holds the amount to pay. A True result from a validator leads to the message;
        ' the handler only warns and leaves e.Cancel as it is.
        If Common.RequiredFieldValidator(CType(sender, DataGridView).Item(4, e.RowIndex).Value.ToString) Then
            MessageBox.Show(String.Format("Amount To Pay Value is required in row #{0}.", e.RowIndex + 1), "Customer Payment", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

        ' The pattern takes an optional minus sign, digits and an optional part of exactly two
        ' decimals: "12" and "-12.50" pass, "12.5" fails.
        If Common.RegularExpressionValidator(CType(sender, DataGridView).Item(4, e.RowIndex).Value.ToString, "^(-)?\d+(\.\d\d)?$") Then
            MessageBox.Show(String.Format("Incorrect Amount To Pay Value in row  #{0}.", e.RowIndex + 1), "Customer Payment", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    Private Sub PaymentDetailsDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles PaymentDetailsDataGridView.DataError

        MessageBox.Show(String.Format("Incorrect Opening Balance Value in row  #{0}.", e.RowIndex + 1), "Customer Payment", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub

    Private Sub PaymentDetailsDataGridView_CellEndEdit(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles PaymentDetailsDataGridView.CellEndEdit
        ' Only checked lines are summed, reparsing the running text on each pass: checked lines of
        ' 10.5 and 4.25 give "14.75".
        TotalToApplyTextBox.Text = "0.00"
        For Each f As MelvatoOnlineWebService.PaymentDetailItem In PaymentItemBindingSource.DataSource.PaymentDetailList
            If f.Checked Then TotalToApplyTextBox.Text = (Double.Parse(TotalToApplyTextBox.Text) + f.TextboxAmount).ToString
        Next
    End Sub

End Class
