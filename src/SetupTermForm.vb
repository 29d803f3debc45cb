''' <summary>
''' Edits one payment term through a form bound to a TermItem. An empty term field means create
''' mode: Load binds a blank item and Save calls NewTerm. A set term means edit mode: Load fetches
''' the item with GetTerm, Save calls SetTerm, and RemoveTerm can delete it. Save runs only when
''' ValidateForm passes. ValidateForm invokes every field's Validating handler directly, and each
''' one sets the shared hasErrors flag when it fails. The toolbar flags depend on the mode, and Load
''' and Activated set them the same way.
''' </summary>
Public Class SetupTermForm

    Private service As New MelvatoOnlineWebService.Service
    ''' <summary>
    ''' Reset by ValidateForm and set to True by any failing Validating handler, so it reflects only
    ''' the most recent full validation pass.
    ''' </summary>
    Private hasErrors As Boolean = False
    ''' <summary>
    ''' Public so the opener can choose the mode before the form loads. After a successful create,
    ''' Save fills it in, and the form stays in edit mode from then on.
    ''' </summary>
    Public term As String = String.Empty

    Private Sub SetupTermForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If String.IsNullOrEmpty(term) Then
            TermItemBindingSource.DataSource = New MelvatoOnlineWebService.TermItem
            ' The second toolbar flag is on in both modes. The third and fourth are turned on only
            ' when an existing term is shown.
            Common.ToolBar(ParentForm, False, True, False, False, False, False, False, False, False)
        Else
            TermItemBindingSource.DataSource = service.GetTerm(term)
            ' Locking the key field also makes TermTextBox_Validating skip its checks, so an
            ' existing term is not flagged as a duplicate of itself.
            TermTextBox.Enabled = False
            Common.ToolBar(ParentForm, False, True, True, True, False, False, False, False, False)
        End If
    End Sub

    Sub Save()
        ' Commits pending control edits into the bound item, so validation and the service call
        ' see the current values.
        TermItemBindingSource.EndEdit()
        If ValidateForm() Then
            If String.IsNullOrEmpty(term) Then
                service.NewTerm(TermItemBindingSource.DataSource)
                ' Takes the key from the saved item, which switches the form to edit mode. The
                ' next Save then calls SetTerm instead of creating a second record.
                term = TermItemBindingSource.DataSource.Term
                TermTextBox.Enabled = False
            Else
                service.SetTerm(TermItemBindingSource.DataSource)
            End If
        End If
    End Sub
    Sub RefreshForm()
        ' Reloads the item from the service, or binds a fresh blank one in create mode, discarding
        ' unsaved edits. It then revalidates so the error icons match the reloaded values.
        SetupTermForm_Load(Me, Nothing)
        ValidateForm()
    End Sub
    Sub RemoveTerm()
        ' A False result keeps the form open and shows the message. Only a True result closes it.
        If Not service.RemoveTerm(term) Then
            MessageBox.Show(String.Format("You can't remove the term '{0}', becouse there are related data.", term), "Removing Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            Close()
        End If
    End Sub
    Private Function CustomValidator(ByVal text As String) As Boolean
        Return service.TermNameIsPresent(text)
    End Function
    Private Function ValidateForm() As Boolean
        ' Every handler runs, even after one fails, so all invalid fields show their error at
        ' once. The Nothing event args are never read by the handlers.
        hasErrors = False
        TermTextBox_Validating(TermTextBox, Nothing)
        DayOfMonthNetDueTextBox_Validating(DayOfMonthNetDueTextBox, Nothing)
        DayTillNetDueTextBox_Validating(DayTillNetDueTextBox, Nothing)
        DueNextMonthIfWithinDaysTextBox_Validating(DueNextMonthIfWithinDaysTextBox, Nothing)
        Discount2TextBox_Validating(Discount2TextBox, Nothing)
        DiscountTextBox_Validating(DiscountTextBox, Nothing)
        DayDiscountExpires2TextBox_Validating(DayDiscountExpires2TextBox, Nothing)
        DayDiscountExpiresTextBox_Validating(DayDiscountExpiresTextBox, Nothing)
        Return Not hasErrors
    End Function

    ''' <summary>
    ''' Reapplies the same mode-dependent toolbar flags as Load each time the form becomes active.
    ''' </summary>
    Private Sub SetupTermForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        If String.IsNullOrEmpty(term) Then
            Common.ToolBar(ParentForm, False, True, False, False, False, False, False, False, False)
        Else
            Common.ToolBar(ParentForm, False, True, True, True, False, False, False, False, False)
        End If
    End Sub

    Private Sub TermTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TermTextBox.Validating
        ' When the box is disabled, no check runs and any existing error text is left unchanged.
        If TermTextBox.Enabled Then
            ' A True result from the Common validators is treated as a failure throughout this
            ' form.
            If Common.RequiredFieldValidator(TermTextBox.Text) Then
                ErrorProvider.SetError(sender, "Term is required.")
                hasErrors = True
                ' Leaving early keeps the "required" message from being cleared by the duplicate
                ' check below, and avoids querying the service with empty text.
                Exit Sub
            Else
                ErrorProvider.SetError(sender, "")
            End If
            If CustomValidator(TermTextBox.Text) Then
                ErrorProvider.SetError(sender, "Term allready exist.")
                hasErrors = True
            Else
                ErrorProvider.SetError(sender, "")
            End If
        End If
    End Sub

    Private Sub StandartRadioButton_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles StandartRadioButton.CheckedChanged
        ' Keeps the two radio buttons opposite each other whenever this one changes.
        DateDrivenRadioButton.Checked = Not StandartRadioButton.Checked
    End Sub

    Private Sub DayOfMonthNetDueTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles DayOfMonthNetDueTextBox.Validating
        ' The pattern accepts an empty string or up to ten digits, e.g. "" or "15", but not "-1"
        ' or "1.5".
        If Common.RegularExpressionValidator(DayOfMonthNetDueTextBox.Text, "^[0-9]{0,10}$") Then
            ErrorProvider.SetError(sender, "Incorrect Day Of Month Net Due.")
            hasErrors = True
        Else
            ErrorProvider.SetError(sender, "")
        End If
    End Sub

    Private Sub DayTillNetDueTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles DayTillNetDueTextBox.Validating
        If Common.RegularExpressionValidator(DayTillNetDueTextBox.Text, "^[0-9]{0,10}$") Then
            ErrorProvider.SetError(sender, "Incorrect Day Till Net Due.")
            hasErrors = True
        Else
            ErrorProvider.SetError(sender, "")
        End If
    End Sub

    Private Sub DueNextMonthIfWithinDaysTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles DueNextMonthIfWithinDaysTextBox.Validating
        If Common.RegularExpressionValidator(DueNextMonthIfWithinDaysTextBox.Text, "^[0-9]{0,10}$") Then
            ErrorProvider.SetError(sender, "Incorrect Due Next Month If Within Days.")
            hasErrors = True
        Else
            ErrorProvider.SetError(sender, "")
        End If
    End Sub

    Private Sub Discount2TextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Discount2TextBox.Validating
        ' The pattern allows an optional leading minus, digits, and optionally exactly two
        ' decimals. For example, "-5.25" and "5" fit, while "5.5" and "" do not.
        If Common.RegularExpressionValidator(Discount2TextBox.Text, "^(-)?\d+(\.\d\d)?$") Then
            ErrorProvider.SetError(sender, "Incorrect Discount.")
            hasErrors = True
        Else
            ErrorProvider.SetError(sender, "")
        End If
    End Sub

    Private Sub DiscountTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles DiscountTextBox.Validating
        If Common.RegularExpressionValidator(DiscountTextBox.Text, "^(-)?\d+(\.\d\d)?$") Then
            ErrorProvider.SetError(sender, "Incorrect Discount.")
            hasErrors = True
        Else
            ErrorProvider.SetError(sender, "")
        End If
    End Sub

    Private Sub DayDiscountExpires2TextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles DayDiscountExpires2TextBox.Validating
        If Common.RegularExpressionValidator(DayDiscountExpires2TextBox.Text, "^[0-9]{0,10}$") Then
            ErrorProvider.SetError(sender, "Incorrect Day Discount Expires.")
            hasErrors = True
        Else
            ErrorProvider.SetError(sender, "")
        End If
    End Sub

    Private Sub DayDiscountExpiresTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles DayDiscountExpiresTextBox.Validating
        If Common.RegularExpressionValidator(DayDiscountExpiresTextBox.Text, "^[0-9]{0,10}$") Then
            ErrorProvider.SetError(sender, "Incorrect Day Discount Expires.")
            hasErrors = True
        Else
            ErrorProvider.SetError(sender, "")
        End If
    End Sub
End Class
