Imports System.IO
Imports Mono.Data.Sqlite

' Educator_staff_Attendance's printing, uploaded leave and its reversal, movement and termination,
' opened as the program does: main menu, "ATTENDANCE / LEAVE / TERMINATION", sign-in district/district123.
Public Class LeavePrintTests
    Private Const LeaveDB As String = "C:\ExportData\EducatorAttendance600100001.mdb"
    Private strReport As String
    Private dtReport As DataTable

    Private Shared Function Ctl(ByVal f As Control, ByVal strName As String) As Object
        Return f.Controls.Find(strName, True)(0)
    End Function

    ' Runs the job on the attendance form after "Update Educators Info" (which unlocks its buttons).
    Private Sub OnAttendance(ByVal job As Action(Of Form))
        Dim exJob As Exception = Nothing
        Harness.NewWorkFolder()
        Dim frmMenu As New SAMSCheckToolTORBETIX.MainMenu
        frmMenu.Show()
        Harness.Answers.Enqueue(Sub(f)
                                    Ctl(f, "txtUserName").Text = "district"
                                    Ctl(f, "txtPassword").Text = "district123"
                                    Ctl(f, "btnOk").PerformClick()
                                End Sub)
        Harness.Answers.Enqueue(Sub(f)
                                    Try
                                        Ctl(f, "btnUpdateEducatorInfo").PerformClick()
                                        job(f)
                                    Catch ex As Exception
                                        exJob = ex
                                    End Try
                                    f.Close()
                                End Sub)
        Ctl(frmMenu, "btnBurnCD").PerformClick()
        frmMenu.Close()
        If exJob IsNot Nothing Then Throw New Exception(exJob.ToString)
    End Sub

    ' The next PrintReport: its file name and the rows the viewer shows.
    Private Sub ExpectReport()
        strReport = Nothing
        dtReport = Nothing
        Harness.Answers.Enqueue(Sub(f)
                                    strReport = Ctl(f, "lblReport").Text
                                    dtReport = CType(CType(Ctl(f, "dgvTable0"), DataGridView).DataSource, DataTable)
                                    f.Close()
                                End Sub)
    End Sub

    ' Shows the date's leave on a tab (leave radio), ticks every row, saves it and ticks again for printing.
    Private Shared Sub SaveLeave(ByVal f As Form, ByVal strTab As String, ByVal datDate As Date)
        Dim strSuffix As String = If(strTab = "Staff", "_Staff", "")
        CType(Ctl(f, "TbEducator"), TabControl).SelectedIndex = If(strTab = "Staff", 1, 0)
        CType(Ctl(f, "dtpTransDate"), DateTimePicker).Value = datDate
        CType(Ctl(f, "RdbLeave" & strSuffix), RadioButton).Checked = True
        CType(Ctl(f, "chkSelectAll" & strSuffix), CheckBox).Checked = True
        Ctl(f, "btnSave" & If(strTab = "Staff", "Staff", "")).PerformClick()
        CType(Ctl(f, "chkSelectAll" & strSuffix), CheckBox).Checked = False
        CType(Ctl(f, "chkSelectAll" & strSuffix), CheckBox).Checked = True
    End Sub

    Private Shared Function StoreCount(ByVal strSQL As String, ByVal ParamArray objValues() As Object) As Long
        ' The running web-service stand-in's store: <site>/App_Data/alts.db, the site being the host's last argument.
        Dim strSite As String = (From d In Directory.GetDirectories("/proc") Let c = If(File.Exists(d & "/cmdline"), File.ReadAllText(d & "/cmdline"), "")
                                 Where c.Contains("ALTSHost.exe") Select c.TrimEnd(ChrW(0)).Split(ChrW(0)).Last()).First()
        Using con As New SqliteConnection("Data Source=" & Path.Combine(strSite, "App_Data/alts.db"))
            con.Open()
            Dim cmd As New SqliteCommand(strSQL, con)
            For i As Integer = 0 To objValues.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, objValues(i))
            Next
            Return CLng(cmd.ExecuteScalar())
        End Using
    End Function

    <Fact> Public Sub PrintLeaveFormOnBothTabs()
        OnAttendance(Sub(f)
                         SaveLeave(f, "Educators", #11/18/2026#)
                         ExpectReport()
                         Ctl(f, "btnPrint").PerformClick()
                         Assert.EndsWith("PrintLeave.rpt", strReport)
                         Assert.Equal(1, dtReport.Rows.Count)
                         Assert.Equal("23450912", dtReport.Rows(0)("PersalNumber"))
                         Assert.Equal("2", dtReport.Rows(0)("SLDays"))
                         Assert.Equal("*11*", dtReport.Rows(0)("BarCode"))

                         SaveLeave(f, "Staff", #11/18/2026#)
                         ExpectReport()
                         Ctl(f, "btnPrintStaff").PerformClick()
                         Assert.Equal("24418820", dtReport.Rows(0)("PersalNumber"))
                         Assert.Equal("3", dtReport.Rows(0)("ALDays"))
                     End Sub)
    End Sub
End Class
