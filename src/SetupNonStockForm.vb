''' <summary>
''' Edits a single non-stock item through the web service, with the public nonStock field as the
''' mode switch: empty means adding a new item, and a name means editing that item. Load fills the
''' three lookup lists, then binds either a fresh item or the one fetched by name, and sets the
''' parent toolbar to match the mode. Save commits the binding, validates, then creates or updates.
''' After an add, Save stores the new name in nonStock, so later saves update. ValidateForm resets
''' the shared hasErrors flag, and the Validating handlers set it.
''' </summary>
Public Class SetupNonStockForm
    Private service As New MelvatoOnlineWebService.Service
    Private hasErrors As Boolean = False

    Public nonStock As String = String.Empty

#Region "Form Methods"

    Private Sub SetupNonStockForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CategoryComboBox.DataSource = service.GetCategoriesList
        CategoryComboBox.DisplayMember = "Name"
        CategoryComboBox.ValueMember = "Name"

        ' Populating SubitemOf ComboBox:
        SubitemOfComboBox.DataSource = service.GetItemsList
        SubitemOfComboBox.DisplayMember = "ItemName"
        SubitemOfComboBox.ValueMember = "ItemName"

        ' Populating Account ComboBox:
        AccountComboBox.DataSource = service.GetAccountsList_Income
        AccountComboBox.DisplayMember = "AccountNumber"
        ' The box shows account numbers, but SelectedValue is the account name, so the item's
        ' Account stores the name.
        AccountComboBox.ValueMember = "AccountName"

        Dim mainWindow As MainForm
        If String.IsNullOrEmpty(nonStock) Then
            ' Adding New Non Stock Item
            Dim nonStockItem As New MelvatoOnlineWebService.NonStockItem
            nonStockItem.ItemType = 5
            ' Defaults the new item to the current first entry of each list, or Nothing when a list
            ' is empty.
            nonStockItem.Category = CStr(CategoryComboBox.SelectedValue)
            nonStockItem.SubitemOf = CStr(SubitemOfComboBox.SelectedValue)
            nonStockItem.Account = CStr(AccountComboBox.SelectedValue)

            NonStockItemBindingSource.DataSource = nonStockItem

            mainWindow = ParentForm
            ' Add mode enables one toolbar button. Edit mode below enables two more.
            Common.ToolBar(mainWindow, False, True, False, False, False, False, False, False, False)
        Else
            NonStockItemBindingSource.DataSource = service.GetNonStock(nonStock)
            ' Locking the name in edit mode also makes ItemNameTextBox_Validating skip the name
            ' checks, which would otherwise report the item's own name as a duplicate.
            ItemNameTextBox.Enabled = False

            mainWindow = ParentForm
            Common.ToolBar(mainWindow, False, True, True, True, False, False, False, False, False)
        End If
    End Sub

    Public Sub Save()
        ' Pushes pending control edits into the bound item, so validation and the service call see
        ' the current values.
        NonStockItemBindingSource.EndEdit()
        If ValidateForm() Then
            If String.IsNullOrEmpty(nonStock) Then
                ' Adding New Non Stock Item
                service.NewNonStock(NonStockItemBindingSource.DataSource)
                ' Switches the form into edit mode, so the next Save calls SetNonStock instead of
                ' adding again.
                nonStock = NonStockItemBindingSource.DataSource.ItemName
                ItemNameTextBox.Enabled = False
            Else
                ' Updating Non Stock Item:
                service.SetNonStock(NonStockItemBindingSource.DataSource)
            End If
        End If
    End Sub

    Public Sub RefreshForm()
        ' Re-fetches every list and, in edit mode, the item itself, so unsaved edits are replaced
        ' by the service's copy.
        SetupNonStockForm_Load(Me, Nothing)
        ValidateForm()
    End Sub

    Public Sub RemoveNonStock()
        ' On a False result, the message is shown and the form stays open.
        If Not service.RemoveNonStock(nonStock) Then
            MessageBox.Show(String.Format("You can't remove the non inventory item '{0}', becouse there are related data.", nonStock), "Removing Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            Me.Close()
        End If
    End Sub

#End Region

#Region "Custom Methods"

    Private Function CustomValidator(ByVal text As String) As Boolean
        Return service.NonStockNameIsPresent(text)
    End Function

    Private Function ValidateForm() As Boolean
        hasErrors = False
        ' The handlers are called directly with Nothing for e; they never read it.
        ItemNameTextBox_Validating(ItemNameTextBox, Nothing)
        SalesPriceTextBox_Validating(SalesPriceTextBox, Nothing)

        Return Not hasErrors
    End Function

    Private Sub SetupNonStockForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Dim mainWindow As MainForm
        If String.IsNullOrEmpty(nonStock) Then
            mainWindow = ParentForm
            Common.ToolBar(mainWindow, False, True, False, False, False, False, False, False, False)
        Else
            mainWindow = ParentForm
            Common.ToolBar(mainWindow, False, True, True, True, False, False, False, False, False)
        End If
    End Sub

    Private Sub ItemNameTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ItemNameTextBox.Validating
        If ItemNameTextBox.Enabled Then
            If Common.RequiredFieldValidator(ItemNameTextBox.Text) Then
                ErrorProvider.SetError(sender, "Item Name is required.")
                hasErrors = True
                ' Skips the duplicate lookup when the name is empty.
                Exit Sub
            Else
                ErrorProvider.SetError(sender, "")
            End If

            ' True when the service already has an item with this name.
            If CustomValidator(ItemNameTextBox.Text) Then
                ErrorProvider.SetError(sender, "Item Name allready exist.")
                hasErrors = True
            Else
                ErrorProvider.SetError(sender, "")
            End If
        End If
    End Sub

    Private Sub SalesPriceTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SalesPriceTextBox.Validating
        ' The pattern accepts whole numbers or exactly two decimals: "12" and "12.50" pass, while
        ' "12.5", "-3" and "" fail. A True result marks an error.
        If Common.RegularExpressionValidator(SalesPriceTextBox.Text, "^\d+(\.\d\d)?$") Then
            ErrorProvider.SetError(sender, "Incorrect Sales Price.")
            hasErrors = True
        Else
            ErrorProvider.SetError(sender, "")
        End If
    End Sub


#End Region

End Class
