-- The shop database that the order slip reads (MariaDB). Load it into the shop database:
--   mysql shop < src/shop.sql
-- Columns hold no NULLs: a NULL column would drop out of the result XML and fail the print.

CREATE TABLE IF NOT EXISTS Store (
    StoreCode INT NOT NULL PRIMARY KEY,
    Address1 VARCHAR(100) NOT NULL DEFAULT '',
    Address2 VARCHAR(100) NOT NULL DEFAULT '',
    Address3 VARCHAR(100) NOT NULL DEFAULT '',
    LandLine VARCHAR(30) NOT NULL DEFAULT '',
    Email VARCHAR(100) NOT NULL DEFAULT ''
);

-- Each order table is keyed by store, date, series and number, as the plug-in asks for an order.
CREATE TABLE IF NOT EXISTS OpticalOrder (
    StoreCode INT NOT NULL,
    OrderDate DATE NOT NULL,
    OrderSeries VARCHAR(10) NOT NULL,
    OrderNumber INT NOT NULL,
    CustomerName VARCHAR(100) NOT NULL DEFAULT '',
    LastName VARCHAR(100) NOT NULL DEFAULT '',
    CustomerPhone VARCHAR(30) NOT NULL DEFAULT '',
    DoctorName VARCHAR(100) NOT NULL DEFAULT '',
    RightEyeRemarks VARCHAR(200) NOT NULL DEFAULT '',
    LeftEyeRemarks VARCHAR(200) NOT NULL DEFAULT '',
    OpticalRemarks VARCHAR(200) NOT NULL DEFAULT '',
    REAddInput VARCHAR(10) NOT NULL DEFAULT '',
    LEAddInput VARCHAR(10) NOT NULL DEFAULT '',
    PRIMARY KEY (StoreCode, OrderDate, OrderSeries, OrderNumber)
);

-- Distance prescription: D, then R or L for the eye.
CREATE TABLE IF NOT EXISTS OrderDistance (
    StoreCode INT NOT NULL,
    OrderDate DATE NOT NULL,
    OrderSeries VARCHAR(10) NOT NULL,
    OrderNumber INT NOT NULL,
    DRSPH VARCHAR(10) NOT NULL DEFAULT '',
    DRCYL VARCHAR(10) NOT NULL DEFAULT '',
    DRAXIS VARCHAR(10) NOT NULL DEFAULT '',
    DRVA VARCHAR(10) NOT NULL DEFAULT '',
    DLSPH VARCHAR(10) NOT NULL DEFAULT '',
    DLCYL VARCHAR(10) NOT NULL DEFAULT '',
    DLAXIS VARCHAR(10) NOT NULL DEFAULT '',
    DLVA VARCHAR(10) NOT NULL DEFAULT '',
    PRIMARY KEY (StoreCode, OrderDate, OrderSeries, OrderNumber)
);

-- Reading prescription: R, then R or L for the eye.
CREATE TABLE IF NOT EXISTS OrderReading (
    StoreCode INT NOT NULL,
    OrderDate DATE NOT NULL,
    OrderSeries VARCHAR(10) NOT NULL,
    OrderNumber INT NOT NULL,
    RRSPH VARCHAR(10) NOT NULL DEFAULT '',
    RRCYL VARCHAR(10) NOT NULL DEFAULT '',
    RRAXIS VARCHAR(10) NOT NULL DEFAULT '',
    RRVA VARCHAR(10) NOT NULL DEFAULT '',
    RLSPH VARCHAR(10) NOT NULL DEFAULT '',
    RLCYL VARCHAR(10) NOT NULL DEFAULT '',
    RLAXIS VARCHAR(10) NOT NULL DEFAULT '',
    RLVA VARCHAR(10) NOT NULL DEFAULT '',
    PRIMARY KEY (StoreCode, OrderDate, OrderSeries, OrderNumber)
);

