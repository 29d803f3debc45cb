''' <summary>
''' Edits one shipping method through a binding source, with the caller choosing the mode through
''' shippingMethod before the form loads. When shippingMethod is empty, the form binds a new item.
''' Otherwise it loads the named item and locks the key box. Save commits pending edits, validates,
''' then creates or updates the item. ValidateForm resets the shared hasErrors flag, runs the
''' textbox Validating handler, and reads the flag back. Load and Activated apply a different
''' toolbar state for new and existing items.
''' </summary>
Public Class SetupShippingMethodForm
    Dim service As New MelvatoOnlineWebService.Service
    Dim hasErrors As Boolean = False
    ''' <summary>
    ''' Must be set before the form loads. An empty value means new-item mode, and Save fills it in
    ''' after the first create.
    ''' </summary>
    Public shippingMethod As String = String.Empty

    Private Sub SetupShippingMethodForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If String.IsNullOrEmpty(Me.shippingMethod) Then
            Me.ShippingMethodItemBindingSource.DataSource = New MelvatoOnlineWebService.ShippingMethodItem
            Common.ToolBar(CType(Me.ParentForm, MainForm), False, True, False, False, False, False, False, False, False)
        Else
            Me.ShippingMethodItemBindingSource.DataSource = service.GetShippingMethod(Me.shippingMethod)
            ' Disabling the key box also turns off its validation, because the Validating handler
            ' only checks an enabled box.
            Me.ShippingMethodTextBox.Enabled = False
            Common.ToolBar(CType(Me.ParentForm, MainForm), False, True, True, True, False, False, False, False, False)
        End If
    End Sub

    Public Sub Save()
        ' EndEdit pushes pending textbox values into the bound item before it is validated and
        ' sent to the web service.
        Me.ShippingMethodItemBindingSource.EndEdit()
        If Me.ValidateForm Then
            If String.IsNullOrEmpty(Me.shippingMethod) Then
                service.NewShippingMethod(Me.ShippingMethodItemBindingSource.DataSource)
                ' Storing the new key switches the form to edit mode, so a second Save calls
                ' SetShippingMethod instead of creating a duplicate.
                Me.shippingMethod = Me.ShippingMethodItemBindingSource.DataSource.ShippingMethod
                Me.ShippingMethodTextBox.Enabled = False
            Else
                service.SetShippingMethod(Me.ShippingMethodItemBindingSource.DataSource)
            End If
        End If
    End Sub

    Public Sub RefreshForm()
        SetupShippingMethodForm_Load(Me, Nothing)
        ' Revalidating after the reload brings the error icons back in line with the reloaded
        ' data.
        Me.ValidateForm()
    End Sub

    Public Sub RemoveShippingMethod()
        ' The form closes only when the web service reports success.
        If (Not service.RemoveShippingMethod(Me.shippingMethod)) Then
            MessageBox.Show(String.Format("You can't remove the shipping method '{0}', becouse there are related data.", Me.shippingMethod), "Removing Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            Me.Close()
        End If
    End Sub

    Private Function CustomValidator(ByVal text As String) As Boolean
        ' A True result means the name already exists, which the Validating handler treats as a
        ' duplicate error.
        Return service.ShippingMethodNameIsPresent(text)
    End Function

    Private Function ValidateForm() As Boolean
        Me.hasErrors = False
        ' Passing Nothing for the event arguments works here because the handler never reads them.
        Me.ShippingMethodTextBox_Validating(Me.ShippingMethodTextBox, Nothing)
        Return Not Me.hasErrors
    End Function


    Private Sub SetupShippingMethodForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        If String.IsNullOrEmpty(Me.shippingMethod) Then
            Common.ToolBar(CType(Me.ParentForm, MainForm), False, True, False, False, False, False, False, False, False)
        Else
            Common.ToolBar(CType(Me.ParentForm, MainForm), False, True, True, True, False, False, False, False, False)
        End If
    End Sub

    Private Sub ShippingMethodTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ShippingMethodTextBox.Validating
        If Me.ShippingMethodTextBox.Enabled Then
            ' A True result is the missing-value case, so the duplicate check runs only on
            ' non-empty text.
            If Common.RequiredFieldValidator(Me.ShippingMethodTextBox.Text) Then
                Me.ErrorProvider.SetError(sender, "Shipping Method is required.")
                Me.hasErrors = True
            Else
                Me.ErrorProvider.SetError(sender, "")
                If Me.CustomValidator(Me.ShippingMethodTextBox.Text) Then
                    Me.ErrorProvider.SetError(sender, "Shipping Method allready exist.")
                    Me.hasErrors = True
                Else
                    Me.ErrorProvider.SetError(sender, "")
                End If
            End If
        End If
    End Sub
End Class
