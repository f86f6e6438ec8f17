' Loads staff absentees and leave into the staff grid, maps leave-type names to IDs or to per-type
' columns, and gives saved leave and terminations their barcodes. Most leave and termination data
' lives in a per-school Access file whose path is built from MyVar.strEmisCode. CopyFile creates
' that file from the bundled template when it is missing, so it has to run before any query
' against that path. Absentee and staff records come instead from the database named by
' strSourceDB. The absentee date and educator queries read dtpTransDate, while the staff week
' check and the staff upload query read dtpTransDateStaff.
Imports System.IO
Imports iTextSharp.text
Imports iTextSharp.text.pdf

Partial Public Class Educator_staff_Attendance
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Binds today's staff absentees to dgvLeave_Staff and ticks those already uploaded. It first
    ''' needs a StaffAbsenteeStatistics row for the week; without one it disables upload, print and
    ''' save and returns 0. With the week present it enables uploading and returns 1 when no staff
    ''' were absent; when absentees exist the result stays at the Integer default of 0. The grid is
    ''' bound in both branches.
    ''' </summary>
    Public Function LoadGrid_Attendance_Staff() As Integer
        Dim dsAbsTemp As New DataSet
        Dim drEmployee() As DataRow

        Dim ds_Staff As New DataSet
        Dim ds_ALStaff As New DataSet
        Dim ds_LeaveSummary As New DataSet
        Dim ds_PerSalSchoolStaff As New DataSet

        Dim item_countStaff As Integer
        Dim strPersal As String
        Dim Staff_SQLString As String
        Dim SQLString_avoid_StaffAmend As String
        Dim Staffvalue As String
        Dim CurrentWeekDate As String
        Dim CurrentDateTransacted As String

        Try
            ' Weekday with vbSunday numbers Sunday 1 through Saturday 7, so 6 minus it is the
            ' offset to that week's Friday: a Wednesday (4) gives +2, a Friday gives 0, and a
            ' Saturday (7) gives -1, stepping back to the Friday just passed.
            Dim int6 As Integer = 6 - Weekday(Me.dtpTransDateStaff.Value, vbSunday)

            CurrentWeekDate = (Convert.ToDateTime(DateAdd(DateInterval.Day, int6, Me.dtpTransDateStaff.Value.Date))).ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture)

            ' Access reads a #...# literal month first, so the queries write the date that way.
            CurrentDateTransacted = Convert.ToDateTime(Me.dtpTransDate.Text).ToShortDateString()

            ' Only the date part of dtpTransDate is used, written month first. Although this is a
            ' RIGHT JOIN, the WHERE conditions on StaffAbsentees columns keep only staff with a
            ' category 'S' absentee row on that date. The 'N/A' and 0 columns give these rows the
            ' LType, DateStart, DateEnd, Ldays and Credits fields that the leave query in
            ' LoadGrid_staff also returns.
            Staff_SQLString = "SELECT StaffMembers.PersalNumber, StaffMembers.Initials, StaffMembers.SName," & _
                            "StaffMembers.IDNumber, 'N/A' AS LType, StaffAbsentees.DateAbsent, 'N/A' AS DateStart, 'N/A' AS DateEnd, " & _
                            "'N/A' AS Ldays, 0 AS Credits FROM StaffAbsentees RIGHT JOIN StaffMembers ON StaffAbsentees.Staffid = StaffMembers.StaffID " & _
                            "Where StaffAbsentees.DateAbsent = #" & Convert.ToDateTime(CurrentDateTransacted).ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "# and StaffMembers.Status ='C' and StaffMembers.PersalNumber<>'0' and StaffMembers.PersalNumber<>'' and StaffAbsentees.Category='S'"

            ' A row for that Friday with category 'S' shows the week's staff attendance has been
            ' captured; only whether any row exists is used below.
            SQLString_avoid_StaffAmend = "SELECT StaffAbsenteeStatistics.WeekId From StaffAbsenteeStatistics where StaffAbsenteeStatistics.WeekId = #" & CurrentWeekDate & "# and StaffAbsenteeStatistics.Category='S'"
            ds_PerSalSchoolStaff = libr.GetResult(strSourceDB, SQLString_avoid_StaffAmend)
            ds_Staff = libr.GetResult(strSourceDB, Staff_SQLString)
            ' dsUploadedAttendance is a class field, so this call also replaces what the rest of
            ' the form sees; the loop below matches grid rows against it.
            dsUploadedAttendance = GetUploadedAbsentees(CDate(CurrentDateTransacted))
            item_countStaff = ds_Staff.Tables(0).Rows.Count
            ds_ALStaff = GetLeaveCredits()
            ds_LeaveSummary = GetLeaveSummary()

            ' With no statistics row the code still falls through to bind and format the grid, so
            ' absentees are shown but the action buttons stay disabled.
            If ds_PerSalSchoolStaff.Tables(0).Rows.Count = 0 Then
                MsgBox("Please Maintain Staff Attendace in SA SAMS. Save Even if there is no Staff absent.")
                Me.btnUploadStaff.Enabled = False
                Me.btnPrintStaff.Enabled = False
                Me.btnSaveStaff.Enabled = False
                LoadGrid_Attendance_Staff = 0
            Else
                ' An empty absentee list is not an error: the buttons below are still enabled and
                ' the result becomes 1.
                If ds_Staff.Tables(0).Rows.Count = 0 Then
                    MessageBox.Show("No Staff/s was Absent for Today! 100% Attendance!")

                    LoadGrid_Attendance_Staff = 1
                End If
                Me.btnUploadStaff.Enabled = True
                Me.btnUpload.Enabled = True
                Me.btnPrintStaff.Enabled = False
                ' In this method chkvalue is set only on the branch where the week has been
                ' captured.
                chkvalue = 1
            End If

            'To InitialIze Staff Grid
            Me.dgvLeave_Staff.DataSource = ds_Staff.Tables(0)

            ' These are the grid's column names, not the query's fields; a missing name makes the
            ' lookup return Nothing and the property set throw into the Catch. The leave-detail
            ' columns are hidden and the UploadedStaff tick is shown.
            Me.dgvLeave_Staff.Columns("ApproveStaff").Visible = False
            Me.dgvLeave_Staff.Columns("UploadedStaff").Visible = True
            Me.dgvLeave_Staff.Columns("SavedStaff").Visible = False
            Me.dgvLeave_Staff.Columns("IDNumberStaff").Visible = False
            Me.dgvLeave_Staff.Columns("LeaveTypeStaff").Visible = False
            Me.dgvLeave_Staff.Columns("EndDateStaff").Visible = False
            Me.dgvLeave_Staff.Columns("DaysStaff").Visible = False
            Me.dgvLeave_Staff.Columns("creditsStaff").Visible = False

            If ds_Staff.Tables(0).Rows.Count > 0 Then
                ' Each grid row is matched on its persal number and the transaction date string; a
                ' row with no match keeps its Uploaded tick unset.
                For j As Integer = 0 To Me.dgvLeave_Staff.RowCount - 1
                    Staffvalue = Me.dgvLeave_Staff.Rows(j).Cells("PersalNoStaff").Value.ToString()
                    drEmployee = dsUploadedAttendance.Tables(0).Select("PersalNo = '" & Staffvalue & "' and DateAbsent = '" & CurrentDateTransacted & "'")
                    If drEmployee.Length = 0 Then
                        Continue For
                    Else
                        ' A match ticks the row and enables btnUpload, even on the branch where
                        ' the week was not captured.
                        Me.dgvLeave_Staff.Rows(j).Cells("UploadedStaff").Value = True
                        Me.btnUpload.Enabled = True
                    End If
                Next
            End If
        Catch ex As Exception
            ' Failures are only shown to the user; the function then returns whatever value was
            ' set before the exception, 0 if none.
            MessageBox.Show(ex.Message)
        End Try

    End Function

    ''' <summary>
    ''' Staff twin of LoadGrid: leave of current staff with a persal number that starts on the
    ''' transaction date. Save and print follow the staff upload button.
    ''' </summary>
    Public Sub LoadGrid_staff()
        ' LoadLeaveGrid fills the grid from this query; the value for the ? mark is the staff
        ' picker's date with its time cleared, compared against StaffLeave.DateStart.
        LoadLeaveGrid(dgvLeave_Staff, "SELECT StaffMembers.PersalNumber, StaffMembers.Initials, StaffMembers.SName, StaffMembers.IDNumber, StaffLeave.Type AS LType, StaffLeave.DateStart, StaffLeave.DateEnd, StaffLeave.Days AS LDays, 0 AS Credits " & _
                      "FROM StaffLeave INNER JOIN StaffMembers ON StaffLeave.LinkId = StaffMembers.StaffID WHERE StaffMembers.Status = 'C' AND StaffMembers.PersalNumber <> '0' AND StaffMembers.PersalNumber <> '' AND StaffLeave.DateStart = ?", dtpTransDateStaff.Value.Date)
        btnSaveStaff.Enabled = btnUploadStaff.Enabled
        btnPrintStaff.Enabled = btnUploadStaff.Enabled
    End Sub
    ''' <summary>
    ''' Returns every ID and LeaveType pair from tbl_LeaveTypes in the per-school file;
    ''' UploadAttendance_Staff uses it to turn saved type names into IDs.
    ''' </summary>
    Function GetLeaveTypes() As DataSet
        Dim ds As New DataSet
        Dim SourceDB As String = "C:\ExportData\EducatorAttendance" & MyVar.strEmisCode & ".mdb"
        Dim strSQLString As String

        strSQLString = "SELECT ID, LeaveType FROM tbl_LeaveTypes"
        ds = libr.GetResult(SourceDB, strSQLString)
        Return ds
    End Function
    ''' <summary>
    ''' Builds an empty table with the named columns in the given order. Columns added by name alone
    ''' are of type String, so values copied in later are stored as text. AddDataRows relies on this
    ''' order because it writes by position.
    ''' </summary>
    Function CreateDataTable(ByVal strDTName As String, ByVal strDataColumns As String()) As DataTable
        Dim dt As New DataTable(strDTName)
        Dim colCtr As Integer

        For colCtr = 0 To strDataColumns.Length - 1
            dt.Columns.Add(strDataColumns(colCtr))
        Next

        Return dt
    End Function
    ''' <summary>
    ''' Appends one row to dt for each row of ds's first table, taking the source columns listed in
    ''' Cols by index. With Cols {1, 3}, dt's column 0 gets source column 1 and column 1 gets source
    ''' column 3. dt needs at least as many columns as Cols has entries, and the same table is
    ''' returned after being changed in place.
    ''' </summary>
    Function AddDataRows(ByVal dt As DataTable, ByVal ds As DataSet, ByVal Cols As Integer()) As DataTable
        Dim rowCtr As Integer
        Dim rownew As DataRow
        Dim itemctr As Integer
        Dim item As Integer

        Dim RowCoun As Integer = ds.Tables(0).Rows.Count
        Dim ColCount As Integer = Cols.Count

        For rowCtr = 0 To RowCoun - 1
            rownew = dt.NewRow()
            For itemctr = 0 To ColCount - 1
                item = Cols(itemctr)
                rownew(itemctr) = ds.Tables(0).Rows(rowCtr).Item(item)
            Next
            dt.Rows.Add(rownew)
        Next
        Return dt

    End Function
    ''' <summary>
    ''' Makes sure the per-school database exists. An existing file is never overwritten, so earlier
    ''' saved data survives. Returns False only when the check or copy throws, after showing the
    ''' error.
    ''' </summary>
    Function CopyFile() As Boolean
        Dim File = "C:\ExportData\EducatorAttendance" & MyVar.strEmisCode & ".mdb"
        Try
            If System.IO.File.Exists(File) = True Then

                Return True
            Else
                System.IO.File.Copy(MyVar.strCurrectLocation & "\EducatorAttendance.mdb", File)
                Return True
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Copies the leave type, start date, end date and days from positions 6 to 9 of the first row
    ''' into the columns for that type, and returns the same DataSet. Only row 0 is touched, so the
    ''' set needs at least one row and the named target columns. A type matching none of the
    ''' literals leaves the row unchanged.
    ''' </summary>
    Function ManageLeaveTypes(ByVal ds As DataSet) As DataSet
        Dim LT As String = ds.Tables(0).Rows(0).Item(6).ToString
        Dim SDate As String = ds.Tables(0).Rows(0).Item(7).ToString
        Dim EDate As String = ds.Tables(0).Rows(0).Item(8).ToString
        Dim Days As String = ds.Tables(0).Rows(0).Item(9).ToString
        If LT = "Annual" Then
            ds.Tables(0).Rows(0).Item("ALStartDate") = SDate
            ds.Tables(0).Rows(0).Item("ALEndDate") = EDate
            ds.Tables(0).Rows(0).Item("ALDays") = Days
        End If
        If LT = "Adoption Leave" Then
            ds.Tables(0).Rows(0).Item("ADLStartDate") = SDate
            ds.Tables(0).Rows(0).Item("ADLEndDate") = EDate
            ds.Tables(0).Rows(0).Item("ADLDays") = Days
        End If
        If LT = "Family Responsibility Leave" Then
            ds.Tables(0).Rows(0).Item("FRLStartDate") = SDate
            ds.Tables(0).Rows(0).Item("FRLEndDate") = EDate
            ds.Tables(0).Rows(0).Item("FRLDays") = Days
        End If
        If LT = "Maternity Leave" Then
            ds.Tables(0).Rows(0).Item("MLStartDate") = SDate
            ds.Tables(0).Rows(0).Item("MLEndDate") = EDate
            ds.Tables(0).Rows(0).Item("MLDays") = Days
        End If
        If LT = "Occupational Injury" Then
            ds.Tables(0).Rows(0).Item("OIDStartDate") = SDate
            ds.Tables(0).Rows(0).Item("OIDEndDate") = EDate
            ds.Tables(0).Rows(0).Item("OIDDays") = Days
        End If
        If LT = "Office bearers/shop stewards Leave" Then
            ds.Tables(0).Rows(0).Item("UOBStartDate") = SDate
            ds.Tables(0).Rows(0).Item("UOBEndDate") = EDate
            ds.Tables(0).Rows(0).Item("UOBDays") = Days
        End If
        If LT = "Sick" Then
            ds.Tables(0).Rows(0).Item("SLStartDate") = SDate
            ds.Tables(0).Rows(0).Item("SLEndDate") = EDate
            ds.Tables(0).Rows(0).Item("SLDays") = Days
        End If
        ' Both unpaid types share the UL date columns and UDDays.
        If LT = "Unpaid Leave" Then
            ds.Tables(0).Rows(0).Item("ULStartDate") = SDate
            ds.Tables(0).Rows(0).Item("ULEndDate") = EDate
            ds.Tables(0).Rows(0).Item("UDDays") = Days
        End If
        If LT = "Unauthorized unpaid leave" Then
            ds.Tables(0).Rows(0).Item("ULStartDate") = SDate
            ds.Tables(0).Rows(0).Item("ULEndDate") = EDate
            ds.Tables(0).Rows(0).Item("UDDays") = Days
        End If
        ' Study leave, every "Special Leave:" type and several other types share the SPL columns.
        ' SPLName records which one it was, and the comorbidity, timetable, quarantine-illness and
        ' continuity types gain a "Special Leave: " prefix there.
        If LT = "Study Leave" Then
            ds.Tables(0).Rows(0).Item("SPLStartDate") = SDate
            ds.Tables(0).Rows(0).Item("SPLEndDate") = EDate
            ds.Tables(0).Rows(0).Item("SPLDays") = Days
            ds.Tables(0).Rows(0).Item("SPLName") = "Study Leave"
        End If
        If LT = "Special Leave" Then
            ds.Tables(0).Rows(0).Item("SPLStartDate") = SDate
            ds.Tables(0).Rows(0).Item("SPLEndDate") = EDate
            ds.Tables(0).Rows(0).Item("SPLDays") = Days
            ds.Tables(0).Rows(0).Item("SPLName") = "Special Leave"
        End If
        If LT = "Special Leave: Court Appearances" Then
            ds.Tables(0).Rows(0).Item("SPLStartDate") = SDate
            ds.Tables(0).Rows(0).Item("SPLEndDate") = EDate
            ds.Tables(0).Rows(0).Item("SPLDays") = Days
            ds.Tables(0).Rows(0).Item("SPLName") = "Special Leave: Court Appearances"
        End If
        If LT = "Special Leave: Exam" Then
            ds.Tables(0).Rows(0).Item("SPLStartDate") = SDate
            ds.Tables(0).Rows(0).Item("SPLEndDate") = EDate
            ds.Tables(0).Rows(0).Item("SPLDays") = Days
            ds.Tables(0).Rows(0).Item("SPLName") = "Special Leave: Exam"
        End If
        If LT = "Special Leave: Examination purposes" Then
            ds.Tables(0).Rows(0).Item("SPLStartDate") = SDate
            ds.Tables(0).Rows(0).Item("SPLEndDate") = EDate
            ds.Tables(0).Rows(0).Item("SPLDays") = Days
            ds.Tables(0).Rows(0).Item("SPLName") = "Special Leave: Examination purposes"
        End If
        If LT = "Special Leave: Extraordinary circumstances" Then
            ds.Tables(0).Rows(0).Item("SPLStartDate") = SDate
            ds.Tables(0).Rows(0).Item("SPLEndDate") = EDate
            ds.Tables(0).Rows(0).Item("SPLDays") = Days
            ds.Tables(0).Rows(0).Item("SPLName") = "Special Leave: Extraordinary circumstances"
        End If
        If LT = "Special Leave: Quarantine purposes" Then
            ds.Tables(0).Rows(0).Item("SPLStartDate") = SDate
            ds.Tables(0).Rows(0).Item("SPLEndDate") = EDate
            ds.Tables(0).Rows(0).Item("SPLDays") = Days
            ds.Tables(0).Rows(0).Item("SPLName") = "Special Leave: Quarantine purposes"
        End If
        If LT = "Special Leave: Religious observances" Then
            ds.Tables(0).Rows(0).Item("SPLStartDate") = SDate
            ds.Tables(0).Rows(0).Item("SPLEndDate") = EDate
            ds.Tables(0).Rows(0).Item("SPLDays") = Days
            ds.Tables(0).Rows(0).Item("SPLName") = "Special Leave: Religious observances"
        End If
        If LT = "Special Leave: Training" Then
            ds.Tables(0).Rows(0).Item("SPLStartDate") = SDate
            ds.Tables(0).Rows(0).Item("SPLEndDate") = EDate
            ds.Tables(0).Rows(0).Item("SPLDays") = Days
            ds.Tables(0).Rows(0).Item("SPLName") = "Special Leave: Training"
        End If
        If LT = "Special Leave: Union matters" Then
            ds.Tables(0).Rows(0).Item("SPLStartDate") = SDate
            ds.Tables(0).Rows(0).Item("SPLEndDate") = EDate
            ds.Tables(0).Rows(0).Item("SPLDays") = Days
            ds.Tables(0).Rows(0).Item("SPLName") = "Special Leave: Union matters"
        End If
        If LT = "Special Leave: Sport/Culture" Then
            ds.Tables(0).Rows(0).Item("SPLStartDate") = SDate
            ds.Tables(0).Rows(0).Item("SPLEndDate") = EDate
            ds.Tables(0).Rows(0).Item("SPLDays") = Days
            ds.Tables(0).Rows(0).Item("SPLName") = "Special Leave: Sport/Culture"
        End If
        If LT = "Special Leave: Urgent private affairs" Then
            ds.Tables(0).Rows(0).Item("SPLStartDate") = SDate
            ds.Tables(0).Rows(0).Item("SPLEndDate") = EDate
            ds.Tables(0).Rows(0).Item("SPLDays") = Days
            ds.Tables(0).Rows(0).Item("SPLName") = "Special Leave: Urgent private affairs"
        End If
        If LT = "Approved as Comorbidity" Then
            ds.Tables(0).Rows(0).Item("SPLStartDate") = SDate
            ds.Tables(0).Rows(0).Item("SPLEndDate") = EDate
            ds.Tables(0).Rows(0).Item("SPLDays") = Days
            ds.Tables(0).Rows(0).Item("SPLName") = "Special Leave: Approved as Comorbidity"
        End If
        If LT = "Not attending school as per timetable" Then
            ds.Tables(0).Rows(0).Item("SPLStartDate") = SDate
            ds.Tables(0).Rows(0).Item("SPLEndDate") = EDate
            ds.Tables(0).Rows(0).Item("SPLDays") = Days
            ds.Tables(0).Rows(0).Item("SPLName") = "Special Leave: Not attending school as per timetable"
        End If
        If LT = "Illness that requires a quarantine period" Then
            ds.Tables(0).Rows(0).Item("SPLStartDate") = SDate
            ds.Tables(0).Rows(0).Item("SPLEndDate") = EDate
            ds.Tables(0).Rows(0).Item("SPLDays") = Days
            ds.Tables(0).Rows(0).Item("SPLName") = "Special Leave: Illness that requires a quarantine period"
        End If
        If LT = "Unpaid Leave for continuity of service" Then
            ds.Tables(0).Rows(0).Item("SPLStartDate") = SDate
            ds.Tables(0).Rows(0).Item("SPLEndDate") = EDate
            ds.Tables(0).Rows(0).Item("SPLDays") = Days
            ds.Tables(0).Rows(0).Item("SPLName") = "Special Leave: Unpaid Leave for continuity of service"
        End If
        If LT = "Pre-natal" Then
            ds.Tables(0).Rows(0).Item("PNLStartDate") = SDate
            ds.Tables(0).Rows(0).Item("PNLEndDate") = EDate
            ds.Tables(0).Rows(0).Item("PNLDays") = Days
        End If
        ' Incapacity Leave only warns the user; no columns are filled, and the set is still
        ' returned.
        If LT = "Incapacity Leave" Then
            MessageBox.Show("This application form must not be used to apply for this type of leave!")
        End If
        Return ds
    End Function
    ''' <summary>
    ''' Returns approved leave (Approval above 0) starting on dtpTransDate's date. The inner join on
    ''' tbl_LeaveTypes swaps each type name for its ID and drops leave whose name has no entry
    ''' there. UploadAttendance_Staff instead keeps such rows with ID "0".
    ''' </summary>
    Function UploadAttendance() As DataSet
        Dim sql As String
        Dim TheSql As String
        Dim ds As New DataSet
        Dim df As New DataSet
        Dim SourceDB As String = "C:\ExportData\EducatorAttendance" & MyVar.strEmisCode & ".mdb"
        df = GetLeaveTypes()

        Dim StartDate As String = Convert.ToDateTime(Me.dtpTransDate.Text).ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture)
        sql = "SELECT EducatorAttendance.BarcodeID, EducatorAttendance.PersalNumber, tbl_LeaveTypes.ID as LeaveType, EducatorAttendance.StartDate, EducatorAttendance.EndDate, EducatorAttendance.LeaveDays, EducatorAttendance.TheDaTe " & _
                     "FROM EducatorAttendance INNER JOIN tbl_LeaveTypes ON EducatorAttendance.LeaveType = tbl_LeaveTypes.LeaveType " & _
                     "WHERE (((EducatorAttendance.Approval)>0))And StartDate = #" & StartDate & "#"

        ds = libr.GetResult(SourceDB, sql)
        Return ds
    End Function
    ''' <summary>
    ''' Staff counterpart of UploadAttendance, driven by dtpTransDateStaff. It reads approved
    ''' EducatorAttendance rows starting on that date and maps type names to IDs in code against
    ''' GetLeaveTypes, not in SQL.
    ''' </summary>
    Function UploadAttendance_Staff() As DataSet
        Dim counter As Integer
        Dim item_count As Integer
        Dim LeaveTyp As String
        Dim ID As String
        Dim sql As String
        Dim ds As New DataSet
        Dim df As New DataSet
        Dim SourceDB As String = "C:\ExportData\EducatorAttendance" & MyVar.strEmisCode & ".mdb"
        df = GetLeaveTypes()

        Dim StartDate As String = Convert.ToDateTime(Me.dtpTransDateStaff.Text).ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture)
        sql = "Select BarcodeID, PersalNumber, LeaveType, StartDate, EndDate, LeaveDays, TheDaTe " & _
                     "From EducatorAttendance " & _
                     "Where Approval > 0 And StartDate = #" & StartDate & "#"

        ds = libr.GetResult(SourceDB, sql)

        item_count = ds.Tables(0).Rows.Count
        If item_count > 0 Then
            For counter = 0 To item_count - 1
                ID = 0
                ' Types are trimmed so padding does not stop the match against tbl_LeaveTypes.
                LeaveTyp = ds.Tables(0).Rows(counter).Item(2).ToString().Trim()
                Dim LTIn() As DataRow = df.Tables(0).Select("LeaveType = '" & LeaveTyp & "'")
                For Each dr As DataRow In LTIn
                    ID = dr("ID").ToString()
                Next
                ' Each saved leave's type name is replaced by its ID, or "0" when the type has no
                ' match. With several matches the last one wins.
                ds.Tables(0).Rows(counter).Item(2) = ID
            Next
        End If
        Return ds
    End Function
    ''' <summary>
    ''' Lists absentee rows for dtpTransDate joined to Educators through EdID, giving staff ID,
    ''' persal number and date; no category filter is applied.
    ''' </summary>
    Function GetAbsentees() As DataSet
        Dim sql As String
        Dim TheSql As String
        Dim ds As New DataSet
        Dim SourceDB As String = strSourceDB

        Dim TheDate As String = Convert.ToDateTime(Me.dtpTransDate.Text).ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture)

        sql = "SELECT StaffAbsentees.Staffid, Educators.PersalNumber, StaffAbsentees.DateAbsent FROM Educators INNER JOIN StaffAbsentees ON Educators.EdID = StaffAbsentees.Staffid WHERE DateAbsent=#" & TheDate & "#"
        ds = libr.GetResult(SourceDB, sql)
        Return ds
    End Function
    ''' <summary>
    ''' Same as GetAbsentees but joined to StaffMembers through StaffID, so only absentees who are
    ''' staff members come back; it also reads dtpTransDate, not the staff picker.
    ''' </summary>
    Function GetAbsenteesStaff() As DataSet
        Dim sql As String
        Dim TheSql As String
        Dim ds As New DataSet
        Dim SourceDB As String = strSourceDB

        Dim TheDate As String = Convert.ToDateTime(Me.dtpTransDate.Text).ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture)

        sql = "SELECT StaffAbsentees.Staffid, StaffMembers.PersalNumber, StaffAbsentees.DateAbsent FROM StaffMembers INNER JOIN StaffAbsentees ON StaffMembers.StaffID = StaffAbsentees.Staffid WHERE DateAbsent=#" & TheDate & "#"
        ds = libr.GetResult(SourceDB, sql)
        Return ds
    End Function
    ''' <summary>
    ''' True only when both the educator and the reason combos hold text; a blank educator returns
    ''' False before the reason is checked.
    ''' </summary>
    Function ValidateMove() As Boolean

        If Me.cmbEducators.Text = "" Then
            Return False
        End If

        If Me.cmbReason.Text = "" Then
            Return False
        Else
            Return True
        End If

    End Function
    ''' <summary>
    ''' Asks the ALTS.Service1 web service for this school's leave credits. On any exception the
    ''' user sees a message, treated as a connection problem when its text contains "remote". The
    ''' untouched empty DataSet is then returned, which SaveLeaveCredits recognises by its lack of
    ''' tables.
    ''' </summary>
    Function GetOnlineLeaveCredits() As DataSet
        Dim ds As New DataSet
        Try

            Dim asmx = New ALTS.Service1


            ds = asmx.GetLeaveCredits(MyVar.strEmisCode)
        Catch ex As Exception
            If ex.Message.ToString.Contains("remote") = True Then
                MessageBox.Show("Check Your Internet Connection and try again", "Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Else
                MessageBox.Show(ex.Message.ToString, "Exception!", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            End If
        End Try

        Return ds
    End Function
    ''' <summary>
    ''' The main menu already writes downloaded credits into tbl_LeaveCredits; a failed download
    ''' gives a DataSet without tables, and then there is nothing to write.
    ''' </summary>
    Sub SaveLeaveCredits(ByVal dsLeaveCredits As DataSet)
        If dsLeaveCredits.Tables.Count > 0 Then
            MainMenu.SaveLeaveCredits(dsLeaveCredits)
        End If
    End Sub
    ''' <summary>
    ''' True when tbl_LeaveCredits in the per-school file holds at least one row.
    ''' </summary>
    Function CheckCreditsAvail() As Boolean
        Dim dk As New DataSet


        ' This local hides any strSourceDB declared outside the function, so only this query goes
        ' to the per-school file.
        Dim strSourceDB As String = "C:\ExportData\EducatorAttendance" & MyVar.strEmisCode & ".mdb"

        Dim sql As String = "Select * from tbl_LeaveCredits"
        dk = libr.GetResult(strSourceDB, sql)

        If dk.Tables(0).Rows.Count > 0 Then
            Return True
        Else
            Return False
        End If

    End Function
    ''' <summary>
    ''' Gives every termination row without a BarcodeID a barcode and writes it back one row at a
    ''' time. The barcode is strEmisCode as an integer minus 600100000, followed by the
    ''' TerminationID as text: a code of 600100123 and TerminationID 45 give "12345". The returned
    ''' text pairs the last barcode built with the last TerminationID; with no pending rows it is
    ''' ",0".
    ''' </summary>
    Public Function GetTerminationID() As String
        Dim ds As New DataSet
        Dim ctr, result, ctr2 As Integer
        Dim TerminationID As Integer
        Dim strTerminationID As String = ""

        Dim strSQL As String = "SELECT TerminationID, PersalNumber FROM tbl_Termination WHERE BarcodeID Is Null"
        ds = libr.GetResult("C:\ExportData\EducatorAttendance" & MyVar.strEmisCode & ".mdb", strSQL)
        ctr2 = ds.Tables(0).Rows.Count
        For ctr = 0 To ctr2 - 1
            TerminationID = Convert.ToInt32(ds.Tables(0).Rows(ctr).ItemArray(0))
            ' Convert.ToInt32 throws on a non-numeric strEmisCode, and nothing in this function
            ' catches it.
            strTerminationID = (Convert.ToInt32(MyVar.strEmisCode) - 600100000).ToString & TerminationID.ToString
            Dim strSQL2 As String = "Update tbl_Termination Set BarcodeID = '" & strTerminationID & "' Where TerminationID = " & TerminationID
            result = libr.Updater("C:\ExportData\EducatorAttendance" & MyVar.strEmisCode & ".mdb", strSQL2)

        Next
        Return strTerminationID & "," & TerminationID

    End Function
    ''' <summary>
    ''' Gives each saved leave still lacking a barcode its BarcodeID, built as in GetTerminationID:
    ''' strEmisCode minus 600100000, followed by the LeaveID.
    ''' </summary>
    Public Sub SaveLeaveID()
        Dim ds As New DataSet
        Dim intLeaveID As Integer

        ds = libr.GetResult(strPath, "SELECT LeaveID FROM EducatorAttendance WHERE BarcodeID Is Null")
        For Each dr As DataRow In ds.Tables(0).Rows
            intLeaveID = Convert.ToInt32(dr("LeaveID"))
            ' Parameters fill the ? marks in order, barcode first and LeaveID second; each leave
            ' is updated separately, keyed by its own LeaveID.
            libr.Updater(strPath, "Update EducatorAttendance Set BarcodeID = ? Where LeaveID = ?", (Convert.ToInt32(MyVar.strEmisCode) - 600100000).ToString & intLeaveID.ToString, intLeaveID)
        Next
    End Sub
    ''' <summary>
    ''' Binds the first table of GetSaveTermination's result to Dgv_Termination, so the result must
    ''' hold at least one table.
    ''' </summary>
    Sub loadGrid_SavedTermination()
        Dim dsTerminated As DataSet = GetSaveTermination()
        Me.Dgv_Termination.DataSource = dsTerminated.Tables(0)
    End Sub
    ''' <summary>
    ''' Binds the first table of GetUploadedLeave_grid's result to dgvLeave_Uploaded; as above, the
    ''' result must hold at least one table.
    ''' </summary>
    Sub loadGrid_Uploaded()
        Dim dsUpload As DataSet = GetUploadedLeave_grid()
        dgvLeave_Uploaded.DataSource = dsUpload.Tables(0)
    End Sub
End Class
