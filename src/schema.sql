-- The shop database tables that the purchase-order print reads. PostgreSQL stands in for SQL Server;
-- the names are unquoted, so PostgreSQL keeps them in lower case.
CREATE TABLE Setup (ClientName varchar(100));

CREATE TABLE City (CityCode int PRIMARY KEY, CityName varchar(50));

CREATE TABLE Store (
    StoreCode int PRIMARY KEY,
    StoreBrandName varchar(100),
    Address1 varchar(100),
    Address2 varchar(100),
    Address3 varchar(100),
    Pincode varchar(10),
    LandLine varchar(20),
    Mobile varchar(20),
    TINNumber varchar(20),
    StoreAbbrevation varchar(10),
    AmountPrecision int NOT NULL DEFAULT 2  -- decimals of the store's amounts
);

CREATE TABLE Supplier (
    SupplierCode varchar(20) PRIMARY KEY,
    SupplierName varchar(100),
    SPAddress1 varchar(100),
    SPAddress2 varchar(100),
    SPAddress3 varchar(100),
    SPCity int NOT NULL DEFAULT 0,  -- CityCode, 0 for none
    SPPinCode varchar(10),
    SPLandLine varchar(20),
    SPMobile varchar(20),
    TDTINNumber varchar(20)
);

-- Status: 1 for a pending order, 0 for one that is not. TransactionValidity: 1 for a cancelled order.
CREATE TABLE POHeader (
    StoreCode int,
    PODate date,
    POSeries varchar(10),
    PONumber int,
    Status int,
    TransactionValidity int NOT NULL DEFAULT 0,
    SupplierCode varchar(20),
    TotalQty numeric,
    TotalAmount numeric,
    TotalVAT numeric,
    PRIMARY KEY (StoreCode, PODate, POSeries, PONumber, Status)
);

CREATE TABLE PODetail (
    StoreCode int,
    PODate date,
    POSeries varchar(10),
    PONumber int,
    Status int,
    SNo int,
    AlternateProductCodes varchar(50),
    EANCode varchar(20),
    ProductName varchar(100),
    StockOrdered numeric,
    PurchasePrice numeric,
    DiscountPer numeric,
    NetAmount numeric,
    PRIMARY KEY (StoreCode, PODate, POSeries, PONumber, Status, SNo)
);
