-- Stand-in for the host's database: the tables that the stand-ins in this folder read, in SQLite.
-- Dates are text as yyyy-MM-dd; product codes are numbers.
CREATE TABLE City (
    CityCode INTEGER PRIMARY KEY,
    CityName TEXT NOT NULL
);

CREATE TABLE Store (
    StoreCode INTEGER PRIMARY KEY,
    StoreName TEXT NOT NULL,
    StoreBrandName TEXT,
    Address1 TEXT,
    Address2 TEXT,
    Address3 TEXT,
    City INTEGER REFERENCES City (CityCode),
    Pincode TEXT,
    LandLine TEXT,
    Fax TEXT,
    Email TEXT,
    TINNumber TEXT,
    CSTNumber TEXT
);

CREATE TABLE Customer (
    CustomerCode INTEGER PRIMARY KEY,
    CustomerName TEXT NOT NULL,
    CAAddress1 TEXT,
    CAAddress2 TEXT,
    CAAddress3 TEXT,
    CACity INTEGER REFERENCES City (CityCode),
    CAPincode TEXT,
    CAMobile TEXT,
    CALandLine TEXT,
    CARemarks TEXT,
    DAAddress1 TEXT,
    DAAddress2 TEXT,
    DAAddress3 TEXT,
    DACity INTEGER REFERENCES City (CityCode),
    DAPincode TEXT,
    DAMobile TEXT,
    DALandLine TEXT,
    TINNumber TEXT,
    CSTNumber TEXT
);

CREATE TABLE OptionGroup (
    OptionGroupCode INTEGER PRIMARY KEY,
    OptionGroupDescription TEXT NOT NULL
);

CREATE TABLE OptionParameter (
    ParameterCode INTEGER PRIMARY KEY,
    OptionGroupCode INTEGER REFERENCES OptionGroup (OptionGroupCode),
    ParameterKey TEXT NOT NULL UNIQUE,
    ParameterValue TEXT
);

CREATE TABLE NumberSeries (
    SeriesCode INTEGER PRIMARY KEY,
    SeriesName TEXT NOT NULL UNIQUE
);

CREATE TABLE BillHeader (
    StoreCode INTEGER NOT NULL REFERENCES Store (StoreCode),
    BillDate TEXT NOT NULL,
    BillSeries TEXT NOT NULL,
    BillNumber INTEGER NOT NULL,
    TransId INTEGER NOT NULL,
    CustomerCode INTEGER REFERENCES Customer (CustomerCode),
    CustomerName TEXT,
    OrderSeries TEXT,
    OrderNumber TEXT,
    OrderDate TEXT,
    LRNumber TEXT,
    DeliveryDate TEXT,
    Transport TEXT,
    AdditionalInformation TEXT,
    ROD NUMERIC,
    DiscountAmount NUMERIC,
    BillAmount NUMERIC,
    PRIMARY KEY (StoreCode, BillDate, BillSeries, BillNumber)
);

CREATE TABLE BillDetail (
    StoreCode INTEGER NOT NULL,
    BillDate TEXT NOT NULL,
    BillSeries TEXT NOT NULL,
    BillNumber INTEGER NOT NULL,
    LineNumber INTEGER NOT NULL,
    ProductCode INTEGER NOT NULL,
    ProductFullName TEXT NOT NULL,
    BatchDescription TEXT,
    Quantity NUMERIC NOT NULL,
    MRP NUMERIC,
    GrossAmount NUMERIC,
    AmountWithOutProductDisc NUMERIC,
    Tax TEXT,
    TaxAmount NUMERIC,
    PRIMARY KEY (StoreCode, BillDate, BillSeries, BillNumber, LineNumber),
    FOREIGN KEY (StoreCode, BillDate, BillSeries, BillNumber) REFERENCES BillHeader (StoreCode, BillDate, BillSeries, BillNumber)
);
