-- Data.mdb: the shipper's addresses (frmSetup's two tabs), one row.
CREATE TABLE Addresses (
    Name TEXT, Company TEXT, Street1 TEXT, Street2 TEXT, City TEXT, State TEXT, Zip TEXT, Country TEXT, Weight TEXT,
    UName TEXT, UCompany TEXT, UStreet1 TEXT, UStreet2 TEXT, UCity TEXT, UState TEXT, UZip TEXT, UCountry TEXT,
    UTubeWeight TEXT, ULetterLength TEXT, ULetterWidth TEXT, ULetterHeight TEXT, UTubeLength TEXT, UTubeWidth TEXT, UTubeHeight TEXT
);
INSERT INTO Addresses (Name) VALUES (NULL);
