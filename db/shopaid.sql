-- The shop's database: schema, the procedures that the purchase order print reads, and sample data.
-- Loading it again drops and recreates everything.
SET client_min_messages = warning;
DROP TABLE IF EXISTS PODetail, POHeader, Supplier, StoreOption, Store, City, Currency, ClientInfo CASCADE;

CREATE TABLE ClientInfo (ClientName varchar(50) NOT NULL);

CREATE TABLE Currency (
    CurrencyCode integer PRIMARY KEY,
    CurrencyDescription varchar(50) NOT NULL
);

CREATE TABLE City (
    CityCode integer PRIMARY KEY,
    CityName varchar(50) NOT NULL
);

CREATE TABLE Store (
    StoreCode integer PRIMARY KEY,
    StoreName varchar(50) NOT NULL DEFAULT '',
    StoreBrandName varchar(50) NOT NULL DEFAULT '',
    Address1 varchar(100) NOT NULL DEFAULT '',
    Address2 varchar(100) NOT NULL DEFAULT '',
    Address3 varchar(100) NOT NULL DEFAULT '',
    CityCode integer NOT NULL DEFAULT 0,
    Pincode varchar(10) NOT NULL DEFAULT '',
    LandLine varchar(20) NOT NULL DEFAULT '',
    TINNumber varchar(20) NOT NULL DEFAULT '',
    CSTNumber varchar(20) NOT NULL DEFAULT '',
    DLNumber varchar(40) NOT NULL DEFAULT '',
    CurrencyCode integer NOT NULL DEFAULT 0,
    Precision integer NOT NULL DEFAULT 2
);

-- Store options: type 1 holds store settings; 118 turns the cancelled-order watermark on, 119 is its text.
CREATE TABLE StoreOption (
    OptionType integer NOT NULL,
    OptionCode integer NOT NULL,
    StoreCode integer NOT NULL REFERENCES Store,
    OptionValue varchar(100) NOT NULL,
    PRIMARY KEY (OptionType, OptionCode, StoreCode)
);

-- PaymentMode: 1 cash, 2 credit, -1 none.
CREATE TABLE Supplier (
    SupplierCode varchar(20) PRIMARY KEY,
    SupplierName varchar(100) NOT NULL,
    Address1 varchar(100) NOT NULL DEFAULT '',
    Address2 varchar(100) NOT NULL DEFAULT '',
    Address3 varchar(100) NOT NULL DEFAULT '',
    CityCode integer NOT NULL DEFAULT 0,
    PinCode varchar(10) NOT NULL DEFAULT '',
    LandLine varchar(20) NOT NULL DEFAULT '',
    Mobile varchar(20) NOT NULL DEFAULT '',
    CSTNumber varchar(20) NOT NULL DEFAULT '',
    TINNumber varchar(20) NOT NULL DEFAULT '',
    DLNumber varchar(40) NOT NULL DEFAULT '',
    PaymentMode integer NOT NULL DEFAULT -1,
    Remarks varchar(200) NOT NULL DEFAULT ''
);

-- TransactionValidity 1 marks a cancelled order. A pending order is kept apart from a confirmed one.
CREATE TABLE POHeader (
    StoreCode integer NOT NULL REFERENCES Store,
    PONumber integer NOT NULL,
    IsPending boolean NOT NULL,
    PODate date NOT NULL,
    SupplierCode varchar(20) NOT NULL REFERENCES Supplier,
    DeliveryMode varchar(50) NOT NULL DEFAULT '',
    Remarks varchar(200) NOT NULL DEFAULT '',
    TransactionValidity integer NOT NULL DEFAULT 0,
    UserName varchar(50) NOT NULL DEFAULT '',
    ApprovedBy varchar(50) NOT NULL DEFAULT '',
    CancelledReason varchar(200) NOT NULL DEFAULT '',
    UserCancelled varchar(50) NOT NULL DEFAULT '',
    PRIMARY KEY (StoreCode, PONumber, IsPending)
);

CREATE TABLE PODetail (
    StoreCode integer NOT NULL,
    PONumber integer NOT NULL,
    IsPending boolean NOT NULL,
    LineNumber integer NOT NULL,
    ProductName varchar(100) NOT NULL,
    AlternateProductCodes varchar(50) NOT NULL DEFAULT '',
    PurchaseUnit varchar(20) NOT NULL DEFAULT '',
    StockOrdered integer NOT NULL,
    PurchasePrice numeric(12, 3) NOT NULL,
    TaxDescription varchar(50) NOT NULL DEFAULT '',
    TaxPercent numeric(5, 2) NOT NULL DEFAULT 0,
    PRIMARY KEY (StoreCode, PONumber, IsPending, LineNumber),
    FOREIGN KEY (StoreCode, PONumber, IsPending) REFERENCES POHeader
);

-- The procedures return XML text, or raise an error when they find no record. Every attribute is
-- present, empty where there is no value.
CREATE OR REPLACE FUNCTION ssp_GetStoreDetails4PrintOut(p_StoreCode integer) RETURNS text AS $$
DECLARE
    result text;
