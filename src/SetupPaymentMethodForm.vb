''' <summary>
''' Adds or edits one payment method through the web service, using its name as the key. An empty
''' paymentMethod at load means a new, blank item; otherwise the stored one is fetched and its name
''' box is locked. Save validates through the text box's Validating handler before it creates or
''' updates. After a create, the form switches to edit mode.
''' </summary>
Public Class SetupPaymentMethodForm
    Dim service As New MelvatoOnlineWebService.Service
    Dim hasErrors As Boolean = False
    ''' <summary>
    ''' Empty means a new record; set it before Show to edit an existing one.
    ''' </summary>
    Public paymentMethod As String = String.Empty

    Private Sub SetupPaymentMethodForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If String.IsNullOrEmpty(Me.paymentMethod) Then
            Me.PaymentMethodItemBindingSource.DataSource = New MelvatoOnlineWebService.PaymentMethodItem
            Common.ToolBar(CType(Me.ParentForm, MainForm), False, True, False, False, False, False, False, False, False)
        Else
            Me.PaymentMethodItemBindingSource.DataSource = service.GetPaymentMethod(Me.paymentMethod)
            ' The name is the key, so it stays fixed for an existing record, and validation then
            ' skips it.
            Me.PaymentMethodTextBox.Enabled = False
            Common.ToolBar(CType(Me.ParentForm, MainForm), False, True, True, True, False, False, False, False, False)
        End If
    End Sub

    Public Sub Save()
        ' Commits pending edits to the bound item, so validation and the service see the current
        ' text.
        Me.PaymentMethodItemBindingSource.EndEdit()
        If Me.ValidateForm Then
            If String.IsNullOrEmpty(Me.paymentMethod) Then
                service.NewPaymentMethod(Me.PaymentMethodItemBindingSource.DataSource)
                ' Keeping the saved name makes the next Save an update and gives
                ' RemovePaymentMethod its key.
                Me.paymentMethod = Me.PaymentMethodItemBindingSource.DataSource.PaymentMethod
                Me.PaymentMethodTextBox.Enabled = False
            Else
                service.SetPaymentMethod(Me.PaymentMethodItemBindingSource.DataSource)
            End If
        End If
    End Sub

    Public Sub RefreshForm()
        SetupPaymentMethodForm_Load(Me, Nothing)
        ' Reloading from the service drops unsaved changes; validation then redraws the error
        ' marks.
        Me.ValidateForm()
    End Sub

    Public Sub RemovePaymentMethod()
        ' The form stays open with an error when the service refuses, for example because of
        ' related data.
        If (Not service.RemovePaymentMethod(Me.paymentMethod)) Then
            MessageBox.Show(String.Format("You can't remove the payment method '{0}', becouse there are related data.", Me.paymentMethod), "Removing Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            Me.Close()
        End If
    End Sub

    Private Function CustomValidator(ByVal text As String) As Boolean
        ' True means another payment method already uses this name.
        Return service.PaymentMethodNameIsPresent(text)
    End Function

    Private Function ValidateForm() As Boolean
        Me.hasErrors = False
        ' The handler is run directly; it does not use its event args, so Nothing stands in for
        ' them.
        Me.PaymentMethodTextBox_Validating(Me.PaymentMethodTextBox, Nothing)
        Return Not Me.hasErrors
    End Function


    Private Sub SetupPaymentMethodForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        If String.IsNullOrEmpty(Me.paymentMethod) Then
            Common.ToolBar(CType(Me.ParentForm, MainForm), False, True, False, False, False, False, False, False, False)
        Else
            Common.ToolBar(CType(Me.ParentForm, MainForm), False, True, True, True, False, False, False, False, False)
        End If
    End Sub

    Private Sub PaymentMethodTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles PaymentMethodTextBox.Validating
        ' When the box is disabled, the name is already stored, so neither the required check nor
        ' the duplicate check runs.
        If Me.PaymentMethodTextBox.Enabled Then
            If Common.RequiredFieldValidator(Me.PaymentMethodTextBox.Text) Then
                Me.ErrorProvider.SetError(sender, "Payment Method is required.")
                Me.hasErrors = True
            Else
                Me.ErrorProvider.SetError(sender, "")
                If Me.CustomValidator(Me.PaymentMethodTextBox.Text) Then
                    Me.ErrorProvider.SetError(sender, "Payment Method allready exist.")
                    Me.hasErrors = True
                Else
                    Me.ErrorProvider.SetError(sender, "")
                End If
            End If
        End If
    End Sub
End Class
