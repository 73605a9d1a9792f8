-- The bill print's database for PostgreSQL: the plainest tables that hold what the procedures
-- print, and the four ssp_ procedures as functions that return their XML as text. Every attribute
-- is always present: empty text, or 0, for none. A bill, store or customer that is not there gives
-- a reply without the root element.

CREATE TABLE Store (
    StoreCode integer PRIMARY KEY,
    StoreName text NOT NULL DEFAULT '',
    StoreBrandName text NOT NULL DEFAULT '',
    Address1 text NOT NULL DEFAULT '',
    Address2 text NOT NULL DEFAULT '',
    Address3 text NOT NULL DEFAULT '',
    CityName text NOT NULL DEFAULT '',
    Pincode text NOT NULL DEFAULT '',
    LandLine text NOT NULL DEFAULT '',
    Fax text NOT NULL DEFAULT '',
    Email text NOT NULL DEFAULT '',
    CSTNumber text NOT NULL DEFAULT '',
    TINNumber text NOT NULL DEFAULT ''
);

CREATE TABLE Customer (
    CustomerCode integer PRIMARY KEY,
    CustomerName text NOT NULL DEFAULT '',
    CAAddress1 text NOT NULL DEFAULT '',
    CAAddress2 text NOT NULL DEFAULT '',
    CAAddress3 text NOT NULL DEFAULT '',
    CACityName text NOT NULL DEFAULT '',
    CAPinCode text NOT NULL DEFAULT '',
    CALandLine text NOT NULL DEFAULT '',
    CAMobile text NOT NULL DEFAULT '',
    TINNumber text NOT NULL DEFAULT '',
    CSTNumber text NOT NULL DEFAULT '',
    DLNumber text NOT NULL DEFAULT ''
);

-- CustomerCode 0, or none (given as empty), is a walk-in bill, named by CustomerName. TransId 1 is a sale, 2 a return.
CREATE TABLE BillHeader (
    StoreCode integer NOT NULL,
    TransactionSeries text NOT NULL,
    TransactionNumber integer NOT NULL,
    TransactionDate date NOT NULL,
    CustomerCode integer DEFAULT 0,
    CustomerName text NOT NULL DEFAULT '',
    AdditionalInformation text NOT NULL DEFAULT '',
    TransId integer NOT NULL DEFAULT 1,
    ROD numeric(12,2) NOT NULL DEFAULT 0,
    BillAmount numeric(12,2) NOT NULL DEFAULT 0,
    DiscountAmount numeric(12,2) NOT NULL DEFAULT 0,
    DiscountPercentage numeric(5,2) NOT NULL DEFAULT 0,
    PRIMARY KEY (StoreCode, TransactionSeries, TransactionNumber, TransactionDate)
);

-- One row a bill line, SNo in line order. A line that is not a billed item is a sub-line of the
-- billed item above it.
CREATE TABLE BillDetail (
    StoreCode integer NOT NULL,
    TransactionSeries text NOT NULL,
    TransactionNumber integer NOT NULL,
    TransactionDate date NOT NULL,
    SNo integer NOT NULL,
    IsBilledItem boolean NOT NULL DEFAULT true,
    ProductName text NOT NULL DEFAULT '',
    BatchDescription text NOT NULL DEFAULT '',
    Quantity numeric NOT NULL DEFAULT 0,
    Price numeric(12,2) NOT NULL DEFAULT 0,
    PDiscountAmt numeric(12,2) NOT NULL DEFAULT 0,
    Tax numeric(5,2) NOT NULL DEFAULT 0,
    TaxSymbol text NOT NULL DEFAULT '',
    TaxAmount numeric(12,2) NOT NULL DEFAULT 0,
    GrossAmount numeric(12,2) NOT NULL DEFAULT 0,
    GrossAmount1 numeric(12,2) NOT NULL DEFAULT 0,
    AmountWithOutProductDisc numeric(12,2) NOT NULL DEFAULT 0,
    CESS numeric(12,2) NOT NULL DEFAULT 0,
    TNGSTAmount numeric(12,2) NOT NULL DEFAULT 0,
    PRIMARY KEY (StoreCode, TransactionSeries, TransactionNumber, TransactionDate, SNo)
);

CREATE TABLE OptionGroup (
    OptionGroupDescription text PRIMARY KEY
);

