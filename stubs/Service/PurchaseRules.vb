' Stand-in for the accounting web service: the payables rules, as the purchasing, receiving,
' voucher, check and payment screens of the client use them. Receiving adds to the items' stock. A
' posted voucher is an open bill of its vendor until paid; each payment writes the check it pays
' with, which the books take from its bank or card account (LedgerRules' LinesOf); voiding the
' check puts back what it paid. A check is printed once its CheckPrint report is fetched.

Partial Public Class Operations

    Private ReadOnly printedChecks As New HashSet(Of Integer)
    ''' <summary>The invoices whose commission is shown by an Id, in the order first shown (Id = index + 1).</summary>
    Private ReadOnly commissionInvoices As New List(Of String)
    ''' <summary>The invoices whose commission is paid, and the check that paid each.</summary>
    Private ReadOnly paidCommissions As New Dictionary(Of String, Integer)

#Region "Purchase orders and vouchers"
    ''' <summary>
    ''' Receiving: keeps the received quantities, due date and term, and the items' quantity on hand
    ''' takes what each line received since; the order is Received once every line is.
    ''' </summary>
    Public Sub UpdatePurchaseOrder(ByVal purchaseOrderItem As PurchaseOrderItem)
        Dim received As PurchaseOrderDetailItem() = Lines(purchaseOrderItem.PurchaseOrderDetailList)
        Dim before As PurchaseOrderDetailItem() = Lines(Store.Stored(Of PurchaseOrderItem)(purchaseOrderItem.PORef).PurchaseOrderDetailList)
        For i As Integer = 0 To received.Length - 1
            Dim item As ItemItem = Store.Find(Of ItemItem)(received(i).Item)
            If item IsNot Nothing Then item.QuantityOnHand += CInt(received(i).ReceivedQty - If(i < before.Length, before(i).ReceivedQty, 0))
        Next
        purchaseOrderItem.Received = received.Length > 0 AndAlso received.All(Function(l) l.ReceivedQty >= l.Quantity)
        Store.Replace(purchaseOrderItem)
    End Sub

    ''' <summary>Posts the voucher: its vendor's balance takes its amount, and it is an open bill until paid.</summary>
    Public Sub PostVoucher(ByVal id As String)
        Dim voucher As VoucherItem = Post(Of VoucherItem)(id)
        If voucher Is Nothing Then Return
        voucher.DueAmount = voucher.Amount - voucher.PayAmount
        AddToVendor(voucher.Vendor, voucher.Amount)
    End Sub

    ''' <summary>The vendor's posted vouchers that still have an amount due, oldest first.</summary>
    Private Function OpenVouchers(ByVal vendor As String) As List(Of VoucherItem)
        Return Store.All(Of VoucherItem)().Where(Function(v) v.Posted AndAlso String.Equals(v.Vendor, vendor, StringComparison.OrdinalIgnoreCase) AndAlso Due(v) > 0.005).OrderBy(Function(v) v.VoucherDate).ToList()
    End Function

    Private Shared Function Due(ByVal voucher As VoucherItem) As Double
        Return voucher.Amount - voucher.PayAmount
    End Function

    Private Sub AddToVendor(ByVal vendorName As String, ByVal amount As Double)
        Dim vendor As VendorItem = Store.Find(Of VendorItem)(vendorName)
        If vendor IsNot Nothing Then vendor.Balance += amount
    End Sub
#End Region

