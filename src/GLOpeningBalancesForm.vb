' Loads opening balances from the web service into a grid, warns about invalid balance entries as
' rows are validated, and on Save posts each grid row's account name and balance back to the
' service. Initial loading and refreshing share one path, because RefreshForm reruns the Load
' handler, which replaces the grid's data source with a fresh fetch.
Imports System.Windows.Forms

Public Class GLOpeningBalancesForm

    Dim service As New MelvatoOnlineWebService.Service
    Dim hasErrors As Boolean = False

    Private Sub GLOpeningBalancesForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.OpeningBalancessDataGridView.DataSource = service.GetOpBalances
    End Sub

    Sub RefreshForm()
        ' The Load handler reads neither argument, so passing Nothing for e works.
        Me.GLOpeningBalancesForm_Load(Me, Nothing)
    End Sub

    Private Sub GLOpeningBalancesForm_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' Runs each time the form becomes active, and the cast expects the parent form to be a
        ' MainForm.
        Call ToolBar(CType(Me.ParentForm, MainForm), False, True, True, False, False, False, False, False, False)
    End Sub

    Private Sub OpeningBalancessDataGridView_RowValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles OpeningBalancessDataGridView.RowValidating
        ' Column 2 holds the balance. The message boxes only warn, since e.Cancel is never set and
        ' the row still commits.
        If RequiredFieldValidator(CType(sender, DataGridView).Item(2, e.RowIndex).Value.ToString) Then
            Windows.Forms.MessageBox.Show("Opening Balance Value is required in row #" & CStr(e.RowIndex + 1) & ".", "Opening Balances", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Error)
        End If
        ' Decimals need exactly two digits, so "-12.50" and "300" match the pattern but "12.5"
        ' does not.
        If RegularExpressionValidator(CType(sender, DataGridView).Item(2, e.RowIndex).Value.ToString, "^(-)?\d+(\.\d\d)?$") Then
            Windows.Forms.MessageBox.Show("Incorrect Opening Balance Value in row  #" & CStr(e.RowIndex + 1) & ".", "Opening Balances", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Error)
        End If
    End Sub

    Private Sub OpeningBalancessDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles OpeningBalancessDataGridView.DataError
        Windows.Forms.MessageBox.Show("Incorrect Opening Balance Value in row  #" & CStr(e.RowIndex + 1) & ".", "Opening Balances", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Error)
    End Sub

    Sub Save()
        Dim cnt As Integer
        For cnt = 0 To Me.OpeningBalancessDataGridView.RowCount - 1 Step 1
            ' Every row's balance is sent, including zero and negative values.
            service.SetOpBalances(Me.OpeningBalancessDataGridView.DataSource(cnt).AccountName, Me.OpeningBalancessDataGridView.DataSource(cnt).OpeningBalance)
        Next
        ' Reloads the grid so it shows the values as the service now returns them.
        RefreshForm()
    End Sub

End Class
