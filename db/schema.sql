-- Shop database: what the transfer-out print reads.

CREATE TABLE stores (
    store_code        integer PRIMARY KEY,
    store_name        text NOT NULL,
    store_abbrevation text NOT NULL DEFAULT '',
    address1          text NOT NULL DEFAULT '',
    address2          text NOT NULL DEFAULT '',
    address3          text NOT NULL DEFAULT '',
    land_line         text NOT NULL DEFAULT '',
    tin_number        text NOT NULL DEFAULT '',
    dl_number         text NOT NULL DEFAULT ''
);

CREATE TABLE setup (
    client_name text NOT NULL
);

-- A store's options, read by group and number or by parameter key.
CREATE TABLE option_values (
    store_code    integer NOT NULL REFERENCES stores,
    option_group  integer NOT NULL,
    option_number integer NOT NULL,
    param_key     text NOT NULL,
    option_value  text NOT NULL DEFAULT '',
    PRIMARY KEY (store_code, option_group, option_number),
    UNIQUE (store_code, param_key)
);

CREATE TABLE transfer_out_header (
    from_store           integer NOT NULL REFERENCES stores,
    to_series            text NOT NULL,
    to_number            integer NOT NULL,
    to_date              date NOT NULL,
    to_store             integer NOT NULL,
    user_name            text NOT NULL DEFAULT '',
    transaction_validity integer NOT NULL DEFAULT 0, -- 1 when cancelled
    tot_vat              numeric(12, 2) NOT NULL DEFAULT 0,
    remarks              text NOT NULL DEFAULT '',
    PRIMARY KEY (from_store, to_series, to_number)
);

CREATE TABLE transfer_out_detail (
    from_store      integer NOT NULL,
    to_series       text NOT NULL,
    to_number       integer NOT NULL,
    s_no            integer NOT NULL,
    product_code    text NOT NULL,
    product_name    text NOT NULL DEFAULT '',
    color           text NOT NULL DEFAULT '',
    size            text NOT NULL DEFAULT '',
    quantity        integer NOT NULL,
    item_cost       numeric(12, 2) NOT NULL,
    tax_percentage  text NOT NULL DEFAULT '',
    tax_description text NOT NULL DEFAULT '',
    PRIMARY KEY (from_store, to_series, to_number, s_no),
    FOREIGN KEY (from_store, to_series, to_number) REFERENCES transfer_out_header
);

-- The store's details for a print, as <StoreDetails><Store …/></StoreDetails>; NULL for an unknown store.
CREATE FUNCTION ssp_GetStoreDetails4PrintOut(store integer) RETURNS text LANGUAGE sql STABLE AS $$
    SELECT xmlelement(name "StoreDetails", xmlelement(name "Store", xmlattributes(
        store_name AS "StoreName", store_abbrevation AS "StoreAbbrevation", address1 AS "Address1",
        address2 AS "Address2", address3 AS "Address3", land_line AS "LandLine", tin_number AS "TINNumber",
        dl_number AS "DLNumber")))::text
    FROM stores WHERE store_code = store
$$;
