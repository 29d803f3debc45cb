Public Class APCheckForm

#Region "Fields"

    Dim service As New MelvatoOnlineWebService.Service
    Dim hasErrors As Boolean = False
    Public check As String = String.Empty
    Public isID As Boolean = False

#End Region

#Region "Events"

    Private Sub APCheckForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        '
        ' Se non specificato mi chiudo
        '
        If String.IsNullOrEmpty(check) Then
            Me.Close()
            ' Return stops the service lookups below from running with an empty check.
            Return
        End If

        '
        ' Wonderfull data binding
        '
        If Me.isID Then
            Me.CheckItemBindingSource.DataSource = service.GetCheckByID(check)
        Else
            Me.CheckItemBindingSource.DataSource = service.GetCheck(check)
        End If
        ' Under Mono the designer's binding of the lines to the check does not hold, so the lines
        ' are bound here and the grid bound again to map its columns to their fields.
        Me.CheckDetailListBindingSource.DataSource = CheckItemBindingSource.DataSource.CheckDetailList
        Me.VoucherDetailsGridView.DataSource = Nothing
        Me.VoucherDetailsGridView.DataSource = Me.CheckDetailListBindingSource
        Me.CheckNumberTextBox.Enabled = False
        ' DataSource holds the service result, read late-bound; "f" shows two decimals, so 1234.5
        ' appears as 1234.50.
        Me.BalanceTextBox.Text = service.GetAccount(CheckItemBindingSource.DataSource.Account).Balance.ToString("f")

        '
        ' Setto i permessi e gli stati a seconda del check selezionato
        '
        If CheckItemBindingSource.DataSource.Voided Then
            Common.ToolBar(Me.ParentForm, False, False, True, False, False, True, False, False, False)
            ' RefreshForm reruns this handler, so the check keeps the suffix from being appended
            ' twice.
            If Me.Text.IndexOf(" - Voided") < 0 Then Me.Text += " - Voided"
        Else
            Common.ToolBar(Me.ParentForm, False, True, True, True, False, True, True, False, False)
        End If

    End Sub

    Public Sub RefreshForm()
        APCheckForm_Load(Me, Nothing)
    End Sub

    Public Sub Void()
        ' Reload after voiding so the bound fields, title and toolbar show the voided state.
        Me.service.VoidCheck(CheckItemBindingSource.DataSource.CheckID)
        RefreshForm()
    End Sub

    Private Sub APCheckForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        If CheckItemBindingSource.DataSource.Voided Then
            Common.ToolBar(Me.ParentForm, False, False, True, False, False, True, False, False, False)
        Else
            Common.ToolBar(Me.ParentForm, False, False, True, False, False, True, True, False, False)
        End If
    End Sub

#End Region
End Class
