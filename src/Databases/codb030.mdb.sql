-- codb030.mdb: the shipper's UPS accounts (ship_ups, upsAddNegotiated) and the UPS account details
-- that the UPS account screen (upsAccessLic) shows (UPSTable, UPSNewTable).
CREATE TABLE ship_ups (domestic_acct TEXT);
CREATE TABLE UPSTable (
    CompanyName TEXT, CustomerNumberQV TEXT, SecurityCodeQV TEXT, accesslicencenumberQV TEXT, UserIDQV TEXT, PasswordQV TEXT,
    Address1QV TEXT, Address2QV TEXT, CityQV TEXT, ProvinceQV TEXT, CountryQV TEXT
);
CREATE TABLE UPSNewTable (
    CompanyName TEXT, CustomerNumberQV TEXT, SecurityCodeQV TEXT, accesslicencenumberQV TEXT, UserIDQV TEXT, PasswordQV TEXT, ConfirmPasswordQV TEXT,
    Address1QV TEXT, Address2QV TEXT, CityQV TEXT, ProvinceQV TEXT, CountryQV TEXT
);
