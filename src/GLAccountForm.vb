' Edits a single ledger account through a bound AccountItem: an empty account value means a new
' record, while a name means an existing one is loaded from the web service. The Load handler
' fills the lookup combo boxes and binds the item. Save and RefreshForm both run ValidateForm,
' which calls the three Validating handlers in turn and collects failures in the shared hasErrors
' flag. Once a new account is saved, account holds its name, so later saves update the record
' instead of creating it.
Public Partial Class GLAccountForm
    Public Sub New()
        InitializeComponent()
    End Sub
    Private service As New MelvatoOnlineWebService.Service()
    ''' <summary>
    ''' Only the Validating handlers set this to True, and only ValidateForm clears it, so it
    ''' reflects the most recent full validation pass.
    ''' </summary>
    Private hasErrors As Boolean = False
    ''' <summary>
    ''' Doubles as the mode switch: empty means creating, non-empty names the account to load,
    ''' update or remove.
    ''' </summary>
    Public account As String = String.Empty


    Private Sub LedgerAccountForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TypeComboBox.DataSource = service.GetAccountTypesList()
        TypeComboBox.DisplayMember = "Description"
        TypeComboBox.ValueMember = "Description"

        SubaccountOfComboBox.DataSource = service.GetAccountsList()
        SubaccountOfComboBox.DisplayMember = "AccountName"
        SubaccountOfComboBox.ValueMember = "AccountName"

        Dim list As New List(Of BalanceType)()
        list.Add(New BalanceType("N/A", 0))
        list.Add(New BalanceType("Credit", 1))
        list.Add(New BalanceType("Debit", 2))
        ' Index is the bound value, so the item stores 0, 1 or 2 rather than the displayed name.
        Me.BalanceTypeComboBox.DataSource = list
        Me.BalanceTypeComboBox.DisplayMember = "Name"
        Me.BalanceTypeComboBox.ValueMember = "Index"


        If String.IsNullOrEmpty(account) Then
            Dim accountItem As New MelvatoOnlineWebService.AccountItem()
            accountItem.AccountDate = DateTime.Now
            ' A new item takes its defaults from the currently selected combo values, so both
            ' service lists must have at least one entry when SelectedValue is read.
            accountItem.AccountType = TypeComboBox.SelectedValue.ToString()
            accountItem.SubaccountOf = SubaccountOfComboBox.SelectedValue.ToString()
            AccountBindingSource.DataSource = accountItem
            ' A new account gets fewer toolbar flags than an existing one; the third and fourth
            ' flags are set only when an account is loaded.
            Common.ToolBar(Me.ParentForm, False, True, False, False, False, False, False, False, False)
        Else
            AccountBindingSource.DataSource = service.GetAccount(account)
            ' The name identifies an existing account and cannot be changed here.
            NameTextBox.Enabled = False
            Common.ToolBar(Me.ParentForm, False, True, True, True, False, False, False, False, False)
        End If
    End Sub

    Public Sub Save()
        ' Commits pending control edits into the bound item before it is validated and sent.
        AccountBindingSource.EndEdit()
        If (ValidateForm()) Then
            If String.IsNullOrEmpty(account) Then
                service.NewAccount(CType(AccountBindingSource.DataSource, MelvatoOnlineWebService.AccountItem))
                ' Recording the name switches later saves to SetAccount. Disabling the box also
                ' makes NameTextBox_Validating skip its duplicate check, which would otherwise
                ' find the account just saved.
                account = AccountBindingSource.DataSource.AccountName
                NameTextBox.Enabled = False
            Else
                service.SetAccount(CType(AccountBindingSource.DataSource, MelvatoOnlineWebService.AccountItem))
            End If
        End If
    End Sub

    Public Sub RefreshForm()
        ' Reloads lists and rebinding through the Load handler, then validates so error markers
        ' show at once.
        LedgerAccountForm_Load(Me, Nothing)
        ValidateForm()
    End Sub

    Public Sub RemoveAccount()
        ' When the service returns False, the form stays open and shows a message.
        If Not (service.RemoveAccount(account)) Then
            MessageBox.Show(String.Format("You can't remove the account '{0}', becouse there are related data.", account), "Removing Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            Me.Close()
        End If
    End Sub

#Region "Validating"

    Private Sub OpeningBalanceTextBox_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpeningBalanceTextBox.Validating
        ' The pattern allows an optional minus, digits and an optional part of exactly two
        ' decimals, so -12.50 fits but 12.5 does not. A True result is handled as a failure.
        Dim result As Boolean = Common.RegularExpressionValidator(Me.OpeningBalanceTextBox.Text, "^(-)?\d+(\.\d\d)?$")
        If (result) Then
            Me.ErrorProvider.SetError(sender, "Incorrect Opening Balance.")
            hasErrors = True
        Else
            Me.ErrorProvider.SetError(sender, "")
        End If
    End Sub

    Private Sub NumberTextBox_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles NumberTextBox.Validating
        ' Allows up to ten digits, so an empty entry passes this check and is then caught by the
        ' required-field check.
        Dim result As Boolean = Common.RegularExpressionValidator(Me.NumberTextBox.Text, "^[0-9]{0,10}$")
        If (result) Then
            Me.ErrorProvider.SetError(sender, "Incorrect Account Number.")
            hasErrors = True
        Else
            Me.ErrorProvider.SetError(sender, "")
            result = Common.RequiredFieldValidator(Me.NumberTextBox.Text)
            If (result) Then
                Me.ErrorProvider.SetError(sender, "Account Number is required.")
                hasErrors = True
            Else
                Me.ErrorProvider.SetError(sender, "")
            End If
        End If
    End Sub

    Private Sub NameTextBox_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles NameTextBox.Validating
        If (Me.NameTextBox.Enabled) Then
            Dim result As Boolean = Common.RequiredFieldValidator(Me.NameTextBox.Text)
            If (result) Then
                Me.ErrorProvider.SetError(sender, "Name is required.")
                hasErrors = True
                ' Returning here skips the service lookup for an empty name.
                Return
            Else
                Me.ErrorProvider.SetError(sender, "")
            End If

            result = CustomValidator(Me.NameTextBox.Text)
            If (result) Then
                Me.ErrorProvider.SetError(sender, "Name allready exist.")
                hasErrors = True
            Else
                Me.ErrorProvider.SetError(sender, "")
            End If
        End If

    End Sub

    Private Function CustomValidator(ByVal text As String) As Boolean
        Return service.AccountNameIsPresent(text)
    End Function

    Private Function ValidateForm() As Boolean
        hasErrors = False
        ' The handlers ignore e, so passing Nothing is enough to reuse them.
        OpeningBalanceTextBox_Validating(Me.OpeningBalanceTextBox, Nothing)
        NumberTextBox_Validating(Me.NumberTextBox, Nothing)
        NameTextBox_Validating(Me.NameTextBox, Nothing)
        Return Not hasErrors
    End Function

#End Region

    ''' <summary>
    ''' Restores this form's toolbar state whenever it becomes active again.
    ''' </summary>
    Private Sub LedgerAccountForm_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        If String.IsNullOrEmpty(account) Then
            Common.ToolBar(Me.ParentForm, False, True, False, False, False, False, False, False, False)
        Else
            Common.ToolBar(Me.ParentForm, False, True, True, True, False, False, False, False, False)
        End If
    End Sub

    ''' <summary>
    ''' Name and Index pairs used as the balance-type combo items.
    ''' </summary>
    Private Class BalanceType

        Sub New()

        End Sub

        Sub New(ByVal name As String, ByVal index As Integer)
            Me._name = name
            Me._index = index
        End Sub

        Private _name As String = String.Empty
        Public Property Name() As String
            Get
                Return _name
            End Get
            Set(ByVal value As String)
                _name = value
            End Set
        End Property

        Private _index As Integer = 0
        Public Property Index() As Integer
            Get
                Return _index
            End Get
            Set(ByVal value As Integer)
                _index = value
            End Set
        End Property

    End Class

End Class
