-- BelneNix weighbridge database for MariaDB: tables, views, stored procedures, seed rows, access.
-- Load as root: mariadb --default-character-set=utf8mb4 < Basculedb.sql

CREATE DATABASE Basculedb CHARACTER SET utf8mb4 COLLATE utf8mb4_general_ci;
USE Basculedb;

-- Tables
CREATE TABLE Tbl_User (
  ID INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  UserName VARCHAR(50) NOT NULL,
  UserPass VARCHAR(255) NULL,
  UserPhone VARCHAR(20) NULL,
  UserMobile VARCHAR(20) NULL,
  UserAddress VARCHAR(255) NULL
) ENGINE=InnoDB;

CREATE TABLE Tbl_UserAccess (
  ID INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  IDUser INT NOT NULL,
  EditLPNumber BOOLEAN NOT NULL DEFAULT 0,
  EditDateReceiptNumber BOOLEAN NOT NULL DEFAULT 0,
  EditRecordGeneralData BOOLEAN NOT NULL DEFAULT 0,
  EditFirtstWeight BOOLEAN NOT NULL DEFAULT 0,
  EditSecondWeight BOOLEAN NOT NULL DEFAULT 0,
  EnterManualWeight BOOLEAN NOT NULL DEFAULT 0,
  DeletRecord BOOLEAN NOT NULL DEFAULT 0,
  EditBasicData BOOLEAN NOT NULL DEFAULT 0,
  DeleteBasicData BOOLEAN NOT NULL DEFAULT 0,
  EditSeting BOOLEAN NOT NULL DEFAULT 0,
  EditSMS BOOLEAN NOT NULL DEFAULT 0,
  EditFinancial BOOLEAN NOT NULL DEFAULT 0,
  SmsEnable BOOLEAN NOT NULL DEFAULT 0,
  UNIQUE KEY UQ_UserAccess_IDUser (IDUser),
  CONSTRAINT FK_UserAccess_User FOREIGN KEY (IDUser) REFERENCES Tbl_User (ID)
) ENGINE=InnoDB;

CREATE TABLE Tbl_Event (
  ID INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  EventDate VARCHAR(20) NULL,
  EventTime DATETIME NULL,
  EventTitle VARCHAR(255) NULL,
  IDUser INT NOT NULL,
  CONSTRAINT FK_Event_User FOREIGN KEY (IDUser) REFERENCES Tbl_User (ID)
) ENGINE=InnoDB;

CREATE TABLE Tbl_Person (
  ID INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  PersonName VARCHAR(100) NULL,
  PersonPhone VARCHAR(20) NULL,
  PersonMobile VARCHAR(20) NULL,
  PersonAddress VARCHAR(255) NULL,
  PersonSmsEN BOOLEAN NULL,
  PersonTypeCode INT NOT NULL,
  PersonTypeName VARCHAR(50) NULL
) ENGINE=InnoDB;

CREATE TABLE Tbl_Ware (
  ID INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  WareName VARCHAR(100) NULL,
  WarePrice BIGINT NULL,
  WareUnit VARCHAR(50) NULL,
  WareRemark VARCHAR(255) NULL
) ENGINE=InnoDB;

CREATE TABLE Tbl_TruckType (
  ID INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  TruckName VARCHAR(100) NULL,
  TruckTariff BIGINT NULL
) ENGINE=InnoDB;

CREATE TABLE Tbl_OriginDestination (
  ID INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  OriginDestinationName VARCHAR(100) NULL
) ENGINE=InnoDB;

CREATE TABLE Tbl_ReceiptData (
  ID BIGINT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  ReceiptNumber VARCHAR(25) NULL,
  ReceiptDate VARCHAR(20) NULL,
  LPNumber VARCHAR(25) NULL,
  UniqeCode VARCHAR(25) NULL,
  IDWare INT NOT NULL,
  IDPersonSeller INT NOT NULL,
  IDPersonBuyer INT NOT NULL,
  IDPersonDriver INT NOT NULL,
  IDTruckType INT NOT NULL,
  IDOrigin INT NOT NULL,
  IDDestination INT NOT NULL,
  OriginReceiptDate VARCHAR(20) NULL,
  OriginReceiptNumber VARCHAR(25) NULL,
  OriginReceiptWeight BIGINT NULL,
  WarePrice BIGINT NOT NULL DEFAULT 0,
  WeightDrop BIGINT NOT NULL DEFAULT 0,
  WeightDropPercent INT NOT NULL DEFAULT 0,
  Tax BIGINT NOT NULL DEFAULT 0,
  TaxPercent INT NOT NULL DEFAULT 0,
  Discount BIGINT NOT NULL DEFAULT 0,
  DiscountPercent INT NOT NULL DEFAULT 0,
  FirstWeight BIGINT NOT NULL DEFAULT 0,
  FirstWeightDate VARCHAR(20) NULL,
  FirstWeightTime VARCHAR(20) NULL,
  FirstWeightTariff BIGINT NOT NULL DEFAULT 0,
  FirstWeightEnterTypeName VARCHAR(50) NULL,
  SecondWeight BIGINT NOT NULL DEFAULT 0,
  SecondWeightDate VARCHAR(20) NULL,
  SecondWeightTime VARCHAR(20) NULL,
  SecondWeightTariff BIGINT NOT NULL DEFAULT 0,
  SecondWeightEnterTypeName VARCHAR(50) NULL,
  TotalTariff BIGINT NOT NULL DEFAULT 0,
  NetWeight BIGINT NOT NULL DEFAULT 0,
  FinalWeight BIGINT NOT NULL DEFAULT 0,
  NetPrice BIGINT NOT NULL DEFAULT 0,
  FinalPrice BIGINT NOT NULL DEFAULT 0,
  OperateTypeCode BOOLEAN NOT NULL DEFAULT 0,
  OperateTypeName VARCHAR(50) NULL,
  ReceiptRemark VARCHAR(255) NULL,
  ReceiptStatusCode INT NOT NULL DEFAULT 0,
  ReceiptStatusName VARCHAR(50) NULL,
  IDUser INT NOT NULL,
  UserName VARCHAR(50) NULL,
  WareEvaluated BOOLEAN NOT NULL DEFAULT 0,
  CONSTRAINT FK_ReceiptData_Ware FOREIGN KEY (IDWare) REFERENCES Tbl_Ware (ID),
  CONSTRAINT FK_ReceiptData_Seller FOREIGN KEY (IDPersonSeller) REFERENCES Tbl_Person (ID),
  CONSTRAINT FK_ReceiptData_Buyer FOREIGN KEY (IDPersonBuyer) REFERENCES Tbl_Person (ID),
  CONSTRAINT FK_ReceiptData_Driver FOREIGN KEY (IDPersonDriver) REFERENCES Tbl_Person (ID),
  CONSTRAINT FK_ReceiptData_TruckType FOREIGN KEY (IDTruckType) REFERENCES Tbl_TruckType (ID),
  CONSTRAINT FK_ReceiptData_Origin FOREIGN KEY (IDOrigin) REFERENCES Tbl_OriginDestination (ID),
  CONSTRAINT FK_ReceiptData_Destination FOREIGN KEY (IDDestination) REFERENCES Tbl_OriginDestination (ID),
  CONSTRAINT FK_ReceiptData_User FOREIGN KEY (IDUser) REFERENCES Tbl_User (ID)
) ENGINE=InnoDB;

CREATE TABLE Tbl_ReceiptImage (
  ID BIGINT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  IDReceiptData BIGINT NOT NULL,
  FirstWeightImage LONGBLOB NULL,
  SecondWieghtImage LONGBLOB NULL,
  CONSTRAINT FK_ReceiptImage_ReceiptData FOREIGN KEY (IDReceiptData) REFERENCES Tbl_ReceiptData (ID)
) ENGINE=InnoDB;

