Imports SAMSCheckToolTORBETIX

' The main menu's jobs (M1-M4) and the sign-in dialogs it opens (S1-S3).
Public Class MainMenuTests
    Private libr As New Library

    ''' <summary>
    ''' Searches the whole control tree by name and casts the first match. No match throws on the
    ''' index, so a renamed control fails the test here.
    ''' </summary>
    Private Function Find(Of T As Control)(ByVal frm As Form, ByVal strName As String) As T
        Return CType(frm.Controls.Find(strName, True)(0), T)
    End Function

    ''' <summary>
    ''' A fresh working folder comes before Show, so the menu's Load makes its copies from that
    ''' folder's files.
    ''' </summary>
    Private Function ShowMainMenu() As MainMenu
        Harness.NewWorkFolder()
        Dim frm As New MainMenu
        frm.Show()
        Return frm
    End Function

    <Fact> Public Sub StartCopiesLeaveDatabaseAndStaff()
        Harness.NewWorkFolder()
        ' The program as the user starts it: its window shows the main menu, and Load has done its copies.
        Dim prcProgram As Process = Process.Start(New ProcessStartInfo("mono", """" & GetType(MainMenu).Assembly.Location & """") With {.UseShellExecute = False})
        ' Polls the X window tree every half second, at most 60 times (about 30 seconds), until
        ' the menu's title appears; the last listing is kept for the assertion.
        Dim strWindows As String = ""
        For intTry As Integer = 1 To 60
            Threading.Thread.Sleep(500)
            Dim prcList As Process = Process.Start(New ProcessStartInfo("xwininfo", "-root -tree") With {.UseShellExecute = False, .RedirectStandardOutput = True})
            strWindows = prcList.StandardOutput.ReadToEnd()
            If strWindows.Contains("Main Menu : Version 18.0.0") Then Exit For
        Next
        ' The process is killed whether or not the title appeared, so a slow start fails the
        ' assertion below rather than leaving the program running.
        prcProgram.Kill()
        Assert.Contains("SAMS Reality Check::.. Main Menu : Version 18.0.0", strWindows)

        ' Showing the menu inside the test process runs the same Load, so MyVar and the leave
        ' database can be checked directly; no message box may appear.
        Dim frm As New MainMenu
        frm.Show()
        frm.Close()
        Assert.Equal("Tlhabologo Combined School", frm.lblSchoolName.Text)
        Assert.Empty(Harness.Messages)
        Assert.Equal("C:\ExportData\EducatorAttendance600100001.mdb", MyVar.strLeaveDB)
        Assert.True(IO.File.Exists(MyVar.strLeaveDB))
        Assert.Equal(8, libr.GetResult(MyVar.strLeaveDB, "SELECT PersalNo FROM tbl_Educators").Tables(0).Rows.Count)
        ' The leave credits come down for the 5 educators and 3 staff, six leave types each.
        Assert.Equal(48, libr.GetResult(MyVar.strLeaveDB, "SELECT tbl_LeaveCredits.Persal FROM tbl_LeaveCredits INNER JOIN tbl_Educators ON tbl_LeaveCredits.Persal = tbl_Educators.PersalNo").Tables(0).Rows.Count)

        ' Another start updates the educators it knows and inserts none twice.
        libr.Updater(MyVar.strDBPath, "UPDATE Educators SET FName = 'Thabang' WHERE PersalNumber = '21843567'")
        ' After the first name is changed in the school database, the next Load must carry it into
        ' tbl_Educators while the count stays at 8 and three rows remain typed Admin.
        Dim frmAgain As New MainMenu
        frmAgain.Show()
        frmAgain.Close()
        Dim dtEducators As DataTable = libr.GetResult(MyVar.strLeaveDB, "SELECT PersalNo, FName, EmpType FROM tbl_Educators").Tables(0)
        Assert.Equal(8, dtEducators.Rows.Count)
        Assert.Equal("Thabang", dtEducators.Select("PersalNo = '21843567'")(0)("FName"))
        Assert.Equal(3, dtEducators.Select("EmpType = 'Admin'").Length)
    End Sub

    <Fact> Public Sub UnfixRawMarksAndSBAWeightOf2022()
        ' The job must leave the fixed score and SBA weight of the 2022 criteria summing to 0.0,
        ' yet keep 2026 rows with a positive fixed score.
        Dim frm As MainMenu = ShowMainMenu()
        Find(Of Button)(frm, "btnFixSubjectCode").PerformClick()
        frm.Close()
        Assert.Equal("Completed Successful!", Harness.LastMessage())
        Dim dtCriteria As DataTable = libr.GetResult(MyVar.strDBPath, "SELECT DataYear, FixedCriterionScore, FixedSBAWeight FROM SubjectCriteria").Tables(0)
        Assert.All(dtCriteria.Select("DataYear = '2022'"), Sub(dr) Assert.Equal(0.0, CDbl(dr("FixedCriterionScore")) + CDbl(dr("FixedSBAWeight"))))
        Assert.NotEmpty(dtCriteria.Select("DataYear = '2026' And FixedCriterionScore > 0"))
    End Sub

    <Fact> Public Sub AboutShowsTitleAndVersion()
        Dim frm As MainMenu = ShowMainMenu()
        Dim strAbout As String = ""
        ' The answer is queued before the click so it is waiting when the About dialog opens; it
        ' joins the texts of the dialog's top-level controls and closes it.
        Harness.Answers.Enqueue(Sub(f)
                                    strAbout = String.Join(" ", f.Controls.Cast(Of Control)().Select(Function(c) c.Text))
                                    f.Close()
                                End Sub)
        Find(Of Button)(frm, "btnAbout").PerformClick()
        Assert.Contains("SAMS Reality Check", strAbout)
        Assert.Contains("18.0.0", strAbout)
        frm.Close()
    End Sub

    <Fact> Public Sub BulkCountSignInRefusesWrongPasswordThenOpensDistrictTools()
        Dim frm As MainMenu = ShowMainMenu()
        Dim lstOpened As New List(Of String)
        Dim blnToolsBefore, blnToolsAfter As Boolean
        ' Inside the sign-in dialog, a wrong password leaves the district tools disabled and the
        ' right one enables them. Each tool button then gets its own queued answer, which records
        ' the opened form's type and closes it.
        Harness.Answers.Enqueue(Sub(f)
                                    Find(Of TextBox)(f, "txtUserName").Text = "district"
                                    Find(Of TextBox)(f, "txtPassword").Text = "wrong"
                                    Find(Of Button)(f, "btnOk").PerformClick()
                                    blnToolsBefore = Find(Of Button)(f, "btnBulkCount").Enabled
                                    Find(Of TextBox)(f, "txtPassword").Text = "district123"
                                    Find(Of Button)(f, "btnOk").PerformClick()
                                    blnToolsAfter = Find(Of Button)(f, "btnBulkCount").Enabled
                                    For Each strTool As String In {"btnBulkCount", "btnLTSMIntegrator", "btnGetEducators"}
                                        Harness.Answers.Enqueue(Sub(t)
                                                                    lstOpened.Add(t.GetType().Name)
                                                                    t.Close()
                                                                End Sub)
                                        Find(Of Button)(f, strTool).PerformClick()
                                    Next
                                    f.Close()
                                End Sub)
        ' btnRestoreMarks opens this sign-in. The first recorded message is the refusal, and row
        ' 0, column 4 of the login data must hold Bojanala.
        Find(Of Button)(frm, "btnRestoreMarks").PerformClick()
        frm.Close()
        Assert.Equal("Invalid user name or password!", Harness.Messages(0))
        Assert.False(blnToolsBefore)
        Assert.True(blnToolsAfter)
        Assert.Equal("Bojanala", MyVar.dsLogin.Tables(0).Rows(0)(4))
        Assert.Equal({"DBBulkCount", "LTSMIntegrator", "GetEducators"}, lstOpened)
    End Sub

    <Fact> Public Sub ProvincialPassOpensLeaveManagement()
        Dim frm As MainMenu = ShowMainMenu()
        Dim strOpened As String = ""
        ' The leave form's answer is queued before OK is pressed, because OK opens that form
        ' straight away; strOpened then names the form that opened. btnBurnCD starts this sign-in.
        Harness.Answers.Enqueue(Sub(f)
                                    Find(Of TextBox)(f, "txtUserName").Text = "district"
                                    Find(Of TextBox)(f, "txtPassword").Text = "district123"
                                    Harness.Answers.Enqueue(Sub(t)
                                                                strOpened = t.GetType().Name
                                                                t.Close()
                                                            End Sub)
                                    Find(Of Button)(f, "btnOk").PerformClick()
                                End Sub)
        Find(Of Button)(frm, "btnBurnCD").PerformClick()
        frm.Close()
        Assert.Equal("Educator_staff_Attendance", strOpened)
    End Sub

    <Fact> Public Sub ResetPasswordInGlobalSec()
        Dim frm As MainMenu = ShowMainMenu()
        ' Resets clerk's password with matching new and confirm entries; the value must be stored
        ' as typed in GlobalSec's Password column.
        Harness.Answers.Enqueue(Sub(f)
                                    Find(Of ComboBox)(f, "cboUser").Text = "clerk"
                                    Find(Of TextBox)(f, "txtNewPassword").Text = "Clerk2027"
                                    Find(Of TextBox)(f, "txtConfirm").Text = "Clerk2027"
                                    Find(Of Button)(f, "btnReset").PerformClick()
                                    f.Close()
                                End Sub)
        ' btnLSTM opens the reset dialog, and its confirmation message names the user.
        Find(Of Button)(frm, "btnLSTM").PerformClick()
        frm.Close()
        Assert.Equal("The password of clerk has been reset.", Harness.LastMessage())
        Assert.Equal("Clerk2027", libr.GetResult(MyVar.strDBPath, "SELECT [Password] FROM GlobalSec WHERE UserName = 'clerk'").Tables(0).Rows(0)(0))
    End Sub
End Class
