-- CourierData.mdb: the report file export settings (frmSetup2), one row in each table.
CREATE TABLE CustomerInfo (
    cName1 TEXT, Sender2 TEXT, Sender3 TEXT, Sender4 TEXT, Sender5 TEXT, Sender6 TEXT,
    cCompany TEXT, cAddress1 TEXT, cCity TEXT, cState TEXT, cPostalCode TEXT, cCountry TEXT
);
-- The row starts with the choices that the screen's designer starts with.
INSERT INTO CustomerInfo (cName1, Sender2, Sender3, Sender4, Sender5, Sender6) VALUES ('Excel', 'Per Load', 'Per Load', 'UPS', 'Both', '10.00');
CREATE TABLE Locations (ExpirDate TEXT);
INSERT INTO Locations (ExpirDate) VALUES (NULL);
CREATE TABLE FTP (NewShipperAcctNo TEXT);
INSERT INTO FTP (NewShipperAcctNo) VALUES (NULL);
