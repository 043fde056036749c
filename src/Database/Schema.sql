-- Tables, view and procedures (PostgreSQL functions) that the transfer-out print reads.

CREATE TABLE Setup (
    ClientName text NOT NULL
);

CREATE TABLE Stores (
    StoreCode integer PRIMARY KEY,
    StoreName text NOT NULL,
    StoreBrandName text,
    Address1 text,
    Address2 text,
    Address3 text,
    CityName text,
    Pincode text,
    StateName text,
    GSTStateCode text,
    LandLine text,
    GSTNumber text,
    CIN text,
    DLNumber text,
    DecimalPlaces integer NOT NULL DEFAULT 2,
    QtyDecimalPlaces integer NOT NULL DEFAULT 0
);

-- A store's option, named by its key or by its module and option numbers.
CREATE TABLE StoreOptions (
    StoreCode integer NOT NULL,
    ParamKey text,
    ModuleID integer,
    OptionID integer,
    OptionValue text NOT NULL
);

CREATE TABLE TransferOuts (
    TransferOutID serial PRIMARY KEY,
    StoreCode integer NOT NULL,
    TerminalNumber integer NOT NULL,
    TransferOutDate date NOT NULL,
    Series text NOT NULL,
    Number integer NOT NULL,
    ToStoreCode integer NOT NULL,
    TaxType integer NOT NULL,                       -- 0 none, 1 SGST and CGST, 2 IGST, 3 UTGST and CGST
    TransactionValidity integer NOT NULL DEFAULT 0, -- 1 cancelled
    Remarks text
);

CREATE TABLE TransferOutLines (
    TransferOutID integer NOT NULL REFERENCES TransferOuts,
    SNo integer NOT NULL,
    ProductName text NOT NULL,
    HSNCode text,
    BatchDescription text,
    ExpiryDate date,
    PurchaseUnit text,
    MRP numeric NOT NULL DEFAULT 0,
    Quantity numeric NOT NULL,
    Price numeric NOT NULL,
    TaxRate numeric NOT NULL DEFAULT 0, -- GST in percent, split by the transfer's TaxType
    CessRate numeric NOT NULL DEFAULT 0,
    PRIMARY KEY (TransferOutID, SNo)
);

-- Each line with its base value and its GST split by the transfer's TaxType.
CREATE VIEW TransferOutLineTaxes AS
SELECT r.*,
       BaseValue * CGSTRate / 100 AS CGSTAmount,
       BaseValue * SGSTRate / 100 AS SGSTAmount,
       BaseValue * UTGSTRate / 100 AS UTGSTAmount,
       BaseValue * IGSTRate / 100 AS IGSTAmount,
       BaseValue * CessRate / 100 AS CessAmount,
       BaseValue * (CGSTRate + SGSTRate + UTGSTRate + IGSTRate + CessRate) / 100 AS TaxAmount
FROM (SELECT l.*, t.TaxType, l.Quantity * l.Price AS BaseValue,
             CASE WHEN t.TaxType IN (1, 3) THEN l.TaxRate / 2 ELSE 0 END AS CGSTRate,
             CASE WHEN t.TaxType = 1 THEN l.TaxRate / 2 ELSE 0 END AS SGSTRate,
             CASE WHEN t.TaxType = 3 THEN l.TaxRate / 2 ELSE 0 END AS UTGSTRate,
             CASE WHEN t.TaxType = 2 THEN l.TaxRate ELSE 0 END AS IGSTRate
      FROM TransferOutLines l JOIN TransferOuts t ON t.TransferOutID = l.TransferOutID) r;

-- <StoreDetails><Store .../></StoreDetails>, every attribute present; a message for no such store.
CREATE FUNCTION ssp_GetStoreDetails4PrintOut(StoreCode text) RETURNS text LANGUAGE sql AS $$
SELECT coalesce(
    (SELECT xmlelement(name "StoreDetails", xmlelement(name "Store", xmlattributes(
                coalesce(s.Address1, '') AS "Address1", coalesce(s.Address2, '') AS "Address2",
                coalesce(s.Address3, '') AS "Address3", coalesce(s.LandLine, '') AS "LandLine",
                coalesce(s.StoreBrandName, '') AS "StoreBrandName", s.StoreName AS "StoreName",
                coalesce(s.GSTNumber, '') AS "GSTNumber", coalesce(s.CityName, '') AS "CityName",
                coalesce(s.Pincode, '') AS "Pincode", coalesce(s.CIN, '') AS "CIN",
                coalesce(s.DLNumber, '') AS "DLNumber", coalesce(s.StateName, '') AS "StateName",
                coalesce(s.GSTStateCode, '') AS "GSTStateCode")))::text
     FROM Stores s WHERE s.StoreCode::text = ssp_GetStoreDetails4PrintOut.StoreCode),
    'No store with code ' || ssp_GetStoreDetails4PrintOut.StoreCode)
$$;