CREATE TABLE Tbl_WareEvaluationGroups (
  ID BIGINT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  WareEvaluationGroup VARCHAR(100) NULL,
  WareEvaluationPrice BIGINT NULL
) ENGINE=InnoDB;

CREATE TABLE Tbl_WareEvaluationRecords (
  ID BIGINT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  IDReceipt BIGINT NOT NULL,
  EvaluationGroup VARCHAR(100) NULL,
  EvaluationPercent INT NULL,
  EvaluationPrice BIGINT NULL,
  EvaluationFinalWeight BIGINT NULL,
  EvaluationFinalPrice BIGINT NULL,
  EvaluationRemark VARCHAR(255) NULL,
  CONSTRAINT FK_WareEvaluationRecords_ReceiptData FOREIGN KEY (IDReceipt) REFERENCES Tbl_ReceiptData (ID)
) ENGINE=InnoDB;

CREATE TABLE Tbl_FastReceipt (
  ID INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  LPNumber VARCHAR(25) NULL,
  UniqueCode VARCHAR(25) NULL,
  IDWare INT NULL,
  IDSeller INT NULL,
  IDBuyer INT NULL,
  IDDriver INT NULL,
  IDTruckType INT NULL,
  IDOrigin INT NULL,
  IDDestination INT NULL,
  FirstWeight BIGINT NULL,
  FirstDate VARCHAR(20) NULL,
  FirstTime VARCHAR(20) NULL
) ENGINE=InnoDB;

CREATE TABLE Tbl_SMS (
  ID INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  PersonName VARCHAR(100) NULL,
  PersonMobile VARCHAR(20) NULL,
  RegisterDate VARCHAR(20) NULL,
  RegisterTime VARCHAR(20) NULL,
  SendDate VARCHAR(20) NULL,
  SendTime VARCHAR(20) NULL,
  MessageContent TEXT NULL,
  SMSStatus INT NULL,
  SMSStatusName VARCHAR(50) NULL,
  ErrorCode INT NULL,
  ErrorRemark VARCHAR(255) NULL,
  SmsLenght INT NULL,
  SmsID VARCHAR(50) NULL
) ENGINE=InnoDB;

CREATE TABLE Tbl_SoftwareSeting (
  ID INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  SMS_BTN_EN BOOLEAN NULL,
  Financial_BTN_EN BOOLEAN NULL,
  Report_BTN_EN BOOLEAN NULL,
  Camera_BTN_EN BOOLEAN NULL,
  CodeEnter_BTN_EN BOOLEAN NULL,
  WareEvaluation_BTN_EN BOOLEAN NULL,
  BackgroundPic LONGBLOB NULL,
  SoftwareStyle VARCHAR(50) NULL,
  ReceiptTypeCode INT NOT NULL DEFAULT 1,
  ReceiptTitle VARCHAR(100) NULL,
  ReceiptDirectPrint BOOLEAN NOT NULL DEFAULT 0,
  BackupDestination VARCHAR(255) NULL,
  BackupPeriod INT NULL,
  AutoBackup BOOLEAN NULL,
  ReceiptCounter BIGINT NULL,
  SmsServiceNubmber VARCHAR(50) NULL,
  SmsServiceUser VARCHAR(50) NULL,
  SmsServicePass VARCHAR(255) NULL,
  SmsLenght INT NULL,
  SmsStartText VARCHAR(255) NULL,
  SmsEndText VARCHAR(255) NULL,
  SmsSendEn BOOLEAN NULL,
  SmsSendAuto BOOLEAN NULL,
  SmsReceiptNumber BOOLEAN NULL,
  SmsLPNumber BOOLEAN NULL,
  SmsWare BOOLEAN NULL,
  SmsSeller BOOLEAN NULL,
  SmsBuyer BOOLEAN NULL,
  SmsDriver BOOLEAN NULL,
  SmsOrigin BOOLEAN NULL,
  SmsDestination BOOLEAN NULL,
  SmsOpType BOOLEAN NULL,
  SmsTruckType BOOLEAN NULL,
  SmsNetWeight BOOLEAN NULL,
  Picturewidth INT NULL,
  PictureLenght INT NULL,
  PictureSize INT NULL,
  ReceiptPicEn BOOLEAN NULL,
  WeightingCounter BIGINT NULL,
  WeightingCounterSet BIGINT NULL
) ENGINE=InnoDB;

CREATE TABLE Tbl_PortSeting (
  ID INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  IDIndicator INT NOT NULL,
  IndicatorName VARCHAR(50) NOT NULL,
  IndicatorBaudRate INT NOT NULL,
  IndicatorParity VARCHAR(10) NOT NULL,
  IndicatorDatabit INT NOT NULL,
  IndicatorStopBit VARCHAR(10) NOT NULL,
  Comport VARCHAR(20) NOT NULL,
  GateControlPort VARCHAR(20) NOT NULL,
  StartCode INT NOT NULL,
  NumberOfByte INT NOT NULL,
  StartWeight INT NOT NULL,
  NumberOfWeight INT NOT NULL
) ENGINE=InnoDB;

CREATE TABLE Tbl_CompanyData (
  ID INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  CompanyName VARCHAR(100) NULL,
  RegisterCode VARCHAR(50) NULL,
  CompanyAddress VARCHAR(255) NULL,
  PostalCode VARCHAR(20) NULL,
  CompanyPhone VARCHAR(20) NULL,
  ManagerMobile VARCHAR(20) NULL,
  ManagerSmsEN BOOLEAN NOT NULL DEFAULT 0,
  CompanySlogan VARCHAR(255) NULL,
  CompanyLOGO LONGBLOB NULL,
  BasculeCapacity INT NOT NULL DEFAULT 60
) ENGINE=InnoDB;

CREATE TABLE sysdiagrams (
  diagram_id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  name VARCHAR(128) NOT NULL,
  principal_id INT NOT NULL,
  version INT NULL,
  definition LONGBLOB NULL,
  UNIQUE KEY UK_principal_name (principal_id, name)
) ENGINE=InnoDB;

-- Views
CREATE VIEW Vw_ReceiptData AS
SELECT r.ID, r.ReceiptNumber, r.ReceiptDate, r.LPNumber, r.UniqeCode,
  r.IDWare, r.IDPersonSeller, r.IDPersonBuyer, r.IDPersonDriver, r.IDTruckType, r.IDDestination, r.IDOrigin,
  r.OriginReceiptDate, r.OriginReceiptNumber, r.OriginReceiptWeight, r.WeightDrop, r.WarePrice, r.WeightDropPercent,
  r.Tax, r.TaxPercent, r.Discount, r.DiscountPercent,
  r.FirstWeight, r.FirstWeightDate, r.FirstWeightTime, r.FirstWeightTariff,
  r.SecondWeight, r.SecondWeightDate, r.SecondWeightTime, r.SecondWeightTariff,
  r.NetWeight, r.FinalWeight, r.FinalPrice, r.NetPrice, r.OperateTypeCode, r.OperateTypeName, r.ReceiptRemark,
  r.ReceiptStatusCode, r.ReceiptStatusName, r.IDUser, r.UserName,
  s.PersonName AS SellerName, b.PersonName AS BuyerName, d.PersonName AS DriverName, t.TruckName,
  o.OriginDestinationName AS OriginName, de.OriginDestinationName AS DestinationName,
  w.WareName, w.WareUnit, w.WareRemark,
  r.FirstWeightEnterTypeName, r.SecondWeightEnterTypeName, r.TotalTariff, r.WareEvaluated
