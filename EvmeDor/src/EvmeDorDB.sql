-- Schema of EvmeDorDB.mdb, the program's database, as SQLite (see stubs/OleDb). One row: the master user.
CREATE TABLE Modem (ModemId TEXT PRIMARY KEY, ModemName TEXT, CommPort TEXT, DailPrefix TEXT);
CREATE TABLE Users (UserName TEXT, Password TEXT, Status TEXT);
-- FrmAdduser and FrmMenu.userlogin update and read this row and nothing creates it; the password is
-- the value Admin.Button1_Click writes (no code reads it). Status 'No': no login at start.
INSERT INTO Users VALUES ('masteruser', 'masterpwd', 'No');
CREATE TABLE Device (DeviceName TEXT PRIMARY KEY, Watts TEXT, Swatts TEXT);
CREATE TABLE log (ID INTEGER PRIMARY KEY AUTOINCREMENT, Type TEXT, DateAndTime TEXT, FileName TEXT, Duration TEXT, TelephoneNumber TEXT);
CREATE TABLE locations (LocationNo INTEGER PRIMARY KEY AUTOINCREMENT, LocationName TEXT, LocationAddress TEXT, LocationContactName TEXT, LocationContactNo TEXT,
  PulsaId1 TEXT, PulsaTelNo1 TEXT, PulsaVno1 TEXT, PulsaSerial1 TEXT, GpsLocation1 TEXT, LastUpdate1 TEXT, FileName1 TEXT, ExpiryDate1 TEXT,
  PulsaId2 TEXT, PulsaTelNo2 TEXT, PulsaVno2 TEXT, PulsaSerial2 TEXT, GpsLocation2 TEXT, LastUpdate2 TEXT, FileName2 TEXT, ExpiryDate2 TEXT,
  PulsaId3 TEXT, PulsaTelNo3 TEXT, PulsaVno3 TEXT, PulsaSerial3 TEXT, GpsLocation3 TEXT, LastUpdate3 TEXT, FileName3 TEXT, ExpiryDate3 TEXT,
  PulsaId4 TEXT, PulsaTelNo4 TEXT, PulsaVno4 TEXT, PulsaSerial4 TEXT, GpsLocation4 TEXT, LastUpdate4 TEXT, FileName4 TEXT, ExpiryDate4 TEXT,
  PulsaId5 TEXT, PulsaTelNo5 TEXT, PulsaVno5 TEXT, PulsaSerial5 TEXT, GpsLocation5 TEXT, LastUpdate5 TEXT, FileName5 TEXT, ExpiryDate5 TEXT,
  PulsaId6 TEXT, PulsaTelNo6 TEXT, PulsaVno6 TEXT, PulsaSerial6 TEXT, GpsLocation6 TEXT, LastUpdate6 TEXT, FileName6 TEXT, ExpiryDate6 TEXT,
  PulsaId7 TEXT, PulsaTelNo7 TEXT, PulsaVno7 TEXT, PulsaSerial7 TEXT, GpsLocation7 TEXT, LastUpdate7 TEXT, FileName7 TEXT, ExpiryDate7 TEXT,
  PulsaId8 TEXT, PulsaTelNo8 TEXT, PulsaVno8 TEXT, PulsaSerial8 TEXT, GpsLocation8 TEXT, LastUpdate8 TEXT, FileName8 TEXT, ExpiryDate8 TEXT);
