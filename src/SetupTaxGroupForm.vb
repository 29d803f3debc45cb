''' <summary>
''' Edits a tax group, which is a named list of taxes with a summed percent, through a web service.
''' An empty taxGroup means a new group and a non-empty one means an existing group that Load
''' fetches; Save switches a new group to existing mode once it is stored. Load binds the group and
''' its GroupDetails array to the grid. Add, Remove and Clear each replace that array, rebind it and
''' recompute TotalPercent. The Validating handler sets the shared hasErrors flag, which
''' ValidateForm resets and then reads, so Save only writes when the Group ID check passes.
''' </summary>
Public Class SetupTaxGroupForm
    Private service As New MelvatoOnlineWebService.Service
    ''' <summary>
    ''' Set only by GroupIDTextBox_Validating and cleared by ValidateForm, so it reflects only the
    ''' most recent validation run.
    ''' </summary>
    Private hasErrors As Boolean = False
    ''' <summary>
    ''' Set by the caller before Load, or by Save after creating a group, and used as the key for
    ''' loading and removing the group.
    ''' </summary>
    Public taxGroup As String = String.Empty

#Region "Form Events"

    Private Sub SetupTaxGroupForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        TaxIDComboBox.DataSource = service.GetTaxesList()
        TaxIDComboBox.DisplayMember = "TaxID"
        TaxIDComboBox.ValueMember = "TaxID"

        ' SelectedValue is read with ToString right after binding, so it is only read when the
        ' taxes list holds at least one tax.
        If TaxIDComboBox.SelectedValue IsNot Nothing Then
            TaxItemBindingSource.DataSource = service.GetTax(TaxIDComboBox.SelectedValue.ToString)
        End If

        If String.IsNullOrEmpty(taxGroup) Then
            Dim taxGroupItem As New MelvatoOnlineWebService.TaxGroupItem
            ' An empty array rather than Nothing, so the copy loops in Add and Remove and the grid
            ' binding work on a new group.
            taxGroupItem.GroupDetails = New List(Of MelvatoOnlineWebService.TaxItem)().ToArray
            TaxGroupItemBindingSource.DataSource = taxGroupItem
            Common.ToolBar(ParentForm, False, True, False, False, False, False, False, False, False)
        Else
            TaxGroupItemBindingSource.DataSource = service.GetTaxGroup(taxGroup)
            GroupIDTextBox.Enabled = False
            ' Unlike the new-group call, the third and fourth flags are True here, and Activated
            ' repeats the same choice.
            Common.ToolBar(ParentForm, False, True, True, True, False, False, False, False, False)
        End If

        ' The grid's binding source is pointed straight at the current GroupDetails array, because
        ' Add, Remove and Clear replace that array rather than changing it in place. Mono's grid
        ' maps its columns to the lines' fields only when its own DataSource is set, so it is set
        ' again here; otherwise every line's cells stay blank. It lets go of the old lines first, as
        ' a shorter list past its current row throws.
        GroupDetailsGridView.DataSource = Nothing
        GroupDetailsBindingSource.DataSource = TaxGroupItemBindingSource.DataSource.GroupDetails
        GroupDetailsGridView.DataSource = GroupDetailsBindingSource
    End Sub

#End Region