FROM Tbl_ReceiptData r
LEFT JOIN Tbl_Person s ON s.ID = r.IDPersonSeller
LEFT JOIN Tbl_Person b ON b.ID = r.IDPersonBuyer
LEFT JOIN Tbl_Person d ON d.ID = r.IDPersonDriver
LEFT JOIN Tbl_TruckType t ON t.ID = r.IDTruckType
LEFT JOIN Tbl_OriginDestination o ON o.ID = r.IDOrigin
LEFT JOIN Tbl_OriginDestination de ON de.ID = r.IDDestination
LEFT JOIN Tbl_Ware w ON w.ID = r.IDWare;

CREATE VIEW Vw_FastReceipt AS
SELECT f.ID, f.LPNumber, f.UniqueCode,
  f.IDWare, w.WareName, f.IDSeller, s.PersonName AS SellerName, f.IDBuyer, b.PersonName AS BuyerName,
  f.IDDriver, d.PersonName AS DriverName, f.IDTruckType, t.TruckName,
  f.IDOrigin, o.OriginDestinationName AS OriginName, f.IDDestination, de.OriginDestinationName AS DestinationName,
  f.FirstWeight, f.FirstDate, f.FirstTime
FROM Tbl_FastReceipt f
LEFT JOIN Tbl_Ware w ON w.ID = f.IDWare
LEFT JOIN Tbl_Person s ON s.ID = f.IDSeller
LEFT JOIN Tbl_Person b ON b.ID = f.IDBuyer
LEFT JOIN Tbl_Person d ON d.ID = f.IDDriver
LEFT JOIN Tbl_TruckType t ON t.ID = f.IDTruckType
LEFT JOIN Tbl_OriginDestination o ON o.ID = f.IDOrigin
LEFT JOIN Tbl_OriginDestination de ON de.ID = f.IDDestination;

CREATE VIEW Vw_User AS
SELECT u.UserName, u.UserPass, u.UserPhone, u.UserMobile, u.UserAddress,
  a.EditLPNumber, a.EditDateReceiptNumber, a.EditRecordGeneralData, a.EditFirtstWeight, a.EditSecondWeight,
  a.EnterManualWeight, a.DeletRecord, a.EditBasicData, a.DeleteBasicData, a.EditSeting, a.EditSMS, a.EditFinancial,
  u.ID AS IDUser, a.ID, a.SmsEnable
FROM Tbl_User u
LEFT JOIN Tbl_UserAccess a ON a.IDUser = u.ID;

CREATE VIEW Vw_WareEvaluation AS
SELECT e.ID, e.IDReceipt, r.ReceiptNumber, r.ReceiptDate, w.WareName, r.FinalWeight,
  e.EvaluationGroup, e.EvaluationPercent, e.EvaluationFinalWeight, e.EvaluationPrice, e.EvaluationFinalPrice, e.EvaluationRemark
FROM Tbl_WareEvaluationRecords e
JOIN Tbl_ReceiptData r ON r.ID = e.IDReceipt
LEFT JOIN Tbl_Ware w ON w.ID = r.IDWare;

-- Stored procedures (one per wrapper in BasculedbEntities.vb; RetID is always set)
DELIMITER //

CREATE PROCEDURE Delete_Buyer_Tbl_Person(IN ID INT, OUT RetID INT)
BEGIN
  SET RetID = IF(EXISTS(SELECT 1 FROM Tbl_ReceiptData r WHERE ID IN (r.IDPersonSeller, r.IDPersonBuyer, r.IDPersonDriver)), 1, 0)
            + IF(EXISTS(SELECT 1 FROM Tbl_FastReceipt f WHERE ID IN (f.IDSeller, f.IDBuyer, f.IDDriver)), 2, 0);
  IF RetID = 0 THEN
    DELETE FROM Tbl_Person WHERE Tbl_Person.ID = ID;
  END IF;
END //

CREATE PROCEDURE Delete_Driver_Tbl_Person(IN ID INT, OUT RetID INT)
BEGIN
  SET RetID = IF(EXISTS(SELECT 1 FROM Tbl_ReceiptData r WHERE ID IN (r.IDPersonSeller, r.IDPersonBuyer, r.IDPersonDriver)), 1, 0)
            + IF(EXISTS(SELECT 1 FROM Tbl_FastReceipt f WHERE ID IN (f.IDSeller, f.IDBuyer, f.IDDriver)), 2, 0);
  IF RetID = 0 THEN
    DELETE FROM Tbl_Person WHERE Tbl_Person.ID = ID;
  END IF;
END //

CREATE PROCEDURE Delete_Seller_Tbl_Person(IN ID INT, OUT RetID INT)
BEGIN
  SET RetID = IF(EXISTS(SELECT 1 FROM Tbl_ReceiptData r WHERE ID IN (r.IDPersonSeller, r.IDPersonBuyer, r.IDPersonDriver)), 1, 0)
            + IF(EXISTS(SELECT 1 FROM Tbl_FastReceipt f WHERE ID IN (f.IDSeller, f.IDBuyer, f.IDDriver)), 2, 0);
  IF RetID = 0 THEN
    DELETE FROM Tbl_Person WHERE Tbl_Person.ID = ID;
  END IF;
END //

CREATE PROCEDURE Delete_OD_Tbl_OriginDestination(IN ID INT, OUT RetID INT)
BEGIN
  SET RetID = IF(EXISTS(SELECT 1 FROM Tbl_ReceiptData r WHERE ID IN (r.IDOrigin, r.IDDestination)), 1, 0)
            + IF(EXISTS(SELECT 1 FROM Tbl_FastReceipt f WHERE ID IN (f.IDOrigin, f.IDDestination)), 2, 0);
  IF RetID = 0 THEN
    DELETE FROM Tbl_OriginDestination WHERE Tbl_OriginDestination.ID = ID;
  END IF;
END //

CREATE PROCEDURE Delete_Truck_Tbl_TruckType(IN ID INT, OUT RetID INT)
BEGIN
  SET RetID = IF(EXISTS(SELECT 1 FROM Tbl_ReceiptData r WHERE r.IDTruckType = ID), 1, 0)
            + IF(EXISTS(SELECT 1 FROM Tbl_FastReceipt f WHERE f.IDTruckType = ID), 2, 0);
  IF RetID = 0 THEN
    DELETE FROM Tbl_TruckType WHERE Tbl_TruckType.ID = ID;
  END IF;
END //

CREATE PROCEDURE Delete_Ware_Tbl_Ware(IN ID INT, OUT RetID INT)
BEGIN
  SET RetID = IF(EXISTS(SELECT 1 FROM Tbl_ReceiptData r WHERE r.IDWare = ID), 1, 0)
            + IF(EXISTS(SELECT 1 FROM Tbl_FastReceipt f WHERE f.IDWare = ID), 2, 0);
  IF RetID = 0 THEN
    DELETE FROM Tbl_Ware WHERE Tbl_Ware.ID = ID;
  END IF;
END //

CREATE PROCEDURE Delete_Tbl_FastReceipt(IN ID INT, OUT RetID INT)
BEGIN
  DELETE FROM Tbl_FastReceipt WHERE Tbl_FastReceipt.ID = ID;
  SET RetID = 0;
END //

CREATE PROCEDURE Delete_Tbl_ReceiptData(IN ID INT, OUT RetID INT)
BEGIN
  DELETE FROM Tbl_ReceiptImage WHERE Tbl_ReceiptImage.IDReceiptData = ID;
  DELETE FROM Tbl_WareEvaluationRecords WHERE Tbl_WareEvaluationRecords.IDReceipt = ID;
  DELETE FROM Tbl_ReceiptData WHERE Tbl_ReceiptData.ID = ID;
  SET RetID = 0;
