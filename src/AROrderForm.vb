' Edits one sales order against a web service. Load fills every lookup combo from the service,
' then either builds a new order from the first entry of each list or fetches the order named by
' order, and binds it to OrderItemBindingSource. The detail region edits the order's line array by
' copying it into a list, changing it and writing a fresh array back; Calculate then rebinds the
' grid and writes subtotal, tax and total into both the text boxes and the bound order. Validation
' handlers share hasErrors, which ValidateForm and ValidateDetailForm reset before running them.
' Save pushes pending edits, sends the order to NewOrder or SetOrder, and reloads the form through
' Load.
Imports System.ComponentModel

Public Class AROrderForm

    ''' <summary>
    ''' One proxy instance serves every lookup, load, save and remove call the form makes.
    ''' </summary>
    Private service As New MelvatoOnlineWebService.Service
    ''' <summary>
    ''' Set to True by any Validating handler that fails and never cleared there; only ValidateForm,
    ''' ValidateDetailForm and AddButton_Click reset it, so read it only after one of those.
    ''' </summary>
    Private hasErrors As Boolean = False
    ''' <summary>
    ''' Empty makes Load build a new order; a number makes Load fetch that order, and RemoveOrder
    ''' and Save act on it. Save fills it after the first NewOrder.
    ''' </summary>
    Public order As String = String.Empty

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub AROrderForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        Dim mf As MainForm
        ' A customer may have no ship-to address. Mono writes the empty Ship To box back as DBNull,
        ' which a string refuses, and then the box can't be left nor the form closed; so it is
        ' written back as Nothing.
        ShipToComboBox.DataBindings("SelectedValue").DataSourceNullValue = Nothing

        CustomerComboBox.DisplayMember = "Customer"
        CustomerComboBox.ValueMember = "Customer"
        CustomerComboBox.DataSource = service.GetCustomersList

        TermsComboBox.DataSource = service.GetTermsList
        TermsComboBox.DisplayMember = "Term"
        TermsComboBox.ValueMember = "Term"

        CCTypeComboBox.DataSource = service.GetPaymentMethodsList
        CCTypeComboBox.DisplayMember = "PaymentMethod"
        CCTypeComboBox.ValueMember = "PaymentMethod"

        ClassComboBox.DataSource = service.GetClassesList
        ClassComboBox.DisplayMember = "Name"
        ClassComboBox.ValueMember = "Name"

        ShipViaComboBox.DataSource = service.GetShippingMethodsList
        ShipViaComboBox.DisplayMember = "ShippingMethod"
        ShipViaComboBox.ValueMember = "ShippingMethod"

        CustomerMessageComboBox.DataSource = service.GetCustomerMessagesList
        CustomerMessageComboBox.DisplayMember = "Message"
        CustomerMessageComboBox.ValueMember = "Message"

        ' A blank tax group with TotalPercent 0 is put first, so the default selection is no tax
        ' and Calculate yields a tax of 0.00 until a group is chosen.
        Dim salesTaxList As New List(Of MelvatoOnlineWebService.TaxGroupItem)
        Dim tax As New MelvatoOnlineWebService.TaxGroupItem
        tax.TaxGroupId = ""
        tax.TotalPercent = 0
        salesTaxList.Add(tax)
        salesTaxList.AddRange(service.GetTaxGroupsList)

        SalesTaxComboBox.DataSource = salesTaxList
        SalesTaxComboBox.DisplayMember = "TaxGroupId"
        SalesTaxComboBox.ValueMember = "TaxGroupId"

        ItemComboBox.DataSource = service.GetItemsList
        ItemComboBox.DisplayMember = "ItemName"
        ItemComboBox.ValueMember = "ItemName"
        ' Loads the item record for the initially selected item; ItemComboBox_SelectedIndexChanged
        ' reloads it on later changes.
        ItemItemBindingSource.DataSource = service.GetItem(ItemComboBox.SelectedValue.ToString)


        If String.IsNullOrEmpty(order) Then

            ' A new order takes its defaults from whatever each combo selected after its list was
            ' bound, and all its dates from the current moment.
            Dim ord As New MelvatoOnlineWebService.OrderItem
            ord.OrderNo = service.GetNewDocumentNumber("ORD")
            ord.Customer = CustomerComboBox.SelectedValue.ToString
            ord.Term = TermsComboBox.SelectedValue.ToString
            ord.CCType = CCTypeComboBox.SelectedValue.ToString
            ord.OrderClass = ClassComboBox.SelectedValue.ToString
            ' The ship-to list comes from the selected customer's ship-to entries, so a customer
            ' with none leaves SelectedValue as Nothing and the order gets an empty ShipToID.
            If ShipToComboBox.SelectedValue Is Nothing Then ord.ShipToID = "" Else ord.ShipToID = ShipToComboBox.SelectedValue.ToString
            ord.ShipVia = ShipViaComboBox.SelectedValue.ToString
            ord.CustomerMessage = CustomerMessageComboBox.SelectedValue.ToString
            ord.SalesTax = SalesTaxComboBox.SelectedValue.ToString
            ord.DueDate = DateTime.Now
            ord.CCExpDate = DateTime.Now
            ord.OrderDate = DateTime.Now
            ord.ShipDate = DateTime.Now
            ord.Invoiced = True
            ' An empty array rather than Nothing, so Calculate's loop and the copy loops in the
            ' detail handlers have something to walk.
            ord.OrderDetailList = New List(Of MelvatoOnlineWebService.OrderDetailItem)().ToArray
            OrderItemBindingSource.DataSource = ord

            mf = Me.ParentForm
            ToolBar(mf, 0, 1, 0, 0, 0, 0, 0, 0, 0)

        Else

            OrderItemBindingSource.DataSource = service.GetOrder(order)
            OrderNumberTextBox.Enabled = False

            ' Posted is read late-bound from the fetched order; a posted order has its detail
            ' group disabled.
            If OrderItemBindingSource.DataSource.Posted Then
                OrderDetailsGroupBox.Enabled = False
                mf = Me.ParentForm
                ToolBar(mf, 0, 0, 1, 0, 0, 1, 0, 0, 0)
                ' The IndexOf check stops repeated reloads through RefreshForm from appending the
                ' suffix twice.
                If Me.Text.IndexOf(" - Posted") < 0 Then Me.Text += " - Posted"
            Else
                mf = Me.ParentForm
                ToolBar(mf, 0, 1, 1, 1, 0, 1, 0, 0, 0)
            End If

        End If

        ' Runs after binding because Calculate reads the bound order's lines; ClearDetailFields
        ' then resets the line entry to a quantity of 1.
        Calculate()
        ClearDetailFields()

    End Sub

    Private Sub ItemComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItemComboBox.SelectedIndexChanged
        ItemItemBindingSource.DataSource = service.GetItem(ItemComboBox.SelectedValue.ToString)
        ' Rerunning the quantity check copies the quantity to Ship and recomputes the line amount
        ' with the newly loaded item's rate.
        QuantityTextBox_Validating(QuantityTextBox, Nothing)
    End Sub

    Public Sub Save()

        ' Commits pending edits from bound controls into the order object before it is validated
        ' and sent.
        OrderItemBindingSource.EndEdit()

        If ValidateForm() Then
            If String.IsNullOrEmpty(order) Then
                service.NewOrder(OrderItemBindingSource.DataSource)
                ' Storing the number switches later saves to SetOrder and lets RefreshForm's call
                ' to Load fetch the saved order from the service.
                order = OrderItemBindingSource.DataSource.OrderNo
                OrderNumberTextBox.Enabled = False
            Else
                service.SetOrder(OrderItemBindingSource.DataSource)
            End If
            RefreshForm()
        End If
    End Sub

    Public Sub RefreshForm()
        ' Reruns the whole Load path, so every lookup list is fetched again and the order is
        ' reloaded: fetched by number once order is set, otherwise rebuilt with a new document
        ' number.
        AROrderForm_Load(Me, Nothing)
        ValidateForm()
    End Sub

    Public Sub RemoveOrder()
        If Not service.RemoveOrder(order) Then
            MessageBox.Show(String.Format("You can't remove the order '{0}', becouse there are related data.", order), "Removing Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            Me.Close()
        End If
    End Sub

    Private Function CustomValidator(ByVal text As String) As Boolean
        Return service.OrderNameIsPresent(text)
    End Function

    Private Function ValidateForm() As Boolean
        ' Only handling, freight and discount are checked here; the quantity field belongs to
        ' ValidateDetailForm.
        hasErrors = False

        HandlingTextBox_Validating(HandlingTextBox, Nothing)
        FreightTextBox_Validating(FreightTextBox, Nothing)
        DiscountTextBox_Validating(DiscountTextBox, Nothing)

        Return Not hasErrors
    End Function

    Private Sub AROrderForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Dim mf As MainForm
        ' Re-applies the same toolbar states Load chose, on every activation, picking by whether
        ' order is set and whether the bound order is posted.
        If String.IsNullOrEmpty(order) Then
            mf = Me.ParentForm
            ToolBar(mf, 0, 1, 0, 0, 0, 0, 0, 0, 0)
        Else
            If OrderItemBindingSource.DataSource.Posted Then
                mf = Me.ParentForm
                ToolBar(mf, 0, 0, 1, 0, 0, 1, 0, 0, 0)
            Else
                mf = Me.ParentForm
                ToolBar(mf, 0, 1, 1, 1, 0, 1, 0, 0, 0)
            End If
        End If
    End Sub

#Region "Detail Form"

    Private Sub AddButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddButton.Click

        ' Cleared here although ValidateDetailForm clears it again before checking the quantity.
        hasErrors = False

        If ValidateDetailForm() Then

            Dim ord As MelvatoOnlineWebService.OrderItem = OrderItemBindingSource.DataSource

            Dim list As New List(Of MelvatoOnlineWebService.OrderDetailItem)
            ' The order holds its lines as an array, so they are copied into a list, appended to,
            ' and written back as a new array.
            For i As Integer = 0 To ord.OrderDetailList.Length - 1
                list.Add(ord.OrderDetailList(i))
            Next

            Dim orderDetailItem As New MelvatoOnlineWebService.OrderDetailItem

            orderDetailItem.OrderNo = OrderNumberTextBox.Text.Trim
            orderDetailItem.Item = ItemComboBox.SelectedValue.ToString
            orderDetailItem.Description = CurrentValueTextBox.Text.Trim
            ' Only the quantity has been validated; the other numeric boxes are parsed as they
            ' stand and a non-numeric value throws here.
            orderDetailItem.Quantity = Double.Parse(QuantityTextBox.Text.Trim)
            orderDetailItem.Ship = Double.Parse(ShipTextBox.Text.Trim)
            orderDetailItem.ItemWeight = Double.Parse(ItemWeightTextBox.Text.Trim)
            orderDetailItem.Rate = Double.Parse(RateTextBox.Text.Trim)
            orderDetailItem.Amount = Double.Parse(AmountTextBox.Text.Trim)
            orderDetailItem.ShipDate = ShipDateDateTimePicker.Text

            list.Add(orderDetailItem)

            ord.OrderDetailList = list.ToArray
            ' The binding source is pointed at the new array, because the order's previous array
            ' is replaced rather than changed.
            OrderDetailListBindingSource.DataSource = ord.OrderDetailList

            Calculate()
            ClearDetailFields()

        End If
    End Sub

    Private Sub ClearButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearButton.Click

        Dim ord As MelvatoOnlineWebService.OrderItem = OrderItemBindingSource.DataSource
        Dim list As New List(Of MelvatoOnlineWebService.OrderDetailItem)
        ' Replaces the lines with an empty array rather than Nothing, keeping the loops in
        ' Calculate and the add and remove handlers valid.
        ord.OrderDetailList = list.ToArray
        OrderDetailListBindingSource.DataSource = ord.OrderDetailList

        Calculate()
        ClearDetailFields()
    End Sub

    Private Sub RemoveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveButton.Click

        Dim ord As MelvatoOnlineWebService.OrderItem = OrderItemBindingSource.DataSource

        Dim list As New List(Of MelvatoOnlineWebService.OrderDetailItem)

        For i As Integer = 0 To ord.OrderDetailList.Length - 1
            list.Add(ord.OrderDetailList(i))
        Next

        ' The selected row's index is used as the list index, which holds because Calculate binds
        ' the grid straight to this array in the same order; with no row selected nothing is
        ' removed.
        If OrderDetailsGridView.SelectedRows.Count > 0 Then list.RemoveAt(OrderDetailsGridView.SelectedRows(0).Index)
        ord.OrderDetailList = list.ToArray
        OrderDetailListBindingSource.DataSource = ord.OrderDetailList

        Calculate()
        ClearDetailFields()

    End Sub

    Private Sub Calculate()

        ' The lines grid is bound to the document's own line array: under Mono a binding source
        ' over the document's binding source does not follow it to the lines.
        OrderDetailsGridView.DataSource = OrderItemBindingSource.DataSource.OrderDetailList
        Dim amount As Double = 0
        ' Subtotal is the sum of line amounts: lines of 100 and 50 give 150.
        For Each item As MelvatoOnlineWebService.OrderDetailItem In OrderItemBindingSource.DataSource.OrderDetailList
            amount += item.Amount
        Next

        Dim total As Double = 0

        ' Discount is a percentage of the subtotal: 10 on 150 gives 15, leaving 135.
        Dim discount As Double = amount * Double.Parse(DiscountTextBox.Text) / 100
        total = amount - discount
        ' Freight and handling join the tax base only when GetCompanyFreight is true: with freight
        ' 5 and handling 2 the base becomes 142, otherwise it stays 135.
        If service.GetCompanyFreight Then total = total + Double.Parse(FreightTextBox.Text) + Double.Parse(HandlingTextBox.Text)

        If Not SalesTaxComboBox.SelectedValue Is Nothing Then
            Dim taxValue As Double = SalesTaxComboBox.SelectedItem.TotalPercent
            ' Tax is the group's percent of that base: 8 on 142 gives 11.36, on 135 gives 10.80.
            TaxTotalTextBox.Text = (taxValue * total / 100).ToString("f")
            OrderItemBindingSource.DataSource.TaxTotal = taxValue * total / 100
        Else
            TaxTotalTextBox.Text = "0.00"
            OrderItemBindingSource.DataSource.TaxTotal = 0
        End If

        ' Freight and handling are added here whether or not they were in the tax base, and the
        ' tax is read back from its two-decimal text: 150 - 15 + 11.36 + 5 + 2 gives 153.36.
        TotalTextBox.Text = (amount - discount + Double.Parse(TaxTotalTextBox.Text) + Double.Parse(FreightTextBox.Text) + Double.Parse(HandlingTextBox.Text)).ToString("f")
        OrderItemBindingSource.DataSource.Total = amount - discount + Double.Parse(TaxTotalTextBox.Text) + Double.Parse(FreightTextBox.Text) + Double.Parse(HandlingTextBox.Text)

        SubtotalTextBox.Text = amount.ToString("f")
        OrderItemBindingSource.DataSource.Subtotal = amount

    End Sub

    Private Sub CalculateDetailForm()
        ' Amount is quantity times rate, e.g. 3 × 12.50 gives 37.50; it is skipped while no item
        ' record is loaded.
        If Not ItemItemBindingSource.Current Is Nothing Then
            AmountTextBox.Text = (Double.Parse(QuantityTextBox.Text.Trim) * Double.Parse(RateTextBox.Text.Trim)).ToString("f")
        End If
    End Sub

    Private Sub ClearDetailFields()
        ' Resetting the quantity to 1 and recomputing makes the amount equal the current rate.
        QuantityTextBox.Text = "1"
        CalculateDetailForm()
    End Sub

    Private Function ValidateDetailForm() As Boolean
        hasErrors = False

        QuantityTextBox_Validating(QuantityTextBox, Nothing)

        Return Not hasErrors
    End Function

#End Region

#Region "Format Number"

    Private Sub CustomerComboBox_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CustomerComboBox.SelectedValueChanged
        If Not CustomerComboBox.SelectedItem Is Nothing Then
            ' The ship-to list and bill-to text follow the selected customer, and the ship-to
            ' values are the address strings themselves.
            ShipToComboBox.DataSource = CustomerComboBox.SelectedItem.CustomerShipToList
            ShipToComboBox.DisplayMember = "ShippingAddress"
            ShipToComboBox.ValueMember = "ShippingAddress"
            BillToTextBox.Text = CustomerComboBox.SelectedItem.Address1
        End If
    End Sub

    Private Sub TermsComboBox_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TermsComboBox.SelectedValueChanged
        ' Guarded on Current so nothing is written before Load has bound an order.
        If Not TermsComboBox.SelectedItem Is Nothing And Not OrderItemBindingSource.Current Is Nothing Then
            ' The due date is the term's days after today: a 30-day term gives a date 30 days from
            ' now.
            DueDateDateTimePicker.Text = DateTime.Now.AddDays(TermsComboBox.SelectedItem.SDayTillNetDue).ToString("")
            OrderItemBindingSource.DataSource.DueDate = DateTime.Now.AddDays(TermsComboBox.SelectedItem.SDayTillNetDue).ToString("")
        End If
    End Sub

    Private Sub DiscountTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles DiscountTextBox.Validated
        ' Totals are recomputed only when all three money fields pass, since Calculate parses them
        ' with Double.Parse.
        If ValidateForm() Then Calculate()
    End Sub

    Private Sub HandlingTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles HandlingTextBox.Validated
        If ValidateForm() Then Calculate()
    End Sub

    Private Sub FreightTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles FreightTextBox.Validated
        If ValidateForm() Then Calculate()
    End Sub

    Private Sub SalesTaxComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalesTaxComboBox.SelectedIndexChanged
        ' Skipped until an order is bound, since Calculate reads the bound order's lines.
        If Not OrderItemBindingSource.Current Is Nothing Then Calculate()
    End Sub

    Private Sub TaxTotalTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TaxTotalTextBox.TextChanged
        ' Rewrites the box with two decimals; any text that is not a number throws here.
        DirectCast(sender, TextBox).Text = Double.Parse(DirectCast(sender, TextBox).Text).ToString("f")
    End Sub

    Private Sub TotalTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TotalTextBox.TextChanged
        DirectCast(sender, TextBox).Text = Double.Parse(DirectCast(sender, TextBox).Text).ToString("f")
    End Sub

    Private Sub SubtotalTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SubtotalTextBox.TextChanged
        DirectCast(sender, TextBox).Text = Double.Parse(DirectCast(sender, TextBox).Text).ToString("f")
    End Sub

#End Region

#Region "Validation"

    Private Sub HandlingTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles HandlingTextBox.Validating
        ' A True result from Common.RequiredFieldValidator is handled as a failure, and the format
        ' check runs only after it passes.
        If Common.RequiredFieldValidator(HandlingTextBox.Text) Then
            ErrorProvider.SetError(sender, "Handling is required.")
            hasErrors = True
        Else
            ErrorProvider.SetError(sender, "")
            ' The pattern allows an optional minus, digits, and exactly two decimals if any: 12,
            ' -3 and 4.50 fit, 4.5 does not.
            If Common.RegularExpressionValidator(HandlingTextBox.Text, "^(-)?\d+(\.\d\d)?$") Then
                ErrorProvider.SetError(sender, "Incorrect Handling.")
                hasErrors = True
            Else
                ErrorProvider.SetError(sender, "")
            End If
        End If
    End Sub

    Private Sub FreightTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles FreightTextBox.Validating
        If Common.RequiredFieldValidator(FreightTextBox.Text) Then
            ErrorProvider.SetError(sender, "Freight is required.")
            hasErrors = True
        Else
            ErrorProvider.SetError(sender, "")
            If Common.RegularExpressionValidator(FreightTextBox.Text, "^(-)?\d+(\.\d\d)?$") Then
                ErrorProvider.SetError(sender, "Incorrect Freight.")
                hasErrors = True
            Else
                ErrorProvider.SetError(sender, "")
            End If
        End If
    End Sub

    Private Sub DiscountTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles DiscountTextBox.Validating
        If Common.RequiredFieldValidator(DiscountTextBox.Text) Then
            ErrorProvider.SetError(sender, "Discount is required.")
            hasErrors = True
        Else
            ErrorProvider.SetError(sender, "")
            If Common.RegularExpressionValidator(DiscountTextBox.Text, "^(-)?\d+(\.\d\d)?$") Then
                ErrorProvider.SetError(sender, "Incorrect Discount.")
                hasErrors = True
            Else
                ErrorProvider.SetError(sender, "")
            End If
        End If
    End Sub

    Private Sub QuantityTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles QuantityTextBox.Validating
        If Common.RequiredFieldValidator(QuantityTextBox.Text) Then
            ErrorProvider.SetError(sender, "Quantity is required.")
            hasErrors = True
        Else
            ErrorProvider.SetError(sender, "")
            ' Up to ten digits with no sign or decimals: 25 fits, 2.5 and -1 do not.
            If Common.RegularExpressionValidator(QuantityTextBox.Text, "^[0-9]{0,10}$") Then
                ErrorProvider.SetError(sender, "Incorrect Quantity.")
                hasErrors = True
            Else
                ErrorProvider.SetError(sender, "")
                ' A valid quantity also becomes the ship quantity and reprices the line, so this
                ' validator has effects beyond setting the error.
                ShipTextBox.Text = QuantityTextBox.Text
                CalculateDetailForm()
            End If
        End If
    End Sub

#End Region

End Class
