-- Stand-in for a school's administration database (the other program's .mdb that this tool
-- checks): only the tables and columns the tool reads or writes, with one clean sample school,
-- EMIS 600100001. make.sh turns it into school1.mdb (SQLite). Dates are stored as
-- 'yyyy-MM-dd HH:mm:ss' (the form Mono.Data.Sqlite writes for DateTime parameters); birth
-- dates are 'yyyyMMdd' text, as the ID number checks read them.

CREATE TABLE General_Info (
    EmisCode TEXT, SchoolName TEXT, District TEXT, Region TEXT, Circuit TEXT,
    TelCode1 TEXT, Telephone1 TEXT, TelCode2 TEXT, Telephone2 TEXT, Telephone3 TEXT, EMail TEXT,
    ExamCentreNumber TEXT, Multigrades INTEGER, Multigrade INTEGER, PersalPayPoint TEXT, PersalComponent TEXT
);

CREATE TABLE __Patches (Patch_Ver TEXT, Patch_DateTimeStart DATETIME);

CREATE TABLE GlobalSec (ID INTEGER PRIMARY KEY AUTOINCREMENT, UserName TEXT UNIQUE, [Password] TEXT, FullName TEXT);

CREATE TABLE SchoolGrades (ID INTEGER PRIMARY KEY, Name TEXT, SchoolGrade TEXT);

CREATE TABLE Classes (ClassId INTEGER PRIMARY KEY AUTOINCREMENT, Grade INTEGER, ClassName TEXT);

CREATE TABLE TeachingLanguages (Id INTEGER PRIMARY KEY, Name TEXT);

CREATE TABLE Subjects (
    Id INTEGER PRIMARY KEY AUTOINCREMENT, Name TEXT, Code TEXT, LuritsCode TEXT, [Group] INTEGER,
    Phase TEXT, Selected INTEGER, SubjectGrade INTEGER, OfficialSubjectID INTEGER
);

CREATE TABLE SubjectCriteria (
    CriterionId INTEGER PRIMARY KEY AUTOINCREMENT, Subjectid INTEGER, Description TEXT, DescriptionVern TEXT,
    Grade INTEGER, Weighting REAL, FixedWeight REAL, SubjectLevel TEXT, CriterionScore REAL,
    FixedCriterionScore REAL, DataYear TEXT, SubHeading TEXT, DateAdded DATETIME, Type TEXT,
    UseActivities INTEGER, SBATask INTEGER, SBAWeight REAL, FixedSBAWeight REAL, OffSubjectID INTEGER,
    OffCriterionID INTEGER, RecLocked INTEGER, Status INTEGER, QuarterlyTest INTEGER
);

CREATE TABLE Learner_Info (
    ID INTEGER PRIMARY KEY AUTOINCREMENT, LearnerID TEXT, AccessionNo TEXT, LuritsNumber TEXT, TheDate DATETIME,
    SName TEXT, FName TEXT, Initials TEXT, Title TEXT, BirthDate TEXT, IDNo TEXT, Gender TEXT,
    HomeLanguage INTEGER, InstructionLanguage INTEGER, PreferredLanguage INTEGER, Grade INTEGER, Class INTEGER,
    AssignClass BOOLEAN, GradeYears TEXT, GradeEntered TEXT, Citizenship TEXT, Race TEXT, Status TEXT,
    Subj_HL TEXT, Subj_FAL TEXT, Address1 TEXT, Address2 TEXT, Address3 TEXT, AddressCode TEXT, Guardian TEXT,
    Tel1Code TEXT, Tel1 TEXT, Tel2Code TEXT, Tel2 TEXT, Tel3Code TEXT, Tel3 TEXT, House TEXT,
    PreviousSchool TEXT, SchoolAddress1 TEXT, SchoolAddress2 TEXT, SchoolAddress3 TEXT, SchoolCode TEXT,
    Religion TEXT, Disciplinary TEXT, MedicalConditions TEXT, DrInfo TEXT, MedicalAidName TEXT,
    MedicalAidNo TEXT, MedicalAidMember TEXT, Guidance TEXT, SchoolProvince TEXT, PreviousSchoolProvince TEXT,
    Boarder INTEGER, SGRegister INTEGER, SGReceive INTEGER, PSNP INTEGER, ForeignID TEXT,
    ReasonForNoIDNo TEXT, ReasonForNoForeignID INTEGER, TSStatusFlag INTEGER
);