END //

CREATE PROCEDURE Delete_User_Tbl_User(IN ID INT, OUT RetID INT)
BEGIN
  IF EXISTS(SELECT 1 FROM Tbl_ReceiptData r WHERE r.IDUser = ID) THEN
    SET RetID = 1;
  ELSE
    DELETE FROM Tbl_UserAccess WHERE Tbl_UserAccess.IDUser = ID;
    DELETE FROM Tbl_Event WHERE Tbl_Event.IDUser = ID;
    DELETE FROM Tbl_User WHERE Tbl_User.ID = ID;
    SET RetID = 0;
  END IF;
END //

CREATE PROCEDURE Insert_Tbl_Event(IN ID INT, IN EventDate VARCHAR(20), IN EventTime DATETIME, IN EventTitle VARCHAR(255),
  IN IDUser INT, OUT RetID INT)
BEGIN
  INSERT INTO Tbl_Event (EventDate, EventTime, EventTitle, IDUser) VALUES (EventDate, EventTime, EventTitle, IDUser);
  SET RetID = LAST_INSERT_ID();
END //

CREATE PROCEDURE Insert_Tbl_ReceiptImage(IN ID BIGINT, IN IDReceiptData BIGINT, IN FirstWeightImage LONGBLOB,
  IN SecondWieghtImage LONGBLOB, OUT RetID BIGINT)
BEGIN
  INSERT INTO Tbl_ReceiptImage (IDReceiptData, FirstWeightImage, SecondWieghtImage)
  VALUES (IDReceiptData, FirstWeightImage, SecondWieghtImage);
  SET RetID = LAST_INSERT_ID();
END //

CREATE PROCEDURE Insert_Update_Tbl_FastReceipt(IN ID INT, IN LPNumber VARCHAR(25), IN UniqueCode VARCHAR(25),
  IN IDWare INT, IN IDSeller INT, IN IDBuyer INT, IN IDDriver INT, IN IDTruckType INT, IN IDOrigin INT,
  IN IDDestination INT, IN FirstWeight BIGINT, IN FirstDate VARCHAR(20), IN FirstTime VARCHAR(20), OUT RetID INT)
BEGIN
  IF COALESCE(ID, 0) = 0 THEN
    INSERT INTO Tbl_FastReceipt (LPNumber, UniqueCode, IDWare, IDSeller, IDBuyer, IDDriver, IDTruckType, IDOrigin,
      IDDestination, FirstWeight, FirstDate, FirstTime)
    VALUES (LPNumber, UniqueCode, IDWare, IDSeller, IDBuyer, IDDriver, IDTruckType, IDOrigin,
      IDDestination, FirstWeight, FirstDate, FirstTime);
    SET RetID = LAST_INSERT_ID();
  ELSE
    UPDATE Tbl_FastReceipt f SET f.LPNumber = LPNumber, f.UniqueCode = UniqueCode, f.IDWare = IDWare,
      f.IDSeller = IDSeller, f.IDBuyer = IDBuyer, f.IDDriver = IDDriver, f.IDTruckType = IDTruckType,
      f.IDOrigin = IDOrigin, f.IDDestination = IDDestination, f.FirstWeight = FirstWeight,
      f.FirstDate = FirstDate, f.FirstTime = FirstTime
    WHERE f.ID = ID;
    SET RetID = ID;
  END IF;
END //

CREATE PROCEDURE Insert_Update_Tbl_OriginDestination(IN ID INT, IN OriginDestinationName VARCHAR(100), OUT RetID INT)
BEGIN
  IF COALESCE(ID, 0) = 0 THEN
    INSERT INTO Tbl_OriginDestination (OriginDestinationName) VALUES (OriginDestinationName);
    SET RetID = LAST_INSERT_ID();
  ELSE
    UPDATE Tbl_OriginDestination o SET o.OriginDestinationName = OriginDestinationName WHERE o.ID = ID;
    SET RetID = ID;
  END IF;
END //

CREATE PROCEDURE Insert_Update_Tbl_Person(IN ID INT, IN PersonName VARCHAR(100), IN PersonPhone VARCHAR(20),
  IN PersonMobile VARCHAR(20), IN PersonAddress VARCHAR(255), IN PersonSmsEN BOOLEAN, IN PersonTypeCode INT,
  IN PersonTypeName VARCHAR(50), OUT RetID INT)
BEGIN
  IF COALESCE(ID, 0) = 0 THEN
    INSERT INTO Tbl_Person (PersonName, PersonPhone, PersonMobile, PersonAddress, PersonSmsEN, PersonTypeCode, PersonTypeName)
    VALUES (PersonName, PersonPhone, PersonMobile, PersonAddress, PersonSmsEN, PersonTypeCode, PersonTypeName);
    SET RetID = LAST_INSERT_ID();
  ELSE
    UPDATE Tbl_Person p SET p.PersonName = PersonName, p.PersonPhone = PersonPhone, p.PersonMobile = PersonMobile,
      p.PersonAddress = PersonAddress, p.PersonSmsEN = PersonSmsEN, p.PersonTypeCode = PersonTypeCode,
      p.PersonTypeName = PersonTypeName
    WHERE p.ID = ID;
    SET RetID = ID;
  END IF;
END //

CREATE PROCEDURE Insert_Update_Tbl_ReceiptData(IN ID BIGINT, IN ReceiptNumber VARCHAR(25), IN ReceiptDate VARCHAR(20),
  IN LPNumber VARCHAR(25), IN UniqeCode VARCHAR(25), IN IDWare INT, IN IDPersonSeller INT, IN IDPersonBuyer INT,
  IN IDPersonDriver INT, IN IDTruckType INT, IN IDOrigin INT, IN IDDestination INT, IN OriginReceiptDate VARCHAR(20),
  IN OriginReceiptNumber VARCHAR(25), IN OriginReceiptWeight BIGINT, IN WarePrice BIGINT, IN WeightDrop BIGINT,
  IN WeightDropPercent INT, IN Tax BIGINT, IN TaxPercent INT, IN Discount BIGINT, IN DiscountPercent INT,
  IN FirstWeight BIGINT, IN FirstWeightDate VARCHAR(20), IN FirstWeightTime VARCHAR(20), IN FirstWeightTariff BIGINT,
  IN FirstWeightEnterTypeName VARCHAR(50), IN SecondWeight BIGINT, IN SecondWeightDate VARCHAR(20),
  IN SecondWeightTime VARCHAR(20), IN SecondWeightTariff BIGINT, IN SecondWeightEnterTypeName VARCHAR(50),
  IN TotalTariff BIGINT, IN NetWeight BIGINT, IN FinalWeight BIGINT, IN NetPrice BIGINT, IN FinalPrice BIGINT,
  IN OperateTypeCode BOOLEAN, IN OperateTypeName VARCHAR(50), IN ReceiptRemark VARCHAR(255), IN ReceiptStatusCode INT,
  IN ReceiptStatusName VARCHAR(50), IN IDUser INT, IN UserName VARCHAR(50), IN WareEvaluated BOOLEAN, OUT RetID BIGINT)
