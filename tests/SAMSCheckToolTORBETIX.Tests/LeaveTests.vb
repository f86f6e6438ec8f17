Imports SAMSCheckToolTORBETIX

' The leave screen's educators' and staff tabs (E1-E3), opened as the program opens it. The sample school has
' two educators (Modise, Nkosi) and two staff members (Seleke, Kgosi) absent and on leave on Wednesday 2026-10-14.
Public Class LeaveTests
    Private libr As New Library

    ' Main menu, "ATTENDANCE / LEAVE / TERMINATION", sign-in as district; act runs on the open leave screen.
    ' strEmis gives the sample school another EMIS code first.
    Private Sub OnLeaveForm(ByVal act As Action(Of Educator_staff_Attendance), Optional ByVal strEmis As String = Nothing)
        Harness.NewWorkFolder()
        If strEmis IsNot Nothing Then libr.Updater("school1.mdb", "UPDATE General_Info SET EmisCode = ?", strEmis)
        Dim frm As New MainMenu
        frm.Show()
        Dim exFailed As Exception = Nothing
        Harness.Answers.Enqueue(Sub(f)
                                    f.Controls.Find("txtUserName", True)(0).Text = "district"
                                    f.Controls.Find("txtPassword", True)(0).Text = "district123"
                                    Harness.Answers.Enqueue(Sub(t)
                                                                Try
                                                                    act(CType(t, Educator_staff_Attendance))
                                                                Catch ex As Exception
                                                                    exFailed = ex
                                                                End Try
                                                                t.Close()
                                                            End Sub)
                                    CType(f.Controls.Find("btnOk", True)(0), Button).PerformClick()
                                End Sub)
        frm.btnBurnCD.PerformClick()
        frm.Close()
        If exFailed IsNot Nothing Then Throw New Exception(exFailed.ToString)
    End Sub

    ' Each grid row as the named cells' values joined by "|".
    Private Function Rows(ByVal dgv As DataGridView, ByVal ParamArray strColumns() As String) As String()
        Return dgv.Rows.Cast(Of DataGridViewRow).Select(Function(r) String.Join("|", strColumns.Select(Function(c) Convert.ToString(r.Cells(c).Value)))).ToArray()
    End Function
    Private Function Rows(ByVal strDB As String, ByVal strSQL As String) As String()
        Return libr.GetResult(strDB, strSQL).Tables(0).Rows.Cast(Of DataRow).Select(Function(r) String.Join("|", r.ItemArray)).ToArray()
    End Function

    ' The first value a query gives on the running web-service stand-in's store (<site>/App_Data/alts.db).
    Private Function Store(ByVal strSQL As String) As String
        Using con As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & IO.Path.Combine(Harness.AltsSite, "App_Data/alts.db"))
            con.Open()
            Return Convert.ToString(New Mono.Data.Sqlite.SqliteCommand(strSQL, con).ExecuteScalar())
        End Using
    End Function

    ' E1: a school whose educators are not on the web service yet gets its leave work locked until "Update
    ' Educators Info" sends them; that also fetches the leave credits into the empty tbl_LeaveCredits.
    <Fact> Public Sub LoadLocksLeaveWorkUntilEducatorsInfoIsOnTheServer()
        Dim strEmis As String = (600190000 + New Random().Next(9999)).ToString
        OnLeaveForm(Sub(f)
                        Assert.False(f.btnGo.Enabled Or f.RdbLeave.Enabled Or f.btnGo_Staff.Enabled Or f.chkSelectAll_Staff.Enabled)
                        f.btnUpdateEducatorInfo.PerformClick()
                        Assert.Equal("Educator Information Updated Succesfully!", Harness.LastMessage())
                        Assert.True(f.btnGo.Enabled And f.RdbLeave.Enabled And f.btnGo_Staff.Enabled And f.chkSelectAll_Staff.Enabled)
                        Assert.Equal("5", Store("SELECT COUNT(*) FROM Educators WHERE EmisNo = '" & strEmis & "'"))
                        ' Annual, Sick, Maternity, Family Responsibility, Adoption and Study leave for each of the 5.
                        Assert.Equal(30, Rows(MyVar.strLeaveDB, "SELECT Persal FROM tbl_LeaveCredits").Length)
                    End Sub, strEmis)
    End Sub

    ' E2: the date's leave (sick days recounted without the weekend, credits left), its absentees, and a week
    ' not captured in SA SAMS.
    <Fact> Public Sub EducatorsLeaveOrAttendanceOfTheDate()
        OnLeaveForm(Sub(f)
                        f.btnUpdateEducatorInfo.PerformClick()
                        f.dtpTransDate.Value = #10/14/2026#
                        f.RdbLeave.Checked = True
                        Assert.Equal({"25507781|Family Responsibility Leave|1|5", "26631045|Sick|6|12"}, Rows(f.dgvLeave, "PersalNo", "LeaveType", "Days", "Credits"))
                        f.btnGo.PerformClick()
                        Assert.Equal({"25507781|1", "26631045|4"}, Rows(f.dgvLeave, "PersalNo", "Days"))
                        Assert.Equal({"4"}, Rows("school1.mdb", "SELECT Days FROM StaffLeave WHERE LinkId = 5"))
                        f.Rdb_Attendance.Checked = True
                        Assert.Equal({"25507781|Modise", "26631045|Nkosi"}, Rows(f.dgvLeave, "PersalNo", "Surname"))
                        f.dtpTransDate.Value = #10/14/2025#
                        f.btnGo.PerformClick()
                        Assert.Equal("Please maintain Educator attendace in SA SAMS.Save even if there is no Educator absent.", Harness.LastMessage())
                        Assert.False(f.btnUpload.Enabled)
                    End Sub)
    End Sub

    ' E2: the days recounted leave out the weekend and the holidays on weekdays (a Sunday one here), also where
    ' the machine writes the day before the month.
    <Fact> Public Sub LeaveDaysLeaveOutWeekendsAndHolidays()
        Dim culSaved As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-GB")
        Try
            OnLeaveForm(Sub(f)
                            libr.Updater("school1.mdb", "INSERT INTO StaffLeave (LinkId, Category, Type, DateStart, DateEnd, Days) VALUES (2, 'E', 'Sick', ?, ?, 6), (3, 'E', 'Sick', ?, ?, 8)", #10/5/2026#, #10/10/2026#, #10/5/2026#, #10/12/2026#)
                            libr.Updater("CheckToolDataSet.mdb", "INSERT INTO Holidays (Holiday, HolidayName) VALUES (?, 'Sunday holiday')", #10/11/2026#)
                            f.btnUpdateEducatorInfo.PerformClick()
                            f.dtpTransDate.Value = #10/5/2026#
                            f.RdbLeave.Checked = True
                            f.btnGo.PerformClick()
                            Assert.Equal({"22019834|5", "23450912|6"}, Rows(f.dgvLeave, "PersalNo", "Days"))
                            Assert.Equal({"5", "6", "2"}, Rows("school1.mdb", "SELECT Days FROM StaffLeave WHERE LinkId IN (2, 3) AND Type = 'Sick' ORDER BY DateEnd"))
                        End Sub)
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = culSaved
        End Try
    End Sub

    ' E2: nothing ticked saves nothing; "Select All" and "Save Leave" store the rows with their barcodes.
    <Fact> Public Sub EducatorsSaveLeave()
        OnLeaveForm(Sub(f)
                        f.btnUpdateEducatorInfo.PerformClick()
                        f.dtpTransDate.Value = #10/14/2026#
                        f.RdbLeave.Checked = True
                        f.btnSave.PerformClick()
                        Assert.Empty(Rows(MyVar.strLeaveDB, "SELECT LeaveID FROM EducatorAttendance"))
                        f.chkSelectAll.Checked = True
                        f.btnSave.PerformClick()
                        Assert.Equal({"11|25507781|Family Responsibility Leave|1|1|0", "12|26631045|Sick|4|1|0"}, Rows(MyVar.strLeaveDB, "SELECT BarcodeID, PersalNumber, LeaveType, LeaveDays, Approval, Uploaded FROM EducatorAttendance"))
                        Assert.Equal({"25507781|True|4", "26631045|True|8"}, Rows(f.dgvLeave, "PersalNo", "Saved", "Credits"))
                    End Sub)
    End Sub

    ' E2: "Upload Leave/ Attendance" sends the saved leave (type IDs) and the absentees, then marks both uploaded.
    <Fact> Public Sub EducatorsUpload()
        OnLeaveForm(Sub(f)
                        f.btnUpdateEducatorInfo.PerformClick()
                        f.dtpTransDate.Value = #10/14/2026#
                        f.RdbLeave.Checked = True
                        f.chkSelectAll.Checked = True
                        f.btnSave.PerformClick()
                        f.btnUpload.PerformClick()
                        Assert.Equal("Information Uploaded Succesfully", Harness.LastMessage())
                        Assert.Equal({"25507781|True", "26631045|True"}, Rows(f.dgvLeave, "PersalNo", "Uploaded"))
                        Assert.Equal({"2", "2"}, Rows(MyVar.strLeaveDB, "SELECT Uploaded FROM EducatorAttendance"))
                        Assert.Equal("2", Store("SELECT LeaveType FROM Leaves WHERE EmisNo = '600100001' AND PersalNumber = '26631045' AND StartDate LIKE '2026-10-14%' ORDER BY rowid DESC"))
                        f.Rdb_Attendance.Checked = True
                        Assert.Equal({"25507781|True", "26631045|True"}, Rows(f.dgvLeave, "PersalNo", "Uploaded"))
                        Assert.Equal({"25507781", "26631045"}, Rows(MyVar.strLeaveDB, "SELECT PersalNo FROM Tbl_Absentees"))
                    End Sub)
    End Sub

    ' E3: the staff tab's leave (maternity days recounted without weekends and holidays), absentees, week not captured.
    <Fact> Public Sub StaffLeaveOrAttendanceOfTheDate()
        OnLeaveForm(Sub(f)
                        f.btnUpdateEducatorInfo.PerformClick()
                        f.dtpTransDate.Value = #10/14/2026#
                        f.TbEducator.SelectedTab = f.TbStaff
                        f.RdbLeave_Staff.Checked = True
                        f.btnGo_Staff.PerformClick()
                        Assert.Equal({"27104456|Sick|2", "28830127|Maternity Leave|55"}, Rows(f.dgvLeave_Staff, "PersalNoStaff", "LeaveTypeStaff", "DaysStaff"))
                        f.RdbAttendanceStaff.Checked = True
                        Assert.Equal({"27104456|Seleke", "28830127|Kgosi"}, Rows(f.dgvLeave_Staff, "PersalNoStaff", "SurnameStaff"))
                        f.dtpTransDateStaff.Value = #10/14/2025#
                        f.btnGo_Staff.PerformClick()
                        Assert.Equal("Please Maintain Staff Attendace in SA SAMS. Save Even if there is no Staff absent.", Harness.LastMessage())
                        Assert.False(f.btnUploadStaff.Enabled)
                    End Sub)
    End Sub

    ' E3: "Select All" and "Save Leave" on the staff tab store the rows with barcodes and show them as saved.
    <Fact> Public Sub StaffSaveLeave()
        OnLeaveForm(Sub(f)
                        f.btnUpdateEducatorInfo.PerformClick()
                        f.dtpTransDate.Value = #10/14/2026#
                        f.TbEducator.SelectedTab = f.TbStaff
                        f.RdbLeave_Staff.Checked = True
                        f.chkSelectAll_Staff.Checked = True
                        f.btnSaveStaff.PerformClick()
                        Assert.Equal({"11|27104456|Sick|2", "12|28830127|Maternity Leave|55"}, Rows(MyVar.strLeaveDB, "SELECT BarcodeID, PersalNumber, LeaveType, LeaveDays FROM EducatorAttendance"))
                        Assert.Equal({"27104456|True", "28830127|True"}, Rows(f.dgvLeave_Staff, "PersalNoStaff", "SavedStaff"))
                    End Sub)
    End Sub

    ' E3: the staff upload sends the absentees alone when no leave is saved, then the saved leave (a type
    ' missing from tbl_LeaveTypes as 0); both shown uploaded.
    <Fact> Public Sub StaffUpload()
        OnLeaveForm(Sub(f)
                        f.btnUpdateEducatorInfo.PerformClick()
                        f.dtpTransDate.Value = #10/14/2026#
                        f.TbEducator.SelectedTab = f.TbStaff
                        f.RdbAttendanceStaff.Checked = True
                        f.btnUploadStaff.PerformClick()
                        Assert.Equal("Information Uploaded Succesfully", Harness.LastMessage())
                        Assert.Equal({"27104456|True", "28830127|True"}, Rows(f.dgvLeave_Staff, "PersalNoStaff", "UploadedStaff"))
                        Assert.Equal({"27104456", "28830127"}, Rows(MyVar.strLeaveDB, "SELECT PersalNo FROM Tbl_Absentees"))
                        libr.Updater("school1.mdb", "UPDATE StaffLeave SET Type = 'Temporary Incapacity Leave' WHERE LinkId = 103")
                        f.RdbLeave_Staff.Checked = True
                        f.chkSelectAll_Staff.Checked = True
                        f.btnSaveStaff.PerformClick()
                        f.btnUploadStaff.PerformClick()
                        Assert.Equal({"27104456|True", "28830127|True"}, Rows(f.dgvLeave_Staff, "PersalNoStaff", "UploadedStaff"))
                        Assert.Equal("2", Store("SELECT LeaveType FROM Leaves WHERE EmisNo = '600100001' AND PersalNumber = '27104456' AND StartDate LIKE '2026-10-14%' ORDER BY rowid DESC"))
                        Assert.Equal("0", Store("SELECT LeaveType FROM Leaves WHERE EmisNo = '600100001' AND PersalNumber = '28830127' AND StartDate LIKE '2026-10-14%' ORDER BY rowid DESC"))
                    End Sub)
    End Sub

    ' E3: "Update Staff Info" sends the staff members and fetches the credits of everybody sent into the empty tbl_LeaveCredits.
    <Fact> Public Sub UpdateStaffInfo()
        OnLeaveForm(Sub(f)
                        f.TbEducator.SelectedTab = f.TbStaff
                        f.btnUpdateStaffInfo.PerformClick()
                        Assert.Equal("Staff Information Updated Succesfully!", Harness.LastMessage())
                        Assert.Equal("3", Store("SELECT COUNT(*) FROM Educators WHERE EmisNo = '600100001' AND PersalNumber IN ('27104456', '24418820', '28830127')"))
                        Assert.Equal(6, Rows(MyVar.strLeaveDB, "SELECT LeaveID FROM tbl_LeaveCredits WHERE Persal = '28830127'").Length)
                    End Sub)
    End Sub
End Class
