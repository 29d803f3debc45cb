''' <summary>
''' Creates or edits one family record through the web service. The public familyName field selects
''' the mode: when it is empty a blank FamilyItem is bound, otherwise the stored item is loaded and
''' its name box disabled. Save and RefreshForm run the same name check as the text box's Validating
''' handler, which reports failures through the shared hasErrors flag.
''' </summary>
Public Class SetupFamilyForm
    Private service As New MelvatoOnlineWebService.Service
    ''' <summary>
    ''' ValidateForm resets this before each check, and the Validating handler sets it.
    ''' </summary>
    Private hasErrors As Boolean = False
    ''' <summary>
    ''' Set this before the form loads to open an existing family. Save fills it after creating a
    ''' new family, which switches the form to edit mode.
    ''' </summary>
    Public familyName As String = String.Empty
    Private Sub SetupFamilyForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If String.IsNullOrEmpty(familyName) Then
            FamilyItemBindingSource.DataSource = New MelvatoOnlineWebService.FamilyItem
            Common.ToolBar(CType(Me.ParentForm, MainForm), False, True, False, False, False, False, False, False, False)
        Else
            FamilyItemBindingSource.DataSource = service.GetFamily(familyName)
            FamilyNameTextBox.Enabled = False
            Common.ToolBar(CType(Me.ParentForm, MainForm), False, True, True, True, False, False, False, False, False)
        End If
    End Sub
    Public Sub Save()
        ' EndEdit commits pending text box edits into the bound item before it is validated and
        ' sent.
        Me.FamilyItemBindingSource.EndEdit()
        If ValidateForm() Then
            If String.IsNullOrEmpty(familyName) Then
                service.NewFamily(DirectCast(FamilyItemBindingSource.DataSource, MelvatoOnlineWebService.FamilyItem))
                ' From here on, later saves go through SetFamily and the name box stays disabled.
                familyName = FamilyItemBindingSource.DataSource.Name
                FamilyNameTextBox.Enabled = False
            Else
                service.SetFamily(DirectCast(FamilyItemBindingSource.DataSource, MelvatoOnlineWebService.FamilyItem))
            End If
        End If
    End Sub
    Public Sub RefreshForm()
        ' Rebinding from the service discards any unsaved edits.
        SetupFamilyForm_Load(Me, Nothing)
        ValidateForm()
    End Sub
    Public Sub RemoveFamily()
        If Not service.RemoveFamily(familyName) Then
            MessageBox.Show(String.Format("You can't remove the family '{0}', becouse there are related data.", familyName), "Removing Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            Me.Close()
        End If
    End Sub
    Private Function CustomValidator(ByVal text As String) As Boolean
        Return service.FamilyNameIsPresent(text)
    End Function
    Private Function ValidateForm() As Boolean
        hasErrors = False
        ' Called directly with Nothing as the event args, because the handler never reads e.
        FamilyNameTextBox_Validating(FamilyNameTextBox, Nothing)
        Return Not hasErrors
    End Function
    Private Sub SetupFamilyForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        If String.IsNullOrEmpty(familyName) Then
            Common.ToolBar(CType(Me.ParentForm, MainForm), False, True, False, False, False, False, False, False, False)
        Else
            Common.ToolBar(CType(Me.ParentForm, MainForm), False, True, True, True, False, False, False, False, False)
        End If
    End Sub
    Private Sub FamilyNameTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles FamilyNameTextBox.Validating
        ' A disabled box means an existing family, so its own name is not flagged as a duplicate.
        If FamilyNameTextBox.Enabled Then
            If Common.RequiredFieldValidator(FamilyNameTextBox.Text) Then
                ErrorProvider.SetError(sender, "Family Name is required.")
                hasErrors = True
            Else
                ErrorProvider.SetError(sender, "")
                ' Reached only when the required check passes. True here means the service already
                ' has this name.
                If CustomValidator(FamilyNameTextBox.Text) Then
                    ErrorProvider.SetError(sender, "Family Name allready exist.")
                    hasErrors = True
                Else
                    ErrorProvider.SetError(sender, "")
                End If

            End If
        End If
    End Sub
End Class
