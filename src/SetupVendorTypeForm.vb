''' <summary>
''' Edits one vendor type through the web service, where an empty vendorType field means a new
''' record and any other value names an existing one to load, with its key text box locked. The
''' caller must set vendorType before the form loads. Save commits pending binding edits and
''' validates, then calls NewVendorType or SetVendorType depending on that field. hasErrors is
''' shared between ValidateForm, which resets it, and the Validating handler, which ValidateForm
''' calls directly and which sets it.
''' </summary>
Public Class SetupVendorTypeForm

    Private service As New MelvatoOnlineWebService.Service

    Private hasErrors As Boolean = False

    Public vendorType As String = String.Empty

    Private Sub SetupVendorTypeForm_Load(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles MyBase.Load

        If String.IsNullOrEmpty(vendorType) Then

            VendorTypeItemBindingSource.DataSource = New MelvatoOnlineWebService.VendorTypeItem
            ToolBar(ParentForm, False, True, False, False, False, False, False, False, False)

        Else

            VendorTypeItemBindingSource.DataSource = service.GetVendorType(vendorType)
            VendorTypeTextBox.Enabled = False
            ToolBar(ParentForm, False, True, True, True, False, False, False, False, False)

        End If

    End Sub

    Public Sub Save()

        ' Pushes pending text box values into the bound VendorTypeItem, so validation and the
        ' service call see the latest input.
        VendorTypeItemBindingSource.EndEdit()

        If ValidateForm() Then

            If String.IsNullOrEmpty(vendorType) Then
                service.NewVendorType( _
                    CType(VendorTypeItemBindingSource.DataSource,  _
                    MelvatoOnlineWebService.VendorTypeItem))

                ' Storing the new key switches later Save calls to SetVendorType, and disabling
                ' the box makes the Validating handler skip the duplicate-name check for this
                ' now-saved record.
                vendorType = VendorTypeItemBindingSource.DataSource.VendorType
                VendorTypeTextBox.Enabled = False
            Else
                service.SetVendorType( _
                    CType(VendorTypeItemBindingSource.DataSource,  _
                    MelvatoOnlineWebService.VendorTypeItem))

            End If

        End If

    End Sub

    Public Sub RefreshForm()

        ' Reruns Load, which reloads the record from the service (or binds a fresh blank item when
        ' vendorType is empty), so unsaved edits are discarded.
        SetupVendorTypeForm_Load(Me, Nothing)
        ValidateForm()

    End Sub

    Public Sub RemoveVendorType()

        ' A False result from the service is reported to the user and keeps the form open; only
        ' success closes it.
        If Not service.RemoveVendorType(vendorType) Then
            MessageBox.Show( _
             String.Format( _
              "You can't remove the vendor type '{0}', becouse there are related data.", _
               vendorType), _
               "Removing Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            Me.Close()
        End If

    End Sub

    Private Function CustomValidator(ByVal text As String) As Boolean

        Return service.VendorTypeNameIsPresent(text)

    End Function

    Private Function ValidateForm() As Boolean

        hasErrors = False

        ' Passes Nothing as the event args, which works because the handler never reads e.
        VendorTypeTextBox_Validating( _
            VendorTypeTextBox, Nothing)

        Return Not hasErrors

    End Function

    Private Sub SetupVendorTypeForm_Activated(ByVal sender As Object, _
        ByVal e As System.EventArgs) Handles Me.Activated

        ' Reapplies the same toolbar state as Load each time the form is activated, so the
        ' parent's toolbar follows whichever child is active.
        If String.IsNullOrEmpty(vendorType) Then
            ToolBar(ParentForm, False, True, False, False, False, False, False, False, False)
        Else
            ToolBar(ParentForm, False, True, True, True, False, False, False, False, False)
        End If

    End Sub

    Private Sub VendorTypeTextBox_Validating(ByVal sender As Object, _
        ByVal e As System.ComponentModel.CancelEventArgs) _
    Handles VendorTypeTextBox.Validating

        ' For an existing record the box is disabled, so neither check runs and validation always
        ' passes.
        If VendorTypeTextBox.Enabled Then

            ' A True result from Common.RequiredFieldValidator is treated as a missing value.
            If Common.RequiredFieldValidator(VendorTypeTextBox.Text) Then
                ErrorProvider.SetError(CType(sender, Control), "Vendor Type is required.")
                hasErrors = True
            Else
                ErrorProvider.SetError(CType(sender, Control), "")

                If CustomValidator(VendorTypeTextBox.Text) Then
                    ErrorProvider.SetError(CType(sender, Control), "Vendor Type allready exist.")
                    hasErrors = True
                Else
                    ErrorProvider.SetError(CType(sender, Control), "")
                End If

            End If

        End If

    End Sub

End Class
