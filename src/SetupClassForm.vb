''' <summary>
''' Edits one class record held by a remote service: an empty classI means a new record, and
''' otherwise the named record is loaded and its name box is locked. Load binds the parent-class
''' list and the record, and sets the toolbar state, which Activated sets again. Save commits
''' pending edits, checks the name, and then creates or updates the record. The Validating handler
''' sets the shared hasErrors flag, and ValidateForm clears that flag before the check and reads it
''' after.
''' </summary>
Public Class SetupClassForm

    Private service As New MelvatoOnlineWebService.Service()
    ''' <summary>
    ''' Only NameTextBox_Validating sets this, so a result from an earlier check can't linger into
    ''' the next one.
    ''' </summary>
    Private hasErrors As Boolean = False
    ''' <summary>
    ''' Empty while adding; Save sets it after the first create, so later saves update instead.
    ''' </summary>
    Public classI As String = String.Empty

    Private Sub SetupClassForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load


        SubitemOfComboBox.DataSource = service.GetClassesList()
        SubitemOfComboBox.DisplayMember = "Name"
        SubitemOfComboBox.ValueMember = "Name"
        ' A class under no other class has no SubitemOf. Mono writes an empty box back as DBNull,
        ' which a string refuses, and then the box can't be left nor the form closed; so it is
        ' written back as Nothing.
        SubitemOfComboBox.DataBindings("SelectedValue").DataSourceNullValue = Nothing

        If String.IsNullOrEmpty(classI) Then
            Dim newClass As New MelvatoOnlineWebService.ClassItem
            ' A new class takes its parent from whatever item the list selects first, if the list
            ' has any.
            If SubitemOfComboBox.SelectedValue IsNot Nothing Then
                newClass.SubitemOf = SubitemOfComboBox.SelectedValue.ToString
            End If
            ClassItemBindingSource.DataSource = newClass
            Common.ToolBar(Me.ParentForm, False, True, False, False, False, False, False, False, False)
        Else
            ClassItemBindingSource.DataSource = service.GetClass(classI)
            ' Locking the name also turns off both name checks, because the Validating handler
            ' only runs them while the box is enabled.
            NameTextBox.Enabled = False
            Common.ToolBar(Me.ParentForm, False, True, True, True, False, False, False, False, False)
        End If
    End Sub

    Public Sub Save()
        ' Pushes pending control edits into the bound ClassItem before it is checked and sent.
        ClassItemBindingSource.EndEdit()
        If ValidateForm() Then
            If String.IsNullOrEmpty(classI) Then
                service.NewClass(CType(ClassItemBindingSource.DataSource, MelvatoOnlineWebService.ClassItem))
                ' From here on Save calls SetClass, and Activated shows the toolbar for an
                ' existing record.
                classI = ClassItemBindingSource.DataSource.Name
                NameTextBox.Enabled = False
            Else
                service.SetClass(CType(ClassItemBindingSource.DataSource, MelvatoOnlineWebService.ClassItem))
            End If
        End If
    End Sub

    Public Sub RefreshForm()
        ' Re-running Load replaces the data source, so unsaved edits are dropped, and the next
        ' line refreshes the error marks.
        SetupClassForm_Load(Me, Nothing)
        ValidateForm()
    End Sub

    Public Sub RemoveClass()
        ' A False result keeps the form open and shows the message.
        If Not service.RemoveClass(classI) Then
            MessageBox.Show(String.Format("You can't remove the class '{0}', becouse there are related data.", classI), "Removing Error",
                 MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            Me.Close()
        End If
    End Sub

    Private Function CustomValidator(ByVal text As String) As Boolean
        ' True means the name is taken, which the caller counts as an error.
        Return service.ClassNameIsPresent(text)
    End Function

    Private Function ValidateForm() As Boolean
        hasErrors = False
        NameTextBox_Validating(NameTextBox, Nothing)
        Return Not hasErrors
    End Function

    Private Sub SetupClassForm_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated
        If String.IsNullOrEmpty(classI) Then
            Common.ToolBar(Me.ParentForm, False, True, False, False, False, False, False, False, False)
        Else
            Common.ToolBar(Me.ParentForm, False, True, True, True, False, False, False, False, False)
        End If
    End Sub

    Private Sub NameTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles NameTextBox.Validating
        If NameTextBox.Enabled Then
            ' True here means the field failed, so the chain stops at the first error it finds.
            Dim error1 As Boolean = Common.RequiredFieldValidator(NameTextBox.Text)
            If error1 Then
                ErrorProvider.SetError(sender, "Name is required.")
                hasErrors = True
                Return
            Else
                ErrorProvider.SetError(sender, "")
                error1 = CustomValidator(NameTextBox.Text)
                If error1 Then
                    ErrorProvider.SetError(sender, "Name allready exist.")
                    hasErrors = True
                Else
                    ErrorProvider.SetError(sender, "")
                End If
            End If
        End If
    End Sub

End Class
