-- Schema and procedures that the bill print reads, for PostgreSQL. The procedures are functions
-- that answer XML text, or a short message where the bill or the store doesn't exist.

CREATE TABLE Setup (
    ClientName varchar(100) NOT NULL
);

CREATE TABLE Store (
    StoreCode int PRIMARY KEY,
    Address1 varchar(100),
    Address2 varchar(100),
    Address3 varchar(100),
    CityName varchar(50) NOT NULL DEFAULT '',
    Pincode varchar(10) NOT NULL DEFAULT '',
    Mobile varchar(20),
    LandLine varchar(20),
    Email varchar(100),
    DLNumber varchar(50),
    CIN varchar(30),
    GSTIN varchar(20)
);

CREATE TABLE BillHeader (
    StoreCode int NOT NULL REFERENCES Store,
    BillDate date NOT NULL,
    BillSeries varchar(10) NOT NULL,
    BillNumber int NOT NULL,
    BillTime time NOT NULL,
    DoctorName varchar(100),
    CustomerName varchar(100),
    GSTNumber varchar(20),
    CAMobile varchar(20),
    Address1 varchar(100),
    Address2 varchar(100),
    Address3 varchar(100),
    CACityName varchar(50) NOT NULL DEFAULT '',
    CAPincode varchar(10) NOT NULL DEFAULT '',
    PODStateName varchar(50),
    PODState varchar(10),
    TaxType int NOT NULL,
    CGST numeric(12, 4),
    SGST numeric(12, 4),
    IGST numeric(12, 4),
    UTGST numeric(12, 4),
    CESS numeric(12, 4),
    TotalVAT numeric(12, 4) NOT NULL,
    DiscountAmount numeric(12, 4),
    BillAmount numeric(12, 4) NOT NULL,
    PRIMARY KEY (StoreCode, BillDate, BillSeries, BillNumber)
);

CREATE TABLE BillLine (
    StoreCode int NOT NULL,
    BillDate date NOT NULL,
    BillSeries varchar(10) NOT NULL,
    BillNumber int NOT NULL,
    SNo int NOT NULL,
    ProductName varchar(100) NOT NULL,
    HSNCode varchar(20),
    BatchDescription varchar(50),
    ExpDate date,
    Quantity numeric(12, 3) NOT NULL,
    SaleUnit numeric(12, 3) NOT NULL,
    BillAmount numeric(12, 4) NOT NULL,
    GrossWithDiscount numeric(12, 4) NOT NULL,
    PRIMARY KEY (StoreCode, BillDate, BillSeries, BillNumber, SNo),
    FOREIGN KEY (StoreCode, BillDate, BillSeries, BillNumber) REFERENCES BillHeader
);

CREATE TABLE OptionGroup (
    OptionGroupCode int PRIMARY KEY,
    OptionGroupDescription varchar(50) NOT NULL
);

CREATE TABLE OptionParameter (
    OptionGroupCode int NOT NULL REFERENCES OptionGroup,
    StoreCode int NOT NULL REFERENCES Store,
    ParameterKey varchar(50) NOT NULL,
    ParameterValue varchar(200) NOT NULL DEFAULT '',
    PRIMARY KEY (OptionGroupCode, StoreCode, ParameterKey)
);

-- The bill header, amounts rounded to Prec decimals, with the store's GSTIN and the count of
-- lines; a null amount leaves its attribute out, but for DiscountAmount, which is then empty.
CREATE FUNCTION ssp_BillCopyHeader4Print("BDate" timestamp, "BSeries" varchar, "BNumber" int, "SCode" int, "Prec" int)
RETURNS text LANGUAGE sql STABLE AS $$
    SELECT COALESCE((
        SELECT xmlelement(name "BillInfo", xmlelement(name "BillHeader", xmlattributes(
            h.BillSeries || h.BillNumber AS "BillNumber",
            to_char(h.BillDate, 'DD/MM/YYYY') AS "BillDate",
            to_char(h.BillTime, 'HH24:MI') AS "BillTime",
            h.DoctorName AS "DoctorName",
            h.CustomerName AS "CustomerName",
            h.GSTNumber AS "GSTNumber",
            h.CAMobile AS "CAMobile",
            h.Address1 AS "Address1",
            h.Address2 AS "Address2",
            h.Address3 AS "Address3",
            h.CACityName AS "CACityName",
            h.CAPincode AS "CAPincode",
            h.PODStateName AS "PODStateName",
            h.PODState AS "PODState",
            s.GSTIN AS "StoreGSTIN",
            (SELECT count(*) FROM BillLine l WHERE (l.StoreCode, l.BillDate, l.BillSeries, l.BillNumber)
                = (h.StoreCode, h.BillDate, h.BillSeries, h.BillNumber)) AS "TotalItems",
            round(h.TotalVAT, "Prec") AS "TotalVAT",
            round(h.BillAmount, "Prec") AS "BillAmount",
            h.TaxType AS "TaxType",
            round(h.CGST, "Prec") AS "CGST",
            round(h.SGST, "Prec") AS "SGST",
            round(h.IGST, "Prec") AS "IGST",
            round(h.UTGST, "Prec") AS "UTGST",
            round(h.CESS, "Prec") AS "CESS",
            COALESCE(round(h.DiscountAmount, "Prec")::text, '') AS "DiscountAmount")))::text
        FROM BillHeader h JOIN Store s ON s.StoreCode = h.StoreCode
        WHERE h.StoreCode = "SCode" AND h.BillDate = "BDate"::date AND h.BillSeries = "BSeries" AND h.BillNumber = "BNumber"),
        'Bill not found')
$$;

-- One Product for each line of the bill, in line order, amounts rounded to Prec decimals.
CREATE FUNCTION ssp_BillCopyDetail4Print("BDate" timestamp, "BSeries" varchar, "BNumber" int, "SCode" int, "Prec" int)
RETURNS text LANGUAGE sql STABLE AS $$
    SELECT COALESCE((
        SELECT xmlelement(name "BillInfo", xmlagg(xmlelement(name "Product", xmlattributes(
            l.SNo AS "SNo",
            l.ProductName AS "ProductName",
            l.HSNCode AS "HSNCode",
            l.BatchDescription AS "BatchDescription",
            COALESCE(to_char(l.ExpDate, 'MM/YY'), '') AS "ExpDate1",
            l.Quantity AS "Quantity",
            l.SaleUnit AS "SaleUnit",
            round(l.BillAmount, "Prec") AS "BillAmount",
            round(l.GrossWithDiscount, "Prec") AS "GrossWithDiscount")) ORDER BY l.SNo))::text
        FROM BillLine l
        WHERE l.StoreCode = "SCode" AND l.BillDate = "BDate"::date AND l.BillSeries = "BSeries" AND l.BillNumber = "BNumber"
        HAVING count(*) > 0),
        'Bill not found')
$$;

CREATE FUNCTION ssp_GetStoreDetails4PrintOut("SCode" int)
RETURNS text LANGUAGE sql STABLE AS $$
    SELECT COALESCE((
        SELECT xmlelement(name "StoreDetails", xmlelement(name "Store", xmlattributes(
            s.Address1 AS "Address1",
            s.Address2 AS "Address2",
            s.Address3 AS "Address3",
            s.CityName AS "CityName",
            s.Pincode AS "Pincode",
            s.Mobile AS "Mobile",
            s.LandLine AS "LandLine",
            s.Email AS "Email",
            s.DLNumber AS "DLNumber",
            s.CIN AS "CIN")))::text
        FROM Store s WHERE s.StoreCode = "SCode"),
        'Store not found')
$$;
