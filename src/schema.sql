-- The program's database (Access .mdb in the original; a SQLite file here).
-- Make it beside Tavit64.exe: sqlite3 ValrebexBooks.mdb < schema.sql
CREATE TABLE DataXls (LineID INTEGER PRIMARY KEY AUTOINCREMENT, Barcode1 TEXT, f1 TEXT, f2 TEXT, f3 TEXT, f4 TEXT, f5 TEXT, f6 TEXT, f7 TEXT, f8 TEXT, f9 TEXT, f10 TEXT, f11 TEXT, f12 TEXT, f13 TEXT, f14 TEXT, f15 TEXT, f16 TEXT, f17 TEXT, f18 TEXT, f19 TEXT, f20 TEXT, f21 TEXT, f22 TEXT, f23 TEXT, f24 TEXT, f25 TEXT, f26 TEXT, f27 TEXT, f28 TEXT, f29 TEXT, f30 TEXT, sf BOOLEAN DEFAULT 0,
  barcodePic BLOB, PIC BLOB, PIC2 BLOB, Pic3 BLOB, Pic4 BLOB, Pic5 BLOB, Pic6 BLOB, LogoPic BLOB);
CREATE VIEW SeeDataXls AS SELECT * FROM DataXls;
CREATE TABLE new_copy (first_num TEXT, second_num TEXT, united_num TEXT, spk TEXT, barcode TEXT, name TEXT, subject TEXT);
CREATE TABLE NewCopyTmp (ID INTEGER PRIMARY KEY AUTOINCREMENT, first_num TEXT, second_num TEXT, united_num TEXT, spk TEXT,
  barcode TEXT, name TEXT, subject TEXT, BarcodePic BLOB, LogoPic BLOB);
CREATE VIEW SeeNewCopy AS SELECT t.ID, t.first_num, t.second_num, t.united_num,
  (SELECT n.spk FROM new_copy n WHERE n.barcode = t.barcode) AS spk, t.barcode, t.name, t.subject, t.BarcodePic, t.LogoPic
  FROM NewCopyTmp t;
CREATE TABLE xlsConf (ID INTEGER PRIMARY KEY AUTOINCREMENT, hebName TEXT, colNum INTEGER, filedName TEXT, startRow INTEGER DEFAULT 2,
  barcodeCol INTEGER DEFAULT 1, doubleRow BOOLEAN DEFAULT 0, doubleCol INTEGER DEFAULT 0, doubleFix INTEGER DEFAULT 0);
CREATE TABLE PrgConf (ID INTEGER PRIMARY KEY, CustomerName TEXT, HasExpert BOOLEAN, HasShekel BOOLEAN, Has2D BOOLEAN, hasData BOOLEAN,
  AutoBarcode BOOLEAN, DeleteXls BOOLEAN, HHH BOOLEAN, hhhBarcode BOOLEAN, hasDel BOOLEAN, idf BOOLEAN, BarcodeFiled INTEGER);
INSERT INTO PrgConf VALUES (1, '', 0, 0, 1, 1, 0, 0, 1, 0, 0, 0, 1);
CREATE TABLE Configurations (ID INTEGER PRIMARY KEY, AdminPass TEXT, ServerName TEXT, dbSqlName TEXT, Uid TEXT, Pwd TEXT, Maam REAL);
-- AdminPass keeps the admin password's salt and hash (HashPass); this one is the empty password's.
INSERT INTO Configurations VALUES (1, 'k+s2vaZthGjRljwL2DG+CA==:E/nBSPV/3fI9O4edpGljhBVIIKhM0gY7AOV390VaXjs=', '127.0.0.1', 'hhh', 'hhh', 'hhhpw', 17);
CREATE TABLE LblConf (sortindex INTEGER PRIMARY KEY, prgLbl TEXT, custLbl TEXT, notes TEXT);
INSERT INTO LblConf VALUES (1, 'נתון1', '', '');
INSERT INTO LblConf VALUES (2, 'נתון2', '', '');
INSERT INTO LblConf VALUES (3, 'נתון3', '', '');
INSERT INTO LblConf VALUES (4, 'נתון4', '', '');
INSERT INTO LblConf VALUES (5, 'נתון5', '', '');
INSERT INTO LblConf VALUES (6, 'נתון6', '', '');
INSERT INTO LblConf VALUES (7, 'נתון7', '', '');
INSERT INTO LblConf VALUES (8, 'נתון8', '', '');
INSERT INTO LblConf VALUES (9, 'נתון9', '', '');
INSERT INTO LblConf VALUES (10, 'נתון10', '', '');
INSERT INTO LblConf VALUES (11, 'נתון11', '', '');
INSERT INTO LblConf VALUES (12, 'נתון12', '', '');
INSERT INTO LblConf VALUES (13, 'נתון13', '', '');
INSERT INTO LblConf VALUES (14, 'נתון14', '', '');
CREATE TABLE numerator (LineID INTEGER PRIMARY KEY AUTOINCREMENT, datetimestr TEXT);
CREATE TABLE DataAutoNum (LineID INTEGER PRIMARY KEY AUTOINCREMENT, Barcode1 TEXT, datetimestr TEXT, barcodePic BLOB, LogoPic BLOB);
CREATE TABLE rpt (ID INTEGER PRIMARY KEY AUTOINCREMENT, name TEXT);