BEGIN
  IF COALESCE(ID, 0) = 0 THEN
    INSERT INTO Tbl_ReceiptData (ReceiptNumber, ReceiptDate, LPNumber, UniqeCode, IDWare, IDPersonSeller, IDPersonBuyer,
      IDPersonDriver, IDTruckType, IDOrigin, IDDestination, OriginReceiptDate, OriginReceiptNumber, OriginReceiptWeight,
      WarePrice, WeightDrop, WeightDropPercent, Tax, TaxPercent, Discount, DiscountPercent,
      FirstWeight, FirstWeightDate, FirstWeightTime, FirstWeightTariff, FirstWeightEnterTypeName,
      SecondWeight, SecondWeightDate, SecondWeightTime, SecondWeightTariff, SecondWeightEnterTypeName,
      TotalTariff, NetWeight, FinalWeight, NetPrice, FinalPrice, OperateTypeCode, OperateTypeName, ReceiptRemark,
      ReceiptStatusCode, ReceiptStatusName, IDUser, UserName, WareEvaluated)
    VALUES (ReceiptNumber, ReceiptDate, LPNumber, UniqeCode, IDWare, IDPersonSeller, IDPersonBuyer,
      IDPersonDriver, IDTruckType, IDOrigin, IDDestination, OriginReceiptDate, OriginReceiptNumber, OriginReceiptWeight,
      WarePrice, WeightDrop, WeightDropPercent, Tax, TaxPercent, Discount, DiscountPercent,
      FirstWeight, FirstWeightDate, FirstWeightTime, FirstWeightTariff, FirstWeightEnterTypeName,
      SecondWeight, SecondWeightDate, SecondWeightTime, SecondWeightTariff, SecondWeightEnterTypeName,
      TotalTariff, NetWeight, FinalWeight, NetPrice, FinalPrice, OperateTypeCode, OperateTypeName, ReceiptRemark,
      ReceiptStatusCode, ReceiptStatusName, IDUser, UserName, WareEvaluated);
    SET RetID = LAST_INSERT_ID();
  ELSE
    UPDATE Tbl_ReceiptData r SET r.ReceiptNumber = ReceiptNumber, r.ReceiptDate = ReceiptDate, r.LPNumber = LPNumber,
      r.UniqeCode = UniqeCode, r.IDWare = IDWare, r.IDPersonSeller = IDPersonSeller, r.IDPersonBuyer = IDPersonBuyer,
      r.IDPersonDriver = IDPersonDriver, r.IDTruckType = IDTruckType, r.IDOrigin = IDOrigin,
      r.IDDestination = IDDestination, r.OriginReceiptDate = OriginReceiptDate,
      r.OriginReceiptNumber = OriginReceiptNumber, r.OriginReceiptWeight = OriginReceiptWeight,
      r.WarePrice = WarePrice, r.WeightDrop = WeightDrop, r.WeightDropPercent = WeightDropPercent, r.Tax = Tax,
      r.TaxPercent = TaxPercent, r.Discount = Discount, r.DiscountPercent = DiscountPercent,
      r.FirstWeight = FirstWeight, r.FirstWeightDate = FirstWeightDate, r.FirstWeightTime = FirstWeightTime,
      r.FirstWeightTariff = FirstWeightTariff, r.FirstWeightEnterTypeName = FirstWeightEnterTypeName,
      r.SecondWeight = SecondWeight, r.SecondWeightDate = SecondWeightDate, r.SecondWeightTime = SecondWeightTime,
      r.SecondWeightTariff = SecondWeightTariff, r.SecondWeightEnterTypeName = SecondWeightEnterTypeName,
      r.TotalTariff = TotalTariff, r.NetWeight = NetWeight, r.FinalWeight = FinalWeight, r.NetPrice = NetPrice,
      r.FinalPrice = FinalPrice, r.OperateTypeCode = OperateTypeCode, r.OperateTypeName = OperateTypeName,
      r.ReceiptRemark = ReceiptRemark, r.ReceiptStatusCode = ReceiptStatusCode, r.ReceiptStatusName = ReceiptStatusName,
      r.IDUser = IDUser, r.UserName = UserName, r.WareEvaluated = WareEvaluated
    WHERE r.ID = ID;
    SET RetID = ID;
  END IF;
END //

CREATE PROCEDURE Insert_Update_Tbl_SMS(IN ID INT, IN PersonName VARCHAR(100), IN PersonMobile VARCHAR(20),
  IN RegisterDate VARCHAR(20), IN RegisterTime VARCHAR(20), IN MessageContent TEXT, IN SmsLenght INT, OUT RetID INT)
BEGIN
  IF COALESCE(ID, 0) = 0 THEN
    INSERT INTO Tbl_SMS (PersonName, PersonMobile, RegisterDate, RegisterTime, SendDate, SendTime, MessageContent,
      SMSStatus, SMSStatusName, ErrorCode, ErrorRemark, SmsLenght, SmsID)
    VALUES (PersonName, PersonMobile, RegisterDate, RegisterTime, '', '', MessageContent,
      0, 'در صف ارسال', NULL, '', SmsLenght, '');
    SET RetID = LAST_INSERT_ID();
  ELSE
    UPDATE Tbl_SMS m SET m.PersonName = PersonName, m.PersonMobile = PersonMobile, m.RegisterDate = RegisterDate,
      m.RegisterTime = RegisterTime, m.MessageContent = MessageContent, m.SmsLenght = SmsLenght,
      m.SMSStatus = 0, m.SMSStatusName = 'در صف ارسال'
    WHERE m.ID = ID;
    SET RetID = ID;
  END IF;
END //

CREATE PROCEDURE Insert_Update_Tbl_TruckType(IN ID INT, IN TruckName VARCHAR(100), IN TruckTariff BIGINT, OUT RetID INT)
BEGIN
  IF COALESCE(ID, 0) = 0 THEN
    INSERT INTO Tbl_TruckType (TruckName, TruckTariff) VALUES (TruckName, TruckTariff);
    SET RetID = LAST_INSERT_ID();
  ELSE
    UPDATE Tbl_TruckType t SET t.TruckName = TruckName, t.TruckTariff = TruckTariff WHERE t.ID = ID;
    SET RetID = ID;
  END IF;
END //

CREATE PROCEDURE Insert_Update_Tbl_User(IN ID INT, IN UserName VARCHAR(50), IN UserPass VARCHAR(255),
  IN UserPhone VARCHAR(20), IN UserMobile VARCHAR(20), IN UserAddress VARCHAR(255), OUT RetID INT)
BEGIN
  IF COALESCE(ID, 0) = 0 THEN
    INSERT INTO Tbl_User (UserName, UserPass, UserPhone, UserMobile, UserAddress)
    VALUES (UserName, UserPass, UserPhone, UserMobile, UserAddress);
    SET RetID = LAST_INSERT_ID();
  ELSE
    UPDATE Tbl_User u SET u.UserName = UserName, u.UserPass = UserPass, u.UserPhone = UserPhone,
      u.UserMobile = UserMobile, u.UserAddress = UserAddress
    WHERE u.ID = ID;
    SET RetID = ID;
  END IF;
END //

CREATE PROCEDURE Insert_Update_Tbl_UserAccess(IN ID INT, IN IDUser INT, IN EditLPNumber BOOLEAN,
  IN EditDateReceiptNumber BOOLEAN, IN EditRecordGeneralData BOOLEAN, IN EditFirtstWeight BOOLEAN,
  IN EditSecondWeight BOOLEAN, IN EnterManualWeight BOOLEAN, IN DeletRecord BOOLEAN, IN EditBasicData BOOLEAN,
  IN DeleteBasicData BOOLEAN, IN EditSeting BOOLEAN, IN EditSMS BOOLEAN, IN EditFinancial BOOLEAN,
  IN SmsEnable BOOLEAN, OUT RetID INT)
