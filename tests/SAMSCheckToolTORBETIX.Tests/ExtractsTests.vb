Imports System.IO
Imports SAMSCheckToolTORBETIX

' Results analysis (MainMenu "RESULTS ANALYSIS" opens Extracts): jobs X1-X3 on the two sample schools, each
' in its own folder "schools". Expected figures are worked out from school.sql/school2.sql's rows.
Public Class ExtractsTests

    ''' <summary>
    ''' Same lookup as in DataVerifyTests: nested search, first match, and an exception if the name
    ''' or type is wrong.
    ''' </summary>
    Private Function Find(Of T As Control)(ByVal frm As Form, ByVal strName As String) As T
        Return CType(frm.Controls.Find(strName, True)(0), T)
    End Function

    ' Opens Extracts as the main menu's button does (ShowDialog) and runs the job on it; the job ends with its Back.
    Private Sub RunExtracts(ByVal actJob As Action(Of Form))
        Harness.NewWorkFolder()
        ' The relative paths here and in the tests assume the new work folder is the current
        ' directory; each school sits in "schools" for folder browsing.
        Directory.CreateDirectory("schools")
        File.Copy("school1.mdb", "schools/school1.mdb")
        File.Copy("school2.mdb", "schools/school2.mdb")
        Dim frmMenu As New MainMenu
        frmMenu.Show()
        ' Starts as a failure and is cleared only when the answer runs, so the test fails if
        ' Extracts never opens.
        Dim exJob As Exception = New Exception("Extracts did not open")
        Harness.Answers.Enqueue(Sub(f)
                                    Try
                                        exJob = Nothing
                                        actJob(f)
                                    Catch ex As Exception
                                        exJob = ex
                                        ' The form is closed only on failure; a passing job must
                                        ' close it itself with its Back button.
                                        f.Close()
                                    End Try
                                End Sub)
        Find(Of Button)(frmMenu, "btnLTSMConsole").PerformClick()
        frmMenu.Close()
        ' ExceptionDispatchInfo rethrows the original exception with its stack trace, so assertion
        ' failures surface unchanged.
        If exJob IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(exJob).Throw()
    End Sub

    ' Browse on a tab: "Multiple" answers the folder dialog with the folder, else the file dialog with the file.
    Private Sub Browse(ByVal frm As Form, ByVal strButton As String, ByVal strCountType As String, ByVal strType As String, ByVal strPath As String)
        Dim strDialog As String = If(strType = "Multiple", "FolderBrowserDialog1", "OpenFileDialog1")
        ' Reflection reads the form's non-public dialog property; dlg is late bound, so
        ' SelectedPath or FileName is set on whichever dialog type comes back.
        Dim dlg As Object = frm.GetType().GetProperty(strDialog, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(frm)
        ' The path is preset before the dialog opens, and made absolute from the current work
        ' folder.
        If strType = "Multiple" Then dlg.SelectedPath = Path.GetFullPath(strPath) Else dlg.FileName = Path.GetFullPath(strPath)
        ' The dialog's answer only presses its AcceptButton, accepting the preset path.
        Harness.Answers.Enqueue(Sub(f) CType(f.AcceptButton, Button).PerformClick())
        ' The count type is set before the click, because it decides which dialog Browse uses.
        Find(Of ComboBox)(frm, strCountType).Text = strType
        Find(Of Button)(frm, strButton).PerformClick()
    End Sub

    Private Sub Pick(ByVal frm As Form, ByVal strCombo As String, ByVal strItem As String)
        Dim cmb As ComboBox = Find(Of ComboBox)(frm, strCombo)
        ' An item not in the list gives IndexOf -1, which clears the selection instead of
        ' throwing.
        cmb.SelectedIndex = cmb.Items.IndexOf(strItem)
    End Sub

    ' The grid's rows, cells joined by "|" in column order.
    Private Function Rows(ByVal frm As Form, ByVal strGrid As String) As List(Of String)
        ' Cells are ordered by DisplayIndex, so the text follows the columns as shown, not their
        ' creation order.
        Return Find(Of DataGridView)(frm, strGrid).Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) String.Join("|", r.Cells.Cast(Of DataGridViewCell)().OrderBy(Function(c) c.OwningColumn.DisplayIndex).Select(Function(c) Convert.ToString(c.Value)))).ToList()
    End Function

    ' Clicks an export button and returns the lines of the CSV file the Excel stand-in wrote.
    Private Function Export(ByVal frm As Form, ByVal strButton As String) As String()
        ' The files already present are subtracted, so Single picks the one file this click wrote
        ' even after earlier exports.
        Dim lstBefore As String() = Directory.GetFiles(".", "Export*.csv")
        Find(Of Button)(frm, strButton).PerformClick()
        Return File.ReadAllLines(Directory.GetFiles(".", "Export*.csv").Except(lstBefore).Single())
    End Function

    ' X1: Summary of Mathematics, Term 1 2026 over both schools; filters narrow it; exports; Back.
    <Fact> Public Sub SubjectSummaryOfFolderFiltersAndExports()
        RunExtracts(Sub(frm)
                        Browse(frm, "btnBrowse", "cmbCountType", "Multiple", "schools")
                        Pick(frm, "cmbSubjects", "Mathematics")
                        Pick(frm, "cmbTerms", "Term 1")
                        Pick(frm, "cmbYears", "2026")
                        Find(Of Button)(frm, "btnSummary").PerformClick()
                        Assert.Equal("2 School(s)", Find(Of TextBox)(frm, "txtSchoolNumber").Text)
                        ' Grade, learners, average, levels 1-7, levels 4-7: symbols 4,4,4,5,5 + 3,3,4,4,4 (grade 1),
                        ' 6,6,7,7,4 + 5,6,6,6,4 (grade 4), 5,6,6,3,3 + 4,5,5,2,3 (grade 10).
                        Assert.Equal({"1|10|55|0|0|2|6|2|0|0|8", "10|10|56.8|0|1|3|1|3|2|0|6", "4|10|72.4|0|0|0|2|1|5|2|10"}, Rows(frm, "dgvSummary"))
                        Dim lstExport As String() = Export(frm, "btnExport")
                        ' The export is the header plus the grid's rows with commas.
                        Assert.Equal(Rows(frm, "dgvSummary").Select(Function(r) r.Replace("|", ",")), lstExport.Skip(1))

                        Pick(frm, "cmbDistrict", "Ngaka Modiri Molema")
                        ' A district with no sample school empties the count.
                        Assert.Equal("0 School(s)", Find(Of TextBox)(frm, "txtSchoolNumber").Text)
                        Pick(frm, "cmbDistrict", "Bojanala")
                        Assert.Equal("2 School(s)", Find(Of TextBox)(frm, "txtSchoolNumber").Text)
                        Pick(frm, "cmbAPO", "Rustenburg")
                        ' Choosing an APO fills cmbCircuit with its circuits.
                        Assert.Equal({"Rustenburg 1", "Rustenburg 2"}, Find(Of ComboBox)(frm, "cmbCircuit").Items.Cast(Of String)().OrderBy(Function(s) s))
                        Pick(frm, "cmbCircuit", "Rustenburg 1")
                        Assert.Equal("1 School(s)", Find(Of TextBox)(frm, "txtSchoolNumber").Text)
                        ' Rustenburg 1 is school 600100001; its grade 4 symbols 6,6,7,7,4 give
                        ' level 4 = 1, level 6 = 2, level 7 = 2, and 5 at level 4 or above.
                        Assert.Contains("4|5|76|0|0|0|1|0|2|2|5", Rows(frm, "dgvSummary"))

                        lstExport = Export(frm, "btnExportAll")
                        ' Comma-only lines are ignored when counting the export's lines.
                        Assert.Equal(7, lstExport.Count(Function(l) l.Trim(","c) <> ""))
                        Assert.Contains(lstExport, Function(l) l.StartsWith("600100002,Reagile Combined School,Rustenburg,Rustenburg 2,Mathematics,4,344,"))
                        Find(Of Button)(frm, "btnBack").PerformClick()
                        Assert.False(frm.Visible)
                    End Sub)
        Assert.Empty(Harness.Messages)
    End Sub

    ' X1: one database chosen by file; "Summary" wants a subject, "Summary (All Subjects)" takes them all.
    <Fact> Public Sub AllSubjectsSummaryOfOneDatabase()
        RunExtracts(Sub(frm)
                        ' Before any browse, Summary refuses with a message.
                        Find(Of Button)(frm, "btnSummary").PerformClick()
                        Assert.Equal("Select Filters!", Harness.LastMessage())
                        Browse(frm, "btnBrowse", "cmbCountType", "Single", "schools/school1.mdb")
                        Pick(frm, "cmbTerms", "Term 1")
                        Pick(frm, "cmbYears", "2026")
                        ' Cleared so that LastMessage below comes from this click alone: with no
                        ' subject, Summary still refuses.
                        Harness.Messages.Clear()
                        Find(Of Button)(frm, "btnSummary").PerformClick()
                        Assert.Equal("Select Filters!", Harness.LastMessage())
                        Find(Of Button)(frm, "btnSummary_All").PerformClick()
                        ' School 1, term 1: 4 subjects x 5 learners in grade 1 (marks 1240, 19 at level 4+), 6 in grade 4, 7 in grade 10.
                        Dim lstRows As List(Of String) = Rows(frm, "dgvSummary")
                        ' Twenty entries in grade 1 = 4 subjects × 5 learners, and the average is
                        ' 1240 / 20 = 62; grade 4 has 6 × 5 = 30 and grade 10 has 7 × 5 = 35.
                        Assert.Equal({"1|20|62", "10|35|65", "4|30|62.5"}, lstRows.Select(Function(r) String.Join("|", r.Split("|"c).Take(3))))
                        ' Field 10 is the count at level 4 or above.
                        Assert.Equal({"19", "26", "23"}, lstRows.Select(Function(r) r.Split("|"c)(10)))
                        Find(Of Button)(frm, "btnBack").PerformClick()
                    End Sub)
    End Sub

    ' X2: grade -> subjects -> tasks, Task Analysis of Mathematics grade 10, Term 2, Task 3 over both schools.
    <Fact> Public Sub TaskAnalysisOfFolderFiltersAndExports()
        RunExtracts(Sub(frm)
                        ' The TabControl keeps its name as it stands; tab 1 is the task analysis.
                        Find(Of TabControl)(frm, "txtSchoolNumber_L").SelectedIndex = 1
                        Find(Of Button)(frm, "BtnTaskAnalysis").PerformClick()
                        Assert.Equal("Select Filters!", Harness.LastMessage())
                        Browse(frm, "btnBrowse_T", "cmbCountType_T", "Multiple", "schools")
                        Pick(frm, "CmbGrade_T", "10")
                        ' Grade 10 lists seven subjects, matching the 35 entries in the previous
                        ' test.
                        Assert.Equal(7, Find(Of ComboBox)(frm, "CmbSubject_T").Items.Count)
                        Pick(frm, "CmbSubject_T", "Mathematics")
                        Pick(frm, "CmbTerm_T", "Term 2")
                        ' Term 2 offers only Task 3 and Task 4.
                        Assert.Equal({"Task 3", "Task 4"}, Find(Of ComboBox)(frm, "CmbTask").Items.Cast(Of String)())
                        Pick(frm, "CmbTask", "Task 3")
                        Pick(frm, "CmbYear_T", "2026")
                        Harness.Messages.Clear()
                        Find(Of Button)(frm, "BtnTaskAnalysis").PerformClick()
                        Assert.Empty(Harness.Messages)
                        Assert.Equal("2 School(s)", Find(Of TextBox)(frm, "txtSchoolNumber_T").Text)
                        ' Marks /50: 32,34,36,38,40 (64-80%: levels 5,5,6,6,7) and 28,30,32,34,36 (56-72%: 4,5,5,5,6).
                        Assert.Equal({"Task 3|0|0|0|1|5|3|1|10|68|680|10|0"}, Rows(frm, "DgvSummaryTask"))
                        Assert.Equal("Task 3,0,0,0,1,5,3,1,10,68,680,10,0", Export(frm, "Button7")(1))

                        Pick(frm, "cmbDistrict_T", "Bojanala")
                        Assert.Equal("2 School(s)", Find(Of TextBox)(frm, "txtSchoolNumber_T").Text)
                        Pick(frm, "cmbAPO_T", "Rustenburg")
                        Pick(frm, "cmbCircuit_T", "Rustenburg 2")
                        Assert.Equal("1 School(s)", Find(Of TextBox)(frm, "txtSchoolNumber_T").Text)
                        ' Only school2 is left: levels 4,5,5,5,6 and an average of 320 / 5 = 64.
                        Assert.Equal({"Task 3|0|0|0|1|3|1|0|5|64|320|5|0"}, Rows(frm, "DgvSummaryTask"))

                        Dim lstExport As String() = Export(frm, "BtnExportAll_T")
                        ' The per-school rows carry each school's own total, 360 and 320.
                        Assert.Contains("600100001,Tlhabologo Combined School,Rustenburg,Rustenburg 1,Mathematics,10,Task 3,0,0,0,0,2,2,1,360,5,0,2", lstExport)
                        Assert.Contains("600100002,Reagile Combined School,Rustenburg,Rustenburg 2,Mathematics,10,Task 3,0,0,0,1,3,1,0,320,5,0,2", lstExport)
                        ' Button6 is this tab's Back.
                        Find(Of Button)(frm, "Button6").PerformClick()
                        Assert.False(frm.Visible)
                    End Sub)
    End Sub

    ' A second Browse clears the filters, so the same grade and subject, or the same district, can be chosen again
    ' (a folder, then one file: Mono shows the same dialog form again only after a timer tick has seen it closed).
    <Fact> Public Sub SameFiltersChosenAgainAfterASecondBrowse()
        RunExtracts(Sub(frm)
                        Find(Of TabControl)(frm, "txtSchoolNumber_L").SelectedIndex = 1
                        Pick(frm, "CmbTerm_T", "Term 2")
                        For Each strType As String In {"Multiple", "Single"}
                            ' Both passes repeat every filter after browsing, which works only if
                            ' the second Browse reset them.
                            Browse(frm, "btnBrowse_T", "cmbCountType_T", strType, If(strType = "Multiple", "schools", "schools/school1.mdb"))
                            Pick(frm, "CmbGrade_T", "4")
                            Pick(frm, "CmbSubject_T", "Mathematics")
                            Pick(frm, "CmbTask", "Task 3")
                            Pick(frm, "CmbYear_T", "2026")
                            Find(Of Button)(frm, "BtnTaskAnalysis").PerformClick()
                            ' The folder counts two schools and the single file counts one.
                            Assert.Equal(If(strType = "Multiple", "2 School(s)", "1 School(s)"), Find(Of TextBox)(frm, "txtSchoolNumber_T").Text)
                        Next
                        Find(Of TabControl)(frm, "txtSchoolNumber_L").SelectedIndex = 0
                        Pick(frm, "cmbSubjects", "Mathematics")
                        Pick(frm, "cmbTerms", "Term 1")
                        Pick(frm, "cmbYears", "2026")
                        For Each strType As String In {"Multiple", "Single"}
                            Browse(frm, "btnBrowse", "cmbCountType", strType, If(strType = "Multiple", "schools", "schools/school1.mdb"))
                            Find(Of Button)(frm, "btnSummary").PerformClick()
                            Pick(frm, "cmbDistrict", "Ngaka Modiri Molema")
                            Assert.Equal("0 School(s)", Find(Of TextBox)(frm, "txtSchoolNumber").Text)
                        Next
                        Find(Of Button)(frm, "btnBack").PerformClick()
                    End Sub)
        Assert.Empty(Harness.Messages)
    End Sub

    ' X3: learner attendance of Term 4 over both schools (learners 6 and 12 absent on 18 November of the current year in each), district filter.
    <Fact> Public Sub LearnerAttendanceOfFolderFilterAndExports()
        RunExtracts(Sub(frm)
                        ' Tab 2 is attendance; ComboBox3 is its count type.
                        Find(Of TabControl)(frm, "txtSchoolNumber_L").SelectedIndex = 2
                        Browse(frm, "btnBrowse_L", "ComboBox3", "Multiple", "schools")
                        Find(Of Button)(frm, "BtnGetLearnerAtt").PerformClick()
                        ' Without a term the attendance request is refused.
                        Assert.Equal("Select Filters!", Harness.LastMessage())
                        Pick(frm, "CmbTerm_L", "Term 4")
                        Harness.Messages.Clear()
                        Find(Of Button)(frm, "BtnGetLearnerAtt").PerformClick()
                        Assert.Empty(Harness.Messages)
                        Assert.Equal("2 School(s)", Find(Of TextBox)(frm, "txtSchoolNumber_LL").Text)
                        ' Each grade has 10 learners over two schools; grades 10 and 4 each have 2
                        ' absent for 2 days in total, and grade 1 has none.
                        Assert.Equal({"1|10|0|0", "10|10|2|2", "4|10|2|2"}, Rows(frm, "DgvSummaryAttendance"))
                        Assert.Equal({"600100001|Tlhabologo Combined School|2|2", "600100002|Reagile Combined School|2|2"}, Rows(frm, "DgvSummaryABSENTEES"))
                        Assert.Equal({"Grade,Learners,Learners Absent,Days Absent", "1,10,0,0", "10,10,2,2", "4,10,2,2"}, Export(frm, "BtntoExcell"))

                        Pick(frm, "cmbDistrict_L", "Ngaka Modiri Molema")
                        Assert.Empty(Rows(frm, "DgvSummaryAttendance"))
                        ' An empty district leaves both the grid and the count at zero.
                        Assert.Equal("0 School(s)", Find(Of TextBox)(frm, "txtSchoolNumber_LL").Text)
                        Pick(frm, "cmbDistrict_L", "Bojanala")
                        Assert.Equal("2 School(s)", Find(Of TextBox)(frm, "txtSchoolNumber_LL").Text)
                        ' The APO list is refilled for the chosen district.
                        Assert.Contains("Rustenburg", Find(Of ComboBox)(frm, "cmbAPO_L").Items.Cast(Of String)())

                        Dim lstExport As String() = Export(frm, "BtnExportAll_L")
                        Assert.Equal(7, lstExport.Count(Function(l) l.Trim(","c) <> ""))
                        Assert.Contains("600100002,Reagile Combined School,Rustenburg,Rustenburg 2,10,5,1,1,4", lstExport)
                        ' Button2 is the attendance tab's Back.
                        Find(Of Button)(frm, "Button2").PerformClick()
                        Assert.False(frm.Visible)
                    End Sub)
    End Sub

    ' One database chosen by file on tabs 2 and 3: a learner without the task's mark is absent and left out of the
    ' average; Term 1's absentees are those of the first quarter (learner 2 of grade 1, on 10 March of the current year).
    <Fact> Public Sub OneDatabaseAbsentWithoutMarkAndTermQuarter()
        RunExtracts(Sub(frm)
                        Dim libr As New Library
                        ' Learner 15's marks for the criteria the subquery selects are deleted, so
                        ' that learner becomes the one absent in the row below.
                        libr.Updater("schools/school1.mdb", "DELETE FROM LearnerCass WHERE LearnerId = 15 AND CriterionId IN (SELECT CriterionId FROM SubjectCriteria WHERE OffCriterionID = 100303 AND DataYear = '2026')")
                        Find(Of TabControl)(frm, "txtSchoolNumber_L").SelectedIndex = 1
                        Browse(frm, "btnBrowse_T", "cmbCountType_T", "Single", "schools/school1.mdb")
                        Pick(frm, "CmbGrade_T", "10")
                        Pick(frm, "CmbSubject_T", "Mathematics")
                        Pick(frm, "CmbTerm_T", "Term 2")
                        Pick(frm, "CmbTask", "Task 3")
                        Pick(frm, "CmbYear_T", "2026")
                        Find(Of Button)(frm, "BtnTaskAnalysis").PerformClick()
                        ' Without the 80%: (64+68+72+76) / 4 = 70 and levels 5,5,6,6, with 4
                        ' marked and 1 absent.
                        Assert.Equal({"Task 3|0|0|0|0|2|2|0|4|70|280|4|1"}, Rows(frm, "DgvSummaryTask"))

                        ' The file chosen on tab 2 is tab 3's source too.
                        Find(Of TabControl)(frm, "txtSchoolNumber_L").SelectedIndex = 2
                        ' Nothing is browsed here: the tab reuses the file picked on tab 2.
                        Pick(frm, "CmbTerm_L", "Term 1")
                        Find(Of Button)(frm, "BtnGetLearnerAtt").PerformClick()
                        Assert.Equal("1 School(s)", Find(Of TextBox)(frm, "txtSchoolNumber_LL").Text)
                        ' One school gives 5 learners per grade, and only grade 1 has 1 absentee
                        ' for 1 day in Term 1.
                        Assert.Equal({"1|5|1|1", "10|5|0|0", "4|5|0|0"}, Rows(frm, "DgvSummaryAttendance"))
                        Find(Of Button)(frm, "Button2").PerformClick()
                    End Sub)
        Assert.Empty(Harness.Messages)
    End Sub
End Class
