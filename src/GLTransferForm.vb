' Edits one account-to-account transfer through a web service held in a field, showing live
' balances for both chosen accounts. The public transfer field picks the mode: when empty, Load
' builds a new TransferItem and Save creates it with NewTransfer and then stores its reference;
' otherwise Load fetches the record with GetTransfer and Save writes it with SetTransfer. Save and
' Post end by rerunning the Load handler, which rebinds the combos, reloads the record and resets
' the parent MainForm toolbar. Validation calls the two Validating handlers directly and gathers
' their failures in hasErrors.
Imports ObleVik.MelvatoOnlineWebService
Imports System.Windows.Forms

Public Class GLTransferForm

    Private service As New MelvatoOnlineWebService.Service
    ''' <summary>
    ''' Set True by either Validating handler and cleared only at the start of ValidateForm, so it
    ''' reflects the latest pass.
    ''' </summary>
    Private hasErrors As Boolean = False
    ''' <summary>
    ''' Empty means an unsaved transfer, otherwise the reference of the record being edited. The
    ''' caller sets it before showing the form, or Save fills it.
    ''' </summary>
    Public transfer As String = String.Empty

#Region "Loads, Shows, Saves"

    Private Sub GLTransferForm_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

        ' The combos display AccountNumber but yield AccountName as SelectedValue, and that value
        ' is what goes to GetAccount and into the transfer.
        ToAccountComboBox.DisplayMember = "AccountNumber"
        ToAccountComboBox.ValueMember = "AccountName"
        ToAccountComboBox.DataSource = service.GetAccountsList_Bank()

        FromAccountComboBox.DisplayMember = "AccountNumber"
        FromAccountComboBox.ValueMember = "AccountName"
        ' Each combo gets its own list from a separate call, so moving one selection does not move
        ' the other.
        FromAccountComboBox.DataSource = service.GetAccountsList_Bank()

        If String.IsNullOrEmpty(transfer) Then

            Dim Transfer_Item As New MelvatoOnlineWebService.TransferItem
            ' Reads the selection right after binding, so a new transfer defaults to each list's
            ' first account. An empty list leaves SelectedValue as Nothing.
            Transfer_Item.ToAccount = ToAccountComboBox.SelectedValue.ToString()
            Transfer_Item.FromAccount = FromAccountComboBox.SelectedValue.ToString()
            Transfer_Item.TransferDate = Date.Now

            ' Format "f" gives fixed-point with the culture's default decimals, e.g. 1234.5
            ' becomes "1234.50".
            Ballance1TextBox.Text = service.GetAccount(Transfer_Item.FromAccount).Balance.ToString("f")
            Ballance2TextBox.Text = service.GetAccount(Transfer_Item.ToAccount).Balance.ToString("f")
            TransferItemBindingSource.DataSource = Transfer_Item
            Common.ToolBar(CType(Me.ParentForm, MainForm), False, True, True, True, False, False, False, False, False)

        Else
            ' DataSource is typed Object, so FromAccount, ToAccount and Posted below are resolved
            ' late, at run time.
            TransferItemBindingSource.DataSource = service.GetTransfer(transfer)
            Ballance1TextBox.Text = service.GetAccount(TransferItemBindingSource.DataSource.FromAccount).Balance.ToString("f")
            Ballance2TextBox.Text = service.GetAccount(TransferItemBindingSource.DataSource.ToAccount).Balance.ToString("f")
            ' Disabling the reference also makes ReferenceTextBox_Validating skip its duplicate
            ' check, which would otherwise match the record's own reference.
            ReferenceTextBox.Enabled = False

            If TransferItemBindingSource.DataSource.Posted Then
                FromAccountComboBox.Enabled = False
                ToAccountComboBox.Enabled = False
                Common.ToolBar(CType(Me.ParentForm, MainForm), False, False, True, False, False, False, False, False, False)
                ' Guards against stacking the suffix, since this handler reruns after every save
                ' and post.
                If Me.Text.IndexOf(" - Posted") < 0 Then
                    Me.Text = Me.Text & " - Posted"
                End If
            Else
                Common.ToolBar(CType(Me.ParentForm, MainForm), False, True, True, True, False, False, False, True, False)
            End If
        End If

    End Sub

    Public Sub Save()

        ' Pushes pending control edits into the bound TransferItem before it is validated and
        ' sent.
        TransferItemBindingSource.EndEdit()

        If ValidateForm() Then
            If String.IsNullOrEmpty(transfer) Then
                service.NewTransfer(CType(TransferItemBindingSource.DataSource, TransferItem))
                ' Once transfer is filled, later saves take the SetTransfer branch.
                transfer = TransferItemBindingSource.DataSource.Reference
                ReferenceTextBox.Enabled = False
            Else
                service.SetTransfer(CType(TransferItemBindingSource.DataSource, TransferItem))
            End If
            RefreshForm()
        End If

    End Sub

    Public Sub RefreshForm()

        ' The handler uses neither argument, so Nothing is passed for both.
        GLTransferForm_Load(Me, Nothing)
        ValidateForm()

    End Sub

    Public Sub RemoveTransfer()

        ' A False result keeps the form open and shows the refusal.
        If Not service.RemoveTransfer(transfer) Then
            MessageBox.Show(String.Format("You can't remove the transfer '{0}', becouse there are related data.", transfer), "Removing Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            Me.Close()
        End If

    End Sub

    Private Function CustomValidator(ByVal text As String) As Boolean

        Return service.TransferNameIsPresent(text)

    End Function

    Private Function ValidateForm() As Boolean

        hasErrors = False
        ' Both handlers ignore their CancelEventArgs, so Nothing can be passed.
        ReferenceTextBox_Validating(ReferenceTextBox, Nothing)
        AmountTextBox_Validating(AmountTextBox, Nothing)
        Return Not hasErrors

    End Function

#End Region

    Private Sub GLTransferForm_Activated(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Activated

        If String.IsNullOrEmpty(transfer) Then
            Common.ToolBar(CType(Me.ParentForm, MainForm), False, True, False, False, False, False, False, False, False)
        Else
            If TransferItemBindingSource.DataSource.Posted Then
                Common.ToolBar(CType(Me.ParentForm, MainForm), False, False, True, False, False, False, False, False, False)
            Else
                Common.ToolBar(CType(Me.ParentForm, MainForm), False, True, True, True, False, False, False, True, False)
            End If
        End If

    End Sub

#Region "Validations"

    Private Sub ReferenceTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ReferenceTextBox.Validating

        If ReferenceTextBox.Enabled Then
            ' A True result from this validator is treated as a failure.
            If Common.RequiredFieldValidator(ReferenceTextBox.Text) Then
                ErrorProvider.SetError(CType(sender, Control), "Reference is required.")
                hasErrors = True
            Else
                ErrorProvider.SetError(CType(sender, Control), "")
                ' True here means the service already has this reference.
                If CustomValidator(ReferenceTextBox.Text) Then
                    ErrorProvider.SetError(CType(sender, Control), "Reference allready exist.")
                    hasErrors = True
                Else
                    ErrorProvider.SetError(CType(sender, Control), "")
                End If
            End If
        End If

    End Sub

    Private Sub AmountTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles AmountTextBox.Validating

        If Common.RequiredFieldValidator(AmountTextBox.Text) Then
            ErrorProvider.SetError(CType(sender, Control), "Amount is required.")
            hasErrors = True
        Else
            ErrorProvider.SetError(CType(sender, Control), "")
            ' Accepts an optional minus, digits, and optionally exactly two decimals: "12" and
            ' "-12.50" pass, "12.5" and "1,000" fail. A True result is treated as a failure.
            If Common.RegularExpressionValidator(AmountTextBox.Text, "^(-)?\d+(\.\d\d)?$") Then
                ErrorProvider.SetError(CType(sender, Control), "Incorrect Amount.")
                hasErrors = True
            Else
                ErrorProvider.SetError(CType(sender, Control), "")
            End If
        End If

    End Sub

#End Region

    Private Sub FromAccountComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles FromAccountComboBox.SelectedIndexChanged

        ' Also runs while the combo is first bound during Load.
        Ballance1TextBox.Text = service.GetAccount(FromAccountComboBox.SelectedValue.ToString()).Balance.ToString("f")

    End Sub

    Private Sub ToAccountComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ToAccountComboBox.SelectedIndexChanged

        Ballance2TextBox.Text = service.GetAccount(ToAccountComboBox.SelectedValue.ToString()).Balance.ToString("f")

    End Sub

    Public Sub Post()

        ' Sends the amount and both accounts as currently bound. The reload then sees Posted and
        ' locks the account pickers.
        service.PostTransfer(transfer, TransferItemBindingSource.DataSource.Amount, TransferItemBindingSource.DataSource.FromAccount, TransferItemBindingSource.DataSource.ToAccount)
        RefreshForm()

    End Sub

End Class