BEGIN
  SET RetID = COALESCE(NULLIF(ID, 0), (SELECT a.ID FROM Tbl_UserAccess a WHERE a.IDUser = IDUser), 0);
  IF RetID = 0 THEN
    INSERT INTO Tbl_UserAccess (IDUser, EditLPNumber, EditDateReceiptNumber, EditRecordGeneralData, EditFirtstWeight,
      EditSecondWeight, EnterManualWeight, DeletRecord, EditBasicData, DeleteBasicData, EditSeting, EditSMS,
      EditFinancial, SmsEnable)
    VALUES (IDUser, EditLPNumber, EditDateReceiptNumber, EditRecordGeneralData, EditFirtstWeight,
      EditSecondWeight, EnterManualWeight, DeletRecord, EditBasicData, DeleteBasicData, EditSeting, EditSMS,
      EditFinancial, SmsEnable);
    SET RetID = LAST_INSERT_ID();
  ELSE
    UPDATE Tbl_UserAccess a SET a.IDUser = IDUser, a.EditLPNumber = EditLPNumber,
      a.EditDateReceiptNumber = EditDateReceiptNumber, a.EditRecordGeneralData = EditRecordGeneralData,
      a.EditFirtstWeight = EditFirtstWeight, a.EditSecondWeight = EditSecondWeight,
      a.EnterManualWeight = EnterManualWeight, a.DeletRecord = DeletRecord, a.EditBasicData = EditBasicData,
      a.DeleteBasicData = DeleteBasicData, a.EditSeting = EditSeting, a.EditSMS = EditSMS,
      a.EditFinancial = EditFinancial, a.SmsEnable = SmsEnable
    WHERE a.ID = RetID;
  END IF;
END //

CREATE PROCEDURE Insert_Update_Tbl_Ware(IN ID INT, IN WareName VARCHAR(100), IN WarePrice BIGINT,
  IN WareUnit VARCHAR(50), IN WareRemark VARCHAR(255), OUT RetID INT)
BEGIN
  IF COALESCE(ID, 0) = 0 THEN
    INSERT INTO Tbl_Ware (WareName, WarePrice, WareUnit, WareRemark) VALUES (WareName, WarePrice, WareUnit, WareRemark);
    SET RetID = LAST_INSERT_ID();
  ELSE
    UPDATE Tbl_Ware w SET w.WareName = WareName, w.WarePrice = WarePrice, w.WareUnit = WareUnit,
      w.WareRemark = WareRemark
    WHERE w.ID = ID;
    SET RetID = ID;
  END IF;
END //

CREATE PROCEDURE Insert_Update_Tbl_WareEvaluationGroups(IN ID INT, IN WareEvaluationGroup VARCHAR(100),
  IN WareEvaluationPrice BIGINT, OUT RetID INT)
BEGIN
  IF COALESCE(ID, 0) = 0 THEN
    INSERT INTO Tbl_WareEvaluationGroups (WareEvaluationGroup, WareEvaluationPrice)
    VALUES (WareEvaluationGroup, WareEvaluationPrice);
    SET RetID = LAST_INSERT_ID();
  ELSE
    UPDATE Tbl_WareEvaluationGroups g SET g.WareEvaluationGroup = WareEvaluationGroup,
      g.WareEvaluationPrice = WareEvaluationPrice
    WHERE g.ID = ID;
    SET RetID = ID;
  END IF;
END //

CREATE PROCEDURE Insert_Update_Tbl_WareEvaluationRecords(IN ID BIGINT, IN IDReceipt BIGINT,
  IN EvaluationGroup VARCHAR(100), IN EvaluationPercent INT, IN EvaluationPrice BIGINT,
  IN EvaluationFinalWeight BIGINT, IN EvaluationFinalPrice BIGINT, IN EvaluationRemark VARCHAR(255), OUT RetID BIGINT)
BEGIN
  IF COALESCE(ID, 0) = 0 THEN
    INSERT INTO Tbl_WareEvaluationRecords (IDReceipt, EvaluationGroup, EvaluationPercent, EvaluationPrice,
      EvaluationFinalWeight, EvaluationFinalPrice, EvaluationRemark)
    VALUES (IDReceipt, EvaluationGroup, EvaluationPercent, EvaluationPrice,
      EvaluationFinalWeight, EvaluationFinalPrice, EvaluationRemark);
    SET RetID = LAST_INSERT_ID();
  ELSE
    UPDATE Tbl_WareEvaluationRecords e SET e.IDReceipt = IDReceipt, e.EvaluationGroup = EvaluationGroup,
      e.EvaluationPercent = EvaluationPercent, e.EvaluationPrice = EvaluationPrice,
      e.EvaluationFinalWeight = EvaluationFinalWeight, e.EvaluationFinalPrice = EvaluationFinalPrice,
      e.EvaluationRemark = EvaluationRemark
    WHERE e.ID = ID;
    SET RetID = ID;
  END IF;
END //

CREATE PROCEDURE ResetRecordID()
BEGIN
  ALTER TABLE Tbl_Person AUTO_INCREMENT = 1;
  ALTER TABLE Tbl_Ware AUTO_INCREMENT = 1;
  ALTER TABLE Tbl_TruckType AUTO_INCREMENT = 1;
  ALTER TABLE Tbl_OriginDestination AUTO_INCREMENT = 1;
  ALTER TABLE Tbl_FastReceipt AUTO_INCREMENT = 1;
END //

CREATE PROCEDURE sp_alterdiagram(IN diagramname VARCHAR(128), IN owner_id INT, IN version INT, IN definition LONGBLOB)
BEGIN
  UPDATE sysdiagrams d SET d.version = version, d.definition = definition
  WHERE d.name = diagramname AND d.principal_id = COALESCE(owner_id, 1);
END //

CREATE PROCEDURE sp_creatediagram(IN diagramname VARCHAR(128), IN owner_id INT, IN version INT, IN definition LONGBLOB)
BEGIN
  INSERT INTO sysdiagrams (name, principal_id, version, definition)
  VALUES (diagramname, COALESCE(owner_id, 1), version, definition);
END //

CREATE PROCEDURE sp_dropdiagram(IN diagramname VARCHAR(128), IN owner_id INT)
BEGIN
  DELETE FROM sysdiagrams WHERE sysdiagrams.name = diagramname AND sysdiagrams.principal_id = COALESCE(owner_id, 1);
END //

CREATE PROCEDURE sp_helpdiagramdefinition(IN diagramname VARCHAR(128), IN owner_id INT)
BEGIN
  SELECT d.version, d.definition FROM sysdiagrams d
  WHERE d.name = diagramname AND d.principal_id = COALESCE(owner_id, 1);
END //

CREATE PROCEDURE sp_helpdiagrams(IN diagramname VARCHAR(128), IN owner_id INT)
BEGIN
  SELECT CONVERT(DATABASE() USING utf8mb4) AS `Database`, d.name AS Name, d.diagram_id AS ID,
    IF(d.principal_id = 1, 'dbo', CAST(d.principal_id AS CHAR)) AS Owner, d.principal_id AS OwnerID
  FROM sysdiagrams d
  WHERE (diagramname IS NULL OR d.name = diagramname) AND (owner_id IS NULL OR d.principal_id = owner_id)
  ORDER BY d.principal_id, d.name;
END //

CREATE PROCEDURE sp_renamediagram(IN diagramname VARCHAR(128), IN owner_id INT, IN new_diagramname VARCHAR(128))
BEGIN
  UPDATE sysdiagrams d SET d.name = new_diagramname
  WHERE d.name = diagramname AND d.principal_id = COALESCE(owner_id, 1);
END //

CREATE PROCEDURE sp_upgraddiagrams()
BEGIN
  DO 0;
END //

CREATE PROCEDURE Update_Backup_Tbl_SoftwareSeting(IN ID INT, IN BackupDestination VARCHAR(255), IN BackupPeriod INT,
  IN AutoBackup BOOLEAN, OUT RetID INT)
