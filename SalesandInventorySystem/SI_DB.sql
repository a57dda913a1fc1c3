CREATE TABLE [dbo].[Payment] (
    [PaymentID] nchar(20) NOT NULL PRIMARY KEY,
    [InvoiceNo] nchar(20) NULL,
    [TotalAmt] int NULL,
    [AmtReceived] int NULL,
    [DueAmt] int NULL,
    [ReceivedDate] nchar(30) NULL
);
CREATE TABLE [dbo].[BillInfo] (
    [InvoiceNo] nvarchar(255) NOT NULL PRIMARY KEY,
    [BillingDate] nvarchar(255) NULL,
    [CustomerNo] nvarchar(255) NULL,
    [CustomerName] nvarchar(255) NULL,
    [SubTotal] int NULL,
    [TaxPercentage] float NULL,
    [TaxAmount] int NULL,
    [GrandTotal] int NULL,
    [TotalPayment] int NULL,
    [PaymentDue] int NULL
);

CREATE TABLE [dbo].[Customer] (
    [B_name] nvarchar(255) NULL,
    [B_address] nvarchar(255) NULL,
    [B_Landmark] nvarchar(255) NULL,
    [B_city] nvarchar(255) NULL,
    [B_state] nvarchar(255) NULL,
    [B_zipcode] nvarchar(255) NULL,
    [S_name] nvarchar(255) NULL,
    [S_address] nvarchar(255) NULL,
    [S_landmark] nvarchar(255) NULL,
    [S_city] nvarchar(255) NULL,
    [S_state] nvarchar(255) NULL,
    [S_zipcode] nvarchar(255) NULL,
    [CustomerNo] nvarchar(255) NOT NULL PRIMARY KEY,
    [Phone] nvarchar(255) NULL,
    [Email] nvarchar(255) NULL,
    [MobileNo] nvarchar(255) NULL,
    [FaxNo] nvarchar(255) NULL,
    [Notes] nvarchar(255) NULL
);

CREATE TABLE [dbo].[InventoryCategory] (
    [CategoryID] nvarchar(255) NOT NULL PRIMARY KEY,
    [CategoryName] nvarchar(255) NULL
);

CREATE TABLE [dbo].[OrderInfo] (
    [OrderNo] nvarchar(255) NOT NULL PRIMARY KEY,
    [OrderDate] nvarchar(255) NULL,
    [OrderStatus] nvarchar(255) NULL,
    [CustomerNo] nvarchar(255) NULL,
    [CustomerName] nvarchar(255) NULL,
    [SubTotal] int NULL,
    [TaxPercentage] float NULL,
    [TaxAmount] int NULL,
    [TotalAmount] int NULL
);

CREATE TABLE [dbo].[Product] (
    [ProductCode] nvarchar(255) NOT NULL PRIMARY KEY,
    [ProductName] nvarchar(255) NULL,
    [Category] nvarchar(255) NULL,
    [Weight] nvarchar(255) NULL,
    [Price] float NULL
);

CREATE TABLE [dbo].[Registration] (
    [Username] nvarchar(255) NOT NULL PRIMARY KEY,
    [User_Password] nvarchar(255) NULL,
    [Name] nvarchar(255) NULL,
    [ContactNo] nvarchar(255) NULL
);

CREATE TABLE [dbo].[Stock] (
    [StockID] nvarchar(255) NOT NULL PRIMARY KEY,
    [ProductCode] nvarchar(255) NULL,
    [ProductName] nvarchar(255) NULL,
    [Category] nvarchar(255) NULL,
    [Weight] nvarchar(255) NULL,
    [StockDate] nvarchar(255) NULL,
    [Cartons] int NULL,
    [Packets] int NULL,
    [TotalPackets] int NULL
);

CREATE TABLE [dbo].[sysdiagrams] (
    [name] nvarchar(255) NOT NULL,
    [principal_id] int NOT NULL,
    [diagram_id] int NOT NULL PRIMARY KEY,
    [version] int NULL,
    [definition] varbinary(8000) NULL
);

CREATE TABLE [dbo].[Users] (
    [UserName] nvarchar(255) NOT NULL PRIMARY KEY,
    [User_Password] nvarchar(255) NULL
);

CREATE TABLE [dbo].[Vendor] (
    [VendorID] nvarchar(255) NOT NULL PRIMARY KEY,
    [Name] nvarchar(255) NULL,
    [Address] nvarchar(255) NULL,
    [Landmark] nvarchar(255) NULL,
    [City] nvarchar(255) NULL,
    [State] nvarchar(255) NULL,
    [Zipcode] nvarchar(255) NULL,
    [Phone] nvarchar(255) NULL,
    [Email] nvarchar(255) NULL,
    [MobileNo] nvarchar(255) NULL,
    [FaxNo] nvarchar(255) NULL,
    [Notes] nvarchar(255) NULL
);