BEGIN
    SELECT xmlelement(name "StoreDetails", xmlelement(name "Store", xmlattributes(
        s.StoreName AS "StoreName", s.StoreBrandName AS "StoreBrandName", s.Address1 AS "Address1",
        s.Address2 AS "Address2", s.Address3 AS "Address3", s.CityCode AS "City",
        coalesce(c.CityName, '') AS "CityName", s.Pincode AS "Pincode", s.LandLine AS "LandLine",
        s.TINNumber AS "TINNumber", s.CSTNumber AS "CSTNumber", s.DLNumber AS "DLNumber",
        s.CurrencyCode AS "CurrencyCode", s.Precision AS "Precision")))::text
    INTO result
    FROM Store s LEFT JOIN City c ON c.CityCode = s.CityCode
    WHERE s.StoreCode = p_StoreCode;
    IF result IS NULL THEN
        RAISE EXCEPTION 'Store % not found', p_StoreCode;
    END IF;
    RETURN result;
END
$$ LANGUAGE plpgsql;

CREATE OR REPLACE FUNCTION ssp_GetSupplierDetails4PrintOut(p_SupplierCode varchar) RETURNS text AS $$
DECLARE
    result text;
BEGIN
    SELECT xmlelement(name "SupplierDetails", xmlelement(name "Supplier", xmlattributes(
        s.SupplierCode AS "SupplierCode", s.SupplierName AS "SupplierName", s.Address1 AS "SPAddress1",
        s.Address2 AS "SPAddress2", s.Address3 AS "SPAddress3", coalesce(c.CityName, '') AS "SPCity",
        s.PinCode AS "SPPinCode", s.LandLine AS "SPLandLine", s.Mobile AS "SPMobile",
        s.CSTNumber AS "TDCSTNumber", s.TINNumber AS "TDTINNumber", s.DLNumber AS "TDDLNumber",
        s.PaymentMode AS "PDPaymentMode", s.Remarks AS "SPRemarks")))::text
    INTO result
    FROM Supplier s LEFT JOIN City c ON c.CityCode = s.CityCode
    WHERE s.SupplierCode = p_SupplierCode;
    IF result IS NULL THEN
        RAISE EXCEPTION 'Supplier % not found', p_SupplierCode;
    END IF;
    RETURN result;
END
$$ LANGUAGE plpgsql;

-- p_Format is a number format such as '0.00': its digits and point mean the same to to_char.
CREATE OR REPLACE FUNCTION ssp_POCopyHeaderXML(p_PODate timestamp, p_PONumber integer, p_StoreCode integer,
    p_IsPending boolean, p_Format text) RETURNS text AS $$
DECLARE
    result text;
BEGIN
    SELECT xmlelement(name "POCopy", xmlelement(name "POHeader", xmlattributes(
        h.SupplierCode AS "SupplierCode", h.TransactionValidity AS "TransactionValidity",
        h.DeliveryMode AS "DeliveryMode", h.Remarks AS "Remarks", t.TotalQty AS "TotalQty",
        to_char(t.SubTotal, 'FM999999999' || p_Format) AS "SubTotal",
        to_char(t.TotalVat, 'FM999999999' || p_Format) AS "TotalVat",
        to_char(t.SubTotal + t.TotalVat, 'FM999999999' || p_Format) AS "TotalAmount",
        h.UserName AS "UserName", h.ApprovedBy AS "ApprovedBY", h.CancelledReason AS "CancelledReason",
        h.UserCancelled AS "UserCancelled")))::text
    INTO result
    FROM POHeader h
    CROSS JOIN LATERAL (
        SELECT coalesce(sum(d.StockOrdered), 0) AS TotalQty,
               coalesce(sum(d.StockOrdered * d.PurchasePrice), 0) AS SubTotal,
               coalesce(sum(d.StockOrdered * d.PurchasePrice * d.TaxPercent / 100), 0) AS TotalVat
        FROM PODetail d
        WHERE (d.StoreCode, d.PONumber, d.IsPending) = (h.StoreCode, h.PONumber, h.IsPending)) t
    WHERE h.StoreCode = p_StoreCode AND h.PONumber = p_PONumber AND h.IsPending = p_IsPending
      AND h.PODate = p_PODate::date;
    IF result IS NULL THEN
        RAISE EXCEPTION 'Purchase order % of % not found', p_PONumber, p_PODate::date;
    END IF;
    RETURN result;
END
$$ LANGUAGE plpgsql;

CREATE OR REPLACE FUNCTION ssp_POCopyDetailXML(p_PODate timestamp, p_PONumber integer, p_StoreCode integer,
    p_IsPending boolean, p_Format text) RETURNS text AS $$
DECLARE
    result text;
