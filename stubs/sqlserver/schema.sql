-- Stand-in for the provincial SQL Server database behind Library's stored procedures (see
-- stubs/SqlClient.vb). Build: sqlite3 <Constr file> < schema.sql. Text compares without case, as
-- SQL Server's default collation does. Sample passwords are stored plainly.

-- Users: sp_Login returns UserID, UserName, FullName, UserLevel, District, APO (District at index 4).
CREATE TABLE tbl_Users (UserID INTEGER PRIMARY KEY AUTOINCREMENT, UserName TEXT COLLATE NOCASE NOT NULL UNIQUE, Password TEXT NOT NULL, FullName TEXT COLLATE NOCASE, UserLevel TEXT COLLATE NOCASE, District TEXT COLLATE NOCASE, APO TEXT COLLATE NOCASE);
INSERT INTO tbl_Users (UserName, Password, FullName, UserLevel, District, APO) VALUES
  ('district', 'district123', 'Thabo Mokoena', 'District', 'Bojanala', 'Rustenburg'),
  ('province', 'province123', 'Lerato Molefe', 'Province', 'Ngaka Modiri Molema', 'Mahikeng');

-- Schools, publishers and book sellers the consolidated orders refer to (the same as in
-- src/LTSM_Consolidate.sql, so the integrator's lists and IDs match).
CREATE TABLE tbl_SchoolInfo (EmisNo TEXT COLLATE NOCASE PRIMARY KEY, SchoolName TEXT COLLATE NOCASE, District TEXT COLLATE NOCASE, APO TEXT COLLATE NOCASE, Circuit TEXT COLLATE NOCASE);
INSERT INTO tbl_SchoolInfo VALUES
  ('600100001', 'Tlhabologo Combined School', 'Bojanala', 'Rustenburg', 'Rustenburg 1'),
  ('600100002', 'Reagile Combined School', 'Bojanala', 'Rustenburg', 'Rustenburg 2'),
  ('600100003', 'Boitekong Primary School', 'Bojanala', 'Rustenburg', 'Rustenburg 1'),
  ('600100004', 'Mogwase Secondary School', 'Bojanala', 'Moses Kotane', 'Mogwase'),
  ('600100005', 'Lotlamoreng Primary School', 'Ngaka Modiri Molema', 'Mahikeng', 'Mahikeng 1');

CREATE TABLE tbl_Publisher (PublisherID INTEGER PRIMARY KEY, PubName TEXT COLLATE NOCASE, PubManager TEXT, PubContact TEXT);
INSERT INTO tbl_Publisher VALUES
  (1, 'Maskew Miller Longman', 'A. Jacobs', '021 532 6000'),
  (2, 'Oxford University Press', 'N. Dlamini', '021 596 2300'),
  (3, 'Cambridge University Press', 'R. Naidoo', '021 412 7800'),
  (4, 'Vivlia Publishers', 'M. Sithebe', '011 472 3912'),
  (5, 'Siyavula Education', 'K. Roux', '021 469 4771'),
  (6, 'Macmillan Education', 'P. Smit', '011 731 3300');

CREATE TABLE tbl_BookSellers (BookSellerID INTEGER PRIMARY KEY, BSName TEXT COLLATE NOCASE, BSAddress TEXT, BSManager TEXT, BSContact TEXT, DistrictName TEXT COLLATE NOCASE);
INSERT INTO tbl_BookSellers VALUES
  (1, 'Rustenburg Book Centre', '12 Beyers Naude Drive, Rustenburg', 'S. Pillay', '014 592 1100', 'Bojanala'),
  (2, 'Bojanala Educational Suppliers', '45 Fatima Bhayat Street, Rustenburg', 'T. Mahlangu', '014 597 2250', 'Bojanala'),
  (3, 'Mahikeng School Books', '8 Shippard Street, Mahikeng', 'O. Motsepe', '018 381 3300', 'Ngaka Modiri Molema');

-- Budgets per school and financial year (the LTSM budget, as FinancialPeriod holds it at the school).
CREATE TABLE tbl_Budget (EmisNo TEXT COLLATE NOCASE, FYear INTEGER, CurrentBudget DOUBLE, StationeryBudget DOUBLE, GradeRTextBook DOUBLE, GradeRStationery DOUBLE, SpecialSupp DOUBLE);
INSERT INTO tbl_Budget VALUES
  ('600100001', 2026, 25000, 8000, 3000, 1000, 0),
  ('600100002', 2026, 40000, 12000, 0, 0, 2500),
  ('600100003', 2026, 18000, 6000, 2500, 900, 0),
  ('600100004', 2026, 36000, 11000, 0, 0, 0),
  ('600100005', 2026, 21000, 7000, 2800, 950, 0);
