''' <summary>
''' Edits one project record through the web service, either creating a new project or updating an
''' existing one. The public project field sets the mode: when it is empty a new item is built
''' locally with defaults, otherwise the named project is fetched and its name box is locked. Save
''' and RefreshForm both rely on ValidateForm, which runs the name box's Validating handler and
''' reads the shared hasErrors flag it sets. The toolbar buttons are set for the current mode on
''' load and again on each activation.
''' </summary>
Public Class SetupProjectForm

    Private service As New MelvatoOnlineWebService.Service
    ''' <summary>
    ''' ValidateForm resets this flag and the Validating handler sets it, so it carries the result
    ''' between them.
    ''' </summary>
    Private hasErrors As Boolean = False
    ''' <summary>
    ''' Empty means an unsaved new project; after a successful insert it holds the new name, so
    ''' later saves update instead of insert.
    ''' </summary>
    Public project As String = String.Empty

    Private Sub SetupProjectForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Load Customers list
        CustomerComboBox.DataSource = service.GetCustomersList
        CustomerComboBox.DisplayMember = "Customer"
        CustomerComboBox.ValueMember = "Customer"

        ' Load Project manager list
        ProjectManagerComboBox.DataSource = service.GetEmployeesList
        ProjectManagerComboBox.DisplayMember = "Name"
        ProjectManagerComboBox.ValueMember = "Name"

        If String.IsNullOrEmpty(project) Then

            Dim currentProject As New MelvatoOnlineWebService.ProjectItem

            ' New project is active by default
            currentProject.Customer = Convert.ToString(CustomerComboBox.SelectedValue)
            currentProject.ProjectManager = Convert.ToString(ProjectManagerComboBox.SelectedValue)
            currentProject.EndDate = Date.Now
            currentProject.StartDate = Date.Now

            ProjectItemBindingSource.DataSource = currentProject

            Common.ToolBar(CType(Me.ParentForm, MainForm), False, True, False, False, False, False, False, False, False)

        Else

            ProjectItemBindingSource.DataSource = service.GetProject(project)
            ProjectNameTextBox.Enabled = False

            Common.ToolBar(CType(Me.ParentForm, MainForm), False, True, True, True, False, False, False, False, False)

        End If

    End Sub

    Public Sub Save()

        ' EndEdit pushes pending control edits into the bound ProjectItem before it is validated
        ' and sent.
        ProjectItemBindingSource.EndEdit()

        If ValidateForm() Then
            ' Only require a Project Name for a new project.
            If String.IsNullOrEmpty(project) Then

                ' Save project
                service.NewProject(CType(ProjectItemBindingSource.DataSource, MelvatoOnlineWebService.ProjectItem))
                ' The name is read late-bound from the saved item and switches the form into
                ' update mode.
                project = CStr(ProjectItemBindingSource.DataSource.Project)

                ProjectNameTextBox.Enabled = False

            Else
                service.SetProject(CType(ProjectItemBindingSource.DataSource, MelvatoOnlineWebService.ProjectItem))
            End If
        End If

    End Sub

    Public Sub RefreshForm()

        ' Rerunning the load handler rebinds both lists and replaces the bound item, so unsaved
        ' edits are discarded.
        SetupProjectForm_Load(Me, Nothing)
        ValidateForm()

    End Sub

    Public Sub RemoveProject()

        ' A False result is treated as a refusal because related data exists, and the form stays
        ' open.
        If Not service.RemoveProject(project) Then
            MessageBox.Show(String.Format("You can't remove the project '{0}', becouse there are related data.", project), "Removing Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        Me.Close()

    End Sub

    Private Overloads Function CustomValidator(ByVal text As String) As Boolean

        ' True means the name is already taken, which the handler treats as an error.
        Return service.ProjectNameIsPresent(text)

    End Function

    Private Function ValidateForm() As Boolean

        hasErrors = False
        ' The handler never reads its event argument, so passing Nothing works here.
        ProjectNameTextBox_Validating(ProjectNameTextBox, Nothing)
        Return Not hasErrors

    End Function

    Private Sub SetupProjectForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated

        If String.IsNullOrEmpty(project) Then
            Common.ToolBar(CType(Me.ParentForm, MainForm), False, True, False, False, False, False, False, False, False)
        Else
            Common.ToolBar(CType(Me.ParentForm, MainForm), False, True, True, True, False, False, False, False, False)
        End If

    End Sub

    Private Sub ProjectNameTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ProjectNameTextBox.Validating

        ' A disabled box means an existing project whose name cannot change, so no check runs and
        ' hasErrors stays False.
        If ProjectNameTextBox.Enabled Then ' required only at insert
            ' A True result here is treated as missing text.
            If Common.RequiredFieldValidator(ProjectNameTextBox.Text) Then
                ErrorProvider.SetError(sender, "Project Name is required.")
                hasErrors = True
            Else

                ErrorProvider.SetError(sender, "")

                If CustomValidator(ProjectNameTextBox.Text) Then
                    ErrorProvider.SetError(sender, "Project Name allready exist.")
                    hasErrors = True
                Else
                    ErrorProvider.SetError(sender, "")
                End If
            End If
        End If

    End Sub

End Class
