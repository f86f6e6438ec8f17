-- Stand-in for a second school's administration database: applied by make.sh on top of a copy
-- of school1.mdb (made from school.sql) to give school2.mdb, EMIS 600100002, with other
-- learners, parents, educators and staff. Deliberate verification errors:
--  * learner 5 (Olebogeng Seitshiro): wrong ID number check digit;
--  * learner 3 (Bakang Seitshiro): born 2012, too old for grade 1;
--  * learner 13 (Lebogang Mothibi): same ID number as a learner of school 600100001;
--  * learner 14 (Bonolo Dube): same ID number as learner 11 (Tumisang Kekana) of this school;
--  * educator 3 (Nthabiseng Mokgatle): paid by the state but no Persal number.

UPDATE General_Info SET EmisCode = '600100002', SchoolName = 'Reagile Combined School', Circuit = 'Rustenburg 2',
    Telephone1 = '5971100', Telephone2 = '5971101', Telephone3 = '0825550202', EMail = 'info@reagile.example.org',
    ExamCentreNumber = '6001002', PersalComponent = '60010002';

UPDATE GlobalSec SET FullName = 'K. Motsumi' WHERE UserName = 'principal';
UPDATE GlobalSec SET FullName = 'K. Ntsime' WHERE UserName = 'clerk';

-- Learners (same places in grades and classes, other people).
UPDATE Learner_Info SET SName = 'Modisane', FName = 'Tshegofatso', Gender = 'Male', BirthDate = '20190118', IDNo = '1901185287081' WHERE ID = 1;
UPDATE Learner_Info SET SName = 'Letsholo', FName = 'Goitseone', Gender = 'Female', BirthDate = '20190409', IDNo = '1904091294084' WHERE ID = 2;
UPDATE Learner_Info SET SName = 'Seitshiro', FName = 'Bakang', Gender = 'Male', BirthDate = '20120613', IDNo = '1206135301085' WHERE ID = 3;
UPDATE Learner_Info SET SName = 'Moeng', FName = 'Omphile', Gender = 'Female', BirthDate = '20190926', IDNo = '1909261308085' WHERE ID = 4;
UPDATE Learner_Info SET SName = 'Seitshiro', FName = 'Olebogeng', Gender = 'Male', BirthDate = '20191130', IDNo = '1911305315085' WHERE ID = 5;
UPDATE Learner_Info SET SName = 'Letsholo', FName = 'Dimpho', Gender = 'Female', BirthDate = '20160304', IDNo = '1603041322082' WHERE ID = 6;
UPDATE Learner_Info SET SName = 'Moeng', FName = 'Kamogelo', Gender = 'Male', BirthDate = '20160516', IDNo = '1605165329082' WHERE ID = 7;
UPDATE Learner_Info SET SName = 'Modisane', FName = 'Keitumetse', Gender = 'Female', BirthDate = '20160727', IDNo = '1607271336084' WHERE ID = 8;
UPDATE Learner_Info SET SName = 'Ramokoka', FName = 'Kgosi', Gender = 'Male', BirthDate = '20161015', IDNo = '1610155343085' WHERE ID = 9;
UPDATE Learner_Info SET SName = 'Ramokoka', FName = 'Mpho', Gender = 'Female', BirthDate = '20161123', IDNo = '1611231350086' WHERE ID = 10;
UPDATE Learner_Info SET SName = 'Kekana', FName = 'Tumisang', Gender = 'Male', BirthDate = '20100130', IDNo = '1001305357086' WHERE ID = 11;
UPDATE Learner_Info SET SName = 'Kekana', FName = 'Lerato', Gender = 'Female', BirthDate = '20100311', IDNo = '1003111364082' WHERE ID = 12;
UPDATE Learner_Info SET SName = 'Mothibi', FName = 'Lebogang', Gender = 'Male', BirthDate = '20100919', IDNo = '1009195168083' WHERE ID = 13;
UPDATE Learner_Info SET SName = 'Dube', FName = 'Bonolo', Gender = 'Male', BirthDate = '20100130', IDNo = '1001305357086' WHERE ID = 14;
UPDATE Learner_Info SET SName = 'Dube', FName = 'Naledi', Gender = 'Female', BirthDate = '20100814', IDNo = '1008141378085' WHERE ID = 15;

UPDATE Learner_Info SET LearnerID = '5' || substr(LearnerID, 2), LuritsNumber = '600100002' || substr(LuritsNumber, 10),
    Initials = substr(FName, 1, 1) || '.', Title = CASE Gender WHEN 'Male' THEN 'Master' ELSE 'Miss' END,
    Address1 = 'Stand ' || (500 + ID), Address2 = 'Boitekong', AddressCode = '0308', Tel1 = printf('555%04d', 5000 + ID);