#Region "Checks"
    Public Function GetCheck(ByVal checkName As String) As CheckItem
        Return Store.All(Of CheckItem)().FirstOrDefault(Function(c) c.CheckNo = checkName)
    End Function

    Public Function GetCheckByID(ByVal checkName As String) As CheckItem
        Return Store.Find(Of CheckItem)(checkName)
    End Function

    Public Function CheckNameIsPresent(ByVal checkName As String) As Boolean
        Return GetCheck(checkName) IsNot Nothing
    End Function

    Public Sub NewCheck(ByVal checkItem As CheckItem)
        WriteCheck(checkItem)
    End Sub

    ''' <summary>The checks that are neither printed nor voided.</summary>
    Public Function GetPrintChecksList() As CheckItem()
        Return Store.All(Of CheckItem)().Where(Function(c) Not c.Voided AndAlso Not printedChecks.Contains(c.CheckID)).ToArray()
    End Function

    ''' <summary>The check's CheckPrint report is fetched (RepCheck): the check is printed.</summary>
    Friend Sub CheckPrinted(ByVal checkID As String)
        Dim id As Integer
        If Integer.TryParse(checkID, id) Then printedChecks.Add(id)
    End Sub

    ''' <summary>Voids the check once: it books nothing, and the bills or commissions it paid are as before it.</summary>
    Public Sub VoidCheck(ByVal id As Integer)
        Dim check As CheckItem = Store.Stored(Of CheckItem)(id.ToString())
        If check.Voided Then Return
        check.Voided = True
        For Each invoice As String In paidCommissions.Where(Function(p) p.Value = id).Select(Function(p) p.Key).ToList()
            paidCommissions.Remove(invoice)
        Next
        For Each line As CheckDetailItem In If(check.CheckDetailList, New CheckDetailItem() {})
            Dim voucher As VoucherItem = Store.Find(Of VoucherItem)(line.BillID)
            If voucher Is Nothing OrElse Not String.Equals(voucher.Vendor, check.Payee, StringComparison.OrdinalIgnoreCase) Then Continue For
            voucher.PayAmount -= line.Amount
            voucher.DueAmount = Due(voucher)
            voucher.Pay = False
            AddToVendor(voucher.Vendor, line.Amount)
        Next
    End Sub

    ''' <summary>Stores a new check under the next CheckID.</summary>
    Private Sub WriteCheck(ByVal check As CheckItem)
        check.CheckID = Store.All(Of CheckItem)().Select(Function(c) c.CheckID).DefaultIfEmpty(0).Max() + 1
        If check.CheckDetailList Is Nothing Then check.CheckDetailList = New CheckDetailItem() {}
        Store.Add(check)
    End Sub

#End Region

