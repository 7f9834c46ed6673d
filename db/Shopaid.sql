-- The tables and procedures that the bill print reads, with only the columns that it reads.
-- The procedures return XML text, or a short plain message when the bill, store or customer isn't there.

CREATE TABLE Setup (
    SetupID integer PRIMARY KEY,
    Information text
);

CREATE TABLE Currency (
    CurrencyCode integer PRIMARY KEY,
    AlternateCurrencyCode text
);

CREATE TABLE Store (
    StoreCode integer PRIMARY KEY,
    StoreBrandName text,
    Address1 text,
    Address2 text,
    Address3 text,
    CityName text,
    Pincode text,
    LandLine text,
    CurrencyCode integer REFERENCES Currency
);

CREATE TABLE Customer (
    CustomerCode integer PRIMARY KEY,
    CustomerName text,
    CAAddress1 text,
    CAAddress2 text,
    CAAddress3 text,
    CACityName text,
    CAPinCode text,
    CALandLine text
);

CREATE TABLE BillHeader (
    StoreCode integer NOT NULL,
    BillDate date NOT NULL,
    BillSeries text NOT NULL,
    BillNumber integer NOT NULL,
    CustomerCode integer NOT NULL DEFAULT 0,
    BillAmount numeric(12, 2) NOT NULL,
    PRIMARY KEY (StoreCode, BillDate, BillSeries, BillNumber)
);

CREATE TABLE BillDetail (
    StoreCode integer NOT NULL,
    BillDate date NOT NULL,
    BillSeries text NOT NULL,
    BillNumber integer NOT NULL,
    LineNumber integer NOT NULL,
    AlternateProductCodes text,
    ProductName text,
    UDesc text,
    Quantity numeric(12, 3) NOT NULL,
    PriceWithoutPDisc numeric(12, 2) NOT NULL,
    GrossWithoutBDiscount numeric(12, 2) NOT NULL,
    PdiscountAmt numeric(12, 2) NOT NULL,
    Discount numeric(12, 2) NOT NULL,
    PRIMARY KEY (StoreCode, BillDate, BillSeries, BillNumber, LineNumber),
    FOREIGN KEY (StoreCode, BillDate, BillSeries, BillNumber) REFERENCES BillHeader
);

-- Flag is accepted as the caller hands it on; nothing reads it.
CREATE FUNCTION ssp_BillCopyHeader4Print(BDate timestamp, BSeries text, BNumber integer, SCode integer, Flag integer)
RETURNS text LANGUAGE sql STABLE AS $$
    SELECT COALESCE((
        SELECT xmlelement(name "BillInfo", xmlelement(name "BillHeader", xmlattributes(
                   CustomerCode AS "CustomerCode",
                   to_char(BillDate, 'DD/MM/YYYY') AS "BillDate",
                   BillAmount AS "BillAmount")))::text
        FROM BillHeader
        WHERE StoreCode = SCode AND BillDate = BDate::date AND BillSeries = BSeries AND BillNumber = BNumber),
        'Bill not found')
$$;

CREATE FUNCTION ssp_BillCopyDetail4Print(BDate timestamp, BSeries text, BNumber integer, SCode integer, Flag integer)
RETURNS text LANGUAGE sql STABLE AS $$
    SELECT CASE WHEN count(*) = 0 THEN 'Bill lines not found' ELSE
        xmlelement(name "BillInfo", xmlagg(xmlelement(name "Product", xmlattributes(
            COALESCE(AlternateProductCodes, '') AS "AlternateProductCodes",
            Quantity AS "Quantity",
            COALESCE(ProductName, '') AS "ProductName",
            COALESCE(UDesc, '') AS "UDesc",
            PriceWithoutPDisc AS "PriceWithoutPDisc",
            GrossWithoutBDiscount AS "GrossWithoutBDiscount",
            PdiscountAmt AS "PdiscountAmt",
            Discount AS "Discount")) ORDER BY LineNumber))::text END
    FROM BillDetail
    WHERE StoreCode = SCode AND BillDate = BDate::date AND BillSeries = BSeries AND BillNumber = BNumber
$$;

CREATE FUNCTION ssp_GetStoreDetails4PrintOut(Code integer)
RETURNS text LANGUAGE sql STABLE AS $$
    SELECT COALESCE((
        SELECT xmlelement(name "StoreDetails", xmlelement(name "Store", xmlattributes(
                   COALESCE(StoreBrandName, '') AS "StoreBrandName",
                   COALESCE(Address1, '') AS "Address1",
                   COALESCE(Address2, '') AS "Address2",
                   COALESCE(Address3, '') AS "Address3",
                   COALESCE(CityName, '') AS "CityName",
                   COALESCE(Pincode, '') AS "Pincode",
                   COALESCE(LandLine, '') AS "LandLine")))::text
        FROM Store
        WHERE StoreCode = Code),
        'Store not found')
$$;

CREATE FUNCTION ssp_GetCustomerDetails4PrintOut(Code text)
RETURNS text LANGUAGE sql STABLE AS $$
    SELECT COALESCE((
        SELECT xmlelement(name "CustomerDetails", xmlelement(name "Customer", xmlattributes(
                   COALESCE(CustomerName, '') AS "CustomerName",
                   COALESCE(CAAddress1, '') AS "CAAddress1",
                   COALESCE(CAAddress2, '') AS "CAAddress2",
                   COALESCE(CAAddress3, '') AS "CAAddress3",
                   COALESCE(CACityName, '') AS "CACityName",
                   COALESCE(CAPinCode, '') AS "CAPinCode",
                   COALESCE(CALandLine, '') AS "CALandLine")))::text
        FROM Customer
        WHERE CustomerCode::text = Code),
        'Customer not found')
$$;
