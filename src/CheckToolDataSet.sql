-- The tool's reference and staging database (CheckToolDataSet.mdb, next to the exe).
-- Dates are stored as 'yyyy-MM-dd HH:mm:ss', the form Mono.Data.Sqlite writes for DateTime
-- parameters. EMIS numbers are TEXT (compared with quoted values; an unquoted number still
-- matches through TEXT affinity).

-- Subjects of the sample schools: LuritsCode = the school database's Subjects.Code
-- (ASSDataVerify.CheckCorrectSubjectAlloc matches LuritsCode and SubjectGrade).
CREATE TABLE Subjects (
    Id INTEGER PRIMARY KEY,
    Name TEXT,
    Code TEXT,
    [Group] INTEGER,
    Phase TEXT,
    LuritsCode TEXT,
    SubjectGrade INTEGER,
    OfficialSubjectID INTEGER,
    Selected INTEGER DEFAULT 1
);

-- Term tasks per subject and grade (Subject = Subjects.Name, Term 'Term1'..'Term4').
CREATE TABLE Tasks (
    TaskID INTEGER PRIMARY KEY AUTOINCREMENT,
    Subject TEXT,
    Grade INTEGER,
    Term TEXT,
    TaskDesc TEXT,
    RawMark INTEGER,
    FixedRawMark INTEGER,
    TermWeight REAL,
    FixedTermWeight REAL,
    SBAWeight REAL,
    FixedSBAWeight REAL,
    DateAdded DATETIME,
    Year INTEGER,
    SubjectLevel TEXT,
    UseActivity INTEGER,
    TaskType INTEGER,
    SBATask INTEGER,
    OffSubID INTEGER,
    OffCriterionID INTEGER,
    Phase TEXT,
    CommonTest INTEGER
);

CREATE TABLE Holidays (
    Holiday DATETIME,
    HolidayName TEXT
);

CREATE TABLE SchoolInfo (
    EMISNO TEXT PRIMARY KEY,
    SCHOOLNAME TEXT,
    DISTRICT TEXT,
    APO TEXT,
    CLUSTER TEXT,
    Status TEXT,
    LearnerNo INTEGER
);

-- Previous year's learner and educator counts per school.
CREATE TABLE SchoolDetails (
    EmisNo TEXT PRIMARY KEY,
    Learners INTEGER,
    Educators INTEGER
);

CREATE TABLE NWMasterList (
    [EMIS NUMBER] INTEGER PRIMARY KEY,
    [SCHOOL NAME] TEXT,
    [DISTRICT] TEXT,
    [FUNDING TYPE] TEXT,
    [SCHOOL TYPE] TEXT
);

CREATE TABLE TeachingLanguages (
    Id INTEGER PRIMARY KEY,
    Name TEXT
);

-- Staging tables filled by Extracts and DBBulkCount.
CREATE TABLE Report_Summary (
    EmisNo TEXT,
    SubjectOffID INTEGER,
    Grade TEXT,
    TotalMark REAL,
    TotalAverage REAL,
    Level_1 INTEGER,
    Level_2 INTEGER,
    Level_3 INTEGER,
    Level_4 INTEGER,
    Level_5 INTEGER,
    Level_6 INTEGER,
    Level_7 INTEGER,
    TotalLearners INTEGER,
    Term INTEGER,
    DataYear INTEGER
);

CREATE TABLE Task_Performance (
    EmisNo TEXT,
    Grade TEXT,
    Subject TEXT,
    Term INTEGER,
    DataYear INTEGER,
    Task TEXT,
    Level1 INTEGER,
    Level2 INTEGER,
    Level3 INTEGER,
    Level4 INTEGER,
    Level5 INTEGER,
    Level6 INTEGER,
    Level7 INTEGER,
    TotalMarks REAL,
    Tot_Learners INTEGER,
    TotAbsent INTEGER
);

CREATE TABLE LearnerAttendance (
    EmisNo TEXT,
    Grade TEXT,
    Term INTEGER,
    DataYear INTEGER,
    TotLearners INTEGER,
    TotAbsent INTEGER,
    DaysAbsent INTEGER
);

CREATE TABLE CountedDB (
    District TEXT,
    Region TEXT,
    Circuit TEXT,
    EmisCode TEXT,
    SchoolName TEXT,
    PrincipalCell TEXT,
    Email TEXT,
    Total_Learners TEXT,
    Learners_No_Class TEXT,
    Learners_No_Assign TEXT,
    LURITS_Not_Approved TEXT,
    PatchVersion TEXT,
    Subjects_No TEXT,
    Term1 TEXT,
    Term2 TEXT,
    Term3 TEXT,
    Term4 TEXT
);

