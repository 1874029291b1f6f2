-- The POS database: every table and column that the TableAdapters read and write.
-- Create it with: sqlcmd -S 127.0.0.1,1433 -d POSDATABASE.MDF -i POSDATABASE.sql

CREATE TABLE tblGroup (
    groupID decimal(18, 0) IDENTITY(1,1) NOT NULL PRIMARY KEY,
    groupName nvarchar(25) NOT NULL,
    displayOrder decimal(18, 0) NULL,
    picture varbinary(MAX) NULL,
    picturePath nvarchar(256) NULL,
    visible bit NULL,
    color float NULL
);

CREATE TABLE tblItem (
    itemID decimal(18, 0) IDENTITY(1,1) NOT NULL PRIMARY KEY,
    itemName nvarchar(25) NOT NULL,
    categoryID decimal(18, 0) NOT NULL,
    groupID decimal(18, 0) NOT NULL,
    DefaultItemPrice decimal(18, 2) NOT NULL,
    qtyOnHand decimal(18, 0) NULL,
    Tax1 bit NULL,
    Tax2 bit NULL,
    Tax3 bit NULL,
    hasModifierPopUp bit NULL,
    picture varbinary(MAX) NULL,
    picturePath nvarchar(256) NULL,
    barcode nvarchar(128) NULL,
    price2 decimal(18, 2) NULL,
    price3 decimal(18, 2) NULL,
    price4 decimal(18, 2) NULL,
    price5 decimal(18, 2) NULL,
    price6 decimal(18, 2) NULL,
    orderByWeight bit NULL,
    printTo int NULL,
    visible bit NULL,
    Color float NULL,
    ItemCode nvarchar(20) NULL,
    IsStockItem bit NULL,
    skuNumber varchar(100) NULL,
    DisplayIndex decimal(18, 0) NULL,
    itemCost decimal(18, 2) NULL
);

CREATE TABLE tblStoreSettings (
    StoreId int NOT NULL PRIMARY KEY,
    CompanyName nvarchar(50) NOT NULL,
    Address nvarchar(50) NULL,
    City nvarchar(30) NULL,
    State nvarchar(30) NULL,
    PostalCode nvarchar(20) NULL,
    PhoneNumber nvarchar(20) NULL,
    FaxNumber nvarchar(20) NULL,
    TaxRate1 decimal(18, 3) NOT NULL,
    TaxRate2 decimal(18, 3) NULL,
    TaxRate3 decimal(18, 3) NULL,
    NumberOfDecimals int NULL,
    CurrentTicketNumber decimal(18, 0) NULL,
    ReceiptHeaderNote nvarchar(MAX) NULL,
    ReceiptFootNote1 nvarchar(MAX) NULL,
    ReceiptFootNote2 nvarchar(MAX) NULL,
    Tax1Alias nvarchar(20) NULL,
    Tax2Alias nvarchar(20) NULL,
    Tax3Alias nvarchar(20) NULL,
    RoundingValue decimal(18, 2) NULL,
    RoundingUp bit NULL,
    reservedStr1 varchar(100) NULL,
    reservedStr2 varchar(100) NULL,
    reservedStr3 varchar(100) NULL,
    reservedStr4 varchar(100) NULL,
    reservedStr5 varchar(100) NULL
);

CREATE TABLE tblEmployees (
    EmployeeID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    EmpFirstName nvarchar(50) NULL,
    EmpLastName nvarchar(50) NULL
);

CREATE TABLE tblCustomers (
    CustomerID decimal(18, 0) IDENTITY(1,1) NOT NULL PRIMARY KEY,
    CustomerName nvarchar(50) NULL,
    CustomerLastName nvarchar(50) NULL
);

CREATE TABLE tblTables (
    TableID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    TableName nvarchar(50) NULL
);

CREATE TABLE tblOrders (
    OrderID decimal(18, 0) IDENTITY(1,1) NOT NULL PRIMARY KEY,
    OrderDate datetime NULL,
    ModifyDate datetime NULL,
    StationID int NULL,
    EmployeeID int NOT NULL,
    CustomerID decimal(18, 0) NULL,
    TableID int NULL,
    TicketNumber decimal(18, 0) NULL,
    OrderStatus int NULL,
    Notes nvarchar(MAX) NULL,
    Amount decimal(18, 2) NULL,
    AmoutDue decimal(18, 2) NULL,
    RoundedAmount decimal(18, 2) NULL,
    TaxAmount decimal(18, 2) NULL,
    Tax2Amount decimal(18, 2) NULL,
    Tax3Amount decimal(18, 2) NULL,
    HasTax1 bit NULL,
    HasTax2 bit NULL,
    HasTax3 bit NULL,
    DiscountID int NULL,
    DiscountType int NULL,
    Discount decimal(18, 2) NULL,
    DiscountAmount decimal(18, 2) NULL,
    SurchargeID int NULL,
    SurchargeType int NULL,
    SurchargeAmount decimal(18, 2) NULL,
    GratuityType int NULL,
    GratuityPercent decimal(18, 2) NULL,
    GratuityAmount decimal(18, 2) NULL,
    DeliveryCharge decimal(18, 2) NULL,
    AlreadyPrinted bit NULL
);

CREATE TABLE tblEmployeeTimeCard (
    TimeCardID decimal(18, 0) IDENTITY(1,1) NOT NULL PRIMARY KEY,
    EmployeeID int NOT NULL,
    ClockInTime datetime NOT NULL,
    ClockOutTime datetime NULL,
    Tips decimal(18, 2) NULL,
    Break1BeginTime datetime NULL,
    Break1EndTime datetime NULL,
    Break2BeginTime datetime NULL,
    Break2EndTime datetime NULL,
    Break3BeginTime datetime NULL,
    Break3EndTime datetime NULL,
    OrigClockInTime datetime NULL,
    OrigClockOutTime datetime NULL,
    OrigBreak1BeginTime datetime NULL,
    OrigBreak1EndTime datetime NULL,
    OrigBreak2BeginTime datetime NULL,
    OrigBreak2EndTime datetime NULL,
    OrigBreak3BeginTime datetime NULL,
    OrigBreak3EndTime datetime NULL,
    Comments nvarchar(50) NULL,
    WorkDate datetime NULL,
    TotalTime decimal(18, 2) NULL
);
GO
