-- The tables and the stored function that the transfer-out print reads, on PostgreSQL 15.
-- Loading this file again is harmless.

CREATE TABLE IF NOT EXISTS Store (
    StoreCode integer PRIMARY KEY,
    StoreName varchar(100) NOT NULL,
    StoreBrandName varchar(100),
    Address1 varchar(100),
    Address2 varchar(100),
    Address3 varchar(100),
    LandLine varchar(30),
    TINNumber varchar(30),
    CSTNumber varchar(30),
    DLNumber varchar(30)
);

CREATE TABLE IF NOT EXISTS Setup (
    SetupID integer PRIMARY KEY,
    ClientName varchar(100),
    Information varchar(1000),
    AmountPrecision integer NOT NULL DEFAULT 2,
    PM varchar(30)
);

CREATE TABLE IF NOT EXISTS StoreOption (
    ModuleID integer,
    OptionID integer,
    ParamKey varchar(50),
    StoreID integer NOT NULL,
    OptionValue varchar(1000)
);

CREATE TABLE IF NOT EXISTS TransferOutHeader (
    FromStore integer NOT NULL,
    ToSeries varchar(10) NOT NULL,
    ToNumber integer NOT NULL,
    ToDate date NOT NULL,
    ToStore integer NOT NULL,
    TransactionValidity smallint NOT NULL DEFAULT 0 CHECK (TransactionValidity IN (0, 1)),
    Remarks varchar(500),
    PRIMARY KEY (FromStore, ToSeries, ToNumber)
);

CREATE TABLE IF NOT EXISTS TransferOutDetail (
    FromStore integer NOT NULL,
    ToSeries varchar(10) NOT NULL,
    ToNumber integer NOT NULL,
    SNo integer NOT NULL,
    ProductName varchar(100),
    Style varchar(50),
    EANCode varchar(20),
    Article varchar(50),
    Color varchar(30),
    Size varchar(10),
    Quantity integer NOT NULL,
    MRP numeric(12, 2) NOT NULL,
    PRIMARY KEY (FromStore, ToSeries, ToNumber, SNo),
    FOREIGN KEY (FromStore, ToSeries, ToNumber) REFERENCES TransferOutHeader
);

-- <StoreDetails><Store StoreName=".." .. DLNumber=".."/></StoreDetails>, "" for a missing value;
-- for an unknown store <StoreDetails/>, which has no Store.
CREATE OR REPLACE FUNCTION ssp_GetStoreDetails4PrintOut(p_StoreCode integer) RETURNS text
LANGUAGE sql STABLE AS $$
    SELECT xmlelement(name "StoreDetails",
        (SELECT xmlelement(name "Store", xmlattributes(
                    StoreName AS "StoreName",
                    coalesce(StoreBrandName, '') AS "StoreBrandName",
                    coalesce(Address1, '') AS "Address1",
                    coalesce(Address2, '') AS "Address2",
                    coalesce(Address3, '') AS "Address3",
                    coalesce(LandLine, '') AS "LandLine",
                    coalesce(TINNumber, '') AS "TINNumber",
                    coalesce(CSTNumber, '') AS "CSTNumber",
                    coalesce(DLNumber, '') AS "DLNumber"))
         FROM Store WHERE StoreCode = p_StoreCode))::text
$$;
