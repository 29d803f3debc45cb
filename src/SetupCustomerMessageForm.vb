''' <summary>
''' Lets the user create a new customer message or edit an existing one, which it loads and saves
''' through the web service. The public customerMessage key picks the mode: empty binds a blank
''' item, otherwise the item is fetched and the key text box is locked. Save commits the binding,
''' validates, then either creates the item and takes its Message as the key, or updates it.
''' Validation goes through the text box's Validating handler and collects its result in hasErrors.
''' </summary>
Public Class SetupCustomerMessageForm

    Private service As New MelvatoOnlineWebService.Service
    Private hasErrors As Boolean = False
    ''' <summary>
    ''' Must be set before Show to open an existing message; an empty value means create mode.
    ''' </summary>
    Public customerMessage As String = String.Empty

    Private Sub SetupCustomerMessageForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If String.IsNullOrEmpty(customerMessage) Then
            CustomerMessageItemBindingSource.DataSource = New MelvatoOnlineWebService.CustomerMessageItem
            ToolBar(CType(Me.ParentForm, MainForm), False, True, False, False, False, False, False, False, False)
        Else
            CustomerMessageItemBindingSource.DataSource = service.GetCustomerMessage(customerMessage)
            ' Disabling the key box also switches off its validation, because the Validating
            ' handler only checks an enabled box.
            CustomerMessageTextBox.Enabled = False
            ToolBar(CType(Me.ParentForm, MainForm), False, True, True, True, False, False, False, False, False)
        End If

    End Sub

    Public Sub Save()

        ' EndEdit pushes pending text box edits into the bound item before it is sent to the
        ' service.
        CustomerMessageItemBindingSource.EndEdit()

        If ValidateForm() Then
            If String.IsNullOrEmpty(customerMessage) Then
                service.NewCustomerMessage(CType(CustomerMessageItemBindingSource.DataSource, MelvatoOnlineWebService.CustomerMessageItem))
                ' Storing the new key switches the form to update mode, so a later Save calls
                ' SetCustomerMessage instead of creating a duplicate.
                customerMessage = CustomerMessageItemBindingSource.DataSource.Message
                CustomerMessageTextBox.Enabled = False
            Else
                service.SetCustomerMessage(CType(CustomerMessageItemBindingSource.DataSource, MelvatoOnlineWebService.CustomerMessageItem))
            End If
        End If

    End Sub

    Public Sub RefreshForm()

        ' In update mode, re-running Load fetches the item again, which discards any unsaved
        ' edits.
        SetupCustomerMessageForm_Load(Me, Nothing)
        ValidateForm()

    End Sub

    Public Sub RemoveCustomerMessage()

        ' The form stays open when the service refuses the removal; it closes only on success.
        If Not service.RemoveCustomerMessage(customerMessage) Then
            MessageBox.Show(String.Format("You can't remove the customer message '{0}', becouse there are related data.", customerMessage), "Removing Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        Me.Close()

    End Sub

    Private Function CustomValidator(ByVal text As String) As Boolean
        ' True means the service already has this name, which the Validating handler reports as a
        ' duplicate.
        Return service.CustomerMessageNameIsPresent(text)
    End Function

    Private Function ValidateForm() As Boolean

        ' Reset first, because the handler only ever sets the flag to True.
        hasErrors = False

        ' Passing Nothing as the event args works because the handler never reads e.
        CustomerMessageTextBox_Validating(CustomerMessageTextBox, Nothing)

        Return Not hasErrors

    End Function

    ''' <summary>
    ''' Sets the toolbar again on each activation, so switching between MDI children shows the
    ''' buttons for this form's current mode.
    ''' </summary>
    Private Sub SetupCustomerMessageForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated

        If String.IsNullOrEmpty(customerMessage) Then
            ToolBar(CType(Me.ParentForm, MainForm), False, True, False, False, False, False, False, False, False)
        Else
            ToolBar(CType(Me.ParentForm, MainForm), False, True, True, True, False, False, False, False, False)
        End If

    End Sub

    Private Sub CustomerMessageTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles CustomerMessageTextBox.Validating

        ' In update mode the box is disabled, so no error is set and ValidateForm returns True.
        If CustomerMessageTextBox.Enabled Then
            If RequiredFieldValidator(CustomerMessageTextBox.Text) Then
                ErrorProvider.SetError(sender, "Customer Message is required.")
                hasErrors = True
            Else
                ErrorProvider.SetError(sender, "")
                If CustomValidator(CustomerMessageTextBox.Text) Then
                    ErrorProvider.SetError(sender, "Customer Message allready exist.")
                    hasErrors = True
                Else
                    ErrorProvider.SetError(sender, "")
                End If
            End If
        End If

    End Sub

End Class
