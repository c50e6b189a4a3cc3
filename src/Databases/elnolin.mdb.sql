-- elnolin.mdb: the shipper's own customer row that the UPS registration screen (upsValidation) reads.
CREATE TABLE tbl_customer (
    company TEXT, address1 TEXT, address2 TEXT, city TEXT, state TEXT, ups_pref TEXT, postal_code TEXT, telephone TEXT,
    c_type TEXT, s_type TEXT, unit TEXT, ups_account TEXT, additional_id TEXT
);
INSERT INTO tbl_customer (company) VALUES (NULL);
