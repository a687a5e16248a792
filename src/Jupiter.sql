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
-- A window that did not load every row numbers its new row after the rows it holds; the stored row
-- with that number moves to the next free one, so the new row is stored under its window's number.
CREATE TRIGGER "Gymnastik: nytt löpnummer" BEFORE INSERT ON "Gymnastik"
BEGIN UPDATE "Gymnastik" SET Löpnummer = (SELECT MAX(Löpnummer) + 1 FROM "Gymnastik") WHERE Löpnummer = NEW.Löpnummer; END;
CREATE TRIGGER "Prov ÅK 7: nytt löpnummer" BEFORE INSERT ON "Prov ÅK 7"
BEGIN UPDATE "Prov ÅK 7" SET Löpnummer = (SELECT MAX(Löpnummer) + 1 FROM "Prov ÅK 7") WHERE Löpnummer = NEW.Löpnummer; END;
CREATE TRIGGER "Användare: nytt löpnummer" BEFORE INSERT ON "Användare"
BEGIN UPDATE "Användare" SET Löpnummer = (SELECT MAX(Löpnummer) + 1 FROM "Användare") WHERE Löpnummer = NEW.Löpnummer; END;
CREATE TRIGGER "Elever: nytt löpnummer" BEFORE INSERT ON "Elever"
BEGIN UPDATE "Elever" SET Löpnummer = (SELECT MAX(Löpnummer) + 1 FROM "Elever") WHERE Löpnummer = NEW.Löpnummer; END;
