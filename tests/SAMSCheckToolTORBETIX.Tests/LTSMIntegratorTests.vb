Imports SAMSCheckToolTORBETIX

' The LTSM integrator's jobs (I1), opened as the program opens it: main menu, "BULK DATABASE COUNT",
' sign-in as the district user, "LTSM Integrator".
Public Class LTSMIntegratorTests
    ''' <summary>
    ''' Reads and writes the Access databases straight from the working folder, so orders can be
    ''' added and results checked without going through the forms.
    ''' </summary>
    Private libr As New Library
    ' The sample orders: EmisNo, MaterialID, ISBN, description, author, publisher, QTY, unit price.
    Private ReadOnly arrOrders As Object()() = {
        New Object() {"600100001", 1004, "9780636141004", "Platinum Mathematics Grade 4 Learners Book", "L. Bowie", "Maskew Miller Longman", 40, 145.95},
        New Object() {"600100001", 1005, "9781415421004", "Viva Natural Sciences and Technology Grade 4", "P. Daniels", "Vivlia Publishers", 40, 162.5},
        New Object() {"600100002", 1009, "9780636135010", "Focus Life Sciences Grade 10 Learners Book", "B. Ayerst", "Maskew Miller Longman", 30, 228.5},
        New Object() {"600100002", 1008, "9781107380010", "Study and Master Physical Sciences Grade 10", "K. Kelder", "Cambridge University Press", 30, 235.95}}

    ''' <summary>
    ''' Searches the whole control tree of the form, nested panels and tabs included, and takes the
    ''' first match; a missing name throws instead of returning Nothing.
    ''' </summary>
    Private Function Find(Of T As Control)(ByVal frm As Form, ByVal strName As String) As T
        Return CType(frm.Controls.Find(strName, True)(0), T)
    End Function

    ' Signs in as district/district123 from the main menu and runs actDrive on the integrator it opens.
    Private Sub OpenIntegrator(ByVal actDrive As Action(Of LTSMIntegrator))
        ' An exception in actDrive would be raised inside the message loop that runs the
        ' integrator dialog, not on this call stack, so it is kept here and rethrown at the end so
        ' the test fails with its text.
        Dim exDrive As Exception = Nothing
        Dim frm As New MainMenu
        frm.Show()
        ' The first answer fills in the sign-in dialog that the main menu opens; the harness
        ' answers only what is already queued, so this must be enqueued before the button is
        ' clicked.
        Harness.Answers.Enqueue(Sub(f)
                                    Find(Of TextBox)(f, "txtUserName").Text = "district"
                                    Find(Of TextBox)(f, "txtPassword").Text = "district123"
                                    Find(Of Button)(f, "btnOk").PerformClick()
                                    ' Queued before btnLTSMIntegrator is clicked, because that
                                    ' click opens the integrator modally and blocks until it
                                    ' closes; closing it after actDrive lets that click return.
                                    Harness.Answers.Enqueue(Sub(t)
                                                                Try
                                                                    actDrive(CType(t, LTSMIntegrator))
                                                                Catch ex As Exception
                                                                    exDrive = ex
                                                                End Try
                                                                t.Close()
                                                            End Sub)
                                    ' Returns only after the integrator is closed; the sign-in
                                    ' dialog is then closed so the main menu's click can return
                                    ' too.
                                    Find(Of Button)(f, "btnLTSMIntegrator").PerformClick()
                                    f.Close()
                                End Sub)
        ' Opens the sign-in dialog modally, so this one call runs the whole chain of queued
        ' answers and returns after both dialogs have closed.
        Find(Of Button)(frm, "btnRestoreMarks").PerformClick()
        frm.Close()
        If exDrive IsNot Nothing Then Throw New Exception("In the integrator: " & exDrive.ToString)
    End Sub

    ' The schools' order databases as the LTSM screen makes them (its LTSMExport.mdb template as
    ' C:\ExportData\LTSMExport<emis>.mdb), in the folder ExportData, holding the sample orders.
    Private Function MakeOrderDBs() As String
        Dim strFolder As String = IO.Path.Combine(Harness.WorkFolder, "ExportData")
        IO.Directory.CreateDirectory(strFolder)
        For Each objOrder As Object() In arrOrders
            ' Both orders of a school go into one file, so only the first order of each EmisNo
            ' copies the template; a second copy would throw because the file exists.
            Dim strFile As String = IO.Path.Combine(strFolder, "LTSMExport" & objOrder(0) & ".mdb")
            If Not IO.File.Exists(strFile) Then IO.File.Copy("LTSMExport.mdb", strFile)
            ' QTY is passed twice, as LearnerNo and as QTY, and TotalPrice is QTY times UnitPrice,
            ' e.g. 40 × 145.95 = 5838.
            libr.Updater(strFile, "INSERT INTO tblOrders (OrderType, EmisNo, MaterialID, ISBN, TextBookDesc, Author, Publisher, LearnerNo, QTY, UnitPrice, TotalPrice, OrderDate, DataYear, MType) VALUES ('Other Grades', ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, '2026/02/10', 2026, 'Textbook')",
                         objOrder(0), objOrder(1), objOrder(2), objOrder(3), objOrder(4), objOrder(5), objOrder(6), objOrder(6), objOrder(7), objOrder(6) * objOrder(7))
        Next
        ' A database with another name sits in the same folder; the browse test expects only the
        ' two LTSMExport files to be listed.
        IO.File.Copy("school1.mdb", IO.Path.Combine(strFolder, "school1.mdb"))
        Return strFolder
    End Function

    ' "Browse" to the folder (answering the folder dialog with OK).
    Private Sub Browse(ByVal frm As LTSMIntegrator, ByVal strFolder As String)
        ' Set before the dialog opens, so the OK answer accepts this folder.
        frm.FolderBrowserDialog1.SelectedPath = strFolder
        ' Queued before the click, because the folder dialog is modal and the click blocks until
        ' it is answered.
        Harness.Answers.Enqueue(Sub(d) d.Controls.OfType(Of Button)().First(Function(b) b.Text = "OK").PerformClick())
        Find(Of Button)(frm, "btnBrowse").PerformClick()
    End Sub

    ' Browse to the sample orders and "Upload Catalog".
    Private Sub ImportOrders(ByVal frm As LTSMIntegrator)
        Browse(frm, MakeOrderDBs())
        Find(Of Button)(frm, "btnUpload").PerformClick()
    End Sub

    ''' <summary>
    ''' Reads the consolidated store in the working folder and returns only the first result table.
    ''' </summary>
    Private Function Consolidated(ByVal strSQL As String) As DataTable
        Return libr.GetResult("LTSM_Consolidate.mdb", strSQL).Tables(0)
    End Function

    ''' <summary>
    ''' Joins each row's values with "|", so whole rows compare as strings; a DBNull turns into an
    ''' empty field, as in "Maskew Miller Longman||".
    ''' </summary>
    Private Function Rows(ByVal dt As DataTable) As IEnumerable(Of String)
        Return dt.Rows.Cast(Of DataRow).Select(Function(r) String.Join("|", r.ItemArray))
    End Function

    ''' <summary>
    ''' A row placed in tbl_Orders before the integrator opens must show on load as OrderID,
    ''' description and ISBN in that order.
    ''' </summary>
    <Fact> Public Sub LoadShowsOrdersYearsSellersAndDistrict()
        Harness.NewWorkFolder()
        libr.Updater("LTSM_Consolidate.mdb", "INSERT INTO tbl_Orders (OrderID, EmisNo, PubID, ISBN, Material_Desc, QTY) VALUES (7, '600100001', 1, '9780636141004', 'Platinum Mathematics Grade 4 Learners Book', 40)")
        Dim arrOrders As String()
        Dim lstSellers, lstYears As New List(Of String)
        Dim strDistrict As String = ""
        OpenIntegrator(Sub(f)
                           arrOrders = Rows(CType(f.dgvAssignOrders.DataSource, DataTable)).ToArray
                           lstSellers.AddRange(f.lsbBookSellers.Items.Cast(Of String))
                           lstYears.AddRange(f.cmbYear.Items.Cast(Of String))
                           strDistrict = f.txtDistrict.Text
                       End Sub)
        Assert.Equal({"7|Platinum Mathematics Grade 4 Learners Book|9780636141004"}, arrOrders)
        Assert.Equal({"Rustenburg Book Centre", "Bojanala Educational Suppliers", "Mahikeng School Books"}, lstSellers)
        ' Computed at run time, so the test holds in any year: the current year and the next one.
        Assert.Equal({CStr(Now.Year), CStr(Now.Year + 1)}, lstYears)
        Assert.Equal("Bojanala", strDistrict)
    End Sub

    ' Browsing again lists the folder afresh.
    <Fact> Public Sub BrowseListsTheSchoolsOrderDatabases()
        ' Browsing twice checks that the list is cleared first; otherwise four names would be
        ' listed instead of two.
        Harness.NewWorkFolder()
        Dim strFolder As String = MakeOrderDBs()
        Dim lstFiles As New List(Of String)
        OpenIntegrator(Sub(f)
                           Browse(f, strFolder)
                           Browse(f, strFolder)
                           lstFiles.AddRange(f.lsbLTSMOrders.Items.Cast(Of String).Select(Function(s) IO.Path.GetFileName(s)).OrderBy(Function(s) s))
                       End Sub)
        Assert.Equal({"LTSMExport600100001.mdb", "LTSMExport600100002.mdb"}, lstFiles)
    End Sub

    ''' <summary>
    ''' BSID 0 means no seller is linked yet. Both Maskew Miller Longman books get PubID 1, so a
    ''' publisher maps to a single id. The totals are QTY times price, e.g. 30 × 235.95 = 7078.5.
    ''' </summary>
    <Fact> Public Sub UploadCatalogImportsTheOrdersWithTheirPublishers()
        Harness.NewWorkFolder()
        OpenIntegrator(Sub(f) ImportOrders(f))
        Assert.Equal("Data Imported!", Harness.LastMessage())
        Assert.Equal({"600100001|0|1|9780636141004|40|5838", "600100001|0|4|9781415421004|40|6500", "600100002|0|1|9780636135010|30|6855", "600100002|0|3|9781107380010|30|7078.5"},
                     Rows(Consolidated("SELECT EmisNo, BSID, PubID, ISBN, QTY, TotalPrice FROM tbl_Orders ORDER BY EmisNo, ISBN")))
    End Sub

    ' "Get orders" per circuit (area office only) and per school (circuit chosen), a row picked, a seller, "Link Orders".
    Private Function LinkOrders(ByVal frm As LTSMIntegrator, ByVal strCircuit As String, ByVal strInstitute As String, ByVal strSeller As String) As DataTable
        ' Tab 1 is the assigning page; with a blank circuit the grid lists whole circuits, and
        ' with a circuit chosen it lists schools, both in a column named Institute.
        frm.ctLTSMIntegrator.SelectedIndex = 1
        frm.cmbAPO.SelectedItem = "Rustenburg"
        frm.cmbCircuit.Text = strCircuit
        frm.btnGetOrders.PerformClick()
        Dim dtShown As DataTable = CType(frm.dgvAssignOrders.DataSource, DataTable)
        ' Finds the row by its Institute value rather than by position, since the order of the
        ' shown rows is not fixed.
        Dim intRow As Integer = dtShown.Rows.IndexOf(dtShown.Select("Institute = '" & strInstitute & "'")(0))
        frm.dgvAssignOrders.CurrentCell = frm.dgvAssignOrders.Rows(intRow).Cells(0)
        ' Setting CurrentCell raises no CellClick, so the grid's protected OnCellClick is called
        ' through reflection to run the form's handler for the picked row.
        GetType(DataGridView).GetMethod("OnCellClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(frm.dgvAssignOrders, New Object() {New DataGridViewCellEventArgs(0, intRow)})
        frm.lsbBookSellers.SelectedItem = strSeller
        frm.btnLinkOrder.PerformClick()
        ' The table shown before linking, so callers can check the sums per school or circuit.
        Return dtShown
    End Function

    ''' <summary>
    ''' Reagile (600100002) sums 30 + 30 = 60 and 6855 + 7078.5 = 13933.5; circuit Rustenburg 1 sums
    ''' 40 + 40 = 80 and 5838 + 6500 = 12338. After both links each school carries a single BSID.
    ''' </summary>
    <Fact> Public Sub AssignBookSellersPerSchoolAndPerCircuit()
        Harness.NewWorkFolder()
        Dim lstAPO, lstCircuits As New List(Of String)
        Dim dtSchools, dtCircuits As DataTable
        Dim strInstitute As String = ""
        OpenIntegrator(Sub(f)
                           ImportOrders(f)
                           dtSchools = LinkOrders(f, "Rustenburg 2", "Reagile Combined School", "Bojanala Educational Suppliers")
                           lstAPO.AddRange(f.cmbAPO.Items.Cast(Of String))
                           lstCircuits.AddRange(f.cmbCircuit.Items.Cast(Of String))
                           strInstitute = f.txtInstitution.Text
                           ' The blank circuit links every school of Rustenburg 1 at once, which
                           ' is school 600100001 here.
                           dtCircuits = LinkOrders(f, "", "Rustenburg 1", "Rustenburg Book Centre")
                       End Sub)
        Assert.Equal({"Moses Kotane", "Rustenburg"}, lstAPO.OrderBy(Function(s) s))
        Assert.Equal({"Rustenburg 1", "Rustenburg 2"}, lstCircuits.OrderBy(Function(s) s))
        Assert.Equal("Reagile Combined School", strInstitute)
        Assert.Equal({"Reagile Combined School|60|13933.5"}, Rows(dtSchools))
        Assert.Equal({"Rustenburg 1|80|12338", "Rustenburg 2|60|13933.5"}, Rows(dtCircuits).OrderBy(Function(s) s))
        Assert.Equal("Orders Assigned to Book Seller!", Harness.LastMessage())
        Assert.Equal({"600100001|1", "600100002|2"}, Rows(Consolidated("SELECT DISTINCT EmisNo, BSID FROM tbl_Orders ORDER BY EmisNo")))
    End Sub

    ' "Print Orders": criteria and level with their results, then "Get Orders" (sp_GetProvincialOrders).
    Private Function SearchOrders(ByVal frm As LTSMIntegrator, ByVal intCriteria As Integer, ByVal strResult As String, ByVal strArea As String) As String()
        ' Criteria index 0 searches by publisher and index 1 by book seller; level index 0
        ' searches by area office.
        frm.ctLTSMIntegrator.SelectedIndex = 2
        frm.cmbOrderCriteria.SelectedIndex = intCriteria
        frm.cmbCriteriaResults.SelectedItem = strResult
        frm.cmbOrderLevel.SelectedIndex = 0
        frm.cmbLevelResults.SelectedItem = strArea
        frm.btnSearchOrders.PerformClick()
        Dim dtShown As DataTable = CType(frm.dgvSearchOrder.DataSource, DataTable)
        ' Picks named columns, so extra columns in the result do not change the compared strings.
        Return dtShown.Rows.Cast(Of DataRow).Select(Function(r) String.Join("|", r("SchoolName"), r("Publisher"), r("BookSeller"), r("ISBN"), r("QTY"))).ToArray
    End Function

    ''' <summary>
    ''' The publisher search returns both Maskew Miller Longman orders in Rustenburg, the unlinked
    ''' one with an empty seller; the seller search returns only Reagile's linked orders, and Moses
    ''' Kotane has no orders.
    ''' </summary>
    <Fact> Public Sub PrintOrdersPerPublisherAndPerBookSeller()
        Harness.NewWorkFolder()
        Dim arrPublisher, arrSeller, arrOtherArea As String()
        OpenIntegrator(Sub(f)
                           ImportOrders(f)
                           LinkOrders(f, "Rustenburg 2", "Reagile Combined School", "Bojanala Educational Suppliers")
                           arrPublisher = SearchOrders(f, 0, "Maskew Miller Longman", "Rustenburg")
                           arrSeller = SearchOrders(f, 1, "Bojanala Educational Suppliers", "Rustenburg")
                           arrOtherArea = SearchOrders(f, 0, "Maskew Miller Longman", "Moses Kotane")
                       End Sub)
        Assert.Equal({"Tlhabologo Combined School|Maskew Miller Longman||9780636141004|40",
                      "Reagile Combined School|Maskew Miller Longman|Bojanala Educational Suppliers|9780636135010|30"}, arrPublisher)
        Assert.Equal({"Reagile Combined School|Maskew Miller Longman|Bojanala Educational Suppliers|9780636135010|30",
                      "Reagile Combined School|Cambridge University Press|Bojanala Educational Suppliers|9781107380010|30"}, arrSeller)
        Assert.Empty(arrOtherArea)
    End Sub

    <Fact> Public Sub GetOrdersNeedsEveryChoiceAndMarksTheFirstMissing()
        Harness.NewWorkFolder()
        Dim strCriteria, strLevel As String
        ' Starts non-null, so the final Assert.Null proves that the grid's source was actually
        ' read as Nothing.
        Dim objShown As Object = 1
        OpenIntegrator(Sub(f)
                           f.ctLTSMIntegrator.SelectedIndex = 2
                           ' Clicked with no criteria chosen, which must mark the criteria box
                           ' yellow; the second click, with criteria chosen, must mark the level
                           ' box instead.
                           f.btnSearchOrders.PerformClick()
                           strCriteria = f.cmbOrderCriteria.BackColor.Name
                           f.cmbOrderCriteria.SelectedIndex = 0
                           f.btnSearchOrders.PerformClick()
                           strLevel = f.cmbOrderLevel.BackColor.Name
                           objShown = f.dgvSearchOrder.DataSource
                       End Sub)
        Assert.Equal("Yellow", strCriteria)
        Assert.Equal("Yellow", strLevel)
        Assert.Null(objShown)
    End Sub
End Class
