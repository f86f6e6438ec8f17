' Builds three analyses from a list of school Access databases: marks per subject and grade, one
' assessment task's results, and learner attendance. Each run validates its filters and empties
' its local result table; the marks summary empties all three. It then loops over the databases in
' its tab's list box, reads each one and writes rows for that school into CheckToolDataSet.mdb.
' Finally it shows grouped totals from that local table in a grid. The district, APO and circuit
' combos then narrow those stored rows by joining SchoolInfo, refill the next combo and recount
' the distinct schools. The shown grids can be copied into a new Excel workbook.
Imports excel = Microsoft.Office.Interop.Excel
Partial Public Class Extracts
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' "Summary (All Subjects)" runs the same summary with ValidateForm_ALL and no subject filter.
    ''' </summary>
    Private Sub btnSummary_Click(sender As Object, e As EventArgs) Handles btnSummary.Click, btnSummary_All.Click
        Dim SubjectG As Integer
        Dim SubjectID As Integer
        Dim learners As Integer
        Dim totalMark As Integer
        Dim intCount As Integer
        Dim intSummaryCount As Integer
        Dim dtGeneralInfo As DataSet
        Dim intSchools As Integer
        Dim strValueUpdated As Integer
        Dim strPath As String
        Dim strEmis As String
        Dim strSQL As String
        Dim strSourcePath As String
        Dim strSQLInsert As String
        Dim lvl1 As String
        Dim lvl2 As String
        Dim lvl3 As String
        Dim lvl4 As String
        Dim lvl5 As String
        Dim lvl6 As String
        Dim lvl7 As String
        Dim strSQLResults As String
        Dim strTerm As String
        Dim strSubject As String
        Dim strYear As String

        Dim intIndex As Integer
        Dim blnValid As Boolean

        ' One handler serves both buttons. The sender decides which validation applies and,
        ' further down, whether the subject filter is dropped.
        If sender Is btnSummary_All Then
            blnValid = ValidateForm_ALL()
        Else
            blnValid = ValidateForm()
        End If

        ' Nothing is cleared or written unless the filters pass. Otherwise only a prompt is shown.
        If blnValid = True Then
            dtGeneralInfo = New DataSet
            intSummaryCount = 0

            'delete Rows
            DeleteRows()

            'Summaries on school info
            intSchools = Lstdatabase.Items.Count
            ' The three local result tables were emptied just above, so results from earlier runs
            ' of any tab are gone. The count shown is the number of listed databases, not the
            ' number that load without error.
            txtSchoolNumber.Text = intSchools & " School(s)"

            ' The local database that receives every per-school row. The school databases are only
            ' read.
            strPath = "CheckToolDataSet.mdb"
            strEmis = ""

            ' "Term 3" becomes "3". ToSqlNumber later parses it and throws on anything that is not
            ' an integer, and the per-school Try turns that into one message per school.
            strTerm = cmbTerms.Text.Replace("Term ", "")
            ' Doubled quotes stop a quote in the year or subject text from closing the SQL string
            ' literal it is pasted into.
            strYear = cmbYears.Text.Replace("'", "''")
            strSubject = cmbSubjects.Text.Replace("'", "''")
            ' LIKE '%%' matches every subject.
            If sender Is btnSummary_All Then strSubject = ""

            'Get List of the Schools
            strSourcePath = ""

            ' One pass per listed database. A failure anywhere in the body is caught at the bottom
            ' and shown with the path, and the loop moves on. That school is left without rows and
            ' without a progress update.
            For intIndex = 0 To intSchools - 1
                Try
                    strSourcePath = Lstdatabase.Items(intIndex).ToString

                    'Get General Info First - get emis Code
                    strSQL = "Select * from General_Info"
                    dtGeneralInfo = libr.GetResult(strSourcePath, strSQL)

                    ' Only the first General_Info row is used. A school file with no General_Info
                    ' row is stored under EmisNo 0.
                    If dtGeneralInfo.Tables(0).Rows.Count > 0 Then
                        ' EmisCode goes through ToSqlNumber so that it is inserted as a bare
                        ' number. A non-numeric code throws, and the whole school is skipped.
                        strEmis = ToSqlNumber(dtGeneralInfo.Tables(0).Rows(0)("EmisCode").ToString)
                    Else
                        strEmis = "0"
                    End If

                    ' A crosstab with one row per SubjectGrade and OfficialSubjectID, holding the
                    ' summed mark and learner count. It adds one column per distinct Symbol value
                    ' found, each counting the marks with that symbol. Only symbols that occur get
                    ' a column, so a school where nobody had symbol 7 has no "7" column at all.
                    strSQLResults = "TRANSFORM Count(ReportMarks.Symbol) AS Symbols " & _
                                    "SELECT Subjects.SubjectGrade, Subjects.OfficialSubjectID, Sum(ReportMarks.Mark) AS TMarks, Count(ReportMarks.LearnerID) AS TLearners " & _
                                    "FROM Subjects INNER JOIN (ReportCycles INNER JOIN ReportMarks ON ReportCycles.CycleId = ReportMarks.ReportId) ON Subjects.Id = ReportMarks.SubjectId " & _
                                    "WHERE Subjects.Name like '%" & strSubject & "%' And ReportMarks.datayear='" & strYear & "' AND ReportCycles.Term=" & ToSqlNumber(strTerm) & " GROUP BY Subjects.SubjectGrade, Subjects.OfficialSubjectID " & _
                                    "PIVOT(ReportMarks.Symbol)"

                    dsSummary = libr.GetResult(strSourcePath, strSQLResults)

                    intSummaryCount = dsSummary.Tables(0).Rows.Count

                    If intSummaryCount > 0 Then
                        For intCount = 0 To intSummaryCount - 1
                            Try
                                ' A row whose grade, subject id, total or count will not convert,
                                ' for example because it is null, is reported with the path and
                                ' skipped. The school's other rows are still inserted.
                                SubjectG = Convert.ToInt32(dsSummary.Tables(0).Rows(intCount).Item("SubjectGrade"))
                                SubjectID = Convert.ToInt32(dsSummary.Tables(0).Rows(intCount).Item("OfficialSubjectID"))
                                totalMark = Convert.ToInt32(dsSummary.Tables(0).Rows(intCount).Item("TMarks"))
                                learners = Convert.ToInt32(dsSummary.Tables(0).Rows(intCount).Item("TLearners"))
                            Catch ex As Exception
                                MsgBox(ex.ToString & strSourcePath)
                                Continue For
                            End Try

                            Try
                                ' A missing symbol column throws and is caught as 0. A column that
                                ' exists but has no marks for this group holds DBNull, whose
                                ' ToString is "", and that is also turned into 0. The six blocks
                                ' below follow the same rule. For example, 3 learners at symbol 4
                                ' and none at 7 give lvl4 "3" and lvl7 "0". The values stay
                                ' strings because they are pasted into the INSERT text.
                                lvl1 = dsSummary.Tables(0).Rows(intCount).Item("1").ToString

                                If lvl1 = "" Then
                                    lvl1 = "0"
                                End If
                            Catch ex As Exception
                                lvl1 = "0"
                            End Try

                            Try
                                lvl2 = dsSummary.Tables(0).Rows(intCount).Item("2").ToString

                                If lvl2 = "" Then
                                    lvl2 = "0"
                                End If
                            Catch ex As Exception
                                lvl2 = "0"
                            End Try

                            Try
                                lvl3 = dsSummary.Tables(0).Rows(intCount).Item("3").ToString

                                If lvl3 = "" Then
                                    lvl3 = "0"
                                End If
                            Catch ex As Exception
                                lvl3 = "0"
                            End Try

                            Try
                                lvl4 = dsSummary.Tables(0).Rows(intCount).Item("4").ToString

                                If lvl4 = "" Then
                                    lvl4 = "0"
                                End If
                            Catch ex As Exception
                                lvl4 = "0"
                            End Try

                            Try
                                lvl5 = dsSummary.Tables(0).Rows(intCount).Item("5").ToString

                                If lvl5 = "" Then
                                    lvl5 = "0"
                                End If
                            Catch ex As Exception
                                lvl5 = "0"
                            End Try

                            Try
                                lvl6 = dsSummary.Tables(0).Rows(intCount).Item("6").ToString

                                If lvl6 = "" Then
                                    lvl6 = "0"
                                End If
                            Catch ex As Exception
                                lvl6 = "0"
                            End Try

                            Try
                                lvl7 = dsSummary.Tables(0).Rows(intCount).Item("7").ToString

                                If lvl7 = "" Then
                                    lvl7 = "0"
                                End If
                            Catch ex As Exception
                                lvl7 = "0"
                            End Try

                            ' TotalAverage is stored as 0, because averages are worked out at
                            ' display time from TotalMark and TotalLearners. Grade is inserted as
                            ' quoted text, while the other numbers go in bare.
                            strSQLInsert = "Insert into Report_Summary (EmisNo, SubjectOffID, Grade, TotalMark, TotalAverage, Level_1, Level_2, Level_3, Level_4, Level_5, Level_6, Level_7, TotalLearners, Term, DataYear) Values (" & strEmis & ", " & SubjectID & ", '" & SubjectG & "', " & totalMark & ", 0, " & lvl1 & ", " & lvl2 & ", " & lvl3 & ", " & lvl4 & ", " & lvl5 & ", " & lvl6 & ", " & lvl7 & ", " & learners & ", " & ToSqlNumber(strTerm) & ", " & ToSqlNumber(cmbYears.Text) & ")"
                            strValueUpdated = libr.Updater(strPath, strSQLInsert)

                        Next
                    End If

                    ' Progress is updated only after all of a school's rows are written.
                    Progress(intIndex + 1, intSchools)
                Catch ex As Exception
                    MessageBox.Show(ex.Message & strSourcePath)
                End Try
            Next

            ' Totals over all schools per grade. Avrg holds the summed marks for now and Fifty is
            ' a 0 placeholder; GetSummaryResult overwrites both, row by row, before the grid shows
            ' them.
            strSQL = "SELECT Grade, Sum(TotalMark) As Avrg, Sum(Level_1) AS [Level 1], Sum(Level_2) AS [Level 2], Sum(Level_3) AS [Level 3], Sum(Level_4) AS [Level 4], Sum(Level_5) AS [Level 5], Sum(Level_6) AS [Level 6], Sum(Level_7) AS [Level 7], Sum(TotalLearners) AS TLearners, 0 As Fifty  FROM(Report_Summary)GROUP BY Grade Order by Grade"
            GetSummaryResult(strSQL)

            ' The area filters query Report_Summary, so they are enabled only once it has been
            ' filled.
            cmbDistrict.Enabled = True
            cmbAPO.Enabled = True
            cmbCircuit.Enabled = True
        Else
            MessageBox.Show("Select Filters!")
        End If
    End Sub

    ''' <summary>
    ''' Parses the text as a 64-bit integer with the invariant culture and returns it as plain
    ''' digits, e.g. " 07 " becomes "7". Surrounding spaces and a leading sign are accepted.
    ''' Letters, decimals or empty text raise FormatException, and values outside the Long range
    ''' raise OverflowException. Callers rely on this so that only digits reach SQL text or numeric
    ''' parameters.
    ''' </summary>
    Private Function ToSqlNumber(ByVal strValue As String) As String
        Return Long.Parse(strValue.Trim(), System.Globalization.CultureInfo.InvariantCulture).ToString(System.Globalization.CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' Sets all three tabs' bars to the share of schools done, rounded by CInt: 1 of 3 is 33.33,
    ''' giving 33; 2 of 3 is 66.67, giving 67; 3 of 3 gives 100. It is only called from inside the
    ''' school loops, so intRows is at least 1 there.
    ''' </summary>
    Private Sub Progress(ByVal i As Integer, ByVal intRows As Integer)
        pbCounter.Value = CInt(i / intRows * 100)
        pbCounter_T.Value = CInt(i / intRows * 100)
        pbCounter_L.Value = CInt(i / intRows * 100)
    End Sub

    ''' <summary>
    ''' Checks the marks-summary inputs in screen order and focuses the first empty one. It only
    ''' tests for empty text, not whether the year or term will parse.
    ''' </summary>
    Function ValidateForm() As Boolean

        If txtDirectory.Text = "" Then
            txtDirectory.Focus()
            Return False
        ElseIf cmbSubjects.Text = "" Then
            cmbSubjects.Focus()
            Return False
        ElseIf cmbYears.Text = "" Then
            cmbYears.Focus()
            Return False
        ElseIf cmbTerms.Text = "" Then
            cmbTerms.Focus()
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' The same check without the subject, for the all-subjects run.
    ''' </summary>
    Function ValidateForm_ALL() As Boolean

        If txtDirectory.Text = "" Then
            txtDirectory.Focus()
            Return False
        ElseIf cmbYears.Text = "" Then
            cmbYears.Focus()
            Return False
        ElseIf cmbTerms.Text = "" Then
            cmbTerms.Focus()
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' The task tab needs all six inputs non-empty. The first empty one, in this order, gets the
    ''' focus.
    ''' </summary>
    Function ValidateForm_T() As Boolean

        If txtDirectory_T.Text = "" Then
            txtDirectory_T.Focus()
            Return False
        ElseIf CmbGrade_T.Text = "" Then
            CmbGrade_T.Focus()
            Return False
        ElseIf CmbSubject_T.Text = "" Then
            CmbSubject_T.Focus()
            Return False
        ElseIf CmbTerm_T.Text = "" Then
            CmbTerm_T.Focus()
            Return False
        ElseIf CmbTask.Text = "" Then
            CmbTask.Focus()
            Return False
        ElseIf CmbYear_T.Text = "" Then
            CmbYear_T.Focus()
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Reads the identifying General_Info columns of the school database at strPath. Unlike the
    ''' loops in this file, it does not reduce the result to its first row.
    ''' </summary>
    Function GetGeneralInfo(ByVal strPath As String) As DataSet
        Dim dt As New DataSet
        Dim strSQL As String

        strSQL = "Select Region, District, Circuit, SchoolName, EmisCode, PersalPayPoint, PersalComponent, Telephone3 From General_Info"
        dt = libr.GetResult(strPath, strSQL)

        'Return the collection of values
        Return dt
    End Function

    ''' <summary>
    ''' Runs a per-grade query against the local database and reworks each row before binding it.
    ''' The query must return Avrg as summed marks, TLearners, Level 4 to Level 7, and a Fifty
    ''' column.
    ''' </summary>
    Sub GetSummaryResult(ByVal strSQL As String)
        Dim intCount As Integer
        Dim intSummaryCount As Integer
        Dim dtSummary As New DataSet

        Dim total_lerners As Integer
        Dim Total_AverageMark As Integer

        Dim Level_4 As Integer
        Dim Level_5 As Integer
        Dim Level_6 As Integer
        Dim Level_7 As Integer

        'Get values from Summaries
        dtSummary = libr.GetResult("CheckToolDataSet.mdb", strSQL)

        'Display Values
        intSummaryCount = dtSummary.Tables(0).Rows.Count

        'fill the datagrid

        For intCount = 0 To intSummaryCount - 1

            Total_AverageMark = Convert.ToInt32(dtSummary.Tables(0).Rows(intCount).Item("Avrg"))
            total_lerners = Convert.ToInt32(dtSummary.Tables(0).Rows(intCount).Item("TLearners"))

            ' Replaces the summed marks with the mean mark per learner, formatted to at most two
            ' decimals. For example, 5400 over 90 learners shows "60", and 5445 over 90 shows
            ' "60.5".
            dtSummary.Tables(0).Rows(intCount).Item("Avrg") = (Total_AverageMark / total_lerners).ToString("#.##")

            Level_4 = Convert.ToInt32(dtSummary.Tables(0).Rows(intCount).Item("Level 4"))
            Level_5 = Convert.ToInt32(dtSummary.Tables(0).Rows(intCount).Item("Level 5"))
            Level_6 = Convert.ToInt32(dtSummary.Tables(0).Rows(intCount).Item("Level 6"))
            Level_7 = Convert.ToInt32(dtSummary.Tables(0).Rows(intCount).Item("Level 7"))

            ' Fifty counts the learners at levels 4 to 7. For example, 12 + 8 + 3 + 1 gives 24.
            dtSummary.Tables(0).Rows(intCount).Item("Fifty") = Level_4 + Level_5 + Level_6 + Level_7
        Next

        ' The grid is bound to the reworked table, so it shows the edited Avrg and Fifty values
        ' rather than the raw query values.
        dgvSummary.DataSource = dtSummary.Tables(0)

    End Sub

    ''' <summary>
    ''' Like GetSummaryResult but for the task grid. The values fill the query's ? markers in order.
    ''' The rows must carry TotalMarks, Tot_Learners, Level4 to Level7, Fifty and Avrg, as
    ''' strTaskSummary provides.
    ''' </summary>
    Sub GetSummaryResultTask(ByVal strSQL As String, ByVal ParamArray objValues() As Object)
        Dim intCount As Integer
        Dim intSummaryCount As Integer
        Dim dtSummary As New DataSet

        Dim total_lerners As Integer
        Dim Total_AverageMark As Integer

        Dim Level_4 As Integer
        Dim Level_5 As Integer
        Dim Level_6 As Integer
        Dim Level_7 As Integer

        'Get values from Summaries
        dtSummary = libr.GetResult("CheckToolDataSet.mdb", strSQL, objValues)

        'Display Values
        intSummaryCount = dtSummary.Tables(0).Rows.Count

        'fill the datagrid

        For intCount = 0 To intSummaryCount - 1

            Total_AverageMark = Convert.ToInt32(dtSummary.Tables(0).Rows(intCount).Item("TotalMarks"))
            total_lerners = Convert.ToInt32(dtSummary.Tables(0).Rows(intCount).Item("Tot_Learners"))

            Level_4 = Convert.ToInt32(dtSummary.Tables(0).Rows(intCount).Item("Level4"))
            Level_5 = Convert.ToInt32(dtSummary.Tables(0).Rows(intCount).Item("Level5"))
            Level_6 = Convert.ToInt32(dtSummary.Tables(0).Rows(intCount).Item("Level6"))
            Level_7 = Convert.ToInt32(dtSummary.Tables(0).Rows(intCount).Item("Level7"))

            ' With the level mapping in BtnTaskAnalysis, level 4 starts at 50%, so Fifty is the
            ' number of learners at 50% or more.
            dtSummary.Tables(0).Rows(intCount).Item("Fifty") = Level_4 + Level_5 + Level_6 + Level_7
        Next

        Dim RowsCount As Integer = dtSummary.Tables(0).Rows.Count

        If RowsCount > 0 Then
            If Total_AverageMark > 0 Then
                dtSummary.Tables(0).Rows(0).Item("Avrg") = Convert.ToInt32(Total_AverageMark / total_lerners)
            Else
                dtSummary.Tables(0).Rows(0).Item("Avrg") = 0
            End If
        End If
        DgvSummaryTask.DataSource = dtSummary.Tables(0)

    End Sub


    ''' <summary>
    ''' Runs the attendance-per-grade query with its values against the local database and binds the
    ''' rows to the grid as they come.
    ''' </summary>
    Sub GetSummaryResultAttendance(ByVal strSQL As String, ByVal ParamArray objValues() As Object)
        Dim intSummaryCount As Integer
        Dim dtSummary As New DataSet

        'Get values from Summaries
        dtSummary = libr.GetResult("CheckToolDataSet.mdb", strSQL, objValues)

        'Display Values
        intSummaryCount = dtSummary.Tables(0).Rows.Count

        'fill the datagrid
        DgvSummaryAttendance.DataSource = dtSummary.Tables(0)

    End Sub

    ''' <summary>
    ''' The same for the per-school absentees grid.
    ''' </summary>
    Sub GetSummaryResultAbstees(ByVal strSQL As String, ByVal ParamArray objValues() As Object)
        Dim intSummaryCount As Integer
        Dim dtSummary As New DataSet

        'Get values from Summaries
        dtSummary = libr.GetResult("CheckToolDataSet.mdb", strSQL, objValues)

        'Display Values
        intSummaryCount = dtSummary.Tables(0).Rows.Count

        'fill the datagrid
        DgvSummaryABSENTEES.DataSource = dtSummary.Tables(0)

    End Sub

    Sub CountSchools(ByVal strSQL As String, ByVal ParamArray objValues() As Object)
        Dim dt As New DataSet

        dt = libr.GetResult("CheckToolDataSet.mdb", strSQL, objValues)

        ' Each row of the query is one distinct EmisNo, so the row count is the number of schools
        ' in the selection. All three tabs show it.
        txtSchoolNumber.Text = dt.Tables(0).Rows.Count & " School(s)"
        txtSchoolNumber_T.Text = dt.Tables(0).Rows.Count & " School(s)"
        txtSchoolNumber_LL.Text = dt.Tables(0).Rows.Count & " School(s)"
    End Sub

    ''' <summary>
    ''' Empties all three result tables of the local database. The marks summary calls it, so
    ''' running that summary also clears stored task and attendance results. The task and attendance
    ''' buttons each delete only their own table.
    ''' </summary>
    Sub DeleteRows()

        Dim strSQLDelete_Summary As String
        Dim Return_Del_Summary As Integer

        strSQLDelete_Summary = "Delete * from Report_Summary"
        Return_Del_Summary = libr.Updater("CheckToolDataSet.mdb", strSQLDelete_Summary)


        Dim strSQLDelete_Task As String
        Dim Return_Del_Task As Integer

        strSQLDelete_Task = "Delete * from Task_Performance"
        Return_Del_Task = libr.Updater("CheckToolDataSet.mdb", strSQLDelete_Task)

        Dim strSQLDelete_Att As String
        Dim Return_Del_Att As Integer

        strSQLDelete_Att = "Delete * from LearnerAttendance"
        Return_Del_Att = libr.Updater("CheckToolDataSet.mdb", strSQLDelete_Att)

    End Sub

    ''' <summary>
    ''' Three buttons share this handler, and each of them closes the form.
    ''' </summary>
    Private Sub btnBack_Click(sender As Object, e As EventArgs) Handles btnBack.Click, Button6.Click, Button2.Click

        Me.Close()

    End Sub

    ''' <summary>
    ''' Exports the marks grid as currently shown, including any area filter applied to it.
    ''' </summary>
    Private Sub btnExport_Click(sender As Object, e As EventArgs) Handles btnExport.Click

        ExportToExcel(dgvSummary)

    End Sub

    ''' <summary>
    ''' Appends the first column of every row as text. It does not clear the combo, so callers clear
    ''' it first to avoid duplicates.
    ''' </summary>
    Sub loadData(ByVal ds As DataSet, ByVal cmb As ComboBox)
        Dim intCounter As Integer
        Dim intCount As Integer

        intCounter = ds.Tables(0).Rows.Count

        For intCount = 0 To intCounter - 1
            cmb.Items.Add(ds.Tables(0).Rows(intCount).Item(0).ToString)
        Next
    End Sub

    ''' <summary>
    ''' Runs a query without parameters against the local database.
    ''' </summary>
    Function GetData(ByVal strSQL As String) As DataSet
        Dim dt As New DataSet
        dt = libr.GetResult("CheckToolDataSet.mdb", strSQL)

        Return dt
    End Function

    ''' <summary>
    ''' Copies a grid into the first sheet of a new, visible Excel workbook. Header texts go in row
    ''' 1. Grid row r goes to sheet row r + 2 and grid column c to sheet column c + 1, so grid cell
    ''' (0, 0) lands in A2.
    ''' </summary>
    Sub ExportToExcel(ByVal dgv As DataGridView)

        ' The cursor is reset and the Excel reference dropped in Finally, even when the export
        ' fails. Errors while filling the sheet are shown as a message, not thrown.
        Cursor.Current = Cursors.WaitCursor
        Dim oApp As New excel.Application
        Try
            Dim oBook As excel.Workbook
            Dim oSheet As excel.Worksheet
            Try

                oBook = oApp.Workbooks.Add()
                oSheet = oBook.Worksheets(1)
                oApp.Visible = True
                Dim i As Short
                Dim intGridRowCount As Short
                Dim intGridColCount As Short
                Dim intRows As Short

                ' Both values are last indexes, hence the -1, so the loops below run inclusively
                ' to them.
                intGridRowCount = dgv.RowCount - 1
                intGridColCount = dgv.Columns.Count - 1

                With oSheet
                    .Cells.Select()
                    ' Clears the sheet before writing; afterwards the header row is bolded and the
                    ' columns autofitted.
                    .Cells.Delete()
                    'Getting the Header of DataGridView
                    For i = 0 To intGridColCount
                        .Cells(1, i + 1).Value = dgv.Columns(i).HeaderText
                    Next
                    'Exporting Rows
                    For intRows = 0 To intGridRowCount

                        For i = 0 To intGridColCount
                            .Cells(intRows + 2, i + 1).value = dgv.Rows(intRows).Cells(i).Value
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
            End Try
        Finally
            Cursor.Current = Windows.Forms.Cursors.Default
            oApp = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Choosing a district refills the APO list and shows per-grade totals of the stored summary
    ''' for that district, then counts its schools. The circuit list is emptied because it depends
    ''' on the APO.
    ''' </summary>
    Private Sub cmbDistrict_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbDistrict.SelectedIndexChanged
        Dim ds As New DataSet
        cmbAPO.Items.Clear()
        cmbCircuit.Items.Clear()

        Dim strSQL As String = "Select Distinct APO From SchoolInfo Where District = '" & cmbDistrict.Text.Replace("'", "''") & "'"
        ds = GetData(strSQL)
        loadData(ds, cmbAPO)

        ' Has the same per-grade shape as the all-schools query, so that GetSummaryResult can
        ' rework it. Because of the inner join, only schools found in SchoolInfo are included.
        Dim strqueryString As String = "SELECT Report_Summary.Grade, Sum(TotalMark) As Avrg, Sum(Report_Summary.Level_1) AS [Level 1], Sum(Report_Summary.Level_2) AS [Level 2], Sum(Report_Summary.Level_3) AS [Level 3], Sum(Report_Summary.Level_4) AS [Level 4], Sum(Report_Summary.Level_5) AS [Level 5], Sum(Report_Summary.Level_6) AS [Level 6], Sum(Report_Summary.Level_7) AS [Level 7], Sum(Report_Summary.TotalLearners) AS TLearners , 0 As Fifty " & _
                            "FROM Report_Summary INNER JOIN SchoolInfo ON Report_Summary.EmisNo = SchoolInfo.EMISNO " & _
                            "WHERE(((SchoolInfo.DISTRICT) = '" & cmbDistrict.Text.Replace("'", "''") & "')) GROUP BY Report_Summary.Grade"

        GetSummaryResult(strqueryString)

        'Getting Number of schools in selection

        Dim strSQL_Schs As String

        strSQL_Schs = "SELECT DISTINCT Report_Summary.EmisNo FROM Report_Summary " & _
                      "INNER JOIN SchoolInfo ON Report_Summary.EmisNo = SchoolInfo.EMISNO " & _
                      "WHERE SchoolInfo.DISTRICT ='" & cmbDistrict.Text.Replace("'", "''") & "'"

        CountSchools(strSQL_Schs)

    End Sub

    ''' <summary>
    ''' Choosing an APO refills the circuits, which are SchoolInfo.CLUSTER values for that APO, and
    ''' narrows the summary and school count to it.
    ''' </summary>
    Private Sub cmbAPO_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbAPO.SelectedIndexChanged
        Dim ds As New DataSet
        cmbCircuit.Items.Clear()

        Dim strSQL As String = "Select Distinct CLUSTER From SchoolInfo Where APO = '" & cmbAPO.Text.Replace("'", "''") & "'"
        ds = GetData(strSQL)
        loadData(ds, cmbCircuit)

        Dim strqueryString As String = "SELECT Report_Summary.Grade, Sum(TotalMark) As Avrg, Sum(Report_Summary.Level_1) AS [Level 1], Sum(Report_Summary.Level_2) AS [Level 2], Sum(Report_Summary.Level_3) AS [Level 3], Sum(Report_Summary.Level_4) AS [Level 4], Sum(Report_Summary.Level_5) AS [Level 5], Sum(Report_Summary.Level_6) AS [Level 6], Sum(Report_Summary.Level_7) AS [Level 7], Sum(Report_Summary.TotalLearners) AS TLearners ,0 As Fifty " & _
                            "FROM Report_Summary INNER JOIN SchoolInfo ON Report_Summary.EmisNo = SchoolInfo.EMISNO " & _
                            "WHERE(((SchoolInfo.APO) = '" & cmbAPO.Text.Replace("'", "''") & "')) GROUP BY Report_Summary.Grade"

        GetSummaryResult(strqueryString)

        'Getting Number of schools in selection

        Dim strSQL_Schs As String

        strSQL_Schs = "SELECT DISTINCT Report_Summary.EmisNo FROM Report_Summary " & _
                      "INNER JOIN SchoolInfo ON Report_Summary.EmisNo = SchoolInfo.EMISNO " & _
                      "WHERE SchoolInfo.APO ='" & cmbAPO.Text.Replace("'", "''") & "'"

        CountSchools(strSQL_Schs)

    End Sub

    ''' <summary>
    ''' The circuit is the last level of the cascade. It filters on SchoolInfo.CLUSTER and refills
    ''' no other combo.
    ''' </summary>
    Private Sub cmbCircuit_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbCircuit.SelectedIndexChanged

        Dim strqueryString As String = "SELECT Report_Summary.Grade, Sum(TotalMark) As Avrg, Sum(Report_Summary.Level_1) AS [Level 1], Sum(Report_Summary.Level_2) AS [Level 2], Sum(Report_Summary.Level_3) AS [Level 3], Sum(Report_Summary.Level_4) AS [Level 4], Sum(Report_Summary.Level_5) AS [Level 5], Sum(Report_Summary.Level_6) AS [Level 6], Sum(Report_Summary.Level_7) AS [Level 7], Sum(Report_Summary.TotalLearners) AS TLearners,0 As Fifty  FROM Report_Summary " & _
                            "INNER JOIN SchoolInfo ON Report_Summary.EmisNo = SchoolInfo.EMISNO WHERE(((SchoolInfo.CLUSTER) = '" & cmbCircuit.Text.Replace("'", "''") & "')) GROUP BY Report_Summary.Grade"

        GetSummaryResult(strqueryString)

        'Getting Number of schools in selection

        Dim strSQL_Schs As String

        strSQL_Schs = "SELECT DISTINCT Report_Summary.EmisNo FROM Report_Summary " & _
                      "INNER JOIN SchoolInfo ON Report_Summary.EmisNo = SchoolInfo.EMISNO " & _
                      "WHERE SchoolInfo.Cluster ='" & cmbCircuit.Text.Replace("'", "''") & "'"

        CountSchools(strSQL_Schs)

    End Sub

    ''' <summary>
    ''' Binds the full Report_Summary rows, joined to school, APO, circuit and subject names, to
    ''' dgvEverything so that ExportToExcel can copy them out.
    ''' </summary>
    Private Sub btnExportAll_Click(sender As Object, e As EventArgs) Handles btnExportAll.Click
        Dim ds As New DataSet
        Dim strSQL As String

        strSQL = "SELECT Report_Summary.EmisNo, SchoolInfo.SCHOOLNAME, SchoolInfo.APO, SchoolInfo.CLUSTER, Subjects.Name, Report_Summary.Grade, Report_Summary.TotalMark, Report_Summary.Level_1, Report_Summary.Level_2, Report_Summary.Level_3, Report_Summary.Level_4, Report_Summary.Level_5, Report_Summary.Level_6, Report_Summary.Level_7, TotalLearners, Report_Summary.Term FROM (Report_Summary INNER JOIN SchoolInfo ON Report_Summary.EmisNo = SchoolInfo.EMISNO) INNER JOIN Subjects ON Report_Summary.SubjectOffID = Subjects.OfficialSubjectID"
        ds = libr.GetResult("CheckToolDataSet.mdb", strSQL)

        dgvEverything.DataSource = ds.Tables(0)
        ExportToExcel(dgvEverything)
    End Sub

    Private Sub dgvSummary_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvSummary.CellContentClick

    End Sub

    Private Sub txtSchoolNumber_L_SelectedIndexChanged(sender As Object, e As EventArgs) Handles txtSchoolNumber_L.SelectedIndexChanged

    End Sub

    ' Task analysis tab ----------------------------------------------------------------------------

    ' The task summary's columns, named as DgvSummaryTask's DataPropertyNames; the FROM part follows.
    Const strTaskSummary As String = "SELECT Task, Sum(Level1) AS Level1, Sum(Level2) AS Level2, Sum(Level3) AS Level3, Sum(Level4) AS Level4, Sum(Level5) AS Level5, Sum(Level6) AS Level6, Sum(Level7) AS Level7, 0 AS Fifty, 0 AS Avrg, Sum(TotalMarks) AS TotalMarks, Sum(Tot_Learners) AS Tot_learners, Sum(TotAbsent) AS TotAbsent FROM Task_Performance "

    ''' <summary>
    ''' Only the subjects of the chosen grade are offered, and the tasks are chosen again.
    ''' </summary>
    Private Sub CmbGrade_T_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbGrade_T.SelectedIndexChanged
        CmbSubject_T.Items.Clear()
        CmbTask.Items.Clear()

        ' The grade text fills the ? marker. Subjects not marked Selected = 1 are left out.
        loadData(libr.GetResult("CheckToolDataSet.mdb", "Select Distinct [Name] from Subjects Where Selected = 1 And SubjectGrade = ?", CmbGrade_T.Text), CmbSubject_T)
    End Sub

    ''' <summary>
    ''' The tasks of the chosen subject, grade and term; Tasks holds "Term 2" as "Term2".
    ''' </summary>
    Private Sub CmbSubject_T_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbSubject_T.SelectedIndexChanged, CmbTerm_T.SelectedIndexChanged
        CmbTask.Items.Clear()

        ' Wired to both subject and term changes. Each run reads the current text of the subject,
        ' grade and term combos, so the list follows whichever of them changed last.
        loadData(libr.GetResult("CheckToolDataSet.mdb", "Select Distinct TaskDesc from Tasks Where Subject = ? And Grade = ? And Term = ?", CmbSubject_T.Text, CmbGrade_T.Text, CmbTerm_T.Text.Replace(" ", "")), CmbTask)
    End Sub

    Private Sub CmbTask_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbTask.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' For each school: the chosen task's mark of every learner taking the subject that year, as a
    ''' level 1-7 of its percentage (80% and more is 7, then one level per 10% down to 1 below 30%).
    ''' A learner without a mark is absent. One Task_Performance row per school.
    ''' </summary>
    Private Sub BtnTaskAnalysis_Click(sender As Object, e As EventArgs) Handles BtnTaskAnalysis.Click
        Dim dtGeneralInfo As DataSet
        Dim dsMarks As DataSet
        Dim intSchools As Integer
        Dim intIndex As Integer
        Dim intLevels(7) As Integer
        Dim dblTotalMarks As Double
        Dim intLearners As Integer
        Dim intAbsent As Integer
        Dim dblPercent As Double
        Dim strSourcePath As String
        Dim strEmis As String
        Dim strTerm As String

        ' Only when the filters pass is Task_Performance emptied and rebuilt. The other result
        ' tables are left alone.
        If ValidateForm_T() = True Then
            libr.Updater("CheckToolDataSet.mdb", "Delete * from Task_Performance")

            intSchools = Lstdatabase_T.Items.Count
            txtSchoolNumber_T.Text = intSchools & " School(s)"
            ' "Term 2" becomes "2", which is rebuilt below as "Term2" to match
            ' SubjectCriteria.SubHeading.
            strTerm = CmbTerm_T.Text.Replace("Term ", "")
            strSourcePath = ""

            For intIndex = 0 To intSchools - 1
                Try
                    strSourcePath = Lstdatabase_T.Items(intIndex).ToString

                    dtGeneralInfo = libr.GetResult(strSourcePath, "Select * from General_Info")
                    If dtGeneralInfo.Tables(0).Rows.Count > 0 Then
                        strEmis = ToSqlNumber(dtGeneralInfo.Tables(0).Rows(0)("EmisCode").ToString)
                    Else
                        strEmis = "0"
                    End If

                    ' Returns one row per learner taking the subject in that year, for the
                    ' criterion matching the task. The LEFT JOIN keeps learners with no
                    ' LearnerCass row for it, with a null Mark. Subject, grade, term heading, task
                    ' and year fill the ? markers in that order.
                    dsMarks = libr.GetResult(strSourcePath, "SELECT LearnerCass.Mark, SubjectCriteria.CriterionScore " & _
                                             "FROM ((Subjects INNER JOIN SubjectCriteria ON Subjects.Id = SubjectCriteria.Subjectid) " & _
                                             "INNER JOIN LearnerSubjects ON (SubjectCriteria.Subjectid = LearnerSubjects.SubjectId AND SubjectCriteria.DataYear = LearnerSubjects.Datayear)) " & _
                                             "LEFT JOIN LearnerCass ON (SubjectCriteria.CriterionId = LearnerCass.CriterionId AND LearnerSubjects.LearnerId = LearnerCass.LearnerId) " & _
                                             "WHERE Subjects.Name = ? AND SubjectCriteria.Grade = ? AND SubjectCriteria.SubHeading = ? AND SubjectCriteria.Description = ? AND SubjectCriteria.DataYear = ?",
                                             CmbSubject_T.Text, CmbGrade_T.Text, "Term" & ToSqlNumber(strTerm), CmbTask.Text, CmbYear_T.Text)

                    ' The counters are reused across schools, so each school starts from zero.
                    ' Index 0 of intLevels is never counted, because levels start at 1.
                    Array.Clear(intLevels, 0, intLevels.Length)
                    dblTotalMarks = 0
                    intLearners = 0
                    intAbsent = 0
                    For Each drMark As DataRow In dsMarks.Tables(0).Rows
                        If IsDBNull(drMark("Mark")) Then
                            intAbsent += 1
                        Else
                            ' The mark as a percentage of the criterion's maximum. For example, 34
                            ' out of 40 gives 85.
                            dblPercent = drMark("Mark") * 100 / drMark("CriterionScore")
                            ' The level is Int(percent / 10) - 1, held to 1..7. So 85 gives 8 - 1
                            ' = 7, 55 gives 5 - 1 = 4, and 29 gives 2 - 1 = 1. A percent of 0
                            ' gives -1, raised to 1, and 100 gives 9, lowered to 7.
                            intLevels(Math.Min(7, Math.Max(1, Int(dblPercent / 10) - 1))) += 1
                            ' TotalMarks adds up percentages, not raw marks, so dividing it by the
                            ' learner count gives the mean percentage.
                            dblTotalMarks += dblPercent
                            intLearners += 1
                        End If
                    Next

                    ' Writes one row per school even when no learner matched, with all counts 0 in
                    ' that case. Term and year are stored as parsed numbers; grade, subject and
                    ' task are stored as the chosen text.
                    libr.Updater("CheckToolDataSet.mdb", "Insert into Task_Performance (EmisNo, Grade, Subject, Term, DataYear, Task, Level1, Level2, Level3, Level4, Level5, Level6, Level7, TotalMarks, Tot_Learners, TotAbsent) Values (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)",
                                 strEmis, CmbGrade_T.Text, CmbSubject_T.Text, ToSqlNumber(strTerm), ToSqlNumber(CmbYear_T.Text), CmbTask.Text,
                                 intLevels(1), intLevels(2), intLevels(3), intLevels(4), intLevels(5), intLevels(6), intLevels(7), dblTotalMarks, intLearners, intAbsent)

                    Progress(intIndex + 1, intSchools)
                Catch ex As Exception
                    MessageBox.Show(ex.Message & strSourcePath)
                End Try
            Next

            ' Groups the rows just written by task, across all schools.
            GetSummaryResultTask(strTaskSummary & "GROUP BY Task")
        Else
            MessageBox.Show("Select Filters!")
        End If
    End Sub

    ''' <summary>
    ''' Exports the task summary grid.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click

        ExportToExcel(DgvSummaryTask)

    End Sub

    ''' <summary>
    ''' The same cascade as on the marks tab, but over Task_Performance, with the district passed as
    ''' a parameter.
    ''' </summary>
    Private Sub cmbDistrict_T_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbDistrict_T.SelectedIndexChanged
        cmbAPO_T.Items.Clear()
        cmbCircuit_T.Items.Clear()

        loadData(libr.GetResult("CheckToolDataSet.mdb", "Select Distinct APO From SchoolInfo Where District = ?", cmbDistrict_T.Text), cmbAPO_T)

        ' strTaskSummary ends at FROM Task_Performance, so the join, filter and GROUP BY are
        ' appended here. The one value fills the single ? marker.
        GetSummaryResultTask(strTaskSummary & "INNER JOIN SchoolInfo ON Task_Performance.EmisNo = SchoolInfo.EMISNO WHERE SchoolInfo.DISTRICT = ? GROUP BY Task", cmbDistrict_T.Text)

        CountSchools("SELECT DISTINCT Task_Performance.EmisNo FROM Task_Performance INNER JOIN SchoolInfo ON Task_Performance.EmisNo = SchoolInfo.EMISNO WHERE SchoolInfo.DISTRICT = ?", cmbDistrict_T.Text)
    End Sub

    ''' <summary>
    ''' The APO narrows the task rows and school count, and refills the circuits.
    ''' </summary>
    Private Sub cmbAPO_T_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbAPO_T.SelectedIndexChanged
        cmbCircuit_T.Items.Clear()

        loadData(libr.GetResult("CheckToolDataSet.mdb", "Select Distinct CLUSTER From SchoolInfo Where APO = ?", cmbAPO_T.Text), cmbCircuit_T)

        GetSummaryResultTask(strTaskSummary & "INNER JOIN SchoolInfo ON Task_Performance.EmisNo = SchoolInfo.EMISNO WHERE SchoolInfo.APO = ? GROUP BY Task", cmbAPO_T.Text)

        CountSchools("SELECT DISTINCT Task_Performance.EmisNo FROM Task_Performance INNER JOIN SchoolInfo ON Task_Performance.EmisNo = SchoolInfo.EMISNO WHERE SchoolInfo.APO = ?", cmbAPO_T.Text)
    End Sub

    ''' <summary>
    ''' The circuit filters on SchoolInfo.CLUSTER and refills nothing.
    ''' </summary>
    Private Sub cmbCircuit_T_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbCircuit_T.SelectedIndexChanged

        GetSummaryResultTask(strTaskSummary & "INNER JOIN SchoolInfo ON Task_Performance.EmisNo = SchoolInfo.EMISNO WHERE SchoolInfo.CLUSTER = ? GROUP BY Task", cmbCircuit_T.Text)

        CountSchools("SELECT DISTINCT Task_Performance.EmisNo FROM Task_Performance INNER JOIN SchoolInfo ON Task_Performance.EmisNo = SchoolInfo.EMISNO WHERE SchoolInfo.CLUSTER = ?", cmbCircuit_T.Text)
    End Sub

    ''' <summary>
    ''' Binds every stored task row, with school name, APO and circuit, to the export grid and sends
    ''' it to Excel.
    ''' </summary>
    Private Sub BtnExportAll_T_Click(sender As Object, e As EventArgs) Handles BtnExportAll_T.Click
        Dim ds As New DataSet

        ds = libr.GetResult("CheckToolDataSet.mdb", "SELECT Task_Performance.EmisNo, SchoolInfo.SCHOOLNAME, SchoolInfo.APO, SchoolInfo.CLUSTER, Task_Performance.Subject, Task_Performance.Grade, Task_Performance.Task, Level1, Level2, Level3, Level4, Level5, Level6, Level7, TotalMarks, Tot_Learners, TotAbsent, Task_Performance.Term FROM Task_Performance INNER JOIN SchoolInfo ON Task_Performance.EmisNo = SchoolInfo.EMISNO")

        DvgEverything_T.DataSource = ds.Tables(0)
        ExportToExcel(DvgEverything_T)
    End Sub

    ' Learner attendance tab -----------------------------------------------------------------------

    ' The attendance per grade, and per school for the absentees' grid; the FROM part follows.
    Const strAttendanceSummary As String = "SELECT LearnerAttendance.Grade, Sum(TotLearners) AS Learners, Sum(TotAbsent) AS [Learners Absent], Sum(DaysAbsent) AS [Days Absent] FROM LearnerAttendance "
    ''' <summary>
    ''' Its caller must add the SchoolInfo join, because SCHOOLNAME comes from there, and must group
    ''' by EmisNo and SCHOOLNAME.
    ''' </summary>
    Const strAbsenteesSummary As String = "SELECT LearnerAttendance.EmisNo, SchoolInfo.SCHOOLNAME, Sum(TotAbsent) AS [Learners Absent], Sum(DaysAbsent) AS [Days Absent] FROM LearnerAttendance "

    ''' <summary>
    ''' For each school and grade: the current learners, how many of them were absent in the term and
    ''' on how many days. Nothing holds term dates, so Term n is the n-th quarter of this year (inferred).
    ''' </summary>
    Private Sub BtnGetLearnerAtt_Click(sender As Object, e As EventArgs) Handles BtnGetLearnerAtt.Click
        Dim dtGeneralInfo As DataSet
        Dim dsLearners As DataSet
        Dim dsAbsent As DataSet
        Dim drAbsent() As DataRow
        Dim intSchools As Integer
        Dim intIndex As Integer
        Dim dteStart As Date
        Dim strSourcePath As String
        Dim strEmis As String
        Dim strTerm As String

        ' Only the folder and the term are required here.
        If txtDirectory_L.Text <> "" And CmbTerm_L.Text <> "" Then
            ' Only LearnerAttendance is emptied. The other result tables are kept.
            libr.Updater("CheckToolDataSet.mdb", "Delete * from LearnerAttendance")

            intSchools = Lstdatabase_L.Items.Count
            txtSchoolNumber_LL.Text = intSchools & " School(s)"
            strTerm = CmbTerm_L.Text.Replace("Term ", "")
            strSourcePath = ""

            For intIndex = 0 To intSchools - 1
                Try
                    strSourcePath = Lstdatabase_L.Items(intIndex).ToString
                    ' Term n starts on the first day of month 3n - 2 of the current year: Term 2
                    ' starts on 1 April and Term 4 on 1 October. The absence window below ends
                    ' three months later and excludes that end date. A term above 4 gives a month
                    ' past 12, which throws and is reported once per school.
                    dteStart = New Date(Now.Year, ToSqlNumber(strTerm) * 3 - 2, 1)

                    dtGeneralInfo = libr.GetResult(strSourcePath, "Select * from General_Info")
                    If dtGeneralInfo.Tables(0).Rows.Count > 0 Then
                        strEmis = ToSqlNumber(dtGeneralInfo.Tables(0).Rows(0)("EmisCode").ToString)
                    Else
                        strEmis = "0"
                    End If

                    ' Counts current learners (Status 'C') per grade. A grade without current
                    ' learners gets no row here, and so no LearnerAttendance row.
                    dsLearners = libr.GetResult(strSourcePath, "SELECT Grade, Count(ID) AS Learners FROM Learner_Info WHERE Status = 'C' GROUP BY Grade")
                    ' One row per absent learner, with the learner's days absent in the term.
                    dsAbsent = libr.GetResult(strSourcePath, "SELECT Learner_Info.Grade, Absentees.LearnerId, Count(Absentees.ID) AS Days FROM Absentees INNER JOIN Learner_Info ON Absentees.LearnerId = Learner_Info.ID " & _
                                              "WHERE Learner_Info.Status = 'C' AND Absentees.DateAbsent >= ? AND Absentees.DateAbsent < ? GROUP BY Learner_Info.Grade, Absentees.LearnerId", dteStart, dteStart.AddMonths(3))

                    ' For each grade, the absent learners of that grade are picked out. Their row
                    ' count is how many learners were absent, and their summed Days is the total
                    ' days missed. For example, two learners absent for 3 and 1 days give
                    ' TotAbsent 2 and DaysAbsent 4, while a grade with no absentees gives 0 and 0.
                    For Each drGrade As DataRow In dsLearners.Tables(0).Rows
                        ' DataTable.Select filters the absentee rows already fetched, in memory,
                        ' with no further database query.
                        drAbsent = dsAbsent.Tables(0).Select("Grade = " & drGrade("Grade"))
                        ' DataYear is the current year, the same year the date window is built
                        ' from.
                        libr.Updater("CheckToolDataSet.mdb", "Insert into LearnerAttendance (EmisNo, Grade, Term, DataYear, TotLearners, TotAbsent, DaysAbsent) Values (?, ?, ?, ?, ?, ?, ?)",
                                     strEmis, drGrade("Grade"), ToSqlNumber(strTerm), Now.Year, drGrade("Learners"), drAbsent.Length, drAbsent.Sum(Function(dr) CInt(dr("Days"))))
                    Next

                    Progress(intIndex + 1, intSchools)
                Catch ex As Exception
                    MessageBox.Show(ex.Message & strSourcePath)
                End Try
            Next

            ' Both attendance grids are refreshed from the whole table. The absentees query uses a
            ' LEFT JOIN, so schools missing from SchoolInfo still appear, with a null name.
            GetSummaryResultAttendance(strAttendanceSummary & "GROUP BY LearnerAttendance.Grade")
            GetSummaryResultAbstees(strAbsenteesSummary & "LEFT JOIN SchoolInfo ON LearnerAttendance.EmisNo = SchoolInfo.EMISNO GROUP BY LearnerAttendance.EmisNo, SchoolInfo.SCHOOLNAME")
        Else
            MessageBox.Show("Select Filters!")
        End If
    End Sub

    Private Sub CmbTerm_L_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbTerm_L.SelectedIndexChanged

    End Sub

    Private Sub ComboBox3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox3.SelectedIndexChanged

    End Sub

    Private Sub Lstdatabase_L_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Lstdatabase_L.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Exports only the per-grade attendance grid.
    ''' </summary>
    Private Sub BtntoExcell_Click(sender As Object, e As EventArgs) Handles BtntoExcell.Click

        ExportToExcel(DgvSummaryAttendance)

    End Sub

    ''' <summary>
    ''' Narrows both attendance grids and the school count to the district. Here the join is INNER,
    ''' so schools missing from SchoolInfo drop out, unlike in the unfiltered absentees view.
    ''' </summary>
    Private Sub cmbDistrict_L_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbDistrict_L.SelectedIndexChanged
        cmbAPO_L.Items.Clear()
        cmbCircuit_L.Items.Clear()

        loadData(libr.GetResult("CheckToolDataSet.mdb", "Select Distinct APO From SchoolInfo Where District = ?", cmbDistrict_L.Text), cmbAPO_L)

        GetSummaryResultAttendance(strAttendanceSummary & "INNER JOIN SchoolInfo ON LearnerAttendance.EmisNo = SchoolInfo.EMISNO WHERE SchoolInfo.DISTRICT = ? GROUP BY LearnerAttendance.Grade", cmbDistrict_L.Text)
        GetSummaryResultAbstees(strAbsenteesSummary & "INNER JOIN SchoolInfo ON LearnerAttendance.EmisNo = SchoolInfo.EMISNO WHERE SchoolInfo.DISTRICT = ? GROUP BY LearnerAttendance.EmisNo, SchoolInfo.SCHOOLNAME", cmbDistrict_L.Text)

        CountSchools("SELECT DISTINCT LearnerAttendance.EmisNo FROM LearnerAttendance INNER JOIN SchoolInfo ON LearnerAttendance.EmisNo = SchoolInfo.EMISNO WHERE SchoolInfo.DISTRICT = ?", cmbDistrict_L.Text)
    End Sub

    ''' <summary>
    ''' Binds every stored attendance row, with school name, APO and circuit, to the export grid and
    ''' sends it to Excel.
    ''' </summary>
    Private Sub BtnExportAll_L_Click(sender As Object, e As EventArgs) Handles BtnExportAll_L.Click
        Dim ds As New DataSet

        ds = libr.GetResult("CheckToolDataSet.mdb", "SELECT LearnerAttendance.EmisNo, SchoolInfo.SCHOOLNAME, SchoolInfo.APO, SchoolInfo.CLUSTER, LearnerAttendance.Grade, TotLearners, TotAbsent, DaysAbsent, LearnerAttendance.Term FROM LearnerAttendance INNER JOIN SchoolInfo ON LearnerAttendance.EmisNo = SchoolInfo.EMISNO")

        DvgEverything_l.DataSource = ds.Tables(0)
        ExportToExcel(DvgEverything_l)
    End Sub

End Class
