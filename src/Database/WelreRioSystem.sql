-- Schema of the WelreRioSystem database (SQL Server DDL): the tables that the WelreRioSystemDataSet
-- table adapters read and write, with the columns, types, lengths and keys of their SQL.

CREATE TABLE [dbo].[Zipcode] (
    [c_zipcode] NCHAR(10) NOT NULL PRIMARY KEY,
    [c_city] NCHAR(50) NULL,
    [c_county] NCHAR(50) NULL,
    [c_state] NCHAR(5) NULL,
    [c_active] BIT NULL,
    [c_terrcode] NCHAR(3) NULL,
    [c_taxcode] NCHAR(3) NULL,
    [c_dteupdated] DATETIME NULL,
    [c_subcity] NCHAR(50) NULL
);
