-- Stand-in for the provincial web service's reference data: the leave types (IDs as in the
-- program's tbl_LeaveTypes, src/EducatorAttendance.sql) and the yearly leave credit of each, and the register of
-- the sample schools' employees (stubs/school: educators and staff with a Persal number); start.sh loads it into a new store.
CREATE TABLE LeaveTypes (ID INTEGER PRIMARY KEY, LeaveType TEXT, Credits INTEGER);
INSERT INTO LeaveTypes (ID, LeaveType, Credits) VALUES
(1, 'Annual', 22),
(2, 'Sick', 12),
(3, 'Maternity Leave', 120),
(4, 'Family Responsibility Leave', 5),
(5, 'Adoption Leave', 45),
(6, 'Occupational Injury', 0),
(7, 'Office bearers/shop stewards Leave', 0),
(8, 'Unpaid Leave', 0),
(9, 'Unauthorized unpaid leave', 0),
(10, 'Study Leave', 10),
(11, 'Special Leave', 0),
(12, 'Special Leave: Court Appearances', 0),
(13, 'Special Leave: Exam', 0),
(14, 'Special Leave: Examination purposes', 0),
(15, 'Special Leave: Extraordinary circumstances', 0),
(16, 'Special Leave: Quarantine purposes', 0),
(17, 'Special Leave: Religious observances', 0),
(18, 'Special Leave: Training', 0),
(19, 'Special Leave: Union matters', 0),
(20, 'Special Leave: Sport/Culture', 0),
(21, 'Special Leave: Urgent private affairs', 0),
(22, 'Approved as Comorbidity', 0),
(23, 'Not attending school as per timetable', 0),
(24, 'Illness that requires a quarantine period', 0),
(25, 'Unpaid Leave for continuity of service', 0),
(26, 'Pre-natal', 0),
(27, 'Incapacity Leave', 0);
CREATE TABLE Employees (PersalNumber TEXT, EmisNo TEXT);
INSERT INTO Employees (PersalNumber, EmisNo) VALUES
('21843567', '600100001'), ('22019834', '600100001'), ('23450912', '600100001'), ('25507781', '600100001'), ('26631045', '600100001'),
('27104456', '600100001'), ('24418820', '600100001'), ('28830127', '600100001'),
('20117734', '600100002'), ('22908816', '600100002'), ('25992043', '600100002'), ('27719903', '600100002'), ('24650318', '600100002');
