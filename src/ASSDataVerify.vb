Imports System.IO
Imports Microsoft.Office.Interop
Imports System.Drawing.Printing
Imports iTextSharp.text
Imports iTextSharp.text.pdf
Imports System.Text.RegularExpressions
Imports System.Security.Cryptography

Public Class ASSDataVerify

    ''' <summary>
    ''' Every query and update in the form goes through this Library instance, so the path passed
    ''' with each call decides whether it hits the school database or CheckToolDataSet.mdb.
    ''' </summary>
    Dim libr As New Library
    ''' <summary>
    ''' Path of the school database under test; kept equal to MyVar.strDBPath by Load and
    ''' btnBrowseSDir_Click, since some handlers use one and some the other.
    ''' </summary>
    Dim strSourceDB As String
    ''' <summary>
    ''' The PY fields come from the reference database and the CY fields from the school database,
    ''' both set in LoadEnrolmentNo. intLearnerNo is first set from the reference LearnerNo by
    ''' GetGeneralInfo and then overwritten by VerifyLearners with the current learner count.
    ''' VerifyLearnersWithNoID then uses it as its denominator.
    ''' </summary>
    Dim intLearnerNo, intLearnerNoPY, intLearnerNoCY, intEducatorNoPY, intEducatorNoCY As Integer
    ''' <summary>
    ''' Shared result table bound to dgvErrors. Every check adds rows as five values in column order
    ''' E_Desc, Location, Group, Compare1, Compare2. The columns exist only after CreateDataGrid
    ''' runs in Load.
    ''' </summary>
    Dim dt1 As DataTable = New DataTable("dsErrors")
    ''' <summary>
    ''' Reference subject list filled by GetSubjects. CheckCorrectSubjectAlloc filters it by
    ''' LuritsCode and SubjectGrade, so GetSubjects must run before VerifyLearners.
    ''' </summary>
    Dim dsSubjects As DataSet = New DataSet
    Dim dsLanguages As DataSet = New DataSet
    ''' <summary>
    ''' Set by VerifyLearnersWithNoID to True when more than 25 percent of current learners have an
    ''' empty IDNo.
    ''' </summary>
    Dim boolID As Boolean

    ''' <summary>
    ''' The order here matters. CreateDataGrid must add the columns before any check adds rows, and
    ''' LoadEnrolmentNo must fill the year counts before LearnerAndEducatorLossGain compares them.
    ''' The yellow button marks LOLT as the first step the user should take.
    ''' </summary>
    Private Sub ASSDataVerify_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        btnLoltSet.BackColor = Color.Yellow
        btnPopulation.BackColor = Color.DarkGray
        btnProcess.BackColor = Color.DarkGray
        ' Reads the path from the VB per-user settings store. An empty default has no ".mdb", so
        ' CheckDatabase then asks the user to select an MDB file.
        strSourceDB = GetSetting("EdusolEmis", "Startup", "database", "")
        MyVar.strDBPath = strSourceDB
        txtSourceDB.Text = ""
        CheckDatabase(strSourceDB)
        CreateDataGrid()
        LoadEnrolmentNo()
        LearnerAndEducatorLossGain()
    End Sub

    ''' <summary>
    ''' Runs every check on the current database. Both MyVar tables must already hold a table,
    ''' because VerifyLearners only runs its LOLT and population checks when they do.
    ''' </summary>
    Private Sub btnProcess_Click(sender As Object, e As EventArgs) Handles btnProcess.Click

        Dim intErrorNo = 0
        ' Uses non-short-circuit And, so both Tables.Count expressions are always evaluated.
        ' Either one being empty sends the user back through the LOLT and population steps.
        If MyVar.dsLolt.Tables.Count > 0 And MyVar.dsPopulation.Tables.Count > 0 Then
            ' Must precede VerifyLearners, which filters dsSubjects for each subject of each
            ' learner.
            GetSubjects()
            ' The grid is unbound and dt1 emptied so results from an earlier run are not mixed
            ' with this one. dt1 is bound again after all checks have finished.
            dgvErrors.DataSource = Nothing
            dt1.Rows.Clear()
            ' These calls only add General information rows and return nothing. They never affect
            ' whether the certificate and upload buttons are enabled.
            CheckLastPromotion()
            CheckLearnerAttendance()
            CheckEducatorAttandance()
            CheckLastTimeMarksCaptured()
            CheckInfrastructure()
            CheckLTSM()
            CheckDeMerit()
            GetGeneralInfo()
            ' Only these returned counts add up to intErrorNo. Rows for class assignment, grade
            ' versus age, missing ID reason and late registration are added without being counted.
            ' VerifySubjectAllocation always returns 0.
            intErrorNo = VerifyEducators()
            intErrorNo += VerifyEducatorQualification()
            intErrorNo += GetDuplicatingLearner()
            intErrorNo += GetDuplicatingLearnerIDNO()
            intErrorNo += VerifyLearners()
            intErrorNo += VerifySubjectAllocation()
            ' Runs after VerifyLearners so that intLearnerNo holds the current learner count, not
            ' the reference LearnerNo set by GetGeneralInfo.
            VerifyLearnersWithNoID()
            VerifyGrade12ID()
            dgvErrors.DataSource = dt1
            ' Certificate printing and database upload are allowed only when no counted error was
            ' found.
            If intErrorNo = 0 Then
                btnAssCert.Enabled = True
                btnUploadDB.Enabled = True
            Else
                btnAssCert.Enabled = False
                btnUploadDB.Enabled = False
            End If

        Else
            MessageBox.Show("Please make sure LOLT and Population is SET")
            btnLoltSet.BackColor = Color.Yellow
            btnPopulation.BackColor = Color.Yellow
            btnProcess.BackColor = Color.DarkGray
        End If


    End Sub

    ''' <summary>
    ''' Loads last year's learner and educator totals from the reference SchoolDetails row for
    ''' MyVar.strEmisCode. It also counts this year's current ('C') learners and educators in the
    ''' school database. When a query returns no row, the matching field keeps its earlier value,
    ''' which is 0 on first use.
    ''' </summary>
    Public Sub LoadEnrolmentNo()
        Dim dsLNo, dsENo, dsEdENo, dsLearnerNo As DataSet
        Dim strLNoSQL, strEdNoSQL, strLearnerNo As String

        ' The EMIS code is joined without quotes, so EmisNo is compared as a number.
        strLNoSQL = "Select Learners, Educators From SchoolDetails Where EmisNo = " & MyVar.strEmisCode
        strLearnerNo = "Select Count(LearnerID) From Learner_Info Where Status = 'C'"
        strEdNoSQL = "Select Count(EdID) From Educators Where Status = 'C'"

        dsENo = New DataSet
        dsEdENo = New DataSet
        dsLNo = New DataSet
        ' This query goes to CheckToolDataSet.mdb; the two counts that follow go to the school
        ' database.
        dsENo = libr.GetResult("CheckToolDataSet.mdb", strLNoSQL)
        dsEdENo = libr.GetResult(strSourceDB, strEdNoSQL)
        dsLNo = libr.GetResult(strSourceDB, strLearnerNo)
        If dsENo.Tables(0).Rows.Count > 0 Then
            intLearnerNoPY = Convert.ToInt32(dsENo.Tables(0).Rows(0).Item("Learners"))
            intEducatorNoPY = Convert.ToInt32(dsENo.Tables(0).Rows(0).Item("Educators"))
        End If
        If dsLNo.Tables(0).Rows.Count > 0 Then
            intLearnerNoCY = Convert.ToInt32(dsLNo.Tables(0).Rows(0).Item(0))
        End If
        If dsEdENo.Tables(0).Rows.Count > 0 Then
            intEducatorNoCY = Convert.ToInt32(dsEdENo.Tables(0).Rows(0).Item(0))
        End If

        ' Copies the four totals into the shared MyVar fields.
        MyVar.intLNoPY = intLearnerNoPY
        MyVar.intLNoCY = intLearnerNoCY
        MyVar.intENoPY = intEducatorNoPY
        MyVar.intENoCY = intEducatorNoCY

    End Sub
    ''' <summary>
    ''' Adds one General row giving the latest staff absence date, or "Never used". An aggregate Max
    ''' query returns a single row even on an empty table, so Rows(0) exists. An empty table gives a
    ''' null, whose ToString is empty, and that selects the "Never used" branch.
    ''' </summary>
    Public Sub CheckEducatorAttandance()
        Dim strSQL As String
        Dim intEnrollment As Integer
        Dim ds As New DataSet

        strSQL = "SELECT Max(DateAbsent) FROM StaffAbsentees"
        ds = libr.GetResult(strSourceDB, strSQL)
        intEnrollment = ds.Tables(0).Rows.Count
        If ds.Tables(0).Rows(0).Item(0).ToString.Trim <> "" Then
            dt1.Rows.Add(Convert.ToDateTime(ds.Tables(0).Rows(0).Item(0)).ToShortDateString & " (Last Time Used)", "Educator Attendance Register", "General", "", "")
        Else
            dt1.Rows.Add("Never used", "Educator Attendance Register", "General", "", "")
        End If
    End Sub
    ''' <summary>
    ''' Same pattern as CheckEducatorAttandance, applied to the learner Absentees table.
    ''' </summary>
    Public Sub CheckLearnerAttendance()
        Dim strSQL As String
        Dim intEnrollment As Integer
        Dim ds As New DataSet

        strSQL = "SELECT Max(DateAbsent) AS LastAbsent FROM Absentees"
        ds = libr.GetResult(strSourceDB, strSQL)
        intEnrollment = ds.Tables(0).Rows.Count
        If ds.Tables(0).Rows(0).Item(0).ToString.Trim <> "" Then
            dt1.Rows.Add(Convert.ToDateTime(ds.Tables(0).Rows(0).Item(0)).ToShortDateString & " (Last Time Used)", "Learners Attendance Register", "General", "", "")
        Else
            dt1.Rows.Add("Never used", "Learners Attendance Register", "General", "", "")
        End If

    End Sub
    ''' <summary>
    ''' Reports the latest processed promotion year as plain text, without date conversion. Because
    ''' Max always returns one row, the row-count test passes even when nothing was promoted, and
    ''' the year text is then empty.
    ''' </summary>
    Public Sub CheckLastPromotion()
        Dim strSQL, strDate As String
        Dim intEnrollment As Integer
        Dim ds As New DataSet

        strSQL = "SELECT Max(Promotions.YearPromoted) AS PromYear FROM Promotions WHERE Processed = Yes"
        ds = libr.GetResult(strSourceDB, strSQL)
        intEnrollment = ds.Tables(0).Rows.Count
        If intEnrollment > 0 Then
            strDate = ds.Tables(0).Rows(0).Item(0).ToString
            dt1.Rows.Add(strDate & " (Last Promotion)", "Learners Promotion", "General", "", "")
        Else
            dt1.Rows.Add("Never Promoted", "Learners Promotion", "General", "", "")
        End If
    End Sub
    ''' <summary>
    ''' Only marks above zero count as captured, so entries recorded as zero do not move the
    ''' reported date. A null maximum takes the "Marks Never Captured" branch.
    ''' </summary>
    Public Sub CheckLastTimeMarksCaptured()
        Dim strSQL, strDate As String
        Dim intEnrollment As Integer
        Dim ds As New DataSet

        strSQL = "SELECT Max(LearnerCass.DateAdded) AS DateMarks FROM LearnerCass WHERE LearnerCass.Mark>0"
        ds = libr.GetResult(strSourceDB, strSQL)
        intEnrollment = ds.Tables(0).Rows.Count
        If intEnrollment > 0 Then

            strDate = ds.Tables(0).Rows(0).Item(0).ToString

            If strDate.Trim <> "" Then
                dt1.Rows.Add(Convert.ToDateTime(strDate).ToShortDateString & " (Last Time Used)", "Capturing of Leaner Marks", "General", "", "")
            Else
                dt1.Rows.Add("Marks Never Captured", "Capturing of Leaner Marks", "General", "", "")
            End If

        End If

    End Sub
    ''' <summary>
    ''' Same last-used pattern as the other module checks, based on the latest
    ''' PhysicalInfrastructure entry date.
    ''' </summary>
    Public Sub CheckInfrastructure()
        Dim strSQL, strDate As String
        Dim intEnrollment As Integer
        Dim ds As New DataSet

        strSQL = "SELECT max(entrydate) FROM PhysicalInfrastructure"
        ds = libr.GetResult(strSourceDB, strSQL)
        intEnrollment = ds.Tables(0).Rows.Count
        If intEnrollment > 0 Then

            strDate = ds.Tables(0).Rows(0).Item(0).ToString

            If strDate.Trim <> "" Then
                dt1.Rows.Add(Convert.ToDateTime(strDate).ToShortDateString & " (Last Time Used)", "Infrastructure Module", "General", "", "")
            Else
                dt1.Rows.Add("Never used", "Infrastructure Module", "General", "", "")
            End If

        End If
    End Sub
    ''' <summary>
    ''' Last-used date of the LTSM module, taken from the latest LSMQuantities DateAdded.
    ''' </summary>
    Public Sub CheckLTSM()
        Dim strSQL, strDate As String
        Dim intEnrollment As Integer
        Dim ds As New DataSet

        strSQL = "SELECT max(DateAdded) FROM LSMQuantities"
        ds = libr.GetResult(strSourceDB, strSQL)
        intEnrollment = ds.Tables(0).Rows.Count
        If intEnrollment > 0 Then

            strDate = ds.Tables(0).Rows(0).Item(0).ToString

            If strDate.Trim <> "" Then
                dt1.Rows.Add(Convert.ToDateTime(strDate).ToShortDateString & " (Last Time Used)", "LTSM Module", "General", "", "")
            Else
                dt1.Rows.Add("Never used", "LTSM Module", "General", "", "")
            End If

        End If
    End Sub
    ''' <summary>
    ''' Reads the school's General_Info row, flags missing multigrade data and a missing exam centre
    ''' number for Grade 12 schools. It then looks up the school's reference record by EMIS code.
    ''' When that record is found, the reference name, district, APO and circuit are shown and
    ''' written back into General_Info, overwriting what the school captured.
    ''' </summary>
    Public Sub GetGeneralInfo()
        Dim strSQL, strExam, strCircuit, strDistrict, strAPO, strSQLU As String
        Dim ds1, ds2, dsGr12 As New DataSet
        Dim intEnrollment, intUpdate As Integer
        Dim strSchoolName, strSQL2, strSQL3 As String
        Dim multi, Multig As String
        Dim strEmisNoY As String = ""

        strExam = ""
        strEmisNoY = ""
        strSQL = "SELECT SchoolName, District, Region, Circuit, EmisCode, ExamCentreNumber, Multigrades, Multigrade FROM General_Info"
        ds1 = libr.GetResult(strSourceDB, strSQL)
        intEnrollment = ds1.Tables(0).Rows.Count

        If intEnrollment > 0 Then
            ' Single quotes become backticks so the value can sit inside the quoted SQL literals
            ' used at 249 and 266 without ending the string early.
            strEmisNoY = ds1.Tables(0).Rows(0).Item(4).ToString.Trim.Replace("'", "`")
            txtEmisNO.Text = strEmisNoY
            strExam = ds1.Tables(0).Rows(0).Item(5).ToString.Trim
            Multig = ds1.Tables(0).Rows(0).Item(6).ToString.Trim
            multi = ds1.Tables(0).Rows(0).Item(7).ToString.Trim

            ' Columns 6 and 7 are Multigrades and Multigrade. A flag that is blank or "0" means
            ' not captured; a flag of "1" with a count of "0" gives a row showing zero multigrade
            ' classes.
            If Multig = "" Or Multig = "0" Then
                dt1.Rows.Add("Multigrade not Captured", "Multigrade Classes", "General", "", "")
            End If
            If Multig = "1" And multi = "0" Then
                dt1.Rows.Add("Number of Multigrade", "Multigrade Classes", "General", "0", "")
            End If

        End If

        strSQL2 = "SELECT ID, Name, SchoolGrade FROM SchoolGrades WHERE Name = 'Grade 12' And SchoolGrade = 'yes'"
        ds2 = libr.GetResult(strSourceDB, strSQL2)
        ' An exam centre number is required only when the school's grade list marks Grade 12 as
        ' offered ('yes').
        If ds2.Tables(0).Rows.Count > 0 Then
            If strExam = "" Then
                dt1.Rows.Add("No Examination number", "", "General", "", "")
            End If
        End If

        strSQL3 = "SELECT EmisNo, Schoolname, District, APO, Cluster, Status, LearnerNo FROM SchoolInfo where EmisNo = '" & strEmisNoY & "'"
        dsGr12 = libr.GetResult("CheckToolDataSet.mdb", strSQL3)
        If dsGr12.Tables(0).Rows.Count > 0 Then
            strSchoolName = dsGr12.Tables(0).Rows(0).Item(1).ToString.Trim.Replace("'", "`")
            strDistrict = dsGr12.Tables(0).Rows(0).Item(2).ToString.Trim.Replace("'", "`")
            strAPO = dsGr12.Tables(0).Rows(0).Item(3).ToString.Trim.Replace("'", "`")
            strCircuit = dsGr12.Tables(0).Rows(0).Item(4).ToString.Trim.Replace("'", "`")
            ' The type-name test catches a null LearnerNo and stores 0 instead of letting
            ' Convert.ToInt32 fail on DBNull.
            If dsGr12.Tables(0).Rows(0).Item(6).GetType().ToString() = "System.DBNull" Then
                intLearnerNo = 0
            Else
                intLearnerNo = Convert.ToInt32(dsGr12.Tables(0).Rows(0).Item(6))
            End If
            txtSchool.Text = strSchoolName
            txtDistrict.Text = strDistrict
            txtAPO.Text = strAPO
            txtCircuit.Text = strCircuit

            ' The reference APO value goes into the Region column. The WHERE clause matches on the
            ' same EMIS code that was read from General_Info.
            strSQLU = "UPDATE General_Info SET SchoolName = '" & strSchoolName & "', District = '" & strDistrict & "', Region = '" & strAPO & "', Circuit = '" & strCircuit & "' WHERE EmisCode = '" & strEmisNoY & "' "
            intUpdate = libr.Updater(strSourceDB, strSQLU)

        End If

    End Sub
    ''' <summary>
    ''' Last-used date of the merit and demerit module, taken from the latest DisciplinaryRecords
    ''' date.
    ''' </summary>
    Public Sub CheckDeMerit()
        Dim strSQL, strDate As String
        Dim intEnrollment As Integer
        Dim ds As New DataSet

        strSQL = "Select Max(Date) FROM DisciplinaryRecords"
        ds = libr.GetResult(strSourceDB, strSQL)
        intEnrollment = ds.Tables(0).Rows.Count
        If intEnrollment > 0 Then

            strDate = ds.Tables(0).Rows(0).Item(0).ToString

            If strDate.Trim <> "" Then
                dt1.Rows.Add(Convert.ToDateTime(strDate).ToShortDateString & " (Last Time Used)", "Merit / Demerit Module", "General", "", "")
            Else
                dt1.Rows.Add("Never used", "Merit / Demerit Module", "General", "", "")
            End If

        End If
    End Sub
    ''' <summary>
    ''' Checks every current learner and returns the number of counted errors. All subject
    ''' allocations are loaded once into ds2 and filtered per learner in memory, instead of running
    ''' one query per learner. Per-learner tallies for Life Orientation, Mathematics and Home
    ''' Language are compared after the loop with intLNno, the number of current learners above
    ''' Grade 9. Some per-learner rows are added without raising intERRCounter.
    ''' </summary>
    Public Function VerifyLearners() As Integer
        Dim strSQL, strSQLSubjAllocation, strName, strSurname, strID As String
        Dim ds, ds1, ds2 As New DataSet
        Dim intEnrollment, intLearnerID, intNugrade, intAge, intGrade As Integer
        Dim strGender, strRace As String
        Dim strDate, strFlanguage As String
        Dim strBoarder, strPSNP, strNationality, strBirthCo, strLURITSStatus As String
        Dim strNoID As String
        Dim strWrongGradeagecheck As String
        Dim input As String = "Learner"
        Dim intLIfeOrientaion, intMathematicsSubject, intLifeLanguageSubject As Integer
        Dim row As DataRow()
        Dim strTeachingLanguage As String
        Dim errorRows As Integer
        Dim cumTRBoarder As Integer
        Dim strPassportNoDate As String
        Dim intLNno As Integer
        Dim intPassportNo As Integer
        Dim intNSNP As Integer
        Dim intIDC As Integer
        Dim intERRCounter As Integer

        intLIfeOrientaion = 0
        intMathematicsSubject = 0
        intLifeLanguageSubject = 0
        cumTRBoarder = 0
        errorRows = 0
        intERRCounter = 0
        intNSNP = 0
        intIDC = 0

        ' The number of current learners in grades 10 to 12. This is the total each
        ' compulsory-subject tally should reach by the end of the loop.
        strSQL = "SELECT Count(Learner_Info.ID) AS CountOfID FROM(Learner_Info) WHERE (((Learner_Info.Status)='C') AND ((Learner_Info.[Grade])>9))"
        ds = libr.GetResult(strSourceDB, strSQL)
        intLNno = CInt(ds.Tables(0).Rows(0).Item(0))

        strSQLSubjAllocation = "SELECT Learner_Info.ID, AccessionNo, SName, FName, BirthDate, IDNo, Gender, HomeLanguage, InstructionLanguage, PreferredLanguage, Grade, Class, Citizenship, AssignClass, Race, Status, Boarder, SGRegister, SGReceive, PSNP, ForeignID, ReasonForNoIDNo, TheDate, TeachingLanguages.Name, TSStatusFlag, ReasonForNoForeignID FROM Learner_Info LEFT JOIN TeachingLanguages ON Learner_Info.InstructionLanguage = TeachingLanguages.Id WHERE Status='C'"
        ds1 = libr.GetResult(strSourceDB, strSQLSubjAllocation)
        intEnrollment = ds1.Tables(0).Rows.Count
        ' Replaces the reference LearnerNo stored by GetGeneralInfo; VerifyLearnersWithNoID
        ' divides by this count.
        intLearnerNo = intEnrollment

        If intEnrollment > 0 Then
            ' intNugrade is still 0 here, so this reads the first learner. The loop overwrites the
            ' value before it is used.
            intLearnerID = Convert.ToInt32(ds1.Tables(0).Rows(intNugrade).Item(0))

            ' The WHERE clause on Learner_Info drops subject rows of learners who are missing or
            ' not current, despite the RIGHT JOIN.
            strSQLSubjAllocation = "SELECT LearnerSubjects.ID, LearnerSubjects.LearnerId, LearnerSubjects.SubjectId, Subjects.Name, Subjects.Code, Subjects.Group, Subjects.Phase, Subjects.Selected, Subjects.SubjectGrade, LearnerSubjects.Datayear FROM Subjects INNER JOIN (Learner_Info RIGHT JOIN LearnerSubjects ON Learner_Info.ID = LearnerSubjects.LearnerId) ON Subjects.Id = LearnerSubjects.SubjectId WHERE Learner_Info.Status='C' And Learner_Info.Grade >=0;"
            ds2 = libr.GetResult(strSourceDB, strSQLSubjAllocation)

            For intNugrade = 0 To intEnrollment - 1
                intLearnerID = Convert.ToInt32(ds1.Tables(0).Rows(intNugrade).Item(0))
                strSurname = ds1.Tables(0).Rows(intNugrade).Item(3).ToString.Trim.Replace("'", "`")
                strName = ds1.Tables(0).Rows(intNugrade).Item(2).ToString.Trim.Replace("'", "`")
                strID = ds1.Tables(0).Rows(intNugrade).Item(5).ToString.Trim
                strBirthCo = ds1.Tables(0).Rows(intNugrade).Item(4).ToString.Trim
                strGender = ds1.Tables(0).Rows(intNugrade).Item(6).ToString.Trim
                intGrade = Convert.ToInt32(ds1.Tables(0).Rows(intNugrade).Item(10))
                ' Age is the current year minus the first four characters of BirthDate's text,
                ' with no adjustment for month or day. For example, text starting "2010" read
                ' during 2024 gives 14. Val returns 0 for a non-numeric start, which makes the age
                ' equal to the current year.
                intAge = Year(Today) - Val(Mid(ds1.Tables(0).Rows(intNugrade).Item(4).ToString, 1, 4))
                strNoID = ds1.Tables(0).Rows(intNugrade).Item(21).ToString.Trim.Replace("'", "`")
                strDate = ds1.Tables(0).Rows(intNugrade).Item(22).ToString.Trim
                strFlanguage = ds1.Tables(0).Rows(intNugrade).Item(8).ToString.Trim
                strTeachingLanguage = ds1.Tables(0).Rows(intNugrade).Item(23).ToString.Trim.Replace("'", "`")
                strRace = ds1.Tables(0).Rows(intNugrade).Item(14).ToString.Trim.Replace("'", "`")
                strPSNP = ds1.Tables(0).Rows(intNugrade).Item(19).ToString.Trim
                strLURITSStatus = ds1.Tables(0).Rows(intNugrade).Item(24).ToString.Trim
                strBoarder = ds1.Tables(0).Rows(intNugrade).Item(16).ToString.Trim
                strNationality = ds1.Tables(0).Rows(intNugrade).Item(12).ToString.Trim
                strPassportNoDate = ds1.Tables(0).Rows(intNugrade).Item(20).ToString.Trim
                ' GetType().ToString() gives "System.DBNull", so a null ReasonForNoForeignID is
                ' caught by the empty-string test instead, because DBNull's ToString is empty.
                If ds1.Tables(0).Rows(intNugrade)("ReasonForNoForeignID").GetType().ToString() = "DBNull" Or ds1.Tables(0).Rows(intNugrade)("ReasonForNoForeignID").ToString() = "" Then
                    intPassportNo = 0
                Else
                    intPassportNo = CInt(ds1.Tables(0).Rows(intNugrade)("ReasonForNoForeignID"))
                End If
                ' Filters the preloaded allocations to this learner. errorRows is then the
                ' learner's subject count, used by CheckSubjectsNumber and shown in its message.
                row = ds2.Tables(0).Select("LearnerId = " & intLearnerID)
                errorRows = row.Count

                ' The three compulsory-subject checks apply only above Grade 9. Each failure adds
                ' a counted row for the learner, and each pass adds to the tally compared with
                ' intLNno after the loop.
                If intGrade > 9 Then
                    'Life Orientation Learners
                    If libr.CheckLifeOrientation(row) = True Then
                        intLIfeOrientaion = intLIfeOrientaion + 1
                    Else
                        dt1.Rows.Add("No Life Orientaion", strName & " " & strSurname & " - Grade " & intGrade.ToString, input, "", "")
                        intERRCounter = intERRCounter + 1
                    End If
                End If

                If intGrade > 9 Then
                    If libr.CheckMathematics(row) = True Then
                        intMathematicsSubject = intMathematicsSubject + 1
                    Else
                        dt1.Rows.Add("No Mathematics", strName & " " & strSurname & " - Grade " & intGrade.ToString, input, "", "")
                        intERRCounter = intERRCounter + 1
                    End If
                End If

                If intGrade > 9 Then
                    If libr.CheckLifeHomeLanguage(row) = True Then
                        intLifeLanguageSubject = intLifeLanguageSubject + 1
                    Else
                        dt1.Rows.Add("No Home Language", strName & " " & strSurname & " - Grade " & intGrade.ToString, input, "", "")
                        intERRCounter = intERRCounter + 1
                    End If
                End If

                ' Only a Boarder value of exactly "1" counts toward the hostel summary row added
                ' after the loop.
                If strBoarder = "1" Then
                    cumTRBoarder = cumTRBoarder + 1
                End If

                ' A blank TSStatusFlag gives Val 0, so learners with no flag are counted as not
                ' approved, as are those with flag 1. btnApproveLURITS_Click moves flag 1 to 2.
                If Val(strLURITSStatus) < 2 Then
                    dt1.Rows.Add("Not LURITS approved", strName & " " & strSurname & " - Grade " & intGrade.ToString, input, "", "")
                    intERRCounter = intERRCounter + 1
                End If

                ' A blank or 0 PSNP value counts as not participating. btnLNSNP_Click sets PSNP to
                ' 1 for all current learners.
                If Val(strPSNP) = 0 Then
                    intNSNP = intNSNP + 1
                End If

                ' The low-enrolment row depends on the whole school's count, not on this learner.
                ' intIDC makes sure it is added only once. For example, 25 current learners give
                ' one "Learner Enrolment" row with Compare1 = 25.
                If intEnrollment < 30 Then
                    If intIDC = 0 Then
                        dt1.Rows.Add("Learner Enrolment", intEnrollment, input, "", "")
                        intIDC = intIDC + 1
                    End If
                End If

                ' In practice always true here, because btnProcess_Click only calls this method
                ' when the LOLT table is set.
                If MyVar.dsLolt.Tables.Count > 0 Then
                    If libr.CheckLolt(strFlanguage, intGrade) = False Then
                        dt1.Rows.Add("Wrong LOLT", strName & " " & strSurname & " - Grade " & intGrade.ToString, input, strTeachingLanguage, "")
                        intERRCounter = intERRCounter + 1
                    End If
                End If

                If MyVar.dsPopulation.Tables.Count > 0 Then
                    If libr.CheckPopulation(strRace) <> True Then
                        dt1.Rows.Add("Wrong Population Group", strName & " " & strSurname & " - Grade " & intGrade.ToString, input, strRace, "")
                        intERRCounter = intERRCounter + 1
                    End If
                End If

                ' Compares each allocated subject's Code with the reference LuritsCode for the
                ' learner's grade. It stops at the first mismatch, so a learner gets at most one
                ' allocation row, naming the first bad subject.
                For Each myRow As DataRow In row
                    If CheckCorrectSubjectAlloc(myRow("Code").ToString, intGrade) = False Then
                        dt1.Rows.Add("Wrong Subjects allocation", strName & " " & strSurname & " - Grade " & intGrade.ToString, input, myRow("Name").ToString, "")
                        intERRCounter = intERRCounter + 1
                        Exit For
                    End If
                Next myRow

                If libr.CheckSubjectsNumber(intGrade, errorRows) = False Then
                    dt1.Rows.Add("Not assigned to all subjects", strName & " " & strSurname & " - Grade " & intGrade.ToString, input, "Assigned to " & errorRows & " Subject(s)", "")
                    intERRCounter = intERRCounter + 1
                End If

                ' Column 13 is AssignClass. A missing class is reported but not counted as an
                ' error.
                If Convert.ToBoolean(ds1.Tables(0).Rows(intNugrade).Item(13)) = False Then
                    dt1.Rows.Add("Not assigned to Class", strName & " " & strSurname & " - Grade " & intGrade.ToString, input, "", "")
                End If

                ' The ID checks apply only when Citizenship is "SA Citizen". An exception in any
                ' of them skips the remaining ID checks for this learner and names the learner in
                ' a message box, while the loop goes on to the next learner.
                Try
                    If strNationality = "SA Citizen" Then
                        If libr.CheckSouthAfricanIDNumber(strID) = False Then
                            dt1.Rows.Add("Wrong ID Number", strName & " " & strSurname & " - Grade " & intGrade.ToString, input, strID, "")
                            intERRCounter = intERRCounter + 1
                        End If
                    End If
                    If strNationality = "SA Citizen" Then
                        If libr.CheckIDGender(strID, strGender) = False Then
                            dt1.Rows.Add("Gender VS ID Number", strName & " " & strSurname & " - Grade " & intGrade.ToString, input, strID, strGender)
                            intERRCounter = intERRCounter + 1
                        End If

                    End If
                    If strNationality = "SA Citizen" Then
                        If libr.CheckDoBIDNo(strID, strBirthCo) = False Then
                            dt1.Rows.Add("Date of Birth VS ID Number", strName & " " & strSurname & " - Grade " & intGrade.ToString, input, strID, strBirthCo)
                            intERRCounter = intERRCounter + 1
                        End If
                    End If
                Catch ex As Exception
                    MessageBox.Show("Check " & strSurname & " " & strName)
                End Try

                ' CheckGradeAge returns message text, or an empty string when grade and age agree.
                ' The returned text becomes the row description, and this finding is not counted.
                strWrongGradeagecheck = libr.CheckGradeAge(intGrade, intAge)
                If strWrongGradeagecheck <> "" Then
                    dt1.Rows.Add(strWrongGradeagecheck, strName & " " & strSurname & " - Grade " & intGrade.ToString, input, intAge & " yr(s) Old", "Grade " & intGrade.ToString)
                End If

                ' The stored reason for having no ID is passed along with the ID. This row is not
                ' counted.
                If strNationality = "SA Citizen" Then
                    If libr.CheckNoIDNumber(strID, strNoID) = False Then
                        dt1.Rows.Add("No ID Number", strName & " " & strSurname & " - Grade " & intGrade.ToString, input, "", "")
                    End If
                End If

                ' The registration date is checked by libr and the comparison date is shown in
                ' Compare2. The row is not counted.
                If libr.CheckWrongRegDate(strDate) = False Then
                    dt1.Rows.Add("Late Registration Date", strName & " " & strSurname & " - Grade " & intGrade.ToString, input, strDate, "2022/03/05")
                End If

                ' An immigrant passes this check with either a ForeignID value or a non-zero
                ' ReasonForNoForeignID code. Only when both are missing is a counted row added.
                If strNationality = "Immigrant" Then
                    If strPassportNoDate = "" And intPassportNo = 0 Then
                        dt1.Rows.Add("No Passport Number", strName & " " & strSurname & " - Grade " & intGrade.ToString, input, "", "")
                        intERRCounter = intERRCounter + 1
                    End If
                End If

            Next intNugrade

            ' Summary rows are added once, after all learners have been checked, using the totals
            ' gathered in the loop.
            If intNSNP > 0 Then
                dt1.Rows.Add("Learners not paticipating in NSNP", "NSNP", "Learners", intNSNP, "")
            End If

            If cumTRBoarder > 0 Then
                dt1.Rows.Add("Learners staying in Hostel", "Hostel Boarder", "Learners", cumTRBoarder, "")
            End If
            ' Compare1 holds the expected number and Compare2 the actual tally. For example, 40
            ' learners in grades 10 to 12 with 38 taking Life Orientation gives a row with 40 and
            ' 38.
            If intLIfeOrientaion <> intLNno Then
                dt1.Rows.Add("Compulsory subjects", "Life Orientation", "Learners", intLNno, intLIfeOrientaion)
            End If
            If intMathematicsSubject <> intLNno Then
                dt1.Rows.Add("Compulsory subjects", "Mathematics", "Learners", intLNno, intMathematicsSubject)
            End If
            If intLifeLanguageSubject <> intLNno Then
                dt1.Rows.Add("Compulsory subjects", "Home Language", "Learners", intLNno, intLifeLanguageSubject)
            End If
        End If

        Return intERRCounter

    End Function
    ''' <summary>
    ''' Adds one row with the number of current Grade 12 learners whose IDNo is an empty string
    ''' (Compare1) against all current Grade 12 learners (Compare2). A null IDNo does not match
    ''' IDNo='', so it is not counted as missing.
    ''' </summary>
    Public Sub VerifyGrade12ID()
        Dim strSQLSQ1, strSQLSQ12 As String
        Dim ds12, ds12NO As New DataSet

        ' Both are Count aggregates, so each always returns one row. The test at 522 therefore
        ' always passes.
        strSQLSQ1 = "SELECT Count(LearnerID) AS LearnerTotal FROM Learner_Info WHERE IDNo='' And Status = 'C' And Grade=12"
        strSQLSQ12 = "SELECT Count(LearnerID) AS LearnerTotal FROM Learner_Info WHERE Grade=12 And Status = 'C'"
        ds12 = libr.GetResult(strSourceDB, strSQLSQ1)
        ds12NO = libr.GetResult(strSourceDB, strSQLSQ12)

        If ds12NO.Tables(0).Rows.Count > 0 Then
            dt1.Rows.Add("Grade 12 Learners ID Doc", "Learners", "Learners", ds12.Tables(0).Rows(0).Item(0).ToString, ds12NO.Tables(0).Rows(0).Item(0).ToString)
        End If
    End Sub
    ''' <summary>
    ''' Reports how many current learners have an empty IDNo against intLearnerNo, and sets boolID
    ''' when that share exceeds 25 percent. For example, 30 of 100 learners gives 30 percent and
    ''' boolID True. VB's / operator returns a Double, so 0 of 0 gives NaN, which leaves boolID
    ''' False.
    ''' </summary>
    Public Sub VerifyLearnersWithNoID()
        Dim strSQLSQ As String
        Dim dsNoID As New DataSet

        strSQLSQ = "SELECT Count(LearnerID) AS LearnerTotal FROM Learner_Info WHERE IDNo='' And Status = 'C'"

        dsNoID = libr.GetResult(strSourceDB, strSQLSQ)
        If dsNoID.Tables(0).Rows.Count > 0 Then
            dt1.Rows.Add("Learners With No ID Number", "Learners", "Learners", dsNoID.Tables(0).Rows(0).Item(0).ToString, intLearnerNo)
            Dim cumBSTotal As Double = (Convert.ToInt32(dsNoID.Tables(0).Rows(0).Item(0)) / intLearnerNo) * 100
            If cumBSTotal > 25 Then
                boolID = True
            Else
                boolID = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' Lists each subject taken by fewer than five current learners, with its learner count. The
    ''' function name stays 0 as the return value, so these rows never block the certificate or
    ''' upload.
    ''' </summary>
    Public Function VerifySubjectAllocation() As Integer
        Dim strSQLSQ As String
        Dim dsS As New DataSet
        Dim intErrorCounter As Integer
        Dim intNugrade As Integer

        strSQLSQ = "SELECT LearnerSubjects.SubjectId, Subjects.Name, Count(LearnerSubjects.LearnerId) AS CountOfLearnerId FROM Learner_Info RIGHT JOIN (Subjects INNER JOIN LearnerSubjects ON Subjects.Id = LearnerSubjects.SubjectId) ON Learner_Info.ID = LearnerSubjects.LearnerId WHERE (((Learner_Info.Status)='C') AND ((Learner_Info.Grade)>-1)) GROUP BY LearnerSubjects.SubjectId, Subjects.Name HAVING (((Count(LearnerSubjects.LearnerId))<5))"
        dsS = libr.GetResult(strSourceDB, strSQLSQ)

        intErrorCounter = dsS.Tables(0).Rows.Count
        VerifySubjectAllocation = 0

        If intErrorCounter > 0 Then
            For intNugrade = 0 To intErrorCounter - 1
                dt1.Rows.Add("Subject allocation", dsS.Tables(0).Rows(intNugrade).Item(1).ToString, "Learners", dsS.Tables(0).Rows(intNugrade).Item(2).ToString & " Learner(s)", "")
            Next
        End If

        Return VerifySubjectAllocation

    End Function
    ''' <summary>
    ''' The LEFT JOIN combined with "QualificationID Is Null" keeps only current educators who have
    ''' no qualification row at all. Each such educator adds one counted row.
    ''' </summary>
    Public Function VerifyEducatorQualification() As Integer
        Dim strSqlQualify As String
        Dim dsN As New DataSet
        Dim intEnrollmentOX As Integer
        Dim strERRName, strSurname, strInput As String
        Dim intERRCounter As Integer
        Dim intNugrade As Integer

        strSqlQualify = "SELECT Educators.EdID, Educators.FName, Educators.SName, Educators.IDNumber, EducatorQualificationTypes.QualificationID FROM Educators LEFT JOIN EducatorQualificationTypes ON Educators.EdID = EducatorQualificationTypes.EducatorID WHERE EducatorQualificationTypes.QualificationID Is Null AND Educators.Status='C'"
        dsN = libr.GetResult(strSourceDB, strSqlQualify)
        intEnrollmentOX = dsN.Tables(0).Rows.Count
        strInput = "Educator"
        intERRCounter = 0

        If intEnrollmentOX > 0 Then
            For intNugrade = 0 To intEnrollmentOX - 1
                strERRName = dsN.Tables(0).Rows(intNugrade).Item(1).ToString
                strSurname = dsN.Tables(0).Rows(intNugrade).Item(2).ToString
                dt1.Rows.Add("No Qualification", strSurname & " " & strERRName, strInput, "", "")
                intERRCounter += 1
            Next
        End If

        Return intERRCounter

    End Function
    ''' <summary>
    ''' Checks each current educator and returns the number of counted errors, using the function
    ''' name as the accumulator that VB returns on exit. This year's teaching assignments are loaded
    ''' once and filtered per educator in memory.
    ''' </summary>
    Public Function VerifyEducators() As Integer

        Dim strSQLS, strNameE, strSurnameE, strIDE As String
        Dim strSourceCategory, strSQLLSQ, strSex, strBD As String
        Dim dsS As New DataSet
        Dim dsStaffSAs As New DataSet
        Dim intEnrollmentE, intEducatorID As Integer
        Dim intSubject As Integer
        Dim row As DataRow()
        Dim intNugrade As Integer

        Dim strNat As String
        Dim strICTStatus, strICTUsage As String
        Dim strPersalNo, strPersalTitle, strSACENo As String

        strSQLS = "SELECT EdID, FName, SName, Initials, BirthDate, IDNumber, Professional, PersalNumber, Race, Title, Gender, Status, Remuneration, DepCode, ICTSkill, ICTUsage, SACitizen FROM Educators WHERE Status='C'"
        dsS = libr.GetResult(strSourceDB, strSQLS)
        intEnrollmentE = dsS.Tables(0).Rows.Count
        VerifyEducators = 0

        If intEnrollmentE > 0 Then
            strSourceCategory = "Educator"
            ' DataYear is compared as a quoted string, so assignments are matched only when they
            ' are stored under the current calendar year's text.
            Dim dt As DateTime = DateTime.Now
            Dim y As String = CStr(dt.Year)
            strSQLLSQ = "SELECT EducatorSubjectsTaught.EducatorId, Educators.FName, Educators.SName, EducatorSubjectsTaught.SubjectId, EducatorSubjectsTaught.SubjectCode FROM Educators INNER JOIN EducatorSubjectsTaught ON Educators.EdID = EducatorSubjectsTaught.EducatorId WHERE(((EducatorSubjectsTaught.DataYear) = '" & y & "'))"
            dsStaffSAs = libr.GetResult(strSourceDB, strSQLLSQ)

            For intNugrade = 0 To intEnrollmentE - 1

                intEducatorID = Convert.ToInt32(dsS.Tables(0).Rows(intNugrade).Item(0))
                strNameE = dsS.Tables(0).Rows(intNugrade).Item(1).ToString.Trim.Replace("'", "`")
                strSurnameE = dsS.Tables(0).Rows(intNugrade).Item(2).ToString.Trim.Replace("'", "`")
                strSex = dsS.Tables(0).Rows(intNugrade).Item(10).ToString.Trim
                strIDE = dsS.Tables(0).Rows(intNugrade).Item(5).ToString.Trim
                strBD = dsS.Tables(0).Rows(intNugrade).Item(4).ToString.Trim
                strPersalNo = dsS.Tables(0).Rows(intNugrade).Item(7).ToString.Trim
                ' In the SELECT list, index 12 is Remuneration and index 13 is DepCode. These are
                ' the values read into strPersalTitle and strSACENo.
                strPersalTitle = dsS.Tables(0).Rows(intNugrade).Item(12).ToString.Trim.Replace("'", "`")
                strSACENo = dsS.Tables(0).Rows(intNugrade).Item(13).ToString.Trim
                strICTStatus = dsS.Tables(0).Rows(intNugrade).Item(14).ToString.Trim
                strICTUsage = dsS.Tables(0).Rows(intNugrade).Item(15).ToString.Trim
                ' SACitizen "1" gates the four ID checks below. Any other value skips them.
                strNat = dsS.Tables(0).Rows(intNugrade).Item(16).ToString.Trim

                row = dsStaffSAs.Tables(0).Select("EducatorId = " & intEducatorID)
                intSubject = row.Count

                If strICTStatus = "" Then
                    dt1.Rows.Add("No ICT Skill", strSurnameE & " " & strNameE, strSourceCategory, "", "")
                    VerifyEducators = VerifyEducators + 1
                End If

                If strICTUsage = "" Then
                    dt1.Rows.Add("No ICT Usage", strSurnameE & " " & strNameE, strSourceCategory, "", "")
                    VerifyEducators = VerifyEducators + 1
                End If

                ' An educator with no EducatorSubjectsTaught row for the current DataYear gets a
                ' counted "No Teaching Load" row.
                If intSubject < 1 Then
                    dt1.Rows.Add("No Teaching Load", strSurnameE & " " & strNameE, strSourceCategory, "", "")
                    VerifyEducators = VerifyEducators + 1
                End If

                If strNat = "1" Then
                    If libr.CheckSouthAfricanIDNumber(strIDE) = False Then
                        dt1.Rows.Add("Wrong ID Number", strSurnameE & " " & strNameE, strSourceCategory, strIDE, "")
                        VerifyEducators = VerifyEducators + 1
                    End If

                End If
                If strNat = "1" Then
                    If libr.CheckIDGender(strIDE, strSex) = False Then
                        dt1.Rows.Add("Gender VS ID Number", strSurnameE & " " & strNameE, strSourceCategory, strIDE, strSex)
                        VerifyEducators = VerifyEducators + 1
                    End If

                End If

                If strNat = "1" Then
                    If libr.CheckDoBIDNo(strIDE, strBD) = False Then
                        dt1.Rows.Add("Date of Birth VS ID Number", strSurnameE & " " & strNameE, strSourceCategory, strIDE, strBD)
                        VerifyEducators = VerifyEducators + 1
                    End If
                End If

                If strNat = "1" Then
                    ' An empty reason is passed, so the outcome rests on the ID value alone.
                    If libr.CheckNoIDNumber(strIDE, "") = False Then
                        dt1.Rows.Add("No ID Number", strSurnameE & " " & strNameE, strSourceCategory, strIDE, strBD)
                        VerifyEducators = VerifyEducators + 1
                    End If
                End If

                ' A PersalNumber is required, and its format checked, only when Remuneration reads
                ' exactly "Paid by State". Educators paid any other way skip both checks.
                If strPersalNo = "" And strPersalTitle = "Paid by State" Then
                    dt1.Rows.Add("No Persal Number", strSurnameE & " " & strNameE, strSourceCategory, "", "")
                    VerifyEducators = VerifyEducators + 1
                End If

                If strPersalNo <> "" And strPersalTitle = "Paid by State" Then
                    If libr.CheckWrongPersal(strPersalNo) = False Then
                        dt1.Rows.Add("Wrong Persal Number", strSurnameE & " " & strNameE, strSourceCategory, strPersalNo, "")
                        VerifyEducators = VerifyEducators + 1
                    End If
                End If

                If strSACENo = "" Then
                    dt1.Rows.Add("No SACE Number", strSurnameE & " " & strNameE, strSourceCategory, "", "")
                    VerifyEducators = VerifyEducators + 1
                End If

            Next

        End If

    End Function
    ''' <summary>
    ''' Adds the five string columns that every dt1.Rows.Add call fills in order. It runs once, from
    ''' Load; a second call would fail, because a DataTable rejects a duplicate column name.
    ''' </summary>
    Public Sub CreateDataGrid()
        Dim column As DataColumn = New DataColumn("E_Desc")
        dt1.Columns.Add(column)
        column = New DataColumn("Location")
        dt1.Columns.Add(column)
        column = New DataColumn("Group")
        dt1.Columns.Add(column)
        column = New DataColumn("Compare1")
        dt1.Columns.Add(column)
        column = New DataColumn("Compare2")
        dt1.Columns.Add(column)
    End Sub
    ''' <summary>
    ''' Validates a chosen database path and shows the path in txtSourceDB only on success. Callers
    ''' ignore the returned Boolean, so an empty txtSourceDB is how a failed check shows.
    ''' MyVar.dsLolt is cleared first, so a newly chosen database needs LOLT set again before
    ''' Process.
    ''' </summary>
    Public Function CheckDatabase(ByVal strSourceDB As String) As Boolean
        MyVar.dsLolt.Tables.Clear()
        ' String.Contains is case-sensitive, so a path ending ".MDB" is rejected.
        If strSourceDB.Contains(".mdb") Then
            If CheckPatch() = True Then
                If CheckSAMSDB(strSourceDB) = True Then
                    txtSourceDB.Text = strSourceDB
                Else
                    MessageBox.Show("Selected DB is not SAMS database!")
                    Return False
                End If
            Else
                MessageBox.Show("Please ensure that your database is patched with 13.3.3 Version or above!")
                Return False
            End If
        Else
            MessageBox.Show("Please select an MDB file")
            Return False
        End If
        Return True
    End Function
    ''' <summary>
    ''' Returns True unconditionally, so the patch-version message in CheckDatabase is never shown.
    ''' </summary>
    Public Function CheckPatch() As Boolean

        Return True

    End Function
    ''' <summary>
    ''' Treats the file as the expected school database when a join across Learner_Info, Subjects
    ''' and LearnerSubjects runs without raising an exception. The rows returned are not inspected.
    ''' </summary>
    Public Function CheckSAMSDB(ByVal strDB As String) As Boolean
        Dim ds As New DataSet
        Dim strSQL As String
        Dim bool As Boolean
        Try
            strSQL = "SELECT Learner_Info.ID, Learner_Info.SName, Learner_Info.FName, Learner_Info.BirthDate, Subjects.Name, Subjects.Code FROM Learner_Info RIGHT JOIN (Subjects RIGHT JOIN LearnerSubjects ON Subjects.Id = LearnerSubjects.SubjectId) ON Learner_Info.ID = LearnerSubjects.LearnerId"
            ds = libr.GetResult(strDB, strSQL)
            bool = True
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            bool = False
        End Try
        Return bool
    End Function
    ''' <summary>
    ''' In maximized view the grid and buttons are placed relative to the current form size, for
    ''' example a 1200-wide form puts btnBack at x = 1045. In normal view they go back to fixed
    ''' coordinates.
    ''' </summary>
    Public Sub PanelPosition()
        Dim wth, hgt As Integer
        If chbViewMax.Checked = True Then
            Me.WindowState = FormWindowState.Maximized
            wth = Me.Size.Width
            hgt = Me.Size.Height

            dgvErrors.Width = wth - 50
            dgvErrors.Height = hgt - 250
            btnExport.Location = New Point(12, hgt - 150)
            btnExportPDF.Location = New Point(212, hgt - 150)
            btnAssCert.Location = New Point(412, hgt - 150)
            btnUploadDB.Location = New Point(612, hgt - 150)
            btnBack.Location = New Point(wth - 155, hgt - 150)
        Else
            Me.WindowState = FormWindowState.Normal
            dgvErrors.Width = 904
            dgvErrors.Height = 229
            btnExport.Location = New Point(8, 327)
            btnExportPDF.Location = New Point(158, 327)
            btnAssCert.Location = New Point(309, 327)
            btnUploadDB.Location = New Point(459, 327)
            btnBack.Location = New Point(609, 327)
        End If


    End Sub

    ''' <summary>
    ''' A resize changes the layout only while maximized view is checked; in normal view the fixed
    ''' layout stays.
    ''' </summary>
    Private Sub ASSDataVerify_SizeChanged(sender As Object, e As EventArgs) Handles MyBase.SizeChanged
        If chbViewMax.Checked Then PanelPosition()
    End Sub

    Private Sub chbViewMax_CheckedChanged(sender As Object, e As EventArgs) Handles chbViewMax.CheckedChanged
        PanelPosition()
    End Sub

    ''' <summary>
    ''' Shows the GainAndLoss dialog when learners changed by more than 20 or educators by more than
    ''' 2 between the reference year and now, in either direction. For example, 500 learners last
    ''' year against 470 now is a change of 30, so the dialog opens. The counts come from
    ''' LoadEnrolmentNo, which must run first.
    ''' </summary>
    Public Sub LearnerAndEducatorLossGain()
        Dim boolShowLoss As Boolean = False
        Dim lossGain As GainAndLoss

        If intLearnerNoCY - intLearnerNoPY > 20 Then
            boolShowLoss = True
        ElseIf intLearnerNoPY - intLearnerNoCY > 20 Then
            boolShowLoss = True

        ElseIf intEducatorNoCY - intEducatorNoPY > 2 Then
            boolShowLoss = True

        ElseIf intEducatorNoPY - intEducatorNoCY > 2 Then
            boolShowLoss = True
        End If

        If boolShowLoss = True Then
            lossGain = New GainAndLoss
            lossGain.ShowDialog()
        End If

    End Sub

    ''' <summary>
    ''' Copies the grid into a new, visible Excel workbook: header texts go in row 1 and grid rows
    ''' from row 2. The loop bounds are Int16, so a grid of more than 32,767 rows overflows, and the
    ''' exception is shown by the Catch.
    ''' </summary>
    Public Sub ExportToExcel()
        Cursor.Current = Cursors.WaitCursor
        Dim objApp As Excel.Application = New Excel.Application

        Try
            Dim objBook As Excel.Workbook
            Dim objSheet As Excel.Worksheet

            objBook = objApp.Workbooks.Add
            objSheet = objBook.Worksheets.Item(1)
            objApp.Visible = True

            Dim rowCount As Int16 = dgvErrors.RowCount - 1
            Dim colCount As Int16 = dgvErrors.Columns.Count - 1

            With objSheet
                .Cells.Select()
                .Cells.Delete()
                Dim j As Short
                For j = 0 To colCount
                    .Cells(1, j + 1).Value = dgvErrors.Columns(j).HeaderText
                Next
                Dim nRow As Short
                Dim nColumn As Short
                For nRow = 0 To rowCount
                    For nColumn = 0 To colCount
                        .Cells(nRow + 2, nColumn + 1).value = dgvErrors.Rows(nRow).Cells(nColumn).Value
                    Next
                Next
                .Rows("1:1").Font.FontStyle = "Bold"
                .Rows("1:1").Font.Size = 10
                .Cells.Columns.AutoFit()
                .Cells.Select()
                .Cells.EntireColumn.AutoFit()
                .Cells(1, 1).Select()
            End With
        Catch ex As Exception
            MsgBox("Export Excel Error " & ex.Message)
        Finally
            Cursor.Current = Cursors.Default
            ' Only the .NET reference is dropped. Excel stays open with the workbook, since it was
            ' made visible.
            objApp = Nothing
        End Try

    End Sub

    ''' <summary>
    ''' The dialog result is not checked, so whatever FileName holds after the dialog closes is
    ''' stored and validated.
    ''' </summary>
    Private Sub btnBrowseSDir_Click(sender As Object, e As EventArgs) Handles btnBrowseSDir.Click
        OpenFileDialog1.ShowDialog()
        strSourceDB = OpenFileDialog1.FileName
        MyVar.strDBPath = strSourceDB
        txtSourceDB.Text = ""
        CheckDatabase(strSourceDB)
    End Sub
    ''' <summary>
    ''' Loads the reference subject list that CheckCorrectSubjectAlloc filters by LuritsCode and
    ''' SubjectGrade. If the query fails, a message is shown and dsSubjects keeps its previous
    ''' contents.
    ''' </summary>
    Public Sub GetSubjects()
        Dim strSQL As String
        Dim intEnrollment As Integer
        Try
            strSQL = "SELECT Id, Name, Code, Group, Phase, LuritsCode, SubjectGrade FROM Subjects"
            dsSubjects = libr.GetResult("CheckToolDataSet.mdb", strSQL)
            intEnrollment = dsSubjects.Tables(0).Rows.Count
        Catch ex As Exception
            If ex.Message.ToString().Contains("Could not find file") Then
                MessageBox.Show("Please make sure that CheckToolDataSet.mdb is available at C:\Program Files\SAMSCheckToolTORBETIX folder")
            Else
                MessageBox.Show(ex.Message)
            End If

        End Try


    End Sub
    ''' <summary>
    ''' Loads the reference teaching-language list into dsLanguages, with the same error handling as
    ''' GetSubjects.
    ''' </summary>
    Public Sub GetLanguages()
        Dim strSQL As String
        Dim intEnrollment As Integer
        Try
            strSQL = "SELECT Id, Name FROM TeachingLanguages"
            dsLanguages = libr.GetResult("CheckToolDataSet.mdb", strSQL)
            intEnrollment = dsLanguages.Tables(0).Rows.Count
        Catch ex As Exception
            If ex.Message.ToString().Contains("Could not find file") Then
                MessageBox.Show("Please make sure that CheckToolDataSet.mdb is available at C:\Program Files\SAMSCheckToolTORBETIX folder")
            Else
                MessageBox.Show(ex.Message)
            End If

        End Try
    End Sub
    ''' <summary>
    ''' Lists every learner record whose ID occurs more than once, in any status. Each record of a
    ''' duplicated group is listed and counted, so two records sharing an ID add two rows and 2 to
    ''' the result.
    ''' </summary>
    Public Function GetDuplicatingLearner() As Integer
        Dim dsNI As DataSet
        Dim intEnrollment, intDuplicating As Integer
        Dim strGrade, strName, strSurname As String

        dsNI = New DataSet
        Dim strSQLG As String
        GetDuplicatingLearner = 0

        Try
            strSQLG = "SELECT Learner_Info.ID, Learner_Info.AccessionNo, Learner_Info.SName, Learner_Info.FName, Grade FROM(Learner_Info) WHERE (((Learner_Info.ID) In (SELECT [ID] FROM [Learner_Info] As Tmp GROUP BY [ID] HAVING Count(*)>1 ))) ORDER BY Learner_Info.ID"
            dsNI = libr.GetResult(strSourceDB, strSQLG)
            intEnrollment = dsNI.Tables(0).Rows.Count

            If intEnrollment > 0 Then

                For intDuplicating = 0 To intEnrollment - 1

                    strName = dsNI.Tables(0).Rows(intDuplicating).Item(3).ToString
                    strSurname = dsNI.Tables(0).Rows(intDuplicating).Item(2).ToString
                    ' CInt before CStr shows the grade as a whole number, for example "10" instead
                    ' of "10.0" when the column is not an integer type.
                    strGrade = CStr(CInt(dsNI.Tables(0).Rows(intDuplicating).Item(4)))

                    dt1.Rows.Add("Duplicating Learner", strSurname & " " & strName & " - Grade " & strGrade.ToString, "Learner", "", "")
                    GetDuplicatingLearner = GetDuplicatingLearner + 1

                Next


            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Function
    ''' <summary>
    ''' Lists learner records whose non-empty IDNo is shared with other records, ordered by IDNo so
    ''' that duplicates appear next to each other. Each listed record adds 1, so three learners
    ''' sharing an ID add three rows and 3 to the count. The ID is shown in both compare columns.
    ''' </summary>
    Public Function GetDuplicatingLearnerIDNO() As Integer
        Dim dsNI As DataSet
        Dim intEnrollment, intDuplicating As Integer
        Dim strGrade, strName, strSurname, strIDNO As String

        GetDuplicatingLearnerIDNO = 0
        dsNI = New DataSet
        Dim strSQLG As String

        Try
            strSQLG = "SELECT Learner_Info.ID, Learner_Info.AccessionNo, Learner_Info.SName, Learner_Info.FName, Grade, IDNO FROM(Learner_Info) WHERE (((Learner_Info.IDNo) In (SELECT [IDNo] FROM [Learner_Info] As Tmp GROUP BY [IDNo] HAVING Count(IDNO)>1 And IDNo<>'' And Learner_Info.Status = 'C' ))) ORDER BY Learner_Info.IDNo"
            dsNI = libr.GetResult(strSourceDB, strSQLG)
            intEnrollment = dsNI.Tables(0).Rows.Count

            If intEnrollment > 0 Then

                For intDuplicating = 0 To intEnrollment - 1

                    strName = dsNI.Tables(0).Rows(intDuplicating).Item(3).ToString
                    strSurname = dsNI.Tables(0).Rows(intDuplicating).Item(2).ToString
                    strGrade = CStr(CInt(dsNI.Tables(0).Rows(intDuplicating).Item(4)))
                    strIDNO = dsNI.Tables(0).Rows(intDuplicating).Item("IDNO").ToString

                    dt1.Rows.Add("Duplicating Learner IDNo", strSurname & " " & strName & " - Grade " & strGrade.ToString, "Learner", strIDNO, strIDNO)
                    GetDuplicatingLearnerIDNO = GetDuplicatingLearnerIDNO + 1

                Next


            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Function
    ''' <summary>
    ''' Returns True when the reference subjects include a row with this code for this grade. For
    ''' example, code "X" in Grade 10 needs a row with LuritsCode 'X' and SubjectGrade 10. A null
    ''' code is treated as empty, and single quotes are doubled so the DataTable.Select literal
    ''' stays intact.
    ''' </summary>
    Public Function CheckCorrectSubjectAlloc(ByVal strSubCode As String, ByVal intGrade As Integer) As Boolean
        Dim row As DataRow()
        Dim intErrorC As Integer

        row = dsSubjects.Tables(0).Select("LuritsCode = '" & If(strSubCode, "").Replace("'", "''") & "' and SubjectGrade = " & intGrade)
        intErrorC = row.Count

        If intErrorC > 0 Then
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' The LOLT table is cleared before the dialog opens. The button colours then point the user to
    ''' the population step next.
    ''' </summary>
    Private Sub btnLoltSet_Click(sender As Object, e As EventArgs) Handles btnLoltSet.Click
        MyVar.dsLolt.Tables.Clear()
        Dim LoltSet As New LOLT
        LoltSet.ShowDialog()
        btnPopulation.BackColor = Color.Yellow
        btnLoltSet.BackColor = Color.DarkGray
        btnProcess.BackColor = Color.DarkGray
    End Sub

    Private Sub btnBack_Click(sender As Object, e As EventArgs) Handles btnBack.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Clears the population table before its dialog opens, then marks Process as the next step.
    ''' </summary>
    Private Sub btnPopulation_Click(sender As Object, e As EventArgs) Handles btnPopulation.Click
        MyVar.dsPopulation.Tables.Clear()
        Dim Popl As New Population
        Popl.ShowDialog()
        btnPopulation.BackColor = Color.DarkGray
        btnLoltSet.BackColor = Color.DarkGray
        btnProcess.BackColor = Color.Yellow
    End Sub

    Private Sub btnEnforceLOLT_Click(sender As Object, e As EventArgs) Handles btnEnforceLOLT.Click
        Dim EnfLOLT As New EnforceLOLT
        EnfLOLT.ShowDialog()
    End Sub

    ''' <summary>
    ''' After the user confirms, sets PSNP to 1 for all current learners. This removes the
    ''' non-participation summary row from the next Process run. The success message appears only
    ''' when at least one row was updated.
    ''' </summary>
    Private Sub btnLNSNP_Click(sender As Object, e As EventArgs) Handles btnLNSNP.Click
        Dim result As DialogResult
        Dim intUpdate As Integer
        Dim strSQU As String

        result = MessageBox.Show("Are you sure all learners are paticipating on NSPN? if you are sure Press Yes, otherwise press No", "NSNP Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly, False)

        If result = Windows.Forms.DialogResult.Yes Then
            strSQU = "UPDATE Learner_Info SET PSNP = 1 WHERE Status='C'"
            intUpdate = libr.Updater(MyVar.strDBPath, strSQU)
            If intUpdate > 0 Then
                MessageBox.Show("NSNP Updated Successfully!")
            End If

        End If

    End Sub

    Private Sub btnExport_Click(sender As Object, e As EventArgs) Handles btnExport.Click
        ExportToExcel()
    End Sub

    ''' <summary>
    ''' An empty FileName means no name was chosen, so no PDF is written.
    ''' </summary>
    Private Sub btnExportPDF_Click(sender As Object, e As EventArgs) Handles btnExportPDF.Click
        SaveFileDialog1.ShowDialog()

        If SaveFileDialog1.FileName = "" Then
            MsgBox("Enter Filename to create PDF")
            Return
        End If

        ExportDataToPDFTable()
        MsgBox("PDF Created Successfully")
    End Sub

    ''' <summary>
    ''' Builds an all-string copy of the grid, naming its columns after the grid's header texts and
    ''' copying each cell's text row by row.
    ''' </summary>
    Private Function GetDataTable() As DataTable

        'Define the Datatable and its columns
        Dim missingDataTable As DataTable = New DataTable("MyDataTable")

        'Create one columns from your data set to your datatble
        Dim col1 As DataColumn = New DataColumn(dgvErrors.Columns(0).HeaderText.ToString(), GetType(System.String))
        missingDataTable.Columns.Add(col1)
        Dim col2 As DataColumn = New DataColumn(dgvErrors.Columns(1).HeaderText.ToString(), GetType(System.String))
        missingDataTable.Columns.Add(col2)
        Dim col3 As DataColumn = New DataColumn(dgvErrors.Columns(2).HeaderText.ToString(), GetType(System.String))
        missingDataTable.Columns.Add(col3)
        Dim col4 As DataColumn = New DataColumn(dgvErrors.Columns(3).HeaderText.ToString(), GetType(System.String))
        missingDataTable.Columns.Add(col4)
        Dim col5 As DataColumn = New DataColumn(dgvErrors.Columns(4).HeaderText.ToString(), GetType(System.String))
        missingDataTable.Columns.Add(col5)

        For nRow As Integer = 0 To (dgvErrors.Rows.Count - 1)
            Dim row1 As DataRow = missingDataTable.NewRow()

            'Use the columns to add the data to rows
            row1.Item(dgvErrors.Columns(0).HeaderText.ToString()) = dgvErrors.Rows(nRow).Cells(0).Value.ToString()
            row1.Item(dgvErrors.Columns(1).HeaderText.ToString()) = dgvErrors.Rows(nRow).Cells(1).Value.ToString()
            row1.Item(dgvErrors.Columns(2).HeaderText.ToString()) = dgvErrors.Rows(nRow).Cells(2).Value.ToString()
            row1.Item(dgvErrors.Columns(3).HeaderText.ToString()) = dgvErrors.Rows(nRow).Cells(3).Value.ToString()
            row1.Item(dgvErrors.Columns(4).HeaderText.ToString()) = dgvErrors.Rows(nRow).Cells(4).Value.ToString()

            ' Add the row to your DataTable
            missingDataTable.Rows.Add(row1)
        Next

        missingDataTable.AcceptChanges()

        Return missingDataTable

    End Function

    ''' <summary>
    ''' Writes dt1, not the grid, to "&lt;chosen name&gt;.pdf": a red title line, then a five-column
    ''' table whose widths are split 3:3:1:2:1 across 490 points. Header cells are centred
    ''' (alignment 1) and data cells left-aligned (0).
    ''' </summary>
    Private Sub ExportDataToPDFTable()
        Dim styletext As Paragraph = New Paragraph()

        Dim pdfDoc As Document = New Document(PageSize.A4, 40, 40, 40, 10)
        Dim PDFTable As PdfPTable
        Dim PDFCell As PdfPCell
        Dim dt As DataTable
        Dim pdfFontName As iTextSharp.text.Font
        Dim pdfFontRed As iTextSharp.text.Font
        Dim pdfFontbtn As iTextSharp.text.Font
        Dim pdfFontKWV As iTextSharp.text.Font

        Dim writer As PdfWriter = PdfWriter.GetInstance(pdfDoc, New FileStream(SaveFileDialog1.FileName + ".pdf", FileMode.Create))
        Dim CurrentRow As Integer
        Dim CurrentCount As Integer

        pdfDoc.Open()

        pdfFontRed = New iTextSharp.text.Font(iTextSharp.text.Font.TIMES_ROMAN, 12, iTextSharp.text.Font.BOLDITALIC, BaseColor.RED)
        pdfFontName = New iTextSharp.text.Font(iTextSharp.text.Font.TIMES_ROMAN, 12, iTextSharp.text.Font.BOLD, BaseColor.BLACK)
        pdfFontbtn = New iTextSharp.text.Font(iTextSharp.text.Font.TIMES_ROMAN, 7, iTextSharp.text.Font.NORMAL, BaseColor.BLACK)
        pdfFontKWV = New iTextSharp.text.Font(iTextSharp.text.Font.ZAPFDINGBATS, 12, iTextSharp.text.Font.BOLDITALIC, BaseColor.RED)

        Dim phraseTitle As Phrase = New Phrase()
        ' VB does not treat \n as an escape, so those two characters appear literally in the
        ' title.
        phraseTitle = New Phrase(New Chunk("SAMS Check Tool Report\n : " + MyVar.strSchoolName + " : Emis No: " + MyVar.strEmisCode, pdfFontRed))
        pdfDoc.Add(phraseTitle)

        PDFTable = New PdfPTable(5)
        PDFTable.TotalWidth = 490.0F
        PDFTable.LockedWidth = True

        Dim columnWidths As Single() = New Single(5 - 1) {}
        columnWidths(0) = 3.0F
        columnWidths(1) = 3.0F
        columnWidths(2) = 1.0F
        columnWidths(3) = 2.0F
        columnWidths(4) = 1.0F

        PDFTable.SetWidths(columnWidths)
        PDFTable.HorizontalAlignment = 1
        PDFTable.SpacingBefore = 2.0F
        PDFCell = Nothing
        PDFCell = New PdfPCell(New Phrase(New Chunk("Erro Description", pdfFontbtn)))
        PDFCell.HorizontalAlignment = 1

        PDFTable.AddCell(PDFCell)
        PDFCell = New PdfPCell(New Phrase(New Chunk("Location", pdfFontbtn)))
        PDFCell.HorizontalAlignment = 1
        PDFTable.AddCell(PDFCell)
        PDFCell = New PdfPCell(New Phrase(New Chunk("Group", pdfFontbtn)))
        PDFCell.HorizontalAlignment = 1
        PDFTable.AddCell(PDFCell)
        PDFCell = New PdfPCell(New Phrase(New Chunk("Compare 1", pdfFontbtn)))
        PDFCell.HorizontalAlignment = 1
        PDFTable.AddCell(PDFCell)
        PDFCell = New PdfPCell(New Phrase(New Chunk("Compare 2", pdfFontbtn)))
        PDFCell.HorizontalAlignment = 1
        PDFTable.AddCell(PDFCell)

        dt = Me.dt1
        If dt IsNot Nothing Then

            ' Cells are added row by row, one per column. Because the table has exactly five
            ' columns, each dt1 row fills one table row.
            For CurrentRow = 0 To dt.Rows.Count - 1
                For CurrentCount = 0 To dt.Columns.Count - 1
                    PDFCell = New PdfPCell(New Phrase(dt.Rows(CurrentRow).Item(CurrentCount).ToString, pdfFontbtn))
                    PDFCell.HorizontalAlignment = 0
                    PDFTable.AddCell(PDFCell)
                Next
            Next
            pdfDoc.Add(PDFTable)
        End If

        Dim phraseThanks As Phrase = New Phrase()
        phraseThanks = New Phrase(New Chunk(":@#$", pdfFontKWV))
        pdfDoc.Add(phraseThanks)

        pdfDoc.Close()
    End Sub

    ''' <summary>
    ''' Builds the five tables the certificate report reads from MyVar (school details, staff,
    ''' enrolment by grade and gender, ID and approval counts, and learners per teaching language)
    ''' and then opens PrintCertificate. Several queries return placeholder columns that are filled
    ''' in afterwards from other queries.
    ''' </summary>
    Private Sub btnAssCert_Click(sender As Object, e As EventArgs) Handles btnAssCert.Click
        Dim strSQLCert As String
        Dim intIDC As Integer
        Dim strSQLEnrol As String
        Dim ds6 As New DataSet
        Dim dsPersalC, dsEmp As New DataSet

        Dim dsSchoolD, dsLOLT, dsEnrollment, dsEnrollE, dsLuritsD, dsLurits As New DataSet

        Dim tb As DataRow
        Dim dse1 As New DataSet

        Dim rows As DataRow()
        Dim rowsP As DataRow()
        Dim intR As Integer
        Dim datatype1 As System.Type
        Dim intOthers As Integer
        Dim pCertificate As PrintCertificate
        Dim intLearnerNos As Integer
        Dim intLURITIDNo As Integer
        Dim intMonth As Integer

        strSQLCert = "SELECT '' As Patch, SchoolName, District, Region, Circuit, EmisCode, EMail, TelCode1 & ' ' &  Telephone1 & ' : ' & TelCode2 & ' ' &  Telephone2 AS Telelphone3, '' As LearnerNo, '' As Barcode FROM General_Info"
        Dim strLNEN, strEnroll, strPatchSQL As String



        ' Ordered by start time descending, so row 0 holds the most recently applied patch.
        strPatchSQL = "Select  [Patch_Ver] AS Patch from __Patches Order by [Patch_DateTimeStart] desc"
        strLNEN = "Select Count(ID) From Learner_Info Where Status = 'C'"
        ' '2' and '1' are placeholders for Staff and Others. They stay in place when there are no
        ' matching staff rows to replace them.
        strEnroll = "SELECT Count(edID) AS Educators, '2' As Staff, '1' As Others FROM Educators WHERE [status]='C'"
        Dim strSQLC As String
        strSQLC = "SELECT StaffMembers.PersonnelCategory, Count(StaffMembers.StaffID) AS CountOfStaffID FROM(StaffMembers) GROUP BY StaffMembers.PersonnelCategory, StaffMembers.Status HAVING [Status]='C'"
        dsPersalC = libr.GetResult(MyVar.strDBPath, strPatchSQL)
        dsSchoolD = libr.GetResultDT(MyVar.strDBPath, "SchoolDetails", strSQLCert)

        dsEnrollE = libr.GetResult(MyVar.strDBPath, strLNEN)

        dsSchoolD.Tables("SchoolDetails").Rows(0).Item("Patch") = dsPersalC.Tables(0).Rows(0).Item("Patch")
        dsSchoolD.Tables("SchoolDetails").Rows(0).Item("LearnerNo") = dsEnrollE.Tables(0).Rows(0).Item(0)
        ' Concatenates the EMIS code with today's short date to form the Barcode text.
        dsSchoolD.Tables("SchoolDetails").Rows(0).Item("Barcode") = (dsSchoolD.Tables(0).Rows(0).Item("EmisCode") + Convert.ToDateTime(Date.Now.ToString()).ToShortDateString())

        intLearnerNos = Convert.ToInt32(dsEnrollE.Tables(0).Rows(0).Item(0))

        dsEmp = libr.GetResultDT(MyVar.strDBPath, "Employees", strEnroll)
        dsPersalC = libr.GetResult(MyVar.strDBPath, strSQLC)

        rows = dsPersalC.Tables(0).Select("PersonnelCategory = 'Admin Staff'")

        ' The query groups by category and status and keeps only status 'C', so this yields at
        ' most one row. Staff becomes the current admin staff count.
        For Each dr As DataRow In rows
            dsEmp.Tables("Employees").Rows(0).Item("Staff") = dr.Item("CountOfStaffID").ToString
        Next

        rowsP = dsPersalC.Tables(0).Select("PersonnelCategory <> 'Admin Staff'")

        intOthers = 0
        ' Others becomes the sum over all non-admin categories. For example, categories of 3 and 4
        ' give 7.
        For Each drP As DataRow In rowsP
            intOthers += Convert.ToInt16(drP.Item("CountOfStaffID"))
            dsEmp.Tables("Employees").Rows(0).Item("Others") = intOthers
        Next


        '************************* Fill SchoolDetail Table Ends Here ********************
        '************************* Fill Enrolment Table op SQL DB Starts Here ********************

        Dim strNen As String
        ' Crosstab with one row per gender and one column per grade value present. Column 0 holds
        ' the gender, and the grade columns are named by grade number, with Grade R as 0.
        strEnroll = "TRANSFORM Count(Learner_Info.[ID]) AS CountOfID Select Learner_Info.[Gender] FROM(Learner_Info) WHERE [Status] = 'C' And Grade >= 0 GROUP BY Learner_Info.[Gender] PIVOT Learner_Info.[Grade]"

        dse1 = New DataSet
        dse1 = libr.GetResultDT(MyVar.strDBPath, "Enrol", strEnroll)

        intR = dse1.Tables(0).Rows.Count
        intOthers = dse1.Tables(0).Columns.Count

        strNen = "Select top 1 0 As GRRMale ,0 As GRRFemale ,0 As GR1Male ,0 As GR1Female ,0 As GR2Male ,0 As GR2Female ,0 As GR3Male ,0 As GR3Female ,0 As GR4Male ,0 As GR4Female ,0 As GR5Male , 0 As GR5Female ,0 As GR6Male ,0 As GR6Female ,0 As GR7Male ,0 As GR7Female ,0 As GR8Male ,0 As GR8Female ,0 As GR9Male ,0 As GR9Female ,0 As GR10Male ,0 As GR10Female ,0 As GR11Male ,0 As GR11Female ,0 As GR12Male ,0 As GR12Female, 0 As TotGRR, 0 As TotGR1, 0 As TotGR2, 0 As TotGR3, 0 As TotGR4, 0 As TotGR5, 0 As TotGR6, 0 As TotGR7, 0 As TotGR8, 0 As TotGR9, 0 As TotGR10, 0 As TotGR11, 0 As TotGR12 from Learner_Info"

        ds6 = New DataSet
        ds6 = libr.GetResultDT(MyVar.strDBPath, "Enorlment", strNen)

        ' tb becomes a totals row. With two gender rows it holds their sum per grade column. Null
        ' cells are replaced by 0 in place, so the later copies write 0 instead of null.
        tb = dse1.Tables("Enrol").NewRow()
        Dim cumam As Integer = 0
        Dim cumafm As Integer = 0
        If dse1.Tables("Enrol").Rows.Count > 1 Then
            For intGradeC As Integer = 1 To (intOthers - 1)
                datatype1 = dse1.Tables("Enrol").Rows(0).Item(intGradeC).GetType()
                If datatype1.ToString() = "System.DBNull" Then
                    dse1.Tables("Enrol").Rows(0).Item(intGradeC) = 0
                    cumam = 0
                Else
                    cumam = CInt(dse1.Tables("Enrol").Rows(0).Item(intGradeC))
                End If

                datatype1 = dse1.Tables("Enrol").Rows(1).Item(intGradeC).GetType()
                If datatype1.ToString() = "System.DBNull" Then
                    dse1.Tables("Enrol").Rows(1).Item(intGradeC) = 0
                    cumafm = 0
                Else
                    cumafm = CInt(dse1.Tables("Enrol").Rows(1).Item(intGradeC))
                End If

                tb.Item(intGradeC) = cumam + cumafm
            Next
        ElseIf dse1.Tables("Enrol").Rows.Count = 1 Then
            For intGradeC As Integer = 1 To (intOthers - 1)
                datatype1 = dse1.Tables("Enrol").Rows(0).Item(intGradeC).GetType()
                If datatype1.ToString() = "System.DBNull" Then
                    dse1.Tables("Enrol").Rows(0).Item(intGradeC) = 0
                    cumam = 0
                Else
                    cumam = CInt(dse1.Tables("Enrol").Rows(0).Item(intGradeC))
                End If
                tb.Item(intGradeC) = cumam
            Next
        End If

        ' After this, the totals row is at index 2 when both genders exist and at index 1 when
        ' only one does.
        dse1.Tables("Enrol").Rows.Add(tb)

        ' Grade totals go to ds6 column grade + 26: Grade R (0) lands in TotGRR at 26, and Grade
        ' 12 lands in TotGR12 at 38.
        For intGrad As Integer = 1 To intOthers - 1

            Dim intGrade As Int16 = Convert.ToInt16(dse1.Tables("Enrol").Columns(intGrad).ColumnName)

            intGrade = intGrade + 26

            If dse1.Tables("Enrol").Rows.Count > 2 Then
                ds6.Tables("Enorlment").Rows(0).Item(intGrade) = dse1.Tables("Enrol").Rows(2).Item(intGrad)
            Else
                ds6.Tables("Enorlment").Rows(0).Item(intGrade) = dse1.Tables("Enrol").Rows(1).Item(intGrad)
            End If
        Next

        For intM As Integer = 0 To 1

            For intGrad As Integer = 1 To intOthers - 1
                Dim intGrade As Int16 = Convert.ToInt16(dse1.Tables("Enrol").Columns(intGrad).ColumnName)
                ' The crosstab's rows come sorted by Gender (Female, then Male); a grade's Female column follows its Male one.
                If dse1.Tables("Enrol").Rows.Count > 2 Then
                    ' With both genders, pass 0 reads the Female row and writes to grade*2+1, and
                    ' pass 1 reads the Male row and writes to grade*2. For example, Grade 5 female
                    ' goes to 11 (GR5Female) and male to 10 (GR5Male).
                    intGrade = (intGrade * 2) + 1 - intM
                Else
                    ' With only one gender row, the gender name picks the column. The second pass
                    ' then reads the totals row, which equals that gender's count, so the same
                    ' value is written again.
                    If dse1.Tables("Enrol").Rows(0).Item(0).ToString = "Male" Then
                        intGrade = (intGrade * 2) + 0
                    Else
                        intGrade = (intGrade * 2) + 1
                    End If
                End If
                ds6.Tables("Enorlment").Rows(0).Item(intGrade) = dse1.Tables("Enrol").Rows(intM).Item(intGrad)

            Next
        Next

        'Learners Promotions
        Dim intYear As Integer = Year(Now)
        Dim strPromo As String
        Dim dsPromo As DataSet

        ' "Monthly" maps to term 0, and "Term 3" maps to 3. Any other text fails Convert.ToInt32.
        If cmbTerm.Text = "Monthly" Then
            intMonth = 0
        Else
            intMonth = Convert.ToInt32(cmbTerm.Text.Replace("Term ", ""))
        End If

        ' Counts promotion decisions in report cycles for the chosen term and the current year,
        ' with DataYear compared as text.
        strPromo = "SELECT Count(LearnerPromotion.PromotionDecision) as Promo FROM reportcycles INNER JOIN LearnerPromotion ON reportcycles.CycleId = LearnerPromotion.ReportId WHERE reportcycles.Term=" & intMonth & " AND reportcycles.Datayear='" & Date.Now.Year() & "'"

        '************************* Fill Enrolment Table op SQL DB Ends Here ********************
        Dim strSELOLT, strSQLT As String
        Dim div As Integer

        Dim strLearnerID, strLitsN As String

        '************************* Fill Lost Table in SQL DB Starts ********************
        strLearnerID = "Select Count(ID) As NoID, 0 As IDNo, 0 As NoLurits, 0 As LuritsNo, 0 As Promo from Learner_Info where [Status] = 'C' And IDNo=''"
        strLitsN = "SELECT Count(LuritsNumber) AS Lurits FROM(Learner_Info) WHERE [Status] = 'C' AND LuritsNumber > 0"

        dsPromo = libr.GetResult(MyVar.strDBPath, strPromo)
        dsLuritsD = libr.GetResultDT(MyVar.strDBPath, "LuritsDetails", strLearnerID)

        ' IDNo holds the number of learners that have an ID: the total minus those with an empty
        ' IDNo. For example, 200 learners with 15 empty IDs gives 185.
        intLURITIDNo = intLearnerNos - Convert.ToInt32(dsLuritsD.Tables(0).Rows(0).Item(0))
        dsLuritsD.Tables(0).Rows(0).Item("IDNo") = intLURITIDNo

        dsLurits = libr.GetResult(MyVar.strDBPath, strLitsN)
        dsLuritsD.Tables(0).Rows(0).Item("LuritsNo") = dsLurits.Tables(0).Rows(0).Item("Lurits")
        ' NoLurits is the number of current learners without a positive LuritsNumber.
        dsLuritsD.Tables(0).Rows(0).Item("NoLurits") = intLearnerNos - Convert.ToInt32(dsLurits.Tables(0).Rows(0).Item("Lurits"))
        dsLuritsD.Tables(0).Rows(0).Item("Promo") = dsPromo.Tables(0).Rows(0).Item("Promo")

        '************************* Fill Lost Table in SQL DB Ends Here ********************
        '************************* Fill Lolt Table op SQL DB Starts Here ********************
        strSELOLT = "Select top 1 '' As DataColumn1 ,'' As DataColumn2 ,'' As DataColumn3 ,'' As DataColumn4 ,'' As DataColumn5 ,'' As DataColumn6 ,'' As DataColumn7 ,'' As DataColumn8 ,'' As DataColumn9 ,'' As DataColumn10 ,'' As DataColumn11 , '' As DataColumn12 ,'' As DataColumn13 ,'' As DataColumn14 ,'' As DataColumn15 ,'' As DataColumn16 ,'' As DataColumn17 ,'' As DataColumn18 ,'' As DataColumn19 ,'' As DataColumn20 ,'' As DataColumn21 ,'' As DataColumn22 ,'' As DataColumn23 ,'' As DataColumn24 ,'' As DataColumn25 ,'' As DataColumn26 ,'' As DataColumn27 ,'' As DataColumn28 ,'' As DataColumn29 ,'' As DataColumn30 ,'' As DataColumn31 ,'' As DataColumn32 ,'' As DataColumn33 ,'' As DataColumn34 ,'' As DataColumn35 ,'' As DataColumn36 ,'' As DataColumn37 ,'' As DataColumn38, '' As DataColumn39, '' As DataColumn40, '' As DataColumn41, '' As DataColumn42 from Learner_Info"

        ' The 42 blank columns form three blocks of 14, one per teaching language. Slot 0 of a
        ' block holds the language name and slot g+1 holds the grade g count.
        dsLOLT = New DataSet
        dsLOLT = libr.GetResultDT(MyVar.strDBPath, "LOLT", strSELOLT)
        strSQLT = "TRANSFORM Count(Learner_Info.ID) AS CountOfID Select TeachingLanguages.Name FROM TeachingLanguages INNER JOIN Learner_Info ON TeachingLanguages.Id = Learner_Info.InstructionLanguage WHERE Learner_Info.[Status]='C' And Learner_Info.Grade>=0 GROUP BY TeachingLanguages.Name PIVOT Learner_Info.Grade"

        dsEnrollment = New DataSet
        dsEnrollment = libr.GetResult(MyVar.strDBPath, strSQLT)
        intR = dsEnrollment.Tables(0).Rows.Count
        intOthers = dsEnrollment.Tables(0).Columns.Count

        Dim intSum1 As Integer = 0
        For intNu As Integer = 0 To intR - 1
            ' Column 0 of each crosstab row is the language name, so it goes into the first slot
            ' of the current block.
            dsLOLT.Tables("LOLT").Rows(0).Item(intSum1) = (dsEnrollment.Tables(0).Rows(intNu).Item(0))
            For intGrPF As Integer = 1 To intOthers - 1
                div = Convert.ToInt16(dsEnrollment.Tables(0).Columns(intGrPF).ColumnName)
                ' For example, the second language (intSum1 = 14) in Grade 10 goes to column 14 +
                ' 10 + 1 = 25. The layout holds three language blocks (columns 0 to 41).
                div = intSum1 + div + 1
                dsLOLT.Tables("LOLT").Rows(0).Item(div) = dsEnrollment.Tables(0).Rows(intNu).Item(intGrPF)
            Next
            intSum1 = intSum1 + 14
        Next


        ' PrintCertificate reads the report inputs through these shared MyVar fields, so they must
        ' be set before the dialog opens.
        MyVar.dtSD = dsSchoolD.Tables("SchoolDetails")
        MyVar.dtEmp = dsEmp.Tables("Employees")
        MyVar.dtEnrol = ds6.Tables("Enorlment")
        MyVar.dtLurits = dsLuritsD.Tables("LuritsDetails")
        MyVar.dtLOLT = dsLOLT.Tables("LOLT")
        MyVar.strReportPath = "C:\Program Files\SAMSCheckToolTORBETIX\Reports\SDVC.rpt"


        pCertificate = New PrintCertificate
        pCertificate.ShowDialog()


    End Sub

    ''' <summary>
    ''' Reads the whole file into memory and sends the bytes and the bare file name to the ALTS
    ''' service, then shows the status text it returns. The length is converted to Int32, so a file
    ''' of 2 GB or more fails that conversion and the error is shown by the Catch.
    ''' </summary>
    Private Sub UploadFile(ByVal strFileName As String)
        Try

            Dim strFN As String = IO.Path.GetFileName(strFileName)
            Dim connector As New SAMSCheckToolTORBETIX.ALTS.Service1
            Dim fi As FileInfo = New FileInfo(strFileName)
            Dim numBytes As Long = fi.Length
            Dim fSize As Double = fi.Length / 1000000

            Dim fStream As New FileStream(strFileName, FileMode.Open, FileAccess.Read)
            Dim br As New BinaryReader(fStream)
            Dim bin As Byte() = br.ReadBytes(Convert.ToInt32(numBytes))

            br.Close()
            Dim strMsg As String

            strMsg = connector.UploadFile(bin, strFN)

            fStream.Close()
            fStream.Dispose()
            MessageBox.Show("File Upload Status: " + strMsg, "File Upload")
        Catch ex As Exception
            MessageBox.Show(ex.Message.ToString(), "Upload Error")
        End Try
    End Sub

    ''' <summary>
    ''' Uploads the database named in txtSourceDB to the address from the UploadURL app setting,
    ''' with the file name appended. txtSourceDB is empty unless CheckDatabase succeeded, and an
    ''' empty path fails inside the Try. WebClient.UploadFile sends the file with POST.
    ''' </summary>
    Private Sub btnUploadDB_Click(sender As Object, e As EventArgs) Handles btnUploadDB.Click
        Try
            Dim FileSelected As String = txtSourceDB.Text()
            Dim myUploadFile As Uri
            Dim semicolonArray As String() = FileSelected.Split(IO.Path.DirectorySeparatorChar)
            Dim intL As Integer = semicolonArray.Length
            Dim strFileName As String = semicolonArray(intL - 1)

            Dim myWebClient As New System.Net.WebClient()

            ' Get the file to upload.
            Dim myMyDefaultNetworkCredentials As New System.Net.NetworkCredential("UPLOAD_USER", "UPLOAD_PASSWORD")
            myUploadFile = New Uri(System.Configuration.ConfigurationManager.AppSettings("UploadURL") + strFileName)
            myWebClient.Credentials = myMyDefaultNetworkCredentials
            Dim myStringWebResource As Byte() = myWebClient.UploadFile(myUploadFile, txtSourceDB.Text)
            MessageBox.Show(myStringWebResource.ToString(), "Test")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Upload Error")
        End Try


    End Sub
    ''' <summary>
    ''' Writes strFileName.zip as a System.IO.Packaging package holding the file as a single part,
    ''' named after the file and compressed at maximum. Errors are shown in a message box.
    ''' </summary>
    Private Sub ZipDB(ByVal strFileName As String)
        Try
            Dim pkg As Packaging.ZipPackage = CType(Packaging.Package.Open((strFileName + ".zip"), FileMode.Create), Packaging.ZipPackage)
            Dim fileBytes As Byte() = File.ReadAllBytes(strFileName)
            Dim u As Uri = Packaging.PackUriHelper.CreatePartUri(New Uri(Path.GetFileName(strFileName), UriKind.Relative))
            Dim packagePart As Packaging.PackagePart = pkg.CreatePart(u, "application/zip", Packaging.CompressionOption.Maximum)

            packagePart.GetStream().Write(fileBytes, 0, fileBytes.Length)
            pkg.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Moves TSStatusFlag from 1 to 2 for learners and educators with Status 'A'. VerifyLearners
    ''' treats flags below 2 as unapproved, but it checks status 'C' learners. The success message
    ''' depends only on the learner update count.
    ''' </summary>
    Private Sub btnApproveLURITS_Click(sender As Object, e As EventArgs) Handles btnApproveLURITS.Click
        Dim intL, intE As Integer
        Dim strLL, strLLL As String
        strLL = "Update Learner_Info Set TSStatusFlag = 2 Where Status = 'A' And TSStatusFlag = 1"
        strLLL = "Update Educators Set TSStatusFlag = 2 Where Status = 'A' And TSStatusFlag = 1"
        intL = libr.Updater(strSourceDB, strLL)
        intE = libr.Updater(strSourceDB, strLLL)
        If intL > 0 Then
            MessageBox.Show("LURITS Approval Done Succesfully!!!")
        Else
            MessageBox.Show("LURITS Approval Not Done Succesfully!!!")
        End If
    End Sub

End Class
