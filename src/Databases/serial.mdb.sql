-- serial.mdb: the serials accepted on the activation screen (Form3).
CREATE TABLE Serials (SerialNumber TEXT);
