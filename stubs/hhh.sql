-- Stands in for the ERP's SQL Server database that frmDataHHH, frmFindDataHHH and frmGridTwoFsql read
-- (MariaDB, reached through stubs/SqlClient). Only the columns the code reads, and a few sample rows.
-- Load: mariadb hhh < stubs/hhh.sql
DROP TABLE IF EXISTS Items, PriceLists, Accounts, Stock, StockMoves, DocumentTypes;

CREATE TABLE Items (
  ItemKey VARCHAR(20) PRIMARY KEY,
  ItemName VARCHAR(100),
  BarCode VARCHAR(30),
  Price DECIMAL(12,2),
  Localization VARCHAR(20),
  ForignName VARCHAR(100)
);

CREATE TABLE PriceLists (
  ID INT AUTO_INCREMENT PRIMARY KEY,
  ItemKey VARCHAR(20),
  PriceListNumber INT,
  Price DECIMAL(12,2)
);

CREATE TABLE Accounts (
  AccountKey VARCHAR(20) PRIMARY KEY,
  DistLine VARCHAR(20)
);

-- Document types, to pick from in frmGridTwoFsql (DocumentID, descr); 12 to 17 are purchase documents.
CREATE TABLE DocumentTypes (
  DocumentID INT PRIMARY KEY,
  descr VARCHAR(50)
);

-- Document headers.
CREATE TABLE Stock (
  ID INT PRIMARY KEY,
  DocumentID INT,
  DocNumber INT,
  AccountKey VARCHAR(20),
  AccountName VARCHAR(100),
  ValueDate DATE,
  VatPrc DECIMAL(5,2),
  Currency VARCHAR(10)
);

-- Document lines.
CREATE TABLE StockMoves (
  ID INT PRIMARY KEY,
  StockID INT,
  DocumentID INT,
  LineNoForSorting INT,
  ItemKey VARCHAR(20),
  ItemName VARCHAR(100),
  Quantity DECIMAL(12,2),
  BaseQuantity DECIMAL(12,2),
  PurchQuantity DECIMAL(12,2),
  Packs DECIMAL(12,2),
  Price DECIMAL(12,2),
  DiscountPrc DECIMAL(5,2),
  TFtal DECIMAL(12,2),
  TftalVat DECIMAL(12,2),
  CurrencyCode VARCHAR(10),
  Tree INT
);

INSERT INTO Items VALUES
 ('1001', 'חלב 3%', '7290000000015', 5.90, 'A1', 'Milk 3%'),
 ('1002', 'לחם אחיד', '7290000000022', 7.50, 'A2', 'Bread'),
 ('1003', 'שוקולד מריר', '7290000000039', 9.99, 'B1', 'Dark chocolate'),
 ('1004', 'עט כחול', '', 3.00, 'C7', 'Blue pen');

-- Two price lists; item 1001 has an older and a newer row in list 1.
INSERT INTO PriceLists (ItemKey, PriceListNumber, Price) VALUES
 ('1001', 1, 5.50), ('1001', 2, 5.20), ('1001', 1, 5.40),
 ('1002', 1, 7.00), ('1002', 2, 6.80),
 ('1003', 1, 9.50);

INSERT INTO Accounts VALUES ('C100', '3'), ('S200', '');

INSERT INTO DocumentTypes VALUES (1, 'תעודת משלוח'), (12, 'תעודת כניסה');

INSERT INTO Stock VALUES
 (1, 1, 5001, 'C100', 'לקוח לדוגמה', '2024-05-01', 17.00, 'ש"ח'),
 (2, 12, 7001, 'S200', 'ספק לדוגמה', '2024-05-02', 17.00, 'ש"ח'),
 (3, 1, 5002, 'C100', 'לקוח לדוגמה', '2024-05-03', 17.00, 'ש"ח');

-- Line 3 has Tree 2 and is left out of the document's lines.
INSERT INTO StockMoves VALUES
 (1, 1, 1, 1, '1001', 'חלב 3%', 3, 3, 0, 0, 5.90, 0, 17.70, 20.71, 'ש"ח|', 0),
 (2, 1, 1, 2, '1002', 'לחם אחיד', 2, 2, 0, 0, 7.50, 0, 15.00, 17.55, 'ש"ח|', 0),
 (3, 1, 1, 3, '1003', 'שוקולד מריר', 1, 1, 0, 0, 9.99, 0, 9.99, 11.69, 'ש"ח|', 2),
 (4, 2, 12, 1, '1003', 'שוקולד מריר', 4, 0, 4, 0, 8.00, 5, 30.40, 35.57, 'ש"ח|', 0),
 (5, 2, 12, 2, '1004', 'עט כחול', 1, 0, 1, 0, 2.00, 0, 2.00, 2.34, 'ש"ח|', 0),
 (6, 3, 1, 1, '1004', 'עט כחול', 5, 5, 0, 0, 3.00, 0, 15.00, 17.55, 'ש"ח|', 0);