-- Contact lens for both eyes: the eye's label, then the nine values under the slip's captions
-- (K1-H, K2-V, B.C, DIA, O.REF, SPH, CYL, AXIS, VA).
CREATE TABLE IF NOT EXISTS OrderContactLens (
    StoreCode INT NOT NULL,
    OrderDate DATE NOT NULL,
    OrderSeries VARCHAR(10) NOT NULL,
    OrderNumber INT NOT NULL,
    REye VARCHAR(20) NOT NULL DEFAULT '',
    RC1 VARCHAR(10) NOT NULL DEFAULT '',
    RC2 VARCHAR(10) NOT NULL DEFAULT '',
    RC3 VARCHAR(10) NOT NULL DEFAULT '',
    RC4 VARCHAR(10) NOT NULL DEFAULT '',
    RC5 VARCHAR(10) NOT NULL DEFAULT '',
    RC6 VARCHAR(10) NOT NULL DEFAULT '',
    RC7 VARCHAR(10) NOT NULL DEFAULT '',
    RC8 VARCHAR(10) NOT NULL DEFAULT '',
    RC9 VARCHAR(10) NOT NULL DEFAULT '',
    LEye VARCHAR(20) NOT NULL DEFAULT '',
    LC1 VARCHAR(10) NOT NULL DEFAULT '',
    LC2 VARCHAR(10) NOT NULL DEFAULT '',
    LC3 VARCHAR(10) NOT NULL DEFAULT '',
    LC4 VARCHAR(10) NOT NULL DEFAULT '',
    LC5 VARCHAR(10) NOT NULL DEFAULT '',
    LC6 VARCHAR(10) NOT NULL DEFAULT '',
    LC7 VARCHAR(10) NOT NULL DEFAULT '',
    LC8 VARCHAR(10) NOT NULL DEFAULT '',
    LC9 VARCHAR(10) NOT NULL DEFAULT '',
    PRIMARY KEY (StoreCode, OrderDate, OrderSeries, OrderNumber)
);

CREATE OR REPLACE PROCEDURE ssp_GetStoreDetails4PrintOut(IN StoreCode INT)
    SELECT s.Address1, s.Address2, s.Address3, s.LandLine, s.Email
    FROM Store s
    WHERE s.StoreCode = StoreCode;

-- Five result sets, read by the plug-in in this order: header, distance, reading, right-eye and
-- left-eye contact lens. A section the order lacks comes back with no rows.
DELIMITER //
CREATE OR REPLACE PROCEDURE ssp_Order4Optical(IN StoreCode INT, IN OrderDate DATE, IN OrderSeries VARCHAR(10), IN OrderNumber INT)
BEGIN
    SELECT DATE_FORMAT(o.OrderDate, '%d/%m/%Y') AS OrderDate, o.CustomerName, o.LastName, o.CustomerPhone,
           o.DoctorName, o.RightEyeRemarks, o.LeftEyeRemarks, o.OpticalRemarks, o.REAddInput, o.LEAddInput
    FROM OpticalOrder o
    WHERE o.StoreCode = StoreCode AND o.OrderDate = OrderDate AND o.OrderSeries = OrderSeries AND o.OrderNumber = OrderNumber;

    SELECT d.DRSPH, d.DRCYL, d.DRAXIS, d.DRVA, d.DLSPH, d.DLCYL, d.DLAXIS, d.DLVA
    FROM OrderDistance d
    WHERE d.StoreCode = StoreCode AND d.OrderDate = OrderDate AND d.OrderSeries = OrderSeries AND d.OrderNumber = OrderNumber;

    SELECT r.RRSPH, r.RRCYL, r.RRAXIS, r.RRVA, r.RLSPH, r.RLCYL, r.RLAXIS, r.RLVA
    FROM OrderReading r
    WHERE r.StoreCode = StoreCode AND r.OrderDate = OrderDate AND r.OrderSeries = OrderSeries AND r.OrderNumber = OrderNumber;

    SELECT c.REye, c.RC1, c.RC2, c.RC3, c.RC4, c.RC5, c.RC6, c.RC7, c.RC8, c.RC9
    FROM OrderContactLens c
    WHERE c.StoreCode = StoreCode AND c.OrderDate = OrderDate AND c.OrderSeries = OrderSeries AND c.OrderNumber = OrderNumber;

    SELECT c.LEye, c.LC1, c.LC2, c.LC3, c.LC4, c.LC5, c.LC6, c.LC7, c.LC8, c.LC9
    FROM OrderContactLens c
    WHERE c.StoreCode = StoreCode AND c.OrderDate = OrderDate AND c.OrderSeries = OrderSeries AND c.OrderNumber = OrderNumber;
END //
DELIMITER ;
