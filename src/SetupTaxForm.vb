' Edits one tax record through a web service, in two modes chosen by the public tax field: empty
' means creating a new tax, and a value means editing the tax with that ID. Load binds either a
' fresh TaxItem or the fetched one to TaxItemBindingSource and sets the parent MainForm toolbar.
' Save, RefreshForm and RemoveTax are called from outside the form. ValidateForm runs the field
' validators, which report back through the shared hasErrors flag.
Imports ObleVik.MelvatoOnlineWebService

Public Class SetupTaxForm
    Private service As New MelvatoOnlineWebService.Service
    ''' <summary>
    ''' Reset by ValidateForm and set to True by either validator when it finds an error.
    ''' </summary>
    Private hasErrors As Boolean = False

    Public tax As String = String.Empty

#Region " Constructor & form elements Handlers "

    Private Sub SetupTaxForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Backgound helper data loading
        AccountComboBox.DataSource = service.GetAccountsList
        AccountComboBox.DisplayMember = "AccountNumber"
        ' The combo shows account numbers, but SelectedValue yields the account name.
        AccountComboBox.ValueMember = "AccountName"

        If String.IsNullOrEmpty(tax) Then
            Dim taxDataObject As New TaxItem()
            ' A new record takes the account currently selected in the combo as its default.
            taxDataObject.Account = AccountComboBox.SelectedValue.ToString
            Me.TaxItemBindingSource.DataSource = taxDataObject

            ToolBar(CType(Me.ParentForm, MainForm), False, True, False, False, False, False, False, False, False)
        Else
            Me.TaxItemBindingSource.DataSource = service.GetTax(tax)

            ' The ID is locked when editing, which also makes the ID validator skip its duplicate
            ' check.
            Me.TaxIDTextBox.Enabled = False

            ToolBar(CType(Me.ParentForm, MainForm), False, True, True, True, False, False, False, False, False)
        End If
    End Sub


    Public Sub Save()
        ' Commits pending control edits into the bound TaxItem before it is validated and sent.
        Me.TaxItemBindingSource.EndEdit()

        If Me.ValidateForm Then
            If String.IsNullOrEmpty(tax) Then
                'New tax authority
                service.NewTax(CType(Me.TaxItemBindingSource.DataSource, TaxItem))
                ' Storing the new ID switches the form to edit mode, so a later Save calls SetTax.
                tax = Me.TaxItemBindingSource.DataSource.TaxID

                Me.TaxIDTextBox.Enabled = False
            Else
                service.SetTax(CType(Me.TaxItemBindingSource.DataSource, TaxItem))
            End If
        End If
    End Sub

    Public Sub RefreshForm()
        ' Rebinds from the service, or from a fresh item when tax is empty, then shows the
        ' validation marks.
        Me.SetupTaxForm_Load(Me, Nothing)

        Me.ValidateForm()
    End Sub

    Public Sub RemoveTax()
        ' A False result keeps the form open and explains the refusal.
        If Not service.RemoveTax(tax) Then
            MessageBox.Show(String.Format("You can't remove the tax '{0}', becouse there are related data.", tax), "Removing Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        Me.Close()
    End Sub
#End Region

#Region " Validators & Validating Event "

    Private Function CustomValidator(ByVal text As String) As Boolean
        Return service.TaxNameIsPresent(text)
    End Function

    Private Function ValidateForm() As Boolean
        hasErrors = False

        ' This handler has no Handles clause, so it only runs from here. It ignores the Nothing
        ' event args.
        Me.TaxIDTextBox_Validating(Me.TaxIDTextBox, Nothing)
        Me.PercentTextBox_Validating(Me.PercentTextBox, Nothing)

        Return Not hasErrors
    End Function

    Private Sub SetupTaxForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        If String.IsNullOrEmpty(tax) Then
            ToolBar(CType(Me.ParentForm, MainForm), False, True, False, False, False, False, False, False, False)
        Else
            ToolBar(CType(Me.ParentForm, MainForm), False, True, True, True, False, False, False, False, False)
        End If
    End Sub

#Region " TaxIDTextBox "

    Private Sub TaxIDTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        If Me.TaxIDTextBox.Enabled Then
            If Common.RequiredFieldValidator(Me.TaxIDTextBox.Text) Then
                Me.ErrorProvider.SetError(CType(sender, Control), "Tax is required.")
                hasErrors = True
            Else
                Me.ErrorProvider.SetError(CType(sender, Control), "")

                If CustomValidator(Me.TaxIDTextBox.Text) Then
                    Me.ErrorProvider.SetError(CType(sender, Control), "Tax allready exist.")
                    hasErrors = True
                Else
                    Me.ErrorProvider.SetError(CType(sender, Control), "")
                End If
            End If
        End If
    End Sub
#End Region

#Region " PercentTextBox "

    Private Sub PercentTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles PercentTextBox.Validating
        ' The error is set when the validator returns True. By the pattern, "7.25" and "7" match
        ' but "7.5" does not.
        If Common.RegularExpressionValidator(Me.PercentTextBox.Text, "^\d+(\.\d\d)?$") Then
            Me.ErrorProvider.SetError(CType(sender, Control), "Incorrect Tax Percent.")
            hasErrors = True
        Else
            Me.ErrorProvider.SetError(CType(sender, Control), "")
        End If
    End Sub
#End Region

#End Region

End Class