CREATE TABLE Parent_Info (
    ParentID INTEGER PRIMARY KEY AUTOINCREMENT, Initials TEXT, FName TEXT, SName TEXT, Title TEXT,
    Employer TEXT, Occupation TEXT, StreetAddress1 TEXT, StreetAddress2 TEXT, StreetAddress3 TEXT,
    PostalAddress1 TEXT, PostalAddress2 TEXT, PostalAddress3 TEXT, StreetCode TEXT, PostalCode TEXT,
    Tel1Code TEXT, Tel1 TEXT, Tel2Code TEXT, Tel2 TEXT, Tel3Code TEXT, Tel3 TEXT, EMail TEXT,
    GovBody TEXT, ParentsAss TEXT, Poverty TEXT, Relship TEXT, IDNumber TEXT, AccPayer TEXT,
    Custodial TEXT, Gender TEXT, Race TEXT, Homelanguage TEXT, CorrTitle TEXT, CorrSurname TEXT,
    Spouse TEXT, FaxCode TEXT, FaxNo TEXT, SpouseOccupation TEXT, SpouseWorkTel TEXT, Status TEXT
);

CREATE TABLE Parent_Child (
    ParentId INTEGER, ChildId INTEGER, Learnerid TEXT, AccPayer INTEGER, Status TEXT, Resides INTEGER,
    FamilyCode TEXT, PastelCustomerAccountDescription TEXT, PastelCustomerCategoryCode TEXT, PastelContact TEXT
);

CREATE TABLE LearnerSubjects (ID INTEGER PRIMARY KEY AUTOINCREMENT, LearnerId INTEGER, SubjectId INTEGER, Datayear TEXT, Grade INTEGER);

CREATE TABLE LearnerCass (ID INTEGER PRIMARY KEY AUTOINCREMENT, LearnerId INTEGER, CriterionId INTEGER, Mark REAL, DateAdded DATETIME);

CREATE TABLE ReportCycles (CycleId INTEGER PRIMARY KEY AUTOINCREMENT, Name TEXT, Term INTEGER, DataYear TEXT);

CREATE TABLE ReportMarks (ID INTEGER PRIMARY KEY AUTOINCREMENT, LearnerID INTEGER, ReportId INTEGER, SubjectId INTEGER, Mark INTEGER, Symbol INTEGER, datayear TEXT);

CREATE TABLE LearnerPromotion (ID INTEGER PRIMARY KEY AUTOINCREMENT, LearnerId INTEGER, ReportId INTEGER, PromotionDecision TEXT);

CREATE TABLE Promotions (ID INTEGER PRIMARY KEY AUTOINCREMENT, YearPromoted INTEGER, Processed BOOLEAN);

CREATE TABLE Absentees (ID INTEGER PRIMARY KEY AUTOINCREMENT, LearnerId INTEGER, DateAbsent DATETIME, Reason TEXT);

CREATE TABLE DisciplinaryRecords (ID INTEGER PRIMARY KEY AUTOINCREMENT, LearnerId INTEGER, [Date] DATETIME, Description TEXT);

CREATE TABLE Educators (
    EdID INTEGER PRIMARY KEY AUTOINCREMENT, PersalNumber TEXT, Initials TEXT, FName TEXT, SName TEXT, Title TEXT,
    Gender TEXT, Race TEXT, BirthDate TEXT, IDNumber TEXT, SACitizen INTEGER, Country TEXT, Status TEXT,
    Actual TEXT, Acting TEXT, NatureofApointment TEXT, Remuneration TEXT, DateJoined DATETIME, SACE TEXT,
    DepCode TEXT, Professional TEXT, ICTSkill TEXT, ICTUsage TEXT, TSStatusFlag INTEGER,
    Address1 TEXT, Address2 TEXT, Address3 TEXT, Code TEXT, Tel1Code TEXT, Tel1 TEXT, Tel2Code TEXT, Tel2 TEXT,
    MedName TEXT, MedNo TEXT, Spouse TEXT, ENumber TEXT, Licenses TEXT, TaxNo TEXT, Academic TEXT,
    Institution TEXT, Skills TEXT, ManagementPosition TEXT, PostLevel INTEGER, UnionName TEXT, UnionNo TEXT,
    RegisterClass TEXT, Homelanguage TEXT, House TEXT, EducatorType TEXT, MaritalStatus TEXT,
    DisabilityStatus TEXT, PreGradeR TEXT, Secondary TEXT, GradeR TEXT, LSEN TEXT, AcademicDegree TEXT,
    ProfessionalDegree TEXT, TechnicalCerDip TEXT, ProfessionalDiploma TEXT, YearsExperience INTEGER,
    InstructionLanguage TEXT, WCType TEXT, Intermediate TEXT
);

