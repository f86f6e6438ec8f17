Imports SA.SAMS.DataEntry
Imports SA.SAMS.DataEntry.Reports

Partial Public Class Educator_staff_Attendance
    Inherits System.Windows.Forms.Form

    Private Sub Educator_staff_Attendance_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' strSourceDB has to be set before LoadGrid_Attendance, which queries it. If the setting
        ' is missing, an empty path is used.
        strSourceDB = GetSetting("EdusolEmis", "Startup", "database", "")

        ' Loads the absence grid and sets dsUploadedAttendance and chkvalue before the grids below
        ' are filled.
        Dim result As Integer = LoadGrid_Attendance()

        If result = 1 Then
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

    Function CheckEducatorUploads() As Boolean

        Dim DtEducators As New DataSet
        Dim DtAttendance As New DataSet
        Try

            Dim iCount, iCountAtt As Integer

            Dim strEducators As String
            strEducators = "Select * from tbl_Educators"
            DtEducators = libr.GetResult(MyVar.strLeaveDB, strEducators)

            Dim objEducators As New ALTS.Service1
            DtAttendance = objEducators.GetEducatorInfo(MyVar.strEmisCode)

            iCount = DtEducators.Tables(0).Rows.Count
            iCountAtt = DtAttendance.Tables(0).Rows.Count

            ' Controls are enabled only when the service returns more than one record. A single
            ' record disables them.
            If iCountAtt > 1 Then
                EnableControls()
            Else
                DisableControls()
            End If

        Catch ex As Exception
            ex.Message.ToString()
        End Try

        Return True

    End Function

    Public Function GetEducators() As DataSet
        Dim ds As New DataSet
        Dim StrEducators As String

        ' Only educators with status 'C' are listed, and the full name is first name, a space,
        ' then surname.
        StrEducators = "Select FName + ' ' + SName  As FullName, PersalNumber From Educators where Status='C'"
        ds = libr.GetResult(strSourceDB, StrEducators)
        Return ds

    End Function
    Public Function GetStaff() As DataSet
        Dim ds As New DataSet
        Dim StrStaff As String

        StrStaff = "Select FName + ' ' + SName As FullName, PersalNumber From StaffMembers where Status='C'"
        ds = libr.GetResult(strSourceDB, StrStaff)
        Return ds

    End Function

    Function GetUploadedLeave() As DataSet
        Dim ds As New DataSet


        Try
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
            Dim strSelect As String =
                      " select EducatorAttendance.PersalNumber, BarcodeID, EducatorAttendance.Initials, EducatorAttendance.SName, EducatorAttendance.LeaveType as LType, EducatorAttendance.StartDate , EducatorAttendance.EndDate , EducatorAttendance.LeaveDays as LDays , tbl_Educators.EmpType as Employee_Type " & _
                      " FROM EducatorAttendance INNER JOIN tbl_Educators ON EducatorAttendance.PersalNumber = tbl_Educators.PersalNo " & _
                      "WHERE EducatorAttendance.Uploaded=2 and EducatorAttendance.StartDate between #" & dtpStartdate.Value.Date & "# and #" & dtpEnddate.Value.Date & "#"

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

        ' Gives one row per persal number and leave type, holding the total leave days.
        StrSelect = "SELECT PersalNumber, LeaveType, Sum(LeaveDays) AS SumOfLeaveDays FROM EducatorAttendance GROUP BY PersalNumber, LeaveType"

        ds = libr.GetResult(MyVar.strLeaveDB, StrSelect)
        Return ds
    End Function


    Function GetSavedLeaves(ByVal strStartDate As Date) As DataSet
        Dim ds As New DataSet
        Dim StrSelect As String
        ' The export database path is built from the EMIS code. This query, the upload log and the
        ' uploaded absentees read that file rather than strLeaveDB.
        Dim StrEducatorsDB As String = "C:\ExportData\EducatorAttendance" & MyVar.strEmisCode & ".mdb"

        StrSelect = "Select LeaveID, PersalNumber, LeaveType, StartDate, EndDate, Uploaded from EducatorAttendance WHERE EducatorAttendance.StartDate='" & strStartDate & "'"

        ds = libr.GetResult(StrEducatorsDB, StrSelect)
        Return ds
    End Function

    Function GetUploadLog(ByVal strStartDate As Date, ByVal EmpType As String) As DataSet
        Dim ds As New DataSet
        Dim StrSelect As String
        Dim StrEducatorsDB As String = "C:\ExportData\EducatorAttendance" & MyVar.strEmisCode & ".mdb"

        ' Single quotes in EmpType are doubled so the string literal stays closed. The date is
        ' turned into text in the current culture's format between # delimiters.
        StrSelect = "Select UploadID, UploadDate, EmployeeType from Tbl_UploadLog" & _
                    " WHERE Tbl_UploadLog.UploadDate=#" & strStartDate & "# and EmployeeType='" & Replace(EmpType, "'", "''") & "'"

        ds = libr.GetResult(StrEducatorsDB, StrSelect)
        Return ds
    End Function

    Function GetUploadedAbsentees(ByVal strStartDate As Date) As DataSet
        Dim ds As New DataSet
        Dim StrSelect As String
        Dim StrEducatorsDB As String = "C:\ExportData\EducatorAttendance" & MyVar.strEmisCode & ".mdb"

        StrSelect = "Select  PersalNo, DateAbsent from Tbl_Absentees" &
            " WHERE Tbl_Absentees.DateAbsent=#" & strStartDate & "#"

        ds = libr.GetResult(StrEducatorsDB, StrSelect)
        Return ds
    End Function


    ''' <summary>
    ''' Returns 1 only when the week record exists. If anything throws first, the error is shown and
    ''' the function returns the default of 0.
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
            ' Uses the picker's text, cut to the short date form, so the time part never enters
            ' the queries.
            strStartDate = Convert.ToDateTime(dtpTransDate.Text).ToShortDateString()


            Dim iDayofweek, DayofWeekCheck2 As Integer
            Dim strweekend As String

            ' Weekday counts Sunday as 1 and Saturday as 7, so this is the day offset to the
            ' Friday of the week. Wednesday (4) gives +2, Saturday (7) gives -1 to the day before,
            ' and Sunday (1) gives +5 to the following Friday.
            iDayofweek = 6 - (Weekday(dtpTransDate.Value))
            DayofWeekCheck2 = iDayofweek
            strweekend = Convert.ToDateTime(DateAdd(DateInterval.Day, DayofWeekCheck2, dtpTransDate.Value.Date)).ToShortDateString()


            ' The WHERE tests StaffAbsentees columns, so only educators with an absence row on the
            ' chosen date are returned. The 'N/A' and 0 literals fill the leave columns that an
            ' absence row does not have.
            strAbsent = "SELECT Educators.PersalNumber, Educators.Initials, Educators.SName,IDNumber, 'N/A' AS LType,  StaffAbsentees.DateAbsent, 'N/A' AS DateEnd, 'N/A' AS Ldays, 0 AS Credits FROM StaffAbsentees RIGHT JOIN Educators ON StaffAbsentees.Staffid = Educators.EdID Where StaffAbsentees.DateAbsent = #" & strStartDate & "# and Educators.Status ='C' and StaffAbsentees.Category='E'"

            ' The week counts as captured only if StaffAbsenteeStatistics holds a category 'E' row
            ' whose WeekId is exactly that Friday.
            UploadStr = "SELECT StaffAbsenteeStatistics.WeekId From StaffAbsenteeStatistics where StaffAbsenteeStatistics.WeekId = #" & strweekend & "# and StaffAbsenteeStatistics.Category='E'"

            ds = libr.GetResult(strSourceDB, strAbsent)
            UploadedCheck = libr.GetResult(strSourceDB, UploadStr)

            iCount = ds.Tables(0).Rows.Count

            dsUploadedAttendance = GetUploadedAbsentees(strStartDate)

            dtCredits = GetLeaveCredits()
            DtLeaveSummary = GetLeaveSummary()
            ' With no weekly record, the upload, print and save buttons are disabled and 0 is
            ' returned, so the form's Load skips LoadGrid and the maternity check.
            If UploadedCheck.Tables(0).Rows.Count = 0 Then
                MsgBox("Please maintain Educator attendace in SA SAMS.Save even if there is no Educator absent.")
                btnUpload.Enabled = False
                btnPrint.Enabled = False
                btnSave.Enabled = False
                ' Assigning to the function name sets the value the function returns.
                LoadGrid_Attendance = 0
            Else
                If ds.Tables(0).Rows.Count = 0 Then
                    MessageBox.Show("No Educator/s was Absent for Today! 100% Attendance!")
                End If
                btnUpload.Enabled = True
                btnUploadStaff.Enabled = True
                LoadGrid_Attendance = 1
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
                ' iCount is reused as the row index; its earlier row count is not needed past this
                ' point.
                For iCount = 0 To dgvLeave.RowCount - 1
                    strPersalNo = dgvLeave.Rows(iCount).Cells("PersalNo").Value.ToString
                    ' Matches on both persal number and date. A row is only ever set to Uploaded
                    ' here, never cleared, so unmatched rows keep their default value.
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

End Class
