-- Stand-in for the ERP company database (SQL Server stand-in, stubs/SqlServerStandIn): the tables the
-- plug-in reads by SQL and the DI API stand-in writes, and the VAT rate of the tax code the program names
-- (erpTaxCode), which the DI API stand-in derives a line's UnitPrice with. Plain T-SQL.

CREATE TABLE OINV (
    DocEntry int NOT NULL PRIMARY KEY,
    DocNum int NOT NULL,
    CardCode nvarchar(15) NULL,
    DocStatus char(1) NOT NULL DEFAULT 'O',
    DocTotal numeric(19,6) NULL,
    PaidToDate numeric(19,6) NOT NULL DEFAULT 0,
    U_DoctoSerieAdmin nvarchar(20) NULL,
    U_DoctoNoAdmin nvarchar(20) NULL
);
GO

CREATE TABLE OCRD (
    CardCode nvarchar(15) NOT NULL PRIMARY KEY,
    CardName nvarchar(100) NULL,
    U_CodAgencia nvarchar(20) NULL
);
GO

CREATE TABLE OITM (
    ItemCode nvarchar(20) NOT NULL PRIMARY KEY,
    ItemName nvarchar(100) NULL,
    U_UnidadNegocio nvarchar(20) NULL
);
GO

CREATE TABLE OACT (
    AcctCode nvarchar(15) NOT NULL PRIMARY KEY,
    AcctName nvarchar(100) NULL,
    Segment_0 nvarchar(20) NULL,
    Segment_1 nvarchar(20) NULL,
    Segment_2 nvarchar(20) NULL,
    Segment_3 nvarchar(20) NULL
);
GO

CREATE TABLE ODSC (
    BankCode nvarchar(30) NOT NULL PRIMARY KEY,
    BankName nvarchar(100) NULL
);
GO

CREATE TABLE DSC1 (
    BankCode nvarchar(30) NOT NULL,
    Account nvarchar(50) NOT NULL,
    PRIMARY KEY (BankCode, Account)
);
GO

CREATE TABLE OWTQ (
    DocEntry int NOT NULL PRIMARY KEY,
    DocNum int NULL,
    DocStatus char(1) NOT NULL DEFAULT 'O'
);
GO

CREATE TABLE OSTC (
    Code nvarchar(8) NOT NULL PRIMARY KEY,
    Name nvarchar(100) NULL,
    Rate numeric(19,6) NOT NULL DEFAULT 0
);
GO

INSERT INTO OSTC (Code, Name, Rate) VALUES ('IVA', 'IVA', 12);
GO

CREATE TABLE [@FE_RES] (
    Code nvarchar(50) NOT NULL PRIMARY KEY,
    U_Serie nvarchar(20) NULL,
    U_CodigoEst nvarchar(20) NULL,
    U_Siguiente int NULL
);
GO