CREATE TABLE Duplicates (
    IDno TEXT,
    SName TEXT,
    FName TEXT,
    EmisNo TEXT,
    SchoolName TEXT,
    District TEXT,
    Circuit TEXT,
    Region TEXT,
    Grade TEXT,
    TheDate TEXT,
    LearnerEdu TEXT
);

CREATE TABLE DistricDatatVersion (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    DataDate TEXT
);

-- School tables TransferData copies (column 0 of each is its autonumber ID and is skipped).
CREATE TABLE DataTransferTables (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    TableName TEXT,
    TableOrder INTEGER
);

-- LTSM budget per school and year.
CREATE TABLE FinancialPeriod (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    EmisNo TEXT,
    FYear INTEGER,
    DateOpened DATETIME,
    CurrentBudget REAL,
    StationeryBudget REAL,
    GradeRTextBook REAL,
    GradeRStationery REAL,
    SpecialSupp REAL,
    BalanceTransfer BOOLEAN DEFAULT 0,
    BalanceTransferR BOOLEAN DEFAULT 0
);

CREATE TABLE MaterialOrders (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    EmisNo TEXT,
    MaterialID INTEGER,
    ISBN TEXT,
    QTY INTEGER,
    UnitPrice REAL,
    TotalPrice REAL,
    OrderType TEXT,
    DataYear INTEGER
);

-- LTSM catalogues: textbooks (LearnerMaterial, SubjectCode = tbl_Subjects.Code),
-- supplementary material and stationery.
CREATE TABLE tbl_Subjects (
    Code TEXT PRIMARY KEY,
    Name TEXT
);

CREATE TABLE LearnerMaterial (
    MaterialID INTEGER PRIMARY KEY,
    MType TEXT,
    MaterialDesc TEXT,
    ISBN TEXT,
    Author TEXT,
    Publisher TEXT,
    PubYear INTEGER,
    UnitPrice REAL,
    SubjectCode TEXT,
    Grade INTEGER,
    Validate INTEGER DEFAULT 0,
    Corrected TEXT DEFAULT '0'
);

CREATE TABLE SupplementaryMaterial (
    MaterialID INTEGER PRIMARY KEY,
    Material_Desc TEXT,
    ISBN TEXT,
    Publisher TEXT,
    Phase TEXT,
    RType TEXT,
    Language TEXT,
    UnitPrice REAL,
    Grade INTEGER
);

CREATE TABLE StationeryMaterial (
    StationeryID INTEGER PRIMARY KEY,
    Description TEXT,
    StationeryType TEXT,
    UnitPrice REAL,
    Grade INTEGER
);

-- Reference rows ---------------------------------------------------------------------------

INSERT INTO Subjects (Id, Name, Code, [Group], Phase, LuritsCode, SubjectGrade, OfficialSubjectID) VALUES
 (1, 'English Home Language', 'ENGHL01', 1, 'Foundation', 'ENGHL01', 1, 101),
 (2, 'Setswana First Additional Language', 'TSWFAL01', 2, 'Foundation', 'TSWFAL01', 1, 102),
 (3, 'Mathematics', 'MATH01', 3, 'Foundation', 'MATH01', 1, 103),
 (4, 'Life Skills', 'LSKL01', 4, 'Foundation', 'LSKL01', 1, 104),
 (5, 'English Home Language', 'ENGHL04', 1, 'Intermediate', 'ENGHL04', 4, 401),
 (6, 'Setswana First Additional Language', 'TSWFAL04', 2, 'Intermediate', 'TSWFAL04', 4, 402),
 (7, 'Mathematics', 'MATH04', 3, 'Intermediate', 'MATH04', 4, 403),
 (8, 'Life Skills', 'LSKL04', 4, 'Intermediate', 'LSKL04', 4, 404),
 (9, 'Natural Sciences and Technology', 'NSTECH04', 4, 'Intermediate', 'NSTECH04', 4, 405),
 (10, 'Social Sciences', 'SOCSC04', 4, 'Intermediate', 'SOCSC04', 4, 406),
 (11, 'English Home Language', 'ENGHL10', 1, 'FET', 'ENGHL10', 10, 1001),
 (12, 'Setswana First Additional Language', 'TSWFAL10', 2, 'FET', 'TSWFAL10', 10, 1002),
 (13, 'Mathematics', 'MATH10', 3, 'FET', 'MATH10', 10, 1003),
 (14, 'Life Orientation', 'LO10', 4, 'FET', 'LO10', 10, 1004),
 (15, 'Physical Sciences', 'PHSC10', 5, 'FET', 'PHSC10', 10, 1005),
 (16, 'Life Sciences', 'LFSC10', 5, 'FET', 'LFSC10', 10, 1006),
 (17, 'Geography', 'GEOG10', 5, 'FET', 'GEOG10', 10, 1007);