-- The transfer's header; StoreGSTIN is the sending store's, GSTTINNumber and the state the
-- receiving store's. Amounts carry the sending store's decimal places.
CREATE FUNCTION ssp_TransferOutCopyHeaderXML4Print(ToDate timestamp, ToNumber integer, ToStore integer, FromStore integer, ToSeries text)
RETURNS text LANGUAGE sql AS $$
SELECT coalesce(
    (SELECT xmlelement(name "TransferOutCopy", xmlelement(name "TransferOut", xmlattributes(
                to_char(t.TransferOutDate, 'DD/MM/YYYY') AS "TransferOutDate", t.TaxType AS "TaxType",
                t.TransactionValidity AS "TransactionValidity",
                round(a.TotalAmount, f.DecimalPlaces) AS "TotalAmount",
                round(a.NetQuantity, f.QtyDecimalPlaces) AS "NetQuantity",
                coalesce(t.Remarks, '') AS "Remarks", coalesce(f.GSTNumber, '') AS "StoreGSTIN",
                coalesce(r.GSTNumber, '') AS "GSTTINNumber", coalesce(r.StateName, '') AS "StateName",
                coalesce(r.GSTStateCode, '') AS "GSTStateCode")))::text
     FROM TransferOuts t
     JOIN Stores f ON f.StoreCode = t.StoreCode
     LEFT JOIN Stores r ON r.StoreCode = t.ToStoreCode
     CROSS JOIN LATERAL (SELECT coalesce(sum(l.BaseValue + l.TaxAmount), 0) AS TotalAmount, coalesce(sum(l.Quantity), 0) AS NetQuantity
                         FROM TransferOutLineTaxes l WHERE l.TransferOutID = t.TransferOutID) a
     WHERE t.TransferOutDate = ToDate::date AND t.Series = ToSeries AND t.Number = ToNumber
       AND t.StoreCode = FromStore AND t.ToStoreCode = ToStore),
    'No transfer out ' || ToSeries || ToNumber || ' of ' || to_char(ToDate, 'DD/MM/YYYY') || ' from store ' || FromStore || ' to store ' || ToStore)
$$;

-- One ProductDetail a line. CSTValue and CGSTAmount hold the CGST, or for TaxType 2 the IGST;
-- LSTValue and SGSTAmount hold the SGST or UTGST.
CREATE FUNCTION ssp_TransferOutCopyDetailXML4Print(ToDate timestamp, ToNumber integer, ToStore integer, FromStore integer, ToSeries text)
RETURNS text LANGUAGE sql AS $$
SELECT coalesce(
    (SELECT xmlelement(name "TransferOutDetails", xmlagg(xmlelement(name "ProductDetail", xmlattributes(
                l.SNo AS "SNo", l.ProductName AS "ProductName", coalesce(l.HSNCode, '') AS "HSNCode",
                coalesce(l.BatchDescription, '') AS "BatchDescription",
                coalesce(to_char(l.ExpiryDate, 'MM/YY'), '') AS "ExpDate1", coalesce(l.PurchaseUnit, '') AS "PurchaseUnit",
                round(l.MRP, s.DecimalPlaces) AS "MRP", round(l.Quantity, s.QtyDecimalPlaces) AS "Quantity",
                round(l.Price, s.DecimalPlaces) AS "Price", round(l.BaseValue, s.DecimalPlaces) AS "BaseValue",
                trim_scale(l.CGSTRate + l.IGSTRate) AS "CSTValue",
                round(l.CGSTAmount + l.IGSTAmount, s.DecimalPlaces) AS "CGSTAmount",
                trim_scale(l.SGSTRate + l.UTGSTRate) AS "LSTValue",
                round(l.SGSTAmount + l.UTGSTAmount, s.DecimalPlaces) AS "SGSTAmount",
                trim_scale(l.CessRate) AS "CESSValue", round(l.CessAmount, s.DecimalPlaces) AS "CESSAmount",
                round(l.TaxAmount, s.DecimalPlaces) AS "TaxAmount",
                round(l.BaseValue + l.TaxAmount, s.DecimalPlaces) AS "TransactionAmount")) ORDER BY l.SNo))::text
     FROM TransferOuts t
     JOIN Stores s ON s.StoreCode = t.StoreCode
     JOIN TransferOutLineTaxes l ON l.TransferOutID = t.TransferOutID
     WHERE t.TransferOutDate = ToDate::date AND t.Series = ToSeries AND t.Number = ToNumber
       AND t.StoreCode = FromStore AND t.ToStoreCode = ToStore
     HAVING count(*) > 0),
    'No lines in transfer out ' || ToSeries || ToNumber)
$$;

-- One row for each tax rate of the transaction's lines (TransID 11: a transfer out).
CREATE FUNCTION SSP_GetTaxBreakUp4Transaction(TransDate timestamp, TransSeries text, TransNumber integer, StoreCode integer, TerminalNumber integer, TransID integer)
RETURNS TABLE ("Description" text, "Basevalue" numeric, "SGST" numeric, "UTGST" numeric, "CGST" numeric, "IGST" numeric, "Cess" numeric, "TaxAmount" numeric)
LANGUAGE sql AS $$
SELECT 'GST ' || trim_scale(l.TaxRate) || '%', sum(l.BaseValue), sum(l.SGSTAmount), sum(l.UTGSTAmount), sum(l.CGSTAmount),
       sum(l.IGSTAmount), sum(l.CessAmount), sum(l.TaxAmount)
FROM TransferOuts t JOIN TransferOutLineTaxes l ON l.TransferOutID = t.TransferOutID
WHERE TransID = 11 AND t.TransferOutDate = TransDate::date AND t.Series = TransSeries AND t.Number = TransNumber
  AND t.StoreCode = SSP_GetTaxBreakUp4Transaction.StoreCode AND t.TerminalNumber = SSP_GetTaxBreakUp4Transaction.TerminalNumber
GROUP BY l.TaxRate
ORDER BY l.TaxRate
$$;
