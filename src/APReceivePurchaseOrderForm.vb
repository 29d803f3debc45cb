' Shows one purchase order fetched from the web service, named by the public purchaseOrder field,
' and lets the user record received quantities on its detail lines in a grid. The load handler
' fills the lookup combo boxes, binds the order and its lines, and sets the parent MainForm
' toolbar according to the order's Received flag; Activated repeats that toolbar choice whenever
' the form regains focus. Save commits the edits, sends the order back to the service, then reruns
' the load handler to reload everything. The hasErrors field is shared between the Received field
' validator, ValidateDetailForm and UpdateButton_Click.
Imports ObleVik.MelvatoOnlineWebService

Public Class APReceivePurchaseOrderForm

    Inherits Form
    ''' <summary>
    ''' The combo lists are bound first so that TermsComboBox has items before the order's term is
    ''' chosen from it below; ClearDetailFields still runs after the Close branch.
    ''' </summary>
    Private Sub APReceivePurchaseOrderForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Fill combo boxes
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

        TermsComboBox.DataSource = service.GetTermsList
        TermsComboBox.DisplayMember = "Term"
        TermsComboBox.ValueMember = "Term"

        ItemComboBox.DataSource = service.GetItemsList
        ItemComboBox.DisplayMember = "ItemName"
        ItemComboBox.ValueMember = "ItemName"


        'Load main purchase order data
        If String.IsNullOrEmpty(purchaseOrder) Then

            ' Without an order name there is nothing to show, so the form closes instead of
            ' binding empty data.
            Me.Close()


        Else

            ' Received, Term and DueDate are then read and written late-bound on the DataSource
            ' object, without a cast.
            PurchaseOrderItemBindingSource.DataSource = service.GetPurchaseOrder(purchaseOrder)
            ' Under Mono the designer's binding of the lines to the order does not hold, so the
            ' lines are bound here and the grid bound again to map its columns to their fields.
            PurchaseOrderDetailListBindingSource.DataSource = PurchaseOrderItemBindingSource.DataSource.PurchaseOrderDetailList
            PurchaseOrderDetailsGridView.DataSource = Nothing
            PurchaseOrderDetailsGridView.DataSource = PurchaseOrderDetailListBindingSource
            PONumberTextBox.Enabled = False
            ' Selecting the first term raises SelectedValueChanged, which sets DueDate from that
            ' term's days; if that handler runs, the Date.Now assignment two lines down replaces
            ' its value.
            TermsComboBox.SelectedIndex = 0
            PurchaseOrderItemBindingSource.DataSource.Term = TermsComboBox.SelectedValue.ToString
            PurchaseOrderItemBindingSource.DataSource.DueDate = Date.Now
            ' For an order already received, detail editing is disabled and only the third toolbar
            ' flag is passed as True; the title check keeps repeated refreshes from appending the
            ' suffix twice.
            If PurchaseOrderItemBindingSource.DataSource.Received Then
                PurchaseOrderDetailsGroupBox.Enabled = False
                Common.ToolBar(CType(Me.ParentForm, MainForm), False, False, True, False, False, _
                               False, False, False, False)
                If Me.Text.IndexOf(" - Received") < 0 Then Me.Text = Me.Text & " - Received"
            Else

                Common.ToolBar(CType(Me.ParentForm, MainForm), False, True, True, True, False, _
                               False, False, False, False)
            End If
        End If

        ClearDetailFields()
    End Sub

    Private Sub TermsComboBox_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TermsComboBox.SelectedValueChanged
        ' Both the term and the bound order must exist; for example, a term with SDayTillNetDue of
        ' 30 gives a due date 30 days from today.
        If Not TermsComboBox.SelectedItem Is Nothing And Not PurchaseOrderItemBindingSource.Current Is Nothing Then

            DueDateDateTimePicker.Value = Date.Now.AddDays(TermsComboBox.SelectedItem.SDayTillNetDue)
            PurchaseOrderItemBindingSource.DataSource.DueDate = Date.Now.AddDays(TermsComboBox.SelectedItem.SDayTillNetDue).ToString("")

        End If

    End Sub

    Public Sub Save()

        PurchaseOrderItemBindingSource.EndEdit()

        ' Only an existing order, identified by purchaseOrder, is sent to the service; with an
        ' empty name nothing is stored before the refresh.
        If String.IsNullOrEmpty(purchaseOrder) Then

        Else

            service.UpdatePurchaseOrder(CType(PurchaseOrderItemBindingSource.DataSource, PurchaseOrderItem))

        End If

        ' Reloading fetches the order from the service again, so the grid and fields show what is
        ' now stored.
        RefreshForm()

    End Sub

    Public Sub RefreshForm()

        ' The load handler never reads its EventArgs, so Nothing is passed.
        APReceivePurchaseOrderForm_Load(Me, Nothing)

    End Sub

    Public Sub RemovePurchaseOrder()

        ' The service returns False when it refuses removal; the form then stays open and shows
        ' the message.
        If Not service.RemovePurchaseOrder(purchaseOrder) Then

            MessageBox.Show(String.Format("You can't remove the purchase order '{0}', becouse there are related data.", purchaseOrder), "Removing Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Else

            Me.Close()

        End If

    End Sub


    Dim service As New MelvatoOnlineWebService.Service
    Dim hasErrors As Boolean = False
    ''' <summary>
    ''' Set by the caller before the form loads; the load, activation, save and remove paths all key
    ''' off this name.
    ''' </summary>
    Public purchaseOrder As String = String.Empty
    Public purchaseOrderDetailID As Integer = 0


    ''' <summary>
    ''' The toolbar flags follow the same rules as in the load handler, plus a separate set for an
    ''' empty order name.
    ''' </summary>
    Private Sub APReceivePurchaseOrderForm_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Activated

        If String.IsNullOrEmpty(purchaseOrder) Then
            Common.ToolBar(CType(Me.ParentForm, MainForm), False, True, False, False, False, _
                           False, False, False, False)
        Else
            If PurchaseOrderItemBindingSource.DataSource.Received Then
                Common.ToolBar(CType(Me.ParentForm, MainForm), False, False, True, False, False, _
                               False, False, False, False)
            Else
                Common.ToolBar(CType(Me.ParentForm, MainForm), False, True, True, True, False, _
                               False, False, False, False)
            End If
        End If



    End Sub

#Region "Purchase Order Details Logic"

    Private Sub UpdateButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateButton.Click
        hasErrors = False

        If ValidateDetailForm() Then

            ' Current is the detail line selected in the grid; the parsed value is written
            ' late-bound to its ReceivedQty.
            PurchaseOrderDetailListBindingSource.Current.ReceivedQty = Double.Parse(ReceivedTextBox.Text.Trim)


            'Hack for displaying subtotal, amount and total values
            PurchaseOrderDetailsGridView.Refresh()
        End If
    End Sub
    Private Sub ClearDetailFields()

        ReceivedTextBox.Text = "0"

    End Sub
    Private Function ValidateDetailForm() As Boolean
        hasErrors = False

        ' The validating handler is called directly with Nothing for its CancelEventArgs, which it
        ' never reads; it sets hasErrors on failure.
        ReceivedTextBox_Validating(ReceivedTextBox, Nothing)

        Return Not hasErrors

    End Function

#Region "Field Validation"


    ''' <summary>
    ''' Three checks run in order, each setting or clearing the error: the value is required, it
    ''' must pass the pattern check, and it may not exceed Quantity; for example, Quantity 5 rejects
    ''' 7 but accepts 5.
    ''' </summary>
    Private Sub ReceivedTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ReceivedTextBox.Validating
        If Common.RequiredFieldValidator(ReceivedTextBox.Text) Then
            ErrorProvider.SetError(CType(sender, Control), "Received is required.")
            hasErrors = True
        Else
            ErrorProvider.SetError(CType(sender, Control), "")

            If Common.RegularExpressionValidator(ReceivedTextBox.Text, "^[0-9]{0,10}$") Then
                ErrorProvider.SetError(CType(sender, Control), "Incorrect Received.")
                hasErrors = True
            Else
                ErrorProvider.SetError(CType(sender, Control), "")
                If Double.Parse(ReceivedTextBox.Text.Trim) > Double.Parse(QuantityTextBox.Text.Trim) Then
                    ErrorProvider.SetError(CType(sender, Control), "Incorrect Received.")
                    hasErrors = True
                Else
                    ErrorProvider.SetError(CType(sender, Control), "")
                End If
            End If
        End If
    End Sub
#End Region

#End Region

End Class
