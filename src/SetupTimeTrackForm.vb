''' <summary>
''' Edits one time-track record through the web service. On load it fills four lookup combos from
''' the service. It then binds either a new item built from the combos' current selections and the
''' current time, or the record fetched by the reference in timeTrack. An empty timeTrack means
''' "new" throughout: Save inserts and then stores the new reference, so later saves update instead.
''' ValidateForm calls the field validators directly and reads the shared hasErrors flag they set.
''' </summary>
Public Class SetupTimeTrackForm

#Region "Variables"
    Private service As New MelvatoOnlineWebService.Service
    ''' <summary>
    ''' Cleared by ValidateForm before it runs the validators, and set True by any check that fails.
    ''' </summary>
    Private hasErrors As Boolean = False
    ''' <summary>
    ''' Holds the reference of the record being edited, and is empty for a new one. The caller can
    ''' set it before the form loads, and Save fills it in after an insert.
    ''' </summary>
    Public timeTrack As String = String.Empty
#End Region

#Region "Form Methods"
    Private Sub SetupTimeTrackForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' combos:
        ProjectComboBox.DataSource = service.GetProjectsList
        ProjectComboBox.DisplayMember = "Project"
        ProjectComboBox.ValueMember = "Project"
        '
        EmployeeComboBox.DataSource = service.GetEmployeesList
        EmployeeComboBox.DisplayMember = "Name"
        EmployeeComboBox.ValueMember = "Name"
        '
        ServiceItemComboBox.DataSource = service.GetServicesList
        ServiceItemComboBox.DisplayMember = "ItemName"
        ServiceItemComboBox.ValueMember = "ItemName"
        '
        ClassComboBox.DataSource = service.GetClassesList
        ClassComboBox.DisplayMember = "Name"
        ClassComboBox.ValueMember = "Name"
        ' item:
        If String.IsNullOrEmpty(timeTrack) Then
            ' new time track
            Dim timeTrackItem As New MelvatoOnlineWebService.TimeTrackItem
            ' The new item copies each combo's SelectedValue, so it must be built after the data
            ' sources above have been assigned.
            timeTrackItem.Project = ProjectComboBox.SelectedValue.ToString
            timeTrackItem.Employee = EmployeeComboBox.SelectedValue.ToString
            timeTrackItem.ServiceItem = ServiceItemComboBox.SelectedValue.ToString
            timeTrackItem.ClassItem = ClassComboBox.SelectedValue.ToString
            timeTrackItem.StartDate = Date.Now

            Me.TimeTrackItemBindingSource.DataSource = timeTrackItem

            Common.ToolBar(CType(Me.ParentForm, MainForm), False, True, False, False, False, False, False, False, False)
        Else
            ' update/remove the time track
            Me.TimeTrackItemBindingSource.DataSource = service.GetTimeTrack(timeTrack)
            ' An existing record's reference can't be changed, and disabling this box also makes
            ' ReferenceTextBox_Validating skip its checks.
            ReferenceTextBox.Enabled = False
            Common.ToolBar(CType(Me.ParentForm, MainForm), False, True, True, True, False, False, False, False, False)
        End If
    End Sub

    Public Sub Save()
        ' Commits pending edits from the bound controls into the item before it is validated and
        ' sent.
        Me.TimeTrackItemBindingSource.EndEdit()

        If ValidateForm() = True Then
            If String.IsNullOrEmpty(timeTrack) Then
                service.NewTimeTrack(CType(Me.TimeTrackItemBindingSource.DataSource, MelvatoOnlineWebService.TimeTrackItem))
                ' Keeps the saved item's reference so the next Save calls SetTimeTrack instead of
                ' NewTimeTrack.
                timeTrack = Me.TimeTrackItemBindingSource.DataSource.Reference
                ReferenceTextBox.Enabled = False
            Else
                service.SetTimeTrack(CType(Me.TimeTrackItemBindingSource.DataSource, MelvatoOnlineWebService.TimeTrackItem))
            End If
        End If
    End Sub

    Public Sub RefreshForm()
        ' Reruns the load handler, which rebinds the combos and reloads or recreates the item,
        ' then validates so error marks reappear.
        Me.SetupTimeTrackForm_Load(Me, Nothing)
        ValidateForm()
    End Sub

    Public Sub RemoveTimeTrack()
        ' When the service refuses the removal, the form stays open; it closes only on success.
        If Not service.RemoveTimeTrack(timeTrack) Then
            MessageBox.Show(String.Format("You can't remove the time track '{0}', becouse there are related data.", timeTrack), "Removing Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        Me.Close()
    End Sub

    Private Function CustomValidator(ByVal text As String) As Boolean
        Return service.TimeTrackNameIsPresent(text)
    End Function

    Private Function ValidateForm() As Boolean
        hasErrors = False

        ' Both validators are called with a Nothing event argument, which they don't read. The
        ' reference check has no Handles clause, so it runs only from here.
        ReferenceTextBox_Validating(ReferenceTextBox, Nothing)
        DurationTextBox_Validating(DurationTextBox, Nothing)

        Return Not hasErrors
    End Function

    Private Sub SetupTimeTrackForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        If String.IsNullOrEmpty(timeTrack) Then
            Common.ToolBar(CType(Me.ParentForm, MainForm), False, True, False, False, False, False, False, False, False)
        Else
            Common.ToolBar(CType(Me.ParentForm, MainForm), False, True, True, True, False, False, False, False, False)
        End If
    End Sub
#End Region

#Region "Fields Methods"
    Private Sub ReferenceTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        ' only validate reference if adding a new time track
        If ReferenceTextBox.Enabled = True Then
            ' A True result from this helper is treated as the field failing the check.
            If Common.RequiredFieldValidator(ReferenceTextBox.Text) = True Then
                ErrorProvider.SetError(sender, "Reference Name is required.")
                hasErrors = True
            Else
                ErrorProvider.SetError(sender, "")
                ' valida se a descrição já existe
                If CustomValidator(ReferenceTextBox.Text) = True Then
                    ErrorProvider.SetError(sender, "Reference Name allready exist.")
                    hasErrors = True
                Else
                    ErrorProvider.SetError(sender, "")
                End If
            End If
        End If
    End Sub

    Private Sub DurationTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles DurationTextBox.Validating
        ' The pattern is an optional minus, digits, and optionally a dot with exactly two digits.
        ' So "12" and "-3.50" pass, but "1.5" fails. As above, True is treated as failure.
        If Common.RegularExpressionValidator(DurationTextBox.Text, "^(-)?\d+(\.\d\d)?$") = True Then
            ErrorProvider.SetError(sender, "Incorrect Duration.")
            hasErrors = True
        Else
            ErrorProvider.SetError(sender, "")
        End If
    End Sub

#End Region

End Class
