''' <summary>
''' Turns the search criteria a caller puts in the public fields into SQL comparison fragments, runs
''' a web-service search for each transaction type, and merges the hits into one grid. Load reads
''' the public fields once, builds the private sql fragments, and then calls AddResult for one type
''' or for every listed type. Each AddResult call appends rows to the same table. Double-clicking a
''' row opens that document in its editor, chosen by the row's TransType and Number. The public
''' fields must be set before the form loads, because later changes are never read.
''' </summary>
Public Class GLFindTransactionGeneralResultForm

    Dim service As New ObleVik.MelvatoOnlineWebService.Service

    ''' <summary>
    ''' Each sql field holds a comparison fragment passed to the service. Until Load replaces it,
    ''' the field keeps LIKE '%', which in SQL matches any non-null value.
    ''' </summary>
    Dim sqlAmount As String = "LIKE '%'"

    Dim sqlDate1 As String = "LIKE '%'"
    Dim sqlDate2 As String = "LIKE '%'"

    Dim sqlNum1 As String = "LIKE '%'"
    Dim sqlNum2 As String = "LIKE '%'"

    Dim sqlMemo As String = "LIKE '%'"
    Dim sqlClear As String = "LIKE '%'"

    ''' <summary>
    ''' The rad fields carry option codes as strings, such as "1", "2" or "3". Any other value,
    ''' including empty, leaves the matching fragment at its default.
    ''' </summary>
    Public radAmount As String = String.Empty
    Public txtAmount As String = String.Empty

    Public txtDate As String = String.Empty
    Public txtFromDate As String = String.Empty
    Public txtToDate As String = String.Empty

    Public radNumber As String = String.Empty
    Public txtFromNumber As String = String.Empty
    Public txtToNumber As String = String.Empty

    Public radMemo As String = String.Empty
    Public txtMemo As String = String.Empty

    Public radCleared As String = String.Empty

    ''' <summary>
    ''' The Index of GLFindTransactionForm's transaction types; 0 (Any) searches every type.
    ''' </summary>
    Public cmbTransType As Integer = 0
    Public txtItem As String = String.Empty
    Public txtAccount As String = String.Empty
    Public txtClass As String = String.Empty

    Private Sub GLFindTransactionGeneralResultForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The amount is quoted as a string literal and each single quote is doubled, so 12'5
        ' becomes = '12''5'.
        If radAmount = "1" Then ' =
            sqlAmount = "= '" & Replace(txtAmount, "'", "''") & "'"
        ElseIf radAmount = "2" Then ' <
            sqlAmount = "< '" & Replace(txtAmount, "'", "''") & "'"
        ElseIf radAmount = "3" Then ' >
            sqlAmount = "> '" & Replace(txtAmount, "'", "''") & "'"
        End If

        ' Either end of the date range may be left empty, which leaves that side unrestricted.
        If Not String.IsNullOrEmpty(txtFromDate) Then
            sqlDate1 = ">= '" & Replace(txtFromDate, "'", "''") & "'"
        End If
        If Not String.IsNullOrEmpty(txtToDate) Then
            sqlDate2 = "<= '" & Replace(txtToDate, "'", "''") & "'"
        End If
        ' A single date is applied after the range, so it overwrites any from or to value and
        ' makes both bounds the same equality.
        If Not String.IsNullOrEmpty(txtDate) Then
            sqlDate1 = "= '" & Replace(txtDate, "'", "''") & "'"
            sqlDate2 = "= '" & Replace(txtDate, "'", "''") & "'"
        End If

        ' The number bounds count only when radNumber is "1". With that option, an empty from or
        ' to value leaves that end open.
        If radNumber = "1" Then
            If Not String.IsNullOrEmpty(txtFromNumber) Then
                sqlNum1 = ">= '" & Replace(txtFromNumber, "'", "''") & "'"
            End If
            If Not String.IsNullOrEmpty(txtToNumber) Then
                sqlNum2 = "<= '" & Replace(txtToNumber, "'", "''") & "'"
            End If
        End If

        ' With "2" the memo is wrapped in percent signs for a contains match, so rent becomes LIKE
        ' '%rent%'.
        If radMemo = "1" Then ' Is
            sqlMemo = "= '" & Replace(txtMemo, "'", "''") & "'"
        ElseIf radMemo = "2" Then ' Contains
            sqlMemo = "LIKE '%" & Replace(txtMemo, "'", "''") & "%'"
        End If

        ' The cleared fragments are unquoted numeric comparisons. Any other radCleared value keeps
        ' LIKE '%'.
        If radCleared = "2" Then ' Not Cleared
            sqlClear = "=0"
        ElseIf radCleared = "1" Then ' Cleared
            sqlClear = "=1"
        End If

        ' One row per document found, so every transaction type shows in the same columns.
        Dim result As New DataTable
        ' TransType keeps the numeric code so the double-click handler can pick the editor without
        ' parsing the Type text.
        result.Columns.Add("TransType", GetType(Integer))
        result.Columns.Add("Type", GetType(String))
        result.Columns.Add("Number", GetType(String))
        result.Columns.Add("Date", GetType(Date))
        result.Columns.Add("Amount", GetType(Double))
        result.Columns.Add("Memo", GetType(String))

        ' Code 0 searches these eleven codes in this order, so the rows come out grouped by type
        ' in the same order.
        If cmbTransType = 0 Then
            For Each transType As Integer In New Integer() {1, 3, 5, 6, 7, 10, 12, 13, 14, 15, 16}
                AddResult(result, transType)
            Next
        Else
            AddResult(result, cmbTransType)
        End If

        ' The table is bound only after every search has added its rows.
        ResultDataGridView.DataSource = result

    End Sub

    ''' <summary>
    ''' Runs the search for one transaction type and adds a row for each document it returns.
    ''' </summary>
    Private Sub AddResult(ByVal result As DataTable, ByVal transType As Integer)
        ' Typed as Array so the loop can walk any element type the service returns.
        Dim list As Array = Nothing
        ' Type name and the item's number, date, amount and memo properties; Nothing when the item
        ' has no such property.
        Dim fields As String() = Nothing

        ' The calls take different filters. Only some get the account, class, item, number range
        ' or cleared fragment, and journal entries are filtered by date alone. A code with no case
        ' leaves list as Nothing, so no rows are added.
        Select Case transType
            Case 1
                list = service.FindTransactionGeneralGetChecksList(txtAccount, sqlAmount, sqlDate1, sqlDate2, sqlMemo)
                ' Entries 1 to 4 are property names read by CallByName. They must match the
                ' returned item's property names exactly, or the read fails at run time.
                fields = New String() {"Check", "CheckNo", "CheckDate", "Amount", "Memo"}
            Case 3
                list = service.FindTransactionGeneralGetTransfersList(txtAccount, sqlAmount, sqlDate1, sqlDate2, sqlMemo)
                fields = New String() {"Transfer", "Reference", "TransferDate", "Amount", "Memo"}
            Case 5
                list = service.FindTransactionGeneralGetPurchaseOrdersList(txtClass, sqlAmount, sqlDate1, sqlDate2, sqlMemo, txtItem, sqlNum1, sqlNum2, sqlClear)
                fields = New String() {"Purchase Order", "PORef", "PODate", "Total", "Memo"}
            Case 6
                list = service.FindTransactionGeneralGetVouchersList(sqlAmount, sqlDate1, sqlDate2, sqlMemo)
                fields = New String() {"Voucher", "Reference", "VoucherDate", "Amount", "Memo"}
            Case 7
                list = service.FindTransactionGeneralGetBillPaymentsList(txtAccount, sqlAmount, sqlDate1, sqlDate2, sqlMemo)
                fields = New String() {"Bill Payment", "CheckNo", "BillPaymentDate", "Amount", "Memo"}
            Case 10
                list = service.FindTransactionGeneralGetInvoicesList(txtClass, sqlAmount, sqlDate1, sqlDate2, sqlMemo, txtItem, sqlNum1, sqlNum2, sqlClear)
                fields = New String() {"Invoice", "InvoiceNo", "InvoiceDate", "Total", "Memo"}
            Case 12
                list = service.FindTransactionGeneralGetPaymentsList(txtAccount, sqlAmount, sqlDate1, sqlDate2, sqlMemo)
                fields = New String() {"Customer Payment", "Reference", "PaymentDate", "PaymentAmount", "Memo"}
            Case 13
                list = service.FindTransactionGeneralGetCreditsList(sqlAmount, sqlDate1, sqlDate2, sqlMemo)
                fields = New String() {"Customer Credit", "CreditNo", "CreditDate", "Total", "Memo"}
            Case 14
                list = service.FindTransactionGeneralGetAdjustmentsList(txtAccount, sqlAmount, sqlDate1, sqlDate2, sqlMemo, txtItem)
                fields = New String() {"Inventory Adjustment", "Reference", "AdjDate", "TotalValue", "Memo"}
            Case 15
                list = service.FindTransactionGeneralGetJournalEntriesList(sqlDate1, sqlDate2)
                ' With no amount or memo property named, those cells become DBNull.
                fields = New String() {"Journal Entry", "EntryNo", "EntryDate", Nothing, Nothing}
            Case 16
                list = service.FindTransactionGeneralGetTimeTracksList(txtClass, sqlDate1, sqlDate2, sqlMemo)
                fields = New String() {"Time Tracking", "Reference", "StartDate", Nothing, "Memo"}
        End Select

        ' A reply without the list element arrives as Nothing.
        If list Is Nothing Then Return

        ' Each value must be convertible to its column's type (Date for the date, Double for the
        ' amount), or adding the row fails.
        For Each item As Object In list
            result.Rows.Add(transType, fields(0), _
                CallByName(item, fields(1), CallType.Get), _
                CallByName(item, fields(2), CallType.Get), _
                If(fields(3) Is Nothing, DBNull.Value, CallByName(item, fields(3), CallType.Get)), _
                If(fields(4) Is Nothing, DBNull.Value, CallByName(item, fields(4), CallType.Get)))
        Next
    End Sub

    Private Sub GLFindTransactionGeneralResultForm_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Passes False for all nine toolbar flags each time this window becomes active.
        Common.ToolBar(CType(Me.ParentForm, MainForm), False, False, False, False, False, False, False, False, False)
    End Sub

    Private Sub ResultDataGridView_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ResultDataGridView.MouseDoubleClick
        ' Only the first selected row is used. With no selected row the double-click is ignored.
        If Me.ResultDataGridView.SelectedRows.Count = 0 Then Return
        Dim row As DataRowView = CType(Me.ResultDataGridView.SelectedRows(0).DataBoundItem, DataRowView)
        ' Number holds the value read from the type's number property, and it is handed to the
        ' editor as the document to open.
        Dim number As String = row("Number").ToString

        ' Each type opens in the editor its own list window opens.
        Select Case CInt(row("TransType"))
            Case 1
                Dim window As New APCheckForm
                With window
                    ' MdiParent is copied from this form before Show, so the editor opens inside
                    ' the same main window.
                    .MdiParent = Me.MdiParent
                    .check = number
                    .Show()
                End With
            Case 3
                Dim window As New GLTransferForm
                With window
                    .MdiParent = Me.MdiParent
                    .transfer = number
                    .Show()
                End With
            Case 5
                Dim window As New APPurchaseOrderForm
                With window
                    .MdiParent = Me.MdiParent
                    .purchaseOrder = number
                    .Show()
                End With
            Case 6
                Dim window As New APVoucherForm
                With window
                    .MdiParent = Me.MdiParent
                    .voucher = number
                    .Show()
                End With
            Case 7
                ' As in APBillPaymentsForm, a bill payment opens as its check.
                Dim window As New APCheckForm
                With window
                    .MdiParent = Me.MdiParent
                    .check = number
                    .isID = True
                    .Show()
                End With
            Case 10
                Dim window As New ARInvoiceForm
                With window
                    .MdiParent = Me.MdiParent
                    .invoice = number
                    .Show()
                End With
            Case 12
                Dim window As New ARPaymentForm
                With window
                    .MdiParent = Me.MdiParent
                    .payment = number
                    .Show()
                End With
            Case 13
                Dim window As New ARCreditForm
                With window
                    .MdiParent = Me.MdiParent
                    .credit = number
                    .Show()
                End With
            Case 14
                Dim window As New GLAdjustmentForm
                With window
                    .MdiParent = Me.MdiParent
                    .adjustment = number
                    .Show()
                End With
            Case 15
                Dim window As New GLJournalEntryForm
                With window
                    .MdiParent = Me.MdiParent
                    .journalEntry = number
                    .Show()
                End With
            Case 16
                Dim window As New SetupTimeTrackForm
                With window
                    .MdiParent = Me.MdiParent
                    .timeTrack = number
                    .Show()
                End With
        End Select
    End Sub
End Class