#Region "toolBar Buttons Events"

    Public Sub Save()
        ' Pushes pending edits from the bound controls into the group item before it is validated
        ' and sent.
        TaxGroupItemBindingSource.EndEdit()

        If ValidateForm() Then

            If String.IsNullOrEmpty(taxGroup) Then
                service.NewTaxGroup(TaxGroupItemBindingSource.DataSource)
                ' From here on the form works in existing-group mode: later Saves call
                ' SetTaxGroup, and the disabled box skips the duplicate-ID check.
                taxGroup = TaxGroupItemBindingSource.DataSource.TaxGroupId
                GroupIDTextBox.Enabled = False
            Else
                service.SetTaxGroup(TaxGroupItemBindingSource.DataSource)
            End If

        End If

    End Sub

    Public Sub RefreshForm()
        ' Reloads from the service, so unsaved edits are dropped; when taxGroup is empty, a fresh
        ' empty group is shown instead.
        SetupTaxGroupForm_Load(Me, Nothing)
        ValidateForm()
    End Sub


    Public Sub RemoveTaxGroup()
        ' A False result leaves the form open with a message; only a successful removal closes it.
        If Not service.RemoveTaxGroup(taxGroup) Then
            MessageBox.Show(String.Format("You can't remove the tax group '{0}', becouse there are related data.", taxGroup), "Removing Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            Close()
        End If
    End Sub

#End Region

#Region "Control Events"

#Region "Tax Validators"

    Private Function CustomValidator(ByVal text As String) As Boolean

        ' True means the name already exists, which the Validating handler treats as an error.
        Return service.TaxGroupNameIsPresent(text)

    End Function

#End Region

    Private Function ValidateForm() As Boolean

        hasErrors = False
        ' Calls the handler directly with Nothing for e; the handler only uses sender and the text
        ' box.
        GroupIDTextBox_Validating(GroupIDTextBox, Nothing)

        Return Not hasErrors
    End Function

    Private Sub SetupTaxGroupForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        If String.IsNullOrEmpty(taxGroup) Then
            Common.ToolBar(ParentForm, False, True, False, False, False, False, False, False, False)
        Else
            Common.ToolBar(ParentForm, False, True, True, True, False, False, False, False, False)
        End If

    End Sub

    Private Sub GroupIDTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles GroupIDTextBox.Validating
        ' A disabled box, meaning an existing or already saved group, is not checked, so hasErrors
        ' stays False.
        If GroupIDTextBox.Enabled Then
            ' A True result from the required-field check counts as a missing value.
            If Common.RequiredFieldValidator(GroupIDTextBox.Text) Then
                ErrorProvider.SetError(sender, "Group ID is required.")
                hasErrors = True
            Else
                ErrorProvider.SetError(sender, "")
                If CustomValidator(GroupIDTextBox.Text) Then
                    ErrorProvider.SetError(sender, "Group ID allready exist.")
                    hasErrors = True
                Else
                    ErrorProvider.SetError(sender, "")
                End If
            End If
        End If

    End Sub

    Private Sub AddButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddButton.Click
        hasErrors = False

        If Not hasErrors Then
            Dim taxGroup As MelvatoOnlineWebService.TaxGroupItem = CType(TaxGroupItemBindingSource.DataSource, MelvatoOnlineWebService.TaxGroupItem)

            Dim taxes As New List(Of MelvatoOnlineWebService.TaxItem)
            For i As Integer = 0 To taxGroup.GroupDetails.Length - 1
                taxes.Add(taxGroup.GroupDetails(i))
            Next
            ' Appends the TaxItem loaded for the combo's current selection; pressing Add twice
            ' appends that same object twice.
            taxes.Add(DirectCast(TaxItemBindingSource.DataSource, MelvatoOnlineWebService.TaxItem))
            taxGroup.GroupDetails = taxes.ToArray

            GroupDetailsBindingSource.DataSource = taxGroup.GroupDetails

            Dim totalPercent As Double = 0.0

            ' Sums the percents of the new list, for example 5 and 10 giving 15, and writes the
            ' total to both the item and the text box.
            For Each item As MelvatoOnlineWebService.TaxItem In taxes
                totalPercent += item.Percent
            Next

            DirectCast(TaxGroupItemBindingSource.DataSource, MelvatoOnlineWebService.TaxGroupItem).TotalPercent = totalPercent
            TotalTextBox.Text = totalPercent.ToString

        End If

    End Sub

    Private Sub ClearButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearButton.Click
        Dim taxGroup As MelvatoOnlineWebService.TaxGroupItem = CType(TaxGroupItemBindingSource.DataSource, MelvatoOnlineWebService.TaxGroupItem)
        Dim taxes As New List(Of MelvatoOnlineWebService.TaxItem)

        ' An empty array, so the total computed below is 0.
        taxGroup.GroupDetails = taxes.ToArray

        GroupDetailsBindingSource.DataSource = taxGroup.GroupDetails

        Dim totalPercent As Double = 0.0

        For Each item As MelvatoOnlineWebService.TaxItem In taxes
            totalPercent += item.Percent
        Next

        DirectCast(TaxGroupItemBindingSource.DataSource, MelvatoOnlineWebService.TaxGroupItem).TotalPercent = totalPercent
        TotalTextBox.Text = totalPercent.ToString

    End Sub

    Private Sub RemoveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveButton.Click
        If GroupDetailsGridView.SelectedRows.Count = 0 Then
            Exit Sub
        End If

        Dim taxGroup As MelvatoOnlineWebService.TaxGroupItem = CType(TaxGroupItemBindingSource.DataSource, MelvatoOnlineWebService.TaxGroupItem)
        Dim taxes As New List(Of MelvatoOnlineWebService.TaxItem)

        For i As Integer = 0 To taxGroup.GroupDetails.Length - 1
            taxes.Add(taxGroup.GroupDetails(i))
        Next
        ' The grid shows the array in order, so the selected row's index is also the array index
        ' of the line to remove.
        taxes.RemoveAt(GroupDetailsGridView.SelectedRows(0).Index)
        taxGroup.GroupDetails = taxes.ToArray

        ' Under Mono the grid lets go of the old list first, as in Load.
        GroupDetailsGridView.DataSource = Nothing
        GroupDetailsBindingSource.DataSource = taxGroup.GroupDetails
        GroupDetailsGridView.DataSource = GroupDetailsBindingSource

        Dim totalPercent As Double = 0.0

        For Each item As MelvatoOnlineWebService.TaxItem In taxes
            totalPercent += item.Percent
        Next

        DirectCast(TaxGroupItemBindingSource.DataSource, MelvatoOnlineWebService.TaxGroupItem).TotalPercent = totalPercent
        TotalTextBox.Text = totalPercent.ToString

    End Sub

    Private Sub TaxIDComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TaxIDComboBox.SelectedIndexChanged
        ' Refreshes the TaxItem that Add appends, fetching it from the service on each change of
        ' selection.
        TaxItemBindingSource.DataSource = service.GetTax(TaxIDComboBox.SelectedValue.ToString)

    End Sub


#End Region

End Class
