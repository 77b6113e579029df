-- Stand-in for the host's database: the tables, the store-details function and the sample data
-- that the stubs in this folder read. start-db.sh loads it into a fresh database.

CREATE TABLE setup (
    clientname text NOT NULL
);

CREATE TABLE stores (
    storecode integer PRIMARY KEY,
    storename text NOT NULL,
    address1 text NOT NULL DEFAULT '',
    address2 text NOT NULL DEFAULT '',
    address3 text NOT NULL DEFAULT '',
    landline text NOT NULL DEFAULT '',
    tinnumber text NOT NULL DEFAULT '',
    dlnumber text NOT NULL DEFAULT '',
    precision integer NOT NULL DEFAULT 2
);

CREATE TABLE storeoptions (
    storecode integer NOT NULL REFERENCES stores,
    optiontype integer NOT NULL,
    optioncode integer NOT NULL,
    optionvalue text NOT NULL,
    PRIMARY KEY (storecode, optiontype, optioncode)
);

CREATE TABLE transfers (
    id serial PRIMARY KEY,
    transferdate date NOT NULL,
    series text NOT NULL,
    transfernumber integer NOT NULL,
    fromstore integer NOT NULL REFERENCES stores,
    tostore integer NOT NULL REFERENCES stores,
    validity integer NOT NULL DEFAULT 0,
    remarks text NOT NULL DEFAULT '',
    UNIQUE (transferdate, series, transfernumber, fromstore, tostore)
);

CREATE TABLE transferlines (
    transferid integer NOT NULL REFERENCES transfers ON DELETE CASCADE,
    lineno integer NOT NULL,
    productcode text NOT NULL,
    productname text NOT NULL,
    itemcost numeric(12, 4) NOT NULL,
    batchdescription text NOT NULL DEFAULT '',
    expirydate text NOT NULL DEFAULT '',
    purchaseunit text NOT NULL DEFAULT '',
    quantity numeric(12, 3) NOT NULL,
    mrp numeric(12, 4) NOT NULL,
    unitmrp numeric(12, 4) NOT NULL,
    purchasetax numeric(6, 2) NOT NULL DEFAULT 0,
    PRIMARY KEY (transferid, lineno)
);

-- <StoreDetails><Store .../></StoreDetails> for the store; raises an error for an unknown one.
CREATE FUNCTION ssp_GetStoreDetails4PrintOut(p_storecode integer) RETURNS text AS $$
DECLARE
    details text;
BEGIN
    SELECT xmlelement(name "StoreDetails", xmlelement(name "Store", xmlattributes(
               storename AS "StoreName", address1 AS "Address1", address2 AS "Address2",
               address3 AS "Address3", landline AS "LandLine", tinnumber AS "TINNumber",
               dlnumber AS "DLNumber")))::text
      INTO details FROM stores WHERE storecode = p_storecode;
    IF details IS NULL THEN
        RAISE EXCEPTION 'Store % not found', p_storecode;
    END IF;
    RETURN details;
END
$$ LANGUAGE plpgsql;

-- Sample data. Option type 1 is the store; code 11 is Precision, 12 MRPPrecision (0 = No,
-- 1 = Yes) and 27 the greeting.
INSERT INTO setup VALUES ('Lakeside Medicals');

INSERT INTO stores VALUES
    (1, 'Central Store', '12 Market Road', '', 'Kochi 682001', '0484-2345678', '32070012345', 'KL-EKM-123/20', 2),
    (2, 'North Branch', '4 Temple Street', 'Round North', 'Thrissur 680001', '0487-2334455', '', 'KL-TCR-456/21', 2);

INSERT INTO storeoptions VALUES
    (1, 1, 11, '0'), (1, 1, 12, '0'), (1, 1, 27, 'Thank you. Visit again.'),
    (2, 1, 11, '1'), (2, 1, 12, '1'), (2, 1, 27, 'Thank you from North Branch.');

WITH transfer AS (
    INSERT INTO transfers (transferdate, series, transfernumber, fromstore, tostore, validity, remarks)
    VALUES ('2026-12-01', 'TO', 15, 1, 2, 0, 'Send back the empty cartons') RETURNING id)
INSERT INTO transferlines SELECT transfer.id, line.* FROM transfer, (VALUES
    (1, 'P003', 'Zinc Tablets 50mg', 18.5, 'ZN2291', '2027-11-30', 'Strip', 10, 25, 2.5, 12),
    (2, 'P001', 'Amoxicillin 250mg', 42, 'AM1187', '2027-03-31', 'Box', 4, 60, 6, 12),
    (3, 'P002', 'Cotton Roll 100g', 30.25, 'CR0042', 'NA', 'Roll', 6.5, 40, 40, 5)) AS line;
