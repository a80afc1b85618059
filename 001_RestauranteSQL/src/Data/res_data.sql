-- res_data: schema of a new database at DBver 20160204, with its first user (admin / 1234).
CREATE TABLE [dbo].[Config] (
  EmployeeID int IDENTITY(1,1) PRIMARY KEY, UserID nvarchar(50) NOT NULL, UserPW nvarchar(50), [Language] nvarchar(50),
  OrderList bit, Config bit, ReportDay bit, ReportMonth bit, ReportHide bit, DelDB bit, EditProduct bit, EditCustomer bit)
GO
CREATE TABLE [dbo].[SysInfo] (DBver ntext, INVOICE_PERCENTN int)
GO
CREATE TABLE [dbo].[Orders] (
  OrderID int NOT NULL PRIMARY KEY, CustomerID nvarchar(255), EmployeeID int, OrderDate smalldatetime, OrderTime smalldatetime,
  Final nvarchar(50), Status nvarchar(50), Del nvarchar(50), FacturaID int, AlbaranID int, RequiredDate smalldatetime,
  ShippedDate smalldatetime, ShipVia int, Freight money, ShipName nvarchar(40), ShipAddress nvarchar(60), ShipCity nvarchar(15),
  ShipRegion nvarchar(15), ShipPostalCode nvarchar(10), ShipCountry nvarchar(15), Remark ntext, Discount real, Employe nvarchar(50),
  CloseDate smalldatetime, CloseTime smalldatetime, SubTotal money, ValueAddTax money, Amount money, AccountReceivable money,
  Receivd money, PayMode nvarchar(50), Cash money, VISA money, PayOthers money, Vouchers money, VouchersID nvarchar(50),
  LimitDate smalldatetime, TaxInclude bit NOT NULL, MakeVoucher money, Body int, PrintedNoChgOrdersDetails nvarchar(800),
  txtInvoice nvarchar(150), TaxC money)
GO
CREATE TABLE [dbo].[Order Details] (
  ID int IDENTITY(1,1) PRIMARY KEY, OrderID int, ProductID int, UserCode nvarchar(128), ProductName nvarchar(128),
  UnitPrice money, Quantity numeric(18, 2), Discount real, Tax real, TaxC money, PriceBase money, PriceIncTax money)
GO
CREATE TABLE [dbo].[Customers] (
  CustomerID nvarchar(255) NOT NULL PRIMARY KEY, CompanyName nvarchar(255) NOT NULL, ContactName nvarchar(255),
  Address nvarchar(255), AddressNumber nvarchar(50), City nvarchar(50), Region nvarchar(50), PostalCode nvarchar(10),
  Phone nvarchar(24), Fax nvarchar(24), ConsumerOnOrder money, ConsumerOnPurchase money, Discount real, Remark ntext,
  Picture ntext, LastPurchaseDate smalldatetime, PayDays int, Prepaid int)
GO
CREATE TABLE [dbo].[Products] (
  ProductID int IDENTITY(1,1) PRIMARY KEY, BarCode nvarchar(128), UserCode nvarchar(128) NOT NULL, ProductName nvarchar(40) NOT NULL,
  ProductName2 nvarchar(50), ProductName3 nvarchar(50), ProductName4 nvarchar(50), ProductName5 nvarchar(50), QuantityTotal int,
  Tax real, SupplierID int, CategoryID int, QuantityPerUnit nvarchar(20), UnitPrice money, UnitsOnOrder smallint, Discontinued bit,
  Discount real, MarketingNO int, Picture ntext, UnitPrice2 real, UnitPrice3 real, UnitPrice4 real, PricePurchase money,
  Remark ntext, UnitsInStock money, ReorderLevel money)
GO
CREATE TABLE [dbo].[Categories] (
  CategoryID int IDENTITY(1,1) PRIMARY KEY, CategoryName nvarchar(15) NOT NULL, Description ntext, Picture image,
  PrintCookTicket bit DEFAULT 0, PrintCookTicket2 bit DEFAULT 0)
