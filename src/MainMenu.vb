Imports System.Data.OleDb
Imports SAMSCheckToolTORBETIX.MyVar
Imports System.Configuration.ConfigurationManager

''' <summary>
''' Main form of the tool. On load it finds the school database, loads school details and subject
''' lists, prepares a per-school export database and brings its tables to the expected layout. It
''' then copies current educators and staff into that database. Buttons open other dialogs, and the
''' remaining routines run one-off SQL corrections against the school database or send data to a web
''' service.
''' </summary>
Public Class MainMenu
    ''' <summary>
    ''' Shared data-access helper: every query in this form goes through GetResult, whose DataSet is
    ''' read via Tables(0), and every change goes through Updater.
    ''' </summary>
    Private libr As New Library
    ''' <summary>
    ''' strSourceDB is the school database path read from the registry at load. strPath is the
    ''' export database path set by CopyFile and used by the table-check routines, so those routines
    ''' must run after CopyFile.
    ''' </summary>
    Dim strSourceDB, strPath As String
    ''' <summary>
    ''' Filled by GetSubjects and GetSubjectCodes; each is replaced as a whole by the DataSet its
    ''' query returns.
    ''' </summary>
    Dim dsSubjects, dsSubjectCodes As New DataSet

    ''' <summary>
    ''' The order of calls matters. GetGeneralInfo sets the EmisCode that CopyFile and every
    ''' export-database path are built from. CopyFile then sets strPath for the table checks, and
    ''' the checks add the columns that SaveEducators and SaveStaff write to.
    ''' </summary>
    Private Sub MainMenu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim dsSubjectCat As New DataSet
        Dim dsTemp As New DataSet
        Dim strSQLSubjectCat As String

        MyVar.strCurrectLocation = "" 'clear the value of the variable strCurrectLocation
        MyVar.strCurrectLocation = System.IO.Directory.GetCurrentDirectory().ToString() 'set current directory to variable strCurrectLocation
        ' GetSetting reads the per-user registry value and returns the given default argument when
        ' the setting does not exist.
        strSourceDB = GetSetting("MivatiaEmis", "Startup", "database", "")
        ' Published to MyVar so that other forms reach the same school database.
        MyVar.strDBPath = strSourceDB
        libr.LoadValues()
        GetGeneralInfo()
        GetSubjects()
        GetSubjectCodes()
        CopyFile()

        ' Each check reads the table or columns it expects and, if that read throws, runs the DDL
        ' that creates them. On a fresh copy of the template the first run upgrades its layout; on
        ' later runs the read simply succeeds.
        CheckEducatorAttendanceTbl()
        CheckEducatorTerminationTbl()
        CheckEducatorInfoTbl()
        CheckTblAbsentees()
        CheckTblUploadLog()
        ' Educators go in before staff. A staff member whose PersalNo already matches an educator
        ' row is therefore updated rather than inserted, and keeps EmpType 'Educator'.
        SaveEducators()
        SaveStaff()

        ' IIf yields 'X' when a criterion's Grade differs from its subject's SubjectGrade, so only
        ' those CriterionId values are returned. For example, Grade 10 joined to SubjectGrade 11
        ' is returned; 10 against 10 is not.
        strSQLSubjectCat = "SELECT CriterionId FROM SubjectCriteria INNER JOIN Subjects ON SubjectCriteria.Subjectid = Subjects.Id WHERE IIf([Grade]<>[SubjectGrade],'X','')='X'"
        dsTemp = libr.GetResult(strSourceDB, strSQLSubjectCat)


        ' Leave credits are fetched online only while the local tbl_LeaveCredits table is empty. A
        ' failed service call yields a DataSet with no tables, so nothing is saved.
        If CheckCreditsAvail() = False Then
            dsSubjectCat = GetOnlineLeaveCredits()
            If dsSubjectCat.Tables.Count > 0 Then
                SaveLeaveCredits(dsSubjectCat)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Makes sure tbl_Educators in the export database has the Uploaded, EmpType and Remuneration
    ''' columns that SaveEducators, SaveStaff and UploadEducatorInfo read and write.
    ''' </summary>
    Sub CheckEducatorInfoTbl()
        Dim ds As New DataSet
        Dim strSQL As String
        Dim strAlterTableSQL As String
        strSQL = "Select PersalNo, Uploaded, Remuneration, EmpType From tbl_Educators"
        ' The probe select fails if any one of the three columns is absent, while this single
        ' ALTER adds all three at once.
        strAlterTableSQL = "ALTER TABLE tbl_Educators ADD Uploaded Integer, EmpType Text, Remuneration Text"
        Try
            ds = libr.GetResult(strPath, strSQL)
        Catch ex As Exception
            ' Reached only when the probe select throws; the exception is discarded whatever its
            ' cause, and the ALTER runs in its place.
            ds = libr.GetResult(strPath, strAlterTableSQL)
        End Try
    End Sub

    ''' <summary>
    ''' Same probe-then-alter pattern as CheckEducatorInfoTbl, applied to the EducatorAttendance
    ''' table.
    ''' </summary>
    Sub CheckEducatorAttendanceTbl()
        Dim ds As New DataSet
        Dim strSQL As String
        Dim strAlterTableSQL As String
        strSQL = "Select IDNumber, ReasonForReverse From EducatorAttendance"
        ' The probe names only IDNumber and ReasonForReverse, so a table that has both columns but
        ' lacks Uploaded is left unchanged.
        strAlterTableSQL = "ALTER TABLE EducatorAttendance ADD ReasonForReverse Text, IDNumber Text, Uploaded Integer"
        Try
            ds = libr.GetResult(strPath, strSQL)
        Catch ex As Exception
            ds = libr.GetResult(strPath, strAlterTableSQL)
        End Try
    End Sub

    ''' <summary>
    ''' Probes for tbl_Termination with a select and creates the table when that select throws;
    ''' AUTOINCREMENT makes TerminationID a Jet counter column.
    ''' </summary>
    Sub CheckEducatorTerminationTbl()
        Dim ds As New DataSet
        Dim strSQL As String
        Dim strCreateTableSQL As String
        strSQL = "Select * From tbl_Termination"
        strCreateTableSQL = "CREATE TABLE tbl_Termination (TerminationID AUTOINCREMENT, Educator Text, Reason Text, PersalNumber Text, TerminationDAte DateTime, Uploaded integer ,BarcodeID text)"
        Try
            ds = libr.GetResult(strPath, strSQL)
        Catch ex As Exception
            ds = libr.GetResult(strPath, strCreateTableSQL)
        End Try
    End Sub

    ''' <summary>
    ''' Same create-if-missing pattern, applied to tbl_Absentees.
    ''' </summary>
    Sub CheckTblAbsentees()
        Dim ds As New DataSet
        Dim strSQL As String
        Dim strCreateTableSQL As String
        strSQL = "Select * From tbl_Absentees"
        strCreateTableSQL = "CREATE TABLE tbl_Absentees (AbsenteesID AUTOINCREMENT, PersalNo Text, DateAbsent DateTime, DateUploaded DateTime)"
        Try
            ds = libr.GetResult(strPath, strSQL)
        Catch ex As Exception
            ds = libr.GetResult(strPath, strCreateTableSQL)
        End Try
    End Sub

    ''' <summary>
    ''' Same create-if-missing pattern, applied to tbl_UploadLog.
    ''' </summary>
    Sub CheckTblUploadLog()
        Dim ds As New DataSet
        Dim strSQL As String
        Dim strCreateTableSQL As String
        strSQL = "Select * From tbl_UploadLog"
        strCreateTableSQL = "CREATE TABLE tbl_UploadLog (UploadID AUTOINCREMENT, uploadDate DateTime, DateUploaded DateTime,  EmployeeType Text)"
        Try
            ds = libr.GetResult(strPath, strSQL)
        Catch ex As Exception
            ds = libr.GetResult(strPath, strCreateTableSQL)
        End Try
    End Sub

    ''' <summary>
    ''' Returns True when tbl_LeaveCredits in the export database holds at least one row. For
    ''' example, 0 rows gives False, which makes the callers download credits online.
    ''' </summary>
    Function CheckCreditsAvail() As Boolean
        Dim ds As New DataSet
        Dim strSQL As String
        strSQL = "Select * from tbl_LeaveCredits"
        ' The path is rebuilt from EmisCode exactly as in CopyFile and GetGeneralInfo, so it names
        ' the same file as strPath and strLeaveDB.
        ds = libr.GetResult("C:\ExportData\EducatorAttendance" & strEmisCode & ".mdb", strSQL)
        If ds.Tables(0).Rows.Count > 0 Then
            Return (True)
        Else
            Return (False)
        End If
    End Function

    ''' <summary>
    ''' Asks the web service for this school's leave credits. On any exception a message is shown
    ''' and the fresh, table-less DataSet is returned; callers detect that through Tables.Count = 0.
    ''' </summary>
    Function GetOnlineLeaveCredits() As DataSet
        Dim ds As New DataSet
        Try
            ds = New ALTS.Service1().GetLeaveCredits(MyVar.strEmisCode)
        Catch ex As Exception
            ' Exceptions whose message contains the word 'remote' are reported as a connection
            ' problem; all others show their own message text.
            If ex.Message.ToString.Contains("remote") Then
                MessageBox.Show("Check Your Internet Connection and try again", "Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Else
                MessageBox.Show(ex.Message.ToString, "Exception!", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            End If
        End Try
        Return (ds)
    End Function

    ''' <summary>
    ''' Inserts each row of the first table into tbl_LeaveCredits, reading columns by position.
    ''' Column 0 is the PersalNo, 1 the leave ID, 3 the credits and 4 the year, and each row is
    ''' stored with status 'C'.
    ''' </summary>
    Sub SaveLeaveCredits(ByVal dsLeaveCredits As DataSet)
        Dim intCandCIDandYear As Integer
        Dim intCredits As Integer
        Dim intIdstr As Integer
        Dim intLeaveID As Integer
        Dim intTotalNum As Integer
        Dim intYear As Integer
        Dim ids As String
        Dim EmpID As String
        Dim strSQL As String
        Try
            intTotalNum = dsLeaveCredits.Tables(0).Rows.Count
            ' Rows are inserted one at a time. An exception stops the loop but leaves the rows
            ' already inserted in place, so CheckCreditsAvail then reports credits as available.
            For intCandCIDandYear = 0 To intTotalNum - 1
                EmpID = dsLeaveCredits.Tables(0).Rows(intCandCIDandYear)(0).ToString
                ' Convert.ToInt32 throws on a DBNull value, so a row missing its leave ID, credits
                ' or year ends the whole import at that row.
                intLeaveID = Convert.ToInt32(dsLeaveCredits.Tables(0).Rows(intCandCIDandYear)(1))
                ids = dsLeaveCredits.Tables(0).Rows(intCandCIDandYear)(2).ToString
                intCredits = Convert.ToInt32(dsLeaveCredits.Tables(0).Rows(intCandCIDandYear)(3))
                intYear = Convert.ToInt32(dsLeaveCredits.Tables(0).Rows(intCandCIDandYear)(4))
                ' Worked example: a row ('A1', 2, x, 15, Y) becomes Values('A1', 2, 15, Y, 'C').
                ' The PersalNo goes in quoted and the numbers unquoted.
                strSQL = "Insert into tbl_LeaveCredits(Persal, LeaveID, [Credits], [Year], [Status]) Values('" & EmpID & "', " & intLeaveID & ", " & intCredits & ", " & intYear & ", 'C')"
                intIdstr = libr.Updater("C:\ExportData\EducatorAttendance" & strEmisCode & ".mdb", strSQL)
            Next intCandCIDandYear
        Catch ex As Exception
            MessageBox.Show(ex.Message.ToString, "Internet Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the ProvincialPass dialog modally; ShowDialog blocks until the dialog closes.
    ''' </summary>
    Private Sub btnBurnCD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBurnCD.Click
        Dim ProvPass As New ProvincialPass
        ProvPass.ShowDialog()
    End Sub

    ''' <summary>
    ''' Makes sure the per-school export database exists by copying the template file on first run,
    ''' and points strPath at it. Returns False only when the copy throws, after showing the error.
    ''' </summary>
    Public Function CopyFile() As Boolean
        strPath = "C:\ExportData\EducatorAttendance" & strEmisCode & ".mdb"
        Try
            ' An existing file is never overwritten, so data saved in earlier sessions survives;
            ' only a missing file is created from the template.
            If System.IO.File.Exists(strPath) = True Then Return (True)
            ' The template name is relative, so it is resolved against the current directory
            ' captured at load.
            System.IO.File.Copy("EducatorAttendance.mdb", strPath)
            Return (True)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return (False)
        End Try
    End Function

    ''' <summary>
    ''' Reads the first row of General_Info and publishes the school's EmisCode, name, district,
    ''' region, circuit and telephone to MyVar. Later paths and uploads all depend on the EmisCode
    ''' set here.
    ''' </summary>
    Sub GetGeneralInfo()
        Dim ds As New DataSet
        Dim intRows As Integer
        Dim strSQL As String
        Try
            ' The + operator joins telephone code and number into one Tel column. In Access SQL a
            ' Null in either part makes the whole value Null, which ToString turns into an empty
            ' string.
            strSQL = "SELECT EmisCode, SchoolName, District, Region, Circuit, TelCode1 + Telephone1 as Tel  FROM General_Info"
            ds = libr.GetResult(strSourceDB, strSQL)
            intRows = ds.Tables(0).Rows.Count
            ' With no rows nothing is assigned, so MyVar keeps whatever values it held before and
            ' strLeaveDB is not built here.
            If intRows > 0 Then
                lblSchoolName.Text = ds.Tables(0).Rows(0)(1).ToString
                MyVar.strEmisCode = ds.Tables(0).Rows(0)(0).ToString
                ' Apostrophes are stripped only from the stored name, so St Mary's becomes St
                ' Marys there, while the label shows the raw text.
                MyVar.strSchoolName = ds.Tables(0).Rows(0)(1).ToString.Replace("'", "")
                MyVar.strDistrict = ds.Tables(0).Rows(0)(2).ToString
                MyVar.strAPO = ds.Tables(0).Rows(0)(3).ToString
                MyVar.strCircuit = ds.Tables(0).Rows(0)(4).ToString
                MyVar.strSchoolTel = ds.Tables(0).Rows(0)(5).ToString
                ' The same file name that CopyFile builds into strPath.
                MyVar.strLeaveDB = "C:\ExportData\EducatorAttendance" & MyVar.strEmisCode & ".mdb"
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the subject list from the check-tool dataset file. If that file is missing, a hint
    ''' message is shown instead of the raw exception text.
    ''' </summary>
    Sub GetSubjects()
        Dim intRows As Integer
        Dim strSQL As String
        Try
            strSQL = "SELECT Id, Name, Code, Group, Phase, LuritsCode, SubjectGrade FROM Subjects"
            ' A relative path, resolved against the current directory.
            dsSubjects = libr.GetResult("CheckToolDataSet.mdb", strSQL)
            intRows = dsSubjects.Tables(0).Rows.Count
        Catch ex As Exception
            ' The check matches message text, so the hint appears only when the provider's message
            ' contains this exact phrase.
            If ex.Message.ToString.Contains("Could not find file") Then
                MessageBox.Show("Please make sure that CheckToolDataSet.mdb is available at C:\Program Files\SAMSCheckToolTORBETIX folder")
            Else
                MessageBox.Show(ex.Message)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Loads subject names and codes from the school database. There is no Try here, so a failing
    ''' query propagates up to MainMenu_Load.
    ''' </summary>
    Sub GetSubjectCodes()
        Dim intRows As Integer
        Dim strSQL As String

        strSQL = "SELECT Name, Code, LuritsCode, Selected FROM Subjects "
        dsSubjectCodes = libr.GetResult(strSourceDB, strSQL)
        intRows = dsSubjectCodes.Tables(0).Rows.Count
    End Sub

    ''' <summary>
    ''' Empties SubjectMainTopics and SubjectOutcomes in the school database, reading its path from
    ''' the registry again rather than from strSourceDB. Delete * is Access syntax.
    ''' </summary>
    Sub DeleteTopics()
        Dim resultID As Integer
        Dim newresultID As Integer
        Dim strSchDB As String
        Dim strSQL As String

        strSchDB = GetSetting("MivatiaEmis", "Startup", "database", "")

        strSQL = "Delete * from SubjectMainTopics"
        resultID = libr.Updater(strSchDB, strSQL)

        strSQL = "Delete * from SubjectOutcomes"
        newresultID = libr.Updater(strSchDB, strSQL)

    End Sub

    ''' <summary>
    ''' Opens the TransferData dialog modally.
    ''' </summary>
    Private Sub btnFixTask_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFixTask.Click
        Dim Merge_Schools As New TransferData
        Merge_Schools.ShowDialog()
    End Sub
    ''' <summary>
    ''' Removes from the school database's __Patches table the rows whose Patch_Ver equals the given
    ''' version string.
    ''' </summary>
    Sub FixPatches()
        Dim resultID As Integer

        Dim strSQL As String = "Delete From __Patches Where Patch_Ver = '20.1.3'"

        Try
            resultID = libr.Updater(strSourceDB, strSQL)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            MessageBox.Show("Patches Fixed Successfully!")
        End Try
    End Sub
    ''' <summary>
    ''' Sets FixedSBAWeight on three criteria, each picked by its OffSubjectID and OffCriterionID
    ''' pair; a pair with no matching row changes nothing.
    ''' </summary>
    Sub FixLOAndCat()
        Dim resultID As Integer

        Dim strSQL As String = "UPDATE Subjectcriteria SET Subjectcriteria.FixedSBAWeight = 20 WHERE Subjectcriteria.OffSubjectID=303 AND Subjectcriteria.OffCriterionID=72594"
        Dim strSQL1 As String = "UPDATE Subjectcriteria SET Subjectcriteria.FixedSBAWeight = 20 WHERE Subjectcriteria.OffSubjectID=304 AND Subjectcriteria.OffCriterionID=72601"
        Dim strSQL2 As String = "UPDATE Subjectcriteria SET Subjectcriteria.FixedSBAWeight = 100 WHERE Subjectcriteria.OffSubjectID=70 AND Subjectcriteria.OffCriterionID=73720"

        ' The updates run in order. If one throws, the later ones are skipped and the earlier ones
        ' stay applied.
        Try
            resultID = libr.Updater(strSourceDB, strSQL)
            resultID = libr.Updater(strSourceDB, strSQL1)
            resultID = libr.Updater(strSourceDB, strSQL2)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            MessageBox.Show("Updated Successfully!")
        End Try
    End Sub

    ''' <summary>
    ''' Sets FixedWeight for five criteria of official subject 308 in one data year, chosen by their
    ''' Description values '3', '4', '6', '7' and '8'. The five weights 7.5 + 17.5 + 5 + 10 + 10 add
    ''' up to 50.
    ''' </summary>
    Sub FixLifeScienceGr12()
        Dim resultID As Integer

        Dim strSQL As String = "UPDATE Subjectcriteria SET Subjectcriteria.FixedWeight = 7.5 WHERE (((Subjectcriteria.OffSubjectID)=308) AND ((Subjectcriteria.DataYear)='2016') AND ((Subjectcriteria.Description)='3'))"
        Dim str1 As String = "UPDATE Subjectcriteria SET Subjectcriteria.FixedWeight = 17.5 WHERE (((Subjectcriteria.OffSubjectID)=308) AND ((Subjectcriteria.DataYear)='2016') AND ((Subjectcriteria.Description)='4'))"
        Dim str2 As String = "UPDATE Subjectcriteria SET Subjectcriteria.FixedWeight = 5 WHERE(((Subjectcriteria.OffSubjectID) = 308) And ((Subjectcriteria.DataYear) = '2016') And ((Subjectcriteria.Description) = '6'))"
        Dim str3 As String = "UPDATE Subjectcriteria SET Subjectcriteria.FixedWeight = 10 WHERE(((Subjectcriteria.OffSubjectID) = 308) And ((Subjectcriteria.DataYear) = '2016') And ((Subjectcriteria.Description) = '7'))"
        Dim str4 As String = "UPDATE Subjectcriteria SET Subjectcriteria.FixedWeight = 10 WHERE(((Subjectcriteria.OffSubjectID) = 308) And ((Subjectcriteria.DataYear) = '2016') And ((Subjectcriteria.Description) = '8'))"

        Try
            resultID = libr.Updater(strSourceDB, strSQL)
            resultID = libr.Updater(strSourceDB, str1)
            resultID = libr.Updater(strSourceDB, str2)
            resultID = libr.Updater(strSourceDB, str3)
            resultID = libr.Updater(strSourceDB, str4)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            MessageBox.Show("Updated Successfully!")
        End Try
    End Sub

    Private Sub btnFixSubjectCode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' Opens the Login dialog modally.
    ''' </summary>
    Private Sub btnRestoreMarks_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRestoreMarks.Click
        Dim logres As New Login
        logres.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens the Login_Reset dialog modally, whatever the button's name suggests.
    ''' </summary>
    Private Sub btnLSTM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLSTM.Click
        Dim RestPassword As New Login_Reset
        RestPassword.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens the Extracts dialog modally.
    ''' </summary>
    Private Sub btnLTSMConsole_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLTSMConsole.Click
        Dim Result_Analysis As New Extracts
        Result_Analysis.ShowDialog()
    End Sub

    ''' <summary>
    ''' Totals sick-leave days per educator from the EducatorAttendance table of the export
    ''' database.
    ''' </summary>
    Public Function GetLeaveSummary() As DataSet
        Dim strSQL As String
        Dim ds As New DataSet
        ' HAVING filters after grouping. Rows (P1, Sick, 2), (P1, Sick, 3) and (P1, Annual, 5)
        ' give the single result row P1, Sick, 5.
        strSQL = "SELECT PersalNumber, LeaveType, Sum(LeaveDays) AS SumOfLeaveDays FROM EducatorAttendance GROUP BY PersalNumber, LeaveType HAVING LeaveType='Sick'"
        ds = libr.GetResult(strLeaveDB, strSQL)
        Return (ds)
    End Function

    Private Sub btnLearnerTransfer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLearnerTransfer.Click
        Dim LTSM As New LTSM
        LTSM.ShowDialog()
    End Sub

    ''' <summary>
    ''' Copies current educators from the school database into tbl_Educators of the export database.
    ''' New PersalNo values are inserted with Uploaded = 0 and EmpType 'Educator'; existing ones get
    ''' their name, ID, address and phone refreshed.
    ''' </summary>
    Sub SaveEducators()
        Dim i, intRows, intResultID As Integer
        Dim Persal, intials, FName, IDNo, SName, strSQL, Add1, Add2, Tel, Remun As String
        Dim dsEducators As New DataSet
        Dim dsEducators1 As New DataSet
        Dim getrows() As DataRow
        ' Only current ('C') educators are read, and blank or '0' PersalNumber values are
        ' excluded, so those educators never reach the export database.
        strSQL = "SELECT PersalNumber, Initials, FName, SName, IDNumber, Address1, Address2,  Tel1Code + '' + Tel1 As Tel, Remuneration FROM Educators Where Status = 'C' and PersalNumber <>'' And PersalNumber <>'0'"
        dsEducators = libr.GetResult(strSourceDB, strSQL)
        'Export File 
        strSQL = "SELECT [PersalNo], [Initials], [FName], [SName], [IDNo] FROM tbl_Educators"
        Try
            ' The existing export rows are read once, before the loop. Rows inserted during the
            ' loop are not in this snapshot, so a PersalNo that appears twice in the source is
            ' inserted twice.
            dsEducators1 = libr.GetResult(strLeaveDB, strSQL)
            intRows = dsEducators.Tables(0).Rows.Count
            For i = 0 To intRows - 1
                ' Single quotes are removed from every value because the values are spliced into
                ' SQL text; O'Brien is stored as OBrien.
                Persal = dsEducators.Tables(0).Rows(i)(0).ToString.Replace("'", "")
                intials = dsEducators.Tables(0).Rows(i)(1).ToString.Replace("'", "")
                FName = dsEducators.Tables(0).Rows(i)(2).ToString.Replace("'", "")
                SName = dsEducators.Tables(0).Rows(i)(3).ToString.Replace("'", "")
                IDNo = dsEducators.Tables(0).Rows(i)(4).ToString.Replace("'", "")
                Add1 = dsEducators.Tables(0).Rows(i)(5).ToString.Replace("'", "")
                Add2 = dsEducators.Tables(0).Rows(i)(6).ToString.Replace("'", "")
                Tel = dsEducators.Tables(0).Rows(i)(7).ToString.Replace("'", "")
                Remun = dsEducators.Tables(0).Rows(i)("Remuneration").ToString.Replace("'", "")
                ' DataTable.Select looks for an existing export row by PersalNo. No match means
                ' insert; one or more matches means update.
                getrows = dsEducators1.Tables(0).Select("PersalNo = '" & Persal & "'")
                If getrows.Length = 0 Then
                    strSQL = "Insert into tbl_Educators (PersalNo, Initials, FName, SName, IDNo, Address1, Address2, Tel, Uploaded, Remuneration, EmpType) Values ('" & Persal & "', '" & intials & "', '" & FName & "', '" & SName & "', '" & IDNo & "', '" & Add1 & "', '" & Add2 & "', '" & Tel & "', 0, '" & Remun & "', 'Educator')"
                    intResultID = libr.Updater(strLeaveDB, strSQL)
                Else
                    ' The update leaves Uploaded, EmpType and Remuneration untouched, so an
                    ' educator already flagged as uploaded stays flagged after a name or address
                    ' change.
                    strSQL = "Update tbl_Educators set Initials='" & intials & "', " _
                    & "FName='" & FName & "', " _
                    & "SName='" & SName & "', " _
                    & "IDNo='" & IDNo & "', " _
                    & "Address1='" & Add1 & "', " _
                    & "Address2='" & Add2 & "', " _
                    & "Tel='" & Tel & "' " _
                    & "Where PersalNo = '" & Persal & "'"
                    intResultID = libr.Updater(strLeaveDB, strSQL)
                End If
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Sends current educators not yet uploaded to the web service and marks them Uploaded in the
    ''' export database. Afterwards it downloads leave credits if none are stored locally.
    ''' </summary>
    Public Sub UploadEducatorInfo()
        Dim ds, dsLocal As New DataSet
        Dim intRows, intResultID, intHRT, intHR, M As Integer
        Dim PERSAL, FName, IDNum, NatureAppt, Country, SACE, RecruitType, SName, EmpType, Remun As String
        Dim UpdateStr As String
        Try
            Dim strSQL As String = "SELECT PersalNumber, FName, SName, IDNumber, Race, BirthDate, Country, NatureofApointment, Remuneration, DateJoined, SACE, Actual, Remuneration FROM educators Where Status = 'C'"
            ' Export rows with Uploaded <> 0 are the ones already sent; they decide which source
            ' rows are dropped below.
            Dim strLocalSQL As String = "SELECT tbl_Educators.PersalNo, tbl_Educators.Initials, tbl_Educators.FName, tbl_Educators.SName, tbl_Educators.IDNo, tbl_Educators.Address1, tbl_Educators.Address2, tbl_Educators.Tel, tbl_Educators.Uploaded, tbl_Educators.EmpType, tbl_Educators.Remuneration FROM tbl_Educators Where Uploaded <> 0"
            ds = libr.GetResult(strSourceDB, strSQL)
            dsLocal = libr.GetResult(strLeaveDB, strLocalSQL)
            intHRT = ds.Tables(0).Rows.Count
            intHR = dsLocal.Tables(0).Rows.Count
            ' This first pass only warns. An educator with an empty or '0' PersalNumber who is
            ' paid by the state triggers a message, but the row is still sent.
            For M = 0 To intHRT - 1
                PERSAL = ds.Tables(0).Rows(M)("PersalNumber").ToString
                FName = ds.Tables(0).Rows(M)("FName").ToString
                SName = ds.Tables(0).Rows(M)("SName").ToString
                Remun = ds.Tables(0).Rows(M)("Remuneration").ToString
                If (PERSAL = "" Or PERSAL = "0") And Remun = "Paid by State" Then
                    MessageBox.Show(FName & " " & SName & " does not have a Persal No and is paid by state")
                End If
            Next M
            Dim X, Y As Integer
            ' Marks as Deleted every source row whose PersalNumber matches an already-uploaded
            ' export row. Example: source A, B, C, D with B already uploaded leaves B deleted and
            ' A, C, D to send. getPersal is read before row X can be deleted, so the inner loop
            ' keeps comparing safely afterwards.
            For X = 0 To intHRT - 1
                Dim getPersal As String = ds.Tables(0).Rows(X)("PersalNumber").ToString
                For Y = 0 To intHR - 1
                    Dim intPersal As String = dsLocal.Tables(0).Rows(Y)("PersalNo").ToString
                    If getPersal = intPersal Then
                        ds.Tables(0).Rows(X).Delete()
                    End If
                Next Y
            Next X
            ' intHRT was counted before the deletions. The loop bound and the RowState test below
            ' rely on deleted rows staying in the collection, which DataRow.Delete does for rows
            ' not in the Added state.
            If intHRT > 0 Then
                Dim UploadEducatorInfo As New ALTS.Service1
                ' The whole DataSet, including the rows marked Deleted, is passed to the service
                ' together with the EmisCode.
                intResultID = UploadEducatorInfo.UpdateEducatorInfo(ds, strEmisCode)
                For M = 0 To intHRT - 1
                    If ds.Tables(0).Rows(M).RowState <> DataRowState.Deleted Then
                        PERSAL = ds.Tables(0).Rows(M)("PersalNumber").ToString
                        ' Only rows still present are flagged; the RowState test avoids reading
                        ' columns of a Deleted row, which would throw.
                        UpdateStr = "Update tbl_educators Set Uploaded = '1' Where PersalNo = '" & PERSAL & "'"
                        intResultID = libr.Updater(strLeaveDB, UpdateStr)
                    End If
                Next M
            End If
        Catch ex As Exception
            If ex.Message.ToString.Contains("remote") Then
                MessageBox.Show("Check Your Internet Connection and try again", "Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Else
                MessageBox.Show(ex.Message.ToString, "Exception!", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            End If
        End Try
        ' Runs after the Try, so leave credits are still checked when the upload failed.
        Dim dsSubjectCat As New DataSet
        If CheckCreditsAvail() = False Then
            dsSubjectCat = GetOnlineLeaveCredits()
            If dsSubjectCat.Tables.Count > 0 Then
                SaveLeaveCredits(dsSubjectCat)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same sync as SaveEducators, but reading StaffMembers. New rows get EmpType 'Admin' and no
    ''' Remuneration value.
    ''' </summary>
    Sub SaveStaff()
        Dim i, intRows, intResultID As Integer
        Dim Persal, intials, FName, IDNo, SName, strSQL, Add1, Add2, Tel As String
        Dim dsStaff As New DataSet
        Dim dsEducators1 As New DataSet
        Dim getrows() As DataRow
        strSQL = "SELECT PersalNumber, Initials, FName, SName, IDNumber, Address1, Address2,  Tel1Code + '' + Tel1 As Tel FROM StaffMembers Where Status = 'C' and PersalNumber <>'' And PersalNumber <>'0'"
        dsStaff = libr.GetResult(strSourceDB, strSQL)
        'Export File 
        strSQL = "SELECT PersalNo, Initials, FName, SName, IDNo FROM tbl_Educators"
        Try
            dsEducators1 = libr.GetResult(strLeaveDB, strSQL)
            intRows = dsStaff.Tables(0).Rows.Count
            For i = 0 To intRows - 1
                Persal = dsStaff.Tables(0).Rows(i)(0).ToString.Replace("'", "")
                intials = dsStaff.Tables(0).Rows(i)(1).ToString.Replace("'", "")
                FName = dsStaff.Tables(0).Rows(i)(2).ToString.Replace("'", "")
                SName = dsStaff.Tables(0).Rows(i)(3).ToString.Replace("'", "")
                IDNo = dsStaff.Tables(0).Rows(i)(4).ToString.Replace("'", "")
                Add1 = dsStaff.Tables(0).Rows(i)(5).ToString.Replace("'", "")
                Add2 = dsStaff.Tables(0).Rows(i)(6).ToString.Replace("'", "")
                Tel = dsStaff.Tables(0).Rows(i)(7).ToString.Replace("'", "")
                ' Matched against all of tbl_Educators, so a staff PersalNo already present from
                ' SaveEducators is updated rather than added a second time.
                getrows = dsEducators1.Tables(0).Select("PersalNo = '" & Persal & "'")
                If getrows.Length = 0 Then
                    strSQL = "Insert into tbl_Educators (PersalNo, Initials, FName, SName, IDNo, Address1, Address2, Tel, Uploaded, EmpType) Values ('" & Persal & "', '" & intials & "', '" & FName & "', '" & SName & "', '" & IDNo & "', '" & Add1 & "', '" & Add2 & "', '" & Tel & "', 0, 'Admin')"
                    intResultID = libr.Updater(strLeaveDB, strSQL)
                Else
                    strSQL = "Update tbl_Educators set Initials='" & intials & "', " _
                    & "FName='" & FName & "', " _
                    & "SName='" & SName & "', " _
                    & "IDNo='" & IDNo & "', " _
                    & "Address1='" & Add1 & "', " _
                    & "Address2='" & Add2 & "', " _
                    & "Tel='" & Tel & "' " _
                    & "Where PersalNo = '" & Persal & "'"
                    intResultID = libr.Updater(strLeaveDB, strSQL)
                End If
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Sends all current staff to the same service method used for educators, first warning about
    ''' state-paid staff without a PersalNumber. Afterwards it downloads leave credits if none are
    ''' stored.
    ''' </summary>
    Sub UploadStaffInfo()
        Dim ds As New DataSet
        Dim intRows, intResultID As Integer
        Dim PERSAL, FName, IDNum, NatureAppt, Country, SACE, RecruitType, SName, Remun As String
        Try
            ' The constant columns ('RSA' as Country, 0 as SACE, 'N/A' as Actual) and the alias on
            ' EmployType give the staff rows the same column names as the educator query in
            ' UploadEducatorInfo.
            Dim strSQL As String = "SELECT PersalNumber, FName, SName, IDNumber, Race, BirthDate, 'RSA' as Country, EmployType As NatureofApointment, Remuneration, DateJoined, 0 as SACE, 'N/A' as Actual, Remuneration FROM StaffMembers Where Status = 'C'"
            ds = libr.GetResult(strSourceDB, strSQL)
            intRows = ds.Tables(0).Rows.Count
            Dim M As Integer
            For M = 0 To intRows - 1

                PERSAL = ds.Tables(0).Rows(M)("PersalNumber").ToString
                FName = ds.Tables(0).Rows(M)("FName").ToString
                SName = ds.Tables(0).Rows(M)("SName").ToString
                Remun = ds.Tables(0).Rows(M)("Remuneration").ToString
                If (PERSAL = "" Or PERSAL = "0") And Remun = "Paid by State" Then
                    MessageBox.Show(FName & " " & SName & " does not have a Persal No and is paid by state")
                End If
            Next M

            ' Nothing is filtered out or flagged as uploaded here, unlike in UploadEducatorInfo,
            ' so every call sends every current staff member.
            Dim UploadStaffInfo As New ALTS.Service1
            intResultID = UploadStaffInfo.UpdateEducatorInfo(ds, strEmisCode)
        Catch ex As Exception
            If ex.Message.ToString.Contains("remote") Then
                MessageBox.Show("Check Your Internet Connection and Try again", "Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Else
                MessageBox.Show(ex.Message.ToString, "Exception!", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            End If
        End Try
        Dim dsSubjectCat As New DataSet
        If CheckCreditsAvail() = False Then
            dsSubjectCat = GetOnlineLeaveCredits()
            If dsSubjectCat.Tables.Count > 0 Then
                SaveLeaveCredits(dsSubjectCat)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens the About dialog modally.
    ''' </summary>
    Private Sub btnAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAbout.Click
        Dim abt As New About
        abt.ShowDialog()
    End Sub

    ''' <summary>
    ''' Close shuts this form, and Application.Exit then ends the message loop so that any other
    ''' open forms close as well.
    ''' </summary>
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
        Application.Exit()
    End Sub

    ''' <summary>
    ''' Opens the ASSDataVerify dialog modally.
    ''' </summary>
    Private Sub btnASSDataVerify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnASSDataVerify.Click
        Dim VerifyMarks As New ASSDataVerify
        VerifyMarks.ShowDialog()
    End Sub

    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles PictureBox4.Click

    End Sub

    ''' <summary>
    ''' The fix-subject-code button runs UnFixMarks.
    ''' </summary>
    Private Sub btnFixSubjectCode_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFixSubjectCode.Click
        UnFixMarks()
    End Sub
    ''' <summary>
    ''' Sets FixedCriterionScore and FixedSBAWeight to 0 on every SubjectCriteria row of one data
    ''' year, then reports completion. There is no Try, so a failed update propagates to the click
    ''' handler.
    ''' </summary>
    Sub UnFixMarks()
        Dim strSQL As String
        Dim resultID As Integer
        strSQL = "Update SubjectCriteria Set FixedCriterionScore = 0, FixedSBAWeight = 0 Where DataYear = '2022'"
        resultID = libr.Updater(strSourceDB, strSQL)
        MsgBox("Completed Successful!")
    End Sub
    ''' <summary>
    ''' For official subjects 303 and 304, marks the Term4 criteria of one data year as SBA tasks
    ''' and zeroes their weight and fixed weight. -1 is True in an Access Yes/No field.
    ''' </summary>
    Sub FixLO10And11()
        Dim strSQL As String
        Dim resultID As Integer
        strSQL = "Update SubjectCriteria Set SBATask = -1, FixedWeight = 0, Weighting = 0 Where DataYear = '2015' And SubHeading = 'Term4' And OffSubjectID = 303"
        resultID = libr.Updater(strSourceDB, strSQL)
        strSQL = "Update SubjectCriteria Set SBATask = -1, FixedWeight = 0, Weighting = 0 Where DataYear = '2015' And SubHeading = 'Term4' And OffSubjectID = 304"
        resultID = libr.Updater(strSourceDB, strSQL)
    End Sub

    ''' <summary>
    ''' Moves the 'Controlled Test 2' criterion of official subjects 360 and 361 under Term3 and
    ''' sets its DateAdded; #...# is the Access date-literal syntax.
    ''' </summary>
    Sub FixPhysics10And11()
        Dim strSQL As String
        Dim resultID As Integer
        strSQL = "Update SubjectCriteria Set SubHeading = 'Term3', DateAdded = #2015/08/10# Where DataYear = '2015' And Description = 'Controlled Test 2' And OffSubjectID = 360"
        resultID = libr.Updater(strSourceDB, strSQL)
        strSQL = "Update SubjectCriteria Set SubHeading = 'Term3', DateAdded = #2015/08/10# Where DataYear = '2015' And Description = 'Controlled Test 2' And OffSubjectID = 361"
        resultID = libr.Updater(strSourceDB, strSQL)
    End Sub

    ''' <summary>
    ''' For each of three official subjects, copies the 'Oral 1' task from the check-tool dataset
    ''' into SubjectCriteria as a grade 10, Term1 criterion.
    ''' </summary>
    Sub FixHomeLanguage10()
        Dim ds, dsTemp As New DataSet
        Dim intRows, i, resultID, intFixedCS, intFixedSBAWeight As Integer
        Dim Subject, Description, strSQL, DateAdded As String
        Dim crWeight, crSBAWeight As Double


        ' SubjLocalID ties an official subject to the school's own Subjects row; ManageSubjects2
        ' is the routine here that sets it.
        strSQL = "Select SubjID, SubjName, SubjLocalID From SubjectsOfficial Where SubjID = 244 or SubjID = 486 or SubjID = 452 Order by SubjName"
        ds = libr.GetResult(strSourceDB, strSQL)
        intRows = ds.Tables(0).Rows.Count
        Dim SubjID, SubjLocalID, newResultID As Integer
        Dim strInsertSQL, SubjName, strSubHeading As String
        For i = 0 To intRows - 1
            SubjName = ds.Tables(0).Rows(i)("SubjName").ToString
            ' Convert.ToInt32 throws on a null SubjLocalID, which stops the routine, since nothing
            ' here catches it.
            SubjLocalID = Convert.ToInt32(ds.Tables(0).Rows(i)("SubjLocalID"))
            SubjID = Convert.ToInt32(ds.Tables(0).Rows(i)("SubjID"))
            ' Looks up the task by subject name; only the first row returned is used.
            strSQL = "Select Subject, TaskDesc, Rawmark, TermWeight, SBAWeight, DateAdded From Tasks Where Subject = '" & SubjName & "' And TAskDesc = 'Oral 1'"
            dsTemp = libr.GetResult("CheckToolDataSet.mdb", strSQL)
            If dsTemp.Tables(0).Rows.Count > 0 Then
                strSubHeading = dsTemp.Tables(0).Rows(0)("TaskDesc")
                intFixedCS = dsTemp.Tables(0).Rows(0)("Rawmark")
                crWeight = dsTemp.Tables(0).Rows(0)("TermWeight")
                crSBAWeight = dsTemp.Tables(0).Rows(0)("SBAWeight")
                DateAdded = dsTemp.Tables(0).Rows(0)("DateAdded")
                ' The insert uses the task's TermWeight for both Weighting and FixedWeight, its
                ' SBAWeight for both SBA columns, and TaskDesc as Description and DescriptionVern.
                ' InvariantCulture writes 12.5 with a dot; 12,5 would split the comma-separated
                ' value list. Nothing checks for an existing row, so each run adds the rows again.
                strInsertSQL = "INSERT INTO SubjectCriteria (Subjectid, Description, Grade, Weighting, SubjectLevel, CriterionScore, DataYear, SubHeading, DateAdded, Type, UseActivities, SBATask, SBAWeight, FixedWeight, FixedSBAWeight, OffSubjectID, RecLocked, Status, DescriptionVern, QuarterlyTest) Values (" _
                & SubjLocalID & ", '" & strSubHeading & "', 10, " & crWeight.ToString(System.Globalization.CultureInfo.InvariantCulture) & ", 'OG', " & intFixedCS & ", '2015', 'Term1', #" & DateAdded & "#, 'CASS', 0, -1, " & crSBAWeight.ToString(System.Globalization.CultureInfo.InvariantCulture) & ", " & crWeight.ToString(System.Globalization.CultureInfo.InvariantCulture) & ", " & crSBAWeight.ToString(System.Globalization.CultureInfo.InvariantCulture) & ", " & SubjID & ", -1, 0, '" & strSubHeading & "', 0)"
                newResultID = libr.Updater(strSourceDB, strInsertSQL)
            End If
        Next i
    End Sub
    ''' <summary>
    ''' Sets two criteria of official subject 68 in one data year: both term weights of the
    ''' 'Preparatory Exam' become 50, and both SBA weights of the 'Mid Year Exam' become 70.
    ''' </summary>
    Sub FixCivil12()
        Dim strSQL As String
        Dim resultID As Integer
        strSQL = "Update SubjectCriteria Set Weighting = 50, FixedWeight = 50 Where DataYear = '2015' And Description = 'Preparatory Exam' And OffSubjectID = 68"
        resultID = libr.Updater(strSourceDB, strSQL)
        strSQL = "Update SubjectCriteria Set SBAWeight = 70, FixedSBAWeight = 70  Where DataYear = '2015' And Description = 'Mid Year Exam' And OffSubjectID = 68"
        resultID = libr.Updater(strSourceDB, strSQL)

    End Sub

    ''' <summary>
    ''' Turns off UseActivities on nine named tasks and tests of official subject 483 in one data
    ''' year, one update per description.
    ''' </summary>
    Sub FixSetHL7()
        Dim strSQL As String
        Dim resultID As Integer
        strSQL = "Update SubjectCriteria Set UseActivities = 0 Where DataYear = '2015' And Description = 'Task 1' And OffSubjectID = 483"
        resultID = libr.Updater(strSourceDB, strSQL)
        strSQL = "Update SubjectCriteria Set UseActivities = 0 Where DataYear = '2015' And Description = 'Task 2' And OffSubjectID = 483"
        resultID = libr.Updater(strSourceDB, strSQL)
        strSQL = "Update SubjectCriteria Set UseActivities = 0 Where DataYear = '2015' And Description = 'Test 1' And OffSubjectID = 483"
        resultID = libr.Updater(strSourceDB, strSQL)
        strSQL = "Update SubjectCriteria Set UseActivities = 0 Where DataYear = '2015' And Description = 'Task 3' And OffSubjectID = 483"
        resultID = libr.Updater(strSourceDB, strSQL)
        strSQL = "Update SubjectCriteria Set UseActivities = 0 Where DataYear = '2015' And Description = 'Task 4' And OffSubjectID = 483"
        resultID = libr.Updater(strSourceDB, strSQL)
        strSQL = "Update SubjectCriteria Set UseActivities = 0 Where DataYear = '2015' And Description = 'Task 5' And OffSubjectID = 483"
        resultID = libr.Updater(strSourceDB, strSQL)
        strSQL = "Update SubjectCriteria Set UseActivities = 0 Where DataYear = '2015' And Description = 'Task 6' And OffSubjectID = 483"
        resultID = libr.Updater(strSourceDB, strSQL)
        strSQL = "Update SubjectCriteria Set UseActivities = 0 Where DataYear = '2015' And Description = 'Test 2' And OffSubjectID = 483"
        resultID = libr.Updater(strSourceDB, strSQL)
        strSQL = "Update SubjectCriteria Set UseActivities = 0 Where DataYear = '2015' And Description = 'Task 7' And OffSubjectID = 483"
        resultID = libr.Updater(strSourceDB, strSQL)
    End Sub
    ''' <summary>
    ''' Same nine descriptions as FixSetHL7, applied to official subject 484.
    ''' </summary>
    Sub FixSetHL8()
        Dim strSQL As String
        Dim resultID As Integer
        strSQL = "Update SubjectCriteria Set UseActivities = 0 Where DataYear = '2015' And Description = 'Task 1' And OffSubjectID = 484"
        resultID = libr.Updater(strSourceDB, strSQL)
        strSQL = "Update SubjectCriteria Set UseActivities = 0 Where DataYear = '2015' And Description = 'Task 2' And OffSubjectID = 484"
        resultID = libr.Updater(strSourceDB, strSQL)
        strSQL = "Update SubjectCriteria Set UseActivities = 0 Where DataYear = '2015' And Description = 'Test 1' And OffSubjectID = 484"
        resultID = libr.Updater(strSourceDB, strSQL)
        strSQL = "Update SubjectCriteria Set UseActivities = 0 Where DataYear = '2015' And Description = 'Task 3' And OffSubjectID = 484"
        resultID = libr.Updater(strSourceDB, strSQL)
        strSQL = "Update SubjectCriteria Set UseActivities = 0 Where DataYear = '2015' And Description = 'Task 4' And OffSubjectID = 484"
        resultID = libr.Updater(strSourceDB, strSQL)
        strSQL = "Update SubjectCriteria Set UseActivities = 0 Where DataYear = '2015' And Description = 'Task 5' And OffSubjectID = 484"
        resultID = libr.Updater(strSourceDB, strSQL)
        strSQL = "Update SubjectCriteria Set UseActivities = 0 Where DataYear = '2015' And Description = 'Task 6' And OffSubjectID = 484"
        resultID = libr.Updater(strSourceDB, strSQL)
        strSQL = "Update SubjectCriteria Set UseActivities = 0 Where DataYear = '2015' And Description = 'Test 2' And OffSubjectID = 484"
        resultID = libr.Updater(strSourceDB, strSQL)
        strSQL = "Update SubjectCriteria Set UseActivities = 0 Where DataYear = '2015' And Description = 'Task 7' And OffSubjectID = 484"
        resultID = libr.Updater(strSourceDB, strSQL)
    End Sub

    ''' <summary>
    ''' Same nine descriptions as FixSetHL7, applied to official subject 485.
    ''' </summary>
    Sub FixSetHL9()
        Dim strSQL As String
        Dim resultID As Integer
        strSQL = "Update SubjectCriteria Set UseActivities = 0 Where DataYear = '2015' And Description = 'Task 1' And OffSubjectID = 485"
        resultID = libr.Updater(strSourceDB, strSQL)
        strSQL = "Update SubjectCriteria Set UseActivities = 0 Where DataYear = '2015' And Description = 'Task 2' And OffSubjectID = 485"
        resultID = libr.Updater(strSourceDB, strSQL)
        strSQL = "Update SubjectCriteria Set UseActivities = 0 Where DataYear = '2015' And Description = 'Test 1' And OffSubjectID = 485"
        resultID = libr.Updater(strSourceDB, strSQL)
        strSQL = "Update SubjectCriteria Set UseActivities = 0 Where DataYear = '2015' And Description = 'Task 3' And OffSubjectID = 485"
        resultID = libr.Updater(strSourceDB, strSQL)
        strSQL = "Update SubjectCriteria Set UseActivities = 0 Where DataYear = '2015' And Description = 'Task 4' And OffSubjectID = 485"
        resultID = libr.Updater(strSourceDB, strSQL)
        strSQL = "Update SubjectCriteria Set UseActivities = 0 Where DataYear = '2015' And Description = 'Task 5' And OffSubjectID = 485"
        resultID = libr.Updater(strSourceDB, strSQL)
        strSQL = "Update SubjectCriteria Set UseActivities = 0 Where DataYear = '2015' And Description = 'Task 6' And OffSubjectID = 485"
        resultID = libr.Updater(strSourceDB, strSQL)
        strSQL = "Update SubjectCriteria Set UseActivities = 0 Where DataYear = '2015' And Description = 'Test 2' And OffSubjectID = 485"
        resultID = libr.Updater(strSourceDB, strSQL)
        strSQL = "Update SubjectCriteria Set UseActivities = 0 Where DataYear = '2015' And Description = 'Task 7' And OffSubjectID = 485"
        resultID = libr.Updater(strSourceDB, strSQL)
    End Sub

    ''' <summary>
    ''' Reweights official subject 107. Tasks 1, 2, 5 and 6 get 33.33 and Tests 1 and 2 get 33.34,
    ''' so any two 33.33 values plus one 33.34 add up to exactly 100.
    ''' </summary>
    Sub FixEngFAL7()
        Dim strSQL As String
        Dim resultID As Integer
        strSQL = "Update SubjectCriteria Set Weighting = 33.33, FixedWeight = 33.33 Where DataYear = '2015' And Description = 'Task 1' And OffSubjectID = 107"
        resultID = libr.Updater(strSourceDB, strSQL)
        strSQL = "Update SubjectCriteria Set Weighting = 33.33, FixedWeight = 33.33 Where DataYear = '2015' And Description = 'Task 2' And OffSubjectID = 107"
        resultID = libr.Updater(strSourceDB, strSQL)
        strSQL = "Update SubjectCriteria Set Weighting = 33.33, FixedWeight = 33.33 Where DataYear = '2015' And Description = 'Task 5' And OffSubjectID = 107"
        resultID = libr.Updater(strSourceDB, strSQL)
        strSQL = "Update SubjectCriteria Set Weighting = 33.33, FixedWeight = 33.33 Where DataYear = '2015' And Description = 'Task 6' And OffSubjectID = 107"
        resultID = libr.Updater(strSourceDB, strSQL)
        strSQL = "Update SubjectCriteria Set Weighting = 33.34, FixedWeight = 33.34 Where DataYear = '2015' And Description = 'Test 1' And OffSubjectID = 107"
        resultID = libr.Updater(strSourceDB, strSQL)
        strSQL = "Update SubjectCriteria Set Weighting = 33.34, FixedWeight = 33.34 Where DataYear = '2015' And Description = 'Test 2' And OffSubjectID = 107"
        resultID = libr.Updater(strSourceDB, strSQL)
        ' Test 2 also gets an SBA weight and fixed SBA weight of 6.7.
        strSQL = "Update SubjectCriteria Set SBAWeight = 6.7, FixedSBAWeight = 6.7 Where DataYear = '2015' And Description = 'Test 2' And OffSubjectID = 107"
        resultID = libr.Updater(strSourceDB, strSQL)
        ' UseActivities is then switched off for eight descriptions; Test 1 is not among them and
        ' keeps its flag.
        strSQL = "Update SubjectCriteria Set UseActivities = 0 Where DataYear = '2015' And Description = 'Task 1' And OffSubjectID = 107"
        resultID = libr.Updater(strSourceDB, strSQL)
        strSQL = "Update SubjectCriteria Set UseActivities = 0 Where DataYear = '2015' And Description = 'Task 2' And OffSubjectID = 107"
        resultID = libr.Updater(strSourceDB, strSQL)
        strSQL = "Update SubjectCriteria Set UseActivities = 0 Where DataYear = '2015' And Description = 'Task 3' And OffSubjectID = 107"
        resultID = libr.Updater(strSourceDB, strSQL)
        strSQL = "Update SubjectCriteria Set UseActivities = 0 Where DataYear = '2015' And Description = 'Task 4' And OffSubjectID = 107"
        resultID = libr.Updater(strSourceDB, strSQL)
        strSQL = "Update SubjectCriteria Set UseActivities = 0 Where DataYear = '2015' And Description = 'Task 5' And OffSubjectID = 107"
        resultID = libr.Updater(strSourceDB, strSQL)
        strSQL = "Update SubjectCriteria Set UseActivities = 0 Where DataYear = '2015' And Description = 'Task 6' And OffSubjectID = 107"
        resultID = libr.Updater(strSourceDB, strSQL)
        strSQL = "Update SubjectCriteria Set UseActivities = 0 Where DataYear = '2015' And Description = 'Test 2' And OffSubjectID = 107"
        resultID = libr.Updater(strSourceDB, strSQL)
        strSQL = "Update SubjectCriteria Set UseActivities = 0 Where DataYear = '2015' And Description = 'Task 7' And OffSubjectID = 107"
        resultID = libr.Updater(strSourceDB, strSQL)
    End Sub

    ''' <summary>
    ''' Same eight UseActivities updates as the second part of FixEngFAL7, applied to official
    ''' subject 108.
    ''' </summary>
    Sub FixEngFAL8()
        Dim strSQL As String
        Dim resultID As Integer
        strSQL = "Update SubjectCriteria Set UseActivities = 0 Where DataYear = '2015' And Description = 'Task 1' And OffSubjectID = 108"
        resultID = libr.Updater(strSourceDB, strSQL)
        strSQL = "Update SubjectCriteria Set UseActivities = 0 Where DataYear = '2015' And Description = 'Task 2' And OffSubjectID = 108"
        resultID = libr.Updater(strSourceDB, strSQL)
        strSQL = "Update SubjectCriteria Set UseActivities = 0 Where DataYear = '2015' And Description = 'Task 3' And OffSubjectID = 108"
        resultID = libr.Updater(strSourceDB, strSQL)
        strSQL = "Update SubjectCriteria Set UseActivities = 0 Where DataYear = '2015' And Description = 'Task 4' And OffSubjectID = 108"
        resultID = libr.Updater(strSourceDB, strSQL)
        strSQL = "Update SubjectCriteria Set UseActivities = 0 Where DataYear = '2015' And Description = 'Task 5' And OffSubjectID = 108"
        resultID = libr.Updater(strSourceDB, strSQL)
        strSQL = "Update SubjectCriteria Set UseActivities = 0 Where DataYear = '2015' And Description = 'Task 6' And OffSubjectID = 108"
        resultID = libr.Updater(strSourceDB, strSQL)
        strSQL = "Update SubjectCriteria Set UseActivities = 0 Where DataYear = '2015' And Description = 'Test 2' And OffSubjectID = 108"
        resultID = libr.Updater(strSourceDB, strSQL)
        strSQL = "Update SubjectCriteria Set UseActivities = 0 Where DataYear = '2015' And Description = 'Task 7' And OffSubjectID = 108"
        resultID = libr.Updater(strSourceDB, strSQL)
    End Sub
    ''' <summary>
    ''' Same eight UseActivities updates, applied to official subject 109.
    ''' </summary>
    Sub FixEngFAL9()
        Dim strSQL As String
        Dim resultID As Integer
        strSQL = "Update SubjectCriteria Set UseActivities = 0 Where DataYear = '2015' And Description = 'Task 1' And OffSubjectID = 109"
        resultID = libr.Updater(strSourceDB, strSQL)
        strSQL = "Update SubjectCriteria Set UseActivities = 0 Where DataYear = '2015' And Description = 'Task 2' And OffSubjectID = 109"
        resultID = libr.Updater(strSourceDB, strSQL)
        strSQL = "Update SubjectCriteria Set UseActivities = 0 Where DataYear = '2015' And Description = 'Task 3' And OffSubjectID = 109"
        resultID = libr.Updater(strSourceDB, strSQL)
        strSQL = "Update SubjectCriteria Set UseActivities = 0 Where DataYear = '2015' And Description = 'Task 4' And OffSubjectID = 109"
        resultID = libr.Updater(strSourceDB, strSQL)
        strSQL = "Update SubjectCriteria Set UseActivities = 0 Where DataYear = '2015' And Description = 'Task 5' And OffSubjectID = 109"
        resultID = libr.Updater(strSourceDB, strSQL)
        strSQL = "Update SubjectCriteria Set UseActivities = 0 Where DataYear = '2015' And Description = 'Task 6' And OffSubjectID = 109"
        resultID = libr.Updater(strSourceDB, strSQL)
        strSQL = "Update SubjectCriteria Set UseActivities = 0 Where DataYear = '2015' And Description = 'Test 2' And OffSubjectID = 109"
        resultID = libr.Updater(strSourceDB, strSQL)
        strSQL = "Update SubjectCriteria Set UseActivities = 0 Where DataYear = '2015' And Description = 'Task 7' And OffSubjectID = 109"
        resultID = libr.Updater(strSourceDB, strSQL)
    End Sub
    ''' <summary>
    ''' Copies criterion scores and weights from official subject 15 onto the matching criteria of
    ''' official subject 112 in one data year, after first aligning the 'Oral 3' heading.
    ''' </summary>
    Sub FixEnglishFAL12()
        Dim ds As New DataSet
        Dim intRows, i, resultID, intFixedCS, intFixedSBAWeight As Integer
        Dim Description, strSQL, DateAdded As String
        Dim crWeight, crSBAWeight As Double

        ' Must run before the select. Once subject 15's 'Oral 3' is under Term2, the copy below
        ' looks for a Term2 'Oral 3' on subject 112.
        strSQL = "Update SubjectCriteria Set  SubHeading = 'Term2' Where OffSubjectID = 15 And DataYear = '2015' And Description = 'Oral 3'"
        resultID = libr.Updater(strSourceDB, strSQL)
        strSQL = "Select Description, CriterionScore, Weighting, SBAWeight, SubHeading, DateAdded From SubjectCriteria Where OffSubjectID = 15 And DataYear = '2015'"
        ds = libr.GetResult(strSourceDB, strSQL)
        intRows = ds.Tables(0).Rows.Count
        Dim UpSQL, SubHead, DaAdded As String
        For i = 0 To intRows - 1
            Description = ds.Tables(0).Rows(i)("Description").ToString
            intFixedCS = Convert.ToInt32(ds.Tables(0).Rows(i)("CriterionScore"))
            crWeight = Convert.ToDouble(ds.Tables(0).Rows(i)("Weighting"))
            crSBAWeight = Convert.ToDouble(ds.Tables(0).Rows(i)("SBAWeight"))
            SubHead = ds.Tables(0).Rows(i)("SubHeading").ToString
            DaAdded = ds.Tables(0).Rows(i)("DateAdded").ToString
            ' Rows are matched on both Description and SubHeading, so a subject-112 criterion
            ' under a different heading is left alone. Example: subject 15's Term1 'Task 1' with
            ' weight 25 updates only subject 112's Term1 'Task 1', which then gets weight and
            ' fixed weight 25.
            strSQL = "Update SubjectCriteria Set CriterionScore = " & intFixedCS & ", Weighting = " & crWeight.ToString(System.Globalization.CultureInfo.InvariantCulture) & ", FixedWeight = " & crWeight.ToString(System.Globalization.CultureInfo.InvariantCulture) & ", SBAWeight = " & crSBAWeight.ToString(System.Globalization.CultureInfo.InvariantCulture) & ", FixedSBAWeight = " & crSBAWeight.ToString(System.Globalization.CultureInfo.InvariantCulture) & ", SubHeading = '" & SubHead & "' Where OffSubjectID = 112 And DataYear = '2015' And Description = '" & Description & "' And SubHeading = '" & SubHead & "'"
            resultID = libr.Updater(strSourceDB, strSQL)
        Next i
        ' Applied last, so subject 112's 'Oral 3' ends up under Term2 with weights 6 and 2
        ' whatever the copy loop did to it.
        strSQL = "Update SubjectCriteria Set  SubHeading = 'Term2', Weighting = 6, FixedWeight = 6, SBAWeight = 2, FixedSBAWeight = 2 Where OffSubjectID = 112 And DataYear = '2015' And Description = 'Oral 3'"
        resultID = libr.Updater(strSourceDB, strSQL)
    End Sub

    ''' <summary>
    ''' For each official subject ID in intSubArray that has no SubjectCriteria rows in the data
    ''' year, copies all of that subject's tasks from the check-tool dataset into SubjectCriteria.
    ''' </summary>
    Sub AddTechSub()
        Dim ds, dsTemp, dsCat, dsTemp1 As New DataSet
        Dim intRows, i, intFixedCS, newResultID, resultID, intFixedSBAWeight, intOffSubID, intOffCriterionID As Integer
        Dim SubName, Description, strSubjID, strSQL, strInsertSQL, DateAdded As String
        Dim crWeight, crSBAWeight As Double
        ' The two arrays are paired by index, so entry i of the IDs must belong to entry i of the
        ' names. Adding a subject means adding to both arrays at the same position.
        Dim intSubArray() As Integer = {100, 97}
        Dim strSubArray() As String = {"Engineering Graphics and Design (Gr 12)", "Electrical Technology (Gr 12)"}
        Dim getrows() As DataRow
        Dim getrow As DataRow
        Dim strGrade, SubID2 As String
        Dim SubjID, intGrade, intOffSubjID As Integer
        Dim strTerm, strTaskID, strDescVern As String
        Dim intTaskID, intOffSubjectID As Integer
        Dim intTaskType, intUseActivities, intSBATask, intCommonTest As Integer
        For i = 0 To intSubArray.Length - 1
            strSQL = "Select Description From SubjectCriteria Where OffSubjectID = " & intSubArray(i) & " And DataYear= '2015'"
            dsCat = libr.GetResult(strSourceDB, strSQL)
            ' A subject that already has at least one criterion in the data year is skipped, so a
            ' rerun does not add a second set for it.
            If dsCat.Tables(0).Rows.Count = 0 Then
                strSubjID = "SELECT TaskID, Subject, Grade, Term, TaskDesc, RawMark, FixedRawMark, TermWeight, FixedTermWeight, SBAWeight, FixedSBAWeight, DateAdded, Year, SubjectLevel, UseActivity, TaskType, SBATask, OffSubID, OffCriterionID, Phase, CommonTest FROM Tasks Where Subject = '" & strSubArray(i) & "'"
                SubID2 = "SELECT SubjID, SubjName, SubjLocalID FROM SubjectsOfficial"
                ds = libr.GetResult("CheckToolDataSet.mdb", strSubjID)
                dsTemp1 = libr.GetResult(strSourceDB, SubID2)
                intRows = ds.Tables(0).Rows.Count
                For x = 0 To intRows - 1
                    intTaskID = Convert.ToInt32(ds.Tables(0).Rows(x)("TaskID"))
                    SubName = ds.Tables(0).Rows(x)("Subject").ToString
                    getrows = dsTemp1.Tables(0).Select("SubjName = '" & SubName & "'")
                    ' The last matching SubjectsOfficial row wins. If none matches, SubjID and
                    ' intOffSubjID keep the values from the previous task, or 0 before the first
                    ' one.
                    For Each getrow In getrows
                        SubjID = Convert.ToInt32(getrow("SubjLocalID"))
                        intOffSubjID = Convert.ToInt32(getrow("SubjID"))
                    Next
                    intGrade = Convert.ToInt32(ds.Tables(0).Rows(x)("Grade"))
                    crWeight = Convert.ToDouble(ds.Tables(0).Rows(x)("TermWeight"))
                    crSBAWeight = Convert.ToDouble(ds.Tables(0).Rows(x)("SBAWeight"))
                    intFixedCS = Convert.ToInt32(ds.Tables(0).Rows(x)("RawMark"))
                    intCommonTest = Convert.ToInt32(ds.Tables(0).Rows(x)("CommonTest"))
                    intUseActivities = Convert.ToInt32(ds.Tables(0).Rows(x)("UseActivity"))
                    intSBATask = Convert.ToInt32(ds.Tables(0).Rows(x)("SBATask"))
                    strDescVern = ds.Tables(0).Rows(x)("TaskDesc").ToString
                    strTerm = ds.Tables(0).Rows(x)("Term").ToString
                    DateAdded = ds.Tables(0).Rows(x)("DateAdded").ToString
                    ' Built like the insert in FixHomeLanguage10, but grade, term, UseActivity,
                    ' SBATask and CommonTest come from the task row. For example, TermWeight 25
                    ' and SBAWeight 12.5 are written as Weighting and FixedWeight 25 and as
                    ' SBAWeight and FixedSBAWeight 12.5.
                    strInsertSQL = "INSERT INTO SubjectCriteria (Subjectid, Description, Grade, Weighting, SubjectLevel, CriterionScore, DataYear, SubHeading, DateAdded, Type, UseActivities, SBATask, SBAWeight, FixedWeight, FixedSBAWeight, OffSubjectID, RecLocked, Status, DescriptionVern, QuarterlyTest) Values (" _
                                                        & SubjID & ", '" & strDescVern & "', " & intGrade & ", " & crWeight.ToString(System.Globalization.CultureInfo.InvariantCulture) & ", 'OG', " & intFixedCS & ", '2015', '" & strTerm & "', #" & DateAdded & "#, 'CASS', " & intUseActivities & ", " & intSBATask & ", " & crSBAWeight.ToString(System.Globalization.CultureInfo.InvariantCulture) & ", " & crWeight.ToString(System.Globalization.CultureInfo.InvariantCulture) & ", " & crSBAWeight.ToString(System.Globalization.CultureInfo.InvariantCulture) & ", " & intOffSubjID & ", -1, 0, '" & strDescVern & "', " & intCommonTest & ")"
                    newResultID = libr.Updater(strSourceDB, strInsertSQL)
                Next x
            End If

        Next i

    End Sub

    ''' <summary>
    ''' Same flow as AddTechSub for nine First Additional Language subjects: grades 10 to 12 of
    ''' three languages.
    ''' </summary>
    Sub AddFirstAddFET()
        Dim ds, dsTemp, dsCat, dsTemp1 As New DataSet
        Dim intRows, i, intFixedCS, newResultID, resultID, intFixedSBAWeight, intOffSubID, intOffCriterionID As Integer
        Dim SubName, Description, strSubjID, strSQL, strInsertSQL, DateAdded As String
        Dim crWeight, crSBAWeight As Double
        ' Nine IDs, paired by position with the nine names on the next line.
        Dim intSubArray() As Integer = {231, 232, 233, 439, 440, 441, 473, 474, 475}
        Dim strSubArray() As String = {"IsiXhosa First Additional Language (Gr 10)", "IsiXhosa First Additional Language (Gr 11)", "IsiXhosa First Additional Language (Gr 12)", "Sesotho First Additional Language (Gr 10)", "Sesotho First Additional Language (Gr 11)", "Sesotho First Additional Language (Gr 12)", "Setswana First Additional Language (Gr 10)", "Setswana First Additional Language (Gr 11)", "Setswana First Additional Language (Gr 12)"}
        Dim getrows() As DataRow
        Dim getrow As DataRow
        Dim strGrade, SubID2 As String
        Dim SubjID, intGrade, intOffSubjID As Integer
        Dim strTerm, strTaskID, strDescVern As String
        Dim intTaskID, intOffSubjectID As Integer
        Dim intTaskType, intUseActivities, intSBATask, intCommonTest As Integer
        For i = 0 To intSubArray.Length - 1
            strSQL = "Select Description From SubjectCriteria Where OffSubjectID = " & intSubArray(i) & " And DataYear= '2015'"
            dsCat = libr.GetResult(strSourceDB, strSQL)
            If dsCat.Tables(0).Rows.Count = 0 Then
                strSubjID = "SELECT TaskID, Subject, Grade, Term, TaskDesc, RawMark, FixedRawMark, TermWeight, FixedTermWeight, SBAWeight, FixedSBAWeight, DateAdded, Year, SubjectLevel, UseActivity, TaskType, SBATask, OffSubID, OffCriterionID, Phase, CommonTest FROM Tasks Where Subject = '" & strSubArray(i) & "'"
                SubID2 = "SELECT SubjID, SubjName, SubjLocalID FROM SubjectsOfficial"
                ds = libr.GetResult("CheckToolDataSet.mdb", strSubjID)
                dsTemp1 = libr.GetResult(strSourceDB, SubID2)
                intRows = ds.Tables(0).Rows.Count
                For x = 0 To intRows - 1
                    intTaskID = Convert.ToInt32(ds.Tables(0).Rows(x)("TaskID"))
                    SubName = ds.Tables(0).Rows(x)("Subject").ToString
                    getrows = dsTemp1.Tables(0).Select("SubjName = '" & SubName & "'")
                    For Each getrow In getrows
                        SubjID = Convert.ToInt32(getrow("SubjLocalID"))
                        intOffSubjID = Convert.ToInt32(getrow("SubjID"))
                    Next
                    intGrade = Convert.ToInt32(ds.Tables(0).Rows(x)("Grade"))
                    crWeight = Convert.ToDouble(ds.Tables(0).Rows(x)("TermWeight"))
                    crSBAWeight = Convert.ToDouble(ds.Tables(0).Rows(x)("SBAWeight"))
                    intFixedCS = Convert.ToInt32(ds.Tables(0).Rows(x)("RawMark"))
                    intCommonTest = Convert.ToInt32(ds.Tables(0).Rows(x)("CommonTest"))
                    intUseActivities = Convert.ToInt32(ds.Tables(0).Rows(x)("UseActivity"))
                    intSBATask = Convert.ToInt32(ds.Tables(0).Rows(x)("SBATask"))
                    strDescVern = ds.Tables(0).Rows(x)("TaskDesc").ToString
                    strTerm = ds.Tables(0).Rows(x)("Term").ToString
                    DateAdded = ds.Tables(0).Rows(x)("DateAdded").ToString
                    strInsertSQL = "INSERT INTO SubjectCriteria (Subjectid, Description, Grade, Weighting, SubjectLevel, CriterionScore, DataYear, SubHeading, DateAdded, Type, UseActivities, SBATask, SBAWeight, FixedWeight, FixedSBAWeight, OffSubjectID, RecLocked, Status, DescriptionVern, QuarterlyTest) Values (" _
                                       & SubjID & ", '" & strDescVern & "', " & intGrade & ", " & crWeight.ToString(System.Globalization.CultureInfo.InvariantCulture) & ", 'OG', " & intFixedCS & ", '2015', '" & strTerm & "', #" & DateAdded & "#, 'CASS', " & intUseActivities & ", " & intSBATask & ", " & crSBAWeight.ToString(System.Globalization.CultureInfo.InvariantCulture) & ", " & crWeight.ToString(System.Globalization.CultureInfo.InvariantCulture) & ", " & crSBAWeight.ToString(System.Globalization.CultureInfo.InvariantCulture) & ", " & intOffSubjID & ", -1, 0, '" & strDescVern & "', " & intCommonTest & ")"
                    newResultID = libr.Updater(strSourceDB, strInsertSQL)
                Next x
            End If
        Next i
    End Sub

    ''' <summary>
    ''' Same flow as AddTechSub for fifteen Second Additional Language subjects: grades 10 to 12 of
    ''' five languages.
    ''' </summary>
    Sub AddSecondAddFET()
        Dim ds, dsTemp, dsCat, dsTemp1 As New DataSet
        Dim intRows, i, intFixedCS, newResultID, resultID, intFixedSBAWeight, intOffSubID, intOffCriterionID As Integer
        Dim SubName, Description, strSubjID, strSQL, strInsertSQL, DateAdded As String
        Dim crWeight, crSBAWeight As Double
        ' Fifteen IDs in groups of three, paired by position with the names on the next line.
        Dim intSubArray() As Integer = {132, 133, 134, 35, 36, 37, 495, 496, 497, 253, 254, 255, 461, 462, 463}
        Dim strSubArray() As String = {"English Second Additional Language (Gr 10)", "English Second Additional Language (Gr 11)", "English Second Additional Language (Gr 12)", "Afrikaans Second Additional Language (Gr 10)", "Afrikaans Second Additional Language (Gr 11)", "Afrikaans Second Additional Language (Gr 12)", "Setswana Second Additional Language (Gr 10)", "Setswana Second Additional Language (Gr 11)", "Setswana Second Additional Language (Gr 12)", "IsiXhosa Second Additional Language (Gr 10)", "IsiXhosa Second Additional Language (Gr 11)", "IsiXhosa Second Additional Language (Gr 12)", "Sesotho Second Additional Language (Gr 10)", "Sesotho Second Additional Language (Gr 11)", "Sesotho Second Additional Language (Gr 12)"}
        Dim getrows() As DataRow
        Dim getrow As DataRow
        Dim strGrade, SubID2 As String
        Dim SubjID, intGrade, intOffSubjID As Integer
        Dim strTerm, strTaskID, strDescVern As String
        Dim intTaskID, intOffSubjectID As Integer
        Dim intTaskType, intUseActivities, intSBATask, intCommonTest As Integer
        For i = 0 To intSubArray.Length - 1
            strSQL = "Select Description From SubjectCriteria Where OffSubjectID = " & intSubArray(i) & " And DataYear= '2015'"
            dsCat = libr.GetResult(strSourceDB, strSQL)
            If dsCat.Tables(0).Rows.Count = 0 Then
                strSubjID = "SELECT TaskID, Subject, Grade, Term, TaskDesc, RawMark, FixedRawMark, TermWeight, FixedTermWeight, SBAWeight, FixedSBAWeight, DateAdded, Year, SubjectLevel, UseActivity, TaskType, SBATask, OffSubID, OffCriterionID, Phase, CommonTest FROM Tasks Where Subject = '" & strSubArray(i) & "'"
                SubID2 = "SELECT SubjID, SubjName, SubjLocalID FROM SubjectsOfficial"
                ds = libr.GetResult("CheckToolDataSet.mdb", strSubjID)
                dsTemp1 = libr.GetResult(strSourceDB, SubID2)
                intRows = ds.Tables(0).Rows.Count
                For x = 0 To intRows - 1
                    intTaskID = Convert.ToInt32(ds.Tables(0).Rows(x)("TaskID"))
                    SubName = ds.Tables(0).Rows(x)("Subject").ToString
                    getrows = dsTemp1.Tables(0).Select("SubjName = '" & SubName & "'")
                    For Each getrow In getrows
                        SubjID = Convert.ToInt32(getrow("SubjLocalID"))
                        intOffSubjID = Convert.ToInt32(getrow("SubjID"))
                    Next
                    intGrade = Convert.ToInt32(ds.Tables(0).Rows(x)("Grade"))
                    crWeight = Convert.ToDouble(ds.Tables(0).Rows(x)("TermWeight"))
                    crSBAWeight = Convert.ToDouble(ds.Tables(0).Rows(x)("SBAWeight"))
                    intFixedCS = Convert.ToInt32(ds.Tables(0).Rows(x)("RawMark"))
                    intCommonTest = Convert.ToInt32(ds.Tables(0).Rows(x)("CommonTest"))
                    intUseActivities = Convert.ToInt32(ds.Tables(0).Rows(x)("UseActivity"))
                    intSBATask = Convert.ToInt32(ds.Tables(0).Rows(x)("SBATask"))
                    strDescVern = ds.Tables(0).Rows(x)("TaskDesc").ToString
                    strTerm = ds.Tables(0).Rows(x)("Term").ToString
                    DateAdded = ds.Tables(0).Rows(x)("DateAdded").ToString

                    strInsertSQL = "INSERT INTO SubjectCriteria (Subjectid, Description, Grade, Weighting, SubjectLevel, CriterionScore, DataYear, SubHeading, DateAdded, Type, UseActivities, SBATask, SBAWeight, FixedWeight, FixedSBAWeight, OffSubjectID, RecLocked, Status, DescriptionVern, QuarterlyTest) Values (" _
                                & SubjID & ", '" & strDescVern & "', " & intGrade & ", " & crWeight.ToString(System.Globalization.CultureInfo.InvariantCulture) & ", 'OG', " & intFixedCS & ", '2015', '" & strTerm & "', #" & DateAdded & "#, 'CASS', " & intUseActivities & ", " & intSBATask & ", " & crSBAWeight.ToString(System.Globalization.CultureInfo.InvariantCulture) & ", " & crWeight.ToString(System.Globalization.CultureInfo.InvariantCulture) & ", " & crSBAWeight.ToString(System.Globalization.CultureInfo.InvariantCulture) & ", " & intOffSubjID & ", -1, 0, '" & strDescVern & "', " & intCommonTest & ")"
                    newResultID = libr.Updater(strSourceDB, strInsertSQL)
                Next x
            End If
        Next i
    End Sub


    ''' <summary>
    ''' Links each official subject to the school's subject by code. For every Subjects row, it sets
    ''' SubjLocalID to that row's Id on the SubjectsOfficial rows whose SubjLuritsCode equals the
    ''' row's Code.
    ''' </summary>
    Sub ManageSubjects2()
        Dim ds As New DataSet
        Dim i, intRows, intSubjID, intOffSubjectID, newResultID, resultID As Integer
        Dim strSQL, strSubjCode, strInsertSQL As String
        strSQL = "Select Id, Code, OfficialSubjectID From Subjects"
        ds = libr.GetResult(strSourceDB, strSQL)
        intRows = ds.Tables(0).Rows.Count
        For i = 0 To intRows - 1
            ' All three conversions share one Try, so a null OfficialSubjectID also resets a valid
            ' Id. Example: Id 5 with a null OfficialSubjectID becomes Id 0 and code '0', and the
            ' update then sets SubjLocalID = 0 where the code is '0'.
            Try
                intSubjID = Convert.ToInt32(ds.Tables(0).Rows(i)("Id"))
                intOffSubjectID = Convert.ToInt32(ds.Tables(0).Rows(i)("OfficialSubjectID"))
                strSubjCode = ds.Tables(0).Rows(i)("Code").ToString
            Catch ex As Exception
                intSubjID = 0
                intOffSubjectID = 0
                strSubjCode = "0"
            End Try
            strInsertSQL = "Update SubjectsOfficial Set SubjLocalID = " & intSubjID & " Where SubjLuritsCode = '" & strSubjCode & "'"
            resultID = libr.Updater(strSourceDB, strInsertSQL)
        Next i

    End Sub

    ''' <summary>
    ''' Points SubjectCriteria rows at the school's own subject. For every Subjects row, it sets
    ''' Subjectid to that row's Id on all criteria whose OffSubjectID equals the row's
    ''' OfficialSubjectID.
    ''' </summary>
    Sub ManageSubjects()
        Dim ds As New DataSet
        Dim i, intRows, intSubjID, intOffSubjectID, newResultID, resultID As Integer
        Dim strSQL, strUpdateSQL As String
        strSQL = "Select Id, OfficialSubjectID From Subjects"
        ds = libr.GetResult(strSourceDB, strSQL)
        intRows = ds.Tables(0).Rows.Count
        For i = 0 To intRows - 1
            ' A conversion failure sets both values to 0, so the update then writes Subjectid = 0
            ' on criteria whose OffSubjectID is 0.
            Try
                intSubjID = Convert.ToInt32(ds.Tables(0).Rows(i)("Id"))
                intOffSubjectID = Convert.ToInt32(ds.Tables(0).Rows(i)("OfficialSubjectID"))
            Catch ex As Exception
                intSubjID = 0
                intOffSubjectID = 0
            End Try
            strUpdateSQL = "Update SubjectCriteria Set Subjectid = " & intSubjID & " Where OffSubjectID = " & intOffSubjectID
            resultID = libr.Updater(strSourceDB, strUpdateSQL)
        Next i

    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click

    End Sub
End Class
