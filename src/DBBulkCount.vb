Imports System.Data.OleDb
Imports System.IO
Imports System.Globalization
Imports System.Drawing.Printing
Imports iTextSharp
Imports iTextSharp.text
Imports iTextSharp.text.pdf
Imports iTextSharp.text.html
Imports Microsoft.Office.Interop

''' <summary>
''' Windows form that works through a folder of school .mdb databases in one of two modes. In count
''' mode it writes learner-count rows for each school into the CountedDB table of
''' CheckToolDataSet.mdb. With chkCertificate ticked it instead grades each school Pass or Fail into
''' the in-memory DQCriteria table. The certificate buttons then summarise DQCriteria by circuit or
''' district and pass the tables to PrintCertificate through MyVar. Lstdatabase is the shared work
''' list: browsing fills it with file paths, and every validation and duplicate scan walks it in
''' list order.
''' </summary>
Public Class DBBulkCount
    ''' <summary>
    ''' Helper used for queries and updates against both the school databases and
    ''' CheckToolDataSet.mdb. Each of its GetResult, GetResultDT and Updater calls takes a database
    ''' path and SQL text.
    ''' </summary>
    Dim libr As New Library
    Dim dbpath As String
    Dim EmisNr As String
    Dim file As String
    ''' <summary>
    ''' Overwritten by every GetInformation and GetCountInformation call, so it holds the connection
    ''' string of the most recent query only.
    ''' </summary>
    Dim strConn As String
    ''' <summary>
    ''' Holds the DQCriteria table built by certificate-mode validation. The three certificate
    ''' handlers read it rather than querying again, so they only see schools from the last
    ''' validation run with chkCertificate ticked. A fresh certificate run replaces it.
    ''' </summary>
    Dim dsDT As New DataSet
    Dim aString As String
    Dim path As String
    Dim aSchool As String
    Dim EmisCode As String
    Dim newFilename As String
    ''' <summary>
    ''' Advanced by each Progress call and used to pick which Lstdatabase entry Progress shows. It
    ''' therefore has to start at zero and grow by one per database processed.
    ''' </summary>
    Dim cnt As Int32
    'Reports
    Dim strRepDirectory As String = "C:\Program Files\SAMSCheckToolTORBETIX\Reports"
    'Learner_info section
    Dim qry As String = "SELECT * FROM General_Info"
    Dim query As String = "SELECT * FROM NW_Master_List"
    Dim StrQry As String = "SELECT * FROM GlobalSec"
    Dim qry1 As String = "SELECT * FROM Learner_Info"
    Dim qry2 As String = "SELECT * FROM LuritsDatabaseDeployment"
    Dim qry3 As String = "SELECT * FROM General_Info"
    Dim qry4 As String = "SELECT * FROM tblCheck_Database_Status"
    Dim qry5 As String = "SELECT * FROM NW_Master_List"
    Dim qry6 As String = "SELECT * FROM Educators"
    ''' <summary>
    ''' Crosstab over the current year's report cycles. It returns one row for the year, with
    ''' DataYear first and then one column per ReportCycles.Name holding the count of
    ''' LearnerPromotion rows for that cycle. The RIGHT JOIN keeps cycles that have no promotion
    ''' rows, and they count as 0. The year is fixed when the form is created, not when the query
    ''' runs.
    ''' </summary>
    Dim QryTermsMarks As String = "TRANSFORM Count(LearnerPromotion.LearnerId) AS CountOfLearnerId " & _
   "SELECT ReportCycles.DataYear FROM LearnerPromotion RIGHT JOIN ReportCycles ON LearnerPromotion.ReportId = ReportCycles.CycleId " & _
   "WHERE (((ReportCycles.DataYear)='" & DateTime.Now.Year & "')) GROUP BY ReportCycles.DataYear PIVOT ReportCycles.Name;"

    ''' <summary>
    ''' Sweeps ProgressBar1 from 0 to 10000 in one tight loop. It then labels the bar with the
    ''' Lstdatabase entry at position cnt − 1 and logs "n of total" to the console. Because cnt is
    ''' incremented first, the first call shows item 0, the second item 1, and so on.
    ''' </summary>
    Private Sub Progress()
        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = 10000
        cnt += 1


        For i = 0 To ProgressBar1.Maximum
            ProgressBar1.Value = i
            ' The handler set here stays active after the loop ends. If cnt − 1 lies past the last
            ' list item, the lookup below jumps to ErrHandler and the sub ends without writing the
            ' console line.
            On Error GoTo ErrHandler
        Next

        ProgressBar1.Text = Lstdatabase.Items(cnt - 1)
        Console.WriteLine("Validating File\s.......  " & cnt & "  of  " & Lstdatabase.Items.Count)
ErrHandler:
        On Error GoTo 10 'End Processing
10:
        On Error Resume Next
    End Sub
    ''' <summary>
    ''' Empties the database list and the bar before a new folder is chosen, so entries from an
    ''' earlier folder are never validated together with the new ones.
    ''' </summary>
    Private Sub Reset()
        Lstdatabase.Items.Clear()
        ProgressBar1.Value = 0
    End Sub

    ''' <summary>
    ''' Runs any SQL text against the Access file at strDBPath through the ACE OLE DB provider and
    ''' returns the result sets that Fill produces. The adapter opens and closes the connection
    ''' itself. Callers also send INSERT and DELETE statements through here and ignore the returned
    ''' DataSet, so this is the general execute path for CheckToolDataSet.mdb as well as for the
    ''' school files.
    ''' </summary>
    Public Function GetInformation(ByVal strDBPath As String, ByVal strSQLST As String) As DataSet
        Dim dsInformation As New DataSet
        Dim strErrMessage As String = ""
        Try
            strConn = "Provider=Microsoft.ACE.OLEDB.12.0; Data Source=" & strDBPath & ";Jet OLEDB:Database Password=YOUR_DB_PASSWORD;"
            Dim oleConn As New OleDbConnection(strConn)
            Dim oleCmd As New OleDbCommand
            oleCmd.Connection = oleConn
            oleCmd.CommandText = strSQLST
            oleCmd.CommandType = CommandType.Text

            Dim oleAdapt As New OleDbDataAdapter(oleCmd)
            oleAdapt.Fill(dsInformation)
        Catch ex As Exception

            ' When the first fill throws, the identical connection string and command are built
            ' and filled once more. An exception from this second attempt is not caught here and
            ' reaches the caller.
            strConn = "Provider=Microsoft.ACE.OLEDB.12.0; Data Source=" & strDBPath & ";Jet OLEDB:Database Password=YOUR_DB_PASSWORD;"
            Dim oleConn As New OleDbConnection(strConn)
            Dim oleCmd As New OleDbCommand
            oleCmd.Connection = oleConn
            oleCmd.CommandText = strSQLST
            oleCmd.CommandType = CommandType.Text

            Dim oleAdapt As New OleDbDataAdapter(oleCmd)
            oleAdapt.Fill(dsInformation)

        End Try
        Return dsInformation
    End Function
    ''' <summary>
    ''' Same query path as GetInformation, except that a failure is shown in a message box and an
    ''' empty DataSet with no tables is returned. Callers index Tables(0) straight away, so that
    ''' case turns into a second exception inside the caller's own Try, which reports it again.
    ''' </summary>
    Public Function GetCountInformation(ByVal strDBPath As String, ByVal strSQLST As String) As DataSet
        Dim dsInformation As New DataSet
        Dim strErrMessage As String = ""
        Try
            strConn = "Provider=Microsoft.ACE.OLEDB.12.0; Data Source=" & strDBPath & ";Jet OLEDB:Database Password=YOUR_DB_PASSWORD;"
            Dim oleConn As New OleDbConnection(strConn)
            Dim oleCmd As New OleDbCommand
            oleCmd.Connection = oleConn
            oleCmd.CommandText = strSQLST
            oleCmd.CommandType = CommandType.Text

            Dim oleAdapt As New OleDbDataAdapter(oleCmd)
            oleAdapt.Fill(dsInformation)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        Return dsInformation
    End Function
    ''' <summary>
    ''' Lists every subfolder of Txtpath and takes the text after the last backslash as EmisNr. Each
    ''' name is shown in Lstdatabase and recorded in the Feedbackfiles table of the fixed
    ''' CheckToolDataSet.mdb. Each folder gets its own INSERT, so running this twice on the same
    ''' folder inserts the same names again.
    ''' </summary>
    Public Sub GetFilesFeedback()

        Dim directories As String() = System.IO.Directory.GetDirectories(Txtpath.Text)
        Dim EmisNr As String
        Dim QryEmislist As String
        Dim dsEmislist As DataSet
        Dim s As String
        For Each folder In directories
            s = CStr(folder)
            ' LastIndexOf is zero-based and Mid is one-based, so adding 2 starts the substring
            ' just past the backslash. For C:\Data\12345 the backslash is at index 7, and Mid(s,
            ' 9) returns 12345.
            EmisNr = Mid(s, s.LastIndexOf("\") + 2)
            Lstdatabase.Items.Add(EmisNr)
            ' Single quotes in the folder name are doubled so the whole name stays inside the SQL
            ' string literal.
            QryEmislist = "INSERT INTO Feedbackfiles (EmisNO) values('" & EmisNr.Replace("'", "''") & "')"
            dsEmislist = GetInformation("C:\\Count Databases\\CheckToolDataSet.mdb", QryEmislist)
        Next
    End Sub

    ''' <summary>
    ''' Adds the full path of each file directly in the chosen folder, not its subfolders, whose
    ''' path contains ".mdb". The test is case-sensitive and matches anywhere in the path, so x.MDB
    ''' is skipped while x.mdb.bak is kept. These full paths are the database locations the
    ''' validation loops and the duplicate scan open later.
    ''' </summary>
    Public Sub GetFilesDirectory()
        Dim strFile, aString As String
        Dim Files As String() = System.IO.Directory.GetFiles(Txtpath.Text)
        For Each File As String In Files
            strFile = CStr(File)
            If strFile.Contains(".mdb") Then
                Lstdatabase.Items.Add(File)
            End If
        Next
    End Sub
    ''' <summary>
    ''' Counts the rows whose subject total falls outside the allowed band for their grade. It
    ''' expects Grade and SubTotal columns, one row per learner and grade, as produced by the
    ''' count-mode subjects query. The bands are: grades 0–3 need 3–4 subjects, 4–6 need 6–8, 7–9
    ''' need 9–11, and 10–12 need 6–11. Example: a grade 5 row with SubTotal 9 is above 8 and is
    ''' counted, while a grade 11 row with 7 lies within 6–11 and is not.
    ''' </summary>
    Public Function ManageSubjects(ByVal ds As DataSet) As Integer
        Dim cFirst As Integer
        Dim SubTotal As Integer
        Dim strGrade As Integer
        Dim iCount As Integer = ds.Tables(0).Rows.Count
        Dim CntFirst As Integer = 0

        For i = 0 To iCount - 1
            ' A null Grade comes from the LEFT JOIN when a learner has no LearnerSubjects rows,
            ' and such rows are not counted. Grade -1 and any grade outside -1 to 12 are not
            ' counted either; the latter match no Case.
            If (ds.Tables(0).Rows(i)("Grade").GetType().ToString() = "System.DBNull") Then
                CntFirst += 0
            Else
                strGrade = Convert.ToInt32(ds.Tables(0).Rows(i)("Grade"))
                SubTotal = Convert.ToInt32(ds.Tables(0).Rows(i)("SubTotal"))
                Select Case strGrade
                    Case -1
                        CntFirst += 0
                    Case 0 To 3
                        If SubTotal < 3 Or SubTotal > 4 Then
                            CntFirst += 1
                        End If
                    Case 4 To 6
                        If SubTotal < 6 Or SubTotal > 8 Then
                            CntFirst += 1
                        End If
                    Case 7 To 9
                        If SubTotal < 9 Or SubTotal > 11 Then
                            CntFirst += 1
                        End If
                    Case 10 To 12
                        If SubTotal < 6 Or SubTotal > 11 Then
                            CntFirst += 1
                        End If
                End Select
            End If
        Next

        Return CntFirst
    End Function
    ''' <summary>
    ''' Starts a fresh list for each browse. The list is cleared before the dialog opens, and files
    ''' are listed whenever SelectedPath is non-empty. The dialog's OK or Cancel result is not
    ''' itself checked.
    ''' </summary>
    Private Sub btnBrowseSource_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowseSource.Click
        Call Reset()
        FolderBrowserDialog1.ShowDialog()
        Txtpath.Text = FolderBrowserDialog1.SelectedPath
        If Txtpath.Text <> "" Then Call GetFilesDirectory()
    End Sub
    ''' <summary>
    ''' Sends a DELETE through GetInformation to CheckToolDataSet.mdb. The file is named by a
    ''' relative path, so it is resolved against the process's current directory.
    ''' </summary>
    Public Sub DeleteCertRecords()
        Dim Qry As String = "Delete CountedDB.* FROM CounteCert;"
        Dim dsDelete As DataSet

        dsDelete = GetInformation("CheckToolDataSet.mdb", Qry)
    End Sub
    ''' <summary>
    ''' Validates every database in Lstdatabase in one of two modes. With chkCertificate ticked,
    ''' each school becomes a Pass or Fail row in dsDT's DQCriteria table, the duplicate scan runs,
    ''' and dgvCertificate shows the result. Otherwise each school's count figures are inserted into
    ''' CountedDB, and dgvCount shows that table. A failure on one database is reported and the loop
    ''' moves on to the next, leaving no row for the failed one.
    ''' </summary>
    Private Sub BtnCountValidate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCountValidate.Click
        If chkCertificate.Checked Then
            dgvCertificate.Visible = True
            dgvCount.Visible = False
            Dim Term As Integer
            ' Term is 0 for Monthly and otherwise the number after "Term ", so "Term 3" gives 3.
            ' Any other text makes the conversion throw before any database is opened.
            If cmbTerm.Text = "Monthly" Then
                Term = 0
            Else
                Term = Convert.ToInt32(cmbTerm.Text.Replace("Term ", ""))
            End If
            If Lstdatabase.Items.Count >= 1 Then
                ' Top 1 with literal placeholders yields one row whose column names and types
                ' shape the DQCriteria table; SchoolInfo only supplies that row. The row is
                ' removed after the loop, and that removal relies on it staying at index 0.
                Dim StrSql As String = "SELECT Top 1 '' As EmisCode,'' As SchoolName,'' As Region,'' As District,'' As Circuit, 0 As LearnerNo, 0 As LearnerPromo, 0 As LearnerClass, 0 As LuritsApproved, 0 As AsignSubjects, '' As SaceNo, '' As TLoad, '' As Result FROM SchoolInfo"
                dsDT = libr.GetResultDT("CheckToolDataSet.mdb", "DQCriteria", StrSql)
                'check number of databases
                Dim strDB As String
                Dim iCntPF, iCnt As Integer
                Dim EmisNo As String = ""
                Dim School As String = ""
                Dim CircuitSchool As String = ""
                iCntPF = 0
                iCnt = 0
                Dim databases As Integer = Lstdatabase.Items.Count
                For i = 0 To Lstdatabase.Items.Count - 1
                    Try
                        strDB = Lstdatabase.Items(i).ToString
                        School = ""
                        CircuitSchool = ""
                        Dim QryEMIS As String = "SELECT EmisCode FROM General_Info"
                        ' The school's code comes from its own General_Info. It is then parsed as
                        ' an invariant decimal so it can be compared as a number in the
                        ' NWMasterList lookup; for example, " 600123 " becomes 600123. If there is
                        ' no row or the code does not parse, School and CircuitSchool stay empty
                        ' and no Pass override applies later.
                        Dim dsEMIS As DataSet = libr.GetResult(strDB, QryEMIS)
                        If dsEMIS.Tables(0).Rows.Count > 0 Then
                            EmisNo = dsEMIS.Tables(0).Rows(0).Item(0).ToString
                            Dim emisValue As Decimal
                            If Decimal.TryParse(EmisNo, NumberStyles.AllowLeadingWhite Or NumberStyles.AllowTrailingWhite Or NumberStyles.AllowLeadingSign Or NumberStyles.AllowDecimalPoint, CultureInfo.InvariantCulture, emisValue) Then
                                Dim QrySchool As String = "SELECT [FUNDING TYPE],[SCHOOL TYPE] FROM " & "[" & "NWMasterList" & "]" & " Where [EMIS NUMBER] = " & emisValue.ToString(CultureInfo.InvariantCulture)
                                Dim dsSchool As DataSet = libr.GetResult("CheckToolDataSet.mdb", QrySchool)

                                If dsSchool.Tables(0).Rows.Count > 0 Then
                                    School = dsSchool.Tables(0).Rows(0).Item("FUNDING TYPE").ToString
                                    CircuitSchool = dsSchool.Tables(0).Rows(0).Item("SCHOOL TYPE").ToString
                                End If
                            End If
                        End If
                        'check the emis no

                        Dim iTotalLearners As Integer
                        Dim iLearners_No_Class As Integer
                        Dim iLearners_No_Assign As Integer
                        Dim iLURITS_Not_Approved As Integer
                        ' Reads Rows(0) again without the earlier row-count check. A database with
                        ' an empty General_Info therefore throws here, and the Catch reports it
                        ' without adding a row.
                        Dim str As String = dsEMIS.Tables(0).Rows(0).Item("EmisCode").ToString
                        ' The school's name, DISTRICT, APO and CLUSTER come from the central
                        ' SchoolInfo table in CheckToolDataSet.mdb, not from the school file. If
                        ' the code has no SchoolInfo row, the Rows(0) reads further down throw.
                        Dim QrySchInfo As String = "SELECT EmisNo, SCHOOLNAME, DISTRICT, APO, CLUSTER FROM SchoolInfo Where EmisNo = " & "'" & str.Replace("'", "''") & "'"
                        ' Every learner query shares the filter Status 'C' and Grade >= 0, so each
                        ' gap worked out below is taken from the same set of current learners.
                        Dim QryLearner As String = "Select Count(ID) From Learner_Info Where Status = " & "'" & "C" & "'" & " And Learner_Info.Grade >= 0"
                        Dim QrySubjects As String = "SELECT Learner_Info.LearnerID, Count(learnerSubjects.SubjectId) AS CountOfSubjectId, Learner_Info.Grade FROM Learner_Info LEFT JOIN learnerSubjects ON Learner_Info.ID = learnerSubjects.LearnerId WHERE Learner_Info.Status = 'C' And Learner_Info.Grade >= 0 GROUP BY Learner_Info.LearnerID, Learner_Info.Grade"
                        Dim datayear As String = DateTime.Now.Year

                        Dim QryCAPS As String = "SELECT EducatorSubjectsTaught.EducatorId, Educators.FName, Educators.SName, EducatorSubjectsTaught.SubjectId, EducatorSubjectsTaught.SubjectCode, SACE " & _
                        "FROM Educators INNER JOIN EducatorSubjectsTaught ON Educators.EdID = EducatorSubjectsTaught.EducatorId " & _
                        "WHERE(((EducatorSubjectsTaught.DataYear) = '" & datayear & "'))"
                        Dim dsCAPS As DataSet = libr.GetResult(strDB, QryCAPS)

                        Dim QryTerms As String
                        Dim dsTerms As DataSet = New DataSet()
                        ' Promotion rows are only fetched for a numbered term. In Monthly mode
                        ' dsTerms stays an empty DataSet and is never indexed.
                        If cmbTerm.Text <> "Monthly" Then
                            QryTerms = "SELECT reportcycles.Term, reportcycles.Datayear, LearnerPromotion.PromotionDecision FROM reportcycles INNER JOIN LearnerPromotion ON reportcycles.CycleId = LearnerPromotion.ReportId" & _
                                       " WHERE reportcycles.Term=" & Term & " AND reportcycles.Datayear='" & DateTime.Now.Year & "'"
                            dsTerms = libr.GetResult(strDB, QryTerms)
                        End If

                        Dim QryLearnerClass As String = "SELECT * FROM(Learner_Info) WHERE (((Learner_Info.Status)='C') AND ((Learner_Info.Class)>0)) And Learner_Info.Grade >= 0"
                        Dim QryLurits As String = "SELECT  * FROM Learner_Info WHERE Learner_Info.Status='C' AND TSStatusFlag>1 And Learner_Info.Grade >= 0"
                        Dim dsSchinfo As DataSet = libr.GetResult("CheckToolDataSet.mdb", QrySchInfo)
                        Dim dsLearners As DataSet = libr.GetResult(strDB, QryLearner)
                        Dim DsSubjects As DataSet = libr.GetResult(strDB, QrySubjects)
                        Dim dsLeaClass As DataSet = libr.GetResult(strDB, QryLearnerClass)
                        Dim dsLurit As DataSet = libr.GetResult(strDB, QryLurits)
                        'initialize variables
                        EmisNo = dsSchinfo.Tables(0).Rows(0).Item("EmisNo").ToString
                        Dim strSchName As String = dsSchinfo.Tables(0).Rows(0).Item("SCHOOLNAME").ToString
                        Dim strSchRegion As String = dsSchinfo.Tables(0).Rows(0).Item("DISTRICT").ToString
                        Dim strSchDistrict As String = dsSchinfo.Tables(0).Rows(0).Item("APO").ToString
                        Dim strSchCircuit As String = dsSchinfo.Tables(0).Rows(0).Item("CLUSTER").ToString

                        ' Each gap is the total number of learners minus the rows that meet a
                        ' condition. Example: 200 learners and 195 subject groups give 5 learners
                        ' without subjects, and 190 promotion rows for the term give 10 learners
                        ' without a decision.
                        iTotalLearners = Convert.ToInt32(dsLearners.Tables(0).Rows(0).Item(0))
                        iLearners_No_Assign = iTotalLearners - DsSubjects.Tables(0).Rows.Count
                        If cmbTerm.Text <> "Monthly" Then
                            iLearners_No_Class = iTotalLearners - dsTerms.Tables(0).Rows.Count
                        Else
                            iLearners_No_Class = 0
                        End If

                        ' Learners whose Class is not above 0. The next gap counts learners whose
                        ' TSStatusFlag is not above 1.
                        iLURITS_Not_Approved = iTotalLearners - dsLeaClass.Tables(0).Rows.Count

                        Dim iPromoDecision As Integer = iTotalLearners - dsLurit.Tables(0).Rows.Count

                        ' The promotion query is not limited to current learners, so the
                        ' difference can go negative; it is clamped at zero.
                        If iLearners_No_Class < 0 Then
                            iLearners_No_Class = 0
                        End If

                        ' Figures map to columns as follows: iLearners_No_Class goes to
                        ' LearnerPromo, iLURITS_Not_Approved to LearnerClass, iPromoDecision to
                        ' LuritsApproved, and iLearners_No_Assign to AsignSubjects.
                        Dim dr As DataRow = dsDT.Tables("DQCriteria").NewRow()
                        dr("EmisCode") = EmisNo.ToString()
                        dr("SchoolName") = strSchName.ToString()
                        dr("Region") = strSchRegion.ToString()
                        dr("District") = strSchDistrict.ToString()
                        dr("Circuit") = strSchCircuit.ToString()
                        dr("LearnerNo") = iTotalLearners
                        dr("LearnerPromo") = iLearners_No_Class
                        dr("LearnerClass") = iLURITS_Not_Approved
                        dr("LuritsApproved") = iPromoDecision
                        dr("AsignSubjects") = iLearners_No_Assign
                        ' Fail is the default. A school can only reach Pass here when no learner
                        ' lacks a class, a TSStatusFlag above 1 or subjects. Even then it passes
                        ' only if its share of learners without a promotion decision is 5% or
                        ' less.
                        dr("Result") = "Fail"
                        If iLURITS_Not_Approved = 0 And iPromoDecision = 0 And iLearners_No_Assign = 0 Then
                            ' CInt rounds half to even. 9 of 200 is 4.5, which rounds to 4 (Pass);
                            ' 11 of 200 is 5.5, which rounds to 6 (Fail). In Monthly mode the gap
                            ' is 0, so the share is 0 and the school passes.
                            Dim iTotalPF As Integer = CInt(iLearners_No_Class / iTotalLearners * 100)

                            If iTotalPF > 5 Then
                                dr("Result") = "Fail"
                                iCntPF += 1
                            Else
                                dr("Result") = "Pass"
                                iCnt += 1
                            End If
                        End If
                        ' INDEPENDENT funding or the SPECIAL SCHOOL type forces Pass after the
                        ' counters have already been updated. Such a school therefore adds to iCnt
                        ' only if it had passed on its own figures.
                        If School = "INDEPENDENT" Then
                            dr("Result") = "Pass"
                        End If
                        If CircuitSchool = "SPECIAL SCHOOL" Then
                            dr("Result") = "Pass"
                        End If
                        dsDT.Tables("DQCriteria").Rows.Add(dr)
                    Catch ex As Exception
                        MessageBox.Show(Lstdatabase.Items(i).ToString, ex.Message, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    End Try

                Next
                ' The duplicate scan runs only after every database has been read. It can also
                ' disable the certificate buttons and open the Duplicates form.
                Call CheckDuplicates()
                ' iCnt counts only schools that passed on their own figures. Any failure, Pass
                ' override or skipped database leaves it below the database count and disables all
                ' three certificate buttons; for example, 10 databases with 9 passes disables
                ' them.
                If databases > iCnt Then
                    btnCircuitCert.Enabled = False
                    btnDistrictCert.Enabled = False
                    btnProvCert.Enabled = False
                End If
                ' Removes the placeholder row from the template query. AcceptChanges makes the
                ' deletion final, so the row is gone from the table that the grid and
                ' MyVar.dtSchoolResult receive.
                dsDT.Tables(0).Rows(0).Delete()
                dsDT.Tables(0).AcceptChanges()
                MyVar.dtSchoolResult = dsDT.Tables("DQCriteria")
                dgvCertificate.DataSource = dsDT.Tables("DQCriteria")
            End If
        Else
            ' CountedDB is emptied first, so the grid afterwards shows only the schools from this
            ' run.
            Call DeleteRecords()
            dgvCertificate.Visible = False
            dgvCount.Visible = True
            Dim i As Integer
            Dim strDB As String = ""
            If Lstdatabase.Items.Count >= 1 Then
                strDB = Lstdatabase.Items(i)
                For i = 0 To Lstdatabase.Items.Count - 1
                    Try
                        Dim strdatabase As String = Lstdatabase.Items(i).ToString
                        Dim QrySchInfo As String
                        ' Joins General_Info with every __Patches row and keeps the first row by
                        ' Patch_Ver descending, which pairs the school's details with its highest
                        ' patch version. The columns are read by position below, so their order
                        ' here must not change.
                        QrySchInfo = "SELECT TOP 1 General_Info.Region, General_Info.District, General_Info.Circuit, General_Info.EmisCode, General_Info.SchoolName, Telephone3,Email, [__Patches].Patch_Ver FROM General_Info, __Patches ORDER BY [__Patches].Patch_Ver DESC;"

                        Dim QryLearnerClass As String = "SELECT Count(Learner_Info.ID) AS No_Class FROM Learner_Info Where (((Learner_Info.Status)='c') AND ((Learner_Info.Class)=0)) And Learner_Info.Grade >= 0"
                        Dim QryLearnerAssign As String = "SELECT Count(Learner_Info.ID) AS No_Assign_Class FROM Learner_Info Where (((Learner_Info.Status)='c') AND ((Learner_Info.AssignClass)=No)) And Learner_Info.Grade >= 0"
                        Dim qryLearners As String = "SELECT Count(Learner_Info.ID) AS Total_Learners FROM Learner_Info Where (((Learner_Info.Status)='c')) And Learner_Info.Grade >= 0"
                        Dim qryLurits As String = "SELECT Count(Learner_Info.ID) AS Lurits FROM Learner_Info Where (((Learner_Info.TSStatusFlag)=1) AND ((Learner_Info.Status)='c')) And Learner_Info.Grade >= 0"
                        ' Returns one row per learner and LearnerSubjects grade, with the subject
                        ' count as SubTotal. ManageSubjects turns this into the number of
                        ' out-of-band rows stored as Subjects_No.
                        Dim qrysubjects As String = "SELECT Learner_Info.ID, Learner_Info.SName, Learner_Info.FName, LearnerSubjects.Grade, Count(LearnerSubjects.LearnerId) AS SubTotal FROM Learner_Info LEFT JOIN LearnerSubjects ON Learner_Info.ID = LearnerSubjects.LearnerId WHERE (((Learner_Info.Status)='C') AND ((Learner_Info.Grade)>=0)) GROUP BY Learner_Info.ID, Learner_Info.SName, Learner_Info.FName, LearnerSubjects.Grade ORDER BY LearnerSubjects.Grade"

                        Dim dsSchInfo As DataSet = GetInformation(strdatabase, QrySchInfo)
                        Dim dsClass As DataSet = GetCountInformation(strdatabase, QryLearnerClass.ToString)
                        Dim dsAssign As DataSet = GetCountInformation(strdatabase, QryLearnerAssign.ToString)
                        Dim dsLearners As DataSet = GetCountInformation(strdatabase, qryLearners.ToString)
                        Dim dsLurits As DataSet = GetCountInformation(strdatabase, qryLurits.ToString)
                        Dim dssubjs As DataSet = GetCountInformation(strdatabase, qrysubjects.ToString)
                        Dim dsYear As DataSet = GetCountInformation(strdatabase, QryTermsMarks.ToString)

                        ' Values that go into quoted SQL literals have single quotes doubled. The
                        ' school name, telephone and e-mail instead have them replaced with a
                        ' backtick, so A'B is stored as A`B.
                        Dim strRegion As String = dsSchInfo.Tables(0).Rows(0).Item(0).ToString.Replace("'", "''")
                        Dim strDistrict As String = dsSchInfo.Tables(0).Rows(0).Item(1).ToString.Replace("'", "''")
                        Dim StrCircuit As String = dsSchInfo.Tables(0).Rows(0).Item(2).ToString.Replace("'", "''")
                        Dim strEmis As String = dsSchInfo.Tables(0).Rows(0).Item(3).ToString.Replace("'", "''")
                        Dim strSchool As String = dsSchInfo.Tables(0).Rows(0).Item(4).ToString.Replace("'", "`")
                        Dim strCell As String = dsSchInfo.Tables(0).Rows(0).Item(5).ToString.Replace("'", "`")
                        Dim strEmail As String = dsSchInfo.Tables(0).Rows(0).Item(6).ToString.Replace("'", "`")
                        Dim strPatch As String = dsSchInfo.Tables(0).Rows(0).Item(7).ToString.Replace("'", "''")
                        Dim subCount As Integer = ManageSubjects(dssubjs)

                        Dim strTotals As String = dsLearners.Tables(0).Rows(0).Item(0).ToString
                        Dim strClasses As String
                        Dim strAssigns As Integer
                        Dim strLurits As String
                        ' When a count query returns no row, the figure is 0, converted to the
                        ' string or integer type of the variable.
                        If dsClass.Tables(0).Rows.Count <> 0 Then
                            strClasses = dsClass.Tables(0).Rows(0).Item(0).ToString()
                        Else
                            strClasses = 0
                        End If
                        If dsAssign.Tables(0).Rows.Count <> 0 Then
                            strAssigns = dsAssign.Tables(0).Rows(0).Item(0).ToString()
                        Else
                            strAssigns = 0
                        End If
                        If dsLurits.Tables(0).Rows.Count <> 0 Then
                            strLurits = dsLurits.Tables(0).Rows(0).Item(0).ToString()
                        Else
                            strLurits = 0
                        End If

                        Dim term1 As String = ""
                        Dim term2 As String = ""
                        Dim term3 As String = ""
                        Dim term4 As String = ""

                        ' The pivot columns after DataYear are taken by position into Term1 to
                        ' Term4. A year with fewer report cycles leaves the remaining terms empty,
                        ' and any columns past the fourth are ignored.
                        If dsYear.Tables(0).Rows.Count <> 0 Then
                            If dsYear.Tables(0).Columns.Count > 1 Then term1 = dsYear.Tables(0).Rows(0).Item(1).ToString()
                            If dsYear.Tables(0).Columns.Count > 2 Then term2 = dsYear.Tables(0).Rows(0).Item(2).ToString()
                            If dsYear.Tables(0).Columns.Count > 3 Then term3 = dsYear.Tables(0).Rows(0).Item(3).ToString()
                            If dsYear.Tables(0).Columns.Count > 4 Then term4 = dsYear.Tables(0).Rows(0).Item(4).ToString()
                        End If

                        ' Values bind by position to the column list, so strRegion is written to
                        ' District and strDistrict to Region. Every value, numbers included, is
                        ' sent as a quoted string.
                        Dim strInsert As String = "INSERT INTO CountedDB (District, Region, Circuit, EmisCode, SchoolName,PrincipalCell,Email,Total_Learners, " & _
                        " Learners_No_Class, Learners_No_Assign, LURITS_Not_Approved , PatchVersion, Subjects_No,Term1,Term2,Term3,Term4) " & _
                        "values('" & strRegion & "', '" & strDistrict & "', '" & StrCircuit & "', '" & strEmis & "', '" & strSchool & "', '" & strCell & "','" & strEmail & "','" & strTotals.ToString & "', '" & strClasses.ToString _
                                         & "', '" & strAssigns.ToString & "', '" & strLurits.ToString & "', '" & strPatch & "', '" & _
                                         subCount.ToString & "','" & term1.ToString & "','" & term2.ToString & "','" & term3.ToString & "','" & term4.ToString & "')"

                        Dim iResult As Integer = libr.Updater("CheckToolDataSet.mdb", strInsert)

                    Catch ex As Exception
                        MsgBox(ex.Message.ToString)
                    End Try

                Next

                ' Once all inserts are done, the whole CountedDB table is read back and bound to
                ' the grid.
                Dim QryDatabse As String = "SELECT CountedDB.* FROM CountedDB;"
                Dim dsSelect As DataSet = GetInformation("CheckToolDataSet.mdb", QryDatabse)
                dgvCount.DataSource = dsSelect.Tables(0)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds the Duplicates table in CheckToolDataSet.mdb from every database in Lstdatabase,
    ''' then finds ID numbers that appear more than once. Learners and educators with Status 'C' are
    ''' both copied, tagged Learner or Educator, along with their school's General_Info details. The
    ''' result is stored in MyVar.dtDuplicates. Any match disables the certificate buttons and opens
    ''' the Duplicates form modally.
    ''' </summary>
    Public Sub CheckDuplicates()
        'pick learners
        Dim strSQL As String = "Delete * From Duplicates"
        ' The table is emptied first, so matches only ever come from the databases in the current
        ' list.
        Dim iResult As Integer = libr.Updater("CheckToolDataSet.mdb", strSQL)
        Dim str As String = "Select IDno, SName, FName, EmisNo, SchoolName, District, Circuit, Region, Grade, TheDate, LearnerEdu FROM Duplicates;"
        Dim Constr As String = "Provider=Microsoft.ACE.OLEDB.12.0; Data Source=CheckToolDataSet.mdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD;"
        Dim da As OleDbDataAdapter = New OleDbDataAdapter(str, New OleDbConnection(Constr))
        ' The command builder derives an INSERT from the SELECT, and da.Update uses it to write
        ' the rows added to dt.
        Dim cbr As OleDbCommandBuilder = New OleDbCommandBuilder(da)
        Dim dt As DataTable = New DataTable()
        ' Filling after the delete yields an empty table with the Duplicates columns, which the
        ' new rows are added to.
        da.Fill(dt)
        Dim iCount As Integer = Lstdatabase.Items.Count
        For i = 0 To Lstdatabase.Items.Count - 1
            Dim strDB As String = Lstdatabase.Items(i).ToString

            Dim Qschool As String = "Select SchoolName, District, Circuit, EmisCode, Region From General_Info"
            ' Unlike the count queries, learners here are not filtered by grade, so learners with
            ' negative grades are checked for duplicates too.
            Dim QLearners As String = "Select IDNo, SName, FName, Grade, TheDate From Learner_Info Where Status = " & "'" & "C" & "'"
            Dim qEducators As String = "Select IDNumber, SName, FName, DateJoined From Educators Where Status = " & "'" & "C" & "'"

            Dim dsSchool As DataSet = libr.GetResult(strDB, Qschool)
            Dim dsLearners As DataSet = libr.GetResult(strDB, QLearners)
            Dim dsSaes As DataSet = libr.GetResult(strDB, qEducators)
            Dim iLearners As Integer = dsLearners.Tables(0).Rows.Count
            Dim iEducators As Integer = dsSaes.Tables(0).Rows.Count
            ' A database without a General_Info row is skipped entirely, since every copied row
            ' needs the school's details.
            If dsSchool.Tables(0).Rows.Count > 0 Then
                'Insert Learners
                For j = 0 To iLearners - 1
                    Dim dr As DataRow = dt.NewRow()
                    dr("IDno") = dsLearners.Tables(0).Rows(j).Item("IDNo").ToString
                    dr("SName") = dsLearners.Tables(0).Rows(j).Item("SName").ToString
                    dr("FName") = dsLearners.Tables(0).Rows(j).Item("FName").ToString
                    dr("EmisNo") = dsSchool.Tables(0).Rows(0).Item("EmisCode").ToString
                    dr("SchoolName") = dsSchool.Tables(0).Rows(0).Item("SchoolName").ToString
                    dr("District") = dsSchool.Tables(0).Rows(0).Item("District").ToString
                    dr("Circuit") = dsSchool.Tables(0).Rows(0).Item("Circuit").ToString
                    dr("Region") = dsSchool.Tables(0).Rows(0).Item("Region").ToString
                    dr("Grade") = dsLearners.Tables(0).Rows(j).Item("Grade").ToString
                    dr("TheDate") = dsLearners.Tables(0).Rows(j).Item("TheDate").ToString
                    dr("LearnerEdu") = "Learner"
                    dt.Rows.Add(dr)
                Next

                'Insert Educators
                For x = 0 To iEducators - 1
                    Dim dr As DataRow = dt.NewRow()
                    dr("IDno") = dsSaes.Tables(0).Rows(x).Item("IDNumber").ToString
                    dr("SName") = dsSaes.Tables(0).Rows(x).Item("SName").ToString
                    dr("FName") = dsSaes.Tables(0).Rows(x).Item("FName").ToString
                    dr("EmisNo") = dsSchool.Tables(0).Rows(0).Item("EmisCode").ToString
                    dr("SchoolName") = dsSchool.Tables(0).Rows(0).Item("SchoolName").ToString
                    dr("District") = dsSchool.Tables(0).Rows(0).Item("District").ToString
                    dr("Circuit") = dsSchool.Tables(0).Rows(0).Item("Circuit").ToString
                    dr("Region") = dsSchool.Tables(0).Rows(0).Item("Region").ToString
                    dr("Grade") = ""
                    dr("TheDate") = dsSaes.Tables(0).Rows(x).Item("DateJoined").ToString
                    dr("LearnerEdu") = "Educator"
                    dt.Rows.Add(dr)
                Next
                ' Update runs once per database. Rows written in earlier passes are already marked
                ' unchanged, so each row is inserted only once.
                da.Update(dt)
            End If
        Next
        ' Keeps the rows whose IDNo occurs more than once in Duplicates and is not empty. Example:
        ' the same IDNo held by a learner in one school and an educator in another returns both
        ' rows, placed next to each other by the ORDER BY.
        Dim Squery As String = "SELECT IDNo, SName, FName, EmisNo, SchoolName, District, Circuit, Region, LearnerEdu, Grade, TheDate FROM(Duplicates) WHERE ((([IDNo]) In (SELECT [IDNo] FROM [Duplicates] As Tmp GROUP BY [IDNo] HAVING Count(*)>1 ) " & _
            "And ([IDNo])<>'')) ORDER BY IDNo "

        Dim dsResultsD As DataSet = libr.GetResult("CheckToolDataSet.mdb", Squery)
        MyVar.dtDuplicates = dsResultsD.Tables(0)
        If dsResultsD.Tables(0).Rows.Count > 0 Then
            btnCircuitCert.Enabled = False
            btnDistrictCert.Enabled = False
            btnProvCert.Enabled = False
            Dim frm As New Duplicates
            frm.ShowDialog()
        End If
    End Sub
    ''' <summary>
    ''' Empties CountedDB through GetInformation before a count-mode run refills it.
    ''' </summary>
    Public Sub DeleteRecords()
        Dim Qry As String = "Delete CountedDB.* FROM CountedDB;"
        Dim dsDelete As DataSet

        dsDelete = GetInformation("CheckToolDataSet.mdb", Qry)
    End Sub
    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        Me.Close()
    End Sub

    Private Sub chbViewMax_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chbViewMax.CheckedChanged
        Call PanelPosition()
    End Sub
    ''' <summary>
    ''' In maximised view, controls are sized and placed relative to the form size read after
    ''' maximising. Otherwise the fixed design sizes and positions are restored. Example: a form
    ''' width of 1920 puts btnBrowseSource at x 1785 and makes each grid 1420 wide.
    ''' </summary>
    Public Sub PanelPosition()

        Dim ScreenWidth As Integer
        Dim ScreenHeight As Integer
        If chbViewMax.Checked = True Then
            Me.WindowState = FormWindowState.Maximized
            ScreenWidth = Me.Size.Width
            ScreenHeight = Me.Size.Height
            gbOptions.Width = ScreenWidth - 30

            gbDisplay.Width = ScreenWidth - 30
            gbDisplay.Height = ScreenHeight - 190
            Lstdatabase.Height = ScreenHeight - 210
            dgvCertificate.Height = ScreenHeight - 220
            dgvCount.Height = ScreenHeight - 220
            dgvCertificate.Width = ScreenWidth - 500
            dgvCount.Width = ScreenWidth - 500

            Txtpath.Width = ScreenWidth - 170
            btnBrowseSource.Location = New Point(ScreenWidth - 135, 20)
            BtnCountValidate.Location = New Point(ScreenWidth - 135, 55)
            cmbTerm.Location = New Point(ScreenWidth - 350, 58)
            chkCertificate.Location = New Point(ScreenWidth - 250, 60)

            'buttons
            ProgressBar1.Location = New Point(16, ScreenHeight - 70)
            btnCircuitCert.Location = New Point(455, ScreenHeight - 70)
            btnDistrictCert.Location = New Point(645, ScreenHeight - 70)
            btnProvCert.Location = New Point(835, ScreenHeight - 70)
            btnExport.Location = New Point(1024, ScreenHeight - 70)
            BtNDuplicates.Location = New Point(1217, ScreenHeight - 70)
            btnBack.Location = New Point(1350, ScreenHeight - 70)
        Else
            ' The normal branch does not move BtNDuplicates, so it keeps whatever location the
            ' last maximised layout gave it, while btnBack takes x 1217 here.
            Me.WindowState = FormWindowState.Normal
            gbOptions.Size = New Size(1345, 94)
            gbDisplay.Size = New Size(1343, 441)
            Lstdatabase.Size = New Size(447, 404)
            dgvCertificate.Size = New Size(873, 404)
            dgvCount.Size = New Size(873, 404)


            Txtpath.Size = New Size(1215, 22)
            btnBrowseSource.Location = New Point(1231, 20)
            BtnCountValidate.Location = New Point(1231, 55)
            cmbTerm.Location = New Point(1030, 58)
            chkCertificate.Location = New Point(1135, 60)

            'buttons
            ProgressBar1.Location = New Point(16, 556)
            btnCircuitCert.Location = New Point(552, 556)
            btnDistrictCert.Location = New Point(645, 556)
            btnProvCert.Location = New Point(835, 556)
            btnExport.Location = New Point(1024, 556)
            btnBack.Location = New Point(1217, 556)

        End If

    End Sub
    ''' <summary>
    ''' Copies a grid into a new, visible Excel workbook. Header texts go in row 1 and each grid row
    ''' in the row below its index; then the header row is bolded and the columns fitted. Excel is
    ''' left open for the user, and only the local references are released.
    ''' </summary>
    Public Sub ExportToExcel(ByVal dgv As DataGridView)
        Cursor.Current = Cursors.WaitCursor
        Dim xlApp As New Excel.Application
        Dim xlWorkBook As Excel.Workbook
        Dim xlWorkSheet As Excel.Worksheet
        Dim misValue As Object = System.Reflection.Missing.Value
        ' Short counters limit the export. A grid with more than 32767 rows or columns overflows
        ' when maxRow or maxCol is assigned, and the Catch shows the message.
        Dim iRow, iCol, maxCol, maxRow As Short
        Try
            xlWorkBook = xlApp.Workbooks.Add(misValue)
            xlWorkSheet = xlWorkBook.Worksheets(1)
            xlApp.Visible = True
            ' RowCount includes the grid's new-row placeholder when adding rows is allowed, in
            ' which case that blank row is exported too.
            maxRow = dgv.RowCount - 1
            maxCol = dgv.Columns.Count - 1

            'STORE COLUMN NAMES IN EXCEL WORKSHEET
            xlWorkSheet.Cells.Select()
            xlWorkSheet.Cells.Delete()
            For iCol = 0 To maxCol
                xlWorkSheet.Cells(1, iCol + 1).Value = dgv.Columns(iCol).HeaderText
            Next

            'LOOP THROUGH EACH ROW AND ADD VALUES TO EXCEL WORKSHEET
            For iRow = 0 To maxRow
                For iCol = 0 To maxCol
                    xlWorkSheet.Cells(iRow + 2, iCol + 1).value = dgv.Rows(iRow).Cells(iCol).Value
                Next
            Next

            xlWorkSheet.Rows("1:1").Font.FontStyle = "Bold"
            xlWorkSheet.Rows("1:1").Font.Size = 10
            xlWorkSheet.Cells.Columns.AutoFit()
            xlWorkSheet.Cells.Select()
            xlWorkSheet.Cells.EntireColumn.AutoFit()
            xlWorkSheet.Cells(1, 1).Select()
            xlWorkSheet = Nothing

        Catch ex As Exception
            MsgBox("Export Excel Error " & ex.Message)
        Finally
            Cursor.Current = Cursors.Default
            xlApp = Nothing
        End Try
    End Sub
    ''' <summary>
    ''' Exports whichever grid the last validation mode made visible.
    ''' </summary>
    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click
        If dgvCertificate.Visible = True Then
            Call ExportToExcel(dgvCertificate)
        Else
            If dgvCount.Visible = True Then
                Call ExportToExcel(dgvCount)
            Else
                MessageBox.Show("Nothing to export!")
            End If
        End If
    End Sub
    Private Sub BtnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    ''' <summary>
    ''' Builds the circuit certificate from DQCriteria. A new DistricDatatVersion row is inserted
    ''' and the highest ID is read back as the certificate's version number. DQCriteria rows are
    ''' grouped by Circuit; each group gets one DDQD row with master-list, collected, passed, failed
    ''' and outstanding counts. DistrictDetails gets one header row, and both tables plus the report
    ''' path reach PrintCertificate through MyVar.
    ''' </summary>
    Private Sub btnCircuitCert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCircuitCert.Click
        Try
            'Get Distric Data Qulity Version
            Dim DataVersConcat As String = Date.Now.Day & "/" & Date.Now.Month & "/" & Date.Now.Year
            Dim District As String
            Dim Qry As String
            Dim dsVersionNo As New DataSet
            Dim strSQL As String = "insert Into DistricDatatVersion (DataDate) Values('" & DataVersConcat & "')"
            Dim iResult As Integer = libr.Updater("CheckToolDataSet.mdb", strSQL)
            Dim Qry1 As String = "select Max(ID) from DistricDatatVersion"
            dsVersionNo = libr.GetResult("CheckToolDataSet.mdb", Qry1)

            'Get No of Circuits in the master list
            Dim dsMList As New DataSet
            ' Master-list totals per cluster, matched by name to each circuit below. A circuit
            ' with no matching cluster gets a master count of 0.
            Dim qryGroup As String = "SELECT SchoolInfo.CLUSTER, Count(SchoolInfo.EMISNO) AS MCount FROM(SchoolInfo) GROUP BY SchoolInfo.CLUSTER"
            dsMList = libr.GetResult("CheckToolDataSet.mdb", qryGroup)

            'Create new table for transfering data
            Dim tblDDQD As New DataTable("DDQD")
            'Add Data to the datatable
            tblDDQD.Columns.Add("AreaOffice")
            tblDDQD.Columns.Add("MasterListCount")
            tblDDQD.Columns.Add("CollectedCount")
            tblDDQD.Columns.Add("CollectedPassed")
            tblDDQD.Columns.Add("CollectedFailed")
            tblDDQD.Columns.Add("Outstanding")
            Dim iRecCount As Integer
            iRecCount = dsDT.Tables("DQCriteria").Rows.Count
            Dim DataQuality As Decimal
            Dim TP As Integer
            DataQuality = 0
            TP = 0
            Dim strArea As String = ""
            Dim strTotal As Integer
            Dim StrCircuit As String
            Dim iFailed As Integer = 0
            Dim iPassed As Integer = 0
            For k = 0 To iRecCount - 1
                StrCircuit = dsDT.Tables("DQCriteria").Rows(k).Item("Circuit").ToString
                ' strArea records each circuit already handled, wrapped in bars, so each circuit
                ' is summarised once. Rows A, B, A leave "|A||B|", and the third row is skipped;
                ' the bars stop a name from matching inside a longer one.
                If strArea.IndexOf("|" & StrCircuit & "|") = -1 Then
                    Dim dbRows() As DataRow = dsDT.Tables(0).Select("Circuit = '" & StrCircuit & "'")
                    Dim iFail As Integer = 0
                    Dim iPass As Integer = 0
                    Dim iCircuitFailed As Integer = 0
                    Dim iCircuitPassed As Integer = 0
                    For Each drCircuit In dbRows
                        If drCircuit("Result").ToString = "Pass" Then 'count total number of schools
                            iPassed += 1
                            iCircuitPassed += 1
                        Else
                            iFailed += 1
                            iCircuitFailed += 1
                        End If
                    Next

                    Dim dbrow() As DataRow = dsMList.Tables(0).Select("CLUSTER = '" & StrCircuit & "'")
                    Dim iMastCount As Integer = 0
                    For Each dr In dbrow
                        iMastCount = Convert.ToInt32(dr("MCount"))
                    Next

                    'update data table
                    Dim dr2 As DataRow = tblDDQD.NewRow()
                    dr2("AreaOffice") = StrCircuit
                    dr2("MasterListCount") = iMastCount
                    dr2("CollectedCount") = dbRows.Length
                    dr2("CollectedPassed") = iCircuitPassed
                    dr2("CollectedFailed") = iCircuitFailed
                    ' Outstanding is the number of schools not yet collected plus those collected
                    ' but failed. With a master count of 20 and 15 collected, 3 of them failed, it
                    ' is 20 − 15 + 3 = 8.
                    dr2("Outstanding") = iMastCount - dbRows.Length + iCircuitFailed
                    tblDDQD.Rows.Add(dr2)
                    strArea &= "|" & StrCircuit & "|"
                    strTotal += 1

                End If
            Next
            ' Overall share of passing schools across all circuits; 45 passes among 60 rows gives
            ' 75, shown as 75.00%.
            DataQuality = CDec(iPassed / (iFailed + iPassed) * 100)
            Dim tblDistrictDetail As New DataTable("DistrictDetails")
            tblDistrictDetail.Columns.Add("District")
            tblDistrictDetail.Columns.Add("DataQuality")
            tblDistrictDetail.Columns.Add("CertDate")
            tblDistrictDetail.Columns.Add("CertVersion")
            tblDistrictDetail.Columns.Add("VerNo")
            tblDistrictDetail.Columns.Add("CollectionType")

            Dim dr3 As DataRow = tblDistrictDetail.NewRow()
            ' The header names the area after the first DQCriteria row's circuit, so a run that
            ' spans several circuits is labelled with just that one.
            dr3("District") = dsDT.Tables(0).Rows(0).Item("Circuit").ToString
            dr3("DataQuality") = DataQuality.ToString("F2") & "%"
            dr3("CertDate") = (Date.Now.Day) & "/" & (Date.Now.Month) & "/" & (Date.Now.Year)
            ' CertVersion joins the area name, the version number and the day/month/year with no
            ' separators between them.
            dr3("CertVersion") = dsDT.Tables(0).Rows(0).Item("Circuit").ToString & dsVersionNo.Tables(0).Rows(0).Item(0) & Date.Now.Day & "/" & Date.Now.Month & "/" & Date.Now.Year
            dr3("VerNo") = dsVersionNo.Tables(0).Rows(0).Item(0).ToString
            dr3("CollectionType") = cmbTerm.Text & " : " & Date.Now.Year

            tblDistrictDetail.Rows.Add(dr3)
            MyVar.dtRD = tblDistrictDetail
            MyVar.dtDDD = tblDDQD

            MyVar.strReportPath = strRepDirectory & "\CDCVSC.rpt"
            Dim frm As New PrintCertificate
            frm.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Works like the circuit certificate but groups DQCriteria by District, which in certificate
    ''' mode holds SchoolInfo's APO. The master totals are counted per APO. The header uses the
    ''' first row's Region, which holds SchoolInfo's DISTRICT, and the report is DDCVSC.rpt.
    ''' </summary>
    Private Sub btnDistrictCert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDistrictCert.Click
        Try
            'Get Distric Data Qulity Version
            Dim DataVersConcat As String = Date.Now.Day & "/" & Date.Now.Month & "/" & Date.Now.Year
            Dim District As String
            Dim Qry As String
            Dim dsVersionNo As New DataSet
            Dim strSQL As String = "insert Into DistricDatatVersion (DataDate) Values('" & DataVersConcat & "')"
            Dim iResult As Integer = libr.Updater("CheckToolDataSet.mdb", strSQL)
            Dim Qry1 As String = "select Max(ID) from DistricDatatVersion"
            dsVersionNo = libr.GetResult("CheckToolDataSet.mdb", Qry1)

            'Get No of Circuits in the master list  
            Dim dsMList As New DataSet
            Dim qryGroup As String = "SELECT SchoolInfo.APO, Count(SchoolInfo.EMISNO) AS MCount FROM(SchoolInfo) GROUP BY SchoolInfo.APO"
            dsMList = libr.GetResult("CheckToolDataSet.mdb", qryGroup)

            'Create new table for transfering data
            Dim tblDDQD As New DataTable("DDQD")
            'Add Data to the datatable
            tblDDQD.Columns.Add("AreaOffice")
            tblDDQD.Columns.Add("MasterListCount")
            tblDDQD.Columns.Add("CollectedCount")
            tblDDQD.Columns.Add("CollectedPassed")
            tblDDQD.Columns.Add("CollectedFailed")
            tblDDQD.Columns.Add("Outstanding")
            Dim iRecCount As Integer
            iRecCount = dsDT.Tables("DQCriteria").Rows.Count

            Dim DataQuality As Decimal
            DataQuality = 0

            Dim TP As Integer
            TP = 0

            Dim strArea As String = ""
            Dim strTotal As Integer
            Dim StrAPO As String
            Dim iFailed As Integer = 0
            Dim iPassed As Integer = 0
            For k = 0 To iRecCount - 1
                StrAPO = dsDT.Tables("DQCriteria").Rows(k).Item("District").ToString
                ' Each District value is summarised once, tracked with the same bar-wrapped list
                ' used for circuits.
                If strArea.IndexOf("|" & StrAPO & "|") = -1 Then
                    Dim dbRows() As DataRow = dsDT.Tables(0).Select("District = '" & StrAPO & "'")
                    Dim iFail As Integer = 0
                    Dim iPass As Integer = 0
                    Dim iCircuitFailed As Integer = 0
                    Dim iCircuitPassed As Integer = 0
                    For Each drAPO In dbRows
                        If drAPO("Result").ToString = "Pass" Then 'count total number of schools
                            iPassed += 1
                            iCircuitPassed += 1
                        Else
                            iFailed += 1
                            iCircuitFailed += 1
                        End If
                    Next

                    Dim dbrow() As DataRow = dsMList.Tables(0).Select("APO = '" & StrAPO & "'")
                    Dim iMastCount As Integer = 0
                    For Each dr In dbrow
                        iMastCount = Convert.ToInt32(dr("MCount"))
                    Next

                    'update data table
                    Dim dr2 As DataRow = tblDDQD.NewRow()
                    dr2("AreaOffice") = StrAPO
                    dr2("MasterListCount") = iMastCount
                    dr2("CollectedCount") = dbRows.Length
                    dr2("CollectedPassed") = iCircuitPassed
                    dr2("CollectedFailed") = iCircuitFailed
                    ' Same rule as for circuits: schools not yet collected plus those that failed.
                    dr2("Outstanding") = iMastCount - dbRows.Length + iCircuitFailed
                    tblDDQD.Rows.Add(dr2)
                    strArea &= "|" & StrAPO & "|"
                    strTotal += 1

                End If
            Next
            DataQuality = CDec(iPassed / (iFailed + iPassed) * 100)
            Dim tblDistrictDetail As New DataTable("DistrictDetails")
            tblDistrictDetail.Columns.Add("District")
            tblDistrictDetail.Columns.Add("DataQuality")
            tblDistrictDetail.Columns.Add("CertDate")
            tblDistrictDetail.Columns.Add("CertVersion")
            tblDistrictDetail.Columns.Add("VerNo")
            tblDistrictDetail.Columns.Add("CollectionType")

            Dim dr3 As DataRow = tblDistrictDetail.NewRow()
            dr3("District") = dsDT.Tables(0).Rows(0).Item("Region").ToString
            dr3("DataQuality") = DataQuality.ToString("F2") & "%"
            dr3("CertDate") = (Date.Now.Day) & "/" & (Date.Now.Month) & "/" & (Date.Now.Year)
            dr3("CertVersion") = dsDT.Tables(0).Rows(0).Item("Region").ToString & dsVersionNo.Tables(0).Rows(0).Item(0) & Date.Now.Day & "/" & Date.Now.Month & "/" & Date.Now.Year
            dr3("VerNo") = dsVersionNo.Tables(0).Rows(0).Item(0).ToString
            dr3("CollectionType") = cmbTerm.Text & " : " & Date.Now.Year

            tblDistrictDetail.Rows.Add(dr3)
            MyVar.dtRD = tblDistrictDetail
            MyVar.dtDDD = tblDDQD

            MyVar.strReportPath = strRepDirectory & "\DDCVSC.rpt"
            Dim frm As New PrintCertificate
            frm.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Provincial certificate. It groups DQCriteria by District against APO master totals, like the
    ''' district certificate. The output goes into a PDQD table with Received columns and a
    ''' RecipientDetails header whose ReceivingOffical is left blank, and the report is PDCVSC.rpt.
    ''' </summary>
    Private Sub btnProvCert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProvCert.Click
        Try
            'Get Distric Data Qulity Version
            Dim DataVersConcat As String = Date.Now.Day & "/" & Date.Now.Month & "/" & Date.Now.Year
            Dim District As String
            Dim Qry As String
            Dim dsVersionNo As New DataSet
            Dim strSQL As String = "insert Into DistricDatatVersion (DataDate) Values('" & DataVersConcat & "')"
            Dim iResult As Integer = libr.Updater("CheckToolDataSet.mdb", strSQL)
            Dim Qry1 As String = "select Max(ID) from DistricDatatVersion"
            dsVersionNo = libr.GetResult("CheckToolDataSet.mdb", Qry1)

            'Get No of Circuits in the master list  
            Dim dsMList As New DataSet
            Dim qryGroup As String = "SELECT SchoolInfo.APO, Count(SchoolInfo.EMISNO) AS MCount FROM(SchoolInfo) GROUP BY SchoolInfo.APO"
            dsMList = libr.GetResult("CheckToolDataSet.mdb", qryGroup)

            'Create new table for transfering data
            Dim tblDDQD As New DataTable("PDQD")
            'Add Data to the datatable
            tblDDQD.Columns.Add("AreaOffice")
            tblDDQD.Columns.Add("MasterListCount")
            tblDDQD.Columns.Add("ReceivedCount")
            tblDDQD.Columns.Add("ReceivedPassed")
            tblDDQD.Columns.Add("ReceivedFailed")
            tblDDQD.Columns.Add("Outstanding")
            Dim iRecCount As Integer
            iRecCount = dsDT.Tables("DQCriteria").Rows.Count

            Dim DataQuality As Double
            DataQuality = 0

            Dim strArea As String = ""
            Dim StrAPO As String
            Dim iFailed As Integer = 0
            Dim iPassed As Integer = 0
            For k = 0 To iRecCount - 1
                StrAPO = dsDT.Tables("DQCriteria").Rows(k).Item("District").ToString
                If strArea.IndexOf("|" & StrAPO & "|") = -1 Then
                    Dim dbRows() As DataRow = dsDT.Tables(0).Select("District = '" & StrAPO & "'")
                    Dim iFail As Integer = 0
                    Dim iCircuitFailed As Integer = 0
                    Dim iCircuitPassed As Integer = 0
                    For Each drAPO In dbRows
                        If drAPO("Result").ToString = "Pass" Then 'count total number of schools
                            iPassed += 1
                            iCircuitPassed += 1
                        Else
                            iFailed += 1
                            iCircuitFailed += 1
                        End If
                    Next

                    Dim dbrow() As DataRow = dsMList.Tables(0).Select("APO = '" & StrAPO & "'")
                    Dim iMastCount As Integer = 0
                    For Each dr In dbrow
                        iMastCount = Convert.ToInt32(dr("MCount"))
                    Next

                    'update data table
                    Dim dr2 As DataRow = tblDDQD.NewRow()
                    dr2("AreaOffice") = StrAPO
                    dr2("MasterListCount") = iMastCount
                    dr2("ReceivedCount") = dbRows.Length
                    dr2("ReceivedPassed") = iCircuitPassed
                    dr2("ReceivedFailed") = iCircuitFailed
                    dr2("Outstanding") = iMastCount - dbRows.Length + iCircuitFailed
                    tblDDQD.Rows.Add(dr2)
                    strArea &= "|" & StrAPO & "|"

                End If
            Next
            ' DataQuality is a Double here, and the share is formatted with two decimals, as in
            ' the other certificates.
            DataQuality = iPassed / (iFailed + iPassed) * 100
            Dim tblDistrictDetail As New DataTable("RecipientDetails")
            tblDistrictDetail.Columns.Add("ReceivingOffical")
            tblDistrictDetail.Columns.Add("DataQuality")
            tblDistrictDetail.Columns.Add("CertDate")
            tblDistrictDetail.Columns.Add("CertVersion")
            tblDistrictDetail.Columns.Add("VerNo")
            tblDistrictDetail.Columns.Add("CollecType")

            Dim dr3 As DataRow = tblDistrictDetail.NewRow()
            dr3("ReceivingOffical") = ""
            dr3("DataQuality") = DataQuality.ToString("F2") & "%"
            dr3("CertDate") = (Date.Now.Day) & "/" & (Date.Now.Month) & "/" & (Date.Now.Year)
            ' The version string starts with the first DQCriteria row's Region, followed by the
            ' version number and the date.
            dr3("CertVersion") = dsDT.Tables(0).Rows(0).Item("Region").ToString & dsVersionNo.Tables(0).Rows(0).Item(0) & Date.Now.Day & "/" & Date.Now.Month & "/" & Date.Now.Year
            dr3("VerNo") = dsVersionNo.Tables(0).Rows(0).Item(0).ToString
            dr3("CollecType") = cmbTerm.Text & " : " & Date.Now.Year

            tblDistrictDetail.Rows.Add(dr3)
            MyVar.dtRD = tblDistrictDetail
            MyVar.dtDDD = tblDDQD

            MyVar.strReportPath = strRepDirectory & "\PDCVSC.rpt"
            Dim frm As New PrintCertificate
            frm.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Ticking enables all three certificate buttons and unticking disables them. A later
    ''' certificate validation or duplicate scan can disable them again.
    ''' </summary>
    Private Sub chkCertificate_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCertificate.CheckedChanged
        If chkCertificate.Checked = True Then
            btnCircuitCert.Enabled = True
            btnDistrictCert.Enabled = True
            btnProvCert.Enabled = True

        Else
            btnCircuitCert.Enabled = False
            btnDistrictCert.Enabled = False
            btnProvCert.Enabled = False
        End If
    End Sub

    Private Sub Lstdatabase_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lstdatabase.SelectedIndexChanged

    End Sub

    Private Sub btnPrintList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyVar.strReportPath = strRepDirectory & "\Schoolist.rpt"
        'Transfering the data into an report using Print 
        Dim frm As New PrintCertificate
        frm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens the Duplicates form without rerunning the duplicate scan.
    ''' </summary>
    Private Sub BtNDuplicates_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtNDuplicates.Click
        Dim frm As New Duplicates
        frm.ShowDialog()
    End Sub
End Class
