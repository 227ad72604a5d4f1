-- jalvitia: the database of zalreVan (SQL Server).
-- Tables and columns as the typed data set (jalvitiaDataSet) and the SQL of the
-- table adapters and forms use them. Schema only, no data.

CREATE TABLE [Categories] (
    [CategoryID]    int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [CategoryName]  nvarchar(50) NOT NULL,
    [Description]   ntext NULL,
    [Picture]       image NULL
);

CREATE TABLE [Suppliers] (
    [SupplierID]         int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [CompanyName]        nvarchar(255) NULL,
    [ContactName]        nvarchar(255) NULL,
    [Address]            nvarchar(255) NULL,
    [AddressNumber]      nvarchar(50) NULL,
    [City]               nvarchar(50) NULL,
    [Region]             nvarchar(50) NULL,
    [PostalCode]         nvarchar(10) NULL,
    [Phone]              nvarchar(24) NULL,
    [Fax]                nvarchar(24) NULL,
    [ConsumerOnOrder]    money NULL DEFAULT ((0)),
    [ConsumerOnPurchase] money NULL DEFAULT ((0)),
    [Discount]           real NULL DEFAULT ((0)),
    [Remark]             ntext NULL,
    [Picture]            ntext NULL,
    [LastPurchaseDate]   datetime NULL,
    [PayDays]            int NULL,
    [Prepaid]            money NULL DEFAULT ((0)),
    [HomePage]           ntext NULL,
    [InitCode]           int NULL
);

CREATE TABLE [Customers] (
    [CustomerID]         int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [CompanyName]        nvarchar(255) NULL,
    [ContactName]        nvarchar(255) NULL,
    [TaxNumber]          nvarchar(50) NULL,
    [Address]            nvarchar(255) NULL,
    [AddressNumber]      nvarchar(50) NULL,
    [City]               nvarchar(50) NULL,
    [Region]             nvarchar(50) NULL,
    [PostalCode]         nvarchar(10) NULL,
    [Phone]              nvarchar(24) NULL,
    [Fax]                nvarchar(24) NULL,
    [ConsumerOnOrder]    money NULL DEFAULT ((0)),
    [ConsumerOnPurchase] money NULL DEFAULT ((0)),
    [Remark]             ntext NULL,
    [LastPurchaseDate]   datetime NULL,
    [PayDays]            int NULL,
    [Prepaid]            money NULL DEFAULT ((0)),
    [HomePage]           ntext NULL,
    [Order]              bit NULL DEFAULT ((0)),
    [AttachTax]          bit NULL DEFAULT ((0)),
    [TaxType]            int NULL,
    [Picture]            image NULL,
    [Discount]           int NULL DEFAULT ((0)),
    [PriceType]          int NULL,
    [VIPID]              nvarchar(100) NULL,
    [EmployeeID]         int NULL
);

CREATE TABLE [Products] (
    [ProductID]          int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [BarCode]            nvarchar(128) NULL,
    [UserCode]           nvarchar(128) NOT NULL,
    [ProductName]        nvarchar(255) NOT NULL,
    [ProductName2]       nvarchar(255) NULL,
    [ProductName3]       nvarchar(255) NULL,
    [ProductName4]       nvarchar(255) NULL,
    [ProductName5]       nvarchar(255) NULL,
    [QuantityTotal]      float NULL,
    [Tax]                real NULL,
    [SupplierID]         int NULL,
    [CategoryID]         int NULL,
    [UnitPrice]          money NOT NULL DEFAULT ((0)),
    [UnitPrice2]         money NULL,
    [UnitPrice3]         money NULL,
    [UnitPrice4]         money NULL,
    [PricePurchase]      money NULL,
    [PriceTransport]     money NULL,
    [PriceFactory]       money NULL,
    [UnitsInStock]       float NULL DEFAULT ((0)),
    [UnitsOnOrder]       float NULL DEFAULT ((0)),
    [UnitsOnPurchase]    float NULL DEFAULT ((0)),
    [Units2InStock]      float NULL,
    [Units3InStock]      float NULL,
    [ReorderLevel]       float NULL DEFAULT ((0)),
    [Discontinued]       bit NULL DEFAULT ((0)),
    [MarketingNO]        int NULL DEFAULT ((0)),
    [Picture]            ntext NULL,
    [Remark]             ntext NULL,
    [BigProductID]       nvarchar(50) NULL,
    [Image]              image NULL,
    [QuantityPerUnit]    int NOT NULL DEFAULT ((1)),
    [QuantityPerUnit2nd] int NOT NULL DEFAULT ((1)),
    [Discount]           int NULL DEFAULT ((0)),
    [DtoExipDate]        datetime NULL,
    [timestamp]          nvarchar(50) NULL
);

CREATE TABLE [Orders] (
    [OrderID]       int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Odate]         datetime NULL DEFAULT (getdate()),
    [RequiredDate]  datetime NULL,
    [SubTotal]      money NULL DEFAULT ((0))
);

CREATE TABLE [Order Details] (
    [OrderID]       int NOT NULL,
    [ProductID]     int NOT NULL,
    [BarCode]       nvarchar(128) NULL,
    [UserCode]      nvarchar(128) NOT NULL DEFAULT (N''),
    [ProductName]   nvarchar(255) NULL,
    [Quantity]      decimal(18,2) NOT NULL DEFAULT ((0)),
    [UnitPrice]     money NOT NULL DEFAULT ((0)),
    CONSTRAINT [FK_Order_Details_Orders] FOREIGN KEY ([OrderID]) REFERENCES [Orders] ([OrderID])
);

CREATE TABLE [Sys_log_All] (
    [ID]            int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [OrderID]       int NULL,
    [Employye]      ntext NULL,
    [OrderDate]     datetime NULL DEFAULT (getdate()),
    [SubTotal]      money NULL
);

CREATE TABLE [RemoteStrs] (
    [ID]            int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Name]          nvarchar(50) NULL,
    [DDNS]          float NULL,
    [SQL]           nvarchar(max) NULL
);
