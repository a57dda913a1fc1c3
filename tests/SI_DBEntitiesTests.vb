''' <summary>
''' Exercises the SI_DBEntities object context against its database. Each test writes entities in
''' one Using block and reads them back in a fresh context, so the checks see what was stored rather
''' than objects still tracked in memory. Saves are also checked through the count SaveChanges
''' returns. The tests cover linking bills and orders to a customer, an update and a delete, and one
''' insert in each of the other entity sets. They also cover refusal of a duplicate key and LINQ
''' queries using Count, Sum, Any, Include and string functions.
''' </summary>
Public Class SI_DBEntitiesTests

    <Fact>
    Public Sub CustomersWithBillsAndOrdersAreSavedReadChangedAndDeleted()
        Using db As New SI_DBEntities()
            ' CreateCustomer takes only the key; other properties are set afterwards.
            Dim stored = Customer.CreateCustomer("EC1")
            stored.B_Name = "Ann"
            stored.Phone = "020-1"
            db.AddToCustomers(stored)
            Dim first = BillInfo.CreateBillInfo("EB1")
            first.subTotal = 100
            first.TaxPercentage = 12.5
            ' Setting the navigation property links the bill to the customer, and the read-back
            ' check that CustomerNo is EC1 relies on that link.
            first.Customer = stored
            db.AddToBillInfoes(first)
            Dim second = BillInfo.CreateBillInfo("EB2")
            second.GrandTotal = 210
            second.Customer = stored
            db.AddToBillInfoes(second)
            Dim order = OrderInfo.CreateOrderInfo("EO1")
            order.OrderStatus = "Open"
            order.TotalAmount = 337
            order.Customer = stored
            db.AddToOrderInfoes(order)
            ' Four entities are written: the customer, two bills and one order.
            Assert.Equal(4, db.SaveChanges())
        End Using

        ' The filter value is held in a local that the query lambda captures.
        Dim phone = "020-1"
        Using db As New SI_DBEntities()
            ' A new context tracks nothing yet, so this customer and its bills and order are read
            ' from the database.
            Dim stored = db.Customers.Where(Function(c) c.Phone = phone).First()
            Assert.Equal({"EC1", "Ann"}, {stored.CustomerNo, stored.B_Name})
            Assert.Equal({"EB1", "EB2"}, stored.BillInfoes.Select(Function(b) b.InvoiceNo).OrderBy(Function(n) n).ToArray())
            Dim bill = stored.BillInfoes.Single(Function(b) b.InvoiceNo = "EB1")
            Assert.Equal(100, bill.subTotal)
            Assert.Equal(12.5, bill.TaxPercentage)
            Assert.Equal("EC1", bill.CustomerNo)
            Dim order = stored.OrderInfoes.Single()
            Assert.Equal({"EO1", "Open", "337"}, {order.OrderNo, order.OrderStatus, CStr(order.TotalAmount)})
            Assert.Same(stored, order.Customer)
            ' One modified customer plus one deleted bill is why the following SaveChanges must
            ' report 2.
            stored.Phone = "020-9"
            db.DeleteObject(db.BillInfoes.First(Function(b) b.InvoiceNo = "EB2"))
            Assert.Equal(2, db.SaveChanges())
        End Using

        Using db As New SI_DBEntities()
            ' ToList runs the query in the database; Single then checks in memory that exactly one
            ' EB bill is left.
            Dim bill = db.BillInfoes.Where(Function(b) b.InvoiceNo.StartsWith("EB")).ToList().Single()
            ' Reaching the phone through the bill shows that the update from the previous context
            ' was stored, and the next line shows that the delete was stored too.
            Assert.Equal("020-9", bill.Customer.Phone)
            Assert.Equal({"EB1"}, db.Customers.First(Function(c) c.CustomerNo = "EC1").BillInfoes.Select(Function(b) b.InvoiceNo).ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub EveryOtherSetSavesAndReadsBack()
        Using db As New SI_DBEntities()
            Dim newVendor = Vendor.CreateVendor("EV1")
            newVendor.City = "Pune"
            db.AddToVendors(newVendor)
            Dim newProduct = Product.CreateProduct("EP1")
            newProduct.Price = 45.5
            db.AddToProducts(newProduct)
            Dim newStock = Stock.CreateStock("ES1")
            ' The stock is tied to its product by setting ProductCode directly rather than through
            ' a navigation property.
            newStock.ProductCode = "EP1"
            newStock.Cartons = 3
            db.AddToStocks(newStock)
            Dim newRegistration = Registration.CreateRegistration("eve")
            newRegistration.ContactNo = "555-1"
            db.AddToRegistrations(newRegistration)
            Dim newUser = User.CreateUser("eve")
            newUser.User_Password = "pw"
            db.AddToUsers(newUser)
            Dim category = InventoryCategory.CreateInventoryCategory("EIC1")
            category.CategoryName = "Grain"
            db.AddToInventoryCategories(category)
            ' This diagram is found again below by diagram_id 7.
            Dim diagram = sysdiagram.Createsysdiagram("main", 1, 7)
            diagram.definition = {1, 2, 3}
            db.AddTosysdiagrams(diagram)
            ' Seven sets with one new entity each give seven written rows.
            Assert.Equal(7, db.SaveChanges())
        End Using
        Using db As New SI_DBEntities()
            Assert.Equal("Pune", db.Vendors.Single(Function(v) v.VendorID = "EV1").City)
            Assert.Equal(45.5, db.Products.Single(Function(p) p.ProductCode = "EP1").Price)
            Assert.Equal(3, db.Stocks.Single(Function(s) s.StockID = "ES1").Cartons)
            Assert.Equal("555-1", db.Registrations.Single(Function(r) r.Username = "eve").ContactNo)
            Assert.Equal("pw", db.Users.Single(Function(u) u.UserName = "eve").User_Password)
            Assert.Equal("Grain", db.InventoryCategories.Single(Function(c) c.CategoryID = "EIC1").CategoryName)
            ' Assert.Equal compares the byte arrays element by element, so the stored definition
            ' must come back as the same three bytes.
            Assert.Equal(New Byte() {1, 2, 3}, db.sysdiagrams.Single(Function(d) d.diagram_id = 7).definition)
        End Using
    End Sub

    <Fact>
    Public Sub DuplicateCustomerIsRefusedAndTheFirstStays()
        Using db As New SI_DBEntities()
            Dim stored = Customer.CreateCustomer("EC9")
            stored.B_Name = "First"
            db.AddToCustomers(stored)
            db.SaveChanges()
        End Using
        ' This context has never seen EC9, so the add is accepted locally; the key clash is raised
        ' only by the database during SaveChanges, as UpdateException.
        Using db As New SI_DBEntities()
            Dim duplicate = Customer.CreateCustomer("EC9")
            duplicate.B_Name = "Second"
            db.AddToCustomers(duplicate)
            Assert.Throws(Of UpdateException)(Function() db.SaveChanges())
        End Using
        ' A third context confirms that the failed save left the first row's name in place.
        Using db As New SI_DBEntities()
            Assert.Equal("First", db.Customers.Single(Function(c) c.CustomerNo = "EC9").B_Name)
        End Using
    End Sub
    <Fact>
    Public Sub CountSumAnyIncludeAndStringFunctionsAnswer()
        Using db As New SI_DBEntities()
            Dim stored = Customer.CreateCustomer("EC5")
            stored.B_City = "Nagpur"
            db.AddToCustomers(stored)
            Dim bill = BillInfo.CreateBillInfo("EB5")
            bill.Customer = stored
            db.AddToBillInfoes(bill)
            Dim order = OrderInfo.CreateOrderInfo("EO5")
            order.TotalAmount = 640
            order.Customer = stored
            db.AddToOrderInfoes(order)
            Dim tea = Product.CreateProduct("EP5")
            tea.ProductName = "Tea"
            db.AddToProducts(tea)
            Dim tease = Product.CreateProduct("EP6")
            tease.ProductName = "Tease"
            db.AddToProducts(tease)
            db.SaveChanges()
        End Using
        Using db As New SI_DBEntities()
            ' Count, Sum and Any are evaluated over the rows saved above; summing the single EC5
            ' order gives 640.
            Assert.Equal(1, db.OrderInfoes.Count(Function(o) o.CustomerNo = "EC5"))
            Assert.Equal(640, db.OrderInfoes.Where(Function(o) o.CustomerNo = "EC5").Sum(Function(o) o.TotalAmount))
            Assert.True(db.Customers.Any(Function(c) c.B_City = "Nagpur"))
            Assert.False(db.Customers.Any(Function(c) c.B_City = "Nowhere"))
            ' Include loads the customer's bills together with the customer in one query.
            Dim included = db.Customers.Include("BillInfoes").First(Function(c) c.CustomerNo = "EC5")
            Assert.Equal({"EB5"}, included.BillInfoes.Select(Function(b) b.InvoiceNo).ToArray())
            ' Tea has length 3 and an e at zero-based index 1, so EP5 matches; Tease has length 5
            ' and is dropped.
            Assert.Equal({"EP5"}, db.Products.Where(Function(p) p.ProductCode.StartsWith("EP") AndAlso p.ProductName.Length = 3 AndAlso p.ProductName.IndexOf("e") = 1).Select(Function(p) p.ProductCode).ToArray())
        End Using
    End Sub
End Class
