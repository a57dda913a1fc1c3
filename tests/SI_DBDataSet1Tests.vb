''' <summary>
''' Checks the typed dataset SI_DBDataSet1. NewStore builds one small linked store, and each test
''' takes a fresh one, so no test sees another's changes. The first test walks the links between
''' customers, bills, orders, products, stock and sold items. It does this on that store and on a
''' copy written to XML and read back, then checks the row-changed event. The second test checks
''' that nulled columns throw on typed reads and that duplicate keys raise ConstraintException.
''' </summary>
Public Class SI_DBDataSet1Tests

    ''' <summary>
    ''' Builds customer C1 with two bills and one order, and product P1 with a stock row, an
    ''' ordered-product row and a sold-item row; passing parent row objects to the Add methods is
    ''' what links each child to its parent.
    ''' </summary>
    Private Shared Function NewStore() As SI_DBDataSet1
        Dim ds As New SI_DBDataSet1()
        Dim customer = ds.Customer.AddCustomerRow("Ann", "1 Road", "Mill", "Pune", "MH", "411001", "Ann", "1 Road", "Mill", "Pune", "MH", "411001", "C1", "020-1", "ann@mail", "98-1", "020-2", "")
        ds.BillInfo.AddBillInfoRow("B1", "2026-12-01", customer, "Ann", 100, 5.0, 5, 105, 105, 0)
        ds.BillInfo.AddBillInfoRow("B2", "2026-12-02", customer, "Ann", 200, 5.0, 10, 210, 110, 100)
        ds.OrderInfo.AddOrderInfoRow("O1", "2026-12-03", "Open", customer, "Ann", 300, 12.5, 37, 337)
        Dim product = ds.Product.AddProductRow("P1", "Rice", "Grain", "1kg", 45.5)
        ds.Stock.AddStockRow("S1", product, "Rice", "Grain", "1kg", "2026-12-01", 2, 10, 30)
        ' Only the product is passed as a row here; the order is given as the plain string O1.
        ds.OrderedProduct.AddOrderedProductRow("O1", product, "Rice", "1kg", 45.5, 1, 10, 455)
        ' B1 must already exist, since the sold row's bill parent is looked up by invoice number.
        ds.ProductSold.AddProductSoldRow(ds.BillInfo.FindByInvoiceNo("B1"), product, "Rice", "1kg", 45.5, 1, 2, 91)
        Return ds
    End Function

    <Fact>
    Public Sub RowsAreJoinedAlongEachRelationAndSurviveXml()
        Dim ds = NewStore()
        Dim xml As New StringWriter()
        ds.WriteXml(xml)
        Dim copy As New SI_DBDataSet1()
        ' Reading into a brand-new dataset means the loop can only pass if keys and relations were
        ' carried through the XML.
        copy.ReadXml(New StringReader(xml.ToString()))

        ' The same assertions run on the original and on the copy.
        For Each store In {ds, copy}
            Dim customer = store.Customer.FindByCustomerNo("C1")
            ' Sorted before comparing so the check does not depend on the order GetBillInfoRows
            ' returns.
            Assert.Equal({"B1", "B2"}, customer.GetBillInfoRows().Select(Function(b) b.InvoiceNo).OrderBy(Function(n) n).ToArray())
            Dim order = store.OrderInfo.FindByOrderNo("O1")
            Assert.Same(order, customer.GetOrderInfoRows().Single())
            Assert.Same(customer, order.CustomerRow)
            ' Numbers are turned into strings so all fields fit one array, and 12.5 must come back
            ' unrounded.
            Assert.Equal({"C1", "Ann", "300", "12.5", "37", "337"}, {order.CustomerNo, order.CustomerName, CStr(order.SubTotal), CStr(order.TaxPercentage), CStr(order.TaxAmount), CStr(order.TotalAmount)})
            Assert.Same(customer, store.BillInfo.FindByInvoiceNo("B2").CustomerRow)
            Dim product = store.Product.FindByProductCode("P1")
            Assert.Equal({"Rice", "Grain", "1kg", "45.5"}, {product.ProductName, product.Category, product.Weight, CStr(product.Price)})
            Assert.Same(product, product.GetStockRows().Single().ProductRow)
            Assert.Same(store.Stock.FindByStockID("S1"), product.GetStockRows().Single())
            Assert.Same(product, product.GetOrderedProductRows().Single().ProductRow)
            Dim sold = product.GetProductSoldRows().Single()
            Assert.Same(product, sold.ProductRow)
            Assert.Same(store.BillInfo.FindByInvoiceNo("B1"), sold.BillInfoRow)
            Assert.Same(sold, sold.BillInfoRow.GetProductSoldRows().Single())
        Next

        ' The handler is attached to the original store only and keeps the last event it saw.
        Dim seen As SI_DBDataSet1.OrderInfoRowChangeEvent = Nothing
        AddHandler ds.OrderInfo.OrderInfoRowChanged, Sub(sender, e) seen = e
        ' Nothing as the customer row adds an order with no parent, which leaves CustomerNo null.
        Dim second = ds.OrderInfo.AddOrderInfoRow("O2", "2026-12-04", "Paid", Nothing, "Walk-in", 10, 0.0, 0, 10)
        Assert.Same(second, seen.Row)
        Assert.Equal(DataRowAction.Add, seen.Action)
        Assert.True(second.IsCustomerNoNull())
    End Sub

    <Fact>
    Public Sub NullReadsAndDuplicateKeysAreRejected()
        Dim ds = NewStore()
        Dim order = ds.OrderInfo.FindByOrderNo("O1")
        order.SetTaxPercentageNull()
        Assert.True(order.IsTaxPercentageNull())
        ' The null check reports true, but the typed getter refuses to return a value and throws
        ' StrongTypingException.
        Assert.Throws(Of StrongTypingException)(Function() order.TaxPercentage)
        Dim vendor = ds.Vendor.AddVendorRow("V1", "Agro", "2 Lane", "Dock", "Pune", "MH", "411002", "020-3", "agro@mail", "98-2", "020-4", "bulk")
        vendor.SetEmailNull()
        vendor.SetNotesNull()
        ' Only the two nulled columns report null; mobile and fax keep the values given at add
        ' time.
        Assert.Equal({True, False, False, True}, {vendor.IsEmailNull(), vendor.IsMobileNoNull(), vendor.IsFaxNoNull(), vendor.IsNotesNull()})
        Assert.Throws(Of StrongTypingException)(Function() vendor.Notes)
        ' AddProductRow accepts this second P1 row; the clash only surfaces as ConstraintException
        ' when EnforceConstraints is set to True.
        ds.Product.AddProductRow("P1", "Salt", "Spice", "1kg", 12.0)
        Assert.Throws(Of ConstraintException)(Sub() ds.EnforceConstraints = True)
        ' With enforcement on from the start, the repeated key O1 is refused at the second add
        ' itself; the other values play no part.
        Dim checkedStore As New SI_DBDataSet1() With {.EnforceConstraints = True}
        checkedStore.OrderInfo.AddOrderInfoRow("O1", "d", "s", Nothing, "n", 1, 1.0, 1, 1)
        Assert.Throws(Of ConstraintException)(Function() checkedStore.OrderInfo.AddOrderInfoRow("O1", "d", "s", Nothing, "n", 1, 1.0, 1, 1))
    End Sub
End Class
