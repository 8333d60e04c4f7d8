-- The ABS database: customers, inventory, invoices, payments and monthly billing.
-- T-SQL for SQL Server; the SQL Server stand-in in stubs/ runs it on a new database file.

CREATE TABLE Customers (
    CustomerID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Name nvarchar(50) NULL,
    Address nvarchar(50) NULL,
    City nvarchar(50) NULL,
    State nvarchar(2) NULL,
    Zip decimal(18,0) NULL,
    Email nvarchar(50) NULL,
    Phone decimal(18,0) NULL
);
GO

CREATE TABLE Inventory (
    ItemID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    CustomerID int NULL,
    InvoiceID int NULL,
    ItemNumber nvarchar(50) NULL,
    Description nvarchar(50) NULL,
    InStock decimal(18,2) NULL,
    Units nvarchar(50) NULL,
    Price decimal(18,2) NULL
);
GO

CREATE TABLE Invoices (
    InvoiceID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    CustomerID int NOT NULL REFERENCES Customers (CustomerID),
    [Date] datetime NULL,
    SubTotal decimal(18,2) NULL,
    Tax decimal(18,2) NULL,
    InvoiceTotal decimal(18,2) NULL
);
GO

CREATE TABLE InvoiceDetails (
    CustomerID int NULL,
    InvoiceID int NOT NULL REFERENCES Invoices (InvoiceID) ON DELETE CASCADE,
    ItemID int NOT NULL,
    ItemNumber nvarchar(50) NULL,
    Description nvarchar(50) NULL,
    Units nvarchar(50) NULL,
    Qty decimal(18,2) NULL,
    Price decimal(18,2) NULL,
    PRIMARY KEY (InvoiceID, ItemID)
);
GO

CREATE TABLE Payments (
    InvoiceID int NULL,
    CustomerID int NULL,
    Payment decimal(18,2) NULL,
    PaymentDate datetime NULL,
    PaymentType nvarchar(50) NULL
);
GO

CREATE TABLE BillingCurrent (
    Name nvarchar(50) NULL,
    Address nvarchar(50) NULL,
    City nvarchar(50) NULL,
    State nvarchar(10) NULL,
    Zip decimal(18,0) NULL,
    InvoiceID int NOT NULL PRIMARY KEY,
    CustomerID int NULL,
    [Date] datetime NULL,
    InvoiceTotal decimal(18,2) NULL
);
GO

CREATE TABLE Billing30 (
    Name nvarchar(50) NULL,
    Address nvarchar(50) NULL,
    City nvarchar(50) NULL,
    State nvarchar(10) NULL,
    Zip decimal(18,0) NULL,
    InvoiceID int NOT NULL PRIMARY KEY,
    CustomerID int NULL,
    [Date] datetime NULL,
    InvoiceTotal decimal(18,2) NULL
);
GO

CREATE TABLE Billing60 (
    Name nvarchar(50) NULL,
    Address nvarchar(50) NULL,
    City nvarchar(50) NULL,
    State nvarchar(10) NULL,
    Zip decimal(18,0) NULL,
    InvoiceID int NOT NULL PRIMARY KEY,
    CustomerID int NULL,
    [Date] datetime NULL,
    InvoiceTotal decimal(18,2) NULL
);
GO

CREATE TABLE Billing90 (
    Name nvarchar(50) NULL,
    Address nvarchar(50) NULL,
    City nvarchar(50) NULL,
    State nvarchar(10) NULL,
    Zip decimal(18,0) NULL,
    InvoiceID int NOT NULL PRIMARY KEY,
    CustomerID int NULL,
    [Date] datetime NULL,
    InvoiceTotal decimal(18,2) NULL
);
GO

CREATE TABLE Billing120 (
    Name nvarchar(50) NULL,
    Address nvarchar(50) NULL,
    City nvarchar(50) NULL,
    State nvarchar(10) NULL,
    Zip decimal(18,0) NULL,
    InvoiceID int NOT NULL PRIMARY KEY,
    CustomerID int NULL,
    [Date] datetime NULL,
    InvoiceTotal decimal(18,2) NULL
);
GO

