-- The tables and stored procedures behind the transfer-in print. Safe to load again.

CREATE TABLE IF NOT EXISTS store (
    store_code integer PRIMARY KEY,
    store_brand_name text,
    address1 text,
    address2 text,
    address3 text,
    city_name text,
    pincode text,
    land_line text,
    mobile text,
    fax text,
    email text,
    tin_number text,
    cst_number text,
    is_warehouse boolean NOT NULL DEFAULT false
);

CREATE TABLE IF NOT EXISTS store_option (
    store_code integer NOT NULL,
    param_key text NOT NULL,
    option_value text,
    PRIMARY KEY (store_code, param_key)
);

-- A transfer-in received by store_code from from_store_code, with its figures as they print.
CREATE TABLE IF NOT EXISTS transfer_in (
    transaction_date timestamp NOT NULL,
    transaction_number integer NOT NULL,
    transaction_series text NOT NULL,
    store_code integer NOT NULL,
    from_store_code integer NOT NULL,
    grn_series text NOT NULL,
    transport_name text,
    lr_number text,
    lr_date text,
    area_name text,
    doc_by text,
    bank_name text,
    agent_name text,
    ttl_mrp_value numeric,
    discount_percentage text,
    discount_amount numeric,
    tax_description text,
    ttl_tngst_amount numeric,
    grand_total numeric NOT NULL,
    ttl_quantity numeric NOT NULL,
    additional_information text,
    is_warehouse boolean NOT NULL DEFAULT false,
    abate numeric,
    hcenvat numeric,
    PRIMARY KEY (transaction_date, transaction_number, transaction_series, store_code, from_store_code)
);

CREATE TABLE IF NOT EXISTS transfer_in_line (
    transaction_date timestamp NOT NULL,
    transaction_number integer NOT NULL,
    transaction_series text NOT NULL,
    store_code integer NOT NULL,
    from_store_code integer NOT NULL,
    line_number integer NOT NULL,
    chapter_number text,
    product_description text,
    alternate_product_codes text NOT NULL,
    garment_type_desc text NOT NULL,
    size_desc text NOT NULL,
    quantity integer NOT NULL,
    mrp numeric NOT NULL,
    accessable_value numeric NOT NULL,
    cenvat numeric,
    PRIMARY KEY (transaction_date, transaction_number, transaction_series, store_code, from_store_code, line_number)
);

-- The store as <StoreDetails><Store .../></StoreDetails>, every attribute present (empty for
-- NULL); IsWarehouse is "1" for a warehouse and empty otherwise. A message for an unknown store.
CREATE OR REPLACE FUNCTION ssp_GetStoreDetails4PrintOut(p_store_code text) RETURNS text
LANGUAGE sql STABLE AS $$
    SELECT coalesce((
        SELECT xmlelement(name "StoreDetails", xmlelement(name "Store", xmlattributes(
            coalesce(store_brand_name, '') AS "StoreBrandName", coalesce(address1, '') AS "Address1",
            coalesce(address2, '') AS "Address2", coalesce(address3, '') AS "Address3",
            coalesce(city_name, '') AS "CityName", coalesce(pincode, '') AS "Pincode",
            coalesce(land_line, '') AS "LandLine", coalesce(mobile, '') AS "Mobile", coalesce(fax, '') AS "Fax",
            coalesce(email, '') AS "Email", coalesce(tin_number, '') AS "TINNumber",
            coalesce(cst_number, '') AS "CSTNumber",
            CASE WHEN is_warehouse THEN '1' ELSE '' END AS "IsWarehouse")))::text
        FROM store WHERE store_code::text = p_store_code),
        'No store found for store code ' || p_store_code)
$$;

-- The transfer-in as <BillInfo>: for p_mode 'Header' one <BillHeader> a product line (no Abate
-- when the bill has none), else the bill's one <BillHeaderTotal>. NULL when there is no such transfer-in.
CREATE OR REPLACE FUNCTION ssp_GetTInDetails4PrintNew(p_date timestamp, p_number integer, p_series text,
    p_store_code integer, p_from_store_code integer, p_mode text) RETURNS text
LANGUAGE sql STABLE AS $$
    SELECT xmlelement(name "BillInfo", CASE WHEN p_mode = 'Header' THEN
        (SELECT xmlagg(xmlelement(name "BillHeader", xmlattributes(
            l.accessable_value AS "AccessableValue", coalesce(l.cenvat::text, '') AS "CenVAT",
            t.abate AS "Abate", coalesce(t.hcenvat::text, '') AS "HCenvat")) ORDER BY l.line_number)
         FROM transfer_in_line l
         WHERE (l.transaction_date, l.transaction_number, l.transaction_series, l.store_code, l.from_store_code)
             = (t.transaction_date, t.transaction_number, t.transaction_series, t.store_code, t.from_store_code))
    ELSE
        xmlelement(name "BillHeaderTotal", xmlattributes(
            t.grn_series AS "GRNSeries", to_char(t.transaction_date, 'DD/MM/YYYY') AS "TransferInDate",
            t.transport_name AS "TransportName", t.lr_number AS "LRNumber", t.lr_date AS "LRDate",
            t.area_name AS "AreaName", t.doc_by AS "DocBy", t.bank_name AS "BankName", t.agent_name AS "AgentName",
            t.ttl_mrp_value AS "TtlMRPValue", t.discount_percentage AS "DiscountPercentage",
            t.discount_amount AS "DiscountAmount", t.tax_description AS "TaxDescription",
            t.ttl_tngst_amount AS "TtlTNGSTAmount", t.grand_total AS "GrandTotal", t.ttl_quantity AS "TtlQuantity",
            t.additional_information AS "AdditionalInformation",
            CASE WHEN t.is_warehouse THEN '1' ELSE '0' END AS "IsWarehouse"))
    END)::text
    FROM transfer_in t
    WHERE (t.transaction_date, t.transaction_number, t.transaction_series, t.store_code, t.from_store_code)
        = (p_date, p_number, p_series, p_store_code, p_from_store_code)
$$;

-- The transfer-in's product lines as <TransferInCopy><Product .../></TransferInCopy>.
CREATE OR REPLACE FUNCTION ssp_GetTransferInCopyDetail4PrintNew(p_date timestamp, p_number integer, p_series text,
    p_store_code integer, p_from_store_code integer) RETURNS text
LANGUAGE sql STABLE AS $$
    SELECT xmlelement(name "TransferInCopy", xmlagg(xmlelement(name "Product", xmlattributes(
        coalesce(chapter_number, '') AS "ChapterNumber", coalesce(product_description, '') AS "ProductDescription",
        alternate_product_codes AS "AlternateProductCodes", garment_type_desc AS "GarmentTypeDesc",
        size_desc AS "SizeDesc", quantity AS "Quantity", mrp AS "MRP")) ORDER BY line_number))::text
    FROM transfer_in_line
    WHERE (transaction_date, transaction_number, transaction_series, store_code, from_store_code)
        = (p_date, p_number, p_series, p_store_code, p_from_store_code)
$$;
