''' <summary>
''' Creates, edits, posts and removes one adjustment through the web service, made of lines that
''' change an item's quantity and value. The public adjustment field holds the reference to open:
''' when it is empty Load builds a new adjustment in memory, otherwise Load fetches the stored one
''' and locks the form if it is posted. Lines live as an array on the adjustment object. Each line
''' edit builds a fresh array, stores it back and rebinds the grid before Calculate updates the
''' stored total. Save and Post write through the service and then rerun Load, so the form shows
''' what the service returns. The hasErrors flag is shared by both validation paths.
''' </summary>
Public Class GLAdjustmentForm

    Private service As MelvatoOnlineWebService.Service = New MelvatoOnlineWebService.Service()
    Private hasErrors As Boolean = False
    ''' <summary>
    ''' Set this before the form loads to open an existing adjustment; Save also fills it once a new
    ''' adjustment is stored.
    ''' </summary>
    Public adjustment As String = String.Empty

    Private Sub GLAdjustmentForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Setting data source for AdjustmentAccountComboBox
        Me.AdjustmentAccountComboBox.DataSource = service.GetAccountsList_NotBank()
        Me.AdjustmentAccountComboBox.DisplayMember = "AccountNumber"
        ' The list shows AccountNumber, but the value stored as the adjustment's account is the
        ' entry's AccountName.
        Me.AdjustmentAccountComboBox.ValueMember = "AccountName"

        ' Under Mono the detail boxes of a second adjustment window in a session are never given the
        ' binding context, so Current Value stays empty and parsing it fails; a context of their own
        ' binds them.
        AdjustmentDetailsGroupBox.BindingContext = New BindingContext()
        ' Setting data source for ItemComboBox
        Me.ItemComboBox.DataSource = service.GetItemsList()
        Me.ItemComboBox.DisplayMember = "ItemName"
        Me.ItemComboBox.ValueMember = "ItemName"
        ' An item is fetched before the adjustment is set up, so the detail boxes have values when
        ' ClearDetailFields recalculates at the end of Load.
        ItemItemBindingSource.DataSource = service.GetItem(Me.ItemComboBox.SelectedValue.ToString())


        ' Create new adjustment
        If String.IsNullOrEmpty(adjustment) Then

            ' create new object of adujstment
            Dim newAdjustment As MelvatoOnlineWebService.AdjustmentItem = New MelvatoOnlineWebService.AdjustmentItem

            newAdjustment.AdjDate = Date.Now
            newAdjustment.AdjustmentAccount = Me.AdjustmentAccountComboBox.SelectedValue.ToString()
            ' An empty array rather than Nothing lets Calculate and the line handlers loop over it
            ' straight away.
            newAdjustment.AdjustmentDetailList = New List(Of MelvatoOnlineWebService.AdjustmentDetailItem)().ToArray

            AdjustmentItemBindingSource.DataSource = newAdjustment

            Common.ToolBar(Me.ParentForm, False, True, False, False, False, False, False, False, False)
        Else
            AdjustmentItemBindingSource.DataSource = service.GetAdjustment(adjustment)

            Me.RefNumberTextBox.Enabled = False

            ' DataSource is an Object, so Posted and the later members are reached late-bound on
            ' the fetched adjustment.
            If CBool(AdjustmentItemBindingSource.DataSource.Posted) Then
                Me.AdjustmentDetailsGroupBox.Enabled = False

                Common.ToolBar(Me.ParentForm, False, False, True, False, False, False, False, False, False)

                ' RefreshForm reruns Load after each Save or Post, and this check stops the suffix
                ' from being added twice.
                If Me.Text.IndexOf(" - Posted") < 0 Then
                    Me.Text = Me.Text & " - Posted"
                End If
            Else
                Common.ToolBar(Me.ParentForm, False, True, True, True, False, False, False, True, False)
            End If
        End If
        ' Under Mono the designer's binding of the lines to the document does not hold, so the lines
        ' are bound here and the grid bound again to map its columns to their fields; it lets go
        ' of the old lines first, as a shorter list past its current row throws.
        AdjustmentDetailsGridView.DataSource = Nothing
        AdjustmentDetailListBindingSource.DataSource = AdjustmentItemBindingSource.DataSource.AdjustmentDetailList
        AdjustmentDetailsGridView.DataSource = AdjustmentDetailListBindingSource

        ' Calculate must run after the lines are rebound, because it reads them from the
        ' adjustment and writes its TotalValue.
        Calculate()
        ClearDetailFields()
    End Sub

    Private Sub ItemComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItemComboBox.SelectedIndexChanged
        ' Every selection fetches the item again from the service, and the detail figures are then
        ' recalculated against it.
        ItemItemBindingSource.DataSource = service.GetItem(Me.ItemComboBox.SelectedValue.ToString())
        CalculateDetailForm()
    End Sub

    Public Sub Save()
        ' EndEdit pushes pending edits from the bound boxes into the adjustment before it is
        ' validated and sent.
        AdjustmentItemBindingSource.EndEdit()

        If ValidateForm() Then
            If String.IsNullOrEmpty(adjustment) Then
                service.NewAdjustment(CType(AdjustmentItemBindingSource.DataSource, MelvatoOnlineWebService.AdjustmentItem))

                ' The reference is read from the local object, which holds what was typed, so the
                ' reload that follows fetches the adjustment under that reference.
                adjustment = AdjustmentItemBindingSource.DataSource.Reference

                ' Disabling Reference Number Box
                Me.RefNumberTextBox.Enabled = False
            Else
                service.SetAdjustment(CType(AdjustmentItemBindingSource.DataSource, MelvatoOnlineWebService.AdjustmentItem))
            End If

            ' Reloading Data Here
            RefreshForm()

        End If
    End Sub

    Public Sub RefreshForm()
        GLAdjustmentForm_Load(Me, Nothing)
        ValidateForm()
    End Sub


    Public Sub RemoveAdjustment()
        ' A False result leaves the form open with the message; only a successful removal closes
        ' it.
        If Not service.RemoveAdjustment(adjustment) Then
            MessageBox.Show(String.Format("You can't remove the adjustment '{0}', becouse there are related data.", adjustment), "Removing Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            Me.Close()
        End If
    End Sub

    Private Function CustomValidator(ByVal text As String) As Boolean
        Return service.AdjustmentNameIsPresent(text)
    End Function

    Private Function ValidateForm() As Boolean
        ' The Validating handler only sets hasErrors, so it is cleared first, and e is passed as
        ' Nothing because the handler never reads it.
        hasErrors = False
        RefNumberTextBox_Validating(RefNumberTextBox, Nothing)
        Return Not hasErrors
    End Function

    Private Sub GLAdjustmentForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' Reapplies the same toolbar state that Load chooses for a new, a posted and an open
        ' adjustment each time this window is activated.
        If String.IsNullOrEmpty(adjustment) Then
            Common.ToolBar(ParentForm, False, True, False, False, False, False, False, False, False)
        ElseIf AdjustmentItemBindingSource.DataSource.Posted Then
            Common.ToolBar(Me.ParentForm, False, False, True, False, False, False, False, False, False)
        Else
            Common.ToolBar(Me.ParentForm, False, True, True, True, False, False, False, True, False)
        End If
    End Sub

    Private Sub RefNumberTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles RefNumberTextBox.Validating
        ' The box is enabled only for a new adjustment, so an opened adjustment's own reference is
        ' never checked against the presence test.
        If RefNumberTextBox.Enabled Then
            If Common.RequiredFieldValidator(RefNumberTextBox.Text) Then
                ErrorProvider.SetError(CType(sender, Control), "Ref. Number is required.")
                hasErrors = True
                ' Returning here keeps the required message and skips the service lookup for a
                ' blank reference.
                Return
            Else
                ErrorProvider.SetError(CType(sender, Control), "")
            End If

            ' The service reports whether the reference is already taken; True marks a duplicate.
            If CustomValidator(RefNumberTextBox.Text) Then
                ErrorProvider.SetError(CType(sender, Control), "Ref. Number allready exist.")
                hasErrors = True
            Else
                ErrorProvider.SetError(CType(sender, Control), "")
            End If
        End If

    End Sub

    Private Sub AddButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddButton.Click
        hasErrors = False

        If ValidateDetailForm() Then
            Dim adjustmentDetailItem As MelvatoOnlineWebService.AdjustmentDetailItem
            ' Lines are appended by copying the array into a list, adding the new line, and
            ' storing a new array back on the adjustment.
            Dim adjustmentItem As MelvatoOnlineWebService.AdjustmentItem = CType(AdjustmentItemBindingSource.DataSource, MelvatoOnlineWebService.AdjustmentItem)
            Dim newAdjustmentDetailList As List(Of MelvatoOnlineWebService.AdjustmentDetailItem) = New List(Of MelvatoOnlineWebService.AdjustmentDetailItem)()

            For i As Integer = 0 To adjustmentItem.AdjustmentDetailList.Length - 1
                newAdjustmentDetailList.Add(adjustmentItem.AdjustmentDetailList(i))
            Next

            adjustmentDetailItem = New MelvatoOnlineWebService.AdjustmentDetailItem
            ' Each line carries the adjustment's reference taken from the text box, not from the
            ' adjustment object.
            adjustmentDetailItem.Reference = RefNumberTextBox.Text.Trim()
            adjustmentDetailItem.Item = ItemComboBox.SelectedValue.ToString()
            adjustmentDetailItem.Description = DescriptionTextBox.Text.Trim()
            ' These parse the computed boxes filled by CalculateDetailForm; text that is not a
            ' number throws here.
            adjustmentDetailItem.CurrentQty = Double.Parse(CurrentQtyTextBox.Text.Trim())
            adjustmentDetailItem.CurrentValue = Double.Parse(CurrentValueTextBox.Text.Trim())
            adjustmentDetailItem.NewQty = Double.Parse(NewQtyTextBox.Text.Trim())
            adjustmentDetailItem.NewValue = Double.Parse(NewValueTextBox.Text.Trim())
            adjustmentDetailItem.QtyDifference = Double.Parse(QtyDifferenceTextBox.Text.Trim())
            adjustmentDetailItem.ValueDifference = Double.Parse(ValueDifferenceTextBox.Text.Trim())

            newAdjustmentDetailList.Add(adjustmentDetailItem)

            adjustmentItem.AdjustmentDetailList = newAdjustmentDetailList.ToArray

            AdjustmentDetailListBindingSource.DataSource = adjustmentItem.AdjustmentDetailList

            Calculate()
            ClearDetailFields()
        End If
    End Sub

    Private Sub ClearButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearButton.Click
        Dim adjustmentItem As MelvatoOnlineWebService.AdjustmentItem = CType(AdjustmentItemBindingSource.DataSource, MelvatoOnlineWebService.AdjustmentItem)
        Dim newAdjustmentDetailList As List(Of MelvatoOnlineWebService.AdjustmentDetailItem) = New List(Of MelvatoOnlineWebService.AdjustmentDetailItem)()

        adjustmentItem.AdjustmentDetailList = newAdjustmentDetailList.ToArray
        AdjustmentDetailListBindingSource.DataSource = adjustmentItem.AdjustmentDetailList

        Calculate()
        ClearDetailFields()
    End Sub

    Private Sub RemoveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveButton.Click

        Dim adjustmentItem As MelvatoOnlineWebService.AdjustmentItem = CType(AdjustmentItemBindingSource.DataSource, MelvatoOnlineWebService.AdjustmentItem)
        Dim newAdjustmentDetailList As List(Of MelvatoOnlineWebService.AdjustmentDetailItem) = New List(Of MelvatoOnlineWebService.AdjustmentDetailItem)()

        For i As Integer = 0 To adjustmentItem.AdjustmentDetailList.Length - 1
            newAdjustmentDetailList.Add(adjustmentItem.AdjustmentDetailList(i))
        Next

        If Me.AdjustmentDetailsGridView.SelectedRows.Count > 0 Then
            ' The grid row index is used as the array index, which holds because the grid is bound
            ' to this same array in order; with no row selected the list is rebound unchanged.
            newAdjustmentDetailList.RemoveAt(Me.AdjustmentDetailsGridView.SelectedRows(0).Index)
        End If

        adjustmentItem.AdjustmentDetailList = newAdjustmentDetailList.ToArray

        ' Under Mono the grid lets go of the old list first, as in Load.
        AdjustmentDetailsGridView.DataSource = Nothing
        AdjustmentDetailListBindingSource.DataSource = adjustmentItem.AdjustmentDetailList
        AdjustmentDetailsGridView.DataSource = AdjustmentDetailListBindingSource

        Calculate()
        ClearDetailFields()
    End Sub

    Private Sub Calculate()
        Dim total As Double = 0.0

        For Each adjustmentDetailItem As MelvatoOnlineWebService.AdjustmentDetailItem In AdjustmentItemBindingSource.DataSource.AdjustmentDetailList
            ' Example: lines with differences -30.00 and 12.50 give a total of -17.50.
            total = total + adjustmentDetailItem.ValueDifference
        Next

        Me.TotalValueTextBox.Text = total.ToString("f")
        ' The total sums each line's ValueDifference, not its NewValue, and is stored on the
        ' adjustment because Post sends this stored figure.
        AdjustmentItemBindingSource.DataSource.TotalValue = total
    End Sub

    Private Sub CalculateDetailForm()
        ' If TryParse fails, the new quantity stays 0, so unreadable input computes as zero
        ' instead of throwing.
        Dim enteredNewQty As Integer = 0

        Integer.TryParse(NewQtyTextBox.Text.Trim(), enteredNewQty)

        ' New value is the unit value times the new quantity: current value 50.00 over current
        ' quantity 10 gives 5, and 4 new gives 20.00. A current quantity that is not an integer
        ' throws in Integer.Parse, and / divides as Double, so a zero quantity does not throw
        ' here.
        NewValueTextBox.Text = ((Double.Parse(CurrentValueTextBox.Text.Trim()) / Integer.Parse(CurrentQtyTextBox.Text.Trim())) * enteredNewQty).ToString("f")
        QtyDifferenceTextBox.Text = (enteredNewQty - Integer.Parse(CurrentQtyTextBox.Text.Trim())).ToString()
        ' The difference uses the new value after it is rounded to two places, so 20.00 - 50.00
        ' gives -30.00, with a quantity difference of 4 - 10 = -6.
        ValueDifferenceTextBox.Text = (Double.Parse(NewValueTextBox.Text.Trim()) - Double.Parse(CurrentValueTextBox.Text.Trim())).ToString("f")
    End Sub

    Private Sub ClearDetailFields()
        ' Setting the text and index raises the handlers only when they change, so the explicit
        ' recalculation below makes sure the figures are refreshed either way.
        NewQtyTextBox.Text = "1"
        ' Index 0 assumes the item list is not empty.
        ItemComboBox.SelectedIndex = 0
        CalculateDetailForm()
    End Sub

    Private Function ValidateDetailForm() As Boolean
        hasErrors = False
        NewQtyTextBox_Validating(NewQtyTextBox, Nothing)
        Return Not hasErrors
    End Function

    ''' <summary>
    ''' When raised by DescriptionTextBox, the check still reads NewQtyTextBox's text, but the error
    ''' is shown beside the description box.
    ''' </summary>
    Private Sub NewQtyTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles NewQtyTextBox.Validating, DescriptionTextBox.Validating
        ' A True result from either Common check is treated as a failure.
        If Common.RequiredFieldValidator(NewQtyTextBox.Text) Then
            ErrorProvider.SetError(CType(sender, Control), "New Qty is required.")
            hasErrors = True
        Else
            ErrorProvider.SetError(CType(sender, Control), "")

            If Common.RegularExpressionValidator(NewQtyTextBox.Text, "^[0-9]{0,10}$") Then
                ErrorProvider.SetError(CType(sender, Control), "Incorrect New Qty.")
                hasErrors = True
            Else
                ErrorProvider.SetError(CType(sender, Control), "")
            End If
        End If
    End Sub

    Private Sub NewQtyTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NewQtyTextBox.TextChanged
        CalculateDetailForm()
    End Sub

    Public Sub Post()
        ' The stored TotalValue from the last Calculate and the adjustment's account are sent, and
        ' the reload then shows the adjustment in its posted state.
        service.PostAdjustment(adjustment, AdjustmentItemBindingSource.DataSource.TotalValue, AdjustmentItemBindingSource.DataSource.AdjustmentAccount)
        RefreshForm()
    End Sub


End Class
