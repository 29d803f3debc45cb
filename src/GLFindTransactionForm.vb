' Gathers search criteria for finding ledger transactions in two sets, general and billing, and
' opens a result form for each. Load fills the combo boxes from lists returned by the service
' proxy and from a fixed list of transaction types. Each submit button first runs its validation
' function. That function resets the shared hasErrors flag and calls the textbox Validating
' handlers directly, and any handler that rejects its field sets the flag and an ErrorProvider
' message. Only when the flag stays False does the click copy the radio choices (as code strings)
' and the field text onto a new result form, shown under the same MDI parent.
Imports ObleVik.MelvatoOnlineWebService

Public Class GLFindTransactionForm

    ''' <summary>
    ''' Proxy for the web service, created with the form and used only in Load to fetch the lists
    ''' bound to the combo boxes.
    ''' </summary>
    Private service As New Service
    ''' <summary>
    ''' The Validating handlers only ever set this to True and never clear it; only the two
    ''' validation functions reset it, so it means a failure since the last reset.
    ''' </summary>
    Private hasErrors As Boolean = False

    ''' <summary>
    ''' Name and value pair bound to TransactionTypeComboBox: Name is shown, and Index becomes
    ''' SelectedValue, which the general submit passes on as an Integer.
    ''' </summary>
    Private Class TransactionType
        Private _name As String = String.Empty
        Private _index As Integer = 0
        Public Sub New()
        End Sub
        Public Sub New(ByVal name As String, ByVal index As Integer)
            Me._name = name
            Me._index = index
        End Sub
        Property Name() As String
            Get
                Return Me._name
            End Get
            Set(ByVal value As String)
                Me._name = value
            End Set
        End Property
        Property Index() As Integer
            Get
                Return Me._index
            End Get
            Set(ByVal value As Integer)
                Me._index = value
            End Set
        End Property
    End Class
    ''' <summary>
    ''' Each DisplayMember and ValueMember must name a property that exists on the list items.
    ''' ValueMember decides what SelectedValue returns in the submit handlers, and for most lists it
    ''' is the same text as the display.
    ''' </summary>
    Private Sub GLFindTransactionForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ClassComboBox.DataSource = service.GetClassesList
        ClassComboBox.DisplayMember = "Name"
        ClassComboBox.ValueMember = "Name"
        ItemComboBox.DataSource = service.GetItemsList
        ItemComboBox.DisplayMember = "ItemName"
        ItemComboBox.ValueMember = "ItemName"

        ' Fixed list whose numbers are passed through unchanged as cmbTransType; 0 goes with Any.
        Dim TransactionTypes As New System.Collections.Generic.List(Of TransactionType)
        TransactionTypes.Add(New TransactionType("Any", 0))
        TransactionTypes.Add(New TransactionType("Checks", 1))
        TransactionTypes.Add(New TransactionType("Transfer Funds", 3))
        TransactionTypes.Add(New TransactionType("Purchase Orders", 5))
        TransactionTypes.Add(New TransactionType("Vouchers", 6))
        TransactionTypes.Add(New TransactionType("Bill Payments", 7))
        TransactionTypes.Add(New TransactionType("Invoices", 10))
        TransactionTypes.Add(New TransactionType("Customer Payments", 12))
        TransactionTypes.Add(New TransactionType("Customer Credits", 13))
        TransactionTypes.Add(New TransactionType("Inventory Adjustments", 14))
        TransactionTypes.Add(New TransactionType("Journal Entries", 15))
        TransactionTypes.Add(New TransactionType("Time Tracking", 16))

        TransactionTypeComboBox.DataSource = TransactionTypes
        TransactionTypeComboBox.DisplayMember = "Name"
        ' Using Index as the value member makes SelectedValue an Integer, which the CType in the
        ' general submit relies on.
        TransactionTypeComboBox.ValueMember = "Index"

        PaymentMethodComboBox.DataSource = service.GetPaymentMethodsList
        PaymentMethodComboBox.DisplayMember = "PaymentMethod"
        PaymentMethodComboBox.ValueMember = "PaymentMethod"

        TermsComboBox.DataSource = service.GetTermsList
        TermsComboBox.DisplayMember = "Term"
        TermsComboBox.ValueMember = "Term"


        CustomerTypeComboBox.DataSource = service.GetCustomerTypesList
        CustomerTypeComboBox.DisplayMember = "CustomerType"
        CustomerTypeComboBox.ValueMember = "CustomerType"

        VendorTypeComboBox.DataSource = service.GetVendorTypesList
        VendorTypeComboBox.DisplayMember = "VendorType"
        VendorTypeComboBox.ValueMember = "VendorType"
    End Sub
    '************************************************************************************************
    Private Function GeneralValidateForm() As Boolean
        ' Reset first so that a failure from an earlier submit or focus change does not block this
        ' one; the handlers below can only set the flag.
        hasErrors = False

        ' The handlers are called directly with the textbox as sender, because they cast sender to
        ' Control. Passing Nothing for e works because they never read it. All three run even
        ' after one fails, so every bad field gets its error icon.
        AmountTextBox_Validating(AmountTextBox, Nothing)
        FromNumberTextBox_Validating(FromNumberTextBox, Nothing)
        ToNumberTextBox_Validating(ToNumberTextBox, Nothing)

        Return Not hasErrors
    End Function
    '************************************************************************************************
    Private Function BillingValidateForm() As Boolean
        ' Same pattern as GeneralValidateForm, covering only the PO number range of the billing
        ' criteria.
        hasErrors = False

        FromPONumberTextBox_Validating(FromPONumberTextBox, Nothing)
        ToPONumberTextBox_Validating(ToPONumberTextBox, Nothing)

        Return Not hasErrors
    End Function

    '************************************************************************************************
    Private Sub GLFindTransactionForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Runs each time the form becomes active. The cast requires the containing form to be a
        ' MainForm, and the nine False flags are handed to Common.ToolBar unchanged.
        Common.ToolBar(DirectCast(Me.ParentForm, MainForm), False, False, False, False, False, False, False, False, False)
    End Sub
    Private Sub AmountTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles AmountTextBox.Validating
        ' With Any checked there is no amount filter, so the field is skipped and keeps any
        ' earlier error text until AnyRadioButton_CheckedChanged clears it.
        If Not AnyRadioButton.Checked Then
            ' A True result from either validator is handled as a failure. Exit Sub stops the
            ' pattern check's result from overwriting the required message.
            If RequiredFieldValidator(AmountTextBox.Text) Then
                ErrorProvider.SetError(DirectCast(sender, Control), "Amount is required.")
                hasErrors = True
                Exit Sub
            Else
                ErrorProvider.SetError(DirectCast(sender, Control), "")
            End If
            ' The pattern accepts an optional leading minus, one or more digits and an optional
            ' fraction of exactly two digits: 12, -7 and 3.50 pass, while 3.5 and 1,000 do not.
            If RegularExpressionValidator(AmountTextBox.Text, "^(-)?\d+(\.\d\d)?$") Then
                ErrorProvider.SetError(DirectCast(sender, Control), "Incorrect Amount.")
                hasErrors = True
            Else
                ErrorProvider.SetError(DirectCast(sender, Control), "")
            End If
        End If
    End Sub

    Private Sub FromNumberTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles FromNumberTextBox.Validating
        If Not AnyNumberRadioButton.Checked Then
            If RequiredFieldValidator(FromNumberTextBox.Text) Then
                ErrorProvider.SetError(DirectCast(sender, Control), "From Number is required.")
                hasErrors = True
                Exit Sub
            Else
                ErrorProvider.SetError(DirectCast(sender, Control), "")
            End If
            ' The pattern allows zero to ten digits only, so a sign, a decimal point or an
            ' eleventh digit fails. An empty string matches it, which leaves empty input to the
            ' required check above.
            If RegularExpressionValidator(FromNumberTextBox.Text, "^[0-9]{0,10}$") Then
                ErrorProvider.SetError(DirectCast(sender, Control), "Incorrect From Number.")
                hasErrors = True
            Else
                ErrorProvider.SetError(DirectCast(sender, Control), "")
            End If
        End If
    End Sub

    Private Sub ToNumberTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ToNumberTextBox.Validating
        ' Same two-step check as the From field. From and To are never compared, so a From larger
        ' than To passes.
        If Not AnyNumberRadioButton.Checked Then
            If RequiredFieldValidator(ToNumberTextBox.Text) Then
                ErrorProvider.SetError(DirectCast(sender, Control), "To Number is required.")
                hasErrors = True
                Exit Sub
            Else
                ErrorProvider.SetError(DirectCast(sender, Control), "")
            End If
            If RegularExpressionValidator(ToNumberTextBox.Text, "^[0-9]{0,10}$") Then
                ErrorProvider.SetError(DirectCast(sender, Control), "Incorrect To Number.")
                hasErrors = True
            Else
                ErrorProvider.SetError(DirectCast(sender, Control), "")
            End If
        End If
    End Sub
    '************************************************************************************************
    Private Sub GeneralSubmitButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GeneralSubmitButton.Click
        ' Nothing is built or shown unless validation passed. Each click opens a new result form,
        ' so earlier results stay open.
        If GeneralValidateForm() Then
            Dim form As New GLFindTransactionGeneralResultForm

            form.MdiParent = Me.MdiParent

            ' Radio groups become code strings for the result form: Any is 0, Equal is 1, Less is
            ' 2, and 3 for the remaining case.
            If AnyRadioButton.Checked Then
                form.radAmount = "0"
            ElseIf EqualRadioButton.Checked Then
                form.radAmount = "1"
            ElseIf LessRadioButton.Checked Then
                form.radAmount = "2"
            Else
                form.radAmount = "3"
            End If
            ' Copied even when Any is checked, in which case radAmount 0 is the only sign that the
            ' text should be ignored.
            form.txtAmount = AmountTextBox.Text

            ' Only the fields of the chosen date mode carry text and the rest are empty. The range
            ' case is whatever remains when neither Any nor Equal is checked, and the pickers'
            ' Text is their formatted display rather than a DateTime.
            If AnyDateRadioButton.Checked Then
                form.txtDate = String.Empty
                form.txtFromDate = String.Empty
                form.txtToDate = String.Empty
            ElseIf EqualDateRadioButton.Checked Then
                form.txtDate = EqualDateDateTimePicker.Text
                form.txtFromDate = String.Empty
                form.txtToDate = String.Empty
            Else
                form.txtDate = String.Empty
                form.txtFromDate = FromDateDateTimePicker.Text
                form.txtToDate = ToDateDateTimePicker.Text
            End If

            ' The number range is sent only with code 1; with Any, both ends are empty.
            If AnyNumberRadioButton.Checked Then
                form.radNumber = "0"
                form.txtFromNumber = String.Empty
                form.txtToNumber = String.Empty
            Else
                form.radNumber = "1"
                form.txtFromNumber = FromNumberTextBox.Text
                form.txtToNumber = ToNumberTextBox.Text
            End If

            ' The memo text is sent in every case, alongside a code of 0, 1 or 2.
            If AnyMemoRadioButton.Checked Then
                form.radMemo = "0"
            ElseIf IsMemoRadioButton.Checked Then
                form.radMemo = "1"
            Else
                form.radMemo = "2"
            End If
            form.txtMemo = MemoTextBox.Text

            If EitherRadioButton.Checked Then
                form.radCleared = "0"
            ElseIf YesRadioButton.Checked Then
                form.radCleared = "1"
            Else
                form.radCleared = "2"
            End If
            ' CType relies on the Integer Index bound in Load. The ToString calls need a selection
            ' in each combo box, because a Nothing SelectedValue would throw here.
            form.cmbTransType = CType(TransactionTypeComboBox.SelectedValue, Integer)
            form.txtItem = ItemComboBox.SelectedValue.ToString
            form.txtAccount = AccountTextBox.Text
            form.txtClass = ClassComboBox.SelectedValue.ToString

            form.Show()
        End If
    End Sub

    ''' <summary>
    ''' Clears a stale amount error once the filter is switched off, since the Validating handler
    ''' skips the field while Any is checked.
    ''' </summary>
    Private Sub AnyRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnyRadioButton.CheckedChanged
        If AnyRadioButton.Checked Then
            ErrorProvider.SetError(AmountTextBox, "")
        End If
    End Sub

    ''' <summary>
    ''' Same clean-up for both number fields, which share AnyNumberRadioButton.
    ''' </summary>
    Private Sub AnyNumberRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnyNumberRadioButton.CheckedChanged
        If AnyNumberRadioButton.Checked Then
            ErrorProvider.SetError(FromNumberTextBox, "")
            ErrorProvider.SetError(ToNumberTextBox, "")
        End If
    End Sub
    ''' <summary>
    ''' Uses the same messages and pattern as the general number fields; only AnyPONumberRadioButton
    ''' decides whether it runs.
    ''' </summary>
    Private Sub FromPONumberTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles FromPONumberTextBox.Validating
        If Not AnyPONumberRadioButton.Checked Then
            If RequiredFieldValidator(FromPONumberTextBox.Text) Then
                ErrorProvider.SetError(DirectCast(sender, Control), "From Number is required.")
                hasErrors = True
                Exit Sub
            Else
                ErrorProvider.SetError(DirectCast(sender, Control), "")
            End If
            If RegularExpressionValidator(FromPONumberTextBox.Text, "^[0-9]{0,10}$") Then
                ErrorProvider.SetError(DirectCast(sender, Control), "Incorrect From Number.")
                hasErrors = True
            Else
                ErrorProvider.SetError(DirectCast(sender, Control), "")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Rejects empty text, non-digits or more than ten digits, and makes no comparison with the
    ''' From PO number.
    ''' </summary>
    Private Sub ToPONumberTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ToPONumberTextBox.Validating
        If Not AnyPONumberRadioButton.Checked Then
            If RequiredFieldValidator(ToPONumberTextBox.Text) Then
                ErrorProvider.SetError(DirectCast(sender, Control), "To Number is required.")
                hasErrors = True
                Exit Sub
            Else
                ErrorProvider.SetError(DirectCast(sender, Control), "")
            End If
            If RegularExpressionValidator(ToPONumberTextBox.Text, "^[0-9]{0,10}$") Then
                ErrorProvider.SetError(DirectCast(sender, Control), "Incorrect To Number.")
                hasErrors = True
            Else
                ErrorProvider.SetError(DirectCast(sender, Control), "")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Removes PO errors left from an earlier check once the range is no longer used.
    ''' </summary>
    Private Sub AnyPONumberRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnyPONumberRadioButton.CheckedChanged
        If AnyPONumberRadioButton.Checked Then
            ErrorProvider.SetError(FromPONumberTextBox, "")
            ErrorProvider.SetError(ToPONumberTextBox, "")
        End If
    End Sub

    Private Sub BillingSubmitButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BillingSubmitButton.Click
        ' Builds a billing result form only after the PO range passes. The date and status
        ' criteria get no validation because they come from pickers and radio buttons rather than
        ' free text.
        If BillingValidateForm() Then
            Dim form As New GLFindTransactionBillingResultForm

            form.MdiParent = Me.MdiParent

            ' Due and ship dates follow the same three-way scheme as the general date: one exact
            ' value, a From and To pair, or all empty.
            If AnyDueDateRadioButton.Checked Then
                form.txtDueDate = String.Empty
                form.txtFromDueDate = String.Empty
                form.txtToDueDate = String.Empty
            ElseIf EqualDueDateRadioButton.Checked Then
                form.txtDueDate = EqualDueDateDateTimePicker.Text
                form.txtFromDueDate = String.Empty
                form.txtToDueDate = String.Empty
            Else
                form.txtDueDate = String.Empty
                form.txtFromDueDate = FromDueDateDateTimePicker.Text
                form.txtToDueDate = ToDueDateDateTimePicker.Text
            End If

            If AnyShipDateRadioButton.Checked Then
                form.txtShipDate = String.Empty
                form.txtFromShipdate = String.Empty
                form.txttoShipDate = String.Empty
            ElseIf EqualShipDateRadioButton.Checked Then
                form.txtShipDate = EqualShipDateDateTimePicker.Text
                form.txtFromShipdate = String.Empty
                form.txttoShipDate = String.Empty
            Else
                form.txtShipDate = String.Empty
                form.txtFromShipdate = FromShipDateDateTimePicker.Text
                form.txttoShipDate = ToShipDateDateTimePicker.Text
            End If

            ' The PO range is sent only with code 1; with Any, both ends are empty.
            If AnyPONumberRadioButton.Checked Then
                form.radPONumber = "0"
                form.txtFromPONumber = String.Empty
                form.txtToPONumber = String.Empty
            Else
                form.radPONumber = "1"
                form.txtFromPONumber = FromPONumberTextBox.Text
                form.txtToPONumber = ToPONumberTextBox.Text
            End If
            'PaidStatusPanel
            'ReceivedPanel
            If EitherPaidStatusRadioButton.Checked Then
                form.radPaidStatus = "0"
            ElseIf ClosedPaidStatusRadioButton.Checked Then
                form.radPaidStatus = "1"
            Else
                form.radPaidStatus = "2"
            End If
            ' Either maps to 0 in both status groups. The else branch yields 2 for whichever other
            ' button is checked, and also when none is.
            If EitherReceivedRadioButton.Checked Then
                form.radReceived = "0"
            ElseIf YesReceivedRadioButton.Checked Then
                form.radReceived = "1"
            Else
                form.radReceived = "2"
            End If
            ' These values are text from the ValueMember bindings set in Load. Each combo box
            ' needs a selected item, or ToString throws.
            form.cmbTerms = TermsComboBox.SelectedValue.ToString
            form.cmbVendorType = VendorTypeComboBox.SelectedValue.ToString
            form.cmbCustomerType = CustomerTypeComboBox.SelectedValue.ToString

            form.Show()
        End If
    End Sub

End Class
