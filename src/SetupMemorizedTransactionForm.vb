''' <summary>
''' Creates or edits one memorized transaction through the web service, keyed by its name. Load
''' picks the mode from memorizedTransaction: empty binds a fresh item seeded with transID and
''' trType, and anything else binds the stored record and locks the name box. Save commits the
''' binding, validates, and then either creates the record and switches the form into edit mode, or
''' updates it. ValidateForm reuses the name box's Validating handler, which reports failure through
''' hasErrors.
''' </summary>
Public Class SetupMemorizedTransactionForm
    Dim service As New MelvatoOnlineWebService.Service
    ''' <summary>
    ''' Reset by ValidateForm and set by NameTextBox_Validating, so it reflects only the latest
    ''' validation pass.
    ''' </summary>
    Dim hasErrors As Boolean = False
    ''' <summary>
    ''' Empty means a new record; set it before Show to edit an existing memorized transaction.
    ''' </summary>
    Public memorizedTransaction As String = String.Empty
    ''' <summary>
    ''' Set by the documents' Memorize before Show: the reference of the document and its type
    ''' name ("Purchase Order", "Voucher", "Invoice"). Used only for a new record.
    ''' </summary>
    Public transID As String = String.Empty
    Public trType As String = String.Empty

    Private Sub SetupMemorizedTransactionForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If String.IsNullOrEmpty(Me.memorizedTransaction) Then
            Dim item As New MelvatoOnlineWebService.MemorizedTransactionItem
            item.TrType = Me.trType
            item.TransID = Me.transID
            Me.MemorizedTransactionItemBindingSource.DataSource = item
            ' A new record gets the toolbar without the third and fourth flags that edit mode
            ' turns on; the Activated handler repeats the same choice.
            Common.ToolBar(CType(Me.ParentForm, MainForm), False, True, False, False, False, False, False, False, False)
        Else
            Me.MemorizedTransactionItemBindingSource.DataSource = service.GetMemorizedTransaction(Me.memorizedTransaction)
            ' The name is the record's key, so it cannot change once the record exists; a disabled
            ' box is also skipped by validation.
            Me.NameTextBox.Enabled = False
            Common.ToolBar(CType(Me.ParentForm, MainForm), False, True, True, True, False, False, False, False, False)
        End If
    End Sub

    Public Sub Save()
        ' EndEdit pushes pending text-box edits into the bound item before it is validated and
        ' sent.
        Me.MemorizedTransactionItemBindingSource.EndEdit()
        If Me.ValidateForm Then
            If String.IsNullOrEmpty(Me.memorizedTransaction) Then
                service.NewMemorizedTransaction(Me.MemorizedTransactionItemBindingSource.DataSource)
                ' From now on the name is the key, so a later Save updates instead of inserting
                ' again, and Remove targets this record.
                Me.memorizedTransaction = Me.MemorizedTransactionItemBindingSource.DataSource.Name
                Me.NameTextBox.Enabled = False
            Else
                service.SetMemorizedTransaction(Me.MemorizedTransactionItemBindingSource.DataSource)
            End If
        End If
    End Sub

    Public Sub RefreshForm()
        ' Rebinding from the service discards unsaved edits; revalidating then refreshes the error
        ' icons.
        SetupMemorizedTransactionForm_Load(Me, Nothing)
        Me.ValidateForm()
    End Sub

    Public Sub RemoveMemorizedTransaction()
        ' The form closes only when the service reports that the removal succeeded.
        If (Not service.RemoveMemorizedTransaction(Me.memorizedTransaction)) Then
            MessageBox.Show(String.Format("You can't remove the memorized transaction '{0}', becouse there are related data.", Me.memorizedTransaction), "Removing Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            Me.Close()
        End If
    End Sub

    Private Function CustomValidator(ByVal text As String) As Boolean
        ' True means the name is already taken, which the Validating handler reports as an error.
        Return service.MemorizedTransactionNameIsPresent(text)
    End Function

    Private Function ValidateForm() As Boolean
        Me.hasErrors = False
        ' The handler is called directly; it never reads e, so Nothing is passed.
        Me.NameTextBox_Validating(Me.NameTextBox, Nothing)
        Return Not Me.hasErrors
    End Function


    Private Sub SetupMemorizedTransactionForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        If String.IsNullOrEmpty(Me.memorizedTransaction) Then
            Common.ToolBar(CType(Me.ParentForm, MainForm), False, True, False, False, False, False, False, False, False)
        Else
            Common.ToolBar(CType(Me.ParentForm, MainForm), False, True, True, True, False, False, False, False, False)
        End If
    End Sub

    Private Sub NameTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles NameTextBox.Validating
        ' A disabled box (edit mode, or after a first save) is not checked, so the duplicate
        ' lookup cannot flag the record's own name.
        If Me.NameTextBox.Enabled Then
            ' A True result is treated as missing text, and the service is then not asked about
            ' duplicates.
            If Common.RequiredFieldValidator(Me.NameTextBox.Text) Then
                Me.ErrorProvider.SetError(sender, "Name is required.")
                Me.hasErrors = True
            Else
                Me.ErrorProvider.SetError(sender, "")
                If Me.CustomValidator(Me.NameTextBox.Text) Then
                    Me.ErrorProvider.SetError(sender, "Name allready exist.")
                    Me.hasErrors = True
                Else
                    Me.ErrorProvider.SetError(sender, "")
                End If
            End If
        End If
    End Sub
End Class
