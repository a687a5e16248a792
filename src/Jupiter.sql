-- Jupiter.mdb: the school calendar. Löpnummer is each table's AutoNumber key.
CREATE TABLE "Administration" (Datum DATETIME, Händelse VARCHAR(50), Ansvarig VARCHAR(50), Löpnummer INTEGER PRIMARY KEY);
CREATE TABLE "Data" (Datum DATETIME, Händelse VARCHAR(50), Ansvarig VARCHAR(50), Löpnummer INTEGER PRIMARY KEY);
CREATE TABLE "Ekonomi" (Datum DATETIME, Händelse VARCHAR(50), Ansvarig VARCHAR(50), Löpnummer INTEGER PRIMARY KEY);
CREATE TABLE "Engelska" (Datum DATETIME, Händelse VARCHAR(50), Ansvarig VARCHAR(50), Löpnummer INTEGER PRIMARY KEY);
CREATE TABLE "Gymnastik" (Datum DATETIME, Händelse VARCHAR(50), Ansvarig VARCHAR(50), Löpnummer INTEGER PRIMARY KEY);
CREATE TABLE "Musik" (Datum DATETIME, Händelse VARCHAR(50), Ansvarig VARCHAR(50), Löpnummer INTEGER PRIMARY KEY);
CREATE TABLE "Naturorientering" (Datum DATETIME, Händelse VARCHAR(50), Ansvarig VARCHAR(50), Löpnummer INTEGER PRIMARY KEY);
CREATE TABLE "Rektor 1" (Datum DATETIME, Händelse VARCHAR(50), Ansvarig VARCHAR(50), Löpnummer INTEGER PRIMARY KEY);
CREATE TABLE "Rektor 2" (Datum DATETIME, Händelse VARCHAR(50), Ansvarig VARCHAR(50), Löpnummer INTEGER PRIMARY KEY);
CREATE TABLE "Rektor 3" (Datum DATETIME, Händelse VARCHAR(50), Ansvarig VARCHAR(50), Löpnummer INTEGER PRIMARY KEY);
CREATE TABLE "Samhällsorientering" (Datum DATETIME, Händelse VARCHAR(50), Ansvarig VARCHAR(50), Löpnummer INTEGER PRIMARY KEY);
CREATE TABLE "Slöjd" (Datum DATETIME, Händelse VARCHAR(50), Ansvarig VARCHAR(50), Löpnummer INTEGER PRIMARY KEY);
CREATE TABLE "Språkval - franska" (Datum DATETIME, Händelse VARCHAR(50), Ansvarig VARCHAR(50), Löpnummer INTEGER PRIMARY KEY);
CREATE TABLE "Språkval - spanska" (Datum DATETIME, Händelse VARCHAR(50), Ansvarig VARCHAR(50), Löpnummer INTEGER PRIMARY KEY);
CREATE TABLE "Språkval - tyska" (Datum DATETIME, Händelse VARCHAR(50), Ansvarig VARCHAR(50), Löpnummer INTEGER PRIMARY KEY);
CREATE TABLE "Svenska" (Datum DATETIME, Händelse VARCHAR(50), Ansvarig VARCHAR(50), Löpnummer INTEGER PRIMARY KEY);
CREATE TABLE "Prov ÅK 7" (Klass VARCHAR(50), Provdatum DATETIME, "Ansvarig lärare" VARCHAR(50), Ämne VARCHAR(50), Sal VARCHAR(50), Löpnummer INTEGER PRIMARY KEY);
CREATE TABLE Frånvaro (Klass VARCHAR(50), Elev VARCHAR(50), Lektion VARCHAR(50), Datum DATETIME, Frånvarotid DATETIME, Löpnummer INTEGER PRIMARY KEY);
CREATE TABLE Frånvarotemp (Klass VARCHAR(50), Elev VARCHAR(50), Lektion VARCHAR(50), Datum DATETIME, Frånvarotid INTEGER, Löpnummer INTEGER PRIMARY KEY);
CREATE TABLE Elever (Löpnummer INTEGER PRIMARY KEY, Elev VARCHAR(50), Klass VARCHAR(50));
CREATE TABLE Användare (Användare VARCHAR(50), Lösen VARCHAR(50), Nivå VARCHAR(50), Löpnummer INTEGER PRIMARY KEY);
-- A number moved into Frånvaro's Date/Time column (Frånvarotemp keeps Frånvarotid as a number)
-- becomes, as in Jet, the date that many days after 1899-12-30.
CREATE TRIGGER "Frånvarotid som datum" AFTER INSERT ON Frånvaro WHEN typeof(NEW.Frånvarotid) IN ('integer', 'real')
BEGIN UPDATE Frånvaro SET Frånvarotid = date('1899-12-30', NEW.Frånvarotid || ' days') WHERE Löpnummer = NEW.Löpnummer; END;
