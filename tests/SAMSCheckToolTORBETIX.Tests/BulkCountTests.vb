Imports System.IO
Imports SAMSCheckToolTORBETIX

' The district tools opened from the main menu's "BULK DATABASE COUNT" after signing in: DBBulkCount (with
' Duplicates and PrintCertificate) and GetEducators, over a folder of four sample schools.
Public Class BulkCountTests
    ''' <summary>
    ''' The tool form taken by RunTool's second answer; PickFolder sets the folder on its dialog, so
    ''' it must be assigned before the tool opens its folder browser.
    ''' </summary>
    Private frmTool As Form
    ''' <summary>
    ''' True when clicking btnBack hid the tool form; set in RunTool and checked by the view-max
    ''' tests.
    ''' </summary>
    Private blnBackClosed As Boolean

    ' school1, school2 (one learner ID shared with school1), school3 (school1 as EMIS 600100004 with its own
    ' IDs and five 2022 term 2 promotions), school4 (school1 as EMIS 600100005 with its own IDs except
    ' educator 1's, a learner without class, one not LURITS-approved, one not assigned, one with a single
    ' subject) and a text file.
    Private Function MakeSchools() As String
        Dim strFolder As String = Path.Combine(Harness.WorkFolder, "schools")
        Directory.CreateDirectory(strFolder)
        ' Each entry is source:target; an entry without a colon copies the file to its own name,
        ' since Split then gives the one part for both ends.
        For Each strName As String In {"school1", "school2", "school1:school3", "school1:school4"}
            File.Copy(strName.Split(":"c)(0) & ".mdb", Path.Combine(strFolder, strName.Split(":"c).Last & ".mdb"))
        Next
        ' A file that is not a database, so the tools meet one in the folder.
        File.WriteAllText(Path.Combine(strFolder, "notes.txt"), "not a database")
        ' Edits go straight through SQLite on the copies. Replacing the first character of each ID
        ' with 4 (a leading 1 becomes 4) keeps school3's IDs apart from school1's; grade 4
        ' learners get decisions under report 2.
        RunSql(Path.Combine(strFolder, "school3.mdb"), "UPDATE General_Info SET EmisCode = '600100004', SchoolName = 'Mogwase Secondary School', Region = 'Moses Kotane', Circuit = 'Mogwase';" &
               "UPDATE Learner_Info SET IDNo = '4' || substr(IDNo, 2); UPDATE Educators SET IDNumber = '4' || substr(IDNumber, 2);" &
               "INSERT INTO LearnerPromotion (LearnerId, ReportId, PromotionDecision) SELECT ID, 2, 'Promoted' FROM Learner_Info WHERE Grade = 4")
        ' WHERE EdID > 1 leaves educator 1's ID unchanged, so it is the shared educator ID the
        ' duplicate check must find alongside school1's.
        RunSql(Path.Combine(strFolder, "school4.mdb"), "UPDATE General_Info SET EmisCode = '600100005', SchoolName = 'Lotlamoreng Primary School', District = 'Ngaka Modiri Molema', Region = 'Mahikeng', Circuit = 'Mahikeng 1';" &
               "UPDATE Learner_Info SET IDNo = '5' || substr(IDNo, 2); UPDATE Educators SET IDNumber = '5' || substr(IDNumber, 2) WHERE EdID > 1;" &
               "UPDATE Learner_Info SET Class = 0 WHERE ID = 2; UPDATE Learner_Info SET TSStatusFlag = 1 WHERE ID = 3; UPDATE Learner_Info SET AssignClass = 0 WHERE ID = 5;" &
               "DELETE FROM LearnerSubjects WHERE LearnerId = 4 AND SubjectId > 1")
        Return strFolder
    End Function

    Private Sub RunSql(ByVal strFile As String, ByVal strSQL As String)
        ' The whole semicolon-separated batch goes in as one command text, which the callers above
        ' rely on.
        Using con As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & strFile), cmd As New Mono.Data.Sqlite.SqliteCommand(strSQL, con)
            con.Open()
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ' Signs in from the main menu (district/district123), opens the tool with the Login button strButton,
    ' runs actTool on it and goes back; the dialogs opened meanwhile take actLater in turn.
    Private Sub RunTool(ByVal strButton As String, ByVal actTool As Action(Of Form), ByVal ParamArray actLater() As Action(Of Form))
        ' Dialogs take the queued answers in the order they open. First comes the sign-in, which
        ' finds the tool button by name anywhere under the form (Find with True searches nested
        ' controls), clicks it and then cancels the sign-in.
        Harness.Answers.Enqueue(Sub(f)
            Dim frmLogin As Login = CType(f, Login)
            frmLogin.txtUserName.Text = "district"
            frmLogin.txtPassword.Text = "district123"
            frmLogin.btnOk.PerformClick()
            CType(frmLogin.Controls.Find(strButton, True)(0), Button).PerformClick()
            frmLogin.btnCancel.PerformClick()
        End Sub)
        ' Second answer: the tool form itself. After btnBack, a form still visible is closed by
        ' setting DialogResult, which ends a modal ShowDialog so the run cannot hang.
        Harness.Answers.Enqueue(Sub(f)
            frmTool = f
            actTool(f)
            CType(f.Controls.Find("btnBack", True)(0), Button).PerformClick()
            blnBackClosed = Not f.Visible
            If f.Visible Then f.DialogResult = DialogResult.Abort
        End Sub)
        ' Dialogs opened from inside actTool, such as the folder browser and Duplicates, take
        ' these answers in turn.
        For Each act As Action(Of Form) In actLater
            Harness.Answers.Enqueue(act)
        Next
        ' The first queued answer casts its form to Login, so this button must bring up the
        ' sign-in dialog.
        Dim frmMain As New MainMenu
        frmMain.Show()
        frmMain.btnRestoreMarks.PerformClick()
        frmMain.Close()
    End Sub

    ' Answers the tool's folder dialog with strFolder.
    Private Function PickFolder(ByVal strFolder As String) As Action(Of Form)
        Return Sub(f)
                   ' The path goes on the tool's own FolderBrowserDialog1, for whichever of the
                   ' two tool types frmTool holds, and OK then closes the answered dialog so the
                   ' tool reads that path.
                   If TypeOf frmTool Is DBBulkCount Then CType(frmTool, DBBulkCount).FolderBrowserDialog1.SelectedPath = strFolder Else CType(frmTool, GetEducators).FolderBrowserDialog1.SelectedPath = strFolder
                   f.DialogResult = DialogResult.OK
               End Sub
    End Function

    ' The grid's rows as shown, cells joined with "|".
    Private Function Rows(ByVal dgv As Control) As List(Of String)
        ' Convert.ToString gives an empty string for Nothing and DBNull, which is why blank cells
        ' show as adjacent bars in the expected rows.
        Return CType(dgv, DataGridView).Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) String.Join("|", r.Cells.Cast(Of DataGridViewCell).Select(Function(c) Convert.ToString(c.Value)))).ToList()
    End Function

    Private Function Exported() As String
        ' The newest Export*.csv by write time, so repeated exports in one work folder read the
        ' last; with none, Last throws.
        Return File.ReadAllText(Directory.GetFiles(Harness.WorkFolder, "Export*.csv").OrderBy(Function(s) File.GetLastWriteTime(s)).Last())
    End Function

    <Fact> Public Sub BrowseAndCountWithCertificate()
        Harness.NewWorkFolder()
        Dim strFolder As String = MakeSchools()
        Dim lstFiles, lstCert, lstDup As List(Of String)
        ' Starts True so the final assert fails if the tool action never ran.
        Dim blnCertificates As Boolean = True
        RunTool("btnBulkCount", Sub(f)
            Dim frm As DBBulkCount = CType(f, DBBulkCount)
            frm.btnBrowseSource.PerformClick()
            lstFiles = frm.Lstdatabase.Items.Cast(Of String).Select(Function(s) Path.GetFileName(s)).OrderBy(Function(s) s).ToList()
            frm.BtnCountValidate.PerformClick()
            lstCert = Rows(frm.dgvCertificate)
            blnCertificates = frm.btnCircuitCert.Enabled Or frm.btnDistrictCert.Enabled Or frm.btnProvCert.Enabled
        End Sub, PickFolder(strFolder), Sub(f)
            lstDup = Rows(CType(f, Duplicates).dgvDuplicates)
            CType(f, Duplicates).btnExport.PerformClick()
            CType(f, Duplicates).OK_Button.PerformClick()
        End Sub)
        ' notes.txt is absent: the bulk count lists only the four databases, whereas GetEducators
        ' below lists five entries.
        Assert.Equal({"school1.mdb", "school2.mdb", "school3.mdb", "school4.mdb"}, lstFiles)
        Assert.Equal(4, lstCert.Count)
        Assert.Contains("600100004|Mogwase Secondary School|Bojanala|Moses Kotane|Mogwase|15|0|0|0|0|Pass||", lstCert)
        ' school4's edited learners give the non-zero counts and the Fail; school3's copy, with
        ' its own IDs and promotions, passes.
        Assert.Contains("600100005|Lotlamoreng Primary School|Ngaka Modiri Molema|Mahikeng|Mahikeng 1|15|0|1|1|0|Fail||", lstCert)
        ' The shared learner and educator IDs under both schools (and school2's own repeated ID), exported; the certificates are then disabled.
        Assert.Equal({"1001305357086", "1001305357086", "1009195168083", "1009195168083", "7205145007082", "7205145007082"}, lstDup.Select(Function(s) s.Split("|"c)(0)))
        ' The exported row is school2's copy of the shared learner, with its fields
        ' comma-separated in the grid's column order.
        Assert.Contains("1009195168083,Mothibi,Lebogang,600100002,Reagile Combined School,Bojanala,Rustenburg 2,Rustenburg,Learner,10", Exported())
        Assert.False(blnCertificates)
    End Sub

    <Fact> Public Sub CountWithoutCertificateAndExport()
        Harness.NewWorkFolder()
        Dim strFolder As String = MakeSchools()
        Dim lstCount As List(Of String)
        RunSql(Path.Combine(strFolder, "school3.mdb"), "DELETE FROM ReportCycles WHERE DataYear = '" & Now.Year & "' AND Term > 2")
        RunTool("btnBulkCount", Sub(f)
            Dim frm As DBBulkCount = CType(f, DBBulkCount)
            frm.btnBrowseSource.PerformClick()
            frm.chkCertificate.Checked = False
            frm.BtnCountValidate.PerformClick()
            frm.BtnCountValidate.PerformClick()
            lstCount = Rows(frm.dgvCount)
            frm.btnExport.PerformClick()
        End Sub, PickFolder(strFolder))
        ' Counting again replaces the rows of CountedDB; this year's promotions per term come last,
        ' and school3 has only two report cycles this year.
        Assert.Equal(4, lstCount.Count)
        ' Seventeen cells: the two trailing empty cells are school3's missing terms, against
        ' school4's 15|15 in the same places.
        Assert.Contains("Moses Kotane|Bojanala|Mogwase|600100004|Mogwase Secondary School|0825550101|info@tlhabologo.example.org|15|0|0|0|20.2.0|0|15|15||", lstCount)
        Assert.Contains("Mahikeng|Ngaka Modiri Molema|Mahikeng 1|600100005|Lotlamoreng Primary School|0825550101|info@tlhabologo.example.org|15|1|1|1|20.2.0|1|15|15|15|15", lstCount)
        ' The CSV keeps the grid's columns and writes empty cells as empty fields.
        Assert.Contains("Moses Kotane,Bojanala,Mogwase,600100004,Mogwase Secondary School,0825550101,info@tlhabologo.example.org,15,0,0,0,20.2.0,0,15,15,,", Exported())
    End Sub

    <Fact> Public Sub CircuitDistrictAndProvincialCertificates()
        Harness.NewWorkFolder()
        Dim strFolder As String = MakeSchools()
        ' Only school1 and school3 remain, with no shared IDs, so no Duplicates dialog is among
        ' the answers and only certificates take them.
        File.Delete(Path.Combine(strFolder, "school2.mdb"))
        File.Delete(Path.Combine(strFolder, "school4.mdb"))
        Dim lstShown As New List(Of String)
        Dim lstAreas As New List(Of String)
        ' Each of the six certificates shown records its area offices from MyVar.dtDDD, the report
        ' path label and both grids' rows, then closes with Done.
        Dim actShow As Action(Of Form) = Sub(f)
            lstAreas.Add(String.Join(";", MyVar.dtDDD.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("AreaOffice"))).OrderBy(Function(s) s)))
            lstShown.Add(f.Controls.Find("lblReport", True)(0).Text)
            lstShown.Add(String.Join(";", Rows(f.Controls.Find("dgvTable0", True)(0))))
            lstShown.Add(String.Join(";", Rows(f.Controls.Find("dgvTable1", True)(0))))
            CType(f, PrintCertificate).btnDone.PerformClick()
        End Sub
        RunTool("btnBulkCount", Sub(f)
            Dim frm As DBBulkCount = CType(f, DBBulkCount)
            frm.btnBrowseSource.PerformClick()
            frm.BtnCountValidate.PerformClick()
            frm.btnCircuitCert.PerformClick()
            frm.btnDistrictCert.PerformClick()
            frm.btnProvCert.PerformClick()
            ' Blanks the circuit and area office of school3's master record, then counts again so
            ' the second three certificates use the empty names.
            RunSql("CheckToolDataSet.mdb", "UPDATE SchoolInfo SET APO = '', CLUSTER = '' WHERE EMISNO = '600100004'")
            frm.BtnCountValidate.PerformClick()
            frm.btnCircuitCert.PerformClick()
            frm.btnDistrictCert.PerformClick()
            frm.btnProvCert.PerformClick()
        End Sub, PickFolder(strFolder), actShow, actShow, actShow, actShow, actShow, actShow)
        ' Day and month without leading zeros, matching the date text the certificates show.
        Dim strToday As String = Now.Day & "/" & Now.Month & "/" & Now.Year
        ' Circuit: the schools' results and the circuit's details; District and Provincial: one row per area
        ' office (master list count, collected, passed, failed, outstanding) and the details.
        Assert.Equal(18, lstShown.Count)
        ' Three entries per certificate in click order: entries 0 to 2 are the first circuit
        ' certificate's report path, school rows and detail row.
        Assert.Equal("C:\Program Files\SAMSCheckToolTORBETIX\Reports\CDCVSC.rpt", lstShown(0))
        Assert.Contains("600100004|Mogwase Secondary School|Bojanala|Moses Kotane|Mogwase|15|0|0|0|0|||Pass", lstShown(1))
        ' The detail row holds the pass rate, the date, a cell joining its first cell with the
        ' count and the date, the count and the term; the count is 1 here, against 2 for the
        ' district and 3 for the province below.
        Assert.EndsWith("|100.00%|" & strToday & "|" & lstShown(2).Split("|"c)(0) & "1" & strToday & "|1|Term 1 : " & Now.Year, lstShown(2))
        Assert.EndsWith("\DDCVSC.rpt", lstShown(3))
        ' Per area office: master list count, collected, passed, failed, outstanding; Rustenburg's
        ' 3 listed schools with 1 collected leave 2 outstanding.
        Assert.Contains("Rustenburg|3|1|1|0|2", lstShown(4))
        Assert.Contains("Moses Kotane|1|1|1|0|0", lstShown(4))
        Assert.Equal("Bojanala|100.00%|" & strToday & "|Bojanala2" & strToday & "|2|Term 1 : " & Now.Year, lstShown(5))
        Assert.EndsWith("\PDCVSC.rpt", lstShown(6))
        Assert.Contains("Rustenburg|3|1|1|0|2", lstShown(7))
        Assert.Contains("Moses Kotane|1|1|1|0|0", lstShown(7))
        Assert.Equal("|100.00%|" & strToday & "|Bojanala3" & strToday & "|3|Term 1 : " & Now.Year, lstShown(8))
        ' A school whose circuit and area office have no name still gets its row on each certificate.
        Assert.Equal({"Mogwase;Rustenburg 1", "Moses Kotane;Rustenburg", "Moses Kotane;Rustenburg", ";Rustenburg 1", ";Rustenburg", ";Rustenburg"}, lstAreas)
    End Sub

    <Fact> Public Sub ViewDuplicatesViewMaxAndBack()
        Harness.NewWorkFolder()
        Dim strFolder As String = MakeSchools()
        Dim lstDup As List(Of String)
        Dim intMax, intNormal As Integer
        RunTool("btnBulkCount", Sub(f)
            Dim frm As DBBulkCount = CType(f, DBBulkCount)
            frm.btnBrowseSource.PerformClick()
            frm.BtnCountValidate.PerformClick()
            ' Opens a second Duplicates dialog; the one the count showed was closed by the earlier
            ' Close answer.
            frm.BtNDuplicates.PerformClick()
            ' With View Max on, the grid must be 500 narrower than the form; switched off, it
            ' returns to a fixed 873 width.
            frm.chbViewMax.Checked = True
            intMax = frm.Width - frm.dgvCertificate.Width
            frm.chbViewMax.Checked = False
            intNormal = frm.dgvCertificate.Width
        End Sub, PickFolder(strFolder), Sub(f) f.Close(), Sub(f)
            lstDup = Rows(CType(f, Duplicates).dgvDuplicates)
            CType(f, Duplicates).Cancel_Button.PerformClick()
        End Sub)
        Assert.Equal(6, lstDup.Count)
        ' Rows 2 and 3 are the pair for one shared learner, in either order, so the two are joined
        ' before searching.
        Assert.Contains("1009195168083|Mothibi|Lebogang|600100001|Tlhabologo Combined School|Bojanala|Rustenburg 1|Rustenburg|Learner|10", lstDup(2) & lstDup(3))
        ' View Max sizes the grids to the window (its state is the window manager's); back closes the form.
        Assert.Equal(500, intMax)
        Assert.Equal(873, intNormal)
        Assert.True(blnBackClosed)
    End Sub

    <Fact> Public Sub EmptyFolderCountsNothing()
        Harness.NewWorkFolder()
        Dim strFolder As String = Path.Combine(Harness.WorkFolder, "empty")
        Directory.CreateDirectory(strFolder)
        ' Starts at -1 and is first assigned, not added to, so the final 0 also proves the action
        ' ran.
        Dim intShown As Integer = -1
        RunTool("btnBulkCount", Sub(f)
            Dim frm As DBBulkCount = CType(f, DBBulkCount)
            frm.btnBrowseSource.PerformClick()
            intShown = frm.Lstdatabase.Items.Count
            ' The answering timer sees the folder dialog closed before it opens again.
            Dim datEnd As Date = Now.AddMilliseconds(500)
            While Now < datEnd
                Application.DoEvents()
            End While
            ' The first browse took the queued Cancel; this answers the second browse with the
            ' empty folder.
            Harness.Answers.Enqueue(PickFolder(strFolder))
            frm.btnBrowseSource.PerformClick()
            frm.BtnCountValidate.PerformClick()
            intShown += frm.Lstdatabase.Items.Count + Rows(frm.dgvCertificate).Count
            ' Each certificate button on no schools shows one error, giving the three messages
            ' asserted below.
            frm.btnCircuitCert.PerformClick()
            frm.btnDistrictCert.PerformClick()
            frm.btnProvCert.PerformClick()
            frm.chkCertificate.Checked = False
            ' With the certificate option off the count fills dgvCount instead, which must stay
            ' empty too.
            frm.BtnCountValidate.PerformClick()
            intShown += Rows(frm.dgvCount).Count
        End Sub, Sub(d) d.DialogResult = DialogResult.Cancel)
        ' Browse cancelled before a folder is picked lists nothing. The code has no message for an empty
        ' folder: the list and both grids stay empty. Each certificate of no schools shows its error.
        Assert.Equal(0, intShown)
        Assert.Equal(3, Harness.Messages.Count)
    End Sub

    ' A school fails when over 5% of its learners lack the term's promotion decision ("Monthly" skips that
    ' rule); an independent school passes whatever its counts.
    <Fact> Public Sub PassFailRules()
        Harness.NewWorkFolder()
        Dim strFolder As String = MakeSchools()
        ' Drops one of school3's 15 term 1 decisions this year: 1/15 is about 6.7%, over the 5%
        ' limit, so school3 fails by term.
        RunSql(Path.Combine(strFolder, "school3.mdb"), "DELETE FROM LearnerPromotion WHERE LearnerId = 1 AND ReportId = (SELECT CycleId FROM ReportCycles WHERE Term = 1 AND DataYear = '" & Now.Year & "')")
        ' Marks school4 independent in the master list, so it passes with the same counts that
        ' fail it in the first test.
        RunSql("CheckToolDataSet.mdb", "UPDATE NWMasterList SET [FUNDING TYPE] = 'INDEPENDENT' WHERE [EMIS NUMBER] = 600100005")
        Dim lstTerm, lstMonthly As List(Of String)
        ' After the folder, one Close answer serves the dialog each of the three counts opens.
        RunTool("btnBulkCount", Sub(f)
            Dim frm As DBBulkCount = CType(f, DBBulkCount)
            frm.btnBrowseSource.PerformClick()
            frm.BtnCountValidate.PerformClick()
            lstTerm = Rows(frm.dgvCertificate)
            ' Monthly skips the decision rule, so school3 passes and its missing-decision count
            ' reads 0.
            frm.cmbTerm.Text = "Monthly"
            frm.BtnCountValidate.PerformClick()
            lstMonthly = Rows(frm.dgvCertificate)
            ' Every listed school becomes a special school and school4 leaves the list before the
            ' third count.
            RunSql("CheckToolDataSet.mdb", "UPDATE NWMasterList SET [SCHOOL TYPE] = 'SPECIAL SCHOOL'; DELETE FROM NWMasterList WHERE [EMIS NUMBER] = 600100005")
            frm.BtnCountValidate.PerformClick()
            lstMonthly.AddRange(Rows(frm.dgvCertificate))
        End Sub, PickFolder(strFolder), Sub(f) f.Close(), Sub(f) f.Close(), Sub(f) f.Close())
        Assert.Contains("600100004|Mogwase Secondary School|Bojanala|Moses Kotane|Mogwase|15|1|0|0|0|Fail||", lstTerm)
        Assert.Contains("600100005|Lotlamoreng Primary School|Ngaka Modiri Molema|Mahikeng|Mahikeng 1|15|0|1|1|0|Pass||", lstTerm)
        Assert.Contains("600100004|Mogwase Secondary School|Bojanala|Moses Kotane|Mogwase|15|0|0|0|0|Pass||", lstMonthly)
        ' A school missing from the master list takes nothing from the special school counted before it.
        Assert.Contains("600100005|Lotlamoreng Primary School|Ngaka Modiri Molema|Mahikeng|Mahikeng 1|15|0|1|1|0|Fail||", lstMonthly)
    End Sub

    <Fact> Public Sub GetEducatorsCountsEveryCurrentEducator()
        Harness.NewWorkFolder()
        Dim strFolder As String = MakeSchools()
        ' Status T takes educator 5 out of school3's count, giving 4 there instead of 5.
        RunSql(Path.Combine(strFolder, "school3.mdb"), "UPDATE Educators SET Status = 'T' WHERE EdID = 5")
        Dim intFiles As Integer
        Dim lstRows As List(Of String)
        RunTool("btnGetEducators", Sub(f)
            Dim frm As GetEducators = CType(f, GetEducators)
            frm.btnBrowseSource.PerformClick()
            intFiles = frm.Lstdatabase.Items.Count
            frm.BtnCountValidate.PerformClick()
            lstRows = Rows(frm.dgvEducators)
            frm.btnExport.PerformClick()
        End Sub, PickFolder(strFolder))
        ' Every file is read; the text file gives an error and the rest are counted (5 + 4 + 4 + 5).
        Assert.Equal(5, intFiles)
        Assert.NotEmpty(Harness.Messages)
        Assert.Equal(18, lstRows.Count)
        ' Fifteen cells per educator, in the column order of the exported header below.
        Assert.Contains("Bojanala|Rustenburg|Rustenburg 1|600100001|Tlhabologo Combined School|60010001|6001|0825550101|Mokoena|T.J.|Thabo|Male|7205145007082|21843567|Principal", lstRows)
        Assert.Contains("District,APO,Circuit,EmisNo,School,PersalComponent,PersalPayPoint,PrincipalTelNo,Surname,Initials,FName,Gender,IDNO,PersalNo,Position", Exported())
        ' school2's deputy principal appears in the export with the same fields as in the grid.
        Assert.Contains("Bojanala,Rustenburg,Rustenburg 2,600100002,Reagile Combined School,60010002,6001,0825550202,Gaborone,O.,Olebile,Male,7408195224082,22908816,Deputy Principal", Exported())
    End Sub

    ' Counting a second folder shows exactly its educators.
    <Fact> Public Sub GetEducatorsCountsTheSecondFolderAlone()
        Harness.NewWorkFolder()
        Dim strFolder As String = MakeSchools()
        ' A second folder holding only school2, so any row from the first folder left in the grid
        ' would break the asserts below.
        Dim strOther As String = Path.Combine(Harness.WorkFolder, "other")
        Directory.CreateDirectory(strOther)
        File.Copy("school2.mdb", Path.Combine(strOther, "school2.mdb"))
        Dim lstRows As List(Of String)
        ' Two PickFolder answers in order: the first browse gets all schools, the second only
        ' school2.
        RunTool("btnGetEducators", Sub(f)
            Dim frm As GetEducators = CType(f, GetEducators)
            frm.btnBrowseSource.PerformClick()
            frm.BtnCountValidate.PerformClick()
            frm.btnBrowseSource.PerformClick()
            frm.BtnCountValidate.PerformClick()
            lstRows = Rows(frm.dgvEducators)
        End Sub, PickFolder(strFolder), PickFolder(strOther))
        Assert.Equal(4, lstRows.Count)
        Assert.All(lstRows, Sub(r) Assert.Contains("|600100002|", r))
    End Sub

    <Fact> Public Sub GetEducatorsViewMaxAndBack()
        Harness.NewWorkFolder()
        Dim intMax, intNormal As Integer
        ' Stays -1 unless the action runs; the Cancel answer leaves the list empty.
        Dim intFiles As Integer = -1
        RunTool("btnGetEducators", Sub(f)
            Dim frm As GetEducators = CType(f, GetEducators)
            frm.btnBrowseSource.PerformClick()
            intFiles = frm.Lstdatabase.Items.Count
            frm.chbViewMax.Checked = True
            intMax = frm.Width - frm.dgvEducators.Width
            ' While View Max is on the grid must follow the form: 1100 by 800 gives 690 by 590,
            ' 410 and 210 less.
            frm.Size = New Size(1100, 800)
            Assert.Equal(New Size(690, 590), frm.dgvEducators.Size)
            frm.chbViewMax.Checked = False
            intNormal = frm.dgvEducators.Width
        End Sub, Sub(d) d.DialogResult = DialogResult.Cancel)
        ' Browse cancelled before a folder is picked lists nothing.
        Assert.Equal(0, intFiles)
        Assert.Equal(410, intMax)
        ' Off again, the grid returns to a fixed 710 width.
        Assert.Equal(710, intNormal)
        ' Set by RunTool after btnBack; true means the form hid itself.
        Assert.True(blnBackClosed)
    End Sub
End Class
