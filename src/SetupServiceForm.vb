''' <summary>
''' Creates and edits one service item through a web service proxy. Load fills three lookup lists,
''' then binds either a blank new item or the stored item named by serviceI. Save, RefreshForm and
''' RemoveService are public for outside callers. serviceI marks the mode: empty means create, set
''' means edit. It decides the toolbar buttons, which save call runs, and whether the name is
''' checked. hasErrors is reset by ValidateForm and set by the two Validating handlers.
''' </summary>
Public Class SetupServiceForm

    Dim service As New MelvatoOnlineWebService.Service
    Dim hasErrors As Boolean = False
    Public serviceI As String = String.Empty

    Private Sub SetupServiceForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CategoryComboBox.DataSource = service.GetCategoriesList
        CategoryComboBox.DisplayMember = "Name"
        CategoryComboBox.ValueMember = "Name"

        SubitemOfComboBox.DataSource = service.GetItemsList
        SubitemOfComboBox.DisplayMember = "ItemName"
        SubitemOfComboBox.ValueMember = "ItemName"

        AccountComboBox.DataSource = service.GetAccountsList_Income
        AccountComboBox.DisplayMember = "AccountNumber"
        ' The list shows account numbers, but SelectedValue, and so the item's Account, is the
        ' account name.
        AccountComboBox.ValueMember = "AccountName"


        If String.IsNullOrEmpty(serviceI) Then
            Dim item As New MelvatoOnlineWebService.ServiceItem
            item.ItemType = 9
            ' Each field takes its list's first entry, or Nothing when that list is empty.
            item.Category = CStr(CategoryComboBox.SelectedValue)
            item.SubitemOf = CStr(SubitemOfComboBox.SelectedValue)
            item.Account = CStr(AccountComboBox.SelectedValue)

            ServiceItemBindingSource.DataSource = item
            Common.ToolBar(ParentForm, False, True, False, False, False, False, False, False, False)

        Else
            ' Edit mode locks the name, so its duplicate check is skipped and the item cannot
            ' clash with its own stored name.
            ServiceItemBindingSource.DataSource = service.GetServiceItem(serviceI)
            ItemNameTextBox.Enabled = False
            Common.ToolBar(ParentForm, False, True, True, True, False, False, False, False, False)

        End If


    End Sub

    Public Sub Save()

        ' Commits pending text box edits into the bound item before it is validated and sent.
        ServiceItemBindingSource.EndEdit()
        If ValidateForm() Then
            If String.IsNullOrEmpty(serviceI) Then
                service.NewService(CType(ServiceItemBindingSource.DataSource, MelvatoOnlineWebService.ServiceItem))
                ' Switches the form into edit mode, so the next Save calls SetService instead of
                ' creating the item again.
                serviceI = ServiceItemBindingSource.DataSource.ItemName
                ItemNameTextBox.Enabled = False
            Else
                service.SetService(CType(ServiceItemBindingSource.DataSource, MelvatoOnlineWebService.ServiceItem))
            End If
        End If

    End Sub

    Public Sub RefreshForm()
        ' Reloads the lookup lists and rebinds the item, a fresh blank one if serviceI is still
        ' empty, which discards unsaved edits.
        SetupServiceForm_Load(Me, Nothing)
        ValidateForm()
    End Sub

    Public Sub RemoveService()
        ' A False result from the service keeps the form open and shows the error.
        If Not service.RemoveService(serviceI) Then
            MessageBox.Show( _
                                                        String.Format("You can't remove the service '{0}', becouse there are related data.", serviceI), _
                                                        "Removing Error", _
                                                        MessageBoxButtons.OK, _
                                                        MessageBoxIcon.Error _
                                                        )
        Else
            Me.Close()
        End If

    End Sub

    Private Function CustomValidator(ByVal text As String) As Boolean
        Return service.ServiceNameIsPresent(text)
    End Function

    Private Function ValidateForm() As Boolean
        ' Both handlers always run, so every field shows its own error at once. They never read e,
        ' so passing Nothing is harmless.
        hasErrors = False
        ItemNameTextBox_Validating(ItemNameTextBox, Nothing)
        RateTextBox_Validating(RateTextBox, Nothing)
        Return Not hasErrors
    End Function

    ''' <summary>
    ''' Reapplies the toolbar each time the form is activated, with two more buttons enabled in edit
    ''' mode.
    ''' </summary>
    Private Sub SetupServiceForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        If String.IsNullOrEmpty(serviceI) Then
            Common.ToolBar(ParentForm, False, True, False, False, False, False, False, False, False)
        Else
            Common.ToolBar(ParentForm, False, True, True, True, False, False, False, False, False)
        End If
    End Sub

    Private Sub ItemNameTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ItemNameTextBox.Validating
        If ItemNameTextBox.Enabled Then
            ' A True result from the validator counts as a failure here.
            If Common.RequiredFieldValidator(ItemNameTextBox.Text) Then
                ErrorProvider.SetError(CType(sender, Control), "Item Name is required.")
                hasErrors = True
            Else
                ErrorProvider.SetError(CType(sender, Control), "")
                If CustomValidator(ItemNameTextBox.Text) Then
                    ErrorProvider.SetError(CType(sender, Control), "Item Name allready exist.")
                    hasErrors = True
                Else
                    ErrorProvider.SetError(CType(sender, Control), "")
                End If
            End If
        End If
    End Sub

    Private Sub RateTextBox_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles RateTextBox.Validating
        ' The pattern accepts "12" and "12.50" but rejects "12.5" and "-3". A True result is
        ' treated as an invalid rate.
        If Common.RegularExpressionValidator(RateTextBox.Text, "^\d+(\.\d\d)?$") Then
            ErrorProvider.SetError(CType(sender, Control), "Incorrect Rate.")
            hasErrors = True
        Else
            ErrorProvider.SetError(CType(sender, Control), "")
        End If

    End Sub

End Class
