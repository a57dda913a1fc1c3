' The one short example: records two payments and a customer's bill the way the program's forms do, and lists what it reads back.
Module Program

    Sub Main()
        Dim payments As New PaymentTableAdapter()
        ' Arguments go payment ID, invoice, total, received, due, date; the due amount is passed
        ' in, not computed (500 - 300 = 200 here).
        payments.Insert("PAY-1", "INV-1", 500, 300, 200, "2026-12-15")
        payments.Insert("PAY-2", "INV-2", 800, 800, 0, "2026-12-15")
        For Each payment In payments.GetData()
            Console.WriteLine("Payment {0}: invoice {1}, total {2}, received {3}, due {4}, on {5}",
                              payment.PaymentID, payment.InvoiceNo, payment.TotalAmt, payment.AmtReceived, payment.DueAmt, payment.ReceivedDate)
        Next

        Using db As New SI_DBEntities()
            Dim buyer = Customer.CreateCustomer("CUST-1")
            buyer.B_Name = "Asha Rao"
            Dim bill = BillInfo.CreateBillInfo("INV-1")
            bill.BillingDate = "2026-12-15"
            bill.GrandTotal = 500
            ' Linking the bill to the buyer lets AddToCustomers put both into the context, so one
            ' SaveChanges stores the customer and its bill.
            bill.Customer = buyer
            db.AddToCustomers(buyer)
            db.SaveChanges()
        End Using
        ' A fresh context, so the customer and bill printed below are read back from the database,
        ' not taken from the objects built above.
        Using db As New SI_DBEntities()
            Dim buyer = db.Customers.First(Function(c) c.CustomerNo = "CUST-1")
            For Each bill In buyer.BillInfoes
                Console.WriteLine("Customer {0} ({1}): bill {2} of {3}, total {4}", buyer.CustomerNo, buyer.B_Name, bill.InvoiceNo, bill.BillingDate, bill.GrandTotal)
            Next
        End Using
    End Sub
End Module