-- Refills the five billing tables: every invoice still owed (its payments add up to less than
-- its InvoiceTotal) goes into one table by its age in whole days today.
CREATE PROCEDURE spBilling
AS
BEGIN
    SET NOCOUNT ON;

    DELETE FROM BillingCurrent;
    DELETE FROM Billing30;
    DELETE FROM Billing60;
    DELETE FROM Billing90;
    DELETE FROM Billing120;

    INSERT INTO BillingCurrent (Name, Address, City, State, Zip, InvoiceID, CustomerID, [Date], InvoiceTotal)
    SELECT c.Name, c.Address, c.City, c.State, c.Zip, i.InvoiceID, i.CustomerID, i.[Date], i.InvoiceTotal
    FROM Invoices i JOIN Customers c ON c.CustomerID = i.CustomerID
    WHERE ROUND(COALESCE((SELECT SUM(p.Payment) FROM Payments p WHERE p.InvoiceID = i.InvoiceID), 0), 2) < i.InvoiceTotal
      AND DATEDIFF(day, i.[Date], GETDATE()) < 30;

    INSERT INTO Billing30 (Name, Address, City, State, Zip, InvoiceID, CustomerID, [Date], InvoiceTotal)
    SELECT c.Name, c.Address, c.City, c.State, c.Zip, i.InvoiceID, i.CustomerID, i.[Date], i.InvoiceTotal
    FROM Invoices i JOIN Customers c ON c.CustomerID = i.CustomerID
    WHERE ROUND(COALESCE((SELECT SUM(p.Payment) FROM Payments p WHERE p.InvoiceID = i.InvoiceID), 0), 2) < i.InvoiceTotal
      AND DATEDIFF(day, i.[Date], GETDATE()) BETWEEN 30 AND 59;

    INSERT INTO Billing60 (Name, Address, City, State, Zip, InvoiceID, CustomerID, [Date], InvoiceTotal)
    SELECT c.Name, c.Address, c.City, c.State, c.Zip, i.InvoiceID, i.CustomerID, i.[Date], i.InvoiceTotal
    FROM Invoices i JOIN Customers c ON c.CustomerID = i.CustomerID
    WHERE ROUND(COALESCE((SELECT SUM(p.Payment) FROM Payments p WHERE p.InvoiceID = i.InvoiceID), 0), 2) < i.InvoiceTotal
      AND DATEDIFF(day, i.[Date], GETDATE()) BETWEEN 60 AND 89;

    INSERT INTO Billing90 (Name, Address, City, State, Zip, InvoiceID, CustomerID, [Date], InvoiceTotal)
    SELECT c.Name, c.Address, c.City, c.State, c.Zip, i.InvoiceID, i.CustomerID, i.[Date], i.InvoiceTotal
    FROM Invoices i JOIN Customers c ON c.CustomerID = i.CustomerID
    WHERE ROUND(COALESCE((SELECT SUM(p.Payment) FROM Payments p WHERE p.InvoiceID = i.InvoiceID), 0), 2) < i.InvoiceTotal
      AND DATEDIFF(day, i.[Date], GETDATE()) BETWEEN 90 AND 119;

    INSERT INTO Billing120 (Name, Address, City, State, Zip, InvoiceID, CustomerID, [Date], InvoiceTotal)
    SELECT c.Name, c.Address, c.City, c.State, c.Zip, i.InvoiceID, i.CustomerID, i.[Date], i.InvoiceTotal
    FROM Invoices i JOIN Customers c ON c.CustomerID = i.CustomerID
    WHERE ROUND(COALESCE((SELECT SUM(p.Payment) FROM Payments p WHERE p.InvoiceID = i.InvoiceID), 0), 2) < i.InvoiceTotal
      AND DATEDIFF(day, i.[Date], GETDATE()) >= 120;
END
GO
