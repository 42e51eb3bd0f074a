-- The shop's tables that the PO print formats read, and the two stored procedures that give a PO as XML.
-- PostgreSQL stands in for the shop's SQL Server. Safe to load again.

CREATE TABLE IF NOT EXISTS Setup (ClientName varchar(100) NOT NULL);

CREATE TABLE IF NOT EXISTS StoreOption (
    StoreCode int NOT NULL, ParamKey varchar(50) NOT NULL, OptionValue varchar(50) NOT NULL,
    PRIMARY KEY (StoreCode, ParamKey));

CREATE TABLE IF NOT EXISTS City (CityCode int PRIMARY KEY, CityName varchar(50) NOT NULL);

CREATE TABLE IF NOT EXISTS Currency (CurrencyCode int PRIMARY KEY, ShortDescription varchar(10) NOT NULL);

CREATE TABLE IF NOT EXISTS Store (
    StoreCode int PRIMARY KEY, StoreBrandName varchar(100) NOT NULL DEFAULT '',
    Address1 varchar(100) NOT NULL DEFAULT '', Address2 varchar(100) NOT NULL DEFAULT '',
    Address3 varchar(100) NOT NULL DEFAULT '', City int NOT NULL DEFAULT 0, Pincode varchar(10) NOT NULL DEFAULT '',
    TINNumber varchar(20) NOT NULL DEFAULT '', CSTNumber varchar(20) NOT NULL DEFAULT '');

CREATE TABLE IF NOT EXISTS Supplier (
    SupplierCode varchar(20) PRIMARY KEY, SupplierName varchar(100) NOT NULL,
    SPAddress1 varchar(100) NOT NULL DEFAULT '', SPAddress2 varchar(100) NOT NULL DEFAULT '',
    SPAddress3 varchar(100) NOT NULL DEFAULT '', SPCity int NOT NULL DEFAULT 0, SPPinCode varchar(10) NOT NULL DEFAULT '',
    TDTINNumber varchar(20) NOT NULL DEFAULT '', TDCSTNumber varchar(20) NOT NULL DEFAULT '',
    CurrencyCode int NOT NULL DEFAULT 0);

CREATE TABLE IF NOT EXISTS Tax (
    TaxCode int PRIMARY KEY, TaxDescription varchar(50) NOT NULL,
    CentralSalesTax numeric(6,2) NOT NULL DEFAULT 0, LocalSalesTax numeric(6,2) NOT NULL DEFAULT 0);

CREATE TABLE IF NOT EXISTS Product (
    BarCode varchar(20) PRIMARY KEY, AlternateProductCodes varchar(50) NOT NULL DEFAULT '',
    ProductName varchar(100) NOT NULL, MRP numeric(12,2) NOT NULL);

CREATE TABLE IF NOT EXISTS POHeader (
    StoreCode int NOT NULL, POSeries varchar(10) NOT NULL, PONumber int NOT NULL, PODate date NOT NULL,
    SupplierCode varchar(20) NOT NULL DEFAULT '', PODeliveryDate date NOT NULL, POValidityDate date NOT NULL,
    IsPending boolean NOT NULL DEFAULT false,
    PRIMARY KEY (StoreCode, POSeries, PONumber, PODate));

CREATE TABLE IF NOT EXISTS PODetail (
    StoreCode int NOT NULL, POSeries varchar(10) NOT NULL, PONumber int NOT NULL, PODate date NOT NULL,
    SerialNo int NOT NULL, BarCode varchar(20) NOT NULL REFERENCES Product,
    PurchasePrice numeric(12,2) NOT NULL, StockOrdered int NOT NULL, PurchaseTaxCode int NOT NULL REFERENCES Tax,
    DiscountPer numeric(5,2) NOT NULL DEFAULT 0, DiscountAmt numeric(12,2) NOT NULL DEFAULT 0,
    Vat numeric(12,2) NOT NULL DEFAULT 0,
    PRIMARY KEY (StoreCode, POSeries, PONumber, PODate, SerialNo),
    FOREIGN KEY (StoreCode, POSeries, PONumber, PODate) REFERENCES POHeader ON DELETE CASCADE);

-- <POCopy><PO SupplierCode=".." PODate=".." PODeliveryDate=".." POValidityDate=".."/></POCopy>
CREATE OR REPLACE FUNCTION ssp_POCopyHeaderXML(p_PODate date, p_POSeries text, p_PONumber int, p_StoreCode int,
    p_IsPending boolean, p_Format text) RETURNS text LANGUAGE plpgsql AS $$
DECLARE
    Result text;
BEGIN
    SELECT xmlelement(name "POCopy", xmlelement(name "PO", xmlattributes(SupplierCode AS "SupplierCode",
               PODate AS "PODate", PODeliveryDate AS "PODeliveryDate", POValidityDate AS "POValidityDate")))
      INTO Result
      FROM POHeader
     WHERE StoreCode = p_StoreCode AND POSeries = p_POSeries AND PONumber = p_PONumber AND PODate = p_PODate
       AND IsPending = p_IsPending;
    IF Result IS NULL THEN
        RAISE EXCEPTION 'PO % of store % dated % not found', p_POSeries || p_PONumber, p_StoreCode, p_PODate;
    END IF;
    RETURN Result;
END $$;

-- <PODetails><Products BarCode=".." .../>, one a line</PODetails>, amounts in the format given ("0.00").
CREATE OR REPLACE FUNCTION ssp_POCopyDetailXML4Torrezo(p_PODate date, p_POSeries text, p_PONumber int,
    p_StoreCode int, p_IsPending boolean, p_Format text) RETURNS text LANGUAGE sql AS $$
    SELECT xmlelement(name "PODetails", xmlagg(xmlelement(name "Products", xmlattributes(
               d.BarCode AS "BarCode", p.AlternateProductCodes AS "AlternateProductCodes",
               p.ProductName AS "ProductName", round(d.PurchasePrice, f.Decimals) AS "PurchasePrice",
               d.StockOrdered AS "StockOrdered", round(p.MRP, f.Decimals) AS "MRP",
               d.PurchaseTaxCode AS "PurchaseTaxCode", t.TaxDescription AS "TaxDescription",
               round(d.Vat, f.Decimals) AS "Vat", d.DiscountPer AS "DiscountPer",
               round(d.DiscountAmt, f.Decimals) AS "DiscountAmt")) ORDER BY d.SerialNo))::text
      FROM POHeader h
      JOIN PODetail d USING (StoreCode, POSeries, PONumber, PODate)
      JOIN Product p ON p.BarCode = d.BarCode
      JOIN Tax t ON t.TaxCode = d.PurchaseTaxCode
     CROSS JOIN (SELECT length(p_Format) - coalesce(nullif(strpos(p_Format, '.'), 0), length(p_Format))) f(Decimals)
     WHERE h.StoreCode = p_StoreCode AND h.POSeries = p_POSeries AND h.PONumber = p_PONumber
       AND h.PODate = p_PODate AND h.IsPending = p_IsPending
$$;
