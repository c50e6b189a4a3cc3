-- CourierData.mdb: the report file export settings (frmSetup2), one row in each table.
CREATE TABLE CustomerInfo (
    cName1 TEXT, Sender2 TEXT, Sender3 TEXT, Sender4 TEXT, Sender5 TEXT, Sender6 TEXT,
    cCompany TEXT, cAddress1 TEXT, cCity TEXT, cState TEXT, cPostalCode TEXT, cCountry TEXT
);
INSERT INTO CustomerInfo (cName1) VALUES (NULL);
CREATE TABLE Locations (ExpirDate TEXT);
INSERT INTO Locations (ExpirDate) VALUES (NULL);
CREATE TABLE FTP (NewShipperAcctNo TEXT);
INSERT INTO FTP (NewShipperAcctNo) VALUES (NULL);
