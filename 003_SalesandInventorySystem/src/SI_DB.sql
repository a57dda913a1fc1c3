CREATE TABLE [dbo].[Payment] (
    [PaymentID] nchar(20) NOT NULL PRIMARY KEY,
    [InvoiceNo] nchar(20) NULL,
    [TotalAmt] int NULL,
    [AmtReceived] int NULL,
    [DueAmt] int NULL,
    [ReceivedDate] nchar(30) NULL
);
