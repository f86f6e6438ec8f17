Imports SAMSCheckToolTORBETIX

' LTSM (MainMenu "LTSM"): setup and inventory (L1), textbook (L2), supplementary (L3) and stationery (L4) orders,
' and CatalogVerify (L5), driven through the form's own controls.
Public Class LTSMTests
    ''' <summary>
    ''' libr reads both the exported order database and the SQLite store through GetResult; every
    ''' caller uses only the first table of the DataSet it returns.
    ''' </summary>
    Private libr As New Library
    ''' <summary>
    ''' The order database LTSM writes for school 600100001; tests query its tblOrders,
    ''' tbl_Supplementary and tbl_OrderStationery tables directly, including after the form has
    ''' closed.
    ''' </summary>
    Private Const strOrderDB As String = "C:\ExportData\LTSMExport600100001.mdb"
    ''' <summary>
    ''' This is the store that uploads reach; StoreRows reads it to prove an upload arrived.
    ''' </summary>
    Private ReadOnly strStore As String = IO.Path.Combine(Harness.AltsSite, "App_Data/alts.db")

    ''' <summary>
    ''' Searches the whole control tree, because searchAllChildren is True, and takes the first
    ''' control with that name. A missing name fails with an index error and a wrong type fails with
    ''' a cast error, so a renamed control shows up as a test failure.
    ''' </summary>
    Private Function Find(Of T As Control)(ByVal frm As Form, ByVal strName As String) As T
        Return CType(frm.Controls.Find(strName, True)(0), T)
    End Function

    ' Opens LTSM as MainMenu's button does and runs actLTSM inside it; the form is closed afterwards.
    Private Sub RunLTSM(ByVal actLTSM As Action(Of Form))
        ' Each run starts in a new work folder, which Export later searches for its CSV file.
        Harness.NewWorkFolder()
        Dim frmMenu As New MainMenu
        frmMenu.Show()
        Dim exFailed As Exception = Nothing
        ' The queued action receives the form that the button opens. Failures are caught here
        ' rather than thrown, so Finally still closes the form and the button's click can return.
        ' The exception is rethrown only after the menu is closed.
        Harness.Answers.Enqueue(Sub(f)
                                    Try
                                        actLTSM(f)
                                    Catch ex As Exception
                                        exFailed = ex
                                    Finally
                                        f.Close()
                                    End Try
                                End Sub)
        ' The LTSM form opens from this button, so the queued action runs during this call.
        Find(Of Button)(frmMenu, "btnLearnerTransfer").PerformClick()
        frmMenu.Close()
        ' Wrapping the failure keeps the original exception as InnerException.
        If exFailed IsNot Nothing Then Throw New Exception("in LTSM", exFailed)
    End Sub

    ' A user's click on a grid row.
    Private Sub ClickRow(ByVal dgv As DataGridView, ByVal intRow As Integer)
        ' Setting CurrentCell does not raise CellClick, and DataGridView has no public way to
        ' raise it. The protected OnCellClick is therefore invoked through reflection, for column
        ' 0 of the same row.
        dgv.CurrentCell = dgv.Rows(intRow).Cells(0)
        dgv.GetType().GetMethod("OnCellClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(dgv, New Object() {New DataGridViewCellEventArgs(0, intRow)})
    End Sub

    Private Sub Pick(ByVal frm As Form, ByVal strCombo As String, ByVal strItem As String)
        ' An item that is not in the list leaves the selection unchanged. The tests rely on a real
        ' change here to reload the grids they count.
        Find(Of ComboBox)(frm, strCombo).SelectedItem = strItem
    End Sub

    ' Clicks a print button; returns the rows the report viewer shows.
    Private Function Print(ByVal frm As Form, ByVal strButton As String) As Integer
        ' -1 is returned when no viewer appears. The answer must be queued before the click,
        ' because the viewer opens during it.
        Dim intRows As Integer = -1
        Harness.Answers.Enqueue(Sub(f)
                                    ' The row count of the viewer's first table grid is read
                                    ' before the viewer is closed.
                                    intRows = Find(Of DataGridView)(f, "dgvTable0").Rows.Count
                                    f.Close()
                                End Sub)
        Find(Of Button)(frm, strButton).PerformClick()
        Return intRows
    End Function

    ' Clicks an export button; returns the CSV the Excel stand-in wrote.
    Private Function Export(ByVal frm As Form, ByVal strButton As String) As String()
        ' Old exports are removed first so that Single below sees only the file this click writes.
        ' Zero or several matches would make Single throw.
        For Each strOld As String In IO.Directory.GetFiles(Harness.WorkFolder, "Export*.csv")
            IO.File.Delete(strOld)
        Next
        Find(Of Button)(frm, strButton).PerformClick()
        Return IO.File.ReadAllLines(IO.Directory.GetFiles(Harness.WorkFolder, "Export*.csv").Single())
    End Function

    Private Function StoreRows(ByVal strTable As String) As DataTable
        ' The table name is concatenated into the SQL, so only fixed names are passed in; rows are
        ' limited to school 600100001.
        Return libr.GetResult(strStore, "Select * From " & strTable & " Where EmisNo = '600100001'").Tables(0)
    End Function

    ''' <summary>
    ''' Opening LTSM loads the school and budgets and creates the order database. The Stats tab
    ''' uploads the inventory once, however often it is shown, and btnMainMenu hides the form.
    ''' </summary>
    <Fact> Public Sub LoadBudgetYearsInventoryOnceAndMainMenu()
        RunLTSM(Sub(frm)
                    Assert.Equal("Tlhabologo Combined School", Find(Of Label)(frm, "lblSchoolInfo").Text)
                    Assert.True(IO.File.Exists(strOrderDB))
                    Assert.Equal(85000.0, Find(Of DataGridView)(frm, "dgvFinancialYear").Rows(0).Cells("Column50").Value)
                    ' The five budget figures are held in MyVar after loading; the first of them
                    ' matches the 85000 shown in the grid's Column50.
                    Assert.Equal({85000.0, 24000.0, 6000.0, 2500.0, 5000.0}, {MyVar.dbBudget, MyVar.dbBudgetStationery, MyVar.dbGradeRBudget, MyVar.dbGradeRStationery, MyVar.dbSpecialBudget})
                    ' The stationery year combo offers the current year and then the next year, in
                    ' that order.
                    Assert.Equal({Now.Year.ToString, (Now.Year + 1).ToString}, Find(Of ComboBox)(frm, "cmbStatYear").Items.Cast(Of String)())

                    Dim tcLTSM As TabControl = Find(Of TabControl)(frm, "ctLTSM")
                    tcLTSM.SelectedTab = Find(Of TabPage)(frm, "Stats")
                    ' Showing Stats loads three inventory rows, reports the upload, and writes the
                    ' same three rows to the store.
                    Assert.Equal(3, Find(Of DataGridView)(frm, "dgvInventory").Rows.Count)
                    Assert.Equal("3 Records succesfully uploaded!", Harness.LastMessage())
                    Assert.Equal(3, StoreRows("LTSMInventory").Rows.Count)
                    ' The test leaves Stats and returns to it; the message list must still hold
                    ' only the one upload message.
                    tcLTSM.SelectedIndex = 0
                    tcLTSM.SelectedTab = Find(Of TabPage)(frm, "Stats")
                    Assert.Single(Harness.Messages)

                    Find(Of Button)(frm, "btnMainMenu").PerformClick()
                    Assert.False(frm.Visible)
                End Sub)
        ' The order database is one LTSMIntegrator imports.
        Assert.Equal(0, libr.GetResult(strOrderDB, "Select OrderID, BooksAvail from tblOrders").Tables(0).Rows.Count)
    End Sub

    ''' <summary>
    ''' Walks a textbook order from list to store: filter, add two grade 4 books, refuse a
    ''' duplicate, save, print, export, upload, and move the unspent budget to stationery.
    ''' </summary>
    <Fact> Public Sub TextbookOrderSavedPrintedExportedUploadedAndBalanceTransferred()
        RunLTSM(Sub(frm)
                    Find(Of TabControl)(frm, "ctLTSM").SelectedTab = Find(Of TabPage)(frm, "TextBookOrder")
                    Pick(frm, "cmbOrderYear", Now.Year.ToString)
                    Pick(frm, "cmbTypeOfOrder", "Other Grades")
                    Pick(frm, "cmbOrderType", "Textbook")
                    Pick(frm, "cmbOrderGrade", "All")
                    Dim dgvList As DataGridView = Find(Of DataGridView)(frm, "dgvTextBookList")
                    ' Grade "All" lists nine books and grade 4 lists two; the ISBN text then
                    ' narrows the list to a single book.
                    Assert.Equal(9, dgvList.Rows.Count)
                    Pick(frm, "cmbOrderGrade", "4")
                    Assert.Equal(2, dgvList.Rows.Count)
                    Find(Of TextBox)(frm, "txtISBN").Text = "9780636"
                    Find(Of Button)(frm, "btnGo").PerformClick()
                    Assert.Equal("Platinum Mathematics Grade 4 Learners Book", dgvList.Rows.Cast(Of DataGridViewRow).Single().Cells("MDesc").Value)

                    ' Two books of grade 4: 5 learners, 1 of the first in the inventory.
                    ClickRow(dgvList, 0)
                    ' Row 1 must exist for the next click, so this second Go has to bring back
                    ' both grade 4 books.
                    Find(Of Button)(frm, "btnGo").PerformClick()
                    ClickRow(dgvList, 1)
                    Dim dgvOrder As DataGridView = Find(Of DataGridView)(frm, "dgvGenerateOrder")
                    ' The grid holds two order lines and four summary rows. The first line carries
                    ' 5 learners and 1 book already in inventory.
                    Assert.Equal(6, dgvOrder.Rows.Count)
                    Assert.Equal({"5", "1"}, {dgvOrder.Rows(0).Cells("LearnerNo").Value, dgvOrder.Rows(0).Cells("BookQTY").Value})
                    ' Clicking the same book again is refused with a message and adds no row.
                    ClickRow(dgvList, 1)
                    Assert.Equal("Item not inserted!", Harness.LastMessage())
                    Assert.Equal(6, dgvOrder.Rows.Count)

                    dgvOrder.Rows(0).Cells("QTY").Value = 10
                    dgvOrder.Rows(1).Cells("QTY").Value = 4
                    ' Quantities are typed into the two order lines, and validating saves both of
                    ' them.
                    Find(Of Button)(frm, "btnValidateOrder").PerformClick()
                    Assert.Equal("2 Record(s) succesfully saved!", Harness.LastMessage())
                    ' Row 2 holds the order total and row 5 what remains: 85000 - 2109.50 =
                    ' 82890.50. The saved TotalPrice sum in tblOrders equals the total.
                    Assert.Equal("2109.50", dgvOrder.Rows(2).Cells("Tprice").Value)
                    Assert.Equal("82890.50", dgvOrder.Rows(5).Cells("Tprice").Value)
                    Assert.Equal(2109.5, CDbl(libr.GetResult(strOrderDB, "Select Sum(TotalPrice) From tblOrders").Tables(0).Rows(0)(0)))

                    ' There are two report rows, one per order line, and the print data kept in
                    ' MyVar.dtPrintReport carries the 85000 allocation.
                    Assert.Equal(2, Print(frm, "btnPrintOrders"))
                    Assert.Equal("dtSchoolOrder", MyVar.dtPrintReport.TableName)
                    Assert.Equal(85000.0, MyVar.dtPrintReport.Rows(0)("BudgetAlloc"))
                    Dim strCsv As String() = Export(frm, "btnExportOrder")
                    ' The export has seven lines. The second line holds the first order line's
                    ' 1459.50, which leaves 650.00 of the 2109.50 total for the other book.
                    Assert.Equal(7, strCsv.Length)
                    Assert.Contains("1459.50", strCsv(1))

                    ' Upload sends both lines to the store, and the first distinct UploadVersion
                    ' in tblOrders then reads 17.0.0.
                    Find(Of Button)(frm, "btnUploadOrder").PerformClick()
                    Assert.Equal("2 Record(s) succesfully uploaded!", Harness.LastMessage())
                    Assert.Equal(2, StoreRows("LTSMOrders").Rows.Count)
                    Assert.Equal("17.0.0", libr.GetResult(strOrderDB, "Select Distinct UploadVersion From tblOrders").Tables(0).Rows(0)(0))

                    ' The unspent 82890.50 moves to stationery once.
                    For intTry As Integer = 1 To 2
                        ' Each press opens a confirmation form whose btnTransfer is clicked. The
                        ' first press moves the balance and the second is refused, so both
                        ' messages are present.
                        Harness.Answers.Enqueue(Sub(f) Find(Of Button)(f, "btnTransfer").PerformClick())
                        Find(Of Button)(frm, "BtnTransferBalance").PerformClick()
                    Next
                    Assert.Equal("Transfer Already done!", Harness.LastMessage())
                    Assert.Contains("Textbook balance Transfer succesfully!", Harness.Messages)
                End Sub)
        ' After the form closes, FinancialPeriod shows the current budget as the 2109.50 ordered
        ' and stationery as 24000 + 82890.50 = 106890.50, with BalanceTransfer set.
        Dim drBudget As DataRow = libr.GetResult("CheckToolDataSet.mdb", "Select CurrentBudget, StationeryBudget, BalanceTransfer From FinancialPeriod Where EmisNo = '600100001'").Tables(0).Rows(0)
        Assert.Equal({2109.5, 106890.5}, {CDbl(drBudget(0)), CDbl(drBudget(1))})
        Assert.True(CBool(drBudget(2)))
    End Sub

    <Fact> Public Sub OverBudgetOrdersRefusedAndItemsDeleted()
        RunLTSM(Sub(frm)
                    ' Textbooks, Grade R (budget 6000): 100 x 98.50 is refused, nothing saved.
                    Find(Of TabControl)(frm, "ctLTSM").SelectedTab = Find(Of TabPage)(frm, "TextBookOrder")
                    Pick(frm, "cmbOrderYear", Now.Year.ToString)
                    Pick(frm, "cmbTypeOfOrder", "Grade R")
                    Pick(frm, "cmbOrderType", "Textbook")
                    Pick(frm, "cmbOrderGrade", "1")
                    Dim dgvList As DataGridView = Find(Of DataGridView)(frm, "dgvTextBookList")
                    ClickRow(dgvList, 0)
                    ClickRow(dgvList, 1)
                    Dim dgvOrder As DataGridView = Find(Of DataGridView)(frm, "dgvGenerateOrder")
                    dgvOrder.Rows(0).Cells("QTY").Value = 100
                    Find(Of Button)(frm, "btnValidateOrder").PerformClick()
                    ' The Grade R budget is 6000, and 100 x 98.50 = 9850, which is over by
                    ' 3850.00.
                    Assert.Equal("The order exceeds the budget by R3850.00!", Harness.LastMessage())
                    ' Nothing was saved, so the quantity total stays 0 and upload stays disabled.
                    Assert.Equal(0L, libr.GetResult(strOrderDB, "Select Sum(QTY) From tblOrders").Tables(0).Rows(0)(0))
                    Assert.False(Find(Of Button)(frm, "btnUploadOrder").Enabled)
                    ' Curriculum extension has no budget to exceed.
                    Pick(frm, "cmbTypeOfOrder", "Curriculum extension")
                    ' With the type changed, one book at 500 copies saves without a budget check.
                    ClickRow(dgvList, 0)
                    dgvOrder.Rows(0).Cells("QTY").Value = 500
                    Find(Of Button)(frm, "btnValidateOrder").PerformClick()
                    Assert.Equal("1 Record(s) succesfully saved!", Harness.LastMessage())
                    ' A summary row cannot be deleted; an order line can.
                    Pick(frm, "cmbTypeOfOrder", "Grade R")
                    ' Row 2 is a summary row, so selecting it disables delete. Row 1 is an order
                    ' line, and deleting it leaves five rows.
                    ClickRow(dgvOrder, 2)
                    Assert.False(Find(Of Button)(frm, "btnDeleteOrder").Enabled)
                    ClickRow(dgvOrder, 1)
                    Find(Of Button)(frm, "btnDeleteOrder").PerformClick()
                    Assert.Equal(5, dgvOrder.Rows.Count)

                    ' Supplementary, Grade R: 25 x 275 is over 6000.
                    Find(Of TabControl)(frm, "ctLTSM").SelectedTab = Find(Of TabPage)(frm, "TabPage1")
                    Pick(frm, "cmbOrderYearSup", Now.Year.ToString)
                    Pick(frm, "cmbOrderTypeSup", "Grade R")
                    ClickRow(Find(Of DataGridView)(frm, "dgvSupplementaryList"), 0)
                    ' 25 x 275 = 6875 against the 6000 budget gives the 875.00 excess.
                    Find(Of DataGridView)(frm, "dgvGenerateOrderSup").Rows(0).Cells("SupQTY").Value = 25
                    Find(Of Button)(frm, "btnSaveOrderSup").PerformClick()
                    Assert.Equal("The order exceeds the budget by R875.00!", Harness.LastMessage())

                    ' Stationery, Grade R (budget 2500): 20 x 145 is over.
                    Find(Of TabControl)(frm, "ctLTSM").SelectedTab = Find(Of TabPage)(frm, "StationeryOrder")
                    Pick(frm, "cmbStatYear", Now.Year.ToString)
                    Pick(frm, "cmbOrderTypeSt", "Grade R")
                    Pick(frm, "cmbStationeryType", "Pack")
                    ' Row 3 of the Pack list is used: 20 x 145 = 2900 against the 2500 Grade R
                    ' stationery budget, which is over by 400.00.
                    ClickRow(Find(Of DataGridView)(frm, "dgvStationer"), 3)
                    Find(Of DataGridView)(frm, "dgvOrderStationer").Rows(0).Cells("BQTY").Value = 20
                    Find(Of Button)(frm, "btnSavStationeryOrder").PerformClick()
                    Assert.Equal("The order exceeds the stationery budget by R400.00!", Harness.LastMessage())
                End Sub)
        ' Both refused saves leave a zero quantity total in their tables.
        Assert.Equal(0L, libr.GetResult(strOrderDB, "Select Sum(QTY) From tbl_Supplementary").Tables(0).Rows(0)(0))
        Assert.Equal(0L, libr.GetResult(strOrderDB, "Select Sum(QTY) From tbl_OrderStationery").Tables(0).Rows(0)(0))
    End Sub

    <Fact> Public Sub SupplementaryOrderSavedPrintedExportedUploaded()
        RunLTSM(Sub(frm)
                    Find(Of TabControl)(frm, "ctLTSM").SelectedTab = Find(Of TabPage)(frm, "TabPage1")
                    Pick(frm, "cmbOrderYearSup", Now.Year.ToString)
                    Pick(frm, "cmbOrderTypeSup", "Other Grades")
                    Dim dgvList As DataGridView = Find(Of DataGridView)(frm, "dgvSupplementaryList")
                    ' Six supplementary books are listed for other grades, and the ISBN text
                    ' narrows them to two.
                    Assert.Equal(6, dgvList.Rows.Count)
                    Find(Of TextBox)(frm, "txtISBNSup").Text = "97801904"
                    Find(Of Button)(frm, "btnGoSup").PerformClick()
                    Assert.Equal(2, dgvList.Rows.Count)
                    ClickRow(dgvList, 0)
                    ClickRow(dgvList, 1)
                    ' Clicking row 1 twice refuses the second click, so the grid holds two lines
                    ' plus four summary rows.
                    ClickRow(dgvList, 1)
                    Assert.Contains("Item not inserted!", Harness.Messages)
                    Dim dgvOrder As DataGridView = Find(Of DataGridView)(frm, "dgvGenerateOrderSup")
                    Assert.Equal(6, dgvOrder.Rows.Count)
                    dgvOrder.Rows(0).Cells("SupQTY").Value = 2
                    dgvOrder.Rows(1).Cells("SupQTY").Value = 3
                    Find(Of Button)(frm, "btnSaveOrderSup").PerformClick()
                    Assert.Equal("2 Record(s) succesfully saved!", Harness.LastMessage())
                    ' 2 and 3 copies cost 1119.85 in all, so row 5 shows 85000 - 1119.85 =
                    ' 83880.15.
                    Assert.Equal("83880.15", dgvOrder.Rows(5).Cells("SupTotal").Value)

                    Assert.Equal(2, Print(frm, "btnPrintOrderSup"))
                    Assert.Equal("dtSchoolSupplementaryOrder", MyVar.dtPrintReport.TableName)
                    Assert.Equal(1119.85, MyVar.dtPrintReport.Rows(0)("GrandTotal"))
                    ' The export has seven lines, and the upload reports two records, which the
                    ' store then holds.
                    Assert.Equal(7, Export(frm, "btnExportOrderSup").Length)
                    Find(Of Button)(frm, "btnUploadOrderSup").PerformClick()
                    Assert.Equal("2 Records succesfully uploaded!", Harness.LastMessage())
                    Assert.Equal(2, StoreRows("LTSMOrdersSupplementary").Rows.Count)

                    ' Deleting the first line removes it from both the grid and the database. The
                    ' remaining sum of 569.85 shows that line cost 1119.85 - 569.85 = 550.00.
                    ClickRow(dgvOrder, 0)
                    Find(Of Button)(frm, "btnDeleteOrderSup").PerformClick()
                    Assert.Equal(5, dgvOrder.Rows.Count)
                End Sub)
        Assert.Equal(569.85, CDbl(libr.GetResult(strOrderDB, "Select Sum(TotalPrice) From tbl_Supplementary").Tables(0).Rows(0)(0)))
    End Sub

    <Fact> Public Sub StationeryOrderSavedPrintedExportedUploaded()
        RunLTSM(Sub(frm)
                    Find(Of TabControl)(frm, "ctLTSM").SelectedTab = Find(Of TabPage)(frm, "StationeryOrder")
                    Pick(frm, "cmbStatYear", Now.Year.ToString)
                    Pick(frm, "cmbOrderTypeSt", "Other Grades")
                    Pick(frm, "cmbStationeryType", "== All Stationery Type ==")
                    Dim dgvList As DataGridView = Find(Of DataGridView)(frm, "dgvStationer")
                    ' All stationery types list seven items, and Pack lists four.
                    Assert.Equal(7, dgvList.Rows.Count)
                    Pick(frm, "cmbStationeryType", "Pack")
                    Assert.Equal(4, dgvList.Rows.Count)
                    ClickRow(dgvList, 0)
                    ClickRow(dgvList, 1)
                    Dim dgvOrder As DataGridView = Find(Of DataGridView)(frm, "dgvOrderStationer")
                    ' The stationery grid has no summary rows, so two clicks give two rows.
                    Assert.Equal(2, dgvOrder.Rows.Count)
                    dgvOrder.Rows(0).Cells("BQTY").Value = 5
                    dgvOrder.Rows(1).Cells("BQTY").Value = 5
                    Find(Of Button)(frm, "btnSavStationeryOrder").PerformClick()
                    Assert.Equal("2 Record(s) succesfully saved!", Harness.LastMessage())

                    Assert.Equal(2, Print(frm, "btnPrintStationeryOrder"))
                    Assert.Equal("dtSchoolStationeryOrder", MyVar.dtPrintReport.TableName)
                    ' Balance 21875 is 24000 - 2125, so the two lines of five items cost 2125.00
                    ' together.
                    Assert.Equal(21875.0, MyVar.dtPrintReport.Rows(0)("Balance"))
                    ' The export for the two items has three lines.
                    Assert.Equal(3, Export(frm, "btnExportStationery").Length)
                    Find(Of Button)(frm, "btnUploadStationeryOrder").PerformClick()
                    Assert.Equal("2 Record(s) succesfully uploaded!", Harness.LastMessage())
                    Assert.Equal(2, StoreRows("LTSMStationeryOrders").Rows.Count)

                    ClickRow(dgvOrder, 0)
                    Find(Of Button)(frm, "btnDeleteStationery").PerformClick()
                    ' One item is left after the delete, and the saved row read after closing
                    ' carries UploadVersion 17.0.0.
                    Assert.Equal(1, dgvOrder.Rows.Count)
                End Sub)
        Assert.Equal("17.0.0", libr.GetResult(strOrderDB, "Select UploadVersion From tbl_OrderStationery").Tables(0).Rows(0)(0))
    End Sub

    <Fact> Public Sub CatalogVerifyCorrectsAndUpdatesARow()
        RunLTSM(Sub(frm)
                    ' The verify form opens during btnVerify below, so its answer is queued first.
                    ' It lists 11 books, shows the first book's subject, corrects its description
                    ' and saves.
                    Harness.Answers.Enqueue(Sub(f)
                                                Dim dgvBooks As DataGridView = Find(Of DataGridView)(f, "dgvTextBookList")
                                                Assert.Equal(11, dgvBooks.Rows.Count)
                                                ClickRow(dgvBooks, 0)
                                                Assert.Equal("Life Sciences", Find(Of ComboBox)(f, "cmbSubject").Text)
                                                Find(Of Button)(f, "btnCorrect").PerformClick()
                                                Find(Of TextBox)(f, "txtBookDesc").Text = "Focus Life Sciences Grade 10"
                                                Find(Of Button)(f, "btnSave").PerformClick()
                                                f.Close()
                                            End Sub)
                    Find(Of Button)(frm, "btnVerify").PerformClick()
                End Sub)
        ' Exactly two messages appear, in order: the verification and the update.
        Assert.Equal({"Correctly Verified!!", "Updated!!"}, Harness.Messages)
        ' The edit lands on MaterialID 1009, with Validate and Corrected both stored as 1.
        Dim drBook As DataRow = libr.GetResult("CheckToolDataSet.mdb", "Select MaterialDesc, Validate, Corrected From LearnerMaterial Where MaterialID = 1009").Tables(0).Rows(0)
        Assert.Equal({"Focus Life Sciences Grade 10", "1", "1"}, {drBook(0).ToString, drBook(1).ToString, drBook(2).ToString})
    End Sub
End Class
