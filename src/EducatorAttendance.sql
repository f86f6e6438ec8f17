-- Leave database template (EducatorAttendance.mdb). MainMenu copies it to
-- C:\ExportData\EducatorAttendance<emis>.mdb; Educator_staff_Attendance, ReverseLeave and
-- MainMenu read and write it. Dates are stored as 'yyyy-MM-dd HH:mm:ss', the form
-- Mono.Data.Sqlite writes for DateTime parameters.

CREATE TABLE EducatorAttendance (
    LeaveID INTEGER PRIMARY KEY AUTOINCREMENT,
    BarcodeID TEXT,
    EmisNo TEXT,
    Institution TEXT,
    PersalNumber TEXT,
    Initials TEXT,
    SName TEXT,
    IDNumber TEXT,
    LeaveType TEXT,
    StartDate DATETIME,
    EndDate DATETIME,
    LeaveDays INTEGER,
    Approval INTEGER DEFAULT 0,
    TheDaTe DATETIME,
    Uploaded INTEGER DEFAULT 0,
    ReasonForReverse TEXT
);

CREATE TABLE tbl_Educators (
    PersalNo TEXT,
    Initials TEXT,
    FName TEXT,
    SName TEXT,
    IDNo TEXT,
    Address1 TEXT,
    Address2 TEXT,
    Tel TEXT,
    Uploaded INTEGER DEFAULT 0,
    Remuneration TEXT,
    EmpType TEXT
);

-- Filled from the web service (GetLeaveCredits); LeaveID is tbl_LeaveTypes.ID.
CREATE TABLE tbl_LeaveCredits (
    Persal TEXT,
    LeaveID INTEGER,
    Credits INTEGER,
    Year INTEGER,
    Status TEXT
);

CREATE TABLE tbl_LeaveTypes (
    ID INTEGER PRIMARY KEY,
    LeaveType TEXT
);

CREATE TABLE Tbl_Termination (
    TerminationID INTEGER PRIMARY KEY AUTOINCREMENT,
    Educator TEXT,
    Reason TEXT,
    PersalNumber TEXT,
    TerminationDate DATETIME,
    Uploaded INTEGER DEFAULT 0,
    BarcodeID TEXT
);

CREATE TABLE Tbl_Absentees (
    AbsenteesID INTEGER PRIMARY KEY AUTOINCREMENT,
    PersalNo TEXT,
    DateAbsent DATETIME,
    DateUploaded DATETIME
);

CREATE TABLE Tbl_UploadLog (
    UploadID INTEGER PRIMARY KEY AUTOINCREMENT,
    UploadDate DATETIME,
    DateUploaded DATETIME,
    EmployeeType TEXT
);

-- The leave type names Educator_staff_Attendance.ManageLeaveTypes maps (exact spelling).
INSERT INTO tbl_LeaveTypes (ID, LeaveType) VALUES
 (1, 'Annual'),
 (2, 'Sick'),
 (3, 'Maternity Leave'),
 (4, 'Family Responsibility Leave'),
 (5, 'Adoption Leave'),
 (6, 'Occupational Injury'),
 (7, 'Office bearers/shop stewards Leave'),
 (8, 'Unpaid Leave'),
 (9, 'Unauthorized unpaid leave'),
 (10, 'Study Leave'),
 (11, 'Special Leave'),
 (12, 'Special Leave: Court Appearances'),
 (13, 'Special Leave: Exam'),
 (14, 'Special Leave: Examination purposes'),
 (15, 'Special Leave: Extraordinary circumstances'),
 (16, 'Special Leave: Quarantine purposes'),
 (17, 'Special Leave: Religious observances'),
 (18, 'Special Leave: Training'),
 (19, 'Special Leave: Union matters'),
 (20, 'Special Leave: Sport/Culture'),
 (21, 'Special Leave: Urgent private affairs'),
 (22, 'Approved as Comorbidity'),
 (23, 'Not attending school as per timetable'),
 (24, 'Illness that requires a quarantine period'),
 (25, 'Unpaid Leave for continuity of service'),
 (26, 'Pre-natal'),
 (27, 'Incapacity Leave');
