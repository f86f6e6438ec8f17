' Sends a day's attendance and absentee records to the ALTS web service, records locally what was
' sent, and prints leave manifest and leave credit reports. Both upload buttons build two datasets
' from helper methods and pass them with the school code and the transaction date text to
' UpdateAttandance. On success they call Update_uploadStatus, which flags approved leave, stores
' the absentees and reloads the grids. MyVar acts as shared state: the reverse, manifest and
' credit handlers fill its fields before showing a dialog. The two transaction date pickers mirror
' each other.
Imports System.Data.OleDb

Partial Public Class Educator_staff_Attendance
    Inherits System.Windows.Forms.Form

    Private Sub BtnReverse_Click(sender As System.Object, e As System.EventArgs) Handles BtnReverse.Click
        Dim f As New ReverseLeave
        ' A current row is required. With an empty grid CurrentRow is Nothing and nothing is
        ' done.
        If dgvLeave_Uploaded.CurrentRow Is Nothing Then Exit Sub
        Dim intRow As Integer = dgvLeave_Uploaded.CurrentRow.Index
        'Application ID
        MyVar.AppID = dgvLeave_Uploaded("BarcodeID", intRow).Value
        MyVar.PersalNo = dgvLeave_Uploaded("PersalNoUploaded", intRow).Value
        ' Columns are read by position from here: 1 and 2 are joined with a space as the name,
        ' then 3 is leave type, 4 start, 5 end and 6 days. Reordering the grid's columns changes
        ' what is passed on.
        MyVar.Surname = dgvLeave_Uploaded.Item(1, intRow).Value & " " & dgvLeave_Uploaded.Item(2, intRow).Value
        MyVar.Enddate = dgvLeave_Uploaded.Item(5, intRow).Value
        MyVar.startdate = dgvLeave_Uploaded.Item(4, intRow).Value
        MyVar.LeaveType = dgvLeave_Uploaded.Item(3, intRow).Value
        MyVar.Days = dgvLeave_Uploaded.Item(6, intRow).Value

        ' All MyVar fields are set before the modal dialog opens, so they are in place while it
        ' runs.
        f.ShowDialog()
    End Sub

    Private Sub btnUploadStaff_Click(sender As System.Object, e As System.EventArgs) Handles btnUploadStaff.Click
        'upload Absentees only
        Dim dsStaff As New DataSet
        Dim dsAbsentees As New DataSet
        Dim ds As New DataSet
        Dim dsLive As New DataSet

        ' Both helpers run outside the Try, so an exception they raise is not shown by this
        ' handler's message boxes.
        dsStaff = UploadAttendance_Staff()
        dsAbsentees = GetAbsenteesStaff()

        Try
            Dim s As New ALTS.Service1
            ' Success is judged only by the returned dataset holding at least one table. The date
            ' goes as the picker's display text, so its format follows the picker's format.
            ds = s.UpdateAttandance(dsStaff, dsAbsentees, MyVar.strEmisCode, dtpTransDate.Text)
            If ds.Tables.Count > 0 Then
                MessageBox.Show("Information Uploaded Succesfully")
                ' Local status is changed only after a successful call, so a failed upload leaves
                ' the rows ready to send again.
                Update_uploadStatus(dsAbsentees) 'Update uploaded to True
            Else
                MessageBox.Show("Information Not Uploaded Succesfully, Please try to apload again!")
            End If

        Catch ex As Exception
            ' A connection failure is recognised only by the word "remote" in the message text.
            ' Any other exception shows its raw message.
            If ex.Message.ToString.Contains("remote") Then
                MessageBox.Show("Check Your Internet Connection and try again", "Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Else
                MessageBox.Show(ex.Message.ToString, "Exception!", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Same flow as the staff upload, but the datasets come from the educator helpers.
    ''' </summary>
    Private Sub btnUpload_Click(sender As System.Object, e As System.EventArgs) Handles btnUpload.Click
        Dim dsEducators As New DataSet
        Dim dsAbsentees As New DataSet
        Dim ds As New DataSet

        dsEducators = UploadAttendance()
        dsAbsentees = GetAbsentees()

        Try
            Dim s As New ALTS.Service1
            ds = s.UpdateAttandance(dsEducators, dsAbsentees, MyVar.strEmisCode, dtpTransDate.Text)
            If ds.Tables.Count > 0 Then
                MessageBox.Show("Information Uploaded Succesfully")
                Update_uploadStatus(dsAbsentees) 'Update uploaded to True
            Else
                MessageBox.Show("Information Not Uploaded Succesfully, Please try to apload again!")
            End If

        Catch ex As Exception
            If ex.Message.ToString.Contains("remote") Then
                MessageBox.Show("Check Your Internet Connection and try again", "Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Else
                MessageBox.Show(ex.Message.ToString, "Exception!", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' After an upload: marks the approved leave of the date as uploaded (2), records the
    ''' absentees that were sent in Tbl_Absentees, and reloads the grids of the tab in use.
    ''' </summary>
    Private Sub Update_uploadStatus(ByVal dsAbsentees As DataSet)
        ' The time part is dropped so the StartDate comparison and the stored DateAbsent use the
        ' date alone.
        Dim datDate As Date = dtpTransDate.Value.Date
        ' Absentees already recorded for the date are loaded once, before any insert.
        Dim dsDone As DataSet = GetUploadedAbsentees(datDate)
        Dim strPersal As String

        ' Parameters are bound by position to the ? marks. Every approved leave row starting on
        ' the date is set to 2, whether or not it is in dsAbsentees.
        libr.Updater(strPath, "Update EducatorAttendance Set Uploaded = 2 Where Approval > 0 And StartDate = ?", datDate)
        ' One already recorded for the date is not added again.
        For Each dr As DataRow In dsAbsentees.Tables(0).Rows
            strPersal = dr("PersalNumber").ToString
            ' Quotes are doubled for the filter, so a persal of O'N becomes 'O''N' and cannot end
            ' the string early.
            If dsDone.Tables(0).Select("PersalNo = '" & Replace(strPersal, "'", "''") & "'").Length = 0 Then
                ' DateAbsent holds the transaction date, while DateUploaded holds the current date
                ' and time.
                libr.Updater(strPath, "Insert into Tbl_Absentees (PersalNo, DateAbsent, DateUploaded) Values (?, ?, ?)", strPersal, datDate, Now)
            End If
        Next

        ' On the staff tab the attendance radio picks the attendance grid, otherwise the staff
        ' list. Off that tab the same choice applies to the educator grids. The uploaded grid is
        ' reloaded in every case.
        If TbEducator.SelectedTab Is TbStaff Then
            If RdbAttendanceStaff.Checked Then
                LoadGrid_Attendance_Staff()
            Else
                LoadGrid_staff()
            End If
        ElseIf Rdb_Attendance.Checked Then
            LoadGrid_Attendance()
        Else
            LoadGrid()
        End If
        loadGrid_Uploaded()
    End Sub

    Private Sub TbEducator_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles TbEducator.SelectedIndexChanged
        Dim x As Integer
        loadGrid_Uploaded()
        ' Index 1 is the staff tab. The uploaded grid is reloaded on every tab change before this
        ' check.
        If TbEducator.SelectedIndex = 1 Then
            ' ManageMaternitySickDaysStaff runs only when LoadGrid_Attendance_Staff returns 1.
            ' LoadGrid_staff and CheckMatenityLeaveStaff run after the branch in every case, so
            ' with 1 they run twice.
            x = LoadGrid_Attendance_Staff()
            If x = 1 Then
                LoadGrid_staff()
                CheckMatenityLeaveStaff()
                ManageMaternitySickDaysStaff()
            End If
            LoadGrid_staff()
            CheckMatenityLeaveStaff()
        End If
    End Sub

    Private Sub dtpEnddate_ValueChanged(sender As System.Object, e As System.EventArgs) Handles dtpEnddate.ValueChanged

    End Sub

    Private Sub dtpTransDate_ValueChanged(sender As System.Object, e As System.EventArgs) Handles dtpTransDate.ValueChanged
        ' The pickers copy each other. The second assignment sets an equal value, and
        ' DateTimePicker raises ValueChanged only on a change, so the copying stops.
        dtpTransDateStaff.Value = dtpTransDate.Value
    End Sub

    Private Sub dtpTransDateStaff_ValueChanged(sender As System.Object, e As System.EventArgs) Handles dtpTransDateStaff.ValueChanged
        dtpTransDate.Value = dtpTransDateStaff.Value
    End Sub

    Private Sub TbEducators_Click(sender As System.Object, e As System.EventArgs) Handles TbEducators.Click

    End Sub

    Private Sub TbStaff_Click(sender As System.Object, e As System.EventArgs) Handles TbStaff.Click

    End Sub

    Private Sub btnPrintManifest_Staff_Click(sender As System.Object, e As System.EventArgs) Handles btnPrintManifest_Staff.Click
        Dim intRows As Integer
        Dim i As Integer
        Dim strPrintSQL As String
        Dim f As New ManifestInput
        ' The manifest range is read from MyVar after this dialog closes.
        f.ShowDialog()
        Dim ds As New DataSet

        ' '#' is removed from the dates so they cannot close the Access date literals. BETWEEN
        ' includes both ends. The empty string columns are placeholders filled in below.
        strPrintSQL = "SELECT LeaveID, EmisNo, Institution, PersalNumber, Initials + ' ' + SName As FullName, LeaveType, StartDate, EndDate, LeaveDays, Approval, '' As FormsNo, '' as District, '' As Circuit, ''as ManFrom, '' as ManTo, '' as SchoolTelNo FROM EducatorAttendance Where StartDate between #" & Replace(MyVar.strManifestDFrom, "#", "") & "# And #" & Replace(MyVar.strManifestDTo, "#", "") & "#"
        ' The manifest reads the per-school export database named after the EMIS code, not
        ' strPath.
        ds = libr.GetResult3("C:\ExportData\EducatorAttendance" & MyVar.strEmisCode & ".mdb", strPrintSQL, "dtLeaveManifest")
        intRows = ds.Tables(0).Rows.Count
        If intRows > 0 Then
            For i = 0 To intRows - 1
                ds.Tables(0).Rows(i).Item("District") = MyVar.strDistrict
                ds.Tables(0).Rows(i).Item("Circuit") = MyVar.strCircuit
                ds.Tables(0).Rows(i).Item("ManFrom") = MyVar.strManifestDFrom
                ds.Tables(0).Rows(i).Item("ManTo") = MyVar.strManifestDTo
                ' Every row gets the total row count, so a 7-row manifest shows 7 on each line.
                ds.Tables(0).Rows(i).Item("FormsNo") = intRows
                ds.Tables(0).Rows(i).Item("SchoolTelNo") = MyVar.strSchoolTel
            Next

            ' The table is fetched by the name given to GetResult3 above.
            MyVar.dtPrintReport = ds.Tables("dtLeaveManifest")
            MyVar.strReportPath = "C:\Program Files\SAMSCheckToolTORBETIX\Reports\LeaveManifest.rpt"
            Dim PR As New PrintReport
            PR.ShowDialog()
        Else
            MessageBox.Show("No data Found!")
        End If
    End Sub

    Private Sub btnPrintCredit_Click(sender As System.Object, e As System.EventArgs) Handles btnPrintCredit.Click
        'get credits - get leave taken - 
        Dim ds As New DataSet
        Dim dsTaken As New DataSet
        Dim intRows As Integer
        Dim varpersal As String
        Dim intCredits As Integer
        Dim intT As Integer
        Dim i As Integer
        Dim strSQL As String
        Dim DR() As DataRow
        Dim dRow As DataRow

        ' The summary is matched below on PersalNumber and LeaveType, and SumOfLeaveDays is read
        ' from it.
        dsTaken = GetLeaveSummary()

        'Getting credits
        strSQL = "SELECT 0 As [No], tbl_LeaveCredits.[Persal], tbl_LeaveTypes.LeaveType, tbl_LeaveCredits.[Credits], tbl_Educators.Initials + ' ' + tbl_Educators.SName As FullName, '' as SchoolName, '' As District, '' As Circuit, '' As EmisNo, '' As EducatorNo, '' As SchoolTel, '' As LeaveDaysTaken " & _
        "FROM (tbl_Educators INNER JOIN tbl_LeaveCredits ON tbl_Educators.PersalNo = tbl_LeaveCredits.Persal) INNER JOIN tbl_LeaveTypes ON tbl_LeaveCredits.LeaveID = tbl_LeaveTypes.ID"
        ds = libr.GetResultDT(strPath, "dsLeaveCredits", strSQL)
        intRows = ds.Tables(0).Rows.Count
        intCredits = 0
        intT = 0
        If intRows > 0 Then
            For i = 0 To intRows - 1
                ' Column 1 is tbl_LeaveCredits.Persal, since column 0 is the constant No.
                varpersal = ds.Tables(0).Rows(i).Item(1).ToString
                intCredits = Convert.ToInt32(ds.Tables(0).Rows(i).Item("Credits"))

                'Finding taken leave
                intT = 0
                ' Quotes in the persal and type are doubled so the value cannot end the filter
                ' string early. No match leaves intT at 0.
                DR = dsTaken.Tables(0).Select("PersalNumber = '" & Replace(varpersal, "'", "''") & "' and LeaveType = '" & Replace(ds.Tables(0).Rows(i).Item("LeaveType").ToString, "'", "''") & "'")
                ' If several summary rows match, the last one wins. A null sum counts as 0.
                For Each dRow In DR
                    If IsDBNull(dRow.Item("SumOfLeaveDays")) Then
                        intT = 0
                    Else
                        intT = Convert.ToInt32(dRow.Item("SumOfLeaveDays"))
                    End If
                Next

                'filling extra fields after taken have been found
                ds.Tables(0).Rows(i).Item("District") = MyVar.strDistrict
                ds.Tables(0).Rows(i).Item("Circuit") = MyVar.strCircuit
                ds.Tables(0).Rows(i).Item("EmisNo") = MyVar.strEmisCode
                ds.Tables(0).Rows(i).Item("SchoolName") = MyVar.strSchoolName
                ' This is the credit query's row count, which has one row per educator per leave
                ' type. For example, 3 educators with 2 types each gives 6.
                ds.Tables(0).Rows(i).Item("EducatorNo") = intRows
                ds.Tables(0).Rows(i).Item("SchoolTel") = MyVar.strSchoolTel

                'making a available credit... taking out taken leave
                intCredits = Convert.ToInt32(ds.Tables(0).Rows(i).Item("Credits"))
                ' Available credit is credits minus taken. For example, 20 credits with 5 taken
                ' stores 15, and 5 in LeaveDaysTaken.
                ds.Tables(0).Rows(i).Item("Credits") = intCredits - intT
                ds.Tables(0).Rows(i).Item("LeaveDaysTaken") = intT
            Next
            MyVar.dtPrintReport = ds.Tables("dsLeaveCredits")
            MyVar.strReportPath = "C:\Program Files\SAMSCheckToolTORBETIX\Reports\PrintLeaveCredits.rpt"
            Dim PR As New PrintReport
            PR.ShowDialog()
        Else
            ' Shown when the credits query returns no rows, so no report is opened.
            MessageBox.Show("Leave Credits Not Available, please update Educator Information and try again")
        End If

    End Sub

    Private Sub dgvLeave_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvLeave.CellContentClick

    End Sub
End Class
