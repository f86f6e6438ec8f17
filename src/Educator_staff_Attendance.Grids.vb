' Loads the form's attendance and leave grids and decides which buttons the user may press. On
' load, LoadGrid_Attendance checks the school's database for the week's saved educator attendance
' and binds that day's absentees to dgvLeave. Only if that check passes does LoadGrid rebind
' dgvLeave with the day's leave through LoadLeaveGrid, which works out remaining credits and the
' Saved and Uploaded flags. CheckEducatorUploads then turns the leave, attendance and termination
' controls on or off, and upload, save and print also need chkvalue = 1, which LoadGrid_Attendance
' sets. Queries go to strSourceDB, MyVar.strLeaveDB and a per-school export database named with
' MyVar.strEmisCode, and form fields such as dsEducators, dsSavedLeaves and dsUploadedAttendance
' carry results between methods.
Imports SA.SAMS.DataEntry
Imports SA.SAMS.DataEntry.Reports

Partial Public Class Educator_staff_Attendance
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The order of these steps matters. strSourceDB must be read before any grid loads, because
    ''' every school-side query uses it. CheckEducatorUploads runs last, so the enabled state it
    ''' sets overrides the button states the loaders set earlier.
    ''' </summary>
    Private Sub Educator_staff_Attendance_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' GetSetting reads the saved application setting and returns an empty path if it has never
        ' been stored.
        strSourceDB = GetSetting("EdusolEmis", "Startup", "database", "")

        Dim result As Integer = LoadGrid_Attendance()

        If result = 1 Then
            ' This replaces the absentee rows just bound to dgvLeave with the day's leave rows.
            LoadGrid()
            CheckMatenityLeaveEducator()

        End If
        UnCheckBoxes()
        UnCheckBoxesStaff()
        LoadEducators()
        loadGrid_Uploaded()
        loadGrid_SavedTermination()

        CheckEducatorUploads()
    End Sub

    ''' <summary>
    ''' Returns False only when a query or the service call throws, after showing the message.
    ''' Otherwise it returns True whether the controls end up enabled or disabled.
    ''' </summary>
    Function CheckEducatorUploads() As Boolean

        Dim DtEducators As New DataSet
        Dim DtAttendance As New DataSet
        Try

            Dim iCount, iCountAtt As Integer

            Dim strEducators As String
            strEducators = "Select * from tbl_Educators"
            DtEducators = libr.GetResult(MyVar.strLeaveDB, strEducators)

            Dim objEducators As New ALTS.Service1
            ' The educator info comes from the ALTS web service for this school's EMIS code, not
            ' from a local database.
            DtAttendance = objEducators.GetEducatorInfo(MyVar.strEmisCode)

            iCount = DtEducators.Tables(0).Rows.Count
            iCountAtt = DtAttendance.Tables(0).Rows.Count

            ' The service must return more than one row. A result with exactly one row or none
            ' disables the controls.
            If iCountAtt > 1 Then
                EnableControls()
            Else
                DisableControls()
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Return False
        End Try

        Return True

    End Function

    ''' <summary>
    ''' Leave, attendance and termination work stays locked until the school's educator info is
    ''' on the server; the update buttons and the Done buttons are never locked.
    ''' </summary>
    Sub EnableControls()
        SetLeaveControls(True)
    End Sub
    Sub DisableControls()
        SetLeaveControls(False)
    End Sub
    Private Sub SetLeaveControls(ByVal blnEnabled As Boolean)
        For Each ctl As Control In New Control() {btnGo, btnPrintManifest, btnPrintCredit, RdbLeave, Rdb_Attendance, chkSelectAll, btnGo_Staff, btnPrintManifest_Staff, RdbLeave_Staff, RdbAttendanceStaff, chkSelectAll_Staff, BtnReverse, SaveTermination, BtnPrintTermination}
            ctl.Enabled = blnEnabled
        Next
        ' Upload, save and print also need the week's attendance captured in SA SAMS, which the
        ' attendance loaders record in chkvalue.
        For Each ctl As Control In New Control() {btnUpload, btnSave, btnPrint, btnUploadStaff, btnSaveStaff, btnPrintStaff}
            ' With blnEnabled True and chkvalue still 0, these buttons stay disabled.
            ctl.Enabled = blnEnabled AndAlso chkvalue = 1
        Next
    End Sub

    Public Function GetEducators() As DataSet
        Dim ds As New DataSet
        Dim StrEducators As String

        ' Only educators with Status 'C' are listed. FullName is the first name and surname joined
        ' by a space.
        StrEducators = "Select FName + ' ' + SName  As FullName, PersalNumber From Educators where Status='C'"
        ds = libr.GetResult(strSourceDB, StrEducators)
        Return ds

    End Function
    Public Function GetStaff() As DataSet
        Dim ds As New DataSet
        Dim StrStaff As String

        ' Staff use the same query shape as GetEducators, so both fill the combo with the same
        ' columns.
        StrStaff = "Select FName + ' ' + SName As FullName, PersalNumber From StaffMembers where Status='C'"
        ds = libr.GetResult(strSourceDB, StrStaff)
        Return ds

    End Function

    ''' <summary>
    ''' Fills the Movement tab's list. SaveTermination reads dsEducators by the list's index, so
    ''' the list holds the names as plain text in the same order as the table.
    ''' </summary>
    Sub LoadEducators()
        dsEducators = GetEducators()
        cmbEducators.Items.Clear()
        For Each dr As DataRow In dsEducators.Tables(0).Rows
            cmbEducators.Items.Add(dr("FullName").ToString)
        Next
    End Sub
    Sub LoadStaff()
        ' Staff go into dsEducators too, since that is the table SaveTermination reads.
        dsEducators = GetStaff()
        cmbEducators.Items.Clear()
        For Each dr As DataRow In dsEducators.Tables(0).Rows
            cmbEducators.Items.Add(dr("FullName").ToString)
        Next
    End Sub

    Function GetUploadedLeave() As DataSet
        Dim ds As New DataSet


        Try
            ' Rows with Uploaded = 2 are the uploaded ones. On an exception the message is shown
            ' and the returned DataSet has no tables.
            Dim strSelect As String =
                      " select EducatorAttendance.PersalNumber, EducatorAttendance.Initials, EducatorAttendance.SName, EducatorAttendance.LeaveType as LType, EducatorAttendance.StartDate , EducatorAttendance.EndDate , EducatorAttendance.LeaveDays as LDays " & _
                      "  FROM EducatorAttendance WHERE EducatorAttendance.Uploaded=2"
            ds = libr.GetResult(MyVar.strLeaveDB, strSelect)
            Return ds
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Return ds
        End Try


    End Function

    Function GetUploadedLeave_grid() As DataSet
        Dim ds As New DataSet


        Try
            ' The dates are written month first with the invariant culture between # delimiters,
            ' so the database reads them the same way under any regional setting. BETWEEN includes
            ' both end dates. The inner join drops attendance rows whose persal number has no
            ' tbl_Educators row.
            Dim strSelect As String =
                      " select EducatorAttendance.PersalNumber, BarcodeID, EducatorAttendance.Initials, EducatorAttendance.SName, EducatorAttendance.LeaveType as LType, EducatorAttendance.StartDate , EducatorAttendance.EndDate , EducatorAttendance.LeaveDays as LDays , tbl_Educators.EmpType as Employee_Type " & _
                      " FROM EducatorAttendance INNER JOIN tbl_Educators ON EducatorAttendance.PersalNumber = tbl_Educators.PersalNo " & _
                      "WHERE EducatorAttendance.Uploaded=2 and EducatorAttendance.StartDate between #" & dtpStartdate.Value.Date.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "# and #" & dtpEnddate.Value.Date.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"

            ds = libr.GetResult(MyVar.strLeaveDB, strSelect)
            Return ds
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Return ds
        End Try


    End Function

    Function GetSaveTermination() As DataSet
        Dim ds As New DataSet


        Try
            ' Returns every saved termination with no filter, for the saved-termination grid.
            Dim strSelect As String = "select Tbl_Termination.Educator, Tbl_Termination.Reason, Tbl_Termination.PersalNumber, Tbl_Termination.TerminationDate " & _
                                       "FROM Tbl_Termination"

            ds = libr.GetResult(MyVar.strLeaveDB, strSelect)
            Return ds
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Return ds
        End Try


    End Function
    Function GetLeaveCredits() As DataSet
        Dim ds As New DataSet

        Try
            Dim strSelect As String =
                      "SELECT Persal, LeaveID, Credits, Year FROM tbl_LeaveCredits WHERE Status='C'"
            ds = libr.GetResult(MyVar.strLeaveDB, strSelect)
            Return ds
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Return ds
        End Try

    End Function

    Function GetLeaveSummary() As DataSet
        Dim StrSelect As String
        Dim ds As New DataSet

        ' Totals the days saved per educator and leave type across all dates. LoadLeaveGrid
        ' subtracts these totals from the credits.
        StrSelect = "SELECT PersalNumber, LeaveType, Sum(LeaveDays) AS SumOfLeaveDays FROM EducatorAttendance GROUP BY PersalNumber, LeaveType"

        ds = libr.GetResult(MyVar.strLeaveDB, StrSelect)
        Return ds
    End Function


    Function GetSavedLeaves(ByVal strStartDate As Date) As DataSet
        Dim ds As New DataSet
        Dim StrSelect As String
        Dim StrEducatorsDB As String = "C:\ExportData\EducatorAttendance" & MyVar.strEmisCode & ".mdb"

        ' The date is inserted through its default string conversion inside quotes, unlike the #
        ' date literals the other export queries use.
        StrSelect = "Select LeaveID, PersalNumber, LeaveType, StartDate, EndDate, Uploaded from EducatorAttendance WHERE EducatorAttendance.StartDate='" & strStartDate & "'"

        ds = libr.GetResult(StrEducatorsDB, StrSelect)
        Return ds
    End Function

    Function GetUploadLog(ByVal strStartDate As Date, ByVal EmpType As String) As DataSet
        Dim ds As New DataSet
        Dim StrSelect As String
        ' Looks up whether an upload was logged for this date and employee type in the per-school
        ' export database.
        Dim StrEducatorsDB As String = "C:\ExportData\EducatorAttendance" & MyVar.strEmisCode & ".mdb"

        ' Single quotes in EmpType are doubled so the string literal stays closed. The date goes
        ' between # delimiters month first.
        StrSelect = "Select UploadID, UploadDate, EmployeeType from Tbl_UploadLog" & _
                    " WHERE Tbl_UploadLog.UploadDate=#" & strStartDate.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "# and EmployeeType='" & Replace(EmpType, "'", "''") & "'"

        ds = libr.GetResult(StrEducatorsDB, StrSelect)
        Return ds
    End Function

    Function GetUploadedAbsentees(ByVal strStartDate As Date) As DataSet
        Dim ds As New DataSet
        Dim StrSelect As String
        Dim StrEducatorsDB As String = "C:\ExportData\EducatorAttendance" & MyVar.strEmisCode & ".mdb"

        ' Returns the absentees already recorded for one date. LoadGrid_Attendance keeps the
        ' result in dsUploadedAttendance to flag grid rows as uploaded.
        StrSelect = "Select  PersalNo, DateAbsent from Tbl_Absentees" &
            " WHERE Tbl_Absentees.DateAbsent=#" & strStartDate.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"

        ds = libr.GetResult(StrEducatorsDB, StrSelect)
        Return ds
    End Function


    ''' <summary>
    ''' Returns 1 when the school's database holds a StaffAbsenteeStatistics row for the week's
    ''' Friday with category 'E', and 0 otherwise. If an exception occurs before that check, the
    ''' message is shown and 0 is returned.
    ''' </summary>
    Public Function LoadGrid_Attendance() As Integer
        Dim ds As New DataSet
        Dim dtRows As DataRow()
        Dim UploadedCheck As New DataSet
        Dim UploadLog As New DataSet
        Dim DtLeaveSummary As New DataSet          ' Previous Code
        Dim dtCredits As New DataSet               ' Previous Code


        Dim iCount As Integer
        Dim strStartDate As String

        Dim strAbsent As String
        Dim UploadStr As String
        Dim strPersalNo As String


        ' Load Dataset with data on date selected
        Try
            ' The date is held as a short date string in the current culture and converted back
            ' wherever a query needs it.
            strStartDate = Convert.ToDateTime(dtpTransDate.Text).ToShortDateString()


            Dim iDayofweek, DayofWeekCheck2 As Integer
            Dim strweekend As String

            ' Weekday counts from Sunday = 1, so 6 minus it gives the days to Friday. For example,
            ' Wednesday (4) gives +2, which is Friday. Saturday (7) gives −1, the day before.
            ' Sunday (1) gives +5, the coming Friday.
            iDayofweek = 6 - (Weekday(dtpTransDate.Value))
            DayofWeekCheck2 = iDayofweek
            strweekend = Convert.ToDateTime(DateAdd(DateInterval.Day, DayofWeekCheck2, dtpTransDate.Value.Date)).ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture)


            ' The WHERE clause filters on StaffAbsentees columns, so only current educators absent
            ' on the date remain despite the RIGHT JOIN. The constant N/A and 0 columns give the
            ' result the same shape as the leave query.
            strAbsent = "SELECT Educators.PersalNumber, Educators.Initials, Educators.SName,IDNumber, 'N/A' AS LType,  StaffAbsentees.DateAbsent, 'N/A' AS DateEnd, 'N/A' AS Ldays, 0 AS Credits FROM StaffAbsentees RIGHT JOIN Educators ON StaffAbsentees.Staffid = Educators.EdID Where StaffAbsentees.DateAbsent = #" & Convert.ToDateTime(strStartDate).ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "# and Educators.Status ='C' and StaffAbsentees.Category='E'"

            ' The week is treated as captured only when a statistics row exists for its Friday.
            UploadStr = "SELECT StaffAbsenteeStatistics.WeekId From StaffAbsenteeStatistics where StaffAbsenteeStatistics.WeekId = #" & strweekend & "# and StaffAbsenteeStatistics.Category='E'"

            ds = libr.GetResult(strSourceDB, strAbsent)
            UploadedCheck = libr.GetResult(strSourceDB, UploadStr)

            iCount = ds.Tables(0).Rows.Count

            dsUploadedAttendance = GetUploadedAbsentees(strStartDate)

            dtCredits = GetLeaveCredits()
            DtLeaveSummary = GetLeaveSummary()
            ' On this path only the educator upload, print and save buttons are disabled, and
            ' chkvalue is left as it was.
            If UploadedCheck.Tables(0).Rows.Count = 0 Then
                MsgBox("Please maintain Educator attendace in SA SAMS.Save even if there is no Educator absent.")
                btnUpload.Enabled = False
                btnPrint.Enabled = False
                btnSave.Enabled = False
                LoadGrid_Attendance = 0
            Else
                ' An empty absentee list still counts as captured attendance and returns 1.
                If ds.Tables(0).Rows.Count = 0 Then
                    MessageBox.Show("No Educator/s was Absent for Today! 100% Attendance!")
                End If
                btnUpload.Enabled = True
                btnUploadStaff.Enabled = True
                LoadGrid_Attendance = 1
                ' chkvalue is set to 1 here and nowhere reset in this code. SetLeaveControls reads
                ' it.
                chkvalue = 1
            End If

            ' bind selected Educators/ Staff info to Grid
            dgvLeave.DataSource = ds.Tables(0)
            dgvLeave.Columns("Approve").Visible = False
            dgvLeave.Columns("Uploaded").Visible = True
            dgvLeave.Columns("Saved").Visible = False

            dgvLeave.Columns("IDNumber").Visible = False
            dgvLeave.Columns("LeaveType").Visible = False
            dgvLeave.Columns("EndDate").Visible = False

            dgvLeave.Columns("Days").Visible = False
            dgvLeave.Columns("Credits").Visible = False


            If ds.Tables(0).Rows.Count > 0 Then
                ' This loop reuses iCount, which until now held the absentee row count.
                For iCount = 0 To dgvLeave.RowCount - 1
                    strPersalNo = dgvLeave.Rows(iCount).Cells("PersalNo").Value.ToString
                    ' A row is marked Uploaded when dsUploadedAttendance has a row with the same
                    ' persal number and the same short-date string.
                    dtRows = dsUploadedAttendance.Tables(0).Select("PersalNo = '" & strPersalNo & "' and DateAbsent = '" & strStartDate & "'")
                    If dtRows.Length = 0 Then
                    Else
                        dgvLeave.Rows(iCount).Cells("Uploaded").Value = True
                        btnUpload.Enabled = True
                    End If
                Next
            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Function

    ''' <summary>
    ''' Shows the leave of current educators that starts on the transaction date, from the
    ''' school's StaffLeave table. Save and print follow the upload button, which
    ''' LoadGrid_Attendance and DisableControls set.
    ''' </summary>
    Public Sub LoadGrid()
        ' Only leave that starts exactly on the transaction date is shown. The date is passed
        ' separately to fill the ? placeholder.
        LoadLeaveGrid(dgvLeave, "SELECT Educators.PersalNumber, Educators.Initials, Educators.SName, Educators.IDNumber, StaffLeave.Type AS LType, StaffLeave.DateStart, StaffLeave.DateEnd, StaffLeave.Days AS LDays, 0 AS Credits " & _
                      "FROM StaffLeave INNER JOIN Educators ON StaffLeave.LinkId = Educators.EdID WHERE Educators.Status = 'C' AND StaffLeave.DateStart = ?", dtpTransDate.Value.Date)
        btnSave.Enabled = btnUpload.Enabled
        btnPrint.Enabled = btnUpload.Enabled
    End Sub

    ''' <summary>
    ''' Binds the leave query to dgvLeave or dgvLeave_Staff, which have the same column order:
    ''' 0 Approve, 1 Saved, 2 Uploaded, 3 persal, 7 leave type, 9 end date, 10 days, 11 credits.
    ''' Credits are the type's credits in tbl_LeaveCredits less the days saved for that type;
    ''' Saved and Uploaded (Uploaded = 2) come from the leave rows saved for the date.
    ''' </summary>
    Private Sub LoadLeaveGrid(ByVal dgv As DataGridView, ByVal strSQL As String, ByVal datDate As Date)
        Dim ds As New DataSet
        Dim dsCredits As DataSet = GetLeaveCredits()
        Dim dsTypes As DataSet = GetLeaveTypes()
        Dim dsTaken As DataSet = GetLeaveSummary()
        Dim drFound() As DataRow
        Dim intCredits As Integer
        Dim strPersal, strType As String

        Try
            ds = libr.GetResult(strSourceDB, strSQL, datDate)
            dsSavedLeaves = GetSavedLeaves(datDate)

            For Each dr As DataRow In ds.Tables(0).Rows
                ' Quotes are doubled so the persal number and type stay inside the
                ' DataTable.Select string literals below.
                strPersal = Replace(dr("PersalNumber").ToString, "'", "''")
                strType = Replace(dr("LType").ToString, "'", "''")
                intCredits = 0
                ' The type name is mapped to an ID through the first matching row in dsTypes. If
                ' no type matches, credits start at 0.
                drFound = dsTypes.Tables(0).Select("LeaveType = '" & strType & "'")
                If drFound.Length > 0 Then
                    ' When several credit rows match, for example for different years, the last
                    ' one read wins, because each match overwrites intCredits.
                    For Each drCredit As DataRow In dsCredits.Tables(0).Select("Persal = '" & strPersal & "' and LeaveID = " & drFound(0)("ID").ToString)
                        intCredits = Convert.ToInt32(drCredit("Credits"))
                    Next
                End If
                ' For example, 10 credits with 4 days saved gives 6. An unknown type with 4 days
                ' saved gives −4.
                For Each drTaken As DataRow In dsTaken.Tables(0).Select("PersalNumber = '" & strPersal & "' and LeaveType = '" & strType & "'")
                    If Not IsDBNull(drTaken("SumOfLeaveDays")) Then
                        intCredits = intCredits - Convert.ToInt32(drTaken("SumOfLeaveDays"))
                    End If
                Next
                ' Credits are written into the table before it is bound, so the grid shows the
                ' computed value.
                dr("Credits") = intCredits
            Next

            dgv.DataSource = ds.Tables(0)
            ' These columns may have been hidden by LoadGrid_Attendance, so they are shown again
            ' by position.
            For Each intCol As Integer In New Integer() {0, 1, 2, 7, 9, 10, 11}
                dgv.Columns(intCol).Visible = True
            Next

            For Each dgvRow As DataGridViewRow In dgv.Rows
                ' Only the first saved row for the persal number and type decides the flags. Rows
                ' with no match keep their cells unchanged.
                drFound = dsSavedLeaves.Tables(0).Select("PersalNumber = '" & Replace(dgvRow.Cells(3).Value.ToString, "'", "''") & "' and LeaveType = '" & Replace(dgvRow.Cells(7).Value.ToString, "'", "''") & "'")
                If drFound.Length > 0 Then
                    dgvRow.Cells(1).Value = True
                    dgvRow.Cells(2).Value = (drFound(0)("Uploaded").ToString = "2")
                End If
            Next
        Catch ex As Exception
            ' An error stops the remaining steps, and the grid keeps whatever was bound before it.
            MessageBox.Show(ex.Message)
        End Try
    End Sub

End Class
