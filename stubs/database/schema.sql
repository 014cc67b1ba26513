-- Stand-in for the host's database: the tables the print plug-in reads, and its two stored
-- procedures as PostgreSQL functions. Safe to load twice.
SET client_min_messages = warning;
CREATE TABLE IF NOT EXISTS Store (
    StoreCode int PRIMARY KEY,
    Address1 varchar(100) NOT NULL DEFAULT '',
    Address2 varchar(100) NOT NULL DEFAULT '',
    Address3 varchar(100) NOT NULL DEFAULT '',
    City int NOT NULL DEFAULT 0,
    CityName varchar(50) NOT NULL DEFAULT '',
    Pincode varchar(10) NOT NULL DEFAULT '',
    LandLine varchar(20) NOT NULL DEFAULT '',
    StoreBrandName varchar(100) NOT NULL DEFAULT '',
    DLNumber varchar(30) NOT NULL DEFAULT '',
    TINNumber varchar(30) NOT NULL DEFAULT '',
    CSTNumber varchar(30) NOT NULL DEFAULT ''
);

CREATE TABLE IF NOT EXISTS Supplier (
    SupplierCode varchar(20) PRIMARY KEY,
    SupplierName varchar(100) NOT NULL DEFAULT '',
    SPAddress1 varchar(100) NOT NULL DEFAULT '',
    SPAddress2 varchar(100) NOT NULL DEFAULT '',
    SPAddress3 varchar(100) NOT NULL DEFAULT '',
    TDCSTNumber varchar(30) NOT NULL DEFAULT '',
    TDTINNumber varchar(30) NOT NULL DEFAULT '',
    TDDLNumber varchar(30) NOT NULL DEFAULT '',
    SPLandLine varchar(20) NOT NULL DEFAULT '',
    SPMobile varchar(20) NOT NULL DEFAULT ''
);

-- One row: the client name and the number of decimal places of transaction amounts.
CREATE TABLE IF NOT EXISTS Setup (
    ClientName varchar(100) NOT NULL DEFAULT '',
    TransPrecision int NOT NULL DEFAULT 2
);
INSERT INTO Setup (ClientName) SELECT '' WHERE NOT EXISTS (SELECT 1 FROM Setup);

CREATE TABLE IF NOT EXISTS StoreOption (
    StoreCode int NOT NULL,
    ParamKey varchar(50) NOT NULL,
    OptionValue varchar(200) NOT NULL DEFAULT '',
    PRIMARY KEY (StoreCode, ParamKey)
);

CREATE TABLE IF NOT EXISTS GRNHeader (
    StoreCode int NOT NULL,
    GRNDate date NOT NULL,
    GRNSeries varchar(5) NOT NULL,
    GRNNumber int NOT NULL,
    SupplierCode varchar(20) NOT NULL,
    TransactionValidity int NOT NULL DEFAULT 0,
    NetAmount numeric(12,2) NOT NULL DEFAULT 0,
    InvoiceAmount numeric(12,2) NOT NULL DEFAULT 0,
    OtherDebits numeric(12,2) DEFAULT 0,
    OtherCredits numeric(12,2) DEFAULT 0,
    UserName varchar(50) NOT NULL DEFAULT '',
    DueDate date,
    GRNTime time NOT NULL DEFAULT '00:00',
    InvoiceNumber varchar(30) NOT NULL DEFAULT '',
    InvoiceDate date NOT NULL,
    DiscountPercentage numeric(5,2) NOT NULL DEFAULT 0,
    DiscountAmount numeric(12,2) NOT NULL DEFAULT 0,
    PONumber varchar(30) NOT NULL DEFAULT '',
    PODate date,
    TotalItems int NOT NULL DEFAULT 0,
    TotalQuantity numeric(12,2) NOT NULL DEFAULT 0,
    GrossAmount numeric(12,2) NOT NULL DEFAULT 0,
    PRIMARY KEY (StoreCode, GRNDate, GRNSeries, GRNNumber)
);

CREATE TABLE IF NOT EXISTS GRNDetail (
    StoreCode int NOT NULL,
    GRNDate date NOT NULL,
    GRNSeries varchar(5) NOT NULL,
    GRNNumber int NOT NULL,
    LineNo int NOT NULL,
    ProductCode varchar(20) NOT NULL,
    ProductName varchar(100) NOT NULL DEFAULT '',
    StockReceivedNew numeric(12,2) NOT NULL DEFAULT 0,
    Units varchar(10) NOT NULL DEFAULT '',
    PurchasePrice numeric(12,2) NOT NULL DEFAULT 0,
    PTax numeric(5,2) NOT NULL DEFAULT 0,
    MRP numeric(12,2) NOT NULL DEFAULT 0,
    STax numeric(12,2) NOT NULL DEFAULT 0,
    Amount numeric(12,2) NOT NULL DEFAULT 0,
    TotalAmount numeric(12,2) NOT NULL DEFAULT 0,
    TotalTax numeric(12,2) NOT NULL DEFAULT 0,
    PRIMARY KEY (StoreCode, GRNDate, GRNSeries, GRNNumber, LineNo)
);

-- The kind of a posted GRN: 3 GRN, 4 purchase return.
CREATE TABLE IF NOT EXISTS IndentInfo (
    StoreCode int NOT NULL,
    GRNDate date NOT NULL,
    GRNSeries varchar(5) NOT NULL,
    GRNNumber int NOT NULL,
    TransID int NOT NULL,
    PRIMARY KEY (StoreCode, GRNDate, GRNSeries, GRNNumber)
);

-- A temporary GRN that is not posted yet (TransID 37).
CREATE TABLE IF NOT EXISTS PendingGRNHeader (LIKE GRNHeader INCLUDING ALL, TransID int NOT NULL DEFAULT 37);
CREATE TABLE IF NOT EXISTS PendingGRNDetail (LIKE GRNDetail INCLUDING ALL);

-- Nothing (NULL) when the store or supplier does not exist.
CREATE OR REPLACE FUNCTION ssp_GetStoreDetails4PrintOut(p_store int) RETURNS text AS $$
    SELECT xmlelement(name "StoreDetails", xmlelement(name "Store", xmlattributes(
        Address1 AS "Address1", Address2 AS "Address2", Address3 AS "Address3", City AS "City",
        CityName AS "CityName", Pincode AS "Pincode", LandLine AS "LandLine",
        StoreBrandName AS "StoreBrandName", DLNumber AS "DLNumber", TINNumber AS "TINNumber",
        CSTNumber AS "CSTNumber")))::text
    FROM Store WHERE StoreCode = p_store
$$ LANGUAGE sql;

CREATE OR REPLACE FUNCTION ssp_GetSupplierDetails4PrintOut(p_supplier text) RETURNS text AS $$
    SELECT xmlelement(name "SupplierDetails", xmlelement(name "Supplier", xmlattributes(
        SupplierCode AS "SupplierCode", SupplierName AS "SupplierName", SPAddress1 AS "SPAddress1",
        SPAddress2 AS "SPAddress2", SPAddress3 AS "SPAddress3", TDCSTNumber AS "TDCSTNumber",
        TDTINNumber AS "TDTINNumber", TDDLNumber AS "TDDLNumber", SPLandLine AS "SPLandLine",
        SPMobile AS "SPMobile")))::text
    FROM Supplier WHERE SupplierCode = p_supplier
$$ LANGUAGE sql;