GO
CREATE TABLE [dbo].[TransString] (
  ID int IDENTITY(1,1) PRIMARY KEY, String1 ntext, String2 ntext, String3 ntext, String4 ntext, String5 ntext, String6 ntext,
  String7 ntext, String8 ntext, String9 ntext, String10 ntext, String11 ntext, String12 ntext, String13 ntext)
GO
CREATE TABLE [dbo].[Sys_log_All] (ID int IDENTITY(1,1) PRIMARY KEY, OrderID int, OrderDate datetime, Employye ntext, SubTotal money)
GO
CREATE TABLE [dbo].[Orders_hitory] (
  OrderID int NOT NULL PRIMARY KEY, CustomerID nvarchar(255), OrderDate smalldatetime, OrderTime smalldatetime, FacturaID int,
  RequiredDate smalldatetime, ShippedDate smalldatetime, Remark ntext, SubTotal money, PayMode nvarchar(50), Cash money,
  VISA money, PayOthers money, Body int)
GO
CREATE TABLE [dbo].[Orders_hitory_Details] (
  OrderID int, UserCode nvarchar(128), ProductName nvarchar(128), UnitPrice money NOT NULL, Quantity int NOT NULL,
  Discount real NOT NULL, Tax real)
GO
CREATE TABLE [dbo].[Orders_pay_delay] (
  OrderID int NOT NULL PRIMARY KEY, CustomerID nvarchar(255), OrderDate smalldatetime, OrderTime smalldatetime, FacturaID int,
  RequiredDate smalldatetime, ShippedDate smalldatetime, Remark ntext, SubTotal money, PayMode nvarchar(50), Cash money,
  VISA money, PayOthers money, Body int)
GO
CREATE TABLE [dbo].[Orders_pay_delay_Details] (
  OrderID int, UserCode nvarchar(128), ProductName nvarchar(128), UnitPrice money NOT NULL, Quantity int NOT NULL,
  Discount real NOT NULL, Tax real)
GO
CREATE TABLE [dbo].[CustomerPayDelay] (
  id int IDENTITY(1,1) PRIMARY KEY, RequiredDate smalldatetime NOT NULL, OrderID int NOT NULL, CustomerID int NOT NULL,
  CompanyName nvarchar(50), SubTotal money NOT NULL, Employe nvarchar(50) NOT NULL, Remark ntext, Paid money)
GO
CREATE TABLE [dbo].[CustomerPayList] (id int IDENTITY(1,1) PRIMARY KEY, [Date] smalldatetime NOT NULL, Paid money NOT NULL)
GO
CREATE TABLE [dbo].[StreeName] ([编号] int IDENTITY(1,1) PRIMARY KEY, StreeName nvarchar(50) NOT NULL)
GO
CREATE TABLE [dbo].[String] (LanguageName nvarchar(50), LanguageString nvarchar(50))
GO
CREATE TABLE [dbo].[ExpenseIncome] (
  ID int IDENTITY(1,1) PRIMARY KEY, EmployeeID int, ExpenseIncomeID int, [Date] smalldatetime, [Value] money,
  Remark nvarchar(50), Model nvarchar(50), Quantity int)
GO
CREATE TABLE [dbo].[ExpenseIncomeText] (ExpenseIncomeID int IDENTITY(1,1) PRIMARY KEY, Project nvarchar(50), Model nvarchar(50), Remark ntext)
GO
CREATE TABLE [dbo].[AccountPayableMaster] (
  [编号] int NOT NULL, PaymentID int, PayDate smalldatetime, SupplierID int, PayCash int, PayCheck int, PayOther int,
  NoteNo nvarchar(50), DueDate nvarchar(50), BankID nvarchar(50), AccountNo nvarchar(50), Discount nvarchar(50),
  Remittance nvarchar(50), Prepaid nvarchar(50), Others nvarchar(50), PayAmount nvarchar(50), TotalBalance nvarchar(50))
