-- VelvoVex database (SQL Server T-SQL): the tables and views the program reads and writes.
-- Run it on a new, empty database. Search_Table is made by the program itself (Update_Database).
-- Login row 1 holds the company details and the first user (admin / admin).

CREATE TABLE [dbo].[Login] (
    [ID] INT IDENTITY(1,1) PRIMARY KEY,
    [UserName] NVARCHAR(50) NOT NULL,
    [Password] NVARCHAR(50) NOT NULL,
    [Prefix] NVARCHAR(10) NULL,
    [FromPlace] INT NULL,
    [CompanyName] NVARCHAR(200) NULL,
    [Address1] NVARCHAR(200) NULL,
    [Address2] NVARCHAR(200) NULL,
    [Address3] NVARCHAR(200) NULL,
    [GSTNo] NVARCHAR(20) NULL,
    [Phone] NVARCHAR(50) NULL,
    [Message] NVARCHAR(500) NULL
)
GO
INSERT INTO [dbo].[Login] ([UserName], [Password], [Prefix], [FromPlace], [CompanyName], [Address1], [Address2], [Address3], [GSTNo], [Phone], [Message])
VALUES (N'admin', N'admin', N'A', 0, N'VelvoVex Transport', N'1, Main Road', N'Salem', N'Tamil Nadu', N'33AAAAA0000A1Z5', N'9999999999', N'Thank you')
GO
CREATE TABLE [dbo].[Customer] (
    [ID] INT IDENTITY(1,1) PRIMARY KEY,
    [Parent] NVARCHAR(50) NULL,
    [Name] NVARCHAR(200) NULL,
    [Tamil] NVARCHAR(200) NULL,
    [Phone] NVARCHAR(50) NULL,
    [City] NVARCHAR(100) NULL,
    [GSTIN] NVARCHAR(20) NULL,
    [Balance] DECIMAL(18,2) NULL,
    [Date] DATETIME NULL
)
GO
CREATE TABLE [dbo].[Product] (
    [ID] INT IDENTITY(1,1) PRIMARY KEY,
    [Name] NVARCHAR(200) NULL,
    [Amount] DECIMAL(18,2) NULL
)
GO
-- GroupInfo holds the kinds EXPENSES, PLACES (Description = state, RouteID = its ROUTE), LORRY,
-- DRIVER and ROUTE.
CREATE TABLE [dbo].[GroupInfo] (
    [ID] INT IDENTITY(1,1) PRIMARY KEY,
    [GroupInfo] NVARCHAR(20) NULL,
    [Name] NVARCHAR(200) NULL,
    [Tamil] NVARCHAR(200) NULL,
    [Description] NVARCHAR(200) NULL,
    [RouteID] INT NULL
)
GO
CREATE TABLE [dbo].[Transaction_Header] (
    [ID] INT IDENTITY(1,1) PRIMARY KEY,
    [VNo] NVARCHAR(50) NULL,
    [Date] DATETIME NULL,
    [Type] NVARCHAR(10) NULL,
    [Customer] INT NULL,
    [LocalCustomer] NVARCHAR(200) NULL,
    [LocalMobileNo] NVARCHAR(50) NULL,
    [Note] NVARCHAR(500) NULL,
    [FromPlace] INT NULL,
    [ToPlace] INT NULL,
    [Consigner] NVARCHAR(200) NULL,
    [Consignee] NVARCHAR(200) NULL,
    [Product] INT NULL,
    [ArticleValue] DECIMAL(18,2) NULL,
    [LRC] DECIMAL(18,2) NULL,
    [DD] DECIMAL(18,2) NULL,
    [Qty] DECIMAL(18,2) NULL,
    [Gross] DECIMAL(18,2) NULL,
    [Tax] DECIMAL(18,2) NULL,
    [Amount] DECIMAL(18,2) NULL,
    [Receipt] DECIMAL(18,2) NULL,
    [Balance] DECIMAL(18,2) NULL,
    [GSTIN] NVARCHAR(20) NULL,
    [UserName] INT NULL,
    [LCVNo] INT NULL,
    [PAIDLRC] AS (CONVERT(DECIMAL(18,2), CASE WHEN [Type] = 'PAID' THEN [LRC] ELSE 0 END)) PERSISTED,
    [TOPAYLRC] AS (CONVERT(DECIMAL(18,2), CASE WHEN [Type] = 'TOPAY' THEN [LRC] ELSE 0 END)) PERSISTED,
    [CREDITLRC] AS (CONVERT(DECIMAL(18,2), CASE WHEN [Type] = 'CREDIT' THEN [LRC] ELSE 0 END)) PERSISTED
)
GO
-- Bill lines; Product holds the product's name.
CREATE TABLE [dbo].[Transaction_Body] (
    [ID] INT IDENTITY(1,1) PRIMARY KEY,
    [VNo] NVARCHAR(50) NULL,
    [Product] NVARCHAR(200) NULL,
    [STax] DECIMAL(18,2) NULL,
    [ITax] DECIMAL(18,2) NULL,
    [Qty] DECIMAL(18,2) NULL,
    [Rate] DECIMAL(18,2) NULL,
    [Gross] DECIMAL(18,2) NULL,
    [Tax] DECIMAL(18,2) NULL,
    [NetAmount] DECIMAL(18,2) NULL
)
GO
CREATE TABLE [dbo].[Cash] (
    [ID] INT IDENTITY(1,1) PRIMARY KEY,
    [VNo] NVARCHAR(50) NULL,
    [Date] DATETIME NULL,
    [Customer] INT NULL,
    [Receipt] DECIMAL(18,2) NULL,
    [Notes] NVARCHAR(500) NULL
)
GO
CREATE TABLE [dbo].[Expenses] (
    [ID] INT IDENTITY(1,1) PRIMARY KEY,
    [VNo] NVARCHAR(50) NULL,
    [Date] DATETIME NULL,
    [Expenses] INT NULL,
    [Vehicle] INT NULL,
    [Amount] DECIMAL(18,2) NULL,
    [Narrations] NVARCHAR(500) NULL
)
GO
CREATE TABLE [dbo].[LoadChart] (
    [ID] INT IDENTITY(1,1) PRIMARY KEY,
    [VNo] INT NULL,
    [Date] DATETIME NULL,
    [Lorry] INT NULL,
    [Driver] INT NULL,
    [Place] INT NULL
)
GO
CREATE TABLE [dbo].[Reminder] (
    [ID] INT IDENTITY(1,1) PRIMARY KEY,
    [Date] DATETIME NULL,
    [Particular] NVARCHAR(500) NULL,
    [Username] INT NULL
)
GO
-- Read only by the trial count.
CREATE TABLE [dbo].[Master_Account] ([ID] INT IDENTITY(1,1) PRIMARY KEY, [Name] NVARCHAR(200) NULL)
GO
CREATE TABLE [dbo].[Master_Product] ([ID] INT IDENTITY(1,1) PRIMARY KEY, [Name] NVARCHAR(200) NULL)
GO
CREATE TABLE [dbo].[Sales_Body] ([ID] INT IDENTITY(1,1) PRIMARY KEY, [VNo] NVARCHAR(50) NULL)
GO
CREATE TABLE [dbo].[Cash_Body] ([ID] INT IDENTITY(1,1) PRIMARY KEY, [VNo] NVARCHAR(50) NULL)
GO
-- A customer's ledger: the opening balance, CREDIT bills (debit) and cash receipts (credit).
CREATE VIEW [dbo].[Ledger] AS
SELECT [Date], [ID] AS [Customer], N'Opening Balance' AS [Narrations],
       CASE WHEN [Balance] > 0 THEN [Balance] ELSE 0 END AS [Debit],
       CASE WHEN [Balance] < 0 THEN -[Balance] ELSE 0 END AS [Credit]
