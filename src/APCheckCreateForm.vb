''' <summary>
''' Builds a new accounts-payable check from vendor and account lists fetched from the web service
''' and binds it to CheckItemBindingSource. Load creates the check and takes its defaults from the
''' combo boxes' initial selections. Save flushes edits, validates the amount into hasErrors, then
''' sends the check, optionally prints it, and closes. RefreshForm repeats Load, replacing the check
''' in progress with a fresh one and a new document number.
''' </summary>
Public Class APCheckCreateForm

    Private service As New MelvatoOnlineWebService.Service
    ''' <summary>
    ''' Reset by ValidateForm and set True by the amount validator; Save reads this field rather
    ''' than ValidateForm's return value.
    ''' </summary>
    Private hasErrors As Boolean = False
    Public check As String = String.Empty

    Private Sub APCheckCreateForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PayToComboBox.DataSource = service.GetVendorsList
        PayToComboBox.DisplayMember = "Vendor"
        PayToComboBox.ValueMember = "Vendor"

        AccountComboBox.DataSource = service.GetAccountsList_BankAndCreditCard
        AccountComboBox.DisplayMember = "AccountNumber"
        ' The company setup decides whether accounts are keyed by number or by name; the debit
        ' account follows the same rule.
        If service.GetSetupCompany.UseAccountNumbers Then
            AccountComboBox.ValueMember = "AccountNumber"
        Else
            AccountComboBox.ValueMember = "AccountName"
        End If

        DebitAccountComboBox.DataSource = service.GetAccountsList
        DebitAccountComboBox.DisplayMember = "AccountNumber"
        If service.GetSetupCompany.UseAccountNumbers Then
            DebitAccountComboBox.ValueMember = "AccountNumber"
        Else
            DebitAccountComboBox.ValueMember = "AccountName"
        End If

        Dim newCheck As New MelvatoOnlineWebService.CheckItem

        newCheck.CheckNo = service.GetNewDocumentNumber("CHECK")
        ' Payee and both accounts default to each combo box's selection after binding; with an
        ' empty list SelectedValue is Nothing and ToString throws.
        newCheck.Payee = PayToComboBox.SelectedValue.ToString
        newCheck.Account = AccountComboBox.SelectedValue.ToString
        newCheck.DebitAccount = DebitAccountComboBox.SelectedValue.ToString
        newCheck.CheckDate = Date.Now
        newCheck.CheckDetailList = New List(Of MelvatoOnlineWebService.CheckDetailItem)().ToArray

        CheckItemBindingSource.DataSource = newCheck
        Common.ToolBar(Me.ParentForm, False, True, False, False, False, False, False, False, False)
    End Sub

    Private Sub PayToComboBox_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PayToComboBox.SelectedValueChanged
        ' Binding the DataSource in Load raises this event before any check is bound, so the
        ' Current test skips that case.
        If PayToComboBox.SelectedItem IsNot Nothing And CheckItemBindingSource.Current IsNot Nothing Then
            AddressTextBox.Text = PayToComboBox.SelectedItem.Address1
            CheckItemBindingSource.DataSource.Address = PayToComboBox.SelectedItem.Address1
        End If
    End Sub

    Public Sub Save()
        ' EndEdit pushes pending control edits into the bound CheckItem before it is validated and
        ' sent.
        CheckItemBindingSource.EndEdit()
        ValidateForm()
        If Not hasErrors Then
            service.NewCheck(CheckItemBindingSource.DataSource)
            If PrintCheckBox.Checked Then
                ' Print runs after NewCheck because it looks the check up by number to get its ID.
                Print()
            End If
            Me.Close()
        End If
    End Sub
    Public Sub RefreshForm()
        APCheckCreateForm_Load(Me, Nothing)
        ValidateForm()
    End Sub
    Public Sub Print()
        Dim reportForm As New ReportsForm
        reportForm.MdiParent = Me.MdiParent
        reportForm.Report = "CheckPrint"
        reportForm.DocNo = service.GetCheck(CheckItemBindingSource.DataSource.CheckNo).CheckID
        reportForm.Show()
    End Sub
    Private Function CustomValidator(ByVal text As String) As Boolean
        Return service.CheckNameIsPresent(text)
    End Function
    Private Function ValidateForm() As Boolean
        hasErrors = False
        AmountTextBox_Validating(AmountTextBox, Nothing)
        Return Not hasErrors
    End Function

    Private Sub APCheckCreateForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        Common.ToolBar(Me.ParentForm, False, True, False, False, False, False, False, False, False)
    End Sub
    Private Sub AmountTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles AmountTextBox.Validating

        ' Select Case True runs the first True case, and a True result from either helper counts
        ' as an error. The pattern allows an optional minus, digits, then optionally exactly two
        ' decimals: 12.50 and -3 match, 12.5 does not.
        Select Case True
            Case Common.RequiredFieldValidator(AmountTextBox.Text)
                ErrorProvider.SetError(sender, "Amount is required.")
                hasErrors = True
            Case Else
                ErrorProvider.SetError(sender, "")
                Select Case True
                    Case Common.RegularExpressionValidator(AmountTextBox.Text, "^(-)?\d+(\.\d\d)?$")
                        ErrorProvider.SetError(sender, "Incorrect Amount.")
                        hasErrors = True
                    Case Else
                        ErrorProvider.SetError(sender, "")
                End Select
        End Select
    End Sub
End Class
