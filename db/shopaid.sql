-- shopaid: the bill-print database used by ShowObdaTo.aspx / ObdaTo, in its MariaDB form
-- (the original is SQL Server). Tables, the stored procedures that the code calls (parameter
-- names as the code passes them), one bill (store 6, 2017-04-26, SC 5) and the web user.
-- Re-runnable: mysql < db/shopaid.sql
-- Note: Precision is a reserved word in MariaDB; write it as `Precision` in queries.

DROP DATABASE IF EXISTS shopaid;
CREATE DATABASE shopaid CHARACTER SET utf8mb4 COLLATE utf8mb4_general_ci;
USE shopaid;

-- ---------------------------------------------------------------- tables

CREATE TABLE Setup (ClientName VARCHAR(100) NOT NULL);

CREATE TABLE Store (
  StoreCode INT PRIMARY KEY, StoreName VARCHAR(100), StoreBrandName VARCHAR(100),
  Address1 VARCHAR(100), Address2 VARCHAR(100), Address3 VARCHAR(100), CityName VARCHAR(50),
  Pincode VARCHAR(10), StateName VARCHAR(50), CountryName VARCHAR(50), Mobile VARCHAR(20),
  LandLine VARCHAR(20), Fax VARCHAR(20), Email VARCHAR(100), CIN VARCHAR(25),
  `Precision` INT NOT NULL DEFAULT 2);

CREATE TABLE Options (
  ParamKey VARCHAR(50) NOT NULL, StoreCode INT NOT NULL, OptionValue INT NOT NULL DEFAULT 0,
  PRIMARY KEY (ParamKey, StoreCode));

CREATE TABLE Customer (
  CustomerCode INT PRIMARY KEY, StoreCode INT, CustomerName VARCHAR(100),
  CAAddress1 VARCHAR(100), CAAddress2 VARCHAR(100), CAAddress3 VARCHAR(100),
  CACityName VARCHAR(50), CAPinCode VARCHAR(10), CAMobile VARCHAR(20), CALandLine VARCHAR(20),
  CIN VARCHAR(25));

CREATE TABLE BillHeader (
  StoreCode INT NOT NULL, TerminalNumber INT NOT NULL, BillDate DATE NOT NULL,
  BillSeries VARCHAR(10) NOT NULL, BillNumber INT NOT NULL, BillTime VARCHAR(8),
  TransId INT NOT NULL DEFAULT 1,             -- 1 invoice, 2 credit note
  TransactionValidity INT NOT NULL DEFAULT 0, -- 1 cancelled
  TaxType INT NOT NULL DEFAULT 1,             -- 1 CGST+SGST, 2 IGST, 3 CGST+UTGST
  CustomerCode INT, GSTNumber VARCHAR(20), StoreGSTIN VARCHAR(20),
  BillAmount DECIMAL(18,2) NOT NULL DEFAULT 0,
  PODAddress1 VARCHAR(100), PODAddress2 VARCHAR(100), PODAddress3 VARCHAR(100),
  PODPinCode VARCHAR(10), PODState VARCHAR(10), PODStateName VARCHAR(50), Remarks VARCHAR(250),
  PRIMARY KEY (StoreCode, BillDate, BillSeries, BillNumber));

CREATE TABLE BillDetail (
  StoreCode INT NOT NULL, BillDate DATE NOT NULL, BillSeries VARCHAR(10) NOT NULL,
  BillNumber INT NOT NULL, LineNo INT NOT NULL,
  AlternateProductCodes VARCHAR(50), HSNCode VARCHAR(20), SizeDetails VARCHAR(20),
  Quantity DECIMAL(18,3), MRP DECIMAL(18,2), Rate DECIMAL(18,2), Discount1 DECIMAL(18,2),
  GrossAmount DECIMAL(18,2),
  CSTValue DECIMAL(9,2),   -- central rate (CGST, or IGST for tax type 2)
  CGSTAmount DECIMAL(18,2),-- CGST amount (IGST amount for tax type 2)
  LSTValue DECIMAL(9,2),   -- state rate (SGST/UTGST)
  SGSTAmount DECIMAL(18,2), CESSAmount DECIMAL(18,2), TaxAmount DECIMAL(18,2),
  TransactionAmount DECIMAL(18,2),
  PRIMARY KEY (StoreCode, BillDate, BillSeries, BillNumber, LineNo));