-- Two tasks per subject per term: Term t holds 'Task 2t-1' and 'Task 2t'.
INSERT INTO Tasks (Subject, Grade, Term, TaskDesc, RawMark, FixedRawMark, TermWeight, FixedTermWeight, SBAWeight, FixedSBAWeight, DateAdded, Year, SubjectLevel, UseActivity, TaskType, SBATask, OffSubID, OffCriterionID, Phase, CommonTest)
SELECT s.Name, s.SubjectGrade, 'Term' || t.n, 'Task ' || (2 * t.n - 1 + k.n), 50, 50, 50, 50, 25, 25,
       printf('2026-%02d-15 00:00:00', 3 * t.n - 1), 2026, 'OG', 0, 1, -1,
       s.OfficialSubjectID, s.OfficialSubjectID * 100 + 2 * t.n - 1 + k.n, s.Phase, 0
FROM Subjects s, (SELECT 1 AS n UNION SELECT 2 UNION SELECT 3 UNION SELECT 4) t, (SELECT 0 AS n UNION SELECT 1) k
ORDER BY s.Id, t.n, k.n;

-- South African public holidays 2025-2027 (a Sunday holiday is listed on the Monday it moves to).
INSERT INTO Holidays (Holiday, HolidayName) VALUES
 ('2025-01-01 00:00:00', 'New Year''s Day'),
 ('2025-03-21 00:00:00', 'Human Rights Day'),
 ('2025-04-18 00:00:00', 'Good Friday'),
 ('2025-04-21 00:00:00', 'Family Day'),
 ('2025-04-28 00:00:00', 'Freedom Day (observed)'),
 ('2025-05-01 00:00:00', 'Workers'' Day'),
 ('2025-06-16 00:00:00', 'Youth Day'),
 ('2025-08-09 00:00:00', 'National Women''s Day'),
 ('2025-09-24 00:00:00', 'Heritage Day'),
 ('2025-12-16 00:00:00', 'Day of Reconciliation'),
 ('2025-12-25 00:00:00', 'Christmas Day'),
 ('2025-12-26 00:00:00', 'Day of Goodwill'),
 ('2026-01-01 00:00:00', 'New Year''s Day'),
 ('2026-03-21 00:00:00', 'Human Rights Day'),
 ('2026-04-03 00:00:00', 'Good Friday'),
 ('2026-04-06 00:00:00', 'Family Day'),
 ('2026-04-27 00:00:00', 'Freedom Day'),
 ('2026-05-01 00:00:00', 'Workers'' Day'),
 ('2026-06-16 00:00:00', 'Youth Day'),
 ('2026-08-10 00:00:00', 'National Women''s Day (observed)'),
 ('2026-09-24 00:00:00', 'Heritage Day'),
 ('2026-12-16 00:00:00', 'Day of Reconciliation'),
 ('2026-12-25 00:00:00', 'Christmas Day'),
 ('2026-12-26 00:00:00', 'Day of Goodwill'),
 ('2027-01-01 00:00:00', 'New Year''s Day'),
 ('2027-03-22 00:00:00', 'Human Rights Day (observed)'),
 ('2027-03-26 00:00:00', 'Good Friday'),
 ('2027-03-29 00:00:00', 'Family Day'),
 ('2027-04-27 00:00:00', 'Freedom Day'),
 ('2027-05-01 00:00:00', 'Workers'' Day'),
 ('2027-06-16 00:00:00', 'Youth Day'),
 ('2027-08-09 00:00:00', 'National Women''s Day'),
 ('2027-09-24 00:00:00', 'Heritage Day'),
 ('2027-12-16 00:00:00', 'Day of Reconciliation'),
 ('2027-12-25 00:00:00', 'Christmas Day'),
 ('2027-12-27 00:00:00', 'Day of Goodwill (observed)');

