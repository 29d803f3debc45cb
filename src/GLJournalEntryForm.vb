''' <summary>
''' Edits one general-ledger journal entry, either a new one or an existing one loaded from the web
''' service, whose lines are kept as a fixed-size array on the bound entry item. The journalEntry
''' field decides the mode: when it is empty the form makes a blank entry, and when it holds an
''' entry number the form fetches that entry and locks it if it is posted. Every change to the lines
''' builds a new array, puts it back on the item and rebinds the grid, then calls Calculate and
''' ClearDetailFields. Save, Post and RemoveJournalEntry are public so the main form's toolbar can
''' call them, and Activated sets that toolbar again whenever the form comes to the front.
''' </summary>
Public Class GLJournalEntryForm
    Private service As New MelvatoOnlineWebService.Service
    ''' <summary>
    ''' Error flag shared by the validating handlers. ValidateForm, ValidateDetailForm and
    ''' AddButton_Click reset it before they run the handlers, and the handlers only ever set it to
    ''' True.
    ''' </summary>
    Private hasErrors As New Boolean
    ''' <summary>
    ''' Empty means a new, unsaved entry. Save fills it with the entry number after the first
    ''' insert, so later saves update that entry instead of inserting again.
    ''' </summary>
    Public journalEntry As String = String.Empty

    Private Sub GLJournalEntryForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        AccountComboBox.DataSource = service.GetAccountsList
        AccountComboBox.DisplayMember = "AccountNumber"
        ' The combo shows the account number, but SelectedValue, which AddButton_Click stores as a
        ' line's Account, is the AccountName field.
        AccountComboBox.ValueMember = "AccountName"

        If String.IsNullOrEmpty(journalEntry) Then
            Dim journalEntryItem As New MelvatoOnlineWebService.JournalEntryItem
            journalEntryItem.EntryDate = Date.Now
            ' An empty array rather than Nothing gives Calculate and the grid a list they can
            ' walk.
            journalEntryItem.JournalEntryDetailList = New List(Of MelvatoOnlineWebService.JournalEntryDetailItem)().ToArray
            JournalEntryItemBindingSource.DataSource = journalEntryItem

            Common.ToolBar(CType(Me.ParentForm, MainForm), False, True, False, False, False, False, False, False, False)
        Else
            JournalEntryItemBindingSource.DataSource = service.GetJournalEntry(journalEntry)
            EntryNoTextBox.Enabled = False

            ' DataSource is typed Object, so Posted and JournalEntryDetailList are resolved late,
            ' at run time.
            If JournalEntryItemBindingSource.DataSource.Posted Then
                JournalEntryDetailsGroupBox.Enabled = False
                Common.ToolBar(CType(Me.ParentForm, MainForm), False, False, True, False, False, False, False, False, False)
                ' RefreshForm runs this handler again after Save and Post, and the check keeps the
                ' suffix from being added twice.
                If Me.Text.IndexOf(" - Posted") < 0 Then
                    Me.Text &= " - Posted"
                End If
            Else
                Common.ToolBar(CType(Me.ParentForm, MainForm), False, True, True, True, False, False, False, True, False)
            End If
        End If
        ' Under Mono the designer's binding of the lines to the document does not hold, so the lines
        ' are bound here and the grid bound again to map its columns to their fields; it lets go
        ' of the old lines first, as a shorter list past its current row throws.
        JournalEntryDetailsGridView.DataSource = Nothing
        JournalEntryDetailListBindingSource.DataSource = JournalEntryItemBindingSource.DataSource.JournalEntryDetailList
        JournalEntryDetailsGridView.DataSource = JournalEntryDetailListBindingSource

        ' The balance and the detail controls are reset after every load, including the reloads
        ' done by RefreshForm.
        Calculate()
        ClearDetailFields()
    End Sub

    Public Sub Save()
        ' Commits any pending edit, such as a typed entry number, to the item before it is checked
        ' and sent.
        JournalEntryItemBindingSource.EndEdit()
        If ValidateForm() Then
            If String.IsNullOrEmpty(journalEntry) Then
                service.NewJournalEntry(JournalEntryItemBindingSource.DataSource)
                journalEntry = JournalEntryItemBindingSource.DataSource.EntryNo
                ' Once the entry exists, disabling the box makes EntryNoTextBox_Validating skip
                ' the duplicate check, which would otherwise find this same entry.
                EntryNoTextBox.Enabled = False
            Else
                service.SetJournalEntry(JournalEntryItemBindingSource.DataSource)
            End If
            RefreshForm()
        End If
    End Sub

    Public Sub RefreshForm()
        ' Because journalEntry is now set, the load fetches the saved or posted entry back from
        ' the service instead of building a blank one.
        GLJournalEntryForm_Load(Me, Nothing)
        ValidateForm()
    End Sub

    Public Sub RemoveJournalEntry()
        ' A False result from the service means the entry was not removed, and the form stays
        ' open.
        If Not service.RemoveJournalEntry(journalEntry) Then
            MessageBox.Show(String.Format("You can't remove the journal entry '{0}', becouse there are related data.", journalEntry), "Removing Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            Me.Close()
        End If
    End Sub

    Private Function CustomValidator(ByVal text As String) As Boolean
        ' True means the number is already taken, and the caller treats that as an error.
        Return service.JournalEntryNameIsPresent(text)
    End Function

    Private Function ValidateForm() As Boolean
        hasErrors = False

        ' Nothing is passed as the event args, so the handler must not use them. For an existing
        ' entry the box is disabled, so this always passes.
        EntryNoTextBox_Validating(EntryNoTextBox, Nothing)

        Return Not hasErrors
    End Function

    Private Sub GLJournalEntryForm_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Activated

        If String.IsNullOrEmpty(journalEntry) Then
            Common.ToolBar(CType(Me.ParentForm, MainForm), False, True, False, False, False, False, False, False, False)
        Else
            If JournalEntryItemBindingSource.DataSource.Posted Then
                Common.ToolBar(CType(Me.ParentForm, MainForm), False, False, True, False, False, False, False, False, False)
            Else
                Common.ToolBar(CType(Me.ParentForm, MainForm), False, True, True, True, False, False, False, True, False)
            End If
        End If
    End Sub

    Private Sub EntryNoTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles EntryNoTextBox.Validating
        ' A True result from either Common validator is treated as a failure.
        If EntryNoTextBox.Enabled Then

            If Common.RequiredFieldValidator(EntryNoTextBox.Text) Then
                ErrorProvider.SetError(sender, "Entry No is required.")
                hasErrors = True
            Else
                ErrorProvider.SetError(sender, "")

                If CustomValidator(EntryNoTextBox.Text) Then
                    ErrorProvider.SetError(sender, "Entry No ID allready exist.")
                    hasErrors = True
                Else
                    ErrorProvider.SetError(sender, "")
                End If
            End If

        End If
    End Sub

    Private Sub AddButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddButton.Click
        hasErrors = False

        ' Lines can't be appended to the fixed-size array, so the lines are copied into a list,
        ' the new line is added, and a new array is put back on the item.
        If ValidateDetailForm() Then
            Dim journalEntryItem As MelvatoOnlineWebService.JournalEntryItem = JournalEntryItemBindingSource.DataSource
            Dim journalEntryDetailList As New List(Of MelvatoOnlineWebService.JournalEntryDetailItem)

            For i As Integer = 0 To journalEntryItem.JournalEntryDetailList.Length - 1
                journalEntryDetailList.Add(journalEntryItem.JournalEntryDetailList(i))
            Next

            Dim journalEntryDetailItem As New MelvatoOnlineWebService.JournalEntryDetailItem
            journalEntryDetailItem.Account = AccountComboBox.SelectedValue.ToString
            ' This runs only after the debit and credit have passed the pattern check, so each is
            ' digits with an optional minus sign and optional two decimals.
            journalEntryDetailItem.Debit = Double.Parse(DebitTextBox.Text.Trim)
            journalEntryDetailItem.Credit = Double.Parse(CreditTextBox.Text.Trim)
            journalEntryDetailItem.Memo = MemoTextBox.Text.Trim

            journalEntryDetailList.Add(journalEntryDetailItem)

            journalEntryItem.JournalEntryDetailList = journalEntryDetailList.ToArray
            ' Adding only makes the list longer, so the grid is not released first as it is in
            ' RemoveButton_Click.
            JournalEntryDetailListBindingSource.DataSource = journalEntryItem.JournalEntryDetailList

            Calculate()
            ClearDetailFields()
        End If
    End Sub

    Private Sub ClearButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearButton.Click
        Dim journalEntryItem As MelvatoOnlineWebService.JournalEntryItem = JournalEntryItemBindingSource.DataSource
        Dim journalEntryDetailList As New List(Of MelvatoOnlineWebService.JournalEntryDetailItem)

        ' Replaces every line at once with an empty array. The entry itself is only changed on the
        ' service when it is saved.
        journalEntryItem.JournalEntryDetailList = journalEntryDetailList.ToArray
        JournalEntryDetailListBindingSource.DataSource = journalEntryItem.JournalEntryDetailList

        Calculate()
        ClearDetailFields()
    End Sub

    Private Sub RemoveButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RemoveButton.Click
        Dim journalEntryItem As MelvatoOnlineWebService.JournalEntryItem = JournalEntryItemBindingSource.DataSource
        Dim journalEntryDetailList As New List(Of MelvatoOnlineWebService.JournalEntryDetailItem)

        For i As Integer = 0 To journalEntryItem.JournalEntryDetailList.Length - 1
            journalEntryDetailList.Add(journalEntryItem.JournalEntryDetailList(i))
        Next

        ' Only the first selected row is removed. With no selection, or with an index at or past
        ' the end of the list, the array is rebuilt unchanged.
        If JournalEntryDetailsGridView.SelectedRows.Count > 0 AndAlso JournalEntryDetailsGridView.SelectedRows(0).Index < journalEntryDetailList.Count Then
            journalEntryDetailList.RemoveAt(JournalEntryDetailsGridView.SelectedRows(0).Index)
        End If

        journalEntryItem.JournalEntryDetailList = journalEntryDetailList.ToArray
        ' Under Mono the grid lets go of the old list first, as in Load.
        JournalEntryDetailsGridView.DataSource = Nothing
        JournalEntryDetailListBindingSource.DataSource = journalEntryItem.JournalEntryDetailList
        JournalEntryDetailsGridView.DataSource = JournalEntryDetailListBindingSource

        Calculate()
        ClearDetailFields()
    End Sub

    ''' <summary>
    ''' The out-of-balance value is total debits minus total credits. For example, lines of 100
    ''' debit and 40 credit give 60.00, and a balanced entry shows 0.00.
    ''' </summary>
    Private Sub Calculate()
        Dim outOfBalance As Double = 0.0
        For Each journalEntryDetailItem As MelvatoOnlineWebService.JournalEntryDetailItem In JournalEntryItemBindingSource.DataSource.JournalEntryDetailList
            outOfBalance += journalEntryDetailItem.Debit
            outOfBalance -= journalEntryDetailItem.Credit
        Next
        ' The "f" format writes fixed-point text, with the number of decimals taken from the
        ' current culture.
        OutOfBallanceByTextBox.Text = outOfBalance.ToString("f")
    End Sub

    Private Sub ClearDetailFields()
        ' Index 0 needs at least one account in the list, or setting it throws.
        AccountComboBox.SelectedIndex = 0
        DebitTextBox.Text = "0.00"
        CreditTextBox.Text = "0.00"
        MemoTextBox.Text = ""
    End Sub

    Private Function ValidateDetailForm() As Boolean
        hasErrors = False

        ' Both handlers run, even if the first one fails, so each box shows its own error icon.
        DebitTextBox_Validating(DebitTextBox, Nothing)
        CreditTextBox_Validating(CreditTextBox, Nothing)

        Return Not hasErrors
    End Function

    Private Sub DebitTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles DebitTextBox.Validating
        If Common.RequiredFieldValidator(DebitTextBox.Text) Then
            ErrorProvider.SetError(sender, "Debit is required.")
            hasErrors = True
        Else
            ErrorProvider.SetError(sender, "")

            ' The pattern allows "12", "-12" and "12.50", but not "12.5" or "1,000.00".
            If Common.RegularExpressionValidator(DebitTextBox.Text, "^(-)?\d+(\.\d\d)?$") Then
                ErrorProvider.SetError(sender, "Incorrect Debit.")
                hasErrors = True
            Else
                ErrorProvider.SetError(sender, "")
            End If
        End If
    End Sub

    Private Sub CreditTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles CreditTextBox.Validating
        If Common.RequiredFieldValidator(CreditTextBox.Text) Then
            ErrorProvider.SetError(sender, "Credit is required.")
            hasErrors = True
        Else
            ErrorProvider.SetError(sender, "")

            ' The credit follows the same rule as the debit, so either one may be negative.
            If Common.RegularExpressionValidator(CreditTextBox.Text, "^(-)?\d+(\.\d\d)?$") Then
                ErrorProvider.SetError(sender, "Incorrect Credit.")
                hasErrors = True
            Else
                ErrorProvider.SetError(sender, "")
            End If
        End If
    End Sub

    Public Sub Post()
        ' The reload then sees Posted, disables the line editing and adds the posted suffix to the
        ' title.
        service.PostJournalEntry(journalEntry)
        RefreshForm()
    End Sub

End Class