-- Parents, linked again by surname.
UPDATE Parent_Info SET Initials = 'L.', FName = 'Lorato', SName = 'Modisane', Title = 'Mrs', Gender = 'Female', IDNumber = '8105191497089' WHERE ParentID = 1;
UPDATE Parent_Info SET Initials = 'O.', FName = 'Onkemetse', SName = 'Letsholo', Title = 'Mr', Gender = 'Male', IDNumber = '7709135504081' WHERE ParentID = 2;
UPDATE Parent_Info SET Initials = 'M.', FName = 'Mmabatho', SName = 'Seitshiro', Title = 'Ms', Gender = 'Female', IDNumber = '8502241511085' WHERE ParentID = 3;
UPDATE Parent_Info SET Initials = 'T.', FName = 'Tumelo', SName = 'Moeng', Title = 'Mr', Gender = 'Male', IDNumber = '8207085518085' WHERE ParentID = 4;
UPDATE Parent_Info SET Initials = 'K.', FName = 'Kefilwe', SName = 'Ramokoka', Title = 'Ms', Gender = 'Female', IDNumber = '8801301525088' WHERE ParentID = 5;
UPDATE Parent_Info SET Initials = 'J.', FName = 'Johannes', SName = 'Kekana', Title = 'Mr', Gender = 'Male', IDNumber = '7906045532083' WHERE ParentID = 6;
UPDATE Parent_Info SET Initials = 'E.', FName = 'Elizabeth', SName = 'Mothibi', Title = 'Mrs', Gender = 'Female', IDNumber = '8403211539083' WHERE ParentID = 7;
UPDATE Parent_Info SET Initials = 'S.', FName = 'Sibusiso', SName = 'Dube', Title = 'Mr', Gender = 'Male', IDNumber = '8610125546083', Homelanguage = 'IsiZulu' WHERE ParentID = 8;
UPDATE Parent_Info SET Relship = CASE Gender WHEN 'Male' THEN 'Father' ELSE 'Mother' END, StreetAddress1 = 'Stand ' || (600 + ParentID),
    StreetAddress2 = 'Boitekong', StreetCode = '0308', Tel1 = printf('555%04d', 6000 + ParentID);

DELETE FROM Parent_Child;
INSERT INTO Parent_Child (ParentId, ChildId, Learnerid, AccPayer, Status, Resides, FamilyCode)
SELECT p.ParentID, l.ID, l.LearnerID, 1, 'Current', 1, 'F' || p.ParentID FROM Learner_Info l JOIN Parent_Info p ON p.SName = l.SName;

-- Marks a little lower than school 1's; term reports made again from them.
UPDATE LearnerCass SET Mark = Mark - 4 WHERE Mark > 19;
DELETE FROM ReportMarks;
INSERT INTO ReportMarks (LearnerID, ReportId, SubjectId, Mark, Symbol, datayear)
SELECT m.LearnerId, r.CycleId, m.Subjectid, m.Pct,
       CASE WHEN m.Pct >= 80 THEN 7 WHEN m.Pct >= 70 THEN 6 WHEN m.Pct >= 60 THEN 5 WHEN m.Pct >= 50 THEN 4
            WHEN m.Pct >= 40 THEN 3 WHEN m.Pct >= 30 THEN 2 ELSE 1 END, r.DataYear
FROM (SELECT lc.LearnerId, c.Subjectid, c.SubHeading, c.DataYear, CAST(round(Sum(lc.Mark) * 100.0 / Sum(c.CriterionScore)) AS INTEGER) AS Pct
      FROM LearnerCass lc JOIN SubjectCriteria c ON c.CriterionId = lc.CriterionId
      GROUP BY lc.LearnerId, c.Subjectid, c.SubHeading, c.DataYear) m
JOIN ReportCycles r ON m.SubHeading = 'Term' || r.Term AND r.DataYear = m.DataYear
ORDER BY r.CycleId, m.LearnerId, m.Subjectid;

-- Four educators (educator 5 leaves; 2 takes over the grade 10 languages and LO).
UPDATE Educators SET PersalNumber = '20117734', Initials = 'K.M.', FName = 'Keneilwe', SName = 'Motsumi', Title = 'Mrs', Gender = 'Female', BirthDate = '19680412', IDNumber = '6804121217086', SACE = '2001234' WHERE EdID = 1;
UPDATE Educators SET PersalNumber = '22908816', Initials = 'O.', FName = 'Olebile', SName = 'Gaborone', Title = 'Mr', Gender = 'Male', BirthDate = '19740819', IDNumber = '7408195224082', SACE = '2002345' WHERE EdID = 2;
UPDATE Educators SET PersalNumber = '', Initials = 'N.', FName = 'Nthabiseng', SName = 'Mokgatle', Title = 'Ms', Gender = 'Female', BirthDate = '19810127', IDNumber = '8101271231084', SACE = '2003456' WHERE EdID = 3;
UPDATE Educators SET PersalNumber = '25992043', Initials = 'T.', FName = 'Tiro', SName = 'Maboe', Title = 'Mr', Gender = 'Male', BirthDate = '19870603', IDNumber = '8706035238082', SACE = '2004567' WHERE EdID = 4;
UPDATE Educators SET DepCode = SACE, UnionNo = 'SA' || SACE, Address1 = 'Stand ' || (700 + EdID), Address2 = 'Boitekong', Tel1 = printf('555%04d', 700 + EdID);
DELETE FROM Educators WHERE EdID = 5;
DELETE FROM EducatorQualificationTypes WHERE EducatorID = 5;
UPDATE EducatorSubjectsTaught SET EducatorId = 2 WHERE EducatorId = 5;

-- Two staff members (staff member 3 leaves).
UPDATE StaffMembers SET PersalNumber = '27719903', Initials = 'K.', FName = 'Kelebogile', SName = 'Ntsime', Title = 'Mrs', Gender = 'Female', BirthDate = '19790316', IDNumber = '7903161245087' WHERE StaffID = 101;
UPDATE StaffMembers SET PersalNumber = '24650318', Initials = 'T.', FName = 'Thabang', SName = 'Molaudzi', Title = 'Mr', Gender = 'Male', BirthDate = '19841022', IDNumber = '8410225252082' WHERE StaffID = 102;
UPDATE StaffMembers SET Address1 = 'Stand ' || (700 + StaffID), Address2 = 'Boitekong', Tel1 = printf('555%04d', 700 + StaffID);
DELETE FROM StaffMembers WHERE StaffID = 103;