BEGIN
    SELECT xmlelement(name "PODetails", xmlagg(xmlelement(name "Product", xmlattributes(
        d.LineNumber AS "SNo", d.ProductName AS "ProductName", d.AlternateProductCodes AS "AlternateProductCodes",
        d.PurchaseUnit AS "PurchaseUnit", d.StockOrdered AS "StockOrdered",
        to_char(d.PurchasePrice, 'FM999999999' || p_Format) AS "PurchasePrice",
        d.TaxDescription AS "TaxDescription",
        to_char(d.StockOrdered * d.PurchasePrice * (1 + d.TaxPercent / 100), 'FM999999999' || p_Format) AS "NetAmount"))
        ORDER BY d.LineNumber))::text
    INTO result
    FROM POHeader h
    JOIN PODetail d ON (d.StoreCode, d.PONumber, d.IsPending) = (h.StoreCode, h.PONumber, h.IsPending)
    WHERE h.StoreCode = p_StoreCode AND h.PONumber = p_PONumber AND h.IsPending = p_IsPending
      AND h.PODate = p_PODate::date
    HAVING count(*) > 0;
    IF result IS NULL THEN
        RAISE EXCEPTION 'Lines of purchase order % of % not found', p_PONumber, p_PODate::date;
    END IF;
    RETURN result;
END
$$ LANGUAGE plpgsql;

-- Sample data
INSERT INTO ClientInfo VALUES ('SylezoWorld');
INSERT INTO Currency VALUES (1, 'Indian Rupees'), (2, 'Dinars');
INSERT INTO City VALUES (1, 'Kochi'), (2, 'Chennai');

INSERT INTO Store (StoreCode, StoreName, StoreBrandName, Address1, Address2, Address3, CityCode, Pincode,
    LandLine, TINNumber, CSTNumber, DLNumber, CurrencyCode, Precision) VALUES
    (1, 'Kochi', 'Sylezo Pharmacy', '12 Marine Drive', 'Ernakulam', 'Kerala', 1, '682031',
     '0484-2351234', '32070123456', 'CST-4471', 'KL-EKM-20B-1234', 0, 2),
    (2, 'Chennai', 'Sylezo Medicals', '45 Anna Salai', '', 'Tamil Nadu', 2, '600018',
     '', '33190654321', '', '', 2, 3);
INSERT INTO StoreOption VALUES (1, 118, 2, '1'), (1, 119, 2, 'Cancelled');

INSERT INTO Supplier (SupplierCode, SupplierName, Address1, Address2, Address3, CityCode, PinCode, LandLine,
    Mobile, CSTNumber, TINNumber, DLNumber, PaymentMode, Remarks) VALUES
    ('S001', 'Kerala Drug House', '7 Broadway', 'Near Boat Jetty', 'Ernakulam', 1, '682011', '0484-2367890',
     '9847012345', 'CST-9912', '32079876543', 'KL-EKM-21B-5678', 2, '30 days credit'),
    ('S002', 'Madras Pharma Agencies', '3 Mount Road', '', '', 2, '600002', '',
     '9841098765', '', '33190112233', '', 1, '');

INSERT INTO POHeader (StoreCode, PONumber, IsPending, PODate, SupplierCode, DeliveryMode, Remarks,
    TransactionValidity, UserName, ApprovedBy, CancelledReason, UserCancelled) VALUES
    (1, 101, false, '2026-12-01', 'S001', 'Door Delivery', 'Urgent', 0, 'Anil', 'Beena', '', ''),
    (1, 102, true, '2026-12-02', 'S002', 'Pick Up', 'Awaiting approval', 0, 'Anil', '', '', ''),
    (2, 201, false, '2026-12-03', 'S002', 'Courier', 'Monthly stock', 1, 'Ravi', 'Latha', 'Supplier out of stock', 'Latha');

INSERT INTO PODetail (StoreCode, PONumber, IsPending, LineNumber, ProductName, AlternateProductCodes,
    PurchaseUnit, StockOrdered, PurchasePrice, TaxDescription, TaxPercent) VALUES
    (1, 101, false, 1, 'Paracetamol 500mg', 'PCM500', 'Strip', 10, 12.5, 'VAT 5%', 5),
    (1, 101, false, 2, 'Amoxicillin 250mg', 'AMX250', 'Strip', 5, 48, 'VAT 5%', 5),
    (1, 101, false, 3, 'Cough Syrup 100ml', '', 'Bottle', 20, 35.25, 'VAT 12.5%', 12.5),
    (1, 102, true, 1, 'Vitamin C 500mg', 'VTC500', 'Strip', 8, 20, 'VAT 5%', 5),
    (1, 102, true, 2, 'Antacid Gel 170ml', '', 'Bottle', 6, 62.4, 'VAT 12.5%', 12.5),
    (2, 201, false, 1, 'Insulin Pen', 'INS100', 'Box', 4, 455.125, 'VAT 5%', 5),
    (2, 201, false, 2, 'Glucose Strips', 'GLS50', 'Box', 3, 610, 'VAT 5%', 5);