BEGIN
  UPDATE Tbl_SoftwareSeting s SET s.BackupDestination = COALESCE(BackupDestination, s.BackupDestination),
    s.BackupPeriod = COALESCE(BackupPeriod, s.BackupPeriod), s.AutoBackup = COALESCE(AutoBackup, s.AutoBackup)
  WHERE s.ID = ID;
  SET RetID = COALESCE(ID, 0);
END //

CREATE PROCEDURE Update_CameraSeting_Tbl_SoftwareSeting(IN ID INT, IN Picturewidth INT, IN PictureLenght INT,
  IN PictureSize INT, IN ReceiptPicEn BOOLEAN, OUT RetID INT)
BEGIN
  UPDATE Tbl_SoftwareSeting s SET s.Picturewidth = COALESCE(Picturewidth, s.Picturewidth),
    s.PictureLenght = COALESCE(PictureLenght, s.PictureLenght), s.PictureSize = COALESCE(PictureSize, s.PictureSize),
    s.ReceiptPicEn = COALESCE(ReceiptPicEn, s.ReceiptPicEn)
  WHERE s.ID = ID;
  SET RetID = COALESCE(ID, 0);
END //

CREATE PROCEDURE Update_ChangePass_Tbl_User(IN ID INT, IN UserPass VARCHAR(255), OUT RetID INT)
BEGIN
  UPDATE Tbl_User u SET u.UserPass = UserPass WHERE u.ID = ID;
  SET RetID = COALESCE(ID, 0);
END //

CREATE PROCEDURE Update_GatePort_Tbl_PortSeting(IN ID INT, IN GateControlPort VARCHAR(20), OUT RetID INT)
BEGIN
  UPDATE Tbl_PortSeting p SET p.GateControlPort = COALESCE(GateControlPort, p.GateControlPort) WHERE p.ID = ID;
  SET RetID = COALESCE(ID, 0);
END //

CREATE PROCEDURE Update_Indicator_Tbl_PortSeting(IN ID INT, IN IDIndicator INT, IN IndicatorName VARCHAR(50),
  IN IndicatorBaudRate INT, IN IndicatorParity VARCHAR(10), IN IndicatorDatabit INT, IN IndicatorStopBit VARCHAR(10),
  IN Comport VARCHAR(20), IN StartCode INT, IN NumberOfByte INT, IN StartWeight INT, IN NumberOfWeight INT,
  OUT RetID INT)
BEGIN
  UPDATE Tbl_PortSeting p SET p.IDIndicator = COALESCE(IDIndicator, p.IDIndicator),
    p.IndicatorName = COALESCE(IndicatorName, p.IndicatorName),
    p.IndicatorBaudRate = COALESCE(IndicatorBaudRate, p.IndicatorBaudRate),
    p.IndicatorParity = COALESCE(IndicatorParity, p.IndicatorParity),
    p.IndicatorDatabit = COALESCE(IndicatorDatabit, p.IndicatorDatabit),
    p.IndicatorStopBit = COALESCE(IndicatorStopBit, p.IndicatorStopBit), p.Comport = COALESCE(Comport, p.Comport),
    p.StartCode = COALESCE(StartCode, p.StartCode), p.NumberOfByte = COALESCE(NumberOfByte, p.NumberOfByte),
    p.StartWeight = COALESCE(StartWeight, p.StartWeight), p.NumberOfWeight = COALESCE(NumberOfWeight, p.NumberOfWeight)
  WHERE p.ID = ID;
  SET RetID = COALESCE(ID, 0);
END //

CREATE PROCEDURE Update_ReceiptCounter_Tbl_SoftwareSeting(IN ID INT, IN ReceiptCounter BIGINT, OUT RetID INT)
BEGIN
  UPDATE Tbl_SoftwareSeting s SET s.ReceiptCounter = GREATEST(COALESCE(s.ReceiptCounter, 0), COALESCE(ReceiptCounter, 0))
  WHERE s.ID = ID;
  SET RetID = COALESCE(ID, 0);
END //

CREATE PROCEDURE Update_SMSSeting_Tbl_SoftwareSeting(IN ID INT, IN SmsServiceNubmber VARCHAR(50),
  IN SmsServiceUser VARCHAR(50), IN SmsServicePass VARCHAR(255), IN SmsLenght INT, IN SmsStartText VARCHAR(255),
  IN SmsEndText VARCHAR(255), IN SmsSendEn BOOLEAN, IN SmsSendAuto BOOLEAN, IN SmsReceiptNumber BOOLEAN,
  IN SmsLPNumber BOOLEAN, IN SmsWare BOOLEAN, IN SmsSeller BOOLEAN, IN SmsBuyer BOOLEAN, IN SmsDriver BOOLEAN,
  IN SmsOrigin BOOLEAN, IN SmsDestination BOOLEAN, IN SmsOpType BOOLEAN, IN SmsTruckType BOOLEAN,
  IN SmsNetWeight BOOLEAN, OUT RetID INT)
BEGIN
  UPDATE Tbl_SoftwareSeting s SET s.SmsServiceNubmber = COALESCE(SmsServiceNubmber, s.SmsServiceNubmber),
    s.SmsServiceUser = COALESCE(SmsServiceUser, s.SmsServiceUser),
    s.SmsServicePass = COALESCE(SmsServicePass, s.SmsServicePass), s.SmsLenght = COALESCE(SmsLenght, s.SmsLenght),
    s.SmsStartText = COALESCE(SmsStartText, s.SmsStartText), s.SmsEndText = COALESCE(SmsEndText, s.SmsEndText),
    s.SmsSendEn = COALESCE(SmsSendEn, s.SmsSendEn), s.SmsSendAuto = COALESCE(SmsSendAuto, s.SmsSendAuto),
    s.SmsReceiptNumber = COALESCE(SmsReceiptNumber, s.SmsReceiptNumber),
    s.SmsLPNumber = COALESCE(SmsLPNumber, s.SmsLPNumber), s.SmsWare = COALESCE(SmsWare, s.SmsWare),
    s.SmsSeller = COALESCE(SmsSeller, s.SmsSeller), s.SmsBuyer = COALESCE(SmsBuyer, s.SmsBuyer),
    s.SmsDriver = COALESCE(SmsDriver, s.SmsDriver), s.SmsOrigin = COALESCE(SmsOrigin, s.SmsOrigin),
    s.SmsDestination = COALESCE(SmsDestination, s.SmsDestination), s.SmsOpType = COALESCE(SmsOpType, s.SmsOpType),
    s.SmsTruckType = COALESCE(SmsTruckType, s.SmsTruckType), s.SmsNetWeight = COALESCE(SmsNetWeight, s.SmsNetWeight)
  WHERE s.ID = ID;
  SET RetID = COALESCE(ID, 0);
END //

CREATE PROCEDURE Update_SMSStatus_Tbl_SMS(IN ID INT, IN SendDate VARCHAR(20), IN SendTime VARCHAR(20), IN SMSStatus INT,
  IN SMSStatusName VARCHAR(50), IN ErrorCode INT, IN ErrorRemark VARCHAR(255), IN SmsID VARCHAR(50), OUT RetID INT)
BEGIN
  UPDATE Tbl_SMS m SET m.SendDate = SendDate, m.SendTime = SendTime, m.SMSStatus = SMSStatus,
    m.SMSStatusName = SMSStatusName, m.ErrorCode = ErrorCode, m.ErrorRemark = ErrorRemark, m.SmsID = SmsID
  WHERE m.ID = ID;
  SET RetID = COALESCE(ID, 0);
END //