-- District (DISTRICT) > area office (APO, the school's Region) > circuit (CLUSTER).
INSERT INTO SchoolInfo (EMISNO, SCHOOLNAME, DISTRICT, APO, CLUSTER, Status, LearnerNo) VALUES
 ('600100001', 'Tlhabologo Combined School', 'Bojanala', 'Rustenburg', 'Rustenburg 1', 'Open', 15),
 ('600100002', 'Reagile Combined School', 'Bojanala', 'Rustenburg', 'Rustenburg 2', 'Open', 15),
 ('600100003', 'Boitekong Primary School', 'Bojanala', 'Rustenburg', 'Rustenburg 1', 'Open', 640),
 ('600100004', 'Mogwase Secondary School', 'Bojanala', 'Moses Kotane', 'Mogwase', 'Open', 910),
 ('600100005', 'Lotlamoreng Primary School', 'Ngaka Modiri Molema', 'Mahikeng', 'Mahikeng 1', 'Open', 520);

INSERT INTO SchoolDetails (EmisNo, Learners, Educators) VALUES
 ('600100001', 14, 5),
 ('600100002', 15, 4),
 ('600100003', 630, 18),
 ('600100004', 900, 27),
 ('600100005', 515, 15);

INSERT INTO NWMasterList ([EMIS NUMBER], [SCHOOL NAME], [DISTRICT], [FUNDING TYPE], [SCHOOL TYPE]) VALUES
 (600100001, 'Tlhabologo Combined School', 'Bojanala', 'PUBLIC', 'ORDINARY SCHOOL'),
 (600100002, 'Reagile Combined School', 'Bojanala', 'PUBLIC', 'ORDINARY SCHOOL'),
 (600100003, 'Boitekong Primary School', 'Bojanala', 'PUBLIC', 'ORDINARY SCHOOL'),
 (600100004, 'Mogwase Secondary School', 'Bojanala', 'PUBLIC', 'ORDINARY SCHOOL'),
 (600100005, 'Lotlamoreng Primary School', 'Ngaka Modiri Molema', 'PUBLIC', 'ORDINARY SCHOOL');

INSERT INTO TeachingLanguages (Id, Name) VALUES
 (1, 'Afrikaans'), (2, 'English'), (3, 'IsiNdebele'), (4, 'IsiZulu'), (5, 'IsiXhosa'), (6, 'SiSwati'),
 (7, 'Sesotho'), (8, 'Sepedi'), (9, 'Setswana'), (10, 'Tshivenda'), (11, 'Xitsonga');

INSERT INTO DataTransferTables (TableName, TableOrder) VALUES
 ('Absentees', 1),
 ('StaffAbsentees', 2),
 ('StaffAbsenteeStatistics', 3),
 ('StaffLeave', 4),
 ('DisciplinaryRecords', 5),
 ('LSMQuantities', 6),
 ('PhysicalInfrastructure', 7);

INSERT INTO FinancialPeriod (EmisNo, FYear, DateOpened, CurrentBudget, StationeryBudget, GradeRTextBook, GradeRStationery, SpecialSupp, BalanceTransfer, BalanceTransferR) VALUES
 ('600100001', 2026, '2026-01-12 00:00:00', 85000.00, 24000.00, 6000.00, 2500.00, 5000.00, 0, 0),
 ('600100002', 2026, '2026-01-12 00:00:00', 90000.00, 26000.00, 6500.00, 2500.00, 5000.00, 0, 0);

INSERT INTO tbl_Subjects (Code, Name) VALUES
 ('ENGHL01', 'English Home Language'), ('TSWFAL01', 'Setswana First Additional Language'),
 ('MATH01', 'Mathematics'), ('LSKL01', 'Life Skills'),
 ('ENGHL04', 'English Home Language'), ('TSWFAL04', 'Setswana First Additional Language'),
 ('MATH04', 'Mathematics'), ('LSKL04', 'Life Skills'),
 ('NSTECH04', 'Natural Sciences and Technology'), ('SOCSC04', 'Social Sciences'),
 ('ENGHL10', 'English Home Language'), ('TSWFAL10', 'Setswana First Additional Language'),
 ('MATH10', 'Mathematics'), ('LO10', 'Life Orientation'), ('PHSC10', 'Physical Sciences'),
 ('LFSC10', 'Life Sciences'), ('GEOG10', 'Geography');

INSERT INTO LearnerMaterial (MaterialID, MType, MaterialDesc, ISBN, Author, Publisher, PubYear, UnitPrice, SubjectCode, Grade) VALUES
 (1001, 'Textbook', 'Platinum English Home Language Grade 1 Learners Book', '9780636135001', 'M. Botha', 'Maskew Miller Longman', 2019, 98.50, 'ENGHL01', 1),
 (1002, 'Textbook', 'Study and Master Mathematics Grade 1 Workbook', '9781107381001', 'K. Naidoo', 'Cambridge University Press', 2019, 86.95, 'MATH01', 1),
 (1003, 'Textbook', 'Setswana Puo ya Tlaleletso Mophato 1', '9780190401001', 'D. Mothibi', 'Oxford University Press', 2020, 79.00, 'TSWFAL01', 1),
 (1004, 'Textbook', 'Platinum Mathematics Grade 4 Learners Book', '9780636141004', 'L. Bowie', 'Maskew Miller Longman', 2019, 145.95, 'MATH04', 4),
 (1005, 'Textbook', 'Viva Natural Sciences and Technology Grade 4', '9781415421004', 'P. Daniels', 'Vivlia Publishers', 2019, 162.50, 'NSTECH04', 4),
 (1006, 'Teacher Guide', 'Oxford Social Sciences Grade 4 Teachers Guide', '9780199051004', 'J. Ranby', 'Oxford University Press', 2019, 210.00, 'SOCSC04', 4),
 (1007, 'Textbook', 'Siyavula Everything Maths Grade 10', '9781920423010', 'Siyavula', 'Siyavula Education', 2021, 189.00, 'MATH10', 10),
 (1008, 'Textbook', 'Study and Master Physical Sciences Grade 10', '9781107380010', 'K. Kelder', 'Cambridge University Press', 2020, 235.95, 'PHSC10', 10),
 (1009, 'Textbook', 'Focus Life Sciences Grade 10 Learners Book', '9780636135010', 'B. Ayerst', 'Maskew Miller Longman', 2020, 228.50, 'LFSC10', 10),
 (1010, 'Textbook', 'Solutions for All Geography Grade 10', '9781431010010', 'H. Burger', 'Macmillan Education', 2020, 219.00, 'GEOG10', 10),
 (1011, 'Teacher Guide', 'Life Orientation Today Grade 10 Teachers Guide', '9781107490010', 'R. Rooth', 'Cambridge University Press', 2020, 265.00, 'LO10', 10);

INSERT INTO SupplementaryMaterial (MaterialID, Material_Desc, ISBN, Publisher, Phase, RType, Language, UnitPrice, Grade) VALUES
 (2001, 'Graded Readers Pack Level 1', '9780636200011', 'Maskew Miller Longman', 'Foundation', 'Reader', 'English', 320.00, 1),
 (2002, 'Dipadi tsa Setswana Mophato 1', '9780190402011', 'Oxford University Press', 'Foundation', 'Reader', 'Setswana', 275.00, 1),
 (2003, 'Oxford South African School Dictionary', '9780190411046', 'Oxford University Press', 'Intermediate', 'Dictionary', 'English', 189.95, 4),
 (2004, 'Mathematics Wall Charts Set Grade 4', '9781415430046', 'Vivlia Publishers', 'Intermediate', 'Chart', 'English', 450.00, 4),
 (2005, 'Oxford Secondary Atlas for South Africa', '9780195784010', 'Oxford University Press', 'FET', 'Atlas', 'English', 249.00, 10),
 (2006, 'Periodic Table Wall Chart', '9781107390010', 'Cambridge University Press', 'FET', 'Chart', 'English', 120.00, 10);

INSERT INTO StationeryMaterial (StationeryID, Description, StationeryType, UnitPrice, Grade) VALUES
 (3001, 'Grade R Stationery Pack', 'Pack', 145.00, 0),
 (3002, 'Grade 1 Stationery Pack', 'Pack', 165.00, 1),
 (3003, 'Grade 4 Stationery Pack', 'Pack', 210.00, 4),
 (3004, 'Grade 10 Stationery Pack', 'Pack', 260.00, 10),
 (3005, 'A4 Exercise Book 72 Pages', 'Supplementary', 6.50, NULL),
 (3006, 'HB Pencils Box of 12', 'Supplementary', 18.90, NULL),
 (3007, 'Scientific Calculator', 'Supplementary', 229.00, 10);