#Region "Paying bills"
    Public Function GetBillPaymentDetailsList(ByVal vendor As String) As BillPaymentDetailItem()
        Return OpenVouchers(vendor).Select(Function(v) New BillPaymentDetailItem With {
            .Id = v.Reference, .ItemDate = v.VoucherDate, .ItemType = "Bill", .Ref = v.Reference, .Amount = Due(v), .AmountToPay = Due(v)}).ToArray()
    End Function

    ''' <summary>Pays the ticked vouchers with the check, if any is ticked.</summary>
    Public Sub BillPaymentSubmit(ByVal bill As CheckItem, ByVal billDetail As BillPaymentDetailItem())
        Dim paying As New List(Of KeyValuePair(Of VoucherItem, Double))
        For Each line As BillPaymentDetailItem In If(billDetail, New BillPaymentDetailItem() {})
            Dim voucher As VoucherItem = Store.Find(Of VoucherItem)(line.Id)
            If line.Checked AndAlso line.AmountToPay > 0 AndAlso voucher IsNot Nothing Then paying.Add(New KeyValuePair(Of VoucherItem, Double)(voucher, line.AmountToPay))
        Next
        PayVouchers(bill, paying)
    End Sub

    ''' <summary>Each vendor with open vouchers, and what is due to it.</summary>
    Public Function GetPayMultipleVendorDetailsList() As PayMultipleVendorDetailItem()
        Dim result As New List(Of PayMultipleVendorDetailItem)
        For Each vendor As VendorItem In Store.All(Of VendorItem)()
            Dim owed As Double = OpenVouchers(vendor.Vendor).Sum(Function(v) Due(v))
            If owed > 0.005 Then result.Add(New PayMultipleVendorDetailItem With {.Vendor = vendor.Vendor, .Amount = owed, .AmountToPay = owed})
        Next
        Return result.ToArray()
    End Function

    ''' <summary>One check to each ticked vendor, paying its open vouchers oldest first.</summary>
    Public Sub PayMultipleVendorSubmit(ByVal account As String, ByVal payDate As Date, ByVal payList As PayMultipleVendorDetailItem())
        For Each line As PayMultipleVendorDetailItem In If(payList, New PayMultipleVendorDetailItem() {})
            If Not line.Checked OrElse line.AmountToPay <= 0 Then Continue For
            Dim left As Double = line.AmountToPay
            Dim paying As New List(Of KeyValuePair(Of VoucherItem, Double))
            For Each voucher As VoucherItem In OpenVouchers(line.Vendor)
                If left <= 0.005 Then Exit For
                paying.Add(New KeyValuePair(Of VoucherItem, Double)(voucher, Math.Min(left, Due(voucher))))
                left -= Math.Min(left, Due(voucher))
            Next
            Dim vendor As VendorItem = Store.Find(Of VendorItem)(line.Vendor)
            PayVouchers(New CheckItem With {.CheckNo = Store.NextNumber("CHECK"), .Payee = line.Vendor, .Account = account, .CheckDate = payDate,
                                            .Address = If(vendor Is Nothing, Nothing, vendor.Address1)}, paying)
        Next
    End Sub

    ''' <summary>Writes the check for the vouchers and amounts against Accounts Payable, and its bill payment; nothing when there is nothing to pay.</summary>
    Private Sub PayVouchers(ByVal check As CheckItem, ByVal paying As List(Of KeyValuePair(Of VoucherItem, Double)))
        If paying.Count = 0 Then Return
        check.Amount = paying.Sum(Function(p) p.Value)
        check.DebitAccount = AccountOfType("Accounts Payable")
        check.CheckDetailList = paying.Select(Function(p) New CheckDetailItem With {
            .InvDate = p.Key.VoucherDate, .InvRef = p.Key.Reference, .InvOrigAmount = p.Key.Amount, .Amount = p.Value, .BillID = p.Key.Reference}).ToArray()
        WriteCheck(check)
        For Each p As KeyValuePair(Of VoucherItem, Double) In paying
            p.Key.PayAmount += p.Value
            p.Key.DueAmount = Due(p.Key)
            p.Key.Pay = p.Key.DueAmount <= 0.005
            p.Key.CheckID = check.CheckID
            AddToVendor(p.Key.Vendor, -p.Value)
        Next
        ' The screens open a bill payment as its check by the check's ID (APBillPaymentsForm, find
        ' transaction), so that is what its CheckNo holds.
        Store.Add(New BillPaymentItem With {.Reference = Store.NextNumber("BP"), .Account = check.Account, .Vendor = check.Payee,
                  .BillPaymentDate = check.CheckDate, .CheckNo = check.CheckID.ToString(), .Amount = check.Amount, .Memo = check.Memo})
    End Sub
#End Region

#Region "Paying employees"
    ''' <summary>The employee's unpaid commissions: its rate on the subtotal of each posted invoice of the customers it is the rep of.</summary>
    Public Function GetPayEmployeeDetailsList(ByVal employee As String) As PayEmployeeDetailItem()
        Dim person As EmployeeItem = Store.Find(Of EmployeeItem)(employee)
        If person Is Nothing OrElse Not person.Commission Then Return New PayEmployeeDetailItem() {}
        Dim customers As List(Of String) = Store.All(Of CustomerItem)().Where(Function(c) String.Equals(c.Rep, person.Name, StringComparison.OrdinalIgnoreCase)).Select(Function(c) c.Customer).ToList()
        Dim result As New List(Of PayEmployeeDetailItem)
        For Each invoice As InvoiceItem In Store.All(Of InvoiceItem)().Where(Function(i) i.Posted AndAlso customers.Contains(i.Customer, StringComparer.OrdinalIgnoreCase) AndAlso Not paidCommissions.ContainsKey(i.InvoiceNo))
            If Not commissionInvoices.Contains(invoice.InvoiceNo) Then commissionInvoices.Add(invoice.InvoiceNo)
            result.Add(New PayEmployeeDetailItem With {.Id = commissionInvoices.IndexOf(invoice.InvoiceNo) + 1, .PayDate = invoice.InvoiceDate,
                       .Amount = Math.Round(invoice.Subtotal * person.CommissionRate / 100, 2)})
        Next
        Return result.ToArray()
    End Function

    ''' <summary>Pays the ticked commissions with one check to the employee, against the employee's account.</summary>
    Public Sub PayEmployeeSubmit(ByVal account As String, ByVal employee As String, ByVal totalAmount As Double, ByVal checkNo As String, ByVal payDate As Date, ByVal payList As PayEmployeeDetailItem())
        Dim paying As PayEmployeeDetailItem() = If(payList, New PayEmployeeDetailItem() {}).Where(Function(p) p.Checked AndAlso p.Id > 0 AndAlso p.Id <= commissionInvoices.Count).ToArray()
        If paying.Length = 0 Then Return
        Dim person As EmployeeItem = Store.Find(Of EmployeeItem)(employee)
        Dim check As New CheckItem With {.CheckNo = checkNo, .Payee = employee, .Account = account, .CheckDate = payDate, .Amount = paying.Sum(Function(p) p.Amount),
            .Address = If(person Is Nothing, Nothing, person.Address1), .DebitAccount = If(person Is Nothing, Nothing, person.Account),
            .CheckDetailList = paying.Select(Function(p) New CheckDetailItem With {.InvDate = p.PayDate, .InvRef = commissionInvoices(p.Id - 1), .InvOrigAmount = p.Amount, .Amount = p.Amount}).ToArray()}
        WriteCheck(check)
        For Each p As PayEmployeeDetailItem In paying
            paidCommissions(commissionInvoices(p.Id - 1)) = check.CheckID
        Next
    End Sub
#End Region

End Class