GO
CREATE VIEW [dbo].[OrderingMain] AS
SELECT CASE WHEN Customers.Phone IS NULL THEN Orders.CustomerID ELSE Customers.Phone END AS Phone, Orders.CustomerID,
  Orders.Status, Orders.OrderID, Orders.Body, Customers.CompanyName
FROM Orders LEFT OUTER JOIN Customers ON Orders.CustomerID = Customers.CustomerID
WHERE (Orders.Status = N'结账中') OR (Orders.Status = N'服务中') OR (Orders.Status IS NULL)
GO
CREATE VIEW [dbo].[Order Subtotals Day] AS
SELECT Orders.RequiredDate, Customers.CompanyName, Orders.Discount, Orders.FacturaID, Orders.AlbaranID, Orders.PayMode,
  Orders.Status, Orders.Final, Orders.Del, Customers.CustomerID, Orders.Employe, Orders.Body, Orders.SubTotal, Orders.OrderDate,
  Orders.OrderID
FROM Customers RIGHT OUTER JOIN Orders ON Customers.Phone = Orders.CustomerID
GROUP BY Orders.RequiredDate, Customers.CompanyName, Orders.Discount, Orders.FacturaID, Orders.AlbaranID, Orders.PayMode,
  Orders.Status, Orders.Final, Orders.Del, Customers.CustomerID, Orders.Employe, Orders.Body, Orders.SubTotal, Orders.OrderDate,
  Orders.OrderID
GO
CREATE VIEW [dbo].[Order Qry Total] AS
SELECT [Order Details].OrderID, SUM([Order Details].Quantity) AS QuantityTotal,
  SUM([Order Details].UnitPrice * [Order Details].Quantity * (1 - [Order Details].Discount / 100)) AS Subtotal,
  [Order Details].ProductID, Orders.Status
FROM [Order Details] INNER JOIN Orders ON [Order Details].OrderID = Orders.OrderID
GROUP BY [Order Details].OrderID, [Order Details].ProductID, Orders.Status
GO
CREATE VIEW [dbo].[Order_DayMoney] AS
SELECT OrderDate, Status, SUM(SubTotal) AS SubTotal FROM Orders GROUP BY OrderDate, Status
GO
CREATE VIEW [dbo].[Order_PayMode] AS
SELECT OrderDate, SUM(Cash) AS CashTotal, SUM(VISA) AS VisaTotal, SUM(PayOthers) AS PayOthersTotal
FROM Orders WHERE (Status = N'已结账') GROUP BY OrderDate
GO
INSERT INTO Config (UserID, UserPW, OrderList, Config, ReportDay, ReportMonth, ReportHide, DelDB, EditProduct, EditCustomer)
VALUES (N'admin', N'1234', 1, 1, 1, 1, 1, 1, 1, 1)
GO
INSERT INTO SysInfo (DBver) VALUES (N'20160204')
GO
-- Tables 1-20: a table is a Customers row whose CustomerID and Phone are its number.
INSERT INTO Customers (CustomerID, CompanyName, Phone) VALUES
  (N'1', N'Mesa 1', N'1'),
  (N'2', N'Mesa 2', N'2'),
  (N'3', N'Mesa 3', N'3'),
  (N'4', N'Mesa 4', N'4'),
  (N'5', N'Mesa 5', N'5'),
  (N'6', N'Mesa 6', N'6'),
  (N'7', N'Mesa 7', N'7'),
  (N'8', N'Mesa 8', N'8'),
  (N'9', N'Mesa 9', N'9'),
  (N'10', N'Mesa 10', N'10'),
  (N'11', N'Mesa 11', N'11'),
  (N'12', N'Mesa 12', N'12'),
  (N'13', N'Mesa 13', N'13'),
  (N'14', N'Mesa 14', N'14'),
  (N'15', N'Mesa 15', N'15'),
  (N'16', N'Mesa 16', N'16'),
  (N'17', N'Mesa 17', N'17'),
  (N'18', N'Mesa 18', N'18'),
  (N'19', N'Mesa 19', N'19'),
  (N'20', N'Mesa 20', N'20')
GO
