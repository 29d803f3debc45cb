' Runs a window for entering or editing an accounts-receivable invoice, with every list, lookup,
' save and post going through the web service object. Load fills the lookup combo boxes and then
' either builds a blank InvoiceItem or fetches the one named by invoice, binding it to
' InvoiceItemBindingSource. Line edits (add, remove, clear) copy the InvoiceDetailList array,
' change it and write it back, then call Calculate to recompute subtotal, tax and total on the
' bound invoice. The shared hasErrors flag collects results from the Validating handlers, which
' ValidateForm and ValidateDetailForm call directly. Save, Post and RefreshForm re-run Load so the
' form shows the service's stored copy.
Imports ObleVik.MelvatoOnlineWebService

Public Class ARInvoiceForm
    ''' <summary>
    ''' Single service instance used for every lookup, read and write made by this form.
    ''' </summary>
    Dim service As New Service
    ''' <summary>
    ''' Set True by any Validating handler that flags its box; only ValidateForm, ValidateDetailForm
    ''' and AddButton_Click reset it, so each check sequence starts from False.
    ''' </summary>
    Dim hasErrors As Boolean = False
    ''' <summary>
    ''' An empty value makes Load build a new invoice; otherwise it is the number of the invoice to
    ''' load, and Save fills it in after the first insert.
    ''' </summary>
    Public invoice As String = String.Empty

    Private Sub ARInvoiceForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' A customer may have no ship-to address. Mono writes the empty Ship To box back as DBNull,
        ' which a string refuses, and then the box can't be left nor the form closed; so it is
        ' written back as Nothing.
        ShipToComboBox.DataBindings("SelectedValue").DataSourceNullValue = Nothing
        CustomerComboBox.DisplayMember = "Customer"
        CustomerComboBox.ValueMember = "Customer"
        CustomerComboBox.DataSource = service.GetCustomersList()
        TermsComboBox.DataSource = service.GetTermsList()
        TermsComboBox.DisplayMember = "Term"
        TermsComboBox.ValueMember = "Term"
        ClassComboBox.DataSource = service.GetClassesList()
        ClassComboBox.DisplayMember = "Name"
        ClassComboBox.ValueMember = "Name"
        ShipViaComboBox.DataSource = service.GetShippingMethodsList()
        ShipViaComboBox.DisplayMember = "ShippingMethod"
        ShipViaComboBox.ValueMember = "ShippingMethod"
        CustomerMessageComboBox.DataSource = service.GetCustomerMessagesList()
        CustomerMessageComboBox.DisplayMember = "Message"
        CustomerMessageComboBox.ValueMember = "Message"
        ' A blank tax group with 0 percent is put first, so a new invoice defaults to no sales tax
        ' and the user can return to it later.
        Dim blnkTaxGroupItem As New TaxGroupItem
        Dim salesTaxList As New List(Of TaxGroupItem)
        blnkTaxGroupItem.TaxGroupId = ""
        blnkTaxGroupItem.TotalPercent = 0
        salesTaxList.Add(blnkTaxGroupItem)
        salesTaxList.AddRange(service.GetTaxGroupsList)
        SalesTaxComboBox.DataSource = salesTaxList
        SalesTaxComboBox.DisplayMember = "TaxGroupId"
        SalesTaxComboBox.ValueMember = "TaxGroupId"

        ItemComboBox.DataSource = service.GetItemsList()
        ItemComboBox.DisplayMember = "ItemName"
        ItemComboBox.ValueMember = "ItemName"
        ' Shows the details of the initially selected item; this needs the item list to be
        ' non-empty, since SelectedValue is dereferenced.
        ItemItemBindingSource.DataSource = service.GetItem(ItemComboBox.SelectedValue.ToString)


        ' New invoice: each lookup field takes the current selection of its combo box, so every
        ' list except Ship To needs at least one entry.
        If String.IsNullOrEmpty(invoice) Then
            Dim newInvoice As New InvoiceItem
            newInvoice.InvoiceNo = service.GetNewDocumentNumber("INV")
            newInvoice.Customer = CustomerComboBox.SelectedValue.ToString
            newInvoice.Term = TermsComboBox.SelectedValue.ToString
            newInvoice.InvoiceClass = ClassComboBox.SelectedValue.ToString
            ' Ship To may be empty when the selected customer has no ship-to addresses, so it is
            ' stored as "" instead.
            If ShipToComboBox.SelectedValue Is Nothing Then
                newInvoice.ShipToID = ""
            Else
                newInvoice.ShipToID = ShipToComboBox.SelectedValue.ToString
            End If
            newInvoice.ShipVia = ShipViaComboBox.SelectedValue.ToString
            newInvoice.CustomerMessage = CustomerMessageComboBox.SelectedValue.ToString
            newInvoice.SalesTax = SalesTaxComboBox.SelectedValue.ToString
            newInvoice.DueDate = CStr(DateTime.Now)
            newInvoice.InvoiceDate = DateTime.Now
            newInvoice.ShipDate = DateTime.Now
            newInvoice.InvoiceDetailList = New List(Of MelvatoOnlineWebService.InvoiceDetailItem)().ToArray
            Me.InvoiceItemBindingSource.DataSource = newInvoice
            ' The three toolbar patterns set in Load (new, open, posted) are the same ones
            ' Activated sets again.
            Common.ToolBar(CType(ParentForm, MainForm), False, True, False, False, False, False, False, False, False)
        Else
            ' Existing invoice: its number can no longer be edited, because Save and the service
            ' calls identify the invoice by that number.
            Me.InvoiceItemBindingSource.DataSource = service.GetInvoice(invoice)
            Me.InvoiceNumberTextBox.Enabled = False
            ' A posted invoice cannot have its lines changed. The title check keeps " - Posted"
            ' from being appended again each time RefreshForm re-runs this method.
            If InvoiceItemBindingSource.DataSource.Posted Then
                Me.InvoiceDetailsGroupBox.Enabled = False
                Common.ToolBar(CType(ParentForm, MainForm), False, False, True, False, False, True, False, False, True)
                If Me.Text.IndexOf(" - Posted") < 0 Then Me.Text += " - Posted"
            Else
                Common.ToolBar(CType(ParentForm, MainForm), False, True, True, True, False, True, False, True, True)
            End If
        End If
        ' Totals are recomputed from the bound lines and the current money boxes, then the detail
        ' entry fields are reset to quantity 1.
        Calculate()
        ClearDetailFields()
    End Sub

    Private Sub ItemComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItemComboBox.SelectedIndexChanged
        ' Loads the newly chosen item's details, then re-runs the quantity check, which recomputes
        ' the line amount with the new rate when quantity is valid.
        ItemItemBindingSource.DataSource = service.GetItem(ItemComboBox.SelectedValue.ToString)
        QuantityTextBox_Validating(QuantityTextBox, Nothing)
    End Sub


    Public Sub Save()
        ' Pushes any pending edits from the bound controls into the InvoiceItem before it is
        ' validated and sent.
        InvoiceItemBindingSource.EndEdit()
        If Me.ValidateForm Then
            ' The first save inserts the invoice and records its number, so later saves update it
            ' with SetInvoice and RefreshForm reloads it from the service.
            If String.IsNullOrEmpty(invoice) Then
                service.NewInvoice(Me.InvoiceItemBindingSource.DataSource)
                invoice = Me.InvoiceItemBindingSource.DataSource.InvoiceNo
                Me.InvoiceNumberTextBox.Enabled = False
            Else
                service.SetInvoice(InvoiceItemBindingSource.DataSource)
            End If
            RefreshForm()
        End If
    End Sub

    Public Sub RefreshForm()
        ' Reloads everything from the service by re-running Load, then redraws the error marks on
        ' the money boxes.
        ARInvoiceForm_Load(Me, Nothing)
        ValidateForm()
    End Sub


    Public Sub RemoveInvoice()
        ' The service returns False when it refuses the removal; the form closes only when the
        ' removal succeeds.
        If Not service.RemoveInvoice(invoice) Then
            MessageBox.Show(String.Format("You can't remove the invoice '{0}', becouse there are related data.", invoice), _
                        "Removing Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            Me.Close()
        End If
    End Sub

    Private Function CustomValidator(ByVal text As String) As Boolean
        Return service.InvoiceNameIsPresent(text)
    End Function


    Private Function ValidateForm() As Boolean
        ' Runs the Handling, Freight and Discount checks in turn; any one of them can set
        ' hasErrors, so the result is True only if all three pass.
        hasErrors = False
        HandlingTextBox_Validating(HandlingTextBox, Nothing)
        FreightTextBox_Validating(FreightTextBox, Nothing)
        DiscountTextBox_Validating(DiscountTextBox, Nothing)
        Return Not hasErrors
    End Function


    Private Sub ARInvoiceForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Repeats Load's toolbar choice so the shared toolbar matches this invoice again when the
        ' user switches back to this window.
        If String.IsNullOrEmpty(invoice) Then
            Common.ToolBar(CType(ParentForm, MainForm), False, True, False, False, False, False, False, False, False)
        Else
            If InvoiceItemBindingSource.DataSource.Posted Then
                Common.ToolBar(CType(ParentForm, MainForm), False, False, True, False, False, True, False, False, True)
            Else
                Common.ToolBar(CType(ParentForm, MainForm), False, True, True, True, False, True, False, True, True)
            End If
        End If
    End Sub

    Private Sub AddButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddButton.Click
        hasErrors = False
        ' Only the quantity is checked here; weight, rate and amount are parsed as they stand.
        If ValidateDetailForm() Then
            Dim invoiceItem As InvoiceItem = InvoiceItemBindingSource.DataSource
            Dim detailList As New List(Of InvoiceDetailItem)
            Dim detailItem As InvoiceDetailItem

            ' The line array is copied into a list so a line can be appended; the new array then
            ' replaces the invoice's list.
            For i As Integer = 0 To invoiceItem.InvoiceDetailList.Length - 1
                detailList.Add(invoiceItem.InvoiceDetailList(i))
            Next

            detailItem = New InvoiceDetailItem
            ' The line takes the number shown in the invoice number box and starts as not shipped.
            detailItem.InvoiceNo = Me.InvoiceNumberTextBox.Text.Trim
            detailItem.Item = Me.ItemComboBox.SelectedValue.ToString
            detailItem.Description = Me.CurrentValueTextBox.Text.Trim
            detailItem.Quantity = Double.Parse(Me.QuantityTextBox.Text.Trim)
            detailItem.ItemWeight = Double.Parse(Me.ItemWeightTextBox.Text.Trim)
            detailItem.Rate = Double.Parse(Me.RateTextBox.Text.Trim)
            detailItem.Amount = Double.Parse(Me.AmountTextBox.Text.Trim)
            detailItem.ShippedDate = CDate(Me.ShipDateDateTimePicker.Text)
            detailItem.Shipped = False
            detailItem.TrackingNumber = Me.TrackingNumberTextBox.Text.Trim

            detailList.Add(detailItem)
            invoiceItem.InvoiceDetailList = detailList.ToArray
            ' Calculate also rebinds the grid to the same array.
            Me.InvoiceDetailListBindingSource.DataSource = invoiceItem.InvoiceDetailList
            Calculate()
            ClearDetailFields()
        End If


    End Sub

    Private Sub ClearButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearButton.Click
        Dim invoiceItem As InvoiceItem = InvoiceItemBindingSource.DataSource
        Dim detailList As New List(Of InvoiceDetailItem)

        ' Replacing the lines with an empty array removes every line at once; the subtotal then
        ' becomes 0.
        invoiceItem.InvoiceDetailList = detailList.ToArray
        Me.InvoiceDetailListBindingSource.DataSource = invoiceItem.InvoiceDetailList
        Calculate()
        ClearDetailFields()


    End Sub


    Private Sub RemoveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveButton.Click
        Dim invoiceItem As InvoiceItem = InvoiceItemBindingSource.DataSource
        Dim detailList As New List(Of InvoiceDetailItem)

        For i As Integer = 0 To invoiceItem.InvoiceDetailList.Length - 1
            detailList.Add(invoiceItem.InvoiceDetailList(i))
        Next

        ' Removes only the first selected row, using its grid index as the list index. This works
        ' because Calculate binds the grid to this same array, in the same order. With no
        ' selection the lines are written back unchanged.
        If Me.InvoiceDetailsGridView.SelectedRows.Count > 0 Then detailList.RemoveAt(Me.InvoiceDetailsGridView.SelectedRows.Item(0).Index)

        invoiceItem.InvoiceDetailList = detailList.ToArray
        Me.InvoiceDetailListBindingSource.DataSource = invoiceItem.InvoiceDetailList
        Calculate()
        ClearDetailFields()

    End Sub

    Private Sub Calculate()
        ' The lines grid is bound to the document's own line array: under Mono a binding source
        ' over the document's binding source does not follow it to the lines.
        InvoiceDetailsGridView.DataSource = InvoiceItemBindingSource.DataSource.InvoiceDetailList
        Dim sum As Double = 0
        ' Subtotal is the plain sum of the line amounts, e.g. 100 + 50 = 150.
        For Each element As InvoiceDetailItem In InvoiceItemBindingSource.DataSource.InvoiceDetailList
            sum += element.Amount
        Next

        Dim DiscountSum As Double = 0
        ' Discount is a percentage of the subtotal: 10 gives 150 × 10 / 100 = 15, so the
        ' discounted total is 135.
        DiscountSum = sum * Double.Parse(Me.DiscountTextBox.Text) / 100

        Dim Total As Double = 0
        Total = sum - DiscountSum
        ' Freight and handling are added to the taxed base only when GetCompanyFreight is True.
        ' With freight 5 and handling 2, the base becomes 142; otherwise it stays 135.
        If service.GetCompanyFreight Then
            Total = Total + Double.Parse(Me.FreightTextBox.Text) + Double.Parse(Me.HandlingTextBox.Text)
        End If

        If Not SalesTaxComboBox.SelectedValue Is Nothing Then
            ' TotalPercent is read late-bound from the selected TaxGroupItem. At 8 percent, tax is
            ' 11.36 on 142 or 10.80 on 135.
            Dim stax As Double = SalesTaxComboBox.SelectedItem.TotalPercent
            TaxTotalTextBox.Text = (stax * Total / 100).ToString("f")
            InvoiceItemBindingSource.DataSource.TaxTotal = stax * Total / 100
        Else
            TaxTotalTextBox.Text = "0.00"
            InvoiceItemBindingSource.DataSource.TaxTotal = 0
        End If
        ' The grand total adds freight and handling in both cases: 150 − 15 + 11.36 + 5 + 2 =
        ' 153.36. The tax is re-read from its box, so it carries the two-decimal rounded value.
        TotalTextBox.Text = (sum - DiscountSum + Double.Parse(TaxTotalTextBox.Text) + Double.Parse(FreightTextBox.Text) + Double.Parse(HandlingTextBox.Text)).ToString("f")
        InvoiceItemBindingSource.DataSource.Total = sum - DiscountSum + Double.Parse(TaxTotalTextBox.Text) + Double.Parse(FreightTextBox.Text) + Double.Parse(HandlingTextBox.Text)
        SubtotalTextBox.Text = sum.ToString("f")
        InvoiceItemBindingSource.DataSource.Subtotal = sum
    End Sub

    Private Sub CalculateDetailForm()
        ' Amount is quantity times rate, e.g. 3 × 12.50 = 37.50. It is skipped until an item's
        ' details are loaded.
        If Not Me.ItemItemBindingSource.Current Is Nothing Then
            AmountTextBox.Text = (Double.Parse(Me.QuantityTextBox.Text.Trim) * Double.Parse(Me.RateTextBox.Text.Trim)).ToString("f")
        End If

    End Sub

    Private Sub ClearDetailFields()
        ' Resets the quantity to 1 and recomputes the amount from the current item's rate.
        Me.QuantityTextBox.Text = "1"
        CalculateDetailForm()
    End Sub

    Private Function ValidateDetailForm() As Boolean
        hasErrors = False
        QuantityTextBox_Validating(QuantityTextBox, Nothing)
        Return Not hasErrors
    End Function

    Private Sub CustomerComboBox_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CustomerComboBox.SelectedValueChanged
        ' Skipped while nothing is selected, e.g. while the customer list is being bound.
        If Me.CustomerComboBox.SelectedItem Is Nothing Then Return
        ' Each customer has its own ship-to list, and the bill-to box shows the customer's first
        ' address line.
        Me.ShipToComboBox.DataSource = Me.CustomerComboBox.SelectedItem.CustomerShipToList
        Me.ShipToComboBox.DisplayMember = "ShippingAddress"
        Me.ShipToComboBox.ValueMember = "ShippingAddress"
        Me.BillToTextBox.Text = Me.CustomerComboBox.SelectedItem.Address1

    End Sub

    Private Sub TermsComboBox_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TermsComboBox.SelectedValueChanged
        ' Skipped until an invoice is bound, since Load binds the terms list before the invoice
        ' exists.
        If Me.TermsComboBox.SelectedItem Is Nothing Or Me.InvoiceItemBindingSource.Current Is Nothing Then Return
        ' Due date is today plus the term's SDayTillNetDue days, e.g. 30 days from now. An empty
        ' format string gives the default date-time text.
        Me.DueDateDateTimePicker.Text = DateTime.Now.AddDays(Me.TermsComboBox.SelectedItem.SDayTillNetDue).ToString("")
        InvoiceItemBindingSource.DataSource.DueDate = DateTime.Now.AddDays(Me.TermsComboBox.SelectedItem.SDayTillNetDue).ToString("")

    End Sub

    Private Sub DiscountTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles DiscountTextBox.Validated
        ' Calculate parses the Discount, Freight and Handling boxes, so it runs only when all
        ' three pass validation.
        If ValidateForm() Then Calculate()
    End Sub

    Private Sub HandlingTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles HandlingTextBox.Validated
        If ValidateForm() Then Calculate()
    End Sub

    Private Sub FreightTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles FreightTextBox.Validated
        If ValidateForm() Then Calculate()
    End Sub

    Private Sub SalesTaxComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalesTaxComboBox.SelectedIndexChanged
        ' Changing the tax group recomputes the tax and totals, but only once an invoice is bound.
        If Me.InvoiceItemBindingSource.Current Is Nothing Then Return
        Calculate()
    End Sub

    Private Sub TaxTotalTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TaxTotalTextBox.TextChanged
        ' Rewrites the text in fixed-point form, e.g. 11.36; the box must only receive numeric
        ' text, since Double.Parse throws otherwise.
        CType(sender, TextBox).Text = Double.Parse(CType(sender, TextBox).Text).ToString("f")
    End Sub

    Private Sub TotalTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TotalTextBox.TextChanged
        CType(sender, TextBox).Text = Double.Parse(CType(sender, TextBox).Text).ToString("f")
    End Sub

    Private Sub SubtotalTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SubtotalTextBox.TextChanged
        CType(sender, TextBox).Text = Double.Parse(CType(sender, TextBox).Text).ToString("f")
    End Sub

    Private Sub HandlingTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles HandlingTextBox.Validating
        ' A True result from either Common check is treated as a failure. The pattern admits forms
        ' such as 12 or -3.50 but not 3.5, because decimals come as exactly two digits.
        If Common.RequiredFieldValidator(Me.HandlingTextBox.Text) Then
            Me.ErrorProvider.SetError(CType(sender, Control), "Handling is required.")
            Me.hasErrors = True
        Else
            Me.ErrorProvider.SetError(CType(sender, Control), "")
            If Common.RegularExpressionValidator(Me.HandlingTextBox.Text, "^(-)?\d+(\.\d\d)?$") Then
                Me.ErrorProvider.SetError(CType(sender, Control), "Incorrect Handling.")
                Me.hasErrors = True
            Else
                Me.ErrorProvider.SetError(CType(sender, Control), "")

            End If
        End If
    End Sub

    Private Sub FreightTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles FreightTextBox.Validating
        If Common.RequiredFieldValidator(Me.FreightTextBox.Text) Then
            Me.ErrorProvider.SetError(CType(sender, Control), "Freight is required.")
            Me.hasErrors = True
        Else
            Me.ErrorProvider.SetError(CType(sender, Control), "")
            ' Uses the same checks and pattern as Handling: an optional minus sign, whole digits,
            ' and optionally exactly two decimals.
            If Common.RegularExpressionValidator(Me.FreightTextBox.Text, "^(-)?\d+(\.\d\d)?$") Then
                Me.ErrorProvider.SetError(CType(sender, Control), "Incorrect Freight.")
                Me.hasErrors = True
            Else
                Me.ErrorProvider.SetError(CType(sender, Control), "")

            End If

        End If
    End Sub

    Private Sub DiscountTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles DiscountTextBox.Validating
        If Common.RequiredFieldValidator(Me.DiscountTextBox.Text) Then
            Me.ErrorProvider.SetError(CType(sender, Control), "Discount is required.")
            Me.hasErrors = True
        Else
            Me.ErrorProvider.SetError(CType(sender, Control), "")
            ' Uses the same checks and pattern; the value is read in Calculate as a percentage of
            ' the subtotal.
            If Common.RegularExpressionValidator(Me.DiscountTextBox.Text, "^(-)?\d+(\.\d\d)?$") Then
                Me.ErrorProvider.SetError(CType(sender, Control), "Incorrect Discount.")
                Me.hasErrors = True
            Else
                Me.ErrorProvider.SetError(CType(sender, Control), "")

            End If
        End If
    End Sub

    Private Sub QuantityTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles QuantityTextBox.Validating
        If Common.RequiredFieldValidator(Me.QuantityTextBox.Text) Then
            Me.ErrorProvider.SetError(CType(sender, Control), "Quantity is required.")
            Me.hasErrors = True
        Else
            Me.ErrorProvider.SetError(CType(sender, Control), "")
            ' The quantity pattern allows only up to ten plain digits, with no sign or decimal
            ' point, e.g. 3 but not 2.5. The amount is recomputed only when both checks pass.
            If Common.RegularExpressionValidator(Me.QuantityTextBox.Text, "^[0-9]{0,10}$") Then
                Me.ErrorProvider.SetError(CType(sender, Control), "Incorrect Quantity.")
                Me.hasErrors = True
            Else
                Me.ErrorProvider.SetError(CType(sender, Control), "")
                CalculateDetailForm()

            End If
        End If

    End Sub

    Public Sub Post()
        ' Posts the stored invoice and reloads it; the reload sees Posted and locks the line
        ' entry.
        service.PostInvoice(invoice)
        RefreshForm()
    End Sub

    Public Sub Memorize()
        ' Opens the memorized-transaction setup as another child of the same MDI parent, passing
        ' this invoice's number and the type "Invoice".
        Dim f As New SetupMemorizedTransactionForm
        f.MdiParent = Me.MdiParent
        f.transID = invoice
        f.trType = "Invoice"
        f.Show()
    End Sub
End Class
