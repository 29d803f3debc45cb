' Fills three grids from a shared web service instance when the form loads, and calls ToolBar with
' nine False flags each time it is activated.
Imports ObleVik.MelvatoOnlineWebService

Public Class GLAccountsSummaryForm

    Private service As New MelvatoOnlineWebService.Service

    Private Sub GLAccountsSummaryForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Bind to the data
        BankAccountsDataGridView.DataSource = service.GetBankAccountsList
        AccountsReceivableDataGridView.DataSource = service.GetAccountsReceivableList
        AccountsPayableDataGridView.DataSource = service.GetAccountsPayableList


    End Sub

    Private Sub GLAccountsSummaryForm_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' This runs on every activation, not only the first, and the cast needs the parent to be a
        ' MainForm.
        ToolBar(CType(ParentForm, MainForm), False, False, False, False, False, False, False, False, False)
    End Sub

End Class
