' Edits one inventory item through a binding source over a single ItemItem object, which is loaded
' from and saved to a web service. The public item field picks the mode: when it is empty a new
' record is built from the first entry of each lookup combo, otherwise the named item is fetched
' and its name locked. Save first ends pending edits, then runs every field check through
' ValidateForm, then creates or updates the record through the service. The Validating handlers
' share the hasErrors flag, which ValidateForm resets before calling them directly.
Imports System.ComponentModel
Imports ObleVik.MelvatoOnlineWebService

Public Class SetupItemForm

    Dim service As New MelvatoOnlineWebService.Service
    ''' <summary>
    ''' Any failing field check sets this to True. Only ValidateForm resets it, so a user-triggered
    ''' Validating event alone can leave it True.
    ''' </summary>
    Dim hasErrors As Boolean = False

    ''' <summary>
    ''' The caller sets this before the form loads. Save fills it after creating a record, so later
    ''' saves update that record instead of creating it again.
    ''' </summary>
    Public item As String = String.Empty

#Region "Form methods"

    Private Sub SetupItemForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'populate Category combo
        CategoryComboBox.DataSource = service.GetCategoriesList()
        CategoryComboBox.DisplayMember = "Name"
        CategoryComboBox.ValueMember = "Name"

        'populate Subitem Of combo
        SubitemOfComboBox.DataSource = service.GetItemsList()
        SubitemOfComboBox.DisplayMember = "ItemName"
        SubitemOfComboBox.ValueMember = "ItemName"

        'populate Asset Account combo
        AssetAccountComboBox.DataSource = service.GetAccountsList_Asset()
        AssetAccountComboBox.DisplayMember = "AccountNumber"
        ' The account combos show the account number, but SelectedValue is the account name, so
        ' the item stores account names.
        AssetAccountComboBox.ValueMember = "AccountName"

        'populate COGS Account combo
        COGSAccountComboBox.DataSource = service.GetAccountsList_COGS()
        COGSAccountComboBox.DisplayMember = "AccountNumber"
        COGSAccountComboBox.ValueMember = "AccountName"

        'populate Preferred Vendor combo
        PreferredVendorComboBox.DataSource = service.GetVendorsList()
        PreferredVendorComboBox.DisplayMember = "Vendor"
        PreferredVendorComboBox.ValueMember = "Vendor"

        'populate Income Account combo
        IncomeAccountComboBox.DataSource = service.GetAccountsList_Income()
        IncomeAccountComboBox.DisplayMember = "AccountNumber"
        IncomeAccountComboBox.ValueMember = "AccountName"


        ' An empty item means a new record. Each list but Subitem Of must be non-empty, since
        ' SelectedValue is Nothing on an empty list and ToString would throw; the first item has no
        ' item to be a subitem of.
        If String.IsNullOrEmpty(item) Then
            'populate Item binding source
            Dim newItem As New MelvatoOnlineWebService.ItemItem
            newItem.ItemType = MelvatoOnlineWebService.ItemTypeEnum.Inventory
            newItem.Category = CategoryComboBox.SelectedValue.ToString

            newItem.SubitemOf = CStr(SubitemOfComboBox.SelectedValue)
            newItem.AssetAccount = AssetAccountComboBox.SelectedValue.ToString
            newItem.AccountCOGS = COGSAccountComboBox.SelectedValue.ToString
            newItem.PreferredVendor = PreferredVendorComboBox.SelectedValue.ToString
            newItem.IncomeAccount = IncomeAccountComboBox.SelectedValue.ToString
            ItemItemBindingSource.DataSource = newItem

            ' A new item gets only the second toolbar flag on. An existing item also gets the
            ' third and fourth, the same as in the Activated handler.
            Common.ToolBar(CType(ParentForm, MainForm), False, True, False, False, False, False, False, False, False)
        Else
            Dim getItem As MelvatoOnlineWebService.ItemItem = service.GetItem(item)
            ItemItemBindingSource.DataSource = getItem

            ' The name is the key passed to GetItem, SetItem and RemoveItem, so it is locked once
            ' the record exists. Disabling the box also makes the name check skip it.
            ItemNameTextBox.Enabled = False
            Common.ToolBar(CType(ParentForm, MainForm), False, True, True, True, False, False, False, False, False)

            ' Shows the total for the loaded cost and quantity without waiting for a field to be
            ' validated.
            CalculateTotal()
        End If

    End Sub

    Public Sub Save()

        'Finalize any edit pending 
        ItemItemBindingSource.EndEdit()

        ' When validation fails nothing is saved and no message appears. Only the ErrorProvider
        ' marks show the problem.
        If ValidateForm() Then
            If String.IsNullOrEmpty(item) Then
                ' DataSource is typed Object, so reading ItemName on the next line uses late
                ' binding.
                service.NewItem(ItemItemBindingSource.DataSource)
                'give to item its name
                item = ItemItemBindingSource.DataSource.ItemName
                ItemNameTextBox.Enabled = False
            Else
                service.SetItem(ItemItemBindingSource.DataSource)
            End If
        End If

    End Sub

    Public Sub RefreshForm()
        ' Rerunning Load fetches every list again. For an existing item it also fetches the record
        ' again, so unsaved edits are lost. For a new item it builds a fresh default record.
        SetupItemForm_Load(Me, Nothing)
        ValidateForm()
    End Sub

    Public Sub RemoveItem()

        ' A False result from the service leaves the form open and shows the error message.
        If Not service.RemoveItem(item) Then

            MessageBox.Show(String.Format("You can't remove the item '{0}', becouse there are related data.", item), _
                            "Removing Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            Me.Close()
        End If

    End Sub

#End Region

#Region "Validation methods"

    Private Function CustomValidator(ByVal text As String) As Boolean
        Return service.ItemNameIsPresent(text)
    End Function

    Private Function ValidateForm() As Boolean

        hasErrors = False

        ' The handlers are called with Nothing for the event argument, which none of them reads.
        ' All six run even after one fails, so every error mark is brought up to date.
        ItemNameTextBox_Validating(ItemNameTextBox, Nothing)
        WeightTextBox_Validating(WeightTextBox, Nothing)
        CostTextBox_Validating(CostTextBox, Nothing)
        QuantityOnHandTextBox_Validating(QuantityOnHandTextBox, Nothing)
        ReorderPointTextBox_Validating(ReorderPointTextBox, Nothing)
        SalesPriceTextBox_Validating(SalesPriceTextBox, Nothing)

        Return Not hasErrors
    End Function

    Private Sub SetupItemForm_Activated(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Activated
        If String.IsNullOrEmpty(item) Then
            Common.ToolBar(CType(ParentForm, MainForm), False, True, False, False, False, False, False, False, False)
        Else
            Common.ToolBar(CType(ParentForm, MainForm), False, True, True, True, False, False, False, False, False)
        End If
    End Sub

    ''' <summary>
    ''' The check is skipped once the name box is disabled, that is for existing items.
    ''' </summary>
    Private Sub ItemNameTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ItemNameTextBox.Validating
        If ItemNameTextBox.Enabled Then
            ' A True result is treated as a missing value.
            If Common.RequiredFieldValidator(ItemNameTextBox.Text) Then
                ErrorProvider.SetError(sender, "Item Name is required.")
                hasErrors = True
            Else
                ErrorProvider.SetError(sender, "")
                ' True means the service already has an item with this name.
                If CustomValidator(ItemNameTextBox.Text) Then
                    ErrorProvider.SetError(sender, "Item Name allready exist.")
                    hasErrors = True
                Else
                    ErrorProvider.SetError(sender, "")
                End If
            End If
        End If
    End Sub

    Private Sub WeightTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles WeightTextBox.Validating
        ' A True result counts as invalid. The pattern takes digits with an optional part of
        ' exactly two decimals, so "12" and "12.50" pass while "12.5" and an empty box fail.
        If Common.RegularExpressionValidator(WeightTextBox.Text, "^\d+(\.\d\d)?$") Then
            ErrorProvider.SetError(sender, "Incorrect Weight.")
            hasErrors = True
        Else
            ErrorProvider.SetError(sender, "")
        End If
    End Sub

    Private Sub CostTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles CostTextBox.Validating
        If Common.RegularExpressionValidator(CostTextBox.Text, "^\d+(\.\d\d)?$") Then
            ErrorProvider.SetError(sender, "Incorrect Cost.")
            hasErrors = True
        Else
            ErrorProvider.SetError(sender, "")
            ' Only a valid cost updates the total.
            CalculateTotal()
        End If
    End Sub

    Private Sub QuantityOnHandTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles QuantityOnHandTextBox.Validating
        ' The pattern allows zero to ten digits, so an empty box passes, but "5.0" or "-3" fail.
        ' An empty quantity then fails Integer.TryParse in CalculateTotal, and the total box shows
        ' 0.
        If Common.RegularExpressionValidator(QuantityOnHandTextBox.Text, "^[0-9]{0,10}$") Then
            ErrorProvider.SetError(sender, "Incorrect Quantity On Hand.")
            hasErrors = True
        Else
            ErrorProvider.SetError(sender, "")
            CalculateTotal()
        End If
    End Sub

    Private Sub ReorderPointTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ReorderPointTextBox.Validating
        If Common.RegularExpressionValidator(ReorderPointTextBox.Text, "^[0-9]{0,10}$") Then
            ErrorProvider.SetError(sender, "Incorrect Reorder Point.")
            hasErrors = True
        Else
            ErrorProvider.SetError(sender, "")
        End If
    End Sub

    Private Sub SalesPriceTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SalesPriceTextBox.Validating
        If Common.RegularExpressionValidator(SalesPriceTextBox.Text, "^\d+(\.\d\d)?$") Then
            ErrorProvider.SetError(sender, "Incorrect Sales Price.")
            hasErrors = True
        Else
            ErrorProvider.SetError(sender, "")
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Computes the stock value as cost times quantity. For example, cost "2.50" and quantity "4"
    ''' store "10.00" in TotalValue, since the "f" format keeps two decimals.
    ''' </summary>
    Private Sub CalculateTotal()
        Dim costValue As Double = 0.00
        Dim numValue As Integer = 0

        ' The And operator evaluates both parses. Both must succeed before the bound object is
        ' written.
        If Double.TryParse(CostTextBox.Text.Trim, costValue) And _
           Integer.TryParse(QuantityOnHandTextBox.Text.Trim, numValue) Then

            CType(ItemItemBindingSource.DataSource, ItemItem).TotalValue = _
                (costValue * numValue).ToString("f")
        Else
            ' On failure the text box is set directly and the bound object's TotalValue is left as
            ' it was.
            TotalValueTextBox.Text = 0
        End If
    End Sub

End Class