CREATE PROCEDURE Update_Tbl_CompanyData(IN ID INT, IN CompanyName VARCHAR(100), IN RegisterCode VARCHAR(50),
  IN CompanyAddress VARCHAR(255), IN PostalCode VARCHAR(20), IN CompanyPhone VARCHAR(20), IN ManagerMobile VARCHAR(20),
  IN ManagerSmsEN BOOLEAN, IN CompanySlogan VARCHAR(255), IN CompanyLOGO LONGBLOB, IN BasculeCapacity INT,
  OUT RetID INT)
BEGIN
  UPDATE Tbl_CompanyData c SET c.CompanyName = CompanyName, c.RegisterCode = RegisterCode,
    c.CompanyAddress = CompanyAddress, c.PostalCode = PostalCode, c.CompanyPhone = CompanyPhone,
    c.ManagerMobile = ManagerMobile, c.ManagerSmsEN = COALESCE(ManagerSmsEN, c.ManagerSmsEN),
    c.CompanySlogan = CompanySlogan, c.CompanyLOGO = CompanyLOGO,
    c.BasculeCapacity = COALESCE(BasculeCapacity, c.BasculeCapacity)
  WHERE c.ID = ID;
  SET RetID = COALESCE(ID, 0);
END //

CREATE PROCEDURE Update_VisualSoftSeting_Tbl_SoftwareSeting(IN ID INT, IN SMS_BTN_EN BOOLEAN, IN Financial_BTN_EN BOOLEAN,
  IN Report_BTN_EN BOOLEAN, IN Camera_BTN_EN BOOLEAN, IN CodeEnter_BTN_EN BOOLEAN, IN WareEvaluation_BTN_EN BOOLEAN,
  IN BackgroundPic LONGBLOB, IN SoftwareStyle VARCHAR(50), IN ReceiptTypeCode INT, IN ReceiptTitle VARCHAR(100),
  IN ReceiptCounter BIGINT, IN WeightingCounter BIGINT, IN WeightingCounterSet BIGINT, IN ReceiptDirectPrint BOOLEAN,
  OUT RetID INT)
BEGIN
  UPDATE Tbl_SoftwareSeting s SET s.SMS_BTN_EN = COALESCE(SMS_BTN_EN, s.SMS_BTN_EN),
    s.Financial_BTN_EN = COALESCE(Financial_BTN_EN, s.Financial_BTN_EN),
    s.Report_BTN_EN = COALESCE(Report_BTN_EN, s.Report_BTN_EN),
    s.Camera_BTN_EN = COALESCE(Camera_BTN_EN, s.Camera_BTN_EN),
    s.CodeEnter_BTN_EN = COALESCE(CodeEnter_BTN_EN, s.CodeEnter_BTN_EN),
    s.WareEvaluation_BTN_EN = COALESCE(WareEvaluation_BTN_EN, s.WareEvaluation_BTN_EN),
    s.BackgroundPic = BackgroundPic, s.SoftwareStyle = COALESCE(SoftwareStyle, s.SoftwareStyle),
    s.ReceiptTypeCode = COALESCE(ReceiptTypeCode, s.ReceiptTypeCode),
    s.ReceiptTitle = COALESCE(ReceiptTitle, s.ReceiptTitle),
    s.ReceiptCounter = COALESCE(ReceiptCounter, s.ReceiptCounter),
    s.WeightingCounter = COALESCE(WeightingCounter, s.WeightingCounter),
    s.WeightingCounterSet = COALESCE(WeightingCounterSet, s.WeightingCounterSet),
    s.ReceiptDirectPrint = COALESCE(ReceiptDirectPrint, s.ReceiptDirectPrint)
  WHERE s.ID = ID;
  SET RetID = COALESCE(ID, 0);
END //

CREATE PROCEDURE Update_WeightCounter_Tbl_SoftwareSeting(IN ID INT, IN WeightingCounter BIGINT, OUT RetID INT)
BEGIN
  UPDATE Tbl_SoftwareSeting s SET s.WeightingCounter = COALESCE(WeightingCounter, s.WeightingCounter) WHERE s.ID = ID;
  SET RetID = COALESCE(ID, 0);
END //

DELIMITER ;

-- Seed rows
INSERT INTO Tbl_SoftwareSeting (ID, SMS_BTN_EN, Financial_BTN_EN, Report_BTN_EN, Camera_BTN_EN, CodeEnter_BTN_EN,
  WareEvaluation_BTN_EN, BackgroundPic, SoftwareStyle, ReceiptTypeCode, ReceiptTitle, ReceiptDirectPrint,
  BackupDestination, BackupPeriod, AutoBackup, ReceiptCounter, SmsServiceNubmber, SmsServiceUser, SmsServicePass,
  SmsLenght, SmsStartText, SmsEndText, SmsSendEn, SmsSendAuto, SmsReceiptNumber, SmsLPNumber, SmsWare, SmsSeller,
  SmsBuyer, SmsDriver, SmsOrigin, SmsDestination, SmsOpType, SmsTruckType, SmsNetWeight, Picturewidth, PictureLenght,
  PictureSize, ReceiptPicEn, WeightingCounter, WeightingCounterSet)
VALUES (1, 1, 1, 1, 1, 1,
  1, NULL, '', 1, 'قبض باسکول', 0,
  '', 0, 0, 0, '', '', '',
  0, '', '', 0, 0, 0, 0, 0, 0,
  0, 0, 0, 0, 0, 0, 0, 640, 480,
  100, 0, 0, 1000);

INSERT INTO Tbl_CompanyData (ID, CompanyName, RegisterCode, CompanyAddress, PostalCode, CompanyPhone, ManagerMobile,
  ManagerSmsEN, CompanySlogan, CompanyLOGO, BasculeCapacity)
VALUES (1, 'باسکول', '', '', '', '', '', 0, '', NULL, 60);

INSERT INTO Tbl_PortSeting (ID, IDIndicator, IndicatorName, IndicatorBaudRate, IndicatorParity, IndicatorDatabit,
  IndicatorStopBit, Comport, GateControlPort, StartCode, NumberOfByte, StartWeight, NumberOfWeight)
VALUES (1, 1, 'Default', 9600, 'N', 8, '1', 'COM1', 'COM2', 2, 8, 2, 6);

INSERT INTO Tbl_User (ID, UserName, UserPass, UserPhone, UserMobile, UserAddress)
VALUES (1, 'مدیر سیستم', 'icxMJJPAxMw=', '', '', '');

INSERT INTO Tbl_UserAccess (IDUser, EditLPNumber, EditDateReceiptNumber, EditRecordGeneralData, EditFirtstWeight,
  EditSecondWeight, EnterManualWeight, DeletRecord, EditBasicData, DeleteBasicData, EditSeting, EditSMS,
  EditFinancial, SmsEnable)
VALUES (1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1);

INSERT INTO Tbl_Ware (WareName, WarePrice, WareUnit, WareRemark) VALUES ('-', 0, '', '');
INSERT INTO Tbl_TruckType (TruckName, TruckTariff) VALUES ('-', 0);
INSERT INTO Tbl_OriginDestination (OriginDestinationName) VALUES ('-');
INSERT INTO Tbl_Person (PersonName, PersonPhone, PersonMobile, PersonAddress, PersonSmsEN, PersonTypeCode, PersonTypeName)
VALUES ('-', '', '', '', 0, 1, 'فروشنده'),
       ('-', '', '', '', 0, 2, 'خریدار'),
       ('-', '', '', '', 0, 3, 'راننده');

-- Access for the local anonymous accounts (the default empty user name)
CREATE USER IF NOT EXISTS ''@'localhost';
CREATE USER IF NOT EXISTS ''@'127.0.0.1';
GRANT ALL PRIVILEGES ON Basculedb.* TO ''@'localhost';
GRANT ALL PRIVILEGES ON Basculedb.* TO ''@'127.0.0.1';
FLUSH PRIVILEGES;
