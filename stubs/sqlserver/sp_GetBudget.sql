-- sp_GetBudget: every school's LTSM budget, with its district, area office and circuit.
SELECT b.EmisNo, s.SchoolName, s.District, s.APO, s.Circuit, b.FYear, b.CurrentBudget, b.StationeryBudget, b.GradeRTextBook, b.GradeRStationery, b.SpecialSupp
FROM tbl_Budget b LEFT JOIN tbl_SchoolInfo s ON s.EmisNo = b.EmisNo
ORDER BY s.District, s.APO, s.Circuit, s.SchoolName, b.FYear;
