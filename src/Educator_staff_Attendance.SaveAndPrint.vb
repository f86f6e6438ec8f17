' Runs the button and radio handlers of a form with an educator tab and a staff tab for leave,
' manifests, terminations and info uploads. Leave rows in dgvLeave or dgvLeave_Staff get a day
' count of calendar days minus holidays and weekend days (ManageHolidays with GetSaturdays). That
' count goes back into the grid and into StaffLeave in the strSourceDB database through the
' UpdateOnSAMS methods. Saving then inserts ticked, unsaved rows into EducatorAttendance at
' strPath, calls SaveLeaveID and reloads the grid. Each print path fills a DataTable, puts it in
' dtPrintReport with a report file in strReportPath, and opens PrintReport. The info buttons
' upload current educators or staff through ALTS.Service1 and fetch leave credits when
' CheckCreditsAvail returns False.
Partial Public Class Educator_staff_Attendance
    Inherits System.Windows.Forms.Form

#Region "Educator Tab"

    ''' <summary>
    ''' Recounts the days of every Maternity Leave and Sick row in dgvLeave, writes them into the
    ''' Days cell and pushes them to StaffLeave. No other leave type is touched. Rows are matched on
    ''' the exact LeaveType text, and a null LeaveType cell throws on ToString.
    ''' </summary>
    Private Function ManageMaternitySickDaysEducator() As Integer
        'This function willl remove
        Dim intTotalSickDays As Integer
        Dim inNoHolidays As Integer
        Dim dgvRows As Integer = dgvLeave.RowCount
        Dim dtEndDate, dtStartDate As Date
        Dim strLeaveType, strPersalNo As String
        For x As Integer = 0 To dgvRows - 1
            If dgvLeave.Rows(x).Cells("LeaveType").Value.ToString = "Maternity Leave" Then
                strPersalNo = dgvLeave.Rows(x).Cells("PersalNo").Value.ToString
                strLeaveType = dgvLeave.Rows(x).Cells("LeaveType").Value.ToString
                dtStartDate = CDate(dgvLeave.Rows(x).Cells("DateStart").Value.ToString)
                dtEndDate = CDate(dgvLeave.Rows(x).Cells("EndDate").Value.ToString)
                ' DateDiff counts boundaries crossed, so the +1 includes both ends. For example,
                ' the 1st to the 5th gives 4 + 1 = 5 days before holidays and weekends come off.
                intTotalSickDays = DateDiff(DateInterval.Day, dtStartDate, dtEndDate) + 1

                ' ManageHolidays returns the weekend days plus the weekday holidays in the same
                ' inclusive range. For example, the 1st (Monday) to the 14th with one holiday on
                ' Wednesday the 10th gives 4 + 1 = 5, and the cell becomes 14 - 5 = 9.
                inNoHolidays = ManageHolidays(dtStartDate, dtEndDate)

                dgvLeave.Rows(x).Cells("Days").Value = intTotalSickDays - inNoHolidays
                ' The Date values are passed to String parameters, so they are converted in the
                ' current culture. UpdateOnSAMSEducator parses them back with CDate in that same
                ' culture. The days are read back from the cell just written.
                UpdateOnSAMSEducator(strPersalNo, strLeaveType, dtStartDate, dtEndDate, Convert.ToInt32(dgvLeave.Rows(x).Cells("Days").Value.ToString))
            End If
            ' Same steps as the Maternity Leave branch. Only the text in LeaveType decides which
            ' branch runs.
            If dgvLeave.Rows(x).Cells("LeaveType").Value.ToString = "Sick" Then
                'Find Calculate total days in that range for the type
                strPersalNo = dgvLeave.Rows(x).Cells("PersalNo").Value.ToString
                strLeaveType = dgvLeave.Rows(x).Cells("LeaveType").Value.ToString
                dtStartDate = CDate(dgvLeave.Rows(x).Cells("DateStart").Value.ToString)
                dtEndDate = CDate(dgvLeave.Rows(x).Cells("EndDate").Value.ToString)
                intTotalSickDays = DateDiff(DateInterval.Day, dtStartDate, dtEndDate) + 1

                inNoHolidays = ManageHolidays(dtStartDate, dtEndDate)
                'save intTotalSickDays to dgvRow cell Days
                dgvLeave.Rows(x).Cells("Days").Value = intTotalSickDays - inNoHolidays
                'update this info on the SAMS system for this Educator
                UpdateOnSAMSEducator(strPersalNo, strLeaveType, dtStartDate, dtEndDate, Convert.ToInt32(dgvLeave.Rows(x).Cells("Days").Value.ToString))
            End If
        Next
        ' Holds the count of the last maternity or sick row processed, before holidays come off,
        ' or 0 if there was none. The button handlers ignore it.
        Return intTotalSickDays
    End Function
    ''' <summary>
    ''' The ManifestInput dialog runs modally first. strManifestDFrom and strManifestDTo are read
    ''' only after it closes, so whatever it leaves in them decides the query.
    ''' </summary>
    Private Sub btnPrintManifest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintManifest.Click
        Dim frmManifest As New ManifestInput
        frmManifest.ShowDialog()
        Dim ds As New DataSet
        ' If either bound is not a date in the current culture, the handler stops before any
        ' database access.
        If Not IsDate(strManifestDFrom) OrElse Not IsDate(strManifestDTo) Then
            MessageBox.Show("Please enter valid manifest dates")
            Exit Sub
        End If
        'Selest Data from AtteDan Table Where Dates are Informed
        Dim Strsql As String = "SELECT BarcodeID, EmisNo, Institution, PersalNumber, Initials + ' ' + SName As FullName, LeaveType, StartDate, EndDate, LeaveDays, Approval, '' As FormsNo, '' as District, '' As Circuit, ''as ManFrom, '' as ManTo, '' as SchoolTelNo FROM EducatorAttendance Where StartDate between #" & strManifestDFrom & "# And #" & strManifestDTo & "# and Uploaded<>13"
        ' Reads from the per-school export database, named by strEmisCode, into a table named
        ' dtLeaveManifest. That name is used again when the table is picked for printing.
        ds = libr.GetResult3("C:\ExportData\EducatorAttendance" & strEmisCode & ".mdb", Strsql, "dtLeaveManifest")
        Dim i As Integer
        Dim intCount As Integer = ds.Tables(0).Rows.Count
        If intCount > 0 Then
            For i = 0 To intCount - 1
                ds.Tables(0).Rows(i)("District") = strDistrict
                ds.Tables(0).Rows(i)("Circuit") = strCircuit
                ds.Tables(0).Rows(i)("ManFrom") = strManifestDFrom
                ds.Tables(0).Rows(i)("ManTo") = strManifestDTo
                ' FormsNo holds the total number of rows on the manifest, repeated on each row.
                ' With 3 leave rows, each row gets 3.
                ds.Tables(0).Rows(i)("FormsNo") = intCount
                ds.Tables(0).Rows(i)("SchoolTelNo") = strSchoolTel
            Next
            ' The table and report file are placed in form-level variables before PrintReport is
            ' shown, the same pattern as the leave forms and the termination notice.
            dtPrintReport = ds.Tables("dtLeaveManifest")
            strReportPath = "C:\Program Files\SAMSCheckToolTORBETIX\Reports\LeaveManifest.rpt"
            Dim pr As New PrintReport
            pr.ShowDialog()
        Else
            MessageBox.Show("No data Found!")
        End If
    End Sub
    ''' <summary>
    ''' Uploads the school's current educators (Status 'C' with a non-empty, non-zero Persal number)
    ''' to the ALTS web service. It then fetches leave credits if needed and re-enables the
    ''' controls.
    ''' </summary>
    Private Sub btnUpdateEducatorInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdateEducatorInfo.Click
        Dim ds As New DataSet
        Try
            Dim strsql As String = "SELECT PersalNumber, FName, SName, IDNumber, Race, BirthDate, Country, NatureofApointment, Remuneration, DateJoined, SACE, Actual, Remuneration FROM educators Where Status = 'C' and (PersalNumber<>'0' and PersalNumber<>'') "
            ds = libr.GetResult(strSourceDB, strsql)
            Dim y As Integer
            Dim intCount As Integer = ds.Tables(0).Rows.Count
            For y = 0 To intCount - 1
                Dim Persal, FName, SName, [Rem] As String
                Persal = ds.Tables(0).Rows(y)("PersalNumber").ToString
                FName = ds.Tables(0).Rows(y)("FName").ToString
                SName = ds.Tables(0).Rows(y)("SName").ToString
                [Rem] = ds.Tables(0).Rows(y)("Remuneration").ToString
                ' Only shows a message for each matching educator. The whole DataSet is still
                ' uploaded afterwards.
                If Persal = "" Or Persal = "0" And [Rem] = "Paid by State" Then
                    MessageBox.Show(FName & " " & SName & " does not have a Persal No and is paid by state")
                End If
            Next
            ' The service receives the full DataSet and the EMIS code. A return above 0 is shown
            ' as success, and 0 or less as failure.
            Dim srv As New ALTS.Service1
            Dim intIs As Integer = srv.UpdateEducatorInfo(ds, strEmisCode)
            If intIs > 0 Then
                MessageBox.Show("Educator Information Updated Succesfully!")
            Else
                MessageBox.Show("Educator Information not Updated Succesfully!")
            End If
        Catch ex As Exception
            ' Any exception whose message contains "remote" is treated as a connection problem.
            ' Every other message is shown as it is.
            If ex.Message.ToString.Contains("remote") = True Then
                MessageBox.Show("Check Your Internet Connection and try again", "Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Else
                MessageBox.Show(ex.Message.ToString, "Exception!", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            End If
        End Try


        ' Runs after the Try block whether or not the upload worked. Credits are fetched online
        ' and saved only when CheckCreditsAvail reports none.
        Dim dsCredits As New DataSet
        If CheckCreditsAvail() = False Then
            dsCredits = GetOnlineLeaveCredits()
            SaveLeaveCredits(dsCredits)
        End If
        EnableControls()
    End Sub
    ''' <summary>
    ''' Column 0 is the Approve tick. An Indeterminate state matches neither branch and leaves the
    ''' ticks as they are.
    ''' </summary>
    Private Sub chkSelectAll_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSelectAll.CheckedChanged
        Dim x As Integer
        Dim rowTotal As Integer = dgvLeave.Rows.Count
        If chkSelectAll.CheckState = CheckState.Checked Then
            For x = 0 To rowTotal - 1
                dgvLeave.Item(0, x).Value = True
            Next
        End If
        If chkSelectAll.CheckState = CheckState.Unchecked Then
            For x = 0 To rowTotal - 1
                dgvLeave.Item(0, x).Value = False
            Next
        End If
    End Sub
    ''' <summary>
    ''' Clears the Approve tick on every educator row. Callers reset chkSelectAll themselves.
    ''' </summary>
    Private Sub UnCheckBoxes()
        For x As Integer = 0 To dgvLeave.Rows.Count - 1
            dgvLeave.Item(0, x).Value = False
        Next
    End Sub
    ''' <summary>
    ''' The dates arrive as strings converted from Date in the current culture and go into the
    ''' SQL month first, as Access reads # dates. Only the first educator with that Persal number
    ''' is used. If that number is not found, or no leave has the same type and start date,
    ''' nothing is changed.
    ''' </summary>
    Private Sub UpdateOnSAMSEducator(ByVal strPersalNo As String, ByVal strLeaveType As String, ByVal strStartDate As String, ByVal strEndDate As String, ByVal intDays As Integer)
        Dim strsqlTotTicked As String = "Select * From Educators Where PersalNumber = '" & Replace(strPersalNo, "'", "''") & "'"
        Dim ds As New DataSet
        ds = libr.GetResult(strSourceDB, strsqlTotTicked)
        Dim intCount As Integer = ds.Tables(0).Rows.Count
        If intCount > 0 Then
            'if data was found
            Dim strEdID As Integer = Convert.ToInt32(ds.Tables(0).Rows(0)("EdID"))
            'find all dates for a given educator ID for that leave type
            Dim strSQl As String = "Update StaffLeave Set DateEnd = #" & CDate(strEndDate).ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#, Days = " & intDays & " Where LinkId = " & strEdID & " And Type = '" & Replace(strLeaveType, "'", "''") & "' And DateStart = #" & CDate(strStartDate).ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"
            Dim res As Integer = libr.Updater(strSourceDB, strSQl)
        End If
    End Sub

    ''' <summary>
    ''' Staff twin of UpdateOnSAMSEducator. It looks the person up in StaffMembers and uses StaffID
    ''' as the LinkId in the same StaffLeave table.
    ''' </summary>
    Private Sub UpdateOnSAMSStaff(ByVal strPersalNo As String, ByVal strLeaveType As String, ByVal strStartDate As String, ByVal strEndDate As String, ByVal intDays As Integer)
        Dim strsqlTotTicked As String = "Select * From StaffMembers Where PersalNumber = '" & Replace(strPersalNo, "'", "''") & "'"
        Dim ds As New DataSet
        ds = libr.GetResult(strSourceDB, strsqlTotTicked)
        Dim intCount As Integer = ds.Tables(0).Rows.Count
        If intCount > 0 Then
            'if data was found
            Dim strEdID As Integer = Convert.ToInt32(ds.Tables(0).Rows(0)("StaffID"))
            'find all dates for a given staff ID for that leave type
            Dim strSQl As String = "Update StaffLeave Set DateEnd = #" & CDate(strEndDate).ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#, Days = " & intDays & " Where LinkId = " & strEdID & " And Type = '" & Replace(strLeaveType, "'", "''") & "' And DateStart = #" & CDate(strStartDate).ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"
            Dim res As Integer = libr.Updater(strSourceDB, strSQl)
        End If
    End Sub

    ''' <summary>
    ''' Recounts first, so the grid's day cells and SAMS are current before ticked rows are
    ''' inserted. SaveLeaveID runs after the inserts because it works on the newly written rows.
    ''' LoadGrid then reloads the grid so the Saved ticks reflect them.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ManageMaternitySickDaysEducator()
        'Save leave To Server
        SaveLeaves()
        'Update AttendanceDan with Server Data
        SaveLeaveID()

        LoadGrid()
    End Sub

    ''' <summary>
    ''' Writes each ticked leave row that is not saved yet into EducatorAttendance as approved
    ''' and not uploaded; SaveLeaveID then gives the new rows their barcodes.
    ''' </summary>
    Private Sub SaveLeaves()
        SaveLeaveRows(dgvLeave)
    End Sub
    ''' <summary>
    ''' Shared by both tabs. It reads each row's bound DataRowView, so the grid must be data-bound
    ''' to a source with PersalNumber, Initials, SName, IDNumber, LType, DateStart, DateEnd and
    ''' LDays.
    ''' </summary>
    Private Sub SaveLeaveRows(ByVal dgv As DataGridView)
        Dim drv As DataRowView
        Dim strSQL As String = "Insert into EducatorAttendance (EmisNo, Institution, PersalNumber, Initials, SName, IDNumber, LeaveType, StartDate, EndDate, LeaveDays, Approval, TheDaTe, Uploaded) " & _
                               "Values (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, 1, ?, 0)"
        ' Column 0 is the Approve tick and column 1 the Saved tick in both leave grids. The tick
        ' is read through EditedFormattedValue because an unticked cell holds the column's
        ' FalseValue, an empty string.
        For Each dgvRow As DataGridViewRow In dgv.Rows
            ' A row is inserted only when it is ticked for approval and its Saved tick is not set.
            ' This keeps a second Save from inserting the same leave again.
            If CBool(dgvRow.Cells(0).EditedFormattedValue) AndAlso Not CBool(dgvRow.Cells(1).Value) Then
                drv = CType(dgvRow.DataBoundItem, DataRowView)
                ' The eleven values fill the eleven ? markers in order, with Approval and Uploaded
                ' fixed in the SQL. TheDaTe takes the transaction date picker's value with its
                ' time dropped.
                libr.Updater(strPath, strSQL, MyVar.strEmisCode, MyVar.strSchoolName, drv("PersalNumber").ToString, drv("Initials").ToString, drv("SName").ToString, drv("IDNumber").ToString, _
                             drv("LType").ToString, CDate(drv("DateStart")), CDate(drv("DateEnd")), CInt(drv("LDays")), dtpTransDate.Value.Date)
            End If
        Next
    End Sub
    ''' <summary>
    ''' Returns the number of days in the inclusive range that should not count as leave. That is
    ''' every Saturday and Sunday, plus each holiday that falls on a weekday.
    ''' </summary>
    Private Function ManageHolidays(ByVal strStartDate As Date, ByVal strEndDate As Date) As Integer
        Dim intNoHol As Integer = 0
        ' The dates go into Access #...# literals month first, and "between" includes both end
        ' dates.
        Dim strHol As String = "Select * From Holidays Where Holiday between #" & strStartDate.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "# And #" & strEndDate.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"
        Dim ds As New DataSet
        ds = libr.GetResult("CheckToolDataSet.mdb", strHol)
        Dim counts As Integer = ds.Tables(0).Rows.Count
        ' Starts at the number of holidays in the range, before the weekend holidays are taken
        ' off.
        Dim Weekedn As Integer = ds.Tables(0).Rows.Count
        For x As Integer = 0 To counts - 1
            ' A holiday on a Saturday or Sunday is already covered by the weekend count below, so
            ' it is taken off here to avoid counting that day twice.
            If Convert.ToDateTime(ds.Tables(0).Rows(x)("Holiday")).DayOfWeek = DayOfWeek.Saturday Or Convert.ToDateTime(ds.Tables(0).Rows(x)("Holiday")).DayOfWeek = DayOfWeek.Sunday Then
                Weekedn = Weekedn - 1
            End If
        Next
        intNoHol = GetSaturdays(strStartDate, strEndDate)
        ' The Saturdays in the range, then its Sundays, which are the Saturdays of the range a day
        ' earlier. Example: Monday 1st to Sunday 14th has Saturdays on the 6th and 13th and
        ' Sundays on the 7th and 14th, so 4 weekend days; with no holidays the row gets 14 - 4 = 10.
        Weekedn = Weekedn + intNoHol + GetSaturdays(strStartDate.AddDays(-1), strEndDate.AddDays(-1))
        Return Weekedn
    End Function
    ''' <summary>
    ''' Counts the Saturdays from dtSD to dtED, both included. It returns 0 when the end is before
    ''' the first Saturday.
    ''' </summary>
    Private Function GetSaturdays(ByVal dtSD As Date, ByVal dtED As Date) As Integer
        Dim Intsat As Integer
        Dim weekday As DayOfWeek = dtSD.DayOfWeek
        ' DayOfWeek runs from Sunday = 0 to Saturday = 6, so this moves to the first Saturday on
        ' or after dtSD. For example, a Wednesday (3) moves forward 3 days, and a Saturday stays
        ' put.
        dtSD = dtSD.AddDays(6 - weekday)
        ' For example, Wednesday the 3rd to Friday the 19th gives the Saturdays 6th and 13th. The
        ' 20th is past the end, so the result is 2.
        While (dtSD <= dtED)
            Intsat = Intsat + 1
            dtSD = dtSD.AddDays(7)
        End While
        Return Intsat
    End Function

    Private Sub btnDone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDone.Click
        Me.Close()
    End Sub

    Private Sub btnGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGo.Click
        ' The attendance view loads only the attendance grid. The leave view also loads the leave
        ' grid, opens the end dates of maternity and sick rows for editing, and recounts their
        ' days. Pressing Go in leave mode therefore already writes to StaffLeave in SAMS.
        If Rdb_Attendance.Checked = True Then

            LoadGrid_Attendance()
        Else
            LoadGrid_Attendance()
            LoadGrid()
            CheckMatenityLeaveEducator()
            ManageMaternitySickDaysEducator()
        End If
        ' Freshly loaded rows start with no Approve ticks, whichever view was chosen.
        UnCheckBoxes()
    End Sub

#End Region

    ''' <summary>
    ''' CheckedChanged also fires on the button being cleared, so work is done only when this button
    ''' becomes checked.
    ''' </summary>
    Private Sub Rdb_Attendance_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rdb_Attendance.CheckedChanged
        If Rdb_Attendance.Checked = True Then
            LoadGrid_Attendance()
            UnCheckBoxes()
            chkSelectAll.Checked = False

            ' Saving and printing leave do not apply to the attendance view.
            btnSave.Enabled = False
            btnPrint.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Reloads both grids and clears the approve ticks. Setting chkSelectAll to False would also
    ''' clear them through its own handler when it was checked.
    ''' </summary>
    Private Sub RdbLeave_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RdbLeave.CheckedChanged
        If RdbLeave.Checked = True Then

            LoadGrid_Attendance()
            LoadGrid()
            UnCheckBoxes()
            chkSelectAll.Checked = False
            chkSelectAll.Checked = False
        End If
    End Sub

    Private Sub RdbLeave_Staff_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RdbLeave_Staff.CheckedChanged
        If RdbLeave_Staff.Checked = True Then

            LoadGrid_staff()

            UnCheckBoxesStaff()
            chkSelectAll_Staff.Checked = False

            ' Enables the leave print button on the educator side when staff leave is chosen.
            btnPrint.Enabled = True
        End If
    End Sub

    Private Sub btnPrintStaff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintStaff.Click
        PrintLeaveStaff()
    End Sub
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        PrintLeaveForms(dgvLeave)
    End Sub

    ''' <summary>
    ''' Prints the leave form of each ticked row whose leave is saved. Each leave is one
    ''' PrintLeave row; ManageLeaveTypes puts its dates and days into the columns of its type.
    ''' </summary>
    Private Sub PrintLeaveStaff()
        PrintLeaveForms(dgvLeave_Staff)
    End Sub
    ''' <summary>
    ''' Builds one PrintLeave row per ticked grid row. A ticked row whose leave is not yet in
    ''' EducatorAttendance finds nothing and is skipped. If nothing at all is found, a message is
    ''' shown instead of the report.
    ''' </summary>
    Private Sub PrintLeaveForms(ByVal dgv As DataGridView)
        Dim dtPrint As New MYDataSet.PrintLeaveDataTable
        Dim ds As New DataSet
        Dim drv As DataRowView
        Dim drPrint As DataRow
        ' ManageLeaveTypes reads columns 6 to 9 as type, start, end and days.
        Dim strSQL As String = "SELECT EducatorAttendance.BarcodeID, EducatorAttendance.EmisNo, EducatorAttendance.Institution, EducatorAttendance.PersalNumber, EducatorAttendance.Initials, EducatorAttendance.SName, " & _
                               "EducatorAttendance.LeaveType, EducatorAttendance.StartDate, EducatorAttendance.EndDate, EducatorAttendance.LeaveDays, EducatorAttendance.TheDaTe AS TheDate, tbl_Educators.Address1 + ' ' + tbl_Educators.Address2 AS Address, tbl_Educators.Tel " & _
                               "FROM EducatorAttendance LEFT JOIN tbl_Educators ON EducatorAttendance.PersalNumber = tbl_Educators.PersalNo " & _
                               "WHERE EducatorAttendance.PersalNumber = ? AND EducatorAttendance.LeaveType = ? AND EducatorAttendance.StartDate = ?"

        For Each dgvRow As DataGridViewRow In dgv.Rows
            If CBool(dgvRow.Cells(0).EditedFormattedValue) Then
                drv = CType(dgvRow.DataBoundItem, DataRowView)
                ' The leave is looked up by Persal number, type and start date. The left join
                ' keeps the row when no matching record exists in tbl_Educators, leaving its
                ' address and telephone empty.
                ds = libr.GetResult(strPath, strSQL, drv("PersalNumber").ToString, drv("LType").ToString, CDate(drv("DateStart")))
                ' Only the first matching row is used, even if the same leave was saved more than
                ' once.
                If ds.Tables(0).Rows.Count > 0 Then
                    ' The result gets the form's columns first, since ManageLeaveTypes writes into them.
                    For Each col As DataColumn In dtPrint.Columns
                        ' Missing columns are added as plain string columns, so ManageLeaveTypes
                        ' and the copy below can address every print column by name.
                        If Not ds.Tables(0).Columns.Contains(col.ColumnName) Then ds.Tables(0).Columns.Add(col.ColumnName)
                    Next
                    ds = ManageLeaveTypes(ds)
                    ' The barcode text is the BarcodeID wrapped in asterisks, the same form used
                    ' on the termination notice.
                    ds.Tables(0).Rows(0)("BarCode") = "*" & ds.Tables(0).Rows(0)("BarcodeID").ToString & "*"
                    drPrint = dtPrint.NewRow
                    For Each col As DataColumn In dtPrint.Columns
                        ' Every print column is copied as text, so empty or null source values
                        ' become empty strings.
                        drPrint(col.ColumnName) = ds.Tables(0).Rows(0)(col.ColumnName).ToString
                    Next
                    dtPrint.Rows.Add(drPrint)
                End If
            End If
        Next

        If dtPrint.Rows.Count > 0 Then
            dtPrintReport = dtPrint
            strReportPath = "C:\Program Files\SAMSCheckToolTORBETIX\Reports\PrintLeave.rpt"
            Dim pr As New PrintReport
            pr.ShowDialog()
        Else
            MessageBox.Show("No data Found!")
        End If
    End Sub

    ''' <summary>
    ''' Staff twin of btnGo_Click. In leave mode, the recount also writes each maternity and sick
    ''' row to StaffLeave through UpdateOnSAMSStaff.
    ''' </summary>
    Private Sub btnGo_Staff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGo_Staff.Click
        If RdbAttendanceStaff.Checked = True Then

            LoadGrid_Attendance_Staff()
        Else
            LoadGrid_Attendance_Staff()
            LoadGrid_staff()
            CheckMatenityLeaveStaff()
            ManageMaternitySickDaysStaff()
        End If
        UnCheckBoxesStaff()
    End Sub
    ''' <summary>
    ''' Maternity Leave and Sick rows get an editable end date so their length can be changed before
    ''' saving. Only maternity rows are also coloured yellow.
    ''' </summary>
    Private Sub CheckMatenityLeaveStaff()
        Dim rowTotal As Integer = dgvLeave_Staff.RowCount
        For x As Integer = 0 To rowTotal - 1
            If dgvLeave_Staff.Rows(x).Cells("LeaveTypeStaff").Value.ToString = "Maternity Leave" Then
                dgvLeave_Staff.Rows(x).Cells("EndDateStaff").ReadOnly = False
                dgvLeave_Staff.Rows(x).DefaultCellStyle.BackColor = Color.Yellow
            End If
            If dgvLeave_Staff.Rows(x).Cells("LeaveTypeStaff").Value.ToString = "Sick" Then
                dgvLeave_Staff.Rows(x).Cells("EndDateStaff").ReadOnly = False
            End If
        Next
    End Sub
    ''' <summary>
    ''' Educator twin of CheckMatenityLeaveStaff.
    ''' </summary>
    Private Sub CheckMatenityLeaveEducator()
        Dim rowTotal As Integer = dgvLeave.RowCount
        For x As Integer = 0 To rowTotal - 1
            If dgvLeave.Rows(x).Cells("LeaveType").Value.ToString = "Maternity Leave" Then
                dgvLeave.Rows(x).Cells("EndDate").ReadOnly = False
                dgvLeave.Rows(x).DefaultCellStyle.BackColor = Color.Yellow
            End If
            If dgvLeave.Rows(x).Cells("LeaveType").Value.ToString = "Sick" Then
                dgvLeave.Rows(x).Cells("EndDate").ReadOnly = False
            End If
        Next
    End Sub

#Region "Staff Tab"
    ''' <summary>
    ''' Staff twin of ManageMaternitySickDaysEducator, using the grid's Staff-suffixed column names
    ''' and UpdateOnSAMSStaff.
    ''' </summary>
    Private Function ManageMaternitySickDaysStaff() As Integer
        'This function willl remove
        Dim intTotalSickDays As Integer
        Dim inNoHolidays As Integer
        Dim dgvRows As Integer = dgvLeave_Staff.RowCount
        Dim dtEndDate, dtStartDate As Date
        Dim strLeaveType, strPersalNo As String
        For x As Integer = 0 To dgvRows - 1
            If dgvLeave_Staff.Rows(x).Cells("LeaveTypeStaff").Value.ToString = "Maternity Leave" Then
                strPersalNo = dgvLeave_Staff.Rows(x).Cells("PersalNoStaff").Value.ToString
                strLeaveType = dgvLeave_Staff.Rows(x).Cells("LeaveTypeStaff").Value.ToString
                dtStartDate = CDate(dgvLeave_Staff.Rows(x).Cells("DateStartStaff").Value.ToString)
                dtEndDate = CDate(dgvLeave_Staff.Rows(x).Cells("EndDateStaff").Value.ToString)
                intTotalSickDays = DateDiff(DateInterval.Day, dtStartDate, dtEndDate) + 1

                inNoHolidays = ManageHolidays(dtStartDate, dtEndDate)

                dgvLeave_Staff.Rows(x).Cells("DaysStaff").Value = intTotalSickDays - inNoHolidays
                ' DaysStaff is converted straight from the cell value rather than through
                ' ToString. The value written just above is an Integer, so both routes give the
                ' same number.
                UpdateOnSAMSStaff(strPersalNo, strLeaveType, dtStartDate, dtEndDate, Convert.ToInt32(dgvLeave_Staff.Rows(x).Cells("DaysStaff").Value))
            End If
            If dgvLeave_Staff.Rows(x).Cells("LeaveTypeStaff").Value.ToString = "Sick" Then
                'Find Calculate total days in that range for the type
                strPersalNo = dgvLeave_Staff.Rows(x).Cells("PersalNoStaff").Value.ToString
                strLeaveType = dgvLeave_Staff.Rows(x).Cells("LeaveTypeStaff").Value.ToString
                dtStartDate = CDate(dgvLeave_Staff.Rows(x).Cells("DateStartStaff").Value.ToString)
                dtEndDate = CDate(dgvLeave_Staff.Rows(x).Cells("EndDateStaff").Value.ToString)
                intTotalSickDays = DateDiff(DateInterval.Day, dtStartDate, dtEndDate) + 1

                inNoHolidays = ManageHolidays(dtStartDate, dtEndDate)
                'save intTotalSickDays to dgvRow cell Days
                dgvLeave_Staff.Rows(x).Cells("DaysStaff").Value = intTotalSickDays - inNoHolidays
                'update this info on the SAMS system for this staff member
                UpdateOnSAMSStaff(strPersalNo, strLeaveType, dtStartDate, dtEndDate, Convert.ToInt32(dgvLeave_Staff.Rows(x).Cells("DaysStaff").Value))
            End If
        Next
        ' As with the educator version, this is the last row's count before holidays come off. The
        ' callers ignore it.
        Return intTotalSickDays
    End Function

    ''' <summary>
    ''' The attendance view of the staff tab has nothing to save, so btnSaveStaff is disabled.
    ''' </summary>
    Private Sub RdbAttendanceStaff_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RdbAttendanceStaff.CheckedChanged
        If RdbAttendanceStaff.Checked = True Then

            LoadGrid_Attendance_Staff()
            UnCheckBoxesStaff()
            chkSelectAll_Staff.Checked = False

            btnSaveStaff.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Same select-all behaviour as chkSelectAll, applied to column 0 of the staff grid.
    ''' </summary>
    Private Sub chkSelectAll_Staff_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSelectAll_Staff.CheckedChanged
        Dim x As Integer
        Dim rowTotal As Integer = dgvLeave_Staff.Rows.Count

        If chkSelectAll_Staff.CheckState = CheckState.Checked Then
            For x = 0 To rowTotal - 1
                dgvLeave_Staff.Item(0, x).Value = True
            Next
        End If
        If chkSelectAll_Staff.CheckState = CheckState.Unchecked Then
            For x = 0 To rowTotal - 1
                dgvLeave_Staff.Item(0, x).Value = False
            Next
        End If
    End Sub
    Private Sub UnCheckBoxesStaff()
        For x As Integer = 0 To dgvLeave_Staff.Rows.Count - 1
            dgvLeave_Staff.Item(0, x).Value = False
        Next
    End Sub

    ''' <summary>
    ''' Same order as btnSave_Click: recount and push to SAMS, insert ticked unsaved rows, call
    ''' SaveLeaveID, then reload.
    ''' </summary>
    Private Sub btnSaveStaff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveStaff.Click
        ManageMaternitySickDaysStaff()
        'Save leave To Server
        SaveLeavesStaff()
        'Update AttendanceDan with Server Data
        SaveLeaveID()

        LoadGrid_staff()
    End Sub
    Private Sub SaveLeavesStaff()
        SaveLeaveRows(dgvLeave_Staff)
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Staff twin of btnUpdateEducatorInfo_Click. It does not call EnableControls at the end.
    ''' </summary>
    Private Sub btnUpdateStaffInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdateStaffInfo.Click
        Dim ds As New DataSet
        Try
            ' Constants and aliases give the staff rows the same column names as the educator
            ' query. This lets the same UpdateEducatorInfo service call accept them.
            Dim strsql As String = "SELECT PersalNumber, FName, SName, IDNumber, Race, BirthDate, 'RSA' as Country, EmployType As NatureofApointment, Remuneration, DateJoined, 0 as SACE, 'Staff' as Actual, Remuneration FROM StaffMembers Where Status = 'C'  and (PersalNumber<>'0' and PersalNumber<>'') "
            ds = libr.GetResult(strSourceDB, strsql)
            Dim y As Integer
            Dim intCount As Integer = ds.Tables(0).Rows.Count
            For y = 0 To intCount - 1
                Dim Persal, FName, SName, [Rem] As String
                Persal = ds.Tables(0).Rows(y)("PersalNumber").ToString
                FName = ds.Tables(0).Rows(y)("FName").ToString
                SName = ds.Tables(0).Rows(y)("SName").ToString
                [Rem] = ds.Tables(0).Rows(y)("Remuneration").ToString
                If (Persal = "" Or Persal = "0") And [Rem] = "Paid by State" Then
                    MessageBox.Show(FName & " " & SName & " does not have a Persal No and is paid by state")
                End If
            Next
            Dim srv As New ALTS.Service1
            ' Staff rows go through the same service method as educators, with the same meaning
            ' for its return value.
            Dim intIs As Integer = srv.UpdateEducatorInfo(ds, strEmisCode)
            If intIs > 0 Then
                MessageBox.Show("Staff Information Updated Succesfully!")
            Else
                MessageBox.Show("Staff Information not Updated Succesfully!")
            End If
        Catch ex As Exception
            If ex.Message.ToString.Contains("remote") = True Then
                MessageBox.Show("Check Your Internet Connection and try again", "Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Else
                MessageBox.Show(ex.Message.ToString, "Exception!", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            End If
        End Try

        Dim dsCredits As New DataSet
        If CheckCreditsAvail() = False Then
            dsCredits = GetOnlineLeaveCredits()
            SaveLeaveCredits(dsCredits)
        End If

    End Sub

#End Region

    ''' <summary>
    ''' As with the other radio buttons, only the button that becomes checked loads its list.
    ''' </summary>
    Private Sub RdButtonStaff_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RdButtonStaff.CheckedChanged
        If RdButtonStaff.Checked = True Then
            LoadStaff()
        End If
    End Sub

    Private Sub RdButtonEducators_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RdButtonEducators.CheckedChanged
        If RdButtonEducators.Checked = True Then
            LoadEducators()
        End If
    End Sub

    ''' <summary>
    ''' Records a termination for the selected person in the local export database, then reports it
    ''' to the ALTS service. The local insert happens first and is not undone if the upload returns
    ''' 0 or fails.
    ''' </summary>
    Private Sub SaveTermination_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveTermination.Click
        Dim Response As Integer = 0
        Dim strIns As String
        Dim strTer() As String
        Dim objService As New ALTS.Service1
        Dim strPersal As String
        Dim strResInt As Integer
        Try


            If ValidateMove() = True Then
                ' The Persal number comes from column 1 of the dsEducators row at the combo box's
                ' index. This relies on the combo list being in the same order as that table.
                strPersal = dsEducators.Tables(0).Rows(cmbEducators.SelectedIndex).Item(1).ToString

                ' Quotes are doubled in each text value, and the date is written month first in
                ' invariant culture for the Access # literal.
                strIns = "Insert into Tbl_Termination (Educator, Reason, PersalNumber, TerminationDate) " & _
                    "Values ('" & Replace(cmbEducators.SelectedItem.ToString, "'", "''") & "', '" & _
                    Replace(cmbReason.SelectedItem.ToString, "'", "''") & "', '" & Replace(strPersal, "'", "''") & "', #" & dtpMovDate.Value.ToString("MM/dd/yyyy HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) & "#)"

                ' The number of rows affected, held in Response, is not checked before the upload
                ' goes ahead.
                Response = libr.Updater("C:\ExportData\EducatorAttendance" & strEmisCode & ".mdb", strIns)

                strTer = (GetTerminationID()).Split(","c)

                strPersal = dsEducators.Tables(0).Rows(cmbEducators.SelectedIndex).Item(1).ToString
                ' The service gets the movement date as a short date string in the current
                ' culture, unlike the invariant format used in the local insert.
                strResInt = objService.UpdateEducatorMovement(strPersal, dtpMovDate.Value.ToShortDateString, cmbReason.Text, strEmisCode)
                ' A result above 0 counts as uploaded, and only then is the saved-terminations
                ' grid reloaded.
                If strResInt > 0 Then

                    MessageBox.Show("Data Save and Uploaded Succesfully!!!")

                    loadGrid_SavedTermination()
                Else
                    MessageBox.Show("No Data was Uploaded!")
                End If
            Else
                MessageBox.Show("Please Select educator & Reason for Termination")
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message.ToString)

        End Try
    End Sub

    ''' <summary>
    ''' Prints the termination notice for the person in the current row of Dgv_Termination. The page
    ''' is filled with school details and the principal's name.
    ''' </summary>
    Private Sub BtnPrintTermination_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrintTermination.Click
        Dim rowIndex As Integer
        Dim PersalNum As String
        Dim strTermSQL As String
        Dim BarCodeSource As String
        Dim dsPrinciple As New DataSet
        Dim strPrinciple As String = ""
        Dim Tittle As String = ""

        ' With no current cell there is no row to print, so the handler returns.
        If Dgv_Termination.CurrentCell Is Nothing Then Exit Sub
        rowIndex = Dgv_Termination.CurrentCell.RowIndex

        Dim Strsql As String = "SELECT Educators.Title, Educators.FName, Educators.SName, Educators.Initials, Educators.PersalNumber, Educators.Actual FROM Educators WHERE Actual='Principal'"
        Dim ds As New DataSet

        dsPrinciple = libr.GetResult(strSourceDB, Strsql)
        ' Uses the first educator whose Actual is 'Principal'. With none, the Principal and Tittle
        ' fields stay empty.
        If dsPrinciple.Tables(0).Rows.Count > 0 Then
            strPrinciple = dsPrinciple.Tables(0).Rows(0).Item("Initials").ToString & " " & dsPrinciple.Tables(0).Rows(0).Item("SName").ToString
            Tittle = dsPrinciple.Tables(0).Rows(0).Item("Title").ToString

        End If
        Dim DataCounts As Integer

        PersalNum = Dgv_Termination.Rows(rowIndex).Cells("Persal_t").Value.ToString
        ' Selects every termination saved for that Persal number, so someone terminated more than
        ' once gets a notice line for each.
        strTermSQL = "Select BarCodeID, Tbl_Termination.Educator as FullName, Tbl_Termination.Reason, Tbl_Termination.PersalNumber, Tbl_Termination.TerminationDate ,'' as EmisNo,'' As Institution,  '' as District, '' As Circuit, '' as SchoolTelNo, '' As Principal, '' As Tittle FROM Tbl_Termination Where Tbl_Termination.PersalNumber='" & Replace(PersalNum, "'", "''") & "'"
        ds = libr.GetResult3("C:\ExportData\EducatorAttendance" & strEmisCode & ".mdb", strTermSQL, "dtTermination")
        DataCounts = ds.Tables(0).Rows.Count

        If DataCounts > 0 Then
            For x As Integer = 0 To DataCounts - 1
                ' BarCodeID is replaced in place by its asterisk-wrapped form, the same form as
                ' the leave form barcode.
                BarCodeSource = "*" & ds.Tables(0).Rows(x)("BarCodeID").ToString & "*"
                ds.Tables(0).Rows(x)("BarCodeID") = BarCodeSource
                ds.Tables(0).Rows(x)("EmisNo") = strEmisCode
                ds.Tables(0).Rows(x)("Institution") = strSchoolName
                ds.Tables(0).Rows(x)("District") = strDistrict
                ds.Tables(0).Rows(x)("Circuit") = strCircuit
                ds.Tables(0).Rows(x)("SchoolTelNo") = strSchoolTel
                ds.Tables(0).Rows(x)("Principal") = strPrinciple
                ds.Tables(0).Rows(x)("Tittle") = Tittle
            Next
            ' The table is taken by the name dtTermination given in GetResult3 and handed to the
            ' notice report, the same way the manifest and leave forms are printed.
            dtPrintReport = ds.Tables("dtTermination")
            strReportPath = "C:\Program Files\SAMSCheckToolTORBETIX\Reports\TerminationNotice.rpt"
            Dim pr As New PrintReport
            pr.ShowDialog()
        Else
            MessageBox.Show("No data Found!")
        End If
    End Sub

    Private Sub BtnGo_Uploads_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnGo_Uploads.Click
        loadGrid_Uploaded()
    End Sub

    Private Sub btnDoneT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDoneT.Click
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
