' Creates or edits one category through the web service, with categoryName choosing between the
' two modes. The load handler binds the family list, binds either a fresh CategoryItem or the
' fetched category to CategoryItemBindingSource, and sets the parent toolbar; Activated reapplies
' the same toolbar state. Save commits binding edits, runs ValidateForm, then calls NewCategory or
' SetCategory. Validation results are passed through the shared hasErrors flag, which the
' Validating handler sets and ValidateForm reads.
Imports System.ComponentModel
Imports System.Web.Services

Public Class SetupCategoryForm

    Private service As New MelvatoOnlineWebService.Service
    Dim hasErrors As Boolean = False
    ''' <summary>
    ''' Empty means the form is creating a category; otherwise it is the key of the category being
    ''' edited, and it is also filled in after the first successful save.
    ''' </summary>
    Public categoryName As String = String.Empty

    Private Sub SetupCategoryForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        BelongsToFamilyComboBox.DataSource = service.GetFamiliesList
        BelongsToFamilyComboBox.DisplayMember = "Name"
        BelongsToFamilyComboBox.ValueMember = "Name"

        If String.IsNullOrEmpty(categoryName) Then
            Dim ci As New MelvatoOnlineWebService.CategoryItem

            ci.BelongsToFamily = BelongsToFamilyComboBox.SelectedValue.ToString
            CategoryItemBindingSource.DataSource = ci
            Common.ToolBar(CType(Me.ParentForm, MainForm), False, True, False, False, False, False, False, False, False)
        Else
            CategoryItemBindingSource.DataSource = service.GetCategory(categoryName)
            CategoryNameTextBox.Enabled = False
            Common.ToolBar(CType(Me.ParentForm, MainForm), False, True, True, True, False, False, False, False, False)
        End If
    End Sub

    Public Sub Save()
        ' Pushes pending control edits into the bound CategoryItem, so that validation and the
        ' service call see the current values.
        CategoryItemBindingSource.EndEdit()
        If ValidateForm() Then
            If String.IsNullOrEmpty(categoryName) Then
                service.NewCategory(CType(CategoryItemBindingSource.DataSource, MelvatoOnlineWebService.CategoryItem))
                ' Recording the name puts the form into edit mode, so a later Save calls
                ' SetCategory and the name can no longer be changed.
                categoryName = CategoryItemBindingSource.DataSource.Name
                CategoryNameTextBox.Enabled = False
            Else
                service.SetCategory(CType(CategoryItemBindingSource.DataSource, MelvatoOnlineWebService.CategoryItem))
            End If
        End If
    End Sub

    Public Sub RefreshForm()
        SetupCategoryForm_Load(Me, Nothing)
        ValidateForm()
    End Sub

    Public Sub RemoveCategory()
        If Not service.RemoveCategory(categoryName) Then
            MessageBox.Show(String.Format("You can't remove the category '{0}', becouse there are related data.", categoryName), "Removing Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            Me.Close()
        End If
    End Sub

    Private Function CustomValidator(ByVal text As String) As Boolean
        Return service.CategoryNameIsPresent(text)
    End Function

    Private Function ValidateForm() As Boolean
        hasErrors = False
        ' The Validating handler is called directly and never reads its event argument, so passing
        ' Nothing works. It only ever sets hasErrors, which is why the flag is cleared first.
        Me.CategoryNameTextBox_Validating(Me.CategoryNameTextBox, Nothing)
        Return Not hasErrors
    End Function

    Private Sub SetupCategoryForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        If String.IsNullOrEmpty(categoryName) Then
            Common.ToolBar(CType(Me.ParentForm, MainForm), False, True, False, False, False, False, False, False, False)
        Else
            Common.ToolBar(CType(Me.ParentForm, MainForm), False, True, True, True, False, False, False, False, False)
        End If
    End Sub

    Private Sub CategoryNameTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles CategoryNameTextBox.Validating
        ' A disabled name box means an existing category is being edited, so both the
        ' required-field check and the duplicate check are skipped.
        If Me.CategoryNameTextBox.Enabled Then
            If Common.RequiredFieldValidator(Me.CategoryNameTextBox.Text) Then
                Me.ErrorProvider.SetError(sender, "Category Name is required.")
                hasErrors = True
            Else
                Me.ErrorProvider.SetError(sender, "")
                If CustomValidator(Me.CategoryNameTextBox.Text) Then
                    Me.ErrorProvider.SetError(sender, "Category Name allready exist.")
                    hasErrors = True
                Else
                    Me.ErrorProvider.SetError(sender, "")
                End If
            End If
        End If
    End Sub
End Class
