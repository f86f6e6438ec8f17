Imports System.IO
Imports Mono.Data.Sqlite

' Educator_staff_Attendance's printing, uploaded leave and its reversal, movement and termination,
' opened as the program does: main menu, "ATTENDANCE / LEAVE / TERMINATION", sign-in district/district123.
Public Class LeavePrintTests
    ''' <summary>
    ''' This is the attendance database the form writes for school 600100001; LeaveRows and the
    ''' insert in ReverseUploadedLeave use it.
    ''' </summary>
    Private Const LeaveDB As String = "C:\ExportData\EducatorAttendance600100001.mdb"
    ''' <summary>
    ''' Set by the answer that ExpectReport queues; Nothing means no report viewer appeared.
    ''' </summary>
    Private strReport As String
    Private dtReport As DataTable

    ''' <summary>
    ''' Returns Object, so callers use late binding for Text and PerformClick and implicit
    ''' conversion when assigning to a typed variable. The first match in the whole control tree is
    ''' used.
    ''' </summary>
    Private Shared Function Ctl(ByVal f As Control, ByVal strName As String) As Object
        Return f.Controls.Find(strName, True)(0)
    End Function

    ' Runs the job on the attendance form after "Update Educators Info" (which unlocks its buttons).
    Private Sub OnAttendance(ByVal job As Action(Of Form))
        Dim exJob As Exception = Nothing
        Harness.NewWorkFolder()
        Dim frmMenu As New SAMSCheckToolTORBETIX.MainMenu
        frmMenu.Show()
        ' Answers run in queue order: the first fills in the sign-in form, and the second runs on
        ' the attendance form that follows it.
        Harness.Answers.Enqueue(Sub(f)
                                    Ctl(f, "txtUserName").Text = "district"
                                    Ctl(f, "txtPassword").Text = "district123"
                                    Ctl(f, "btnOk").PerformClick()
                                End Sub)
        ' The job's failure is caught so that the form is still closed and the click can return.
        ' It is rethrown after the menu closes, with the full exception text, stack trace
        ' included.
        Harness.Answers.Enqueue(Sub(f)
                                    Try
                                        Ctl(f, "btnUpdateEducatorInfo").PerformClick()
                                        job(f)
                                    Catch ex As Exception
                                        exJob = ex
                                    End Try
                                    f.Close()
                                End Sub)
        ' btnBurnCD opens the sign-in form and then the attendance form, so both queued answers
        ' run during this call.
        Ctl(frmMenu, "btnBurnCD").PerformClick()
        frmMenu.Close()
        If exJob IsNot Nothing Then Throw New Exception(exJob.ToString)
    End Sub

    ' The next PrintReport: its file name and the rows the viewer shows.
    Private Sub ExpectReport()
        ' Both fields are cleared first so an assertion cannot pass on the previous report's
        ' values.
        strReport = Nothing
        dtReport = Nothing
        Harness.Answers.Enqueue(Sub(f)
                                    strReport = Ctl(f, "lblReport").Text
                                    ' The DataSource is cast to DataTable, so the viewer's grid
                                    ' must be bound to a table.
                                    dtReport = CType(CType(Ctl(f, "dgvTable0"), DataGridView).DataSource, DataTable)
                                    f.Close()
                                End Sub)
    End Sub

    ' Shows the date's leave on a tab (leave radio) with every row ticked.
    Private Shared Sub ShowLeave(ByVal f As Form, ByVal strSuffix As String, ByVal datDate As Date)
        ' An empty suffix selects the educators tab (index 0) and "_Staff" selects the staff tab
        ' (index 1). The suffix also picks that tab's radio button and select-all box.
        CType(Ctl(f, "TbEducator"), TabControl).SelectedIndex = If(strSuffix = "", 0, 1)
        CType(Ctl(f, "dtpTransDate"), DateTimePicker).Value = datDate
        CType(Ctl(f, "RdbLeave" & strSuffix), RadioButton).Checked = True
        CType(Ctl(f, "chkSelectAll" & strSuffix), CheckBox).Checked = True
    End Sub

    ' Saves the date's leave on a tab and ticks it again for printing.
    Private Shared Sub SaveLeave(ByVal f As Form, ByVal strSuffix As String, ByVal datDate As Date)
        ShowLeave(f, strSuffix, datDate)
        ' Save buttons are named without the underscore, so "_Staff" becomes btnSaveStaff.
        Ctl(f, "btnSave" & strSuffix.Replace("_", "")).PerformClick()
        ' Checked raises its change event only when the value changes, so clearing it and setting
        ' it again re-ticks every row after the save.
        CType(Ctl(f, "chkSelectAll" & strSuffix), CheckBox).Checked = False
        CType(Ctl(f, "chkSelectAll" & strSuffix), CheckBox).Checked = True
    End Sub

    ' ManifestInput's answer: OK with the two dates, or Cancel when no dates are given.
    Private Shared Sub ExpectDates(ByVal ParamArray datDates() As Date)
        Harness.Answers.Enqueue(Sub(m)
                                    ' In a single-line If, both statements after Then are
                                    ' conditional, so Cancel is followed by Exit Sub. Any other
                                    ' call must pass both dates.
                                    If datDates.Length = 0 Then Ctl(m, "btnCancel").PerformClick() : Exit Sub
                                    CType(Ctl(m, "dtpFrom"), DateTimePicker).Value = datDates(0)
                                    CType(Ctl(m, "dtpTo"), DateTimePicker).Value = datDates(1)
                                    Ctl(m, "btnOK").PerformClick()
                                End Sub)
    End Sub

    Private Shared Function LeaveRows(ByVal strSQL As String) As DataRowCollection
        ' A new Library is created for each call.
        Return New SAMSCheckToolTORBETIX.Library().GetResult(LeaveDB, strSQL).Tables(0).Rows
    End Function

    Private Shared Function StoreCount(ByVal strSQL As String, ByVal ParamArray objValues() As Object) As Long
        ' The running web-service stand-in's store.
        Using con As New SqliteConnection("Data Source=" & Path.Combine(Harness.AltsSite, "App_Data/alts.db"))
            con.Open()
            Dim cmd As New SqliteCommand(strSQL, con)
            ' Values bind by position to @p0, @p1 and so on in the SQL.
            For i As Integer = 0 To objValues.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, objValues(i))
            Next
            ' COUNT(*) comes back as a long and is converted with CLng.
            Return CLng(cmd.ExecuteScalar())
        End Using
    End Function

    <Fact> Public Sub PrintLeaveFormOnBothTabs()
        OnAttendance(Sub(f)
                         ' Only saved leave prints.
                         ShowLeave(f, "", #11/18/2026#)
                         Ctl(f, "btnPrint").PerformClick()
                         Assert.Equal("No data Found!", Harness.LastMessage())

                         ' After saving, one row prints for the educator with 2 sick-leave days,
                         ' and BarCode carries ID 11 between asterisks.
                         SaveLeave(f, "", #11/18/2026#)
                         ExpectReport()
                         Ctl(f, "btnPrint").PerformClick()
                         Assert.EndsWith("PrintLeave.rpt", strReport)
                         Assert.Equal(1, dtReport.Rows.Count)
                         Assert.Equal("23450912", dtReport.Rows(0)("PersalNumber"))
                         Assert.Equal("2", dtReport.Rows(0)("SLDays"))
                         Assert.Equal("*11*", dtReport.Rows(0)("BarCode"))

                         ' The staff tab prints its own saved leave, here 3 annual-leave days.
                         SaveLeave(f, "_Staff", #11/18/2026#)
                         ExpectReport()
                         Ctl(f, "btnPrintStaff").PerformClick()
                         Assert.Equal("24418820", dtReport.Rows(0)("PersalNumber"))
                         Assert.Equal("3", dtReport.Rows(0)("ALDays"))
                     End Sub)
    End Sub

    <Fact> Public Sub PrintLeaveControlSheetForThePeriod()
        OnAttendance(Sub(f)
                         SaveLeave(f, "", #11/18/2026#)
                         ' Answers are queued in the order the forms appear: the date form first,
                         ' then the report.
                         ExpectDates(#11/1/2026#, #11/30/2026#)
                         ExpectReport()
                         Ctl(f, "btnPrintManifest").PerformClick()
                         Assert.EndsWith("LeaveManifest.rpt", strReport)
                         Assert.Equal("K. Sithole", dtReport.Rows.Cast(Of DataRow).Single()("FullName"))
                         Assert.Equal("11", dtReport.Rows(0)("BarcodeID"))

                         ' Another period, then no dates at all: nothing prints.
                         ExpectDates(#12/1/2026#, #12/31/2026#)
                         Ctl(f, "btnPrintManifest").PerformClick()
                         Assert.Equal("No data Found!", Harness.LastMessage())
                         ' Cancel produces the date message and strReport stays Nothing. Clear
                         ' then drops the unused report answer so it cannot answer a later form.
                         ExpectDates()
                         ExpectReport()
                         Ctl(f, "btnPrintManifest").PerformClick()
                         Assert.Equal("Please enter valid manifest dates", Harness.LastMessage())
                         Assert.Null(strReport)
                         Harness.Answers.Clear()

                         SaveLeave(f, "_Staff", #11/18/2026#)
                         ExpectDates(#11/1/2026#, #11/30/2026#)
                         ExpectReport()
                         Ctl(f, "btnPrintManifest_Staff").PerformClick()
                         ' The staff manifest lists two rows for the same month.
                         Assert.Equal(2, dtReport.Rows.Count)
                     End Sub)
    End Sub

    <Fact> Public Sub PrintLeaveCreditsLeftPerType()
        OnAttendance(Sub(f)
                         SaveLeave(f, "", #11/18/2026#)
                         ExpectReport()
                         Ctl(f, "btnPrintCredit").PerformClick()
                         Assert.EndsWith("PrintLeaveCredits.rpt", strReport)
                         ' Each Select must match exactly one row: the sick row shows 10 credits
                         ' with the 2 saved days taken, and the annual row shows 22 credits.
                         Dim drSick As DataRow = dtReport.Select("Persal = '23450912' and LeaveType = 'Sick'").Single()
                         Assert.Equal("10", drSick("Credits").ToString)
                         Assert.Equal("2", drSick("LeaveDaysTaken").ToString)
                         Assert.Equal("22", dtReport.Select("Persal = '23450912' and LeaveType = 'Annual'").Single()("Credits").ToString)
                     End Sub)
    End Sub

    <Fact> Public Sub ReverseUploadedLeave()
        ' A time-based barcode keeps this run's leave apart from leaves that earlier runs left in
        ' the store.
        Dim strBarcode As String = "1" & Now.ToString("HHmmssfff")
        Dim strLeaveID As String = Nothing
        OnAttendance(Sub(f)
                         ' An uploaded leave in the leave database, not yet on the web service: the service
                         ' reverses nothing, so the leave stays listed.
                         Call New SAMSCheckToolTORBETIX.Library().Updater(LeaveDB, "Insert into EducatorAttendance (BarcodeID, EmisNo, PersalNumber, Initials, SName, LeaveType, StartDate, EndDate, LeaveDays, Approval, Uploaded) " &
                                                                 "Values (?, '600100001', '23450912', 'K.', 'Sithole', 'Sick', ?, ?, 2, 1, 2)", strBarcode, #11/18/2026#, #11/19/2026#)
                         ' Tab 2 lists uploaded leave between the two dates, and the inserted row,
                         ' with Uploaded 2, shows there.
                         CType(Ctl(f, "TbEducator"), TabControl).SelectedIndex = 2
                         CType(Ctl(f, "dtpStartdate"), DateTimePicker).Value = #11/1/2026#
                         CType(Ctl(f, "dtpEnddate"), DateTimePicker).Value = #11/30/2026#
                         Ctl(f, "BtnGo_Uploads").PerformClick()
                         Dim dgv As DataGridView = Ctl(f, "dgvLeave_Uploaded")
                         dgv.CurrentCell = dgv(0, 0)
                         ' The reversal form's answer is queued before BtnReverse; it enters a
                         ' reason, saves and closes.
                         Harness.Answers.Enqueue(Sub(r)
                                                     Ctl(r, "txtReason").Text = "Captured twice"
                                                     Ctl(r, "BtnSave_Reversal").PerformClick()
                                                     Ctl(r, "BtnDoneR").PerformClick()
                                                 End Sub)
                         Ctl(f, "BtnReverse").PerformClick()
                         Assert.DoesNotContain("Leave Application Reversed Succesfully!", Harness.Messages)
                         Ctl(f, "BtnGo_Uploads").PerformClick()
                         ' The leave is still listed after the refused reversal.
                         Assert.Equal(1, dgv.Rows.Count)

                         ' On the web service too.
                         Dim dtLeave As New DataTable
                         dtLeave.Columns.Add("BarcodeID")
                         dtLeave.Rows.Add(strBarcode)
                         Dim dsLeave As New DataSet
                         dsLeave.Tables.Add(dtLeave)
                         Dim srv As New SAMSCheckToolTORBETIX.ALTS.Service1
                         ' UpdateAttandance sends a one-column table holding the barcode, with an
                         ' empty second DataSet, so the service now holds this leave.
                         srv.UpdateAttandance(dsLeave, New DataSet, "600100001", "LeavePrintTests")
                         dgv.CurrentCell = dgv(0, 0)
                         Harness.Answers.Enqueue(Sub(r)
                                                     strLeaveID = Ctl(r, "txtLeaveID").Text
                                                     Ctl(r, "txtReason").Text = "Captured twice"
                                                     Ctl(r, "BtnSave_Reversal").PerformClick()
                                                     Ctl(r, "BtnDoneR").PerformClick()
                                                 End Sub)
                         Ctl(f, "BtnReverse").PerformClick()
                         ' The reversal form shows the barcode as its leave ID. This time the
                         ' store marks the leave reversed with the reason, and the local row gets
                         ' Uploaded 13 and the same reason.
                         Assert.Equal(strBarcode, strLeaveID)
                         Assert.Equal("Leave Application Reversed Succesfully!", Harness.LastMessage())
                         Assert.Equal(1L, StoreCount("SELECT COUNT(*) FROM Leaves WHERE BarcodeID = @p0 AND Reversed = 'Yes' AND ReverseComment = 'Captured twice'", strBarcode))
                         Dim drLeave As DataRow = LeaveRows("Select Uploaded, ReasonForReverse From EducatorAttendance")(0)
                         Assert.Equal("13", drLeave("Uploaded").ToString)
                         Assert.Equal("Captured twice", drLeave("ReasonForReverse"))

                         Ctl(f, "BtnGo_Uploads").PerformClick()
                         ' A reversed leave drops out of the uploads list.
                         Assert.Equal(0, dgv.Rows.Count)
                     End Sub)
    End Sub

    <Fact> Public Sub TerminationWithoutEducatorAsksForOne()
        OnAttendance(Sub(f)
                         ' Tab 3 is termination. Saving with a reason but no educator is refused
                         ' and writes no row, which is checked after the form closes.
                         CType(Ctl(f, "TbEducator"), TabControl).SelectedIndex = 3
                         CType(Ctl(f, "cmbReason"), ComboBox).SelectedItem = "Transfer"
                         Ctl(f, "SaveTermination").PerformClick()
                     End Sub)
        Assert.Equal("Please Select educator & Reason for Termination", Harness.LastMessage())
        Assert.Equal(0, LeaveRows("Select * From Tbl_Termination").Count)
    End Sub

    <Fact> Public Sub TerminationStoredSentAndNoticePrinted()
        ' One second back, and in a format whose text order matches time order, so the count below
        ' covers only movements written by this run.
        Dim strStart As String = Now.AddSeconds(-1).ToString("yyyy-MM-dd HH:mm:ss")
        OnAttendance(Sub(f)
                         CType(Ctl(f, "TbEducator"), TabControl).SelectedIndex = 3
                         Dim cmb As ComboBox = Ctl(f, "cmbEducators")
                         ' The staff radio fills the combo with three staff members, and the
                         ' educators radio fills it with five educators.
                         CType(Ctl(f, "RdButtonStaff"), RadioButton).Checked = True
                         Assert.Equal({"Mmapula Seleke", "Dumisani Tau", "Refilwe Kgosi"}, cmb.Items.Cast(Of String))
                         CType(Ctl(f, "RdButtonEducators"), RadioButton).Checked = True
                         Assert.Equal(5, cmb.Items.Count)
                         cmb.SelectedItem = "Kagiso Sithole"
                         CType(Ctl(f, "cmbReason"), ComboBox).SelectedItem = "Transfer"
                         CType(Ctl(f, "dtpMovDate"), DateTimePicker).Value = #12/31/2026#
                         Ctl(f, "SaveTermination").PerformClick()
                         Assert.Equal("Data Save and Uploaded Succesfully!!!", Harness.LastMessage())
                         ' Saving sends a movement for persal 23450912 to the store and keeps the
                         ' termination locally with barcode 11.
                         Assert.Equal(1L, StoreCount("SELECT COUNT(*) FROM Movements WHERE EmisNo = '600100001' AND PersalNumber = '23450912' AND Reason = 'Transfer' AND UploadDate >= @p0", strStart))
                         Assert.Equal("11", LeaveRows("Select BarcodeID From Tbl_Termination Where Educator = 'Kagiso Sithole'")(0)("BarcodeID"))

                         Dim dgv As DataGridView = Ctl(f, "Dgv_Termination")
                         ' The print uses the selected termination row. The notice carries the
                         ' barcode between asterisks, the principal and the title column.
                         dgv.CurrentCell = dgv(0, 0)
                         ExpectReport()
                         Ctl(f, "BtnPrintTermination").PerformClick()
                         Assert.EndsWith("TerminationNotice.rpt", strReport)
                         Assert.Equal("*11*", dtReport.Rows(0)("BarCodeID"))
                         Assert.Equal("T.J. Mokoena", dtReport.Rows(0)("Principal"))
                         Assert.Equal("Mr", dtReport.Rows(0)("Tittle"))
                     End Sub)
    End Sub
End Class
