''' <summary>
''' Checks five typed DataSets the same way, each entirely in memory. Two rows are added: the first
''' is found by its primary key and its columns compared, and the second is found again as the same
''' object. One column of the second row is then set to null, a duplicate key is refused, and the
''' whole set is written to XML and read back into a new instance by RoundTrip. After the round trip
''' the null column must still be null and a value of the first row must be unchanged. Each test
''' works on its own DataSet, so none depends on another's rows.
''' </summary>
Public Class DataSetTests

    ''' <summary>
    ''' Writes only the data, not the schema (WriteXml's default mode), and reads it into a new
    ''' instance of the same typed class, whose own schema gives the columns back their types; a
    ''' null column is left out of the XML and so comes back null.
    ''' </summary>
    Private Shared Function RoundTrip(Of T As {DataSet, New})(ByVal ds As T) As T
        Dim xml As New StringWriter()
        ds.WriteXml(xml)
        Dim copy As New T()
        copy.ReadXml(New StringReader(xml.ToString()))
        Return copy
    End Function

    <Fact>
    Public Sub PaymentRowsAreFoundNulledRejectedAndRoundTripped()
        Dim ds As New Payment_DBDataSet()
        ds.Payment.AddPaymentRow("P1", "INV1", 100, 60, 40, "2026-12-01")
        Dim second = ds.Payment.AddPaymentRow("P2", "INV2", 200, 200, 0, "2026-12-02")
        Dim found = ds.Payment.FindByPaymentID("P1")
        ' Numbers go through CStr so both arrays hold strings; for example, TotalAmt 100 becomes
        ' "100".
        Assert.Equal({"INV1", "100", "60", "40", "2026-12-01"}, {found.InvoiceNo, CStr(found.TotalAmt), CStr(found.AmtReceived), CStr(found.DueAmt), found.ReceivedDate})
        ' Find returns the very row object that AddPaymentRow gave back, not a copy.
        Assert.Same(second, ds.Payment.FindByPaymentID("P2"))
        second.SetDueAmtNull()
        Assert.True(second.IsDueAmtNull())
        ' The property is read inside a lambda so Assert.Throws can catch the
        ' StrongTypingException that a typed row's getter raises for a null column; the Is...Null
        ' methods are the way to test for null first.
        Assert.Throws(Of StrongTypingException)(Function() second.DueAmt)
        ' P1 is taken, so the primary key constraint refuses the row at once and the table stays
        ' at two rows, which the copy's count confirms.
        Assert.Throws(Of ConstraintException)(Sub() ds.Payment.AddPaymentRow("P1", "X", 1, 1, 0, "d"))
        Dim copy = RoundTrip(ds)
        Assert.Equal(2, copy.Payment.Count)
        Assert.Equal("INV2", copy.Payment.FindByPaymentID("P2").InvoiceNo)
        Assert.True(copy.Payment.FindByPaymentID("P2").IsDueAmtNull())
        ' 40 is the DueAmt given when P1 was added, unchanged by the XML trip.
        Assert.Equal(40, copy.Payment.FindByPaymentID("P1").DueAmt)
    End Sub

    <Fact>
    Public Sub RegistrationRowsAreFoundNulledRejectedAndRoundTripped()
        Dim ds As New Registration_DBDataSet()
        ds.Registration.AddRegistrationRow("ann", "secret", "Ann", "555-1")
        Dim second = ds.Registration.AddRegistrationRow("bob", "pw", "Bob", "555-2")
        Dim found = ds.Registration.FindByUsername("ann")
        Assert.Equal({"secret", "Ann", "555-1"}, {found.Password, found.Name, found.ContactNo})
        Assert.Same(second, ds.Registration.FindByUsername("bob"))
        second.SetContactNoNull()
        Assert.True(second.IsContactNoNull())
        Assert.Throws(Of StrongTypingException)(Function() second.ContactNo)
        Assert.Throws(Of ConstraintException)(Sub() ds.Registration.AddRegistrationRow("ann", "x", "x", "x"))
        Dim copy = RoundTrip(ds)
        Assert.Equal(2, copy.Registration.Count)
        Assert.Equal("Bob", copy.Registration.FindByUsername("bob").Name)
        Assert.True(copy.Registration.FindByUsername("bob").IsContactNoNull())
        Assert.Equal("555-1", copy.Registration.FindByUsername("ann").ContactNo)
    End Sub

    <Fact>
    Public Sub PurchaseRowsAreFoundNulledRejectedAndRoundTripped()
        Dim ds As New Purchase_DBDataSet()
        ds.Purchase.AddPurchaseRow("PC1", "Rice", 10, 45, "2026-12-01")
        Dim second = ds.Purchase.AddPurchaseRow("PC2", "Salt", 5, 12, "2026-12-02")
        Dim found = ds.Purchase.FindByProductCode("PC1")
        Assert.Equal({"Rice", "10", "45", "2026-12-01"}, {found.ProductName, CStr(found.Qty), CStr(found.Price), found.PurchaseDate})
        Assert.Same(second, ds.Purchase.FindByProductCode("PC2"))
        second.SetPriceNull()
        Assert.True(second.IsPriceNull())
        Assert.Throws(Of StrongTypingException)(Function() second.Price)
        ' As in the other tests, the duplicate ProductCode alone causes the failure, whatever the
        ' other values are.
        Assert.Throws(Of ConstraintException)(Sub() ds.Purchase.AddPurchaseRow("PC1", "x", 1, 1, "d"))
        Dim copy = RoundTrip(ds)
        Assert.Equal(2, copy.Purchase.Count)
        Assert.Equal("Salt", copy.Purchase.FindByProductCode("PC2").ProductName)
        Assert.True(copy.Purchase.FindByProductCode("PC2").IsPriceNull())
        Assert.Equal(45, copy.Purchase.FindByProductCode("PC1").Price)
    End Sub

    <Fact>
    Public Sub OrderInfoRowsAreFoundNulledRejectedAndRoundTripped()
        Dim ds As New OrderInfo_DBDataSet()
        ds.OrderInfo.AddOrderInfoRow("O1", "2026-12-01", "Paid", "C1", "Carl", 300)
        Dim second = ds.OrderInfo.AddOrderInfoRow("O2", "2026-12-02", "Open", "C2", "Dina", 150)
        Dim found = ds.OrderInfo.FindByOrderNo("O1")
        Assert.Equal({"2026-12-01", "Paid", "C1", "Carl", "300"}, {found.OrderDate, found.OrderStatus, found.CustomerNo, found.CustomerName, CStr(found.Total)})
        Assert.Same(second, ds.OrderInfo.FindByOrderNo("O2"))
        second.SetTotalNull()
        Assert.True(second.IsTotalNull())
        Assert.Throws(Of StrongTypingException)(Function() second.Total)
        Assert.Throws(Of ConstraintException)(Sub() ds.OrderInfo.AddOrderInfoRow("O1", "d", "s", "c", "n", 1))
        Dim copy = RoundTrip(ds)
        Assert.Equal(2, copy.OrderInfo.Count)
        Assert.Equal("Dina", copy.OrderInfo.FindByOrderNo("O2").CustomerName)
        Assert.True(copy.OrderInfo.FindByOrderNo("O2").IsTotalNull())
        Assert.Equal(300, copy.OrderInfo.FindByOrderNo("O1").Total)
    End Sub

    <Fact>
    Public Sub VendorRowsAreFoundNulledRejectedAndRoundTripped()
        Dim ds As New Vendor_DBDataSet()
        ds.Vendor.AddVendorRow("V1", "Acme", "1 Road", "Mill", "Pune", "MH", "411001", "020-1", "a@acme", "98-1", "020-2", "bulk")
        Dim second = ds.Vendor.AddVendorRow("V2", "Best", "2 Lane", "Park", "Goa", "GA", "403001", "083-1", "b@best", "98-2", "083-2", "none")
        Dim v = ds.Vendor.FindByVendorID("V1")
        Assert.Equal({"Acme", "1 Road", "Mill", "Pune", "MH", "411001", "020-1", "a@acme", "98-1", "020-2", "bulk"},
                     {v.Name, v.Address, v.Landmark, v.City, v.State, v.ZipCode, v.Phone, v.Email, v.MobileNo, v.FaxNo, v.Notes})
        Assert.Same(second, ds.Vendor.FindByVendorID("V2"))
        second.SetEmailNull()
        Assert.True(second.IsEmailNull())
        Assert.Throws(Of StrongTypingException)(Function() second.Email)
        ' Empty strings in the other columns are accepted; only the repeated VendorID V1 is
        ' refused.
        Assert.Throws(Of ConstraintException)(Sub() ds.Vendor.AddVendorRow("V1", "", "", "", "", "", "", "", "", "", "", ""))
        Dim copy = RoundTrip(ds)
        Assert.Equal(2, copy.Vendor.Count)
        Assert.Equal("Goa", copy.Vendor.FindByVendorID("V2").City)
        Assert.True(copy.Vendor.FindByVendorID("V2").IsEmailNull())
        Assert.Equal("bulk", copy.Vendor.FindByVendorID("V1").Notes)
    End Sub
End Class
