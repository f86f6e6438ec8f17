-- District LTSM database (LTSM_Consolidate.mdb, next to the exe) used by LTSMIntegrator:
-- orders imported from the schools' LTSMExport files, book sellers, publishers, schools.

-- OrderID is the school's own order number, so it repeats across schools: no key on it.
CREATE TABLE tbl_Orders (
    OrderID INTEGER,
    EmisNo TEXT,
    BSID INTEGER DEFAULT 0,
    PubID INTEGER DEFAULT 0,
    ISBN TEXT,
    Material_Desc TEXT,
    MType TEXT,
    Author TEXT,
    Pub_Year INTEGER,
    QTY INTEGER,
    UnitPrice REAL,
    TotalPrice REAL,
    OrderDate TEXT,
    LearnerNo INTEGER,
    BookAvail INTEGER,
    UserName TEXT,
    OPudStatus INTEGER DEFAULT 0,
    OBSStatus INTEGER DEFAULT 0
);

CREATE TABLE tbl_BookSellers (
    BookSellerID INTEGER PRIMARY KEY AUTOINCREMENT,
    BSName TEXT,
    BSAddress TEXT,
    BSManager TEXT,
    BSContact TEXT,
    DistrictName TEXT
);

-- PubName must equal the Publisher text of the catalogue (CheckToolDataSet LearnerMaterial).
CREATE TABLE tbl_Publisher (
    PublisherID INTEGER PRIMARY KEY AUTOINCREMENT,
    PubName TEXT,
    PubManager TEXT,
    PubContact TEXT
);

CREATE TABLE tbl_SchoolInfo (
    EmisNo TEXT PRIMARY KEY,
    SchoolName TEXT,
    District TEXT,
    APO TEXT,
    Circuit TEXT
);

INSERT INTO tbl_BookSellers (BSName, BSAddress, BSManager, BSContact, DistrictName) VALUES
 ('Rustenburg Book Centre', '12 Beyers Naude Drive, Rustenburg', 'S. Pillay', '014 592 1100', 'Bojanala'),
 ('Bojanala Educational Suppliers', '45 Fatima Bhayat Street, Rustenburg', 'T. Mahlangu', '014 597 2250', 'Bojanala'),
 ('Mahikeng School Books', '8 Shippard Street, Mahikeng', 'O. Motsepe', '018 381 3300', 'Ngaka Modiri Molema');

INSERT INTO tbl_Publisher (PubName, PubManager, PubContact) VALUES
 ('Maskew Miller Longman', 'A. Jacobs', '021 532 6000'),
 ('Oxford University Press', 'N. Dlamini', '021 596 2300'),
 ('Cambridge University Press', 'R. Naidoo', '021 412 7800'),
 ('Vivlia Publishers', 'M. Sithebe', '011 472 3912'),
 ('Siyavula Education', 'K. Roux', '021 469 4771'),
 ('Macmillan Education', 'P. Smit', '011 731 3300');

INSERT INTO tbl_SchoolInfo (EmisNo, SchoolName, District, APO, Circuit) VALUES
 ('600100001', 'Tlhabologo Combined School', 'Bojanala', 'Rustenburg', 'Rustenburg 1'),
 ('600100002', 'Reagile Combined School', 'Bojanala', 'Rustenburg', 'Rustenburg 2'),
 ('600100003', 'Boitekong Primary School', 'Bojanala', 'Rustenburg', 'Rustenburg 1'),
 ('600100004', 'Mogwase Secondary School', 'Bojanala', 'Moses Kotane', 'Mogwase'),
 ('600100005', 'Lotlamoreng Primary School', 'Ngaka Modiri Molema', 'Mahikeng', 'Mahikeng 1');
