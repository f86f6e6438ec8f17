-- LTSM order database template (LTSMExport.mdb). LTSM.CheckFileExistance copies it to
-- C:\ExportData\LTSMExport<emis>.mdb; LTSMIntegrator imports tblOrders from such files.
-- An item can be ordered once per year and order type (a second insert fails).

CREATE TABLE tblOrders (
    OrderID INTEGER PRIMARY KEY AUTOINCREMENT,
    MaterialID INTEGER,
    OrderType TEXT,
    EmisNo TEXT,
    ISBN TEXT,
    TextBookDesc TEXT,
    Subject TEXT,
    MType TEXT,
    Author TEXT,
    Publisher TEXT,
    PubYear INTEGER,
    LearnerNo INTEGER NOT NULL DEFAULT 0,
    BooksAvail INTEGER NOT NULL DEFAULT 0,
    QTY INTEGER NOT NULL DEFAULT 0,
    UnitPrice REAL NOT NULL DEFAULT 0,
    TotalPrice REAL NOT NULL DEFAULT 0,
    OrderDate TEXT,
    DataYear INTEGER NOT NULL,
    UploadDate DATETIME,
    UploadVersion TEXT,
    UNIQUE (MaterialID, DataYear, OrderType)
);

CREATE TABLE tbl_Supplementary (
    SupplementaryID INTEGER PRIMARY KEY AUTOINCREMENT,
    MaterialID INTEGER,
    EmisNo TEXT,
    ISBN TEXT,
    Material_Desc TEXT,
    Publisher TEXT,
    QTY INTEGER NOT NULL DEFAULT 0,
    UnitPrice REAL NOT NULL DEFAULT 0,
    TotalPrice REAL NOT NULL DEFAULT 0,
    OrderDate DATETIME,
    DataYear INTEGER NOT NULL,
    OrderType TEXT,
    UploadDate DATETIME,
    UploadVersion TEXT,
    UNIQUE (MaterialID, DataYear, OrderType)
);

CREATE TABLE tbl_OrderStationery (
    OrderStationeryID INTEGER PRIMARY KEY AUTOINCREMENT,
    StationeryID INTEGER,
    EmisNo TEXT,
    Description TEXT,
    LearnerNo INTEGER NOT NULL DEFAULT 0,
    QTY INTEGER NOT NULL DEFAULT 0,
    UnitPrice REAL NOT NULL DEFAULT 0,
    TotalPrice REAL NOT NULL DEFAULT 0,
    OrderDate DATETIME,
    DataYear INTEGER NOT NULL,
    OrderType TEXT,
    UploadDate DATETIME,
    UploadVersion TEXT,
    UNIQUE (StationeryID, DataYear, OrderType)
);
