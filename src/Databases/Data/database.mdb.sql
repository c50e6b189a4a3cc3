-- Data\database.mdb: the customers whose UPS accounts the registration screen (upsValidation) registers,
-- their UPS users, and the log of registrations made for accounts that already existed.
CREATE TABLE Customers ([Account No] TEXT, [Is Registered with UPS] TEXT, [Date Registered with UPS] TEXT);
CREATE TABLE tblUsers (username TEXT, AccEnabled TEXT);
CREATE TABLE upsUsernameValidation (
    [Account Number] TEXT, [Date Created] TEXT, [Entity Type] TEXT, [Is Registered with UPS] TEXT,
    [Customer Full Name] TEXT, [Customer Position] TEXT, [Customer Company Name] TEXT, [Customer Email Address] TEXT,
    [Customer Phone Number] TEXT, [B Address] TEXT, [B Suburb] TEXT, [B State] TEXT, [B Postcode] TEXT, [B Country] TEXT
);