CREATE TABLE BillPayment (
  StoreCode INT NOT NULL, BillDate DATE NOT NULL, BillSeries VARCHAR(10) NOT NULL,
  BillNumber INT NOT NULL, LineNo INT NOT NULL,
  PaymentMode VARCHAR(30), ModeType VARCHAR(30), ModeReference VARCHAR(50),
  Amount DECIMAL(18,2), IsDiscount INT NOT NULL DEFAULT 0,
  PRIMARY KEY (StoreCode, BillDate, BillSeries, BillNumber, LineNo));

-- ---------------------------------------------------------------- data

INSERT INTO Setup VALUES ('Fennoren');

INSERT INTO Store VALUES (6, 'Lorvifen Koramangala', 'Lorvifen', '42, 80 Feet Road',
  '4th Block, Koramangala', 'Near Sony World Signal', 'Bengaluru', '560034', 'Karnataka', 'India',
  '9845012345', '080-41234567', '080-41234568', 'koramangala@lorvifen.in',
  'U18101KA2009PTC049876', 2);

INSERT INTO Options VALUES ('EncryptMobile&Email', 6, 0), ('GSTPrintConfigColumn', 6, 0);

INSERT INTO Customer VALUES (101, 6, 'Anika Traders Pvt Ltd', '17, 2nd Cross',
  'HSR Layout Sector 6', '', 'Bengaluru', '560102', '9880098800', '080-42004200',
  'U51909KA2012PTC061234');

INSERT INTO BillHeader VALUES (6, 1, '2017-04-26', 'SC', 5, '11:42:10', 1, 0, 1, 101,
  '29ABCDE1234F1Z5', '29AAACL1234M1Z2', 2170.00,
  '17, 2nd Cross', 'HSR Layout Sector 6', 'Bengaluru', '560102', '29', 'Karnataka',
  'Exchange within 7 days');

INSERT INTO BillDetail VALUES
  (6, '2017-04-26', 'SC', 5, 1, 'LV-1001', '6109', 'M', 2, 525.00, 525.00, 50.00, 1000.00,
   2.50, 25.00, 2.50, 25.00, 0, 50.00, 1050.00),
  (6, '2017-04-26', 'SC', 5, 2, 'LV-2002', '6203', 'L', 1, 1120.00, 1120.00, 0, 1000.00,
   6.00, 60.00, 6.00, 60.00, 0, 120.00, 1120.00);

INSERT INTO BillPayment VALUES
  (6, '2017-04-26', 'SC', 5, 1, 'Cash', '', '', 1170.00, 0),
  (6, '2017-04-26', 'SC', 5, 2, 'CreditCard', 'Visa', 'XXXX1234', 1000.00, 0);

-- ---------------------------------------------------------------- routines

DELIMITER //

-- ' name="value"', value XML-escaped, NULL as empty.
CREATE FUNCTION xattr(name VARCHAR(64), value VARCHAR(4000)) RETURNS VARCHAR(4200)
  DETERMINISTIC NO SQL
