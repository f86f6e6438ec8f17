Imports System.IO
Imports SAMSCheckToolTORBETIX

' Data verification (V1-V3): ASSDataVerify opened from the main menu's "DATA VERIFICATION", driven through its buttons.
Public Class DataVerifyTests
    ''' <summary>
    ''' Shared Library instance that the helpers and tests use to query (GetResult) or change
    ''' (Updater) a database file directly, outside the forms, either before a check or to inspect
    ''' what a button wrote.
    ''' </summary>
    Private libr As New Library

    ''' <summary>
    ''' Controls.Find with True searches every nested container, and the first match is taken; a
    ''' missing name fails on the (0) index and a control of another type fails in the CType, so a
    ''' renamed control breaks the test right here.
    ''' </summary>
    Private Function Find(Of T As Control)(ByVal frm As Form, ByVal strName As String) As T
        Return CType(frm.Controls.Find(strName, True)(0), T)
    End Function

    ' Shows the main menu, runs actBefore (data set-up, answers for dialogs opened on load), then opens
    ' ASSDataVerify with its button and hands the form to actVerify; failures inside are rethrown here.
    Private Sub RunVerify(ByVal actVerify As Action(Of Form), Optional ByVal actBefore As Action = Nothing)
        ' The fresh work folder is made before MainMenu exists; the next test expects
        ' ASSDataVerify's source box to start at WorkFolder\school1.mdb.
        Harness.NewWorkFolder()
        Dim frmMenu As New MainMenu
        frmMenu.Show()
        ' Answers queued by actBefore sit ahead of actVerify's in the FIFO Harness.Answers, so
        ' they are used by any dialog that opens before ASSDataVerify is handed over;
        ' GainOrLossPastThresholdOpensGainAndLoss depends on this order.
        If actBefore IsNot Nothing Then actBefore()
        ' Failures are caught inside the answer and rethrown only after the click returns, rather
        ' than escaping from inside the form's click handling.
        Dim exFailed As Exception = Nothing
        Harness.Answers.Enqueue(Sub(f)
                                    Try
                                        actVerify(f)
                                    Catch ex As Exception
                                        exFailed = ex
                                    Finally
                                        ' Closing in Finally ends the form whether actVerify
                                        ' passed or threw, so the button click that opened it can
                                        ' return.
                                        f.Close()
                                    End Try
                                End Sub)
        Find(Of Button)(frmMenu, "btnASSDataVerify").PerformClick()
        frmMenu.Close()
        ' Wrapping keeps the message and puts the original exception, with its stack trace, in
        ' InnerException.
        If exFailed IsNot Nothing Then Throw New Exception(exFailed.Message, exFailed)
    End Sub

    ' Types the name into a file dialog's "File name:" box (the upper of its two combo boxes) and presses Open/Save.
    Private Sub ChooseFile(ByVal frmDialog As Form, ByVal strFile As String)
        Dim lstAll As New List(Of Control)
        ' Breadth-first walk collecting every nested control, since a dialog's boxes and buttons
        ' can sit inside containers rather than directly on the form.
        Dim queOpen As New Queue(Of Control)({frmDialog})
        While queOpen.Count > 0
            For Each c As Control In queOpen.Dequeue().Controls
                lstAll.Add(c) : queOpen.Enqueue(c)
            Next
        End While
        ' The exact-type test leaves out classes derived from ComboBox, and ordering by Top picks
        ' the upper box; First throws if the dialog has no combo box at all.
        lstAll.Where(Function(c) c.GetType() Is GetType(ComboBox)).OrderBy(Function(c) c.Top).First().Text = strFile
        ' Matching either caption lets the same helper answer open and save dialogs; First throws
        ' if neither button exists.
        lstAll.OfType(Of Button)().First(Function(b) b.Text = "Open" Or b.Text = "Save").PerformClick()
    End Sub

    ' "LOLT Settings" and "Population Settings", ticking the named check boxes.
    Private Sub SetLoltAndPopulation(ByVal frm As Form, ByVal strLolt() As String, ByVal strPopulation As String)
        ' Each click opens one dialog, which takes the next queued answer, so each answer is
        ' queued just before the click that uses it: LOLT first, then Population.
        Harness.Answers.Enqueue(Sub(f)
                                    For Each strBox As String In strLolt
                                        Find(Of CheckBox)(f, strBox).Checked = True
                                    Next
                                    ' btnOk confirms the ticks; the dialog's answer ends with it.
                                    Find(Of Button)(f, "btnOk").PerformClick()
                                End Sub)
        Find(Of Button)(frm, "btnLoltSet").PerformClick()
        Harness.Answers.Enqueue(Sub(f)
                                    ' Only one population box is ticked, while several LOLT boxes
                                    ' can be.
                                    Find(Of CheckBox)(f, strPopulation).Checked = True
                                    Find(Of Button)(f, "btnOk").PerformClick()
                                End Sub)
        Find(Of Button)(frm, "btnPopulation").PerformClick()
    End Sub

    ' The sample schools teach in English to African/Black learners: these settings match them.
    Private Sub Process(ByVal frm As Form, Optional ByVal strSchool As String = "")
        ' An empty strSchool keeps whichever database txtSourceDB already holds, which is
        ' school1.mdb right after opening.
        If strSchool <> "" Then
            ' The full path is typed, so the dialog does not depend on its starting folder.
            Harness.Answers.Enqueue(Sub(f) ChooseFile(f, Path.Combine(Harness.WorkFolder, strSchool)))
            Find(Of Button)(frm, "btnBrowseSDir").PerformClick()
        End If
        ' The settings must come before btnProcess; ProcessWithoutSettingsAsksForThem shows that
        ' Process without them only asks for them.
        SetLoltAndPopulation(frm, {"chkEngFound", "chkEngSenior"}, "chkAfrican")
        Find(Of Button)(frm, "btnProcess").PerformClick()
    End Sub

    ' The grid's rows about learners and educators ("description | who"), without the enrolment count.
    Private Function Errors(ByVal frm As Form) As List(Of String)
        ' Keeps rows whose third cell is Learner or Educator, drops the "Learner Enrolment" row
        ' and the grid's new-row placeholder, and joins the first two cells, e.g. "No Persal
        ' Number | Mokgatle Nthabiseng".
        Return Find(Of DataGridView)(frm, "dgvErrors").Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow AndAlso
            {"Learner", "Educator"}.Contains(CStr(r.Cells(2).Value)) AndAlso CStr(r.Cells(0).Value) <> "Learner Enrolment").
            Select(Function(r) CStr(r.Cells(0).Value) & " | " & CStr(r.Cells(1).Value)).ToList()
    End Function

    ''' <summary>
    ''' First cell of the first row of the first table, as text; a query returning no rows throws
    ''' here.
    ''' </summary>
    Private Function Scalar(ByVal strDB As String, ByVal strSQL As String) As String
        Return libr.GetResult(strDB, strSQL).Tables(0).Rows(0)(0).ToString()
    End Function

    <Fact> Public Sub LoadBrowseAndProcessListExactlyTheDeliberateErrors()
        RunVerify(Sub(frm)
                      ' Before browsing, the form shows school1.mdb from the work folder.
                      Assert.Equal(Path.Combine(Harness.WorkFolder, "school1.mdb"), Find(Of TextBox)(frm, "txtSourceDB").Text)
                      Process(frm, "school2.mdb")
                      Assert.Equal(Path.Combine(Harness.WorkFolder, "school2.mdb"), Find(Of TextBox)(frm, "txtSourceDB").Text)
                      ' The EMIS number is read from the newly chosen school2 database.
                      Assert.Equal("600100002", Find(Of TextBox)(frm, "txtEmisNO").Text)
                      ' Both sides are sorted, so the grid's row order does not matter, but the
                      ' count and each text must match exactly.
                      Assert.Equal({"No Persal Number | Mokgatle Nthabiseng", "Duplicating Learner IDNo | Kekana Tumisang - Grade 10",
                                    "Duplicating Learner IDNo | Dube Bonolo - Grade 10", "Too Old 4 Grade | Seitshiro Bakang - Grade 1",
                                    "Wrong ID Number | Seitshiro Olebogeng - Grade 1"}.OrderBy(Function(s) s), Errors(frm).OrderBy(Function(s) s))
                      ' The certificate stays disabled while errors are listed; Certificate checks
                      ' the opposite case.
                      Assert.False(Find(Of Button)(frm, "btnAssCert").Enabled)
                  End Sub)
        ' The whole run, including browsing and processing, raised no message box.
        Assert.Empty(Harness.Messages)
    End Sub

    ' Process, then "SDV Certificate"; returns the report's file name and its tables 0 (school) and 2 (enrolment).
    Private Function Certificate(Optional ByVal strSQL As String = "") As Tuple(Of String, DataTable, DataTable)
        ' Filled inside the report form's answer; it stays Nothing if that form never opens.
        Dim tplReport As Tuple(Of String, DataTable, DataTable) = Nothing
        RunVerify(Sub(frm)
                      ' The SQL is applied to the source database before Process, so the checks
                      ' and the report see the changed data.
                      If strSQL <> "" Then libr.Updater(Find(Of TextBox)(frm, "txtSourceDB").Text, strSQL)
                      Process(frm)
                      ' A clean run is a precondition: btnAssCert is asserted enabled only after
                      ' the error list is empty.
                      Assert.Empty(Errors(frm))
                      Assert.True(Find(Of Button)(frm, "btnAssCert").Enabled)
                      ' Queued before btnAssCert's click, so the report form takes this answer;
                      ' each DataSource is cast to DataTable.
                      Harness.Answers.Enqueue(Sub(f)
                                                  tplReport = Tuple.Create(Find(Of Label)(f, "lblReport").Text, CType(Find(Of DataGridView)(f, "dgvTable0").DataSource, DataTable),
                                                                           CType(Find(Of DataGridView)(f, "dgvTable2").DataSource, DataTable))
                                                  Find(Of Button)(f, "btnDone").PerformClick()
                                              End Sub)
                      Find(Of Button)(frm, "btnAssCert").PerformClick()
                  End Sub)
        Return tplReport
    End Function

    Private Function Enrolment(ByVal dtEnrol As DataTable) As String
        ' Seven columns of the first enrolment row in a fixed order, joined by spaces; for school1
        ' this gives "2 3 3 2 2 3 5", where TotGR1 5 = 2 + 3.
        Return String.Join(" ", {"GR1Male", "GR1Female", "GR4Male", "GR4Female", "GR10Male", "GR10Female", "TotGR1"}.Select(Function(s) dtEnrol.Rows(0)(s).ToString()))
    End Function

    <Fact> Public Sub CleanSchoolGetsTheCertificate()
        Dim tplReport As Tuple(Of String, DataTable, DataTable) = Certificate()
        ' The report file name is a fixed absolute path.
        Assert.Equal("C:\Program Files\SAMSCheckToolTORBETIX\Reports\SDVC.rpt", tplReport.Item1)
        Dim dtSchool As DataTable = tplReport.Item2
        Assert.Equal("600100001", dtSchool.Rows(0)("EmisCode"))
        ' 15 = (2 + 3) + (3 + 2) + (2 + 3) learners over the three grades.
        Assert.Equal("15", dtSchool.Rows(0)("LearnerNo").ToString())
        ' The column name Telelphone3 is used as it stands.
        Assert.Equal("014 5921234 : 014 5925678", dtSchool.Rows(0)("Telelphone3"))
        ' school1: grade 1 has 2 boys and 3 girls, grade 4 3 and 2, grade 10 2 and 3.
        Assert.Equal("2 3 3 2 2 3 5", Enrolment(tplReport.Item3))
    End Sub

    <Fact> Public Sub CertificateOfAGirlsSchoolCountsGirlsAsFemale()
        ' With the boys deleted, every male column is 0 and TotGR1 = 0 + 3 = 3.
        Assert.Equal("0 3 0 2 0 3 3", Enrolment(Certificate("DELETE FROM Learner_Info WHERE Gender = 'Male'").Item3))
    End Sub

    <Fact> Public Sub ProcessWithoutSettingsAsksForThem()
        ' btnProcess is clicked with no LOLT or Population dialog answered.
        RunVerify(Sub(frm) Find(Of Button)(frm, "btnProcess").PerformClick())
        Assert.Equal("Please make sure LOLT and Population is SET", Harness.LastMessage())
    End Sub

    ' A learner whose LURITS status, NSNP flag and birth date are empty is listed with his errors.
    <Fact> Public Sub EmptyFieldsAreErrorsOfTheirLearner()
        RunVerify(Sub(frm)
                      ' Only learner ID 2 gets the three nulls; the expected list is compared
                      ' unsorted, so grid order matters, and the null birth date yields two
                      ' errors.
                      libr.Updater(Find(Of TextBox)(frm, "txtSourceDB").Text, "UPDATE Learner_Info SET TSStatusFlag = Null, PSNP = Null, BirthDate = Null WHERE ID = 2")
                      Process(frm)
                      Assert.Equal({"Not LURITS approved | Tau Lesedi - Grade 1", "Date of Birth VS ID Number | Tau Lesedi - Grade 1", "Too Old 4 Grade | Tau Lesedi - Grade 1"}, Errors(frm))
                  End Sub)
    End Sub

    <Fact> Public Sub LoltAndPopulationSettingsDecideTheirChecks()
        RunVerify(Sub(frm)
                      ' Afrikaans foundation phase and White population do not match the sample
                      ' data: 15 population errors is every learner, and 5 LOLT errors matches
                      ' grade 1's five learners.
                      SetLoltAndPopulation(frm, {"chkAfrFound", "chkEngSenior"}, "chkWhite")
                      Find(Of Button)(frm, "btnProcess").PerformClick()
                      Dim lstErrors As List(Of String) = Errors(frm)
                      Assert.Equal(5, lstErrors.Where(Function(s) s.StartsWith("Wrong LOLT")).Count())
                      Assert.Equal(15, lstErrors.Where(Function(s) s.StartsWith("Wrong Population Group")).Count())
                      Assert.False(Find(Of Button)(frm, "btnAssCert").Enabled)
                  End Sub)
    End Sub

    <Fact> Public Sub EnforceLoltSetsEachClassLanguage()
        RunVerify(Sub(frm)
                      Harness.Answers.Enqueue(Sub(f)
                                                  ' The combo box gives the general language and row 2
                                                  ' of dgvLOLT overrides one class; the assertions
                                                  ' below expect that override to reach Class 3 only.
                                                  Find(Of ComboBox)(f, "cmbLang").SelectedItem = "Setswana"
                                                  Find(Of DataGridView)(f, "dgvLOLT").Rows(2).Cells(2).Value = "Afrikaans"
                                                  Find(Of Button)(f, "btnOk").PerformClick()
                                              End Sub)
                      Find(Of Button)(frm, "btnEnforceLOLT").PerformClick()
                  End Sub)
        Assert.Equal("LOLT is enforced to all learner", Harness.LastMessage())
        Dim dtLearners As DataTable = libr.GetResult(Path.Combine(Harness.WorkFolder, "school1.mdb"), "SELECT Class, InstructionLanguage, PreferredLanguage FROM Learner_Info").Tables(0)
        Assert.All(dtLearners.Rows.Cast(Of DataRow)(), Sub(dr)
                                                            ' Class 3 learners end with code 1 and all others
                                                            ' with code 9, one code for each of the two choices
                                                            ' made above.
                                                            Assert.Equal(If(CInt(dr("Class")) = 3, 1, 9), CInt(dr("InstructionLanguage")))
                                                            ' Preferred language is overwritten to match the
                                                            ' enforced instruction language.
                                                            Assert.Equal(dr("InstructionLanguage"), dr("PreferredLanguage"))
                                                        End Sub)
    End Sub

    <Fact> Public Sub GainOrLossPastThresholdOpensGainAndLoss()
        Dim strCounts As String = ""
        ' actVerify only checks that ASSDataVerify is shown once the gain-and-loss dialog has been
        ' answered.
        RunVerify(Sub(frm) Assert.True(frm.Visible),
                  Sub()
                      ' The stored previous-year counts are raised to 40 learners and 6 educators
                      ' for school1, far from its 15 and 5.
                      libr.Updater("CheckToolDataSet.mdb", "UPDATE SchoolDetails SET Learners = 40, Educators = 6 WHERE EmisNo = '600100001'")
                      Harness.Answers.Enqueue(Sub(f)
                                                  strCounts = String.Join(" ", {"lblLNoPY", "lblLNoCY", "lblLGainLoss", "lblENoPY", "lblENoCY", "lblEGainLoss"}.Select(Function(s) Find(Of Label)(f, s).Text))
                                                  Find(Of Button)(f, "btnOk").PerformClick()
                                              End Sub)
                  End Sub)
        ' Gains are current minus previous: 15 - 40 = -25 learners and 5 - 6 = -1 educators.
        Assert.Equal("40 15 -25 6 5 -1", strCounts)
    End Sub

    <Fact> Public Sub EnforceNsnpEnrolsEveryCurrentLearner()
        Dim strDB As String = ""
        RunVerify(Sub(frm)
                      strDB = Find(Of TextBox)(frm, "txtSourceDB").Text
                      ' IDs 1 to 3 are set to PSNP 0 first, so the zero count below proves the
                      ' button changed them.
                      libr.Updater(strDB, "UPDATE Learner_Info SET PSNP = 0 WHERE ID < 4")
                      Find(Of Button)(frm, "btnLNSNP").PerformClick()
                  End Sub)
        Assert.Equal("NSNP Updated Successfully!", Harness.LastMessage())
        Assert.Equal("0", Scalar(strDB, "SELECT Count(*) FROM Learner_Info WHERE PSNP = 0"))
    End Sub

    <Fact> Public Sub LuritApproveApprovesPendingRecordsOnce()
        Dim strDB As String = ""
        RunVerify(Sub(frm)
                      strDB = Find(Of TextBox)(frm, "txtSourceDB").Text
                      ' Two learners and one educator are made pending before approval.
                      libr.Updater(strDB, "UPDATE Learner_Info SET Status = 'A', TSStatusFlag = 1 WHERE ID < 3")
                      libr.Updater(strDB, "UPDATE Educators SET Status = 'A', TSStatusFlag = 1 WHERE EdID = 1")
                      Find(Of Button)(frm, "btnApproveLURITS").PerformClick()
                      ' The second click finds nothing pending, hence the second, "Not Done"
                      ' message.
                      Find(Of Button)(frm, "btnApproveLURITS").PerformClick()
                  End Sub)
        Assert.Equal({"LURITS Approval Done Succesfully!!!", "LURITS Approval Not Done Succesfully!!!"}, Harness.Messages)
        ' Both tables' pending counts are summed, so one query checks learners and educators
        ' together.
        Assert.Equal("0", Scalar(strDB, "SELECT (SELECT Count(*) FROM Learner_Info WHERE TSStatusFlag = 1) + (SELECT Count(*) FROM Educators WHERE TSStatusFlag = 1)"))
    End Sub

    <Fact> Public Sub ExportToExcelWritesTheErrorsGrid()
        RunVerify(Sub(frm)
                      Process(frm, "school2.mdb")
                      Find(Of Button)(frm, "btnExport").PerformClick()
                  End Sub)
        ' Single requires exactly one Export*.csv in the fresh work folder.
        Dim strLines() As String = File.ReadAllLines(Directory.GetFiles(Harness.WorkFolder, "Export*.csv").Single())
        Assert.Equal("Error Description", strLines(0).Split(","c)(0))
        ' The row keeps the grid's column order: description, who, and type.
        Assert.Contains(strLines, Function(s) s.StartsWith("No Persal Number,Mokgatle Nthabiseng,Educator"))
    End Sub

    ' Process on a second database: the grid and the export show exactly its errors table.
    <Fact> Public Sub ProcessAgainShowsExactlyTheNewErrors()
        Dim lstTable, lstGrid As List(Of String)
        RunVerify(Sub(frm)
                      Process(frm, "school2.mdb")
                      Process(frm, "school1.mdb")
                      Dim dgv As DataGridView = Find(Of DataGridView)(frm, "dgvErrors")
                      ' The errors DataTable behind the grid after the second Process.
                      lstTable = CType(dgv.DataSource, DataTable).Rows.Cast(Of DataRow)().Select(Function(r) r(0).ToString() & "," & r(1).ToString()).ToList()
                      ' The visible rows without the placeholder; equality with lstTable means no
                      ' school2 row survived the switch to school1.
                      lstGrid = dgv.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) Convert.ToString(r.Cells(0).Value) & "," & Convert.ToString(r.Cells(1).Value)).ToList()
                      Find(Of Button)(frm, "btnExport").PerformClick()
                  End Sub)
        Assert.Equal(lstTable, lstGrid)
        Dim strLines() As String = File.ReadAllLines(Directory.GetFiles(Harness.WorkFolder, "Export*.csv").Single())
        ' Skips the header and comma-only lines, then compares each line's first two fields with
        ' the table.
        Assert.Equal(lstTable, strLines.Skip(1).Where(Function(s) s.Trim(","c) <> "").Select(Function(s) String.Join(",", s.Split(","c).Take(2))))
    End Sub

    <Fact> Public Sub ExportReportWritesThePdfOfTheErrors()
        RunVerify(Sub(frm)
                      Process(frm, "school2.mdb")
                      ' The name is given without an extension; the file is expected at
                      ' errors.pdf.
                      Harness.Answers.Enqueue(Sub(f) ChooseFile(f, Path.Combine(Harness.WorkFolder, "errors")))
                      Find(Of Button)(frm, "btnExportPDF").PerformClick()
                  End Sub)
        Assert.Equal("PDF Created Successfully", Harness.LastMessage())
        ' The page's text is the first Flate stream (after "stream", its line end and the 2-byte zlib header).
        Dim bytPdf() As Byte = File.ReadAllBytes(Path.Combine(Harness.WorkFolder, "errors.pdf"))
        ' ASCII maps each byte to one character, so the string index is the byte offset; 9 = 6
        ' letters of "stream" + a 1-byte line end + the 2-byte zlib header that raw DeflateStream
        ' cannot read.
        Dim intStart As Integer = Text.Encoding.ASCII.GetString(bytPdf).IndexOf("stream") + 9
        Using dfl As New Compression.DeflateStream(New MemoryStream(bytPdf, intStart, bytPdf.Length - intStart), Compression.CompressionMode.Decompress), rdr As New StreamReader(dfl)
            Assert.Contains("(No Persal Number)", rdr.ReadToEnd())
        End Using
    End Sub

    <Fact> Public Sub UploadDatabaseSendsItToTheUploadStandIn()
        ' Deleting first (File.Delete ignores a missing file) makes the byte comparison prove this
        ' run uploaded the file.
        Dim strUploaded As String = IO.Path.Combine(Harness.AltsSite, "App_Data/Uploads/school1.mdb")
        File.Delete(strUploaded)
        RunVerify(Sub(frm)
                      Process(frm, "school2.mdb")
                      ' Upload is disabled while school2's errors are listed and is used only
                      ' after the clean school1 is processed.
                      Assert.False(Find(Of Button)(frm, "btnUploadDB").Enabled)
                      Process(frm, "school1.mdb")
                      Find(Of Button)(frm, "btnUploadDB").PerformClick()
                  End Sub)
        Assert.Equal("System.Byte[]", Harness.LastMessage())
        ' The upload must match the source database byte for byte.
        Assert.Equal(File.ReadAllBytes(Path.Combine(Harness.WorkFolder, "school1.mdb")), File.ReadAllBytes(strUploaded))
    End Sub

    <Fact> Public Sub ViewMaxEnlargesTheGridAndBack()
        RunVerify(Sub(frm)
                      Find(Of CheckBox)(frm, "chbViewMax").Checked = True
                      ' Maximised, the grid is 50 pixels narrower than the form.
                      Assert.Equal(frm.Width - 50, Find(Of DataGridView)(frm, "dgvErrors").Width)
                      frm.Size = New Size(1100, 800)
                      ' It follows a resize: 1100 - 50 = 1050 wide, 800 - 250 = 550 high.
                      Assert.Equal(New Size(1050, 550), Find(Of DataGridView)(frm, "dgvErrors").Size)
                      Find(Of CheckBox)(frm, "chbViewMax").Checked = False
                      ' Unticking restores the fixed 904-pixel width, not a size derived from the
                      ' form.
                      Assert.Equal(904, Find(Of DataGridView)(frm, "dgvErrors").Width)
                  End Sub)
    End Sub

    <Fact> Public Sub MainMenuButtonClosesTheForm()
        RunVerify(Sub(frm)
                      Find(Of Button)(frm, "btnBack").PerformClick()
                      ' btnBack leaves the verify form hidden.
                      Assert.False(frm.Visible)
                  End Sub)
    End Sub
End Class
