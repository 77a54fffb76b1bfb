-- The tables that the print reads, and its three procedures as functions that return the XML
-- text that AlvaVex parses, or a short message when nothing matches.

CREATE TABLE IF NOT EXISTS Setup (
    SetupID integer PRIMARY KEY,
    ClientName text NOT NULL DEFAULT '',
    Information text NOT NULL DEFAULT ''
);

CREATE TABLE IF NOT EXISTS OptionGroup (
    OptionGroupID integer PRIMARY KEY,
    OptionGroupDescription text NOT NULL
);

CREATE TABLE IF NOT EXISTS OptionParameter (
    OptionParameterID integer PRIMARY KEY,
    ParameterKey text NOT NULL,
    ParameterValue text NOT NULL DEFAULT ''
);

CREATE TABLE IF NOT EXISTS NumberSeries (
    SeriesName text PRIMARY KEY
);

CREATE TABLE IF NOT EXISTS Store (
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
    Mobile text NOT NULL DEFAULT '',
    TINNumber text NOT NULL DEFAULT '',
    CSTNumber text NOT NULL DEFAULT '',
    Precision integer NOT NULL DEFAULT 2
);

-- CustomerCode is the receiving store's code, 0 for none.
CREATE TABLE IF NOT EXISTS BillHeader (
    StoreCode integer NOT NULL,
    BillDate date NOT NULL,
    BillSeries text NOT NULL,
    BillNumber integer NOT NULL,
    CustomerCode integer NOT NULL DEFAULT 0,
    BillAmount numeric NOT NULL DEFAULT 0,
    OrderReference text NOT NULL DEFAULT '',
    AdditionalInformation text NOT NULL DEFAULT '',
    ROD numeric NOT NULL DEFAULT 0,
    PRIMARY KEY (StoreCode, BillDate, BillSeries, BillNumber)
);

-- A billed item has BilledSNo = SNo; a component has the SNo of its billed item.
CREATE TABLE IF NOT EXISTS BillDetail (
    StoreCode integer NOT NULL,
    BillDate date NOT NULL,
    BillSeries text NOT NULL,
    BillNumber integer NOT NULL,
    SNo integer NOT NULL,
    BilledSNo integer NOT NULL,
    ProductFullName text NOT NULL DEFAULT '',
    Weight numeric NOT NULL DEFAULT 0,
    Quantity numeric NOT NULL DEFAULT 0,
    Rate numeric NOT NULL DEFAULT 0,
    BillAmount numeric NOT NULL DEFAULT 0,
    Tax numeric NOT NULL DEFAULT 0,
    TaxAmount numeric NOT NULL DEFAULT 0,
    TransactionAmount numeric NOT NULL DEFAULT 0,
    PDiscountAmt numeric NOT NULL DEFAULT 0,
    MRP numeric NOT NULL DEFAULT 0,
    Discount numeric NOT NULL DEFAULT 0,
    PRIMARY KEY (StoreCode, BillDate, BillSeries, BillNumber, SNo)
);

-- PrintType selects the layout in the host; this print has one, so it is not read.
CREATE OR REPLACE FUNCTION ssp_BillCopyHeader4Print(BDate timestamp, BSeries text, BNumber integer, SCode integer, PrintType integer)
RETURNS text LANGUAGE sql AS $$
    SELECT coalesce((
        SELECT xmlelement(name "BillInfo", xmlelement(name "BillHeader", xmlattributes(
            h.BillAmount AS "BillAmount", h.CustomerCode AS "CustomerCode", h.OrderReference AS "OrderReference",
            h.AdditionalInformation AS "AdditionalInformation", h.ROD AS "ROD")))::text
        FROM BillHeader h
        WHERE h.StoreCode = SCode AND h.BillDate = BDate::date AND h.BillSeries = BSeries AND h.BillNumber = BNumber),
        'Bill not found')
$$;

-- Detail rows in bill order, each component right after its billed item.
CREATE OR REPLACE FUNCTION ssp_BillCopyDetail4Print(BDate timestamp, BSeries text, BNumber integer, SCode integer, PrintType integer)
RETURNS text LANGUAGE sql AS $$
    SELECT coalesce((
        SELECT xmlelement(name "BillInfo", xmlagg(xmlelement(name "Product", xmlattributes(
            d.SNo AS "SNo", d.SNo = d.BilledSNo AS "IsBilledItem", d.ProductFullName AS "ProductFullName",
            d.Weight AS "Weight", d.Quantity AS "Quantity", d.Rate AS "Rate", d.BillAmount AS "BillAmount",
            d.Tax AS "Tax", d.TaxAmount AS "TaxAmount", d.TransactionAmount AS "TransactionAmount",
            d.PDiscountAmt AS "PDiscountAmt", d.MRP AS "MRP", d.Discount AS "Discount"))
            ORDER BY d.BilledSNo, d.SNo <> d.BilledSNo, d.SNo))::text
        FROM BillDetail d
        WHERE d.StoreCode = SCode AND d.BillDate = BDate::date AND d.BillSeries = BSeries AND d.BillNumber = BNumber
        HAVING count(*) > 0),
        'Bill items not found')
$$;

-- The store code comes as a number or as text, so it is taken as either.
CREATE OR REPLACE FUNCTION ssp_GetStoreDetails4PrintOut(SCode anyelement)
RETURNS text LANGUAGE sql AS $$
    SELECT coalesce((
        SELECT xmlelement(name "StoreDetails", xmlelement(name "Store", xmlattributes(
            s.StoreName AS "StoreName", s.StoreBrandName AS "StoreBrandName", s.Address1 AS "Address1",
            s.Address2 AS "Address2", s.Address3 AS "Address3", s.CityName AS "CityName", s.Pincode AS "Pincode",
            s.LandLine AS "LandLine", s.Fax AS "Fax", s.Mobile AS "Mobile", s.TINNumber AS "TINNumber",
            s.CSTNumber AS "CSTNumber", s.Precision AS "Precision")))::text
        FROM Store s
        WHERE s.StoreCode = SCode::text::integer),
        'Store not found')
$$;
