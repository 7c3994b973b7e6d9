-- Tables and procedures that the purchase-order print reads (MariaDB).

CREATE TABLE Setup (
    ClientName VARCHAR(100) NOT NULL
);

-- A warehouse is a store too; WareHouseCode names the store that serves this one.
CREATE TABLE Stores (
    StoreCode INT PRIMARY KEY,
    StoreBrandName VARCHAR(100) NOT NULL,
    Address1 VARCHAR(100) NOT NULL DEFAULT '',
    Address2 VARCHAR(100) NOT NULL DEFAULT '',
    Address3 VARCHAR(100) NOT NULL DEFAULT '',
    CityName VARCHAR(50) NOT NULL DEFAULT '',
    Pincode VARCHAR(10) NOT NULL DEFAULT '',
    LandLine VARCHAR(30) NOT NULL DEFAULT '',
    Email VARCHAR(100) NOT NULL DEFAULT '',
    TINNumber VARCHAR(30) NOT NULL DEFAULT '',
    CSTNumber VARCHAR(30) NOT NULL DEFAULT '',
    WareHouseCode INT NULL,
    `Precision` INT NOT NULL DEFAULT 2
);

CREATE TABLE StoreOptions (
    StoreCode INT NOT NULL,
    ParamKey VARCHAR(50) NOT NULL,
    OptionValue VARCHAR(255) NOT NULL,
    PRIMARY KEY (StoreCode, ParamKey)
);

CREATE TABLE WebSettings (
    StoreCode INT NOT NULL,
    ParamKey VARCHAR(50) NOT NULL,
    OptionValue VARCHAR(255) NOT NULL,
    PRIMARY KEY (StoreCode, ParamKey)
);

CREATE TABLE Suppliers (
    SupplierCode VARCHAR(20) PRIMARY KEY,
    SupplierName VARCHAR(100) NOT NULL,
    SPAddress1 VARCHAR(100) NOT NULL DEFAULT '',
    SPAddress2 VARCHAR(100) NOT NULL DEFAULT '',
    SPAddress3 VARCHAR(100) NOT NULL DEFAULT '',
    SPCityName VARCHAR(50) NOT NULL DEFAULT '',
    SPPinCode VARCHAR(10) NOT NULL DEFAULT '',
    SPMobile VARCHAR(30) NOT NULL DEFAULT '',
    TDTINNumber VARCHAR(30) NOT NULL DEFAULT ''
);

-- TransactionValidity 1 marks a cancelled order.
CREATE TABLE POHeaders (
    StoreCode INT NOT NULL,
    POSeries VARCHAR(10) NOT NULL,
    PONumber INT NOT NULL,
    PODate DATE NOT NULL,
    IsPending TINYINT(1) NOT NULL DEFAULT 0,
    SupplierCode VARCHAR(20) NOT NULL DEFAULT '',
    TransactionValidity INT NOT NULL DEFAULT 0,
    TotalQty DECIMAL(18,2) NOT NULL DEFAULT 0,
    SubTotal DECIMAL(18,2) NOT NULL DEFAULT 0,
    TotalVat DECIMAL(18,2) NOT NULL DEFAULT 0,
    TotalAmount DECIMAL(18,2) NOT NULL DEFAULT 0,
    UserName VARCHAR(50) NOT NULL DEFAULT '',
    Remarks VARCHAR(255) NOT NULL DEFAULT '',
    PRIMARY KEY (StoreCode, POSeries, PONumber)
);

CREATE TABLE PODetails (
    StoreCode INT NOT NULL,
    POSeries VARCHAR(10) NOT NULL,
    PONumber INT NOT NULL,
    LineNo INT NOT NULL,
    AlternateProductCodes VARCHAR(50) NULL,
    SizeName VARCHAR(20) NULL,
    Quantity DECIMAL(18,3) NULL,
    MRP DECIMAL(18,4) NULL,
    PurchasePrice DECIMAL(18,4) NULL,
    PurchaseTaxCode VARCHAR(20) NOT NULL,
    VATDescription VARCHAR(50) NOT NULL,
    NetAmount DECIMAL(18,2) NOT NULL,
    Vat DECIMAL(18,2) NOT NULL,
    PRIMARY KEY (StoreCode, POSeries, PONumber, LineNo)
);

DELIMITER //

CREATE FUNCTION fn_XmlAttribute(Name VARCHAR(64), Value VARCHAR(255)) RETURNS TEXT DETERMINISTIC
RETURN CONCAT(' ', Name, '="', REPLACE(REPLACE(REPLACE(REPLACE(IFNULL(Value, ''), '&', '&amp;'), '<', '&lt;'), '>', '&gt;'), '"', '&quot;'), '"')//

-- The order's lines, in line order. Mode is taken and not used.
CREATE PROCEDURE ssp_POCopyDetailXML(IN PODate DATE, IN PONumber INT, IN SCode INT, IN Status TINYINT(1), IN POSeries VARCHAR(10), IN Mode VARCHAR(10))
BEGIN
    SELECT d.Quantity, d.MRP, d.AlternateProductCodes, d.PurchasePrice, d.SizeName
    FROM POHeaders h JOIN PODetails d ON d.StoreCode = h.StoreCode AND d.POSeries = h.POSeries AND d.PONumber = h.PONumber
    WHERE h.StoreCode = SCode AND h.POSeries = POSeries AND h.PONumber = PONumber AND h.PODate = PODate AND h.IsPending = Status
    ORDER BY d.LineNo;
END//

CREATE PROCEDURE ssp_GetStoreDetails4PrintOut(IN Code VARCHAR(20))
BEGIN
    SELECT IFNULL((SELECT CONCAT('<StoreDetails><Store',
            fn_XmlAttribute('WareHouseCode', WareHouseCode), fn_XmlAttribute('StoreBrandName', StoreBrandName),
            fn_XmlAttribute('Address1', Address1), fn_XmlAttribute('Address2', Address2), fn_XmlAttribute('Address3', Address3),
            fn_XmlAttribute('CityName', CityName), fn_XmlAttribute('Pincode', Pincode), fn_XmlAttribute('LandLine', LandLine),
            fn_XmlAttribute('Email', Email), fn_XmlAttribute('TINNumber', TINNumber), fn_XmlAttribute('CSTNumber', CSTNumber),
            ' /></StoreDetails>')
        FROM Stores WHERE StoreCode = Code), CONCAT('No store with code ', Code));
END//

CREATE PROCEDURE ssp_GetSupplierDetails4PrintOut(IN Code VARCHAR(20))
BEGIN
    SELECT IFNULL((SELECT CONCAT('<SupplierDetails><Supplier',
            fn_XmlAttribute('SupplierName', SupplierName), fn_XmlAttribute('SPAddress1', SPAddress1),
            fn_XmlAttribute('SPAddress2', SPAddress2), fn_XmlAttribute('SPAddress3', SPAddress3),
            fn_XmlAttribute('SPCityName', SPCityName), fn_XmlAttribute('SPPinCode', SPPinCode),
            fn_XmlAttribute('SPMobile', SPMobile), fn_XmlAttribute('TDTINNumber', TDTINNumber),
            ' /></SupplierDetails>')
        FROM Suppliers WHERE SupplierCode = Code), CONCAT('No supplier with code ', Code));
END//

DELIMITER ;
