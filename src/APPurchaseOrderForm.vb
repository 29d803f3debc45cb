' Edits one purchase order in an MDI child window, loading it from and saving it to the web
' service held in service, whose lookup lists also fill the combo boxes. The order object sits in
' PurchaseOrderItemBindingSource and is reached late-bound. Its detail lines are an array that
' Add, Clear and Remove replace as a whole and rebind to the grid before Calculate recomputes the
' totals. The Validating handlers set error icons and the shared hasErrors flag; ValidateForm and
' ValidateDetailForm reset the flag and call the handlers directly to gate Save and Add. An empty
' purchaseOrder means a new order: Save fills it in after the first insert, and RefreshForm reruns
' Load to reread the stored order.
Imports System.ComponentModel

Public Class APPurchaseOrderForm

    Dim service As New MelvatoOnlineWebService.Service
    ''' <summary>
    ''' Shared by all Validating handlers, which only ever set it to True; callers reset it to False
    ''' before running them and read it afterwards.
    ''' </summary>
    Dim hasErrors As Boolean = False
    ''' <summary>
    ''' Empty means a new, unsaved order, so Load builds a blank order and Save inserts instead of
    ''' updating; otherwise it holds the PORef used to fetch, update, remove or memorize the order.
    ''' </summary>
    Public purchaseOrder As String = String.Empty

    ''' <summary>
    ''' Runs on first show and again from RefreshForm, so every step must be safe to repeat; the
    ''' lookup lists are reread from the service each time.
    ''' </summary>
    Private Sub APPurchaseOrderForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        VendorComboBox.DataSource = service.GetVendorsList
        VendorComboBox.DisplayMember = "Vendor"
        VendorComboBox.ValueMember = "Vendor"

        ProjectComboBox.DataSource = service.GetProjectsList
        ProjectComboBox.DisplayMember = "Project"
        ProjectComboBox.ValueMember = "Project"

        ClassComboBox.DataSource = service.GetClassesList
        ClassComboBox.DisplayMember = "Name"
        ClassComboBox.ValueMember = "Name"

        ShipViaComboBox.DataSource = service.GetShippingMethodsList
        ShipViaComboBox.DisplayMember = "ShippingMethod"
        ShipViaComboBox.ValueMember = "ShippingMethod"

        ItemComboBox.DataSource = service.GetItemsList
        ItemComboBox.DisplayMember = "ItemName"
        ItemComboBox.ValueMember = "ItemName"
        ' Loads the details of whichever item the combo selected first, so the rate and amount
        ' fields have data before ClearDetailFields runs.
        ItemItemBindingSource.DataSource = service.GetItem(ItemComboBox.SelectedValue.ToString())

        If String.IsNullOrEmpty(purchaseOrder) Then
            Dim item As New MelvatoOnlineWebService.PurchaseOrderItem
            ' A new order takes a fresh number from the service and defaults vendor, class and
            ' ship method to each combo's current selection, so each of those lookup lists needs
            ' at least one entry.
            item.PORef = service.GetNewDocumentNumber("BILL")
            item.Vendor = VendorComboBox.SelectedValue.ToString
            item.POClass = ClassComboBox.SelectedValue.ToString
            item.ShipVia = ShipViaComboBox.SelectedValue.ToString
            item.PODate = Date.Now
            item.ReceiveBy = Date.Now
            item.DueDate = Date.Now
            ' An empty array rather than Nothing, since Calculate and AddButton_Click both walk
            ' this array.
            item.PurchaseOrderDetailList = New List(Of MelvatoOnlineWebService.PurchaseOrderDetailItem)().ToArray
            PurchaseOrderItemBindingSource.DataSource = item
            Common.ToolBar(Me.ParentForm, False, True, False, False, False, False, False, False, False)
        Else
            PurchaseOrderItemBindingSource.DataSource = service.GetPurchaseOrder(purchaseOrder)
            PONumberTextBox.Enabled = False
            ' Received is read late-bound from the object the service returned; a received order
            ' gets its detail group locked and its title marked.
            If PurchaseOrderItemBindingSource.DataSource.Received Then
                PurchaseOrderDetailsGroupBox.Enabled = False
                Common.ToolBar(Me.ParentForm, False, False, True, False, False, True, False, False, True)
                ' The check keeps the suffix from being appended a second time when RefreshForm
                ' reruns Load.
                If Me.Text.IndexOf(" - Received") < 0 Then
                    Me.Text = Me.Text & " - Received"
                End If
            Else
                Common.ToolBar(Me.ParentForm, False, True, True, True, False, True, False, False, True)
            End If
        End If
        ' Under Mono the designer's binding of the lines to the order does not hold, so the lines
        ' are bound here and the grid bound again to map its columns to their fields; it lets go
        ' of the old lines first, as a shorter list past its current row throws.
        PurchaseOrderDetailsGridView.DataSource = Nothing
        PurchaseOrderDetailListBindingSource.DataSource = PurchaseOrderItemBindingSource.DataSource.PurchaseOrderDetailList
        PurchaseOrderDetailsGridView.DataSource = PurchaseOrderDetailListBindingSource

        ' Totals are recomputed from the lines rather than taken from the stored order, then the
        ' detail entry fields are reset to one unit.
        Calculate()
        ClearDetailFields()

    End Sub

    ''' <summary>
    ''' Changing the item reloads its details and reruns the quantity check, which recomputes the
    ''' line amount from the new rate.
    ''' </summary>
    Private Sub ItemComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItemComboBox.SelectedIndexChanged
        ItemItemBindingSource.DataSource = service.GetItem(ItemComboBox.SelectedValue.ToString())
        QuantityTextBox_Validating(QuantityTextBox, Nothing)
    End Sub

    Public Sub Save()

        ' Pushes any pending control edits into the order object first, so the service receives
        ' what the user typed.
        PurchaseOrderItemBindingSource.EndEdit()

        If ValidateForm() Then

            If String.IsNullOrEmpty(purchaseOrder) Then
                service.NewPurchaseOrder(PurchaseOrderItemBindingSource.DataSource)
                ' Recording the PORef makes later saves update this order and lets RefreshForm
                ' reload it instead of building a new one, so it must happen before RefreshForm.
                purchaseOrder = PurchaseOrderItemBindingSource.DataSource.PORef
                PONumberTextBox.Enabled = False
            Else
                service.SetPurchaseOrder(PurchaseOrderItemBindingSource.DataSource)
            End If

            RefreshForm()

        End If

    End Sub

    Public Sub RefreshForm()

        ' Calls the Load handler directly to rebind everything from the service, then revalidates
        ' so the error icons match the reloaded values.
        APPurchaseOrderForm_Load(Me, Nothing)
        ValidateForm()

    End Sub

    Public Sub RemovePurchaseOrder()

        ' A False result from the service leaves the form open with a message; the form closes
        ' only on success.
        If Not service.RemovePurchaseOrder(purchaseOrder) Then
            MessageBox.Show(String.Format("You can't remove the purchase order '{0}', becouse there are related data.", purchaseOrder), "Removing Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            Me.Close()
        End If

    End Sub

    Private Function CustomValidator(ByVal text As String) As Boolean
        Return service.PurchaseOrderNameIsPresent(text)
    End Function

    ''' <summary>
    ''' Checks only the three header charge fields; the detail quantity is checked by
    ''' ValidateDetailForm. The handlers get Nothing for their event args, which they never read.
    ''' </summary>
    Private Function ValidateForm() As Boolean

        hasErrors = False

        MiscChargesTextBox_Validating(MiscChargesTextBox, Nothing)
        FreightTextBox_Validating(FreightTextBox, Nothing)
        DiscountTextBox_Validating(DiscountTextBox, Nothing)

        Return Not hasErrors

    End Function

    ''' <summary>
    ''' Restores the toolbar when this MDI child gets focus again, using the same three flag sets as
    ''' Load: new order, received order, open order.
    ''' </summary>
    Private Sub APPurchaseOrderForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated

        If String.IsNullOrEmpty(purchaseOrder) Then
            Common.ToolBar(Me.ParentForm, False, True, False, False, False, False, False, False, False)
        ElseIf PurchaseOrderItemBindingSource.DataSource.Received Then
            Common.ToolBar(Me.ParentForm, False, False, True, False, False, True, False, False, True)
        Else
            Common.ToolBar(Me.ParentForm, False, True, True, True, False, True, False, False, True)
        End If

    End Sub

    Private Sub AddButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddButton.Click

        hasErrors = False

        If ValidateDetailForm() Then

            ' The detail list is a fixed-size array, so it is copied into a list, the new line
            ' appended, and a new array assigned back and rebound.
            Dim purchaseOrderItem As MelvatoOnlineWebService.PurchaseOrderItem = PurchaseOrderItemBindingSource.DataSource
            Dim items As New List(Of MelvatoOnlineWebService.PurchaseOrderDetailItem)

            For i As Integer = 0 To purchaseOrderItem.PurchaseOrderDetailList.Length - 1
                items.Add(purchaseOrderItem.PurchaseOrderDetailList(i))
            Next

            Dim item As New MelvatoOnlineWebService.PurchaseOrderDetailItem

            ' Builds the line from the entry fields; the quantity has already passed validation as
            ' digits only, and ReceivedQty starts at zero.
            item.PORef = PONumberTextBox.Text.Trim
            item.Item = ItemComboBox.SelectedValue.ToString
            item.Description = CurrentValueTextBox.Text.Trim
            item.Quantity = Double.Parse(QuantityTextBox.Text.Trim)
            item.ReceivedQty = 0
            item.Rate = Double.Parse(RateTextBox.Text.Trim)
            item.Amount = Double.Parse(AmountTextBox.Text.Trim)
            item.Project = ProjectComboBox.SelectedValue.ToString

            items.Add(item)

            purchaseOrderItem.PurchaseOrderDetailList = items.ToArray
            PurchaseOrderDetailListBindingSource.DataSource = purchaseOrderItem.PurchaseOrderDetailList
            Calculate()
            ClearDetailFields()

        End If

    End Sub

    ''' <summary>
    ''' Empties the order's lines by assigning a new zero-length array and rebinding, then
    ''' recomputes the totals.
    ''' </summary>
    Private Sub ClearButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearButton.Click

        Dim purchaseOrderItem As MelvatoOnlineWebService.PurchaseOrderItem = PurchaseOrderItemBindingSource.DataSource
        Dim items As New List(Of MelvatoOnlineWebService.PurchaseOrderDetailItem)

        purchaseOrderItem.PurchaseOrderDetailList = items.ToArray
        PurchaseOrderDetailListBindingSource.DataSource = purchaseOrderItem.PurchaseOrderDetailList
        Calculate()
        ClearDetailFields()

    End Sub

    Private Sub RemoveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveButton.Click

        Dim purchaseOrderItem As MelvatoOnlineWebService.PurchaseOrderItem = PurchaseOrderItemBindingSource.DataSource
        Dim items As New List(Of MelvatoOnlineWebService.PurchaseOrderDetailItem)

        For i As Integer = 0 To purchaseOrderItem.PurchaseOrderDetailList.Length - 1
            items.Add(purchaseOrderItem.PurchaseOrderDetailList(i))
        Next

        ' Removes only the first selected row, and only when its index falls inside the list, so a
        ' grid row with no matching line removes nothing.
        If PurchaseOrderDetailsGridView.SelectedRows.Count > 0 AndAlso PurchaseOrderDetailsGridView.SelectedRows.Item(0).Index < items.Count Then
            items.RemoveAt(PurchaseOrderDetailsGridView.SelectedRows.Item(0).Index)
        End If
        purchaseOrderItem.PurchaseOrderDetailList = items.ToArray
        ' Under Mono the grid lets go of the old list first, as in Load.
        PurchaseOrderDetailsGridView.DataSource = Nothing
        PurchaseOrderDetailListBindingSource.DataSource = purchaseOrderItem.PurchaseOrderDetailList
        PurchaseOrderDetailsGridView.DataSource = PurchaseOrderDetailListBindingSource
        Calculate()
        ClearDetailFields()

    End Sub

    ''' <summary>
    ''' Subtotal is the sum of the line amounts, discount is a percentage of it, and misc charges
    ''' and freight are added afterwards. With lines of 100 and 50, discount 10, misc 5 and freight
    ''' 20: subtotal 150, discount 15, total 150 - 15 + 5 + 20 = 160.
    ''' </summary>
    Private Sub Calculate()

        Dim subtotal As Double = 0
        Dim discount As Double

        For Each item As MelvatoOnlineWebService.PurchaseOrderDetailItem In PurchaseOrderItemBindingSource.DataSource.purchaseOrderDetailList
            subtotal = subtotal + item.Amount
        Next

        SubtotalTextBox.Text = subtotal.ToString("f")
        ' Subtotal and Total go both to the text boxes and, as fixed-point strings, into the order
        ' object, so Save sends them with it.
        PurchaseOrderItemBindingSource.DataSource.Subtotal = subtotal.ToString("f")
        discount = subtotal * Double.Parse(DiscountTextBox.Text) / 100
        TotalTextBox.Text = (subtotal - discount + Double.Parse(MiscChargesTextBox.Text) + Double.Parse(FreightTextBox.Text)).ToString("f")
        PurchaseOrderItemBindingSource.DataSource.Total = (subtotal - discount + Double.Parse(MiscChargesTextBox.Text) + Double.Parse(FreightTextBox.Text)).ToString("f")

    End Sub

    Private Sub CalculateDetailForm()

        ' Amount is quantity times rate, for example 3 × 12.50 = 37.50, and is computed only when
        ' the item binding source has a current item.
        If Not ItemItemBindingSource.Current Is Nothing Then
            AmountTextBox.Text = (Double.Parse(QuantityTextBox.Text.Trim) * Double.Parse(RateTextBox.Text.Trim)).ToString("f")
        End If

    End Sub

    Private Sub ClearDetailFields()

        ' Resets to one unit; the validation call then recomputes the amount, so it equals the
        ' rate.
        QuantityTextBox.Text = "1"
        QuantityTextBox_Validating(QuantityTextBox, Nothing)

    End Sub

    ''' <summary>
    ''' Only the quantity is checked here, as it is the one detail field this code validates.
    ''' </summary>
    Private Function ValidateDetailForm() As Boolean

        hasErrors = False
        QuantityTextBox_Validating(QuantityTextBox, Nothing)
        Return Not hasErrors

    End Function

    Private Sub VendorComboBox_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VendorComboBox.SelectedValueChanged

        ' Copies the chosen vendor's Address1 into both ship-to and bill-to, on the order object
        ' and in the text boxes, overwriting anything typed. The Current check skips this while
        ' the order binding source holds no object.
        If Not VendorComboBox.SelectedItem Is Nothing And Not PurchaseOrderItemBindingSource.Current Is Nothing Then

            PurchaseOrderItemBindingSource.DataSource.ShipTo = VendorComboBox.SelectedItem.Address1
            ShipToTextBox.Text = VendorComboBox.SelectedItem.Address1
            PurchaseOrderItemBindingSource.DataSource.BillTo = VendorComboBox.SelectedItem.Address1
            BillToTextBox.Text = VendorComboBox.SelectedItem.Address1
            Calculate()

        End If

    End Sub

    Private Sub DiscountTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles DiscountTextBox.Validated
        ' Totals are recomputed only when all three charge fields are valid, because Calculate
        ' parses each of them.
        If ValidateForm() Then Calculate()
    End Sub

    Private Sub MiscChargesTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MiscChargesTextBox.Validated
        If ValidateForm() Then Calculate()
    End Sub

    Private Sub FreightTextBox_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FreightTextBox.Validated
        If ValidateForm() Then Calculate()
    End Sub

    Private Sub TotalTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TotalTextBox.TextChanged
        ' Rewrites the text in fixed-point form; the rewritten text formats back to itself, so the
        ' TextChanged this raises ends after one round.
        CType(sender, TextBox).Text = Double.Parse(CType(sender, TextBox).Text).ToString("f")
    End Sub

    Private Sub SubtotalTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SubtotalTextBox.TextChanged
        CType(sender, TextBox).Text = Double.Parse(CType(sender, TextBox).Text).ToString("f")
    End Sub

    Private Sub MiscChargesTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MiscChargesTextBox.Validating
        ' The code treats a True result from either Common validator as a failure. The pattern
        ' takes an optional minus, digits, and optionally a point with exactly two digits: -3 and
        ' 12.50 pass, 12.5 fails.
        If Common.RequiredFieldValidator(MiscChargesTextBox.Text) Then
            Me.ErrorProvider.SetError(sender, "Misc Charges is required.")
            hasErrors = True
        Else
            Me.ErrorProvider.SetError(sender, "")
            If Common.RegularExpressionValidator(MiscChargesTextBox.Text, "^(-)?\d+(\.\d\d)?$") Then
                Me.ErrorProvider.SetError(sender, "Incorrect Misc Charges.")
                hasErrors = True
            Else
                Me.ErrorProvider.SetError(sender, "")
            End If
        End If
    End Sub

    Private Sub FreightTextBox_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles FreightTextBox.Validating
        ' Same rules as misc charges.
        If Common.RequiredFieldValidator(FreightTextBox.Text) Then
            Me.ErrorProvider.SetError(sender, "Freight is required.")
            hasErrors = True
        Else
            Me.ErrorProvider.SetError(sender, "")
            If Common.RegularExpressionValidator(FreightTextBox.Text, "^(-)?\d+(\.\d\d)?$") Then
                Me.ErrorProvider.SetError(sender, "Freight Handling.")
                hasErrors = True
            Else
                Me.ErrorProvider.SetError(sender, "")
            End If
        End If
    End Sub

    Private Sub DiscountTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles DiscountTextBox.Validating
        ' Same rules; Calculate takes the value as a percentage off the subtotal.
        If Common.RequiredFieldValidator(DiscountTextBox.Text) Then
            Me.ErrorProvider.SetError(sender, "Discount is required.")
            hasErrors = True
        Else
            Me.ErrorProvider.SetError(sender, "")
            If Common.RegularExpressionValidator(DiscountTextBox.Text, "^(-)?\d+(\.\d\d)?$") Then
                Me.ErrorProvider.SetError(sender, "Incorrect Discount.")
                hasErrors = True
            Else
                Me.ErrorProvider.SetError(sender, "")
            End If
        End If
    End Sub

    Private Sub QuantityTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles QuantityTextBox.Validating
        If Common.RequiredFieldValidator(QuantityTextBox.Text) Then
            Me.ErrorProvider.SetError(sender, "Quantity is required.")
            hasErrors = True
        Else
            Me.ErrorProvider.SetError(sender, "")
            ' Quantity must be at most ten digits with no sign or point, such as 0 or 25; only a
            ' valid quantity recomputes the line amount.
            If Common.RegularExpressionValidator(QuantityTextBox.Text, "^[0-9]{0,10}$") Then
                Me.ErrorProvider.SetError(sender, "Incorrect Quantity.")
                hasErrors = True
            Else
                Me.ErrorProvider.SetError(sender, "")
                CalculateDetailForm()
            End If
        End If
    End Sub

    Public Sub Memorize()

        ' Opens the memorize form as a sibling MDI child and passes it this order's number and the
        ' transaction type.
        Dim form As New SetupMemorizedTransactionForm
        form.MdiParent = Me.MdiParent
        form.transID = purchaseOrder
        form.trType = "Purchase Order"
        form.Show()

    End Sub

End Class
