-- courierdb.accdb: the carrier credentials (ServiceSetup), one row.
CREATE TABLE ServiceSetup (
    FedexAuthorization TEXT,
    FedexPassword TEXT,
    FedexAccount TEXT,
    FedexMeter TEXT,
    UPSLicNo TEXT,
    UPSUserName TEXT,
    UPSPassword TEXT,
    UPSAccount TEXT
);
INSERT INTO ServiceSetup VALUES ('', '', '', '', '', '', '', '');