RETURN CONCAT(' ', name, '="',
  REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(IFNULL(value, ''),
    '&', '&amp;'), '<', '&lt;'), '>', '&gt;'), '"', '&quot;'), '''', '&apos;'), '"')//

-- <BillInfo><BillHeader .../></BillInfo>; 'No Record' when the bill is missing.
CREATE PROCEDURE ssp_BillCopyHeader4Print(IN BDate DATETIME, IN BSeries VARCHAR(10),
  IN BNumber INT, IN SCode INT, IN Mode INT)
BEGIN
  SELECT IFNULL((SELECT CONCAT('<BillInfo><BillHeader',
      xattr('BillAmount', h.BillAmount), xattr('BillDate1', DATE_FORMAT(h.BillDate, '%Y-%m-%d')),
      xattr('BillTime', h.BillTime), xattr('CustomerCode', IFNULL(h.CustomerCode, 0)),
      xattr('GSTNumber', h.GSTNumber), xattr('PODAddress1', h.PODAddress1),
      xattr('PODAddress2', h.PODAddress2), xattr('PODAddress3', h.PODAddress3),
      xattr('PODPinCode', h.PODPinCode), xattr('PODState', h.PODState),
      xattr('PODStateName', h.PODStateName), xattr('Remarks', h.Remarks),
      xattr('StoreGSTIN', h.StoreGSTIN), xattr('TaxType', h.TaxType),
      xattr('TransId', h.TransId), xattr('TransactionValidity', h.TransactionValidity),
      '/></BillInfo>')
  FROM BillHeader h
  WHERE h.BillDate = DATE(BDate) AND h.BillSeries = BSeries AND h.BillNumber = BNumber
    AND h.StoreCode = SCode), 'No Record') AS BillInfo;
END//

-- Mode 1: <BillDetail><Product .../>...</BillDetail>, one Product per line; else no row.
CREATE PROCEDURE ssp_BillCopyDetail4Print(IN BDate DATETIME, IN BSeries VARCHAR(10),
  IN BNumber INT, IN SCode INT, IN Mode INT)
BEGIN
  SET SESSION group_concat_max_len = 4194304;
  SELECT CONCAT('<BillDetail>', GROUP_CONCAT(CONCAT('<Product',
      xattr('AlternateProductCodes', d.AlternateProductCodes), xattr('HSNCode', d.HSNCode),
      xattr('SizeDetails', d.SizeDetails), xattr('Quantity', d.Quantity), xattr('MRP', d.MRP),
      xattr('Rate', d.Rate), xattr('Discount1', d.Discount1),
      xattr('GrossAmount', d.GrossAmount), xattr('CSTValue', d.CSTValue),
      xattr('CGSTAmount', d.CGSTAmount), xattr('LSTValue', d.LSTValue),
      xattr('SGSTAmount', d.SGSTAmount), xattr('CESSAmount', d.CESSAmount),
      xattr('TaxAmount', d.TaxAmount), xattr('TransactionAmount', d.TransactionAmount), '/>')
    ORDER BY d.LineNo SEPARATOR ''), '</BillDetail>') AS BillDetail
  FROM BillDetail d
  WHERE Mode = 1 AND d.BillDate = DATE(BDate) AND d.BillSeries = BSeries
    AND d.BillNumber = BNumber AND d.StoreCode = SCode
  HAVING COUNT(*) > 0;
END//

-- <StoreDetails><Store .../></StoreDetails>; 'No Record' when the store is missing.
CREATE PROCEDURE ssp_GetStoreDetails4PrintOut(IN StoreCode INT)
BEGIN
  SELECT IFNULL((SELECT CONCAT('<StoreDetails><Store',
      xattr('StoreName', s.StoreName), xattr('StoreBrandName', s.StoreBrandName),
      xattr('Address1', s.Address1), xattr('Address2', s.Address2), xattr('Address3', s.Address3),
      xattr('CityName', s.CityName), xattr('Pincode', s.Pincode), xattr('StateName', s.StateName),
      xattr('CountryName', s.CountryName), xattr('Mobile', s.Mobile),
      xattr('LandLine', s.LandLine), xattr('Fax', s.Fax), xattr('Email', s.Email),
      xattr('CIN', s.CIN), '/></StoreDetails>')
  FROM Store s
  WHERE s.StoreCode = StoreCode), 'No Record') AS StoreDetails;
END//

-- <CustomerInfo><CustomerDetails .../></CustomerInfo>; 'No Record' when the customer is missing.
CREATE PROCEDURE ssp_GetCustomerDetails4Print(IN CustomerCode INT, IN StoreCode INT)
BEGIN
  SELECT IFNULL((SELECT CONCAT('<CustomerInfo><CustomerDetails',
      xattr('CustomerName', c.CustomerName), xattr('CAAddress1', c.CAAddress1),
      xattr('CAAddress2', c.CAAddress2), xattr('CAAddress3', c.CAAddress3),
      xattr('CACityName', c.CACityName), xattr('CAPinCode', c.CAPinCode),
      xattr('CAMobile', c.CAMobile), xattr('CALandLine', c.CALandLine), xattr('CIN', c.CIN),
      '/></CustomerInfo>')
  FROM Customer c
  WHERE c.CustomerCode = CustomerCode AND c.StoreCode = StoreCode), 'No Record') AS CustomerInfo;
END//

-- One row per tax rate (CSTValue + LSTValue) of the bill's lines, ordered by rate.
-- The bill is found by its key (date, series, number, store); TerminalNumber and TransID
-- are accepted as the code passes them.
CREATE PROCEDURE SSP_GetTaxBreakUp4Transaction(IN TransDate DATETIME,
  IN TransSeries VARCHAR(10), IN TransNumber INT, IN StoreCode INT, IN TerminalNumber INT,
  IN TransID INT)
BEGIN
  SELECT CONCAT('GST ', TRIM(TRAILING '.' FROM TRIM(TRAILING '0' FROM t.Rate)), '%') AS Description,
         SUM(t.GrossAmount) AS BaseValue, SUM(t.SGST) AS SGST, SUM(t.UTGST) AS UTGST,
         SUM(t.CGST) AS CGST, SUM(t.IGST) AS IGST, SUM(t.CESSAmount) AS Cess,
         SUM(t.TaxAmount) AS TaxAmount
  FROM (SELECT d.CSTValue + d.LSTValue AS Rate, d.GrossAmount, d.CESSAmount, d.TaxAmount,
          CASE WHEN h.TaxType IN (0, 1, 3) THEN d.CGSTAmount ELSE 0 END AS CGST,
          CASE WHEN h.TaxType IN (0, 1) THEN d.SGSTAmount ELSE 0 END AS SGST,
          CASE WHEN h.TaxType = 3 THEN d.SGSTAmount ELSE 0 END AS UTGST,
          CASE WHEN h.TaxType = 2 THEN d.CGSTAmount ELSE 0 END AS IGST
        FROM BillHeader h
        JOIN BillDetail d ON d.StoreCode = h.StoreCode AND d.BillDate = h.BillDate
          AND d.BillSeries = h.BillSeries AND d.BillNumber = h.BillNumber
        WHERE h.BillDate = DATE(TransDate) AND h.BillSeries = TransSeries
          AND h.BillNumber = TransNumber AND h.StoreCode = StoreCode) t
  GROUP BY t.Rate
  ORDER BY t.Rate;
END//

-- The bill's tenders, in line order.
CREATE PROCEDURE ssp_BillCopyPaymentDetails(IN BDate DATETIME, IN BSeries VARCHAR(10),
  IN BNumber INT, IN SCode INT)
BEGIN
  SELECT p.PaymentMode, p.ModeType, p.ModeReference, p.Amount, p.IsDiscount
  FROM BillPayment p
  WHERE p.BillDate = DATE(BDate) AND p.BillSeries = BSeries AND p.BillNumber = BNumber
    AND p.StoreCode = SCode
  ORDER BY p.LineNo;
END//

DELIMITER ;

-- ---------------------------------------------------------------- web application user

CREATE USER IF NOT EXISTS 'shopaid'@'localhost' IDENTIFIED BY 'shopaid';
CREATE USER IF NOT EXISTS 'shopaid'@'127.0.0.1' IDENTIFIED BY 'shopaid';
GRANT ALL ON shopaid.* TO 'shopaid'@'localhost', 'shopaid'@'127.0.0.1';
-- MySqlConnector reads procedure parameters (mysql.proc exists in MariaDB 10.11).
GRANT SELECT ON mysql.proc TO 'shopaid'@'localhost', 'shopaid'@'127.0.0.1';
