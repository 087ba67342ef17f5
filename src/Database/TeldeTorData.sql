-- Schema of the TeldeTorData database (SQL Server DDL): the tables that the TeldeTorDataDataSet
-- table adapters read and write, with the columns, types, lengths and keys of their SQL.

CREATE TABLE [dbo].[Customers] (
    [CustomerID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Title] NVARCHAR(20) NULL,
    [FirstName] NVARCHAR(30) NULL,
    [LastName] NVARCHAR(30) NULL,
    [Company] NVARCHAR(50) NULL,
    [Address] NVARCHAR(50) NULL,
    [City] NVARCHAR(50) NULL,
    [State] NVARCHAR(20) NULL,
    [ZIP] NVARCHAR(20) NULL,
    [Contact] NVARCHAR(50) NULL,
    [HomePhone] NVARCHAR(30) NULL,
    [WorkPhone] NVARCHAR(30) NULL,
    [Fax] NVARCHAR(30) NULL,
    [Email] NVARCHAR(50) NULL,
    [Notes] NVARCHAR(MAX) NULL,
    [Loc_Street] NVARCHAR(50) NULL,
    [Loc_City] NVARCHAR(50) NULL,
    [Loc_Directions] NVARCHAR(255) NULL,
    [LastService] DATETIME NULL,
    [OrigCost] DECIMAL(19,4) NULL,
    [FollowCost] DECIMAL(19,4) NULL,
    [Island] BIT NULL,
    [InActive] BIT NULL,
    [NoWarranty] BIT NULL,
    [Commercial] BIT NULL,
    [MonthChrg] DECIMAL(19,4) NULL,
    [Batch] NVARCHAR(10) NULL,
    [Ant_Mail] BIT NULL,
    [Rodent_Bait] BIT NULL,
    [RB_Cost] DECIMAL(19,4) NULL,
    [Clus_Flies] BIT NULL,
    [Quarterly] BIT NULL,
    [Ant_Freq] INT NULL,
    [Rodent_Freq] INT NULL,
    [ClustFly_Freq] INT NULL,
    [Cell_Phone] NVARCHAR(75) NULL,
    [other_freq] INT NULL,
    [othertext] NVARCHAR(50) NULL,
    [SC] DECIMAL(19,4) NULL,
    [CMPNum] NVARCHAR(255) NULL
);

CREATE TABLE [dbo].[InvoicesTbl] (
    [Invoice] NVARCHAR(20) NOT NULL PRIMARY KEY,
    [CustomerID] INT NOT NULL,
    [InvDate] DATETIME NULL,
    [DueDate] DATETIME NULL,
    [Start] DATETIME NULL,
    [Finish] DATETIME NULL
);

CREATE TABLE [dbo].[InvChrgsTbl] (
    [InvChrgID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Invoice] NVARCHAR(20) NOT NULL,
    [Units] INT NULL,
    [ServiceID] INT NULL,
    [Price] DECIMAL(19,4) NULL
);
