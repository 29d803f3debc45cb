''' <summary>
''' Builds SQL comparison fragments from filter values set on the public fields, then asks the web
''' service for matching invoices and purchase orders and binds them to two grids. The public fields
''' must be filled before the form loads, because Load reads them only once. Each fragment starts as
''' "LIKE '%'", which is what the service receives for any filter left empty. Double-clicking a grid
''' row opens the invoice or purchase order form for that row as a sibling child of the same MDI
''' parent.
''' </summary>
Public Class GLFindTransactionBillingResultForm

    Dim service As New ObleVik.MelvatoOnlineWebService.Service

    ''' <summary>
    ''' Each pair holds the lower and upper bound fragments, and the default "LIKE '%'" stands in
    ''' for a missing bound.
    ''' </summary>
    Dim sqlDueDate1 As String = "LIKE '%'"
    Dim sqlDueDate2 As String = "LIKE '%'"

    Dim sqlShipDate1 As String = "LIKE '%'"
    Dim sqlShipDate2 As String = "LIKE '%'"

    Dim sqlPONum1 As String = "LIKE '%'"
    Dim sqlPONum2 As String = "LIKE '%'"

    Dim sqlPaid As String = "LIKE '%'"
    Dim sqlReceived As String = "LIKE '%'"

    ''' <summary>
    ''' An empty value means no filter on that field; the rad fields hold "1" or "2" codes rather
    ''' than booleans.
    ''' </summary>
    Public txtFromDueDate As String = String.Empty
    Public txtToDueDate As String = String.Empty
    Public txtDueDate As String = String.Empty

    Public txtFromShipdate As String = String.Empty
    Public txttoShipDate As String = String.Empty
    Public txtShipDate As String = String.Empty

    Public radPONumber As String = String.Empty
    Public txtFromPONumber As String = String.Empty
    Public txtToPONumber As String = String.Empty

    Public radPaidStatus As String = String.Empty
    Public radReceived As String = String.Empty

    Public cmbTerms As String = String.Empty
    Public cmbVendorType As String = String.Empty
    Public cmbCustomerType As String = String.Empty

    Private Sub GLFindTransactionBillingResultForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If Not String.IsNullOrEmpty(txtFromDueDate) Then
            ' Single quotes are doubled so the value stays inside one quoted literal, so "A'1"
            ' becomes ">= 'A''1'".
            sqlDueDate1 = ">= '" & Replace(txtFromDueDate, "'", "''") & "'"
        End If
        If Not String.IsNullOrEmpty(txtToDueDate) Then
            sqlDueDate2 = "<= '" & Replace(txtToDueDate, "'", "''") & "'"
        End If
        ' This runs after the range checks, so an exact due date replaces both bounds with the
        ' same "=" fragment.
        If Not String.IsNullOrEmpty(txtDueDate) Then
            sqlDueDate1 = "= '" & Replace(txtDueDate, "'", "''") & "'"
            sqlDueDate2 = "= '" & Replace(txtDueDate, "'", "''") & "'"
        End If

        If Not String.IsNullOrEmpty(txtFromShipdate) Then
            sqlShipDate1 = ">= '" & Replace(txtFromShipdate, "'", "''") & "'"
        End If
        If Not String.IsNullOrEmpty(txttoShipDate) Then
            sqlShipDate2 = "<= '" & Replace(txttoShipDate, "'", "''") & "'"
        End If
        ' As with the due date, an exact ship date overrides any from/to values set above.
        If Not String.IsNullOrEmpty(txtShipDate) Then
            sqlShipDate1 = "= '" & Replace(txtShipDate, "'", "''") & "'"
            sqlShipDate2 = "= '" & Replace(txtShipDate, "'", "''") & "'"
        End If

        ' The PO range is used only when radPONumber is "1"; otherwise both bounds stay "LIKE '%'"
        ' even if text was entered.
        If radPONumber = "1" Then
            If Not String.IsNullOrEmpty(txtFromPONumber) Then
                sqlPONum1 = ">= '" & Replace(txtFromPONumber, "'", "''") & "'"
            End If
            If Not String.IsNullOrEmpty(txtToPONumber) Then
                sqlPONum2 = "<= '" & Replace(txtToPONumber, "'", "''") & "'"
            End If
        End If

        ' Any value other than "1" or "2" leaves sqlPaid as "LIKE '%'", which keeps both paid and
        ' unpaid rows.
        If radPaidStatus = "2" Then ' Unpaid
            sqlPaid = "=0"
        ElseIf radPaidStatus = "1" Then ' Paid
            sqlPaid = "=1"
        End If

        If radReceived = "2" Then ' Not Received
            sqlReceived = "=0"
        ElseIf radReceived = "1" Then ' Received
            sqlReceived = "=1"
        End If

        ' The PO fragments go to both queries, sqlPaid only to invoices and sqlReceived only to
        ' purchase orders, and the combo values are passed without conversion.
        InvoiceItemBindingSource.DataSource = service.FindTransactionBillingGetInvoicesList(sqlDueDate1, sqlDueDate2, sqlShipDate1, sqlShipDate2, sqlPONum1, sqlPONum2, sqlPaid, cmbTerms, cmbCustomerType)
        PurchaseOrderItemBindingSource.DataSource = service.FindTransactionBillingGetPurchaseOrdersList(sqlPONum1, sqlPONum2, sqlReceived, cmbVendorType)

    End Sub

    Private Sub GLFindTransactionBillingResultForm_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Passes False for all nine flags each time this form becomes active.
        Common.ToolBar(CType(Me.ParentForm, MainForm), False, False, False, False, False, False, False, False, False)
    End Sub

    Private Sub InvoicesDataGridView_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles InvoicesDataGridView.MouseDoubleClick
        Dim window As New ARInvoiceForm
        With window
            .MdiParent = Me.MdiParent
            ' The first cell of the first selected row is passed as the invoice key.
            .invoice = CStr(Me.InvoicesDataGridView.SelectedRows(0).Cells(0).Value)
            .Show()
        End With
    End Sub

    Private Sub PurchaseOrdersDataGridView_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PurchaseOrdersDataGridView.MouseDoubleClick
        Dim window As New APPurchaseOrderForm
        With window
            .MdiParent = Me.MdiParent
            ' The first cell of the first selected row is passed as the purchase order key.
            .purchaseOrder = CStr(Me.PurchaseOrdersDataGridView.SelectedRows(0).Cells(0).Value)
            .Show()
        End With
    End Sub
End Class
