-- The database of the hotel program in SQLite's SQL: the tables that TableAdapterManager saves, with
-- the columns, order, types, keys and autonumbers of DBDataSet, and the view that Form4 reads.
-- SQLite numbers a column by itself only as an INTEGER PRIMARY KEY, so the autonumbered id of
-- checkoutreport and CountryCurrency is one, though DBDataSet gives those tables no key.

CREATE TABLE `charges` (
    `ID` INTEGER PRIMARY KEY AUTOINCREMENT,
    `cusid` TEXT,
    `amount` TEXT,
    `type` TEXT,
    `status` TEXT
);

CREATE TABLE `chargesoption` (
    `ID` INTEGER PRIMARY KEY AUTOINCREMENT,
    `type` TEXT
);

CREATE TABLE `checkoutcharges` (
    `ID` INTEGER PRIMARY KEY AUTOINCREMENT,
    `custid` TEXT,
    `amount` TEXT,
    `type` TEXT,
    `checkoutid` TEXT
);

CREATE TABLE `checkoutreport` (
    `id` INTEGER PRIMARY KEY AUTOINCREMENT,
    `custname` TEXT,
    `custid` TEXT,
    `gender` TEXT,
    `address` TEXT,
    `passportno` TEXT,
    `cardno` TEXT,
    `checkindate` TEXT,
    `checkoutdate` TEXT,
    `roomtype` TEXT,
    `roomnumber` TEXT,
    `floor` TEXT,
    `amount` TEXT,
    `othercharge` TEXT,
    `subtotal` TEXT,
    `primarytax` TEXT,
    `secondarytax` TEXT,
    `total` TEXT,
    `advancepaid` TEXT,
    `remaining` TEXT,
    `paid` TEXT,
    `stay` TEXT
);

CREATE TABLE `CountryCurrency` (
    `ID` INTEGER PRIMARY KEY AUTOINCREMENT,
    `Country` TEXT,
    `CurrencyName` TEXT,
    `CurrencyNam` TEXT,
    `SubCurrencyNam` TEXT,
    `CurrencySymbol` TEXT
);

CREATE TABLE `firsttime` (
    `firsttime` TEXT
);

CREATE TABLE `hotelname` (
    `name` TEXT,
    `street` TEXT,
    `phone` TEXT,
    `email` TEXT,
    `country` TEXT,
    `hotcurrency` TEXT,
    `primarytaxname` TEXT,
    `primarytaxpercantage` TEXT,
    `secondarytaxname` TEXT,
    `secondarytaxpercantage` TEXT,
    `enablesecondarytax` TEXT
);

CREATE TABLE `othercharges` (
    `ID` INTEGER PRIMARY KEY AUTOINCREMENT,
    `type` TEXT
);

CREATE TABLE `TblBooking` (
    `ID` INTEGER PRIMARY KEY,
    `BookingDate` DATETIME,
    `Staying` INTEGER,
    `CheckInDate` DATETIME,
    `CusID` TEXT,
    `RoomNo` INTEGER,
    `Prepaid` TEXT,
    `extracharges` TEXT,
    `discount` TEXT,
    `amountperday` TEXT,
    `roomamount` TEXT,
    `username` TEXT
);

CREATE TABLE `TblChangeRoom` (
    `CusID` INTEGER,
    `CheckInDate` DATETIME,
    `ChangeRoomDate` DATETIME,
    `CheckOutDate` DATETIME,
    `OldRoomNo` INTEGER,
    `UnitPrice` INTEGER,
    `Amount` INTEGER,
    `NewRoomNo` INTEGER
);

CREATE TABLE `TblCheckIn` (
    `CheckInNo` INTEGER PRIMARY KEY,
    `CheckInDate` DATETIME,
    `CheckOutDate` DATETIME,
    `CusID` TEXT,
    `RoomNo` INTEGER,
    `Prepaid` TEXT,
    `timepre` TEXT,
    `extracharges` TEXT,
    `discount` TEXT,
    `amountperday` TEXT,
    `roomamount` TEXT,
    `username` TEXT
);

CREATE TABLE `TblCheckOut` (
    `CheckOutNo` INTEGER PRIMARY KEY,
    `CheckInDate` DATETIME,
    `CheckOutDate` DATETIME,
    `CusID` TEXT,
    `RoomNo` INTEGER,
    `Total` TEXT,
    `Staying` INTEGER,
    `charges` TEXT,
    `username` TEXT
);

CREATE TABLE `TblCusExpire` (
    `RoomNo` INTEGER,
    `CusID` INTEGER,
    `CheckInDate` DATETIME,
    `CheckOutDate` DATETIME,
    `Prepaid` TEXT,
    `UnitPrice` TEXT
);

CREATE TABLE `TblCustomer` (
    `CusID` TEXT PRIMARY KEY,
    `CusName` TEXT,
    `Gender` TEXT,
    `DOB` TEXT,
    `Address` TEXT,
    `City` TEXT,
    `State` TEXT,
    `Country` TEXT,
    `Nationality` TEXT,
    `PassportNo` TEXT,
    `CardNo` TEXT
);

CREATE TABLE `TblExpire` (
    `Expire` INTEGER
);

CREATE TABLE `tblPrice` (
    `ID` INTEGER PRIMARY KEY,
    `RoomType` TEXT,
    `UnitPrice` TEXT
);

CREATE TABLE `TblRooms` (
    `ID` INTEGER,
    `RoomNo` INTEGER PRIMARY KEY,
    `PID` INTEGER,
    `Floor` TEXT
);

CREATE TABLE `TblUser` (
    `ID` INTEGER PRIMARY KEY,
    `FName` TEXT,
    `LName` TEXT,
    `UserName` TEXT,
    `Pass` TEXT,
    `Permission` TEXT
);

CREATE TABLE `trackcheckout` (
    `ID` INTEGER PRIMARY KEY AUTOINCREMENT,
    `cusid` TEXT,
    `total` TEXT
);

-- A checked-out guest: the TblCheckOut row with the guest's details, the room's floor and type, and
-- the bill's total, the nights times the room's unit price plus the other charges.
CREATE VIEW `CustomerReport` AS
SELECT c.CusID, c.CusName, c.Gender, c.Address, c.PassportNo, c.CardNo,
       o.CheckInDate, o.CheckOutDate, o.Staying, p.RoomType, o.RoomNo, r.Floor, o.charges,
       o.Staying * p.UnitPrice + o.charges AS Total
FROM TblCustomer c
INNER JOIN TblCheckOut o ON o.CusID = c.CusID
INNER JOIN TblRooms r ON r.RoomNo = o.RoomNo
INNER JOIN tblPrice p ON p.ID = r.PID;
