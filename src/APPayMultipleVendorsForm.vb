''' <summary>
''' A form for paying several vendors at once: it loads bank accounts and a list of vendor payment
''' details from the web service into a combo box and a grid, then submits that list with the chosen
''' account and date. Load binds everything; Save commits grid edits, submits, reloads through
''' RefreshForm and selects the earlier account again. Cell edits re-total the checked rows into
''' AmountTextBox, and row validation checks the amount column. All handlers share one service
''' instance.
''' </summary>
Public Class APPayMultipleVendorsForm
    Dim service As New MelvatoOnlineWebService.Service
    Dim hasErrors As Boolean = False
    Public billPayment As String = String.Empty


    Private Sub APPayMultipleVendorsForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.AccountComboBox.DataSource = Me.service.GetAccountsList_Bank()
        Me.AccountComboBox.DisplayMember = "AccountNumber"
        ' The setup flag decides whether the account number or the account name becomes
        ' SelectedValue, which is what Save sends to PayMultipleVendorSubmit and later selects
        ' again.
        If service.GetSetupCompany.UseAccountNumbers Then
            Me.AccountComboBox.ValueMember = "AccountNumber"
        Else
            Me.AccountComboBox.ValueMember = "AccountName"
        End If
        ' Under Mono a grid whose current row lies past the end of a shorter list throws, so it lets
        ' go of the old list first and is bound again after.
        Me.PayMultipleVendorsGridView.DataSource = Nothing
        Me.PayMultipleVendorDetailItemBindingSource.DataSource = Me.service.GetPayMultipleVendorDetailsList
        Me.PayMultipleVendorsGridView.DataSource = Me.PayMultipleVendorDetailItemBindingSource
        ' Both resets also run after every Save, because RefreshForm calls this handler.
        Me.AmountTextBox.Text = "0.00"
        Me.DateDateTimePicker.Value = Date.Now
        Common.ToolBar(Me.ParentForm, False, True, True, False, False, False, False, False, False)
    End Sub

    Sub Save()
        ' Commits any cell still being edited, so the last typed value is in the list handed to
        ' the service.
        PayMultipleVendorsGridView.EndEdit()
        Me.service.PayMultipleVendorSubmit(Me.AccountComboBox.SelectedValue.ToString, Me.DateDateTimePicker.Value, Me.PayMultipleVendorDetailItemBindingSource.DataSource)
        ' Kept because reloading rebinds the combo box's DataSource, which changes its selection.
        Dim accName As String = AccountComboBox.SelectedValue.ToString
        RefreshForm()
        AccountComboBox.SelectedValue = accName
    End Sub

    Sub RefreshForm()
        ' Passes Nothing for the event args, which the Load handler never reads.
        APPayMultipleVendorsForm_Load(Me, Nothing)
    End Sub

    Private Sub APPayMultipleVendorsForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        Common.ToolBar(Me.ParentForm, False, True, True, False, False, False, False, False, False)
    End Sub

    Private Sub PayMultipleVendorsGridView_RowValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles PayMultipleVendorsGridView.RowValidating

        ' Column 3 holds the amount to pay; both checks only show a message and leave e.Cancel
        ' unset, so the row is still allowed to lose focus.
        Dim requiredAns As Boolean = Common.RequiredFieldValidator(Convert.ToString(CType(sender, DataGridView).Item(3, e.RowIndex).Value))
        If requiredAns Then
            MessageBox.Show(String.Format("Amount To Pay Value is required in row #{0}.", e.RowIndex + 1), "Bill Payments", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
        ' The pattern allows an optional minus sign, digits and optionally exactly two decimals:
        ' "12.50" and "-3" match, "12.5" does not.
        requiredAns = Common.RegularExpressionValidator(Convert.ToString(CType(sender, DataGridView).Item(3, e.RowIndex).Value), "^(-)?\d+(\.\d\d)?$")
        If requiredAns Then
            MessageBox.Show(String.Format("Incorrect Amount To Pay Value in row  #{0}.", e.RowIndex + 1), "Bill Payments", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

    End Sub

    Private Sub PayMultipleVendorsGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles PayMultipleVendorsGridView.DataError
        ' Handling this event replaces the grid's own error dialog when a typed value can't be
        ' converted.
        MessageBox.Show(String.Format("Incorrect Amount To Pay Value in row  #{0}.", e.RowIndex + 1), "Bill Payments", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub

    Private Sub AccountComboBox_SelectedValueChanged(ByVal sender As System.Object, _
                ByVal e As System.EventArgs) Handles AccountComboBox.SelectedValueChanged
        If ((Not (AccountComboBox.SelectedItem Is Nothing)) And _
        (Not (Me.PayMultipleVendorDetailItemBindingSource.Current Is Nothing))) Then
            ' Balance is read through late binding on SelectedItem, an Object.
            Me.BalanceTextBox.Text = Me.AccountComboBox.SelectedItem.Balance
        End If
    End Sub
    Private Sub PayMultipleVendorsGridView_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles PayMultipleVendorsGridView.CellEndEdit
        ' The total is rebuilt from zero on each edit: checked rows of 10.00 and 5.50 give "15.5",
        ' since Double.ToString drops the trailing zero.
        AmountTextBox.Text = "0.00"
        For Each row As MelvatoOnlineWebService.PayMultipleVendorDetailItem In PayMultipleVendorDetailItemBindingSource.DataSource
            If row.Checked Then
                AmountTextBox.Text = (Double.Parse(AmountTextBox.Text) + row.AmountToPay).ToString
            End If
        Next
    End Sub
End Class