CREATE TABLE OptionParameter (
    StoreCode integer NOT NULL,
    ParameterKey text NOT NULL,
    ParameterValue text NOT NULL DEFAULT '',
    PRIMARY KEY (StoreCode, ParameterKey)
);

CREATE TABLE NumberSeries (
    SeriesName text PRIMARY KEY
);

CREATE TABLE Setup (
    ClientName text NOT NULL
);

CREATE FUNCTION ssp_BillCopyHeader4Print("BDate" timestamp, "BSeries" text, "BNumber" integer, "SCode" integer)
RETURNS text LANGUAGE sql STABLE AS $$
    SELECT COALESCE((
        SELECT xmlelement(name "BillInfo", xmlelement(name "BillHeader", xmlattributes(
            COALESCE(h.CustomerCode::text, '') AS "CustomerCode", h.CustomerName AS "CustomerName",
            h.AdditionalInformation AS "AdditionalInformation", COALESCE(s.CityName, '') AS "StoreCity",
            h.TransId AS "TransId", h.ROD AS "ROD", h.BillAmount AS "BillAmount",
            h.DiscountAmount AS "DiscountAmount", h.DiscountPercentage AS "DiscountPercentage")))::text
        FROM BillHeader h LEFT JOIN Store s ON s.StoreCode = h.StoreCode
        WHERE h.StoreCode = "SCode" AND h.TransactionSeries = "BSeries"
          AND h.TransactionNumber = "BNumber" AND h.TransactionDate = "BDate"::date), 'No such bill')
$$;

CREATE FUNCTION ssp_BillCopyDetail4Print("BDate" timestamp, "BSeries" text, "BNumber" integer, "SCode" integer)
RETURNS text LANGUAGE sql STABLE AS $$
    SELECT COALESCE((
        SELECT xmlelement(name "BillInfo", xmlagg(xmlelement(name "Product", xmlattributes(
            d.SNo AS "SNo", d.IsBilledItem AS "IsBilledItem", d.ProductName AS "ProductName",
            d.BatchDescription AS "BatchDescription", d.Quantity AS "Quantity", d.Price AS "Price",
            d.PDiscountAmt AS "PDiscountAmt", d.Tax AS "Tax", d.TaxSymbol AS "TaxSymbol",
            d.TaxAmount AS "TaxAmount", d.GrossAmount AS "GrossAmount", d.GrossAmount1 AS "GrossAmount1",
            d.AmountWithOutProductDisc AS "AmountWithOutProductDisc", d.CESS AS "CESS",
            d.TNGSTAmount AS "TNGSTAmount")) ORDER BY d.SNo))::text
        FROM BillDetail d
        WHERE d.StoreCode = "SCode" AND d.TransactionSeries = "BSeries"
          AND d.TransactionNumber = "BNumber" AND d.TransactionDate = "BDate"::date
        HAVING count(*) > 0), 'No such bill')
$$;

CREATE FUNCTION ssp_GetStoreDetails4PrintOut(integer)
RETURNS text LANGUAGE sql STABLE AS $$
    SELECT COALESCE((
        SELECT xmlelement(name "StoreDetails", xmlelement(name "Store", xmlattributes(
            StoreName AS "StoreName", StoreBrandName AS "StoreBrandName", Address1 AS "Address1",
            Address2 AS "Address2", Address3 AS "Address3", CityName AS "CityName",
            Pincode AS "Pincode", LandLine AS "LandLine", Fax AS "Fax", Email AS "Email",
            CSTNumber AS "CSTNumber", TINNumber AS "TINNumber")))::text
        FROM Store WHERE StoreCode = $1), 'No such store')
$$;

-- The customer code arrives as text, as the bill header gives it.
CREATE FUNCTION ssp_GetCustomerDetails4PrintOut(text)
RETURNS text LANGUAGE sql STABLE AS $$
    SELECT COALESCE((
        SELECT xmlelement(name "CustomerDetails", xmlelement(name "Customer", xmlattributes(
            CustomerName AS "CustomerName", CAAddress1 AS "CAAddress1", CAAddress2 AS "CAAddress2",
            CAAddress3 AS "CAAddress3", CACityName AS "CACityName", CAPinCode AS "CAPinCode",
            CALandLine AS "CALandLine", CAMobile AS "CAMobile", TINNumber AS "TINNumber",
            CSTNumber AS "CSTNumber", DLNumber AS "DLNumber")))::text
        FROM Customer WHERE CustomerCode = $1::integer), 'No such customer')
$$;
