''' <summary>
''' Edits one customer type through a web service, creating a new one when customerType is empty or
''' loading an existing one by that key. The load and activation handlers bind the item to the form
''' and set the parent MainForm's toolbar, while Save, RefreshForm and RemoveCustomerType are left
''' for outside callers. Save and RefreshForm both go through ValidateForm, which resets the shared
''' hasErrors flag and then calls the text box's Validating handler directly to set it. Once a new
''' type is saved, customerType holds its key, so later saves update it instead of creating another.
''' </summary>
Public Class SetupCustomerTypeForm

    Private service As New MelvatoOnlineWebService.Service
    Private hasErrors As Boolean = False
    ''' <summary>
    ''' Empty means a new record; a caller sets this before the form loads to edit an existing type.
    ''' </summary>
    Public customerType As String = String.Empty

#Region "Methods"

    Private Sub SetupCustomerTypeForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If String.IsNullOrEmpty(customerType) Then
            CustomerTypeItemBindingSource.DataSource = New MelvatoOnlineWebService.CustomerTypeItem
            Common.ToolBar(CType(Me.ParentForm, MainForm), False, True, False, False, False, False, False, False, False)
        Else
            CustomerTypeItemBindingSource.DataSource = service.GetCustomerType(customerType)
            ' The key can't be changed on an existing record, and a disabled box also makes the
            ' Validating handler skip its checks.
            CustomerTypeTextBox.Enabled = False
            Common.ToolBar(CType(Me.ParentForm, MainForm), False, True, True, True, False, False, False, False, False)
        End If

    End Sub

    Public Sub Save()

        ' Commits pending edits from the bound controls into the item before it is validated and
        ' sent.
        CustomerTypeItemBindingSource.EndEdit()

        If ValidateForm() Then
            If String.IsNullOrEmpty(customerType) Then
                service.NewCustomerType(CustomerTypeItemBindingSource.DataSource)
                ' Storing the saved key makes later Save calls use SetCustomerType, and makes
                ' Activated show the edit toolbar state.
                customerType = CustomerTypeItemBindingSource.DataSource.CustomerType
                CustomerTypeTextBox.Enabled = False
            Else
                service.SetCustomerType(CustomerTypeItemBindingSource.DataSource)
            End If
        End If

    End Sub

    Public Sub RefreshForm()

        SetupCustomerTypeForm_Load(Me, Nothing)
        ' Rerunning validation refreshes the error icon for the reloaded values.
        ValidateForm()

    End Sub

    Public Sub RemoveCustomerType()

        ' A False result is reported as related data blocking the removal, and the form stays
        ' open.
        If Not service.RemoveCustomerType(customerType) Then
            MessageBox.Show(String.Format("You can't remove the customer type '{0}', becouse there are related data.", customerType), "Removing Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            Me.Close()
        End If

    End Sub

    Private Function CustomValidator(ByVal text As String) As Boolean

        Return service.CustomerTypeNameIsPresent(text)

    End Function

    Private Function ValidateForm() As Boolean

        hasErrors = False
        ' Passing Nothing for the event arguments works because the handler never reads them.
        CustomerTypeTextBox_Validating(CustomerTypeTextBox, Nothing)

        Return Not hasErrors

    End Function

    Private Sub SetupCustomerTypeForm_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated

        If String.IsNullOrEmpty(customerType) Then
            Common.ToolBar(CType(Me.ParentForm, MainForm), False, True, False, False, False, False, False, False, False)
        Else
            Common.ToolBar(CType(Me.ParentForm, MainForm), False, True, True, True, False, False, False, False, False)
        End If

    End Sub

#End Region

#Region "Events"

    Private Sub CustomerTypeTextBox_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles CustomerTypeTextBox.Validating

        ' For an existing type the box is disabled, so nothing is checked and ValidateForm returns
        ' True.
        If CustomerTypeTextBox.Enabled Then

            Dim customerTypeTextBoxError As Boolean = Common.RequiredFieldValidator(CustomerTypeTextBox.Text)

            If customerTypeTextBoxError Then
                ErrorProvider.SetError(sender, "Customer Type is required.")
                hasErrors = True
            Else
                ErrorProvider.SetError(sender, "")

                ' A True result means the name is already present, which is shown as a duplicate
                ' error.
                customerTypeTextBoxError = CustomValidator(CustomerTypeTextBox.Text)

                If customerTypeTextBoxError Then
                    ErrorProvider.SetError(sender, "Customer Type allready exist.")
                    hasErrors = True
                Else
                    ErrorProvider.SetError(sender, "")
                End If
            End If
        End If

    End Sub

#End Region

End Class
