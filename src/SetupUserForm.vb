' Edits one user through the web service, in one of two modes chosen by userName. If userName is
' empty, the form binds a new UserItem. Otherwise it loads that user and locks the name box. Save
' commits the bound edits, runs ValidateForm, and then calls NewUser or SetUser. After a new user
' is saved, userName is filled in, so later saves update that user instead of inserting it again.
Imports System.Windows.Forms

Public Class SetupUserForm
    Private service As New MelvatoOnlineWebService.Service
    ''' <summary>
    ''' The Validating handlers only ever set this to True, so ValidateForm clears it first. Its
    ''' value means something only right after ValidateForm runs.
    ''' </summary>
    Private hasErrors As Boolean = False
    ''' <summary>
    ''' An empty value selects new-user mode. A caller sets it before the form loads, or Save sets
    ''' it after a new user is created.
    ''' </summary>
    Public userName As String = String.Empty

    Private Sub SetupUserForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If String.IsNullOrEmpty(Me.userName) Then
            Me.UserItemBindingSource.DataSource = New MelvatoOnlineWebService.UserItem
            ToolBar(Me.ParentForm, False, True, False, False, False, False, False, False, False)
        Else
            Me.UserItemBindingSource.DataSource = service.GetUser(Me.userName)
            Me.UserNameTextBox.Enabled = False
            ToolBar(Me.ParentForm, False, True, True, True, False, False, False, False, False)
        End If
    End Sub

    Public Sub Save()
        ' Commits pending text box edits into the bound UserItem before it is validated and sent.
        UserItemBindingSource.EndEdit()
        If ValidateForm() Then
            If String.IsNullOrEmpty(Me.userName) Then
                'New user
                service.NewUser(UserItemBindingSource.DataSource)
                ' Recording the name switches the form to edit mode: later Save calls use SetUser,
                ' and the name box is no longer checked.
                userName = UserItemBindingSource.DataSource.User
                Me.UserNameTextBox.Enabled = False
            Else
                service.SetUser(UserItemBindingSource.DataSource)
            End If
        End If
    End Sub

    Public Sub RefreshForm()
        SetupUserForm_Load(Me, Nothing)
        ' Reloads and then validates, so the error icons match the freshly loaded data.
        ValidateForm()
    End Sub

    Public Sub RemoveUser()

        If Not service.RemoveUser(Me.userName) Then
            MessageBox.Show(String.Format("You can't remove the user '{0}', becouse there are related data.", Me.userName), "Removing Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        Me.Close()
    End Sub

    Private Function CustomValidator(ByVal text As String) As Boolean
        ' True means the name is already taken, which the name handler treats as an error.
        Return service.UserNameIsPresent(text)
    End Function

    Private Function ValidateForm() As Boolean

        hasErrors = False

        'User Name validation
        UserNameTextBox_Validating(UserNameTextBox, Nothing)

        'Password validation
        PasswordTextBox_Validating(PasswordTextBox, Nothing)

        Return Not hasErrors
    End Function

    Private Sub SetupUserForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        If String.IsNullOrEmpty(Me.userName) Then
            ToolBar(Me.ParentForm, False, True, False, False, False, False, False, False, False)
        Else
            ToolBar(Me.ParentForm, False, True, True, True, False, False, False, False, False)
        End If
    End Sub

    Private Sub UserNameTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles UserNameTextBox.Validating
        ' Only a new user's name is checked. A loaded user's name is locked, and checking it for
        ' duplicates would match the user itself.
        If Me.UserNameTextBox.Enabled Then 'For new user

            'Required
            If RequiredFieldValidator(Me.UserNameTextBox.Text) Then
                ErrorProvider.SetError(sender, "User Name is required.")
                hasErrors = True
            Else
                ErrorProvider.SetError(sender, "")

                'Same
                If CustomValidator(Me.UserNameTextBox.Text) Then
                    ErrorProvider.SetError(sender, "User Name allready exist.")
                    hasErrors = True
                Else
                    ErrorProvider.SetError(sender, "")
                End If
            End If
        End If
    End Sub

    Private Sub PasswordTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles PasswordTextBox.Validating
        If RequiredFieldValidator(Me.PasswordTextBox.Text) Then
            ErrorProvider.SetError(sender, "Password is required.")
            hasErrors = True
        Else
            ErrorProvider.SetError(sender, "")
        End If
    End Sub
End Class