CREATE TABLE EducatorQualificationTypes (ID INTEGER PRIMARY KEY AUTOINCREMENT, EducatorID INTEGER, QualificationID INTEGER);

CREATE TABLE EducatorSubjectsTaught (ID INTEGER PRIMARY KEY AUTOINCREMENT, EducatorId INTEGER, SubjectId INTEGER, SubjectCode TEXT, DataYear TEXT);

CREATE TABLE StaffMembers (
    StaffID INTEGER PRIMARY KEY AUTOINCREMENT, PersalNumber TEXT, Initials TEXT, FName TEXT, SName TEXT, Title TEXT,
    Gender TEXT, Race TEXT, BirthDate TEXT, IDNumber TEXT, Status TEXT, PersonnelCategory TEXT, EmployType TEXT,
    Remuneration TEXT, DateJoined DATETIME, Address1 TEXT, Address2 TEXT, Tel1Code TEXT, Tel1 TEXT
);

-- Staffid is Educators.EdID for Category 'E' and StaffMembers.StaffID for Category 'S' (the
-- sample's StaffIDs start at 101 so that the two never meet in queries that ignore Category).
CREATE TABLE StaffAbsentees (ID INTEGER PRIMARY KEY AUTOINCREMENT, Staffid INTEGER, DateAbsent DATETIME, Category TEXT, Reason TEXT);

-- One row per captured week (WeekId = the week's Friday) and category.
CREATE TABLE StaffAbsenteeStatistics (ID INTEGER PRIMARY KEY AUTOINCREMENT, WeekId DATETIME, Category TEXT);

-- LinkId as in StaffAbsentees; Type is the leave type name (tbl_LeaveTypes.LeaveType).
CREATE TABLE StaffLeave (ID INTEGER PRIMARY KEY AUTOINCREMENT, LinkId INTEGER, Category TEXT, Type TEXT, DateStart DATETIME, DateEnd DATETIME, Days INTEGER);

CREATE TABLE PhysicalInfrastructure (ID INTEGER PRIMARY KEY AUTOINCREMENT, entrydate DATETIME, Description TEXT);

-- LTSM inventory (columns as the LTSM inventory grid shows them).
CREATE TABLE LSMQuantities (
    ID INTEGER PRIMARY KEY AUTOINCREMENT, ItemID INTEGER, Item TEXT, ISBN TEXT, MIQTY INTEGER, Books INTEGER,
    Avail INTEGER, Loan INTEGER, Returns INTEGER, WriteOff INTEGER, Learners INTEGER, Price REAL, DateAdded DATETIME
);

-- The school ---------------------------------------------------------------------------------

INSERT INTO General_Info VALUES ('600100001', 'Tlhabologo Combined School', 'Bojanala', 'Rustenburg', 'Rustenburg 1',
    '014', '5921234', '014', '5925678', '0825550101', 'info@tlhabologo.example.org', '6001001', 2, 0, '6001', '60010001');

INSERT INTO __Patches VALUES ('20.1.3', '2025-01-20 08:00:00'), ('20.2.0', '2026-01-12 08:00:00');

INSERT INTO GlobalSec (UserName, [Password], FullName) VALUES
 ('admin', 'Admin2026', 'System Administrator'),
 ('principal', 'Principal2026', 'T.J. Mokoena'),
 ('clerk', 'Clerk2026', 'M. Seleke');

INSERT INTO SchoolGrades VALUES (0, 'Grade R', 'yes'), (1, 'Grade 1', 'yes'), (2, 'Grade 2', 'yes'), (3, 'Grade 3', 'yes'),
 (4, 'Grade 4', 'yes'), (5, 'Grade 5', 'yes'), (6, 'Grade 6', 'yes'), (7, 'Grade 7', 'yes'), (8, 'Grade 8', 'yes'),
 (9, 'Grade 9', 'yes'), (10, 'Grade 10', 'yes'), (11, 'Grade 11', 'yes'), (12, 'Grade 12', 'yes');

INSERT INTO Classes (ClassId, Grade, ClassName) VALUES (1, 1, '1A'), (2, 4, '4A'), (3, 10, '10A');

INSERT INTO TeachingLanguages VALUES (1, 'Afrikaans'), (2, 'English'), (3, 'IsiNdebele'), (4, 'IsiZulu'), (5, 'IsiXhosa'),
 (6, 'SiSwati'), (7, 'Sesotho'), (8, 'Sepedi'), (9, 'Setswana'), (10, 'Tshivenda'), (11, 'Xitsonga');

-- Code and LuritsCode as in CheckToolDataSet Subjects.LuritsCode.
INSERT INTO Subjects (Id, Name, Code, LuritsCode, [Group], Phase, Selected, SubjectGrade, OfficialSubjectID) VALUES
 (1, 'English Home Language', 'ENGHL01', 'ENGHL01', 1, 'Foundation', 1, 1, 101),
 (2, 'Setswana First Additional Language', 'TSWFAL01', 'TSWFAL01', 2, 'Foundation', 1, 1, 102),
 (3, 'Mathematics', 'MATH01', 'MATH01', 3, 'Foundation', 1, 1, 103),
 (4, 'Life Skills', 'LSKL01', 'LSKL01', 4, 'Foundation', 1, 1, 104),
 (5, 'English Home Language', 'ENGHL04', 'ENGHL04', 1, 'Intermediate', 1, 4, 401),
 (6, 'Setswana First Additional Language', 'TSWFAL04', 'TSWFAL04', 2, 'Intermediate', 1, 4, 402),
 (7, 'Mathematics', 'MATH04', 'MATH04', 3, 'Intermediate', 1, 4, 403),
 (8, 'Life Skills', 'LSKL04', 'LSKL04', 4, 'Intermediate', 1, 4, 404),
 (9, 'Natural Sciences and Technology', 'NSTECH04', 'NSTECH04', 4, 'Intermediate', 1, 4, 405),
 (10, 'Social Sciences', 'SOCSC04', 'SOCSC04', 4, 'Intermediate', 1, 4, 406),
 (11, 'English Home Language', 'ENGHL10', 'ENGHL10', 1, 'FET', 1, 10, 1001),
 (12, 'Setswana First Additional Language', 'TSWFAL10', 'TSWFAL10', 2, 'FET', 1, 10, 1002),
 (13, 'Mathematics', 'MATH10', 'MATH10', 3, 'FET', 1, 10, 1003),
 (14, 'Life Orientation', 'LO10', 'LO10', 4, 'FET', 1, 10, 1004),
 (15, 'Physical Sciences', 'PHSC10', 'PHSC10', 5, 'FET', 1, 10, 1005),
 (16, 'Life Sciences', 'LFSC10', 'LFSC10', 5, 'FET', 1, 10, 1006),
 (17, 'Geography', 'GEOG10', 'GEOG10', 5, 'FET', 1, 10, 1007);

-- Two tasks per subject per term, for 2022 and 2026 (Term t: 'Task 2t-1', 'Task 2t').
INSERT INTO SubjectCriteria (Subjectid, Description, DescriptionVern, Grade, Weighting, FixedWeight, SubjectLevel, CriterionScore,
    FixedCriterionScore, DataYear, SubHeading, DateAdded, Type, UseActivities, SBATask, SBAWeight, FixedSBAWeight,
    OffSubjectID, OffCriterionID, RecLocked, Status, QuarterlyTest)
SELECT s.Id, 'Task ' || (2 * t.n - 1 + k.n), 'Task ' || (2 * t.n - 1 + k.n), s.SubjectGrade, 50, 50, 'OG', 50, 50,
       y.column1, 'Term' || t.n, printf('%s-%02d-15 00:00:00', y.column1, 3 * t.n - 1), 'CASS', 0, -1, 25, 25,
       s.OfficialSubjectID, s.OfficialSubjectID * 100 + 2 * t.n - 1 + k.n, -1, 0, 0
FROM (VALUES ('2022'), ('2026')) y, Subjects s, (SELECT 1 AS n UNION SELECT 2 UNION SELECT 3 UNION SELECT 4) t,
     (SELECT 0 AS n UNION SELECT 1) k
ORDER BY y.column1, s.Id, t.n, k.n;

-- Learners: five in each of grades 1, 4 and 10 ---------------------------------------------

INSERT INTO Learner_Info (ID, LearnerID, AccessionNo, LuritsNumber, SName, FName, Gender, BirthDate, IDNo, Grade, Class) VALUES
 (1, '260001', '2026/001', '600100001001', 'Molefe', 'Kabelo', 'Male', '20190312', '1903125077085', 1, 1),
 (2, '260002', '2026/002', '600100001002', 'Tau', 'Lesedi', 'Female', '20190524', '1905241084085', 1, 1),
 (3, '260003', '2026/003', '600100001003', 'Sebego', 'Amogelang', 'Female', '20190807', '1908071091089', 1, 1),
 (4, '260004', '2026/004', '600100001004', 'Mothibi', 'Oratile', 'Male', '20191019', '1910195098081', 1, 1),
 (5, '260005', '2026/005', '600100001005', 'Kgomo', 'Karabo', 'Female', '20190203', '1902031105089', 1, 1),
 (6, '230006', '2023/006', '600100001006', 'Phiri', 'Masego', 'Female', '20160115', '1601151112087', 4, 2),
 (7, '230007', '2023/007', '600100001007', 'Molefe', 'Tshepo', 'Male', '20160428', '1604285119085', 4, 2),
 (8, '230008', '2023/008', '600100001008', 'Ndlovu', 'Boitumelo', 'Female', '20160630', '1606301126085', 4, 2),
 (9, '230009', '2023/009', '600100001009', 'Mabe', 'Katlego', 'Male', '20160911', '1609115133081', 4, 2),
 (10, '230010', '2023/010', '600100001010', 'Sebego', 'Neo', 'Male', '20161202', '1612025140089', 4, 2),
 (11, '200011', '2020/011', '600100001011', 'Tau', 'Palesa', 'Female', '20100222', '1002221147080', 10, 3),
 (12, '200012', '2020/012', '600100001012', 'Kgomo', 'Thato', 'Male', '20100417', '1004175154088', 10, 3),
 (13, '200013', '2020/013', '600100001013', 'Phiri', 'Onalenna', 'Female', '20100705', '1007051161085', 10, 3),
 (14, '200014', '2020/014', '600100001014', 'Mothibi', 'Lebogang', 'Male', '20100919', '1009195168083', 10, 3),
 (15, '200015', '2020/015', '600100001015', 'Mabe', 'Reneilwe', 'Female', '20101108', '1011081175081', 10, 3);

UPDATE Learner_Info SET Initials = substr(FName, 1, 1) || '.', Title = CASE Gender WHEN 'Male' THEN 'Master' ELSE 'Miss' END,
    TheDate = '2026-01-14 00:00:00', HomeLanguage = 9, InstructionLanguage = 2, PreferredLanguage = 2, AssignClass = 1,
    Citizenship = 'SA Citizen', Race = 'African/Black', Status = 'C', Address1 = 'Stand ' || (100 + ID),
    Address2 = 'Phokeng', AddressCode = '0335', Tel1Code = '082', Tel1 = printf('555%04d', 2000 + ID),
    SchoolProvince = 'North West', Boarder = 0, SGRegister = 0, SGReceive = 0, PSNP = 1, TSStatusFlag = 2;

INSERT INTO Parent_Info (Initials, FName, SName, Title, Gender, IDNumber, Relship, Occupation, Race, Homelanguage,
    StreetAddress1, StreetAddress2, StreetCode, Tel1Code, Tel1, AccPayer, Custodial, Status) VALUES
 ('G.', 'Gaone', 'Molefe', 'Mrs', 'Female', '8203101427088', 'Mother', 'Nurse', 'African/Black', 'Setswana', 'Stand 101', 'Phokeng', '0335', '082', '5553001', 'True', 'True', 'Current'),
 ('S.', 'Sipho', 'Tau', 'Mr', 'Male', '7907225434082', 'Father', 'Mine Worker', 'African/Black', 'Setswana', 'Stand 102', 'Phokeng', '0335', '082', '5553002', 'True', 'True', 'Current'),
 ('K.', 'Kelebogile', 'Sebego', 'Ms', 'Female', '8601151441083', 'Mother', 'Clerk', 'African/Black', 'Setswana', 'Stand 103', 'Phokeng', '0335', '082', '5553003', 'True', 'True', 'Current'),
 ('D.', 'Dikeledi', 'Mothibi', 'Mrs', 'Female', '8409051448087', 'Mother', 'Teacher', 'African/Black', 'Setswana', 'Stand 104', 'Phokeng', '0335', '082', '5553004', 'True', 'True', 'Current'),
 ('M.', 'Mpho', 'Kgomo', 'Mr', 'Male', '7604285455087', 'Father', 'Driver', 'African/Black', 'Setswana', 'Stand 105', 'Phokeng', '0335', '082', '5553005', 'True', 'True', 'Current'),
 ('L.', 'Lindiwe', 'Phiri', 'Mrs', 'Female', '8306171462081', 'Mother', 'Shop Assistant', 'African/Black', 'Setswana', 'Stand 106', 'Phokeng', '0335', '082', '5553006', 'True', 'True', 'Current'),
 ('B.', 'Bongani', 'Ndlovu', 'Mr', 'Male', '8002025469089', 'Father', 'Electrician', 'African/Black', 'IsiZulu', 'Stand 108', 'Phokeng', '0335', '082', '5553007', 'True', 'True', 'Current'),
 ('T.', 'Tebogo', 'Mabe', 'Ms', 'Female', '8708111476081', 'Mother', 'Farmer', 'African/Black', 'Setswana', 'Stand 109', 'Phokeng', '0335', '082', '5553008', 'True', 'True', 'Current');

-- Each learner is linked to the parent with the same surname.
INSERT INTO Parent_Child (ParentId, ChildId, Learnerid, AccPayer, Status, Resides, FamilyCode)
SELECT p.ParentID, l.ID, l.LearnerID, 1, 'Current', 1, 'F' || p.ParentID FROM Learner_Info l JOIN Parent_Info p ON p.SName = l.SName;

INSERT INTO LearnerSubjects (LearnerId, SubjectId, Datayear, Grade)
SELECT l.ID, s.Id, '2026', l.Grade FROM Learner_Info l JOIN Subjects s ON s.SubjectGrade = l.Grade ORDER BY l.ID, s.Id;

-- Task marks out of 50 for every 2026 task of each learner's subjects.
INSERT INTO LearnerCass (LearnerId, CriterionId, Mark, DateAdded)
SELECT ls.LearnerId, c.CriterionId, 15 + (ls.LearnerId * 37 + c.CriterionId * 11) % 35, c.DateAdded
FROM LearnerSubjects ls JOIN SubjectCriteria c ON c.Subjectid = ls.SubjectId AND c.DataYear = ls.Datayear
ORDER BY ls.LearnerId, c.CriterionId;

-- The report cycles of the years with marks and of the current year (promotions are looked up in it).
INSERT INTO ReportCycles (Name, Term, DataYear)
SELECT 'Term ' || t.n, t.n, y.column1 FROM (SELECT '2022' AS column1 UNION SELECT '2026' UNION SELECT strftime('%Y', 'now', 'localtime')) y,
     (SELECT 1 AS n UNION SELECT 2 UNION SELECT 3 UNION SELECT 4) t
ORDER BY y.column1, t.n;

-- Term report: the percentage of the term's task marks, and its level 1-7.
INSERT INTO ReportMarks (LearnerID, ReportId, SubjectId, Mark, Symbol, datayear)
SELECT m.LearnerId, r.CycleId, m.Subjectid, m.Pct,
       CASE WHEN m.Pct >= 80 THEN 7 WHEN m.Pct >= 70 THEN 6 WHEN m.Pct >= 60 THEN 5 WHEN m.Pct >= 50 THEN 4
            WHEN m.Pct >= 40 THEN 3 WHEN m.Pct >= 30 THEN 2 ELSE 1 END, r.DataYear
FROM (SELECT lc.LearnerId, c.Subjectid, c.SubHeading, c.DataYear, CAST(round(Sum(lc.Mark) * 100.0 / Sum(c.CriterionScore)) AS INTEGER) AS Pct
      FROM LearnerCass lc JOIN SubjectCriteria c ON c.CriterionId = lc.CriterionId
      GROUP BY lc.LearnerId, c.Subjectid, c.SubHeading, c.DataYear) m
JOIN ReportCycles r ON m.SubHeading = 'Term' || r.Term AND r.DataYear = m.DataYear
ORDER BY r.CycleId, m.LearnerId, m.Subjectid;

INSERT INTO LearnerPromotion (LearnerId, ReportId, PromotionDecision)
SELECT l.ID, r.CycleId, 'Promoted' FROM Learner_Info l, ReportCycles r WHERE r.DataYear = strftime('%Y', 'now', 'localtime') ORDER BY r.CycleId, l.ID;

INSERT INTO Promotions (YearPromoted, Processed) VALUES (2024, 1), (2025, 1);

-- Learners absent in the current year (the attendance analysis takes the terms as its quarters).
INSERT INTO Absentees (LearnerId, DateAbsent, Reason) VALUES
 (2, strftime('%Y-03-10 00:00:00', 'now', 'localtime'), 'Sick'), (7, strftime('%Y-05-12 00:00:00', 'now', 'localtime'), 'Sick'),
 (6, strftime('%Y-11-18 00:00:00', 'now', 'localtime'), 'Sick'), (12, strftime('%Y-11-18 00:00:00', 'now', 'localtime'), 'Family matters');

INSERT INTO DisciplinaryRecords (LearnerId, [Date], Description) VALUES (12, '2026-06-03 00:00:00', 'Late coming');

-- Educators and staff -----------------------------------------------------------------------

INSERT INTO Educators (EdID, PersalNumber, Initials, FName, SName, Title, Gender, BirthDate, IDNumber, Actual, DateJoined, SACE, PostLevel, YearsExperience) VALUES
 (1, '21843567', 'T.J.', 'Thabo', 'Mokoena', 'Mr', 'Male', '19720514', '7205145007082', 'Principal', '2005-01-10 00:00:00', '1001234', 4, 28),
 (2, '22019834', 'N.P.', 'Naledi', 'Molefe', 'Mrs', 'Female', '19780902', '7809021014086', 'Deputy Principal', '2008-01-14 00:00:00', '1002345', 3, 22),
 (3, '23450912', 'K.', 'Kagiso', 'Sithole', 'Mr', 'Male', '19850321', '8503215021085', 'Head of Department', '2011-01-12 00:00:00', '1003456', 2, 15),
 (4, '25507781', 'B.', 'Boitumelo', 'Modise', 'Ms', 'Female', '19901130', '9011301028088', 'Educator', '2015-01-14 00:00:00', '1004567', 1, 10),
 (5, '26631045', 'P.', 'Pule', 'Nkosi', 'Mr', 'Male', '19930708', '9307085035087', 'Educator', '2018-01-17 00:00:00', '1005678', 1, 7);

UPDATE Educators SET Race = 'African/Black', SACitizen = 1, Country = 'RSA', Status = 'C', Acting = 'No',
    NatureofApointment = 'Permanent', Remuneration = 'Paid by State', DepCode = SACE, Professional = 'Qualified',
    ICTSkill = 'Intermediate', ICTUsage = 'Weekly', TSStatusFlag = 2, Address1 = 'Stand ' || (200 + EdID),
    Address2 = 'Rustenburg', Code = '0299', Tel1Code = '082', Tel1 = printf('555%04d', 100 + EdID),
    Academic = 'BEd', Institution = 'North-West University', EducatorType = 'Educator', Homelanguage = 'Setswana',
    MaritalStatus = 'Married', DisabilityStatus = 'None', PreGradeR = 'False', GradeR = 'False',
    Intermediate = 'True', Secondary = 'True', LSEN = 'False', InstructionLanguage = 'English',
    UnionName = 'SADTU', UnionNo = 'SA' || SACE;

INSERT INTO EducatorQualificationTypes (EducatorID, QualificationID) VALUES (1, 3), (2, 3), (3, 2), (4, 2), (5, 2);

-- Teaching load for the years around now (Educators' checks use the current year).
INSERT INTO EducatorSubjectsTaught (EducatorId, SubjectId, SubjectCode, DataYear)
SELECT v.column1, s.Id, s.Code, y.column1
FROM (VALUES (1, 17), (2, 1), (2, 2), (2, 3), (2, 4), (3, 13), (3, 15), (3, 16), (4, 5), (4, 6), (4, 7), (4, 8), (4, 9), (4, 10),
             (5, 11), (5, 12), (5, 14)) v
JOIN Subjects s ON s.Id = v.column2, (SELECT CAST(strftime('%Y', 'now', 'localtime') + column1 AS TEXT) AS column1 FROM (VALUES (-1), (0), (1))) y
ORDER BY y.column1, v.column1, s.Id;

INSERT INTO StaffMembers (StaffID, PersalNumber, Initials, FName, SName, Title, Gender, BirthDate, IDNumber, PersonnelCategory, DateJoined) VALUES
 (101, '27104456', 'M.', 'Mmapula', 'Seleke', 'Mrs', 'Female', '19800125', '8001251042081', 'Admin Staff', '2009-02-02 00:00:00'),
 (102, '24418820', 'D.', 'Dumisani', 'Tau', 'Mr', 'Male', '19750610', '7506105049083', 'General Worker', '2004-07-01 00:00:00'),
 (103, '28830127', 'R.', 'Refilwe', 'Kgosi', 'Ms', 'Female', '19881205', '8812051056083', 'Admin Staff', '2019-03-01 00:00:00');

UPDATE StaffMembers SET Race = 'African/Black', Status = 'C', EmployType = 'Permanent', Remuneration = 'Paid by State',
    Address1 = 'Stand ' || (200 + StaffID), Address2 = 'Rustenburg', Tel1Code = '082', Tel1 = printf('555%04d', 200 + StaffID);

-- Attendance and leave ----------------------------------------------------------------------

-- Every week from 2026 to the end of the current year captured for educators (E) and staff (S).
WITH RECURSIVE f(d) AS (SELECT '2026-01-02' UNION ALL SELECT date(d, '+7 days') FROM f WHERE d < max('2026-12-25', date('now', 'localtime', 'start of year', '+1 year', '-7 days')))
INSERT INTO StaffAbsenteeStatistics (WeekId, Category)
SELECT f.d || ' 00:00:00', c.column1 FROM f, (VALUES ('E'), ('S')) c ORDER BY f.d, c.column1;

INSERT INTO StaffAbsentees (Staffid, DateAbsent, Category, Reason) VALUES
 (2, '2026-08-03 00:00:00', 'E', 'Maternity'),
 (3, '2026-11-18 00:00:00', 'E', 'Sick'),
 (3, '2026-11-19 00:00:00', 'E', 'Sick'),
 (4, '2026-12-02 00:00:00', 'E', 'Family responsibility'),
 (102, '2026-11-18 00:00:00', 'S', 'Annual leave'),
 (102, '2026-11-19 00:00:00', 'S', 'Annual leave'),
 (102, '2026-11-20 00:00:00', 'S', 'Annual leave');

INSERT INTO StaffLeave (LinkId, Category, Type, DateStart, DateEnd, Days) VALUES
 (2, 'E', 'Maternity Leave', '2026-08-03 00:00:00', '2026-11-30 00:00:00', 84),
 (3, 'E', 'Sick', '2026-11-18 00:00:00', '2026-11-19 00:00:00', 2),
 (4, 'E', 'Family Responsibility Leave', '2026-12-02 00:00:00', '2026-12-02 00:00:00', 1),
 (102, 'S', 'Annual', '2026-11-18 00:00:00', '2026-11-20 00:00:00', 3);

-- Wednesday 2026-10-14: two educators and two staff members absent and on leave. The days are
-- calendar days as captured; the leave screen recounts sick and maternity days without weekends
-- and holidays (4 and 55).
INSERT INTO StaffAbsentees (Staffid, DateAbsent, Category, Reason) VALUES
 (4, '2026-10-14 00:00:00', 'E', 'Family responsibility'),
 (5, '2026-10-14 00:00:00', 'E', 'Sick'),
 (5, '2026-10-15 00:00:00', 'E', 'Sick'),
 (5, '2026-10-16 00:00:00', 'E', 'Sick'),
 (5, '2026-10-19 00:00:00', 'E', 'Sick'),
 (101, '2026-10-14 00:00:00', 'S', 'Sick'),
 (103, '2026-10-14 00:00:00', 'S', 'Maternity');

INSERT INTO StaffLeave (LinkId, Category, Type, DateStart, DateEnd, Days) VALUES
 (4, 'E', 'Family Responsibility Leave', '2026-10-14 00:00:00', '2026-10-14 00:00:00', 1),
 (5, 'E', 'Sick', '2026-10-14 00:00:00', '2026-10-19 00:00:00', 6),
 (101, 'S', 'Sick', '2026-10-14 00:00:00', '2026-10-15 00:00:00', 2),
 (103, 'S', 'Maternity Leave', '2026-10-14 00:00:00', '2026-12-31 00:00:00', 79);

-- Other modules' last use -------------------------------------------------------------------

INSERT INTO PhysicalInfrastructure (entrydate, Description) VALUES ('2026-02-10 00:00:00', 'Classroom block A');

INSERT INTO LSMQuantities (ItemID, Item, ISBN, MIQTY, Books, Avail, Loan, Returns, WriteOff, Learners, Price, DateAdded) VALUES
 (1002, 'Study and Master Mathematics Grade 1 Workbook', '9781107381001', 6, 6, 1, 5, 0, 0, 5, 86.95, '2026-01-20 00:00:00'),
 (1004, 'Platinum Mathematics Grade 4 Learners Book', '9780636141004', 6, 6, 1, 5, 0, 0, 5, 145.95, '2026-01-20 00:00:00'),
 (1007, 'Siyavula Everything Maths Grade 10', '9781920423010', 5, 5, 0, 5, 0, 0, 5, 189.00, '2026-01-21 00:00:00');
