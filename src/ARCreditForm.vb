Imports System.Collections.Generic
Public Class ARCreditForm
    Private service As New MelvatoOnlineWebService.Service()
    ''' <summary>
    ''' Shared error flag: ValidateForm and ValidateDetailForm reset it, each validating handler
    ''' sets it on failure, and the callers read it back once their handlers have run.
    ''' </summary>
    Private hasErrors As Boolean = False
    ''' <summary>
    ''' Number of the credit being edited; empty means a new credit. Save fills it after the first
    ''' successful insert, so later loads and saves treat the document as existing.
    ''' </summary>
    Public credit As String = String.Empty
    ''' <summary>
    ''' Binds every lookup combo box to lists from the web service, then binds either a fresh
    ''' CreditItem or the stored credit, and sets the toolbar by state. RefreshForm calls it again
    ''' to reload everything from the service.
    ''' </summary>
    Private Sub ARCreditForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        'At this part we connect the combobox customer to the db (customer)
        CustomerComboBox.DisplayMember = "Customer"
        CustomerComboBox.ValueMember = "Customer"
        CustomerComboBox.DataSource = service.GetCustomersList()

        'We fill the classes comboBox
        ClassComboBox.DataSource = service.GetClassesList()
        ClassComboBox.DisplayMember = "Name"
        ClassComboBox.ValueMember = "Name"

        'We fill the customerMessageComboBox 
        CustomerMessageComboBox.DataSource = service.GetCustomerMessagesList()
        CustomerMessageComboBox.DisplayMember = "Message"
        CustomerMessageComboBox.ValueMember = "Message"

        'We fill the taxGroup comboBox 
        Dim TaxInitialItem As New MelvatoOnlineWebService.TaxGroupItem
        Dim tgList As New List(Of MelvatoOnlineWebService.TaxGroupItem)

        TaxInitialItem.TaxGroupId = ""
        TaxInitialItem.TotalPercent = 0
        tgList.Add(TaxInitialItem)
        tgList.AddRange(service.GetTaxGroupsList())

        SalesTaxComboBox.DataSource = tgList
        SalesTaxComboBox.DisplayMember = "TaxGroupId"
        SalesTaxComboBox.ValueMember = "TaxGroupId"

        'We fill the items combo box
        ItemComboBox.DataSource = service.GetItemsList()
        ItemComboBox.DisplayMember = "ItemName"
        ItemComboBox.ValueMember = "ItemName"

        ' SelectedValue.ToString assumes the item list is not empty; the bound item supplies the
        ' rate used by CalculateDetailForm.
        ItemItemBindingSource.DataSource = service.GetItem(ItemComboBox.SelectedValue.ToString)


        ' The new-credit branch takes its defaults from whatever each combo box selected first, so
        ' every lookup list must have at least one entry.
        If String.IsNullOrEmpty(credit) Then
            Dim newCredit As New MelvatoOnlineWebService.CreditItem
            newCredit.CreditNo = service.GetNewDocumentNumber("CP")
            newCredit.CreditDate = DateTime.Now
            newCredit.Customer = CustomerComboBox.SelectedValue.ToString
            newCredit.CreditClass = ClassComboBox.SelectedValue.ToString
            newCredit.BillTo = CustomerComboBox.SelectedItem.Address1
            newCredit.CustomerMessage = CustomerMessageComboBox.SelectedValue.ToString
            newCredit.SalesTax = SalesTaxComboBox.SelectedValue.ToString
            ' The lines are kept as an array, not a list, so adding or removing a line copies it
            ' into a List and converts it back.
            newCredit.creditDetailList = New List(Of MelvatoOnlineWebService.CreditDetailItem)().ToArray()

            CreditItemBindingSource.DataSource = newCredit
            ' The nine flags choose the toolbar state; the same three combinations recur in
            ' ARCreditForm_Activated and must stay in step with these.
            Common.ToolBar(Me.ParentForm, False, True, False, False, False, False, False, False, False)
        Else
            CreditItemBindingSource.DataSource = service.GetCredit(credit)
            CreditNumberTextBox.Enabled = False
            If (CreditItemBindingSource.DataSource.Posted) Then
                'if the credit is Posted the user can not change its values
                CreditDetailsGroupBox.Enabled = False
                Common.ToolBar(Me.ParentForm, False, False, True, False, False, False, False, False, False)
                ' The check stops the suffix from being added again each time RefreshForm reloads
                ' a posted credit.
                If (Me.Text.IndexOf(" - Posted") < 0) Then
                    Me.Text &= " - Posted"
                End If
            Else
                Common.ToolBar(Me.ParentForm, False, True, True, True, False, False, False, True, False)

            End If
        End If
        ' Calculate runs before ClearDetailFields so the grid is bound to the loaded line array
        ' and the totals reflect it.
        Calculate()
        ClearDetailFields()

    End Sub

    'General
    Private Sub ItemComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItemComboBox.SelectedIndexChanged
        ItemItemBindingSource.DataSource = service.GetItem(ItemComboBox.SelectedValue.ToString)
        QuantityTextBox_Validating(QuantityTextBox, Nothing)
    End Sub
    Public Sub Save()
        ' EndEdit pushes pending edits from bound controls into the CreditItem before it is
        ' validated and sent.
        CreditItemBindingSource.EndEdit()
        If (ValidateForm()) Then
            ' Whether to insert or update depends only on credit being empty. Setting it after
            ' NewCredit makes the next Save call SetCredit.
            If (String.IsNullOrEmpty(credit)) Then
                service.NewCredit(CreditItemBindingSource.DataSource)
                credit = CreditItemBindingSource.DataSource.creditNo
                CreditNumberTextBox.Enabled = False
            Else
                service.SetCredit(CreditItemBindingSource.DataSource)
            End If
            RefreshForm()
        End If
    End Sub

    Public Sub RefreshForm()
        ' Reloading through the Load handler replaces the bound object with the service's copy, so
        ' any unsaved detail changes are dropped.
        ARCreditForm_Load(Me, Nothing)
        ValidateForm()
    End Sub
    Public Sub RemoveCredit()
        ' A False result means the service refused the delete; the form then stays open with the
        ' credit unchanged.
        If (Not service.RemoveCredit(credit)) Then
            MessageBox.Show(String.Format("You can't remove the credit '{0}', becouse there are related data.", credit), "Removing Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            Me.Close()
        End If
    End Sub


    Private Function CustomValidator(ByVal text As String) As Boolean
        Return service.CreditNameIsPresent(text)
    End Function

    ''' <summary>
    ''' Validates only handling, freight and discount; the quantity field is checked separately by
    ''' ValidateDetailForm when a line is added. The handlers are called directly with Nothing,
    ''' since none of them reads the event argument.
    ''' </summary>
    Private Function ValidateForm() As Boolean
        hasErrors = False
        HandlingTextBox_Validating(HandlingTextBox, Nothing)
        FreightTextBox_Validating(FreightTextBox, Nothing)
        DiscountTextBox_Validating(DiscountTextBox, Nothing)
        Return hasErrors = False
    End Function

    ''' <summary>
    ''' Reapplies the toolbar when this child form regains focus, because the parent toolbar is
    ''' shared with other forms.
    ''' </summary>
    Private Sub ARCreditForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        If (String.IsNullOrEmpty(credit)) Then
            Common.ToolBar(Me.ParentForm, False, True, False, False, False, False, False, False, False)
        Else
            If (CreditItemBindingSource.DataSource.Posted) Then
                Common.ToolBar(Me.ParentForm, False, False, True, False, False, False, False, False, False)

            Else
                Common.ToolBar(Me.ParentForm, False, True, True, True, False, False, False, True, False)

            End If
        End If
    End Sub
    'Detail
    Private Sub AddButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddButton.Click
        hasErrors = False
        ' Only the quantity is validated; rate and amount are parsed straight from their text
        ' boxes.
        If (ValidateDetailForm()) Then
            Dim currentCreditItem As MelvatoOnlineWebService.CreditItem = CreditItemBindingSource.DataSource
            Dim creditDetailItem As MelvatoOnlineWebService.CreditDetailItem
            Dim dataList As List(Of MelvatoOnlineWebService.CreditDetailItem) = New List(Of MelvatoOnlineWebService.CreditDetailItem)
            Dim i As Integer
            ' The existing lines are copied first so the new one is appended after them in the
            ' same order.
            For i = 0 To (currentCreditItem.creditDetailList.Length - 1)
                dataList.Add(currentCreditItem.creditDetailList(i))
            Next
            creditDetailItem = New MelvatoOnlineWebService.CreditDetailItem
            creditDetailItem.CreditNo = CreditNumberTextBox.Text.Trim()
            creditDetailItem.Item = ItemComboBox.SelectedValue.ToString
            creditDetailItem.Description = CurrentValueTextBox.Text.Trim()
            creditDetailItem.Quantity = Double.Parse(QuantityTextBox.Text.Trim())
            creditDetailItem.Rate = Double.Parse(RateTextBox.Text.Trim())
            creditDetailItem.Amount = Double.Parse(AmountTextBox.Text.Trim())
            dataList.Add(creditDetailItem)
            currentCreditItem.creditDetailList = dataList.ToArray()
            CreditDetailListBindingSource.DataSource = currentCreditItem.creditDetailList
            Calculate()
            ClearDetailFields()
        End If
    End Sub
    Private Sub ClearButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearButton.Click
        Dim currentCreditItem As MelvatoOnlineWebService.CreditItem = CreditItemBindingSource.DataSource
        Dim dataList As List(Of MelvatoOnlineWebService.CreditDetailItem) = New List(Of MelvatoOnlineWebService.CreditDetailItem)()
        currentCreditItem.creditDetailList = dataList.ToArray()
        CreditDetailListBindingSource.DataSource = currentCreditItem.creditDetailList
        Calculate()
        ClearDetailFields()
    End Sub
    ''' <summary>
    ''' Only the first selected row is removed. Its grid index matches the array index because
    ''' Calculate binds the grid directly to that array.
    ''' </summary>
    Private Sub RemoveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveButton.Click
        If CreditDetailsGridView.SelectedRows.Count = 0 Then
            Return
        End If
        Dim currentCreditItem As MelvatoOnlineWebService.CreditItem = CreditItemBindingSource.DataSource
        Dim dataList As List(Of MelvatoOnlineWebService.CreditDetailItem) = New List(Of MelvatoOnlineWebService.CreditDetailItem)
        Dim i As Integer
        For i = 0 To (currentCreditItem.creditDetailList.Length - 1)
            dataList.Add(currentCreditItem.creditDetailList(i))
        Next
        dataList.RemoveAt(CreditDetailsGridView.SelectedRows(0).Index)
        currentCreditItem.creditDetailList = dataList.ToArray()
        CreditDetailListBindingSource.DataSource = currentCreditItem.creditDetailList
        Calculate()
        ClearDetailFields()
    End Sub
    ''' <summary>
    ''' Recomputes subtotal, tax and total and writes them both to the text boxes and to the bound
    ''' CreditItem. Example: lines of 100 and 50 give 150; a discount of 10 gives 15 off, leaving
    ''' 135; with the freight flag on and freight 5, handling 0, the tax base is 140; at 8 percent
    ''' tax is 11.20; total = 150 - 15 + 11.20 + 5 + 0 = 151.20.
    ''' </summary>
    Private Sub Calculate()
        ' The lines grid is bound to the document's own line array: under Mono a binding source
        ' over the document's binding source does not follow it to the lines.
        CreditDetailsGridView.DataSource = CreditItemBindingSource.DataSource.creditDetailList
        Dim total As Double = 0
        For Each detail As MelvatoOnlineWebService.CreditDetailItem In CreditItemBindingSource.DataSource.creditDetailList
            total += detail.Amount
        Next

        Dim totalLineItem As Double = 0
        Dim discountTotal As Double
        ' The discount text is read as a percentage of the line total, not as an amount.
        discountTotal = total * Double.Parse(DiscountTextBox.Text) / 100
        totalLineItem = total - discountTotal

        'We verify if the company uses the flate rate default items for freight and handling
        If service.GetCompanyFreight() = True Then
            ' When the service reports True, freight and handling are taxed along with the
            ' discounted line total.
            totalLineItem = totalLineItem + Double.Parse(FreightTextBox.Text) + Double.Parse(HandlingTextBox.Text)
        End If

        ' The selected item's TotalPercent is used as a percentage; the blank tax group added in
        ' Load contributes 0.
        If SalesTaxComboBox.SelectedValue Is Nothing = False Then
            Dim percent As Double = (SalesTaxComboBox.SelectedItem.TotalPercent)
            TaxTotalTextBox.Text = ((percent * totalLineItem) / 100).ToString("f")
            CreditItemBindingSource.DataSource.TaxTotal = (percent * totalLineItem) / 100
        Else
            TaxTotalTextBox.Text = "0.00"
            CreditItemBindingSource.DataSource.TaxTotal = 0
        End If
        ' Freight and handling are always added to the total; the service flag only decides
        ' whether they are also taxed. The tax is read back from its text box, so the total uses
        ' the tax rounded to two decimals.
        TotalTextBox.Text = (total - discountTotal + Double.Parse(TaxTotalTextBox.Text) + Double.Parse(FreightTextBox.Text) + Double.Parse(HandlingTextBox.Text)).ToString("f")
        CreditItemBindingSource.DataSource.Total = total - discountTotal + Double.Parse(TaxTotalTextBox.Text) + Double.Parse(FreightTextBox.Text) + Double.Parse(HandlingTextBox.Text)
        SubtotalTextBox.Text = total.ToString("f")
        CreditItemBindingSource.DataSource.Subtotal = total
    End Sub
    ''' <summary>
    ''' Line amount = quantity × rate, e.g. 3 × 12.50 gives 37.50; it is skipped while no item is
    ''' bound.
    ''' </summary>
    Private Sub CalculateDetailForm()
        If (Not ItemItemBindingSource.Current Is Nothing) Then
            AmountTextBox.Text = (Double.Parse(QuantityTextBox.Text.Trim()) * Double.Parse(RateTextBox.Text.Trim())).ToString("f")
        End If
    End Sub
    Private Sub ClearDetailFields()
        QuantityTextBox.Text = "1"
        CalculateDetailForm()
    End Sub
    Private Function ValidateDetailForm() As Boolean
        hasErrors = False
        QuantityTextBox_Validating(QuantityTextBox, Nothing)
        Return hasErrors = False
    End Function
    'Event CHanged

    Private Sub CustomerComboBox_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CustomerComboBox.SelectedValueChanged
        ' This event can fire while Load is still binding the combo box, before any credit is
        ' bound, so both the customer and the credit must be present.
        If CustomerComboBox.SelectedItem Is Nothing = False And CreditItemBindingSource.Current Is Nothing = False Then
            BillToTextBox.Text = CustomerComboBox.SelectedItem.Address1
            CreditItemBindingSource.DataSource.BillTo = CustomerComboBox.SelectedItem.Address1
        End If
    End Sub
    ''' <summary>
    ''' Calculate parses the discount, freight and handling text with Double.Parse, so it runs only
    ''' after all three fields pass validation.
    ''' </summary>
    Private Sub DiscountTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles DiscountTextBox.Validated
        If ValidateForm() Then Calculate()
    End Sub
    Private Sub HandlingTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles HandlingTextBox.Validated
        If ValidateForm() Then Calculate()
    End Sub
    Private Sub FreightTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles FreightTextBox.Validated
        If ValidateForm() Then Calculate()
    End Sub
    Private Sub SalesTaxComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SalesTaxComboBox.SelectedIndexChanged
        ' The selection changes while Load binds the tax list, before a credit is bound;
        ' recalculating then would have no document to write into.
        If Not CreditItemBindingSource.Current Is Nothing Then
            Calculate()
        End If
    End Sub

    Private Sub TaxTotalTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TaxTotalTextBox.TextChanged
        ' Keeps the computed field in fixed two-decimal form whatever text is assigned to it.
        CType(sender, TextBox).Text = Double.Parse(CType(sender, TextBox).Text).ToString("f")
    End Sub
    Private Sub TotalTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TotalTextBox.TextChanged
        CType(sender, TextBox).Text = Double.Parse(CType(sender, TextBox).Text).ToString("f")
    End Sub
    Private Sub SubtotalTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SubtotalTextBox.TextChanged
        CType(sender, TextBox).Text = Double.Parse(CType(sender, TextBox).Text).ToString("f")
    End Sub
    'Validators
    Private Sub HandlingTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles HandlingTextBox.Validating
        ' A True result from either Common validator is treated as a failure. The pattern accepts
        ' an optional minus sign, digits, and either no decimals or exactly two, so 12 and -3.50
        ' pass but 3.5 does not.
        If (Common.RequiredFieldValidator(HandlingTextBox.Text)) Then
            ErrorProvider.SetError(sender, "Handling is required.")
            hasErrors = True
        Else
            ErrorProvider.SetError(sender, "")
            If (Common.RegularExpressionValidator(HandlingTextBox.Text, "^(-)?\d+(\.\d\d)?$")) Then
                ErrorProvider.SetError(sender, "Incorrect Handling.")
                hasErrors = True
            Else
                ErrorProvider.SetError(sender, "")
            End If
        End If
    End Sub

    Private Sub FreightTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles FreightTextBox.Validating
        If (Common.RequiredFieldValidator(FreightTextBox.Text)) Then
            ErrorProvider.SetError(sender, "Freight is required.")
            hasErrors = True
        Else
            ErrorProvider.SetError(sender, "")
            If (Common.RegularExpressionValidator(FreightTextBox.Text, "^(-)?\d+(\.\d\d)?$")) Then
                ErrorProvider.SetError(sender, "Freight Handling.")
                hasErrors = True
            Else
                ErrorProvider.SetError(sender, "")
            End If
        End If
    End Sub

    Private Sub DiscountTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles DiscountTextBox.Validating
        If (Common.RequiredFieldValidator(DiscountTextBox.Text)) Then
            ErrorProvider.SetError(sender, "Discount is required.")
            hasErrors = True
        Else
            ErrorProvider.SetError(sender, "")
            If (Common.RegularExpressionValidator(DiscountTextBox.Text, "^(-)?\d+(\.\d\d)?$")) Then
                ErrorProvider.SetError(sender, "Incorrect Discount.")
                hasErrors = True
            Else
                ErrorProvider.SetError(sender, "")
            End If
        End If
    End Sub

    Private Sub QuantityTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles QuantityTextBox.Validating
        If (Common.RequiredFieldValidator(QuantityTextBox.Text)) Then
            ErrorProvider.SetError(sender, "Quantity is required.")
            hasErrors = True
        Else
            ErrorProvider.SetError(sender, "")
            ' Quantity must be whole digits, at most ten. The line amount is recomputed only when
            ' the value passes, so CalculateDetailForm never parses invalid text from here.
            If (Common.RegularExpressionValidator(QuantityTextBox.Text, "^[0-9]{0,10}$")) Then
                ErrorProvider.SetError(sender, "Incorrect Quantity.")
                hasErrors = True
            Else
                ErrorProvider.SetError(sender, "")
                CalculateDetailForm()
            End If
        End If
    End Sub

    ''' <summary>
    ''' After posting, the refresh reloads the credit as posted, which disables the detail group and
    ''' switches the toolbar.
    ''' </summary>
    Public Sub Post()
        service.PostCredit(credit)
        RefreshForm()
    End Sub
End Class
