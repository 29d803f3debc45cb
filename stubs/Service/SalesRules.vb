' Stand-in for the accounting web service: the sales and receivables rules. An order moves on as
' its Picked, Shipped, Billed and Invoiced flags are set; posting an invoice or a credit moves the
' customer's balance and puts it in the books (LedgerRules' LinesOf); a customer payment pays the
' invoices its ticked lines name.

Partial Public Class Operations

#Region "Orders as they move on"
    ''' <summary>A new order is not yet invoiced: GetInvoiceShippedOrdersList sets Invoiced when it makes the invoice.</summary>
    Public Sub NewOrder(ByVal orderItem As OrderItem)
        orderItem.Invoiced = False
        Store.Add(orderItem)
    End Sub

    Private Function OrdersWhere(ByVal rule As Func(Of OrderItem, Boolean)) As OrderItem()
        Return Store.All(Of OrderItem)().Where(rule).ToArray()
    End Function

    Public Function GetOrdersByCustomer(ByVal customer As String) As OrderItem()
        Return OrdersWhere(Function(o) String.Equals(o.Customer, customer, StringComparison.OrdinalIgnoreCase))
    End Function

    ''' <summary>The orders not yet picked.</summary>
    Public Function GetPickOrdersList() As PickOrderItem()
        Return OrdersWhere(Function(o) Not o.Picked).Select(Function(o) New PickOrderItem With {
            .OrdeNo = o.OrderNo, .OrderDate = o.OrderDate, .Customer = o.Customer, .Total = o.Total}).ToArray()
    End Function

    Public Sub SavePickOrder(ByVal pickOrderNo As String)
        Store.Stored(Of OrderItem)(pickOrderNo).Picked = True
    End Sub

    ''' <summary>The orders picked and not yet shipped.</summary>
    Public Function GetShipOrdersList() As ShipOrderItem()
        Return OrdersWhere(Function(o) o.Picked AndAlso Not o.Shipped).Select(Function(o) New ShipOrderItem With {
            .OrdeNo = o.OrderNo, .OrderDate = o.OrderDate, .TrackingNumber = o.TrackingNumber, .Total = o.Total}).ToArray()
    End Function

    Public Sub SaveShipOrder(ByVal shipOrderNo As String, ByVal trackingNumber As String)
        Dim order As OrderItem = Store.Stored(Of OrderItem)(shipOrderNo)
        order.Shipped = True
        order.TrackingNumber = trackingNumber
    End Sub

    ''' <summary>The orders not yet billed, with the card to charge.</summary>
    Public Function GetBillOrdersList() As BillOrderItem()
        Return OrdersWhere(Function(o) Not o.Billed).Select(Function(o) New BillOrderItem With {
            .OrdeNo = o.OrderNo, .Total = o.Total, .CCNumber = o.CCNumber, .Exp = o.CCExpDate,
            .Zip = If(Store.Find(Of CustomerItem)(o.Customer), New CustomerItem).Zip, .AppNumber = o.ApprovalNumber}).ToArray()
    End Function

    Public Sub SaveBillOrder(ByVal billOrderNo As String, ByVal appNumber As String)
        Dim order As OrderItem = Store.Stored(Of OrderItem)(billOrderNo)
        order.Billed = True
        order.ApprovalNumber = appNumber
    End Sub

    Public Function GetBilledNotShippedOrdersList() As OrderItem()
        Return OrdersWhere(Function(o) o.Billed AndAlso Not o.Shipped)
    End Function

    Public Function GetShippedNotInvoicedOrdersList() As OrderItem()
        Return OrdersWhere(Function(o) o.Shipped AndAlso Not o.Invoiced)
    End Function

    ''' <summary>Invoices every shipped order not yet invoiced, and returns the orders it invoiced.</summary>
    Public Function GetInvoiceShippedOrdersList() As OrderItem()
        Dim orders As OrderItem() = GetShippedNotInvoicedOrdersList()
        For Each o As OrderItem In orders
            Dim number As String = Store.NextNumber("INV")
            Store.Add(New InvoiceItem With {
                .InvoiceNo = number, .InvoiceDate = Date.Now, .Customer = o.Customer, .ShipToID = o.ShipToID,
                .InvoiceClass = o.OrderClass, .Memo = o.Memo, .Term = o.Term, .DueDate = CStr(o.DueDate), .ShipVia = o.ShipVia,
                .ShipDate = o.ShipDate, .POID = o.POID, .CustomerMessage = o.CustomerMessage, .TrackingNumber = o.TrackingNumber,
                .Handling = o.Handling, .Freight = o.Freight, .Discount = o.Discount, .SalesTax = o.SalesTax, .Tax = o.Tax,
                .TaxTotal = o.TaxTotal, .Total = o.Total, .TotalWeight = o.TotalWeight, .ShippingCharge = o.ShippingCharge,
                .Subtotal = o.Subtotal,
                .InvoiceDetailList = If(o.OrderDetailList, {}).Select(Function(d) New InvoiceDetailItem With {
                    .InvoiceNo = number, .No = d.No, .Item = d.Item, .Description = d.Description, .Quantity = d.Quantity,
                    .Rate = d.Rate, .Amount = d.Amount, .ItemWeight = d.ItemWeight, .Shipped = True,
                    .ShippedDate = d.ShipDate, .TrackingNumber = o.TrackingNumber}).ToArray()})
            o.Invoiced = True
        Next
        Return orders
    End Function

    ''' <summary>The billed orders, with their card approval numbers.</summary>
    Public Function GetBillingReportOrdersList() As OrderItem()
        Return OrdersWhere(Function(o) o.Billed)
    End Function

    ''' <summary>The orders marked backordered and not yet shipped.</summary>
    Public Function GetBackordersList() As OrderItem()
        Return OrdersWhere(Function(o) o.Backordered AndAlso Not o.Shipped)
    End Function
#End Region

#Region "Posting"
    Private Sub AddToCustomer(ByVal customer As String, ByVal amount As Double)
        Dim item As CustomerItem = Store.Find(Of CustomerItem)(customer)
        If item IsNot Nothing Then item.Balance += amount
    End Sub

    ''' <summary>Posts the invoice: the customer then owes its total, and the items sold leave the stock.</summary>
    Public Sub PostInvoice(ByVal id As String)
        Dim invoice As InvoiceItem = Post(Of InvoiceItem)(id)
        If invoice Is Nothing Then Return
        AddToCustomer(invoice.Customer, invoice.Total)
        For Each line As InvoiceDetailItem In Lines(invoice.InvoiceDetailList)
            Dim item As ItemItem = Store.Find(Of ItemItem)(line.Item)
            If item IsNot Nothing Then item.QuantityOnHand -= CInt(line.Quantity)
        Next
    End Sub

    ''' <summary>Posts the credit: the customer then owes its total less.</summary>
    Public Sub PostCredit(ByVal id As String)
        Dim credit As CreditItem = Post(Of CreditItem)(id)
        If credit Is Nothing Then Return
        AddToCustomer(credit.Customer, -credit.Total)
    End Sub
#End Region

#Region "Customer payments"
    ''' <summary>The customer's posted invoices not paid in full, each as a payment line of what is left to pay.</summary>
    Public Function GetCustomerPaymentInvoicesList(ByVal customer As String) As PaymentDetailItem()
        Return Store.All(Of InvoiceItem)().Where(Function(i) i.Posted AndAlso Not i.Paid AndAlso String.Equals(i.Customer, customer, StringComparison.OrdinalIgnoreCase)).
            Select(Function(i) New PaymentDetailItem With {.FID = i.InvoiceNo, .FDate = i.InvoiceDate.ToShortDateString(),
                .ToPay = i.Total - i.PaymentAmount, .TextboxAmount = i.Total - i.PaymentAmount}).ToArray()
    End Function

    ''' <summary>Pays (sign 1) or takes back (sign -1) the ticked lines of a payment.</summary>
    Private Sub ApplyPayment(ByVal payment As PaymentItem, ByVal sign As Integer)
        Dim applied As Double = 0
        For Each line As PaymentDetailItem In If(payment.PaymentDetailList, {}).Where(Function(l) l.Checked)
            Dim invoice As InvoiceItem = Store.Find(Of InvoiceItem)(line.FID)
            If invoice Is Nothing Then Continue For
            invoice.PaymentAmount += sign * line.TextboxAmount
            invoice.Paid = invoice.PaymentAmount >= invoice.Total - 0.005
            applied += line.TextboxAmount
        Next
        AddToCustomer(payment.Customer, -sign * applied)
        payment.PaymentAmount = applied
        payment.TotalApplied = applied
        payment.TotalToApply = applied
    End Sub

    Public Sub NewPayment(ByVal paymentItem As PaymentItem)
        Store.Add(paymentItem)
        ApplyPayment(paymentItem, 1)
    End Sub

    Public Sub SetPayment(ByVal paymentItem As PaymentItem)
        Dim stored As PaymentItem = Store.Find(Of PaymentItem)(paymentItem.Reference)
        If stored IsNot Nothing Then ApplyPayment(stored, -1)
        Store.Replace(paymentItem)
        ApplyPayment(paymentItem, 1)
    End Sub

    Public Function RemovePayment(ByVal paymentName As String) As Object
        Dim stored As PaymentItem = Store.Find(Of PaymentItem)(paymentName)
        If stored Is Nothing Then Return False
        ApplyPayment(stored, -1)
        Store.Remove(stored)
        Return True
    End Function
#End Region

End Class