FROM [dbo].[Customer]
UNION ALL
SELECT [Date], [Customer], N'Bill ' + [VNo], ISNULL([Amount], 0), 0
FROM [dbo].[Transaction_Header] WHERE [Type] = 'CREDIT'
UNION ALL
SELECT [Date], [Customer], N'Receipt ' + [VNo] + ISNULL(N' ' + [Notes], N''), 0, ISNULL([Receipt], 0)
FROM [dbo].[Cash]
GO
-- Balance of every customer, with this month's debit and credit and the balance before this month.
CREATE VIEW [dbo].[View_Ledger] AS
SELECT C.[ID], C.[Parent], C.[Name], C.[Phone],
       ISNULL((SELECT SUM([Debit] - [Credit]) FROM [dbo].[Ledger] L WHERE L.[Customer] = C.[ID]), 0) AS [Balance],
       ISNULL((SELECT SUM([Debit]) FROM [dbo].[Ledger] L WHERE L.[Customer] = C.[ID]
               AND L.[Date] >= DATEFROMPARTS(YEAR(GETDATE()), MONTH(GETDATE()), 1)), 0) AS [Debit],
       ISNULL((SELECT SUM([Credit]) FROM [dbo].[Ledger] L WHERE L.[Customer] = C.[ID]
               AND L.[Date] >= DATEFROMPARTS(YEAR(GETDATE()), MONTH(GETDATE()), 1)), 0) AS [Credit],
       ISNULL((SELECT SUM([Debit] - [Credit]) FROM [dbo].[Ledger] L WHERE L.[Customer] = C.[ID]
               AND (L.[Date] IS NULL OR L.[Date] < DATEFROMPARTS(YEAR(GETDATE()), MONTH(GETDATE()), 1))), 0) AS [PreMonth]
FROM [dbo].[Customer] C
GO
-- Alerts: reminders that are due (for their user) and customers still owing from before this month.
CREATE VIEW [dbo].[Alert_List] AS
SELECT N'Reminder ' + CONVERT(NVARCHAR(20), [Date], 103) + N': ' + ISNULL([Particular], N'') AS [Info],
       NULL AS [Balance], [Username]
FROM [dbo].[Reminder] WHERE CONVERT(DATE, [Date]) <= CONVERT(DATE, GETDATE())
UNION ALL
SELECT [Name] + ISNULL(N' (' + [Phone] + N')', N''), [PreMonth], NULL
FROM [dbo].[View_Ledger] WHERE [PreMonth] > 0
GO
