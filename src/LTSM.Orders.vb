Imports SAMSCheckToolTORBETIX.CheckToolDataSet
Imports SAMSCheckToolTORBETIX.CheckToolDataSetTableAdapters
Imports System.Windows.Forms
Imports System.Data
Imports System.Data.OleDb
Imports iTextSharp.text
Imports iTextSharp.text.pdf

Partial Public Class LTSM
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the supplementary order grid. The last four grid rows are summary rows (grand total,
    ''' budget, textbook spend, remaining), and every row above them is an order line.
    ''' </summary>
    Public Sub EncapsulateSupplementary()
        ' Total is the running sum of the unrounded line totals. Only the text written into the
        ' line cells and summary cells is rounded to two decimals.
        Dim Total As Double
        Dim AmountSpentOnTextBooks As Double
        Dim TotalPrice As Double = 0
        Dim intRowCount As Integer
        Dim i, x As Integer
        Dim countRow As Integer = 0
        Dim Qty As Double
        intRowCount = dgvGenerateOrderSup.Rows.Count
        ' Index of the last order line. With 10 rows, lines are 0..5 and summary rows are 6..9.
        Dim last As Integer = intRowCount - 5

        ' countRow is 0, so the loop covers every order line. With four rows or fewer, last is
        ' negative, the loop is skipped and Total stays 0.
        For i = countRow To last
            For x = 2 To 4
                If IsDBNull(dgvGenerateOrderSup.Rows(i).Cells(x).Value) Then
                    dgvGenerateOrderSup.Rows(i).Cells(x).Value = 0
                End If
            Next
            ' The line total is quantity times unit price: 3 at 12.50 gives 37.5.
            TotalPrice = (Convert.ToDouble(dgvGenerateOrderSup.Rows(i).Cells("SupQTY").Value) * (Convert.ToDouble(dgvGenerateOrderSup.Rows(i).Cells("SupPrice").Value)))
            Total = Total + TotalPrice
            dgvGenerateOrderSup.Rows(i).Cells("SupTotal").Value = TotalPrice.ToString("0.00")

        Next

        ' This is the textbook spend for the supplementary tab's own type and year, summed from
        ' saved tblOrders rows.
        AmountSpentOnTextBooks = GetAmountSpentOnTextBooks(cmbOrderTypeSup.Text, cmbOrderYearSup.Text)
        ' dbAmountSpentTB is shared. Encapsulate sets it to the textbook grid total, and
        ' btnPrintOrderSup_Click prints it as AmountSpent, so the value depends on which of the
        ' two methods ran last.
        dbAmountSpentTB = CDbl(AmountSpentOnTextBooks)
        ' Any other order type leaves the four summary rows unchanged.
        If cmbOrderTypeSup.Text = "Grade R" Then
            ' Summary rows are counted from the end. With 10 rows, row 6 takes the grand total, 7
            ' the budget, 8 the textbook spend and 9 the remaining amount.
            dgvGenerateOrderSup.Rows(intRowCount - 4).Cells("SupTotal").Value = Total.ToString("0.00") 'Grand total
            dgvGenerateOrderSup.Rows(intRowCount - 3).Cells("SupTotal").Value = dbGradeRBudget.ToString("0.00") 'Budget
            dgvGenerateOrderSup.Rows(intRowCount - 2).Cells("SupTotal").Value = AmountSpentOnTextBooks.ToString("0.00") 'Amount Spent on textbooks
            ' The sum of the two spends is rounded to two decimals before it is subtracted. Budget
            ' 1000, Total 150.256 and spend 600 give 750.256, rounded to 750.26, so the last row
            ' shows 249.74.
            dgvGenerateOrderSup.Rows(intRowCount - 1).Cells("SupTotal").Value = (dbGradeRBudget - (CDbl((Total + AmountSpentOnTextBooks).ToString("0.00")))).ToString("0.00") 'Grant total
        ElseIf cmbOrderTypeSup.Text = "Other Grades" Then
            dgvGenerateOrderSup.Rows(intRowCount - 4).Cells("SupTotal").Value = Total.ToString("0.00") 'Grand total
            ' dbBudget, dbGradeRBudget and dbSpecialBudget come from the latest FinancialPeriod
            ' row that LTSM_Load reads.
            dgvGenerateOrderSup.Rows(intRowCount - 3).Cells("SupTotal").Value = dbBudget.ToString("0.00") 'Budget
            dgvGenerateOrderSup.Rows(intRowCount - 2).Cells("SupTotal").Value = AmountSpentOnTextBooks.ToString("0.00") 'Amount Spent on textbooks
            dgvGenerateOrderSup.Rows(intRowCount - 1).Cells("SupTotal").Value = (dbBudget - (CDbl((Total + AmountSpentOnTextBooks).ToString("0.00")))).ToString("0.00") 'Grant total
        ElseIf cmbOrderTypeSup.Text = "Special Order" Then
            dgvGenerateOrderSup.Rows(intRowCount - 4).Cells("SupTotal").Value = Total.ToString("0.00") 'Grand total
            ' Special orders are checked against the SpecialSupp column of that row.
            dgvGenerateOrderSup.Rows(intRowCount - 3).Cells("SupTotal").Value = dbSpecialBudget.ToString("0.00") 'Budget
            dgvGenerateOrderSup.Rows(intRowCount - 2).Cells("SupTotal").Value = AmountSpentOnTextBooks.ToString("0.00") 'Amount Spent on textbooks
            dgvGenerateOrderSup.Rows(intRowCount - 1).Cells("SupTotal").Value = (dbSpecialBudget - (CDbl((Total + AmountSpentOnTextBooks).ToString("0.00")))).ToString("0.00") 'Grant total
        End If
    End Sub
    Public Sub DeleteOrders(ByVal intYear As Integer)
        Dim intResult As Integer
        Dim strUpdate As String
        ' Keeps only the given year's rows and removes material orders from every other year.
        strUpdate = "Delete * from MaterialOrders where DataYear <> " & intYear
        ' The delete runs against the shared CheckToolDataSet.mdb and not against the per-school
        ' file in strPath.
        intResult = libr.Updater("CheckToolDataSet.mdb", strUpdate)
    End Sub

    ''' <summary>
    ''' Header texts go in row 1, and grid row i goes in sheet row i + 2. Excel stays open and
    ''' visible for the user.
    ''' </summary>
    Public Sub ExportToExcel(ByVal dgv As System.Windows.Forms.DataGridView)

        ' The Finally block restores the normal cursor whether the export succeeds or fails.
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
        Dim x As Microsoft.Office.Interop.Excel.Application
        Dim wb As Microsoft.Office.Interop.Excel.Workbook
        Dim ws As Microsoft.Office.Interop.Excel.Worksheet
        ' Each call starts a new Excel instance, which gets its own new workbook.
        x = New Microsoft.Office.Interop.Excel.Application
        ' Int16 counters limit the export to 32767 rows and columns. A larger grid overflows, and
        ' the error is only shown in the message box.
        Dim i As Int16
        Dim c As Int16
        Dim RC As Int16
        Dim CC As Int16

        Try
            Dim CU As Int16
            wb = x.Workbooks.Add
            ws = wb.Worksheets(1)
            ' Excel is made visible before the cells are filled, so the user sees the sheet while
            ' it is being written.
            x.Visible = True
            ' RC and CC are last indexes, not counts. An empty grid gives RC = -1, so only the
            ' header row is written.
            RC = dgv.RowCount - 1
            CC = dgv.Columns.Count - 1

            With ws
                .Cells.Select()
                .Cells.Delete()
                For CU = 0 To CC
                    ' Excel cells are 1-based and grid columns are 0-based, so grid column 0 goes
                    ' to sheet column 1.
                    .Cells(1, CU + 1).Value = dgv.Columns(CU).HeaderText
                Next

                For i = 0 To RC
                    For c = 0 To CC
                        ' Values are copied as they are. For the order grids this includes the
                        ' four summary rows and the text totals.
                        .Cells(i + 2, c + 1).value = dgv.Rows(i).Cells(c).Value
                    Next
                Next
                .Rows("1:1").Font.FontStyle = "Bold"
                .Rows("1:1").Font.Size = 10
                ' Columns are sized after every value is in, so the widths fit the data that was
                ' written.
                .Cells.Columns.AutoFit()
                .Cells.Select()
                .Cells.EntireColumn.AutoFit()
                ' The selection is left on the top-left cell.
                .Cells(1, 1).Select()
            End With
        Catch ex As Exception
            ' Any failure, COM errors from Excel included, is shown with its message, and the
            ' method then returns normally.
            MsgBox("Export Excel Error " & ex.Message)
        Finally
            Cursor.Current = Cursors.Default
            x = Nothing
        End Try

    End Sub

    Public Sub UploadProgress(ByVal intTotalRows As Integer, ByVal intIndex As Integer)
        Dim progress As Double
        ' Percentage after finishing row intIndex, which starts at 0. Row 4 of 10 gives 50.
        ' intTotalRows must be positive.
        progress = ((intIndex + 1) / intTotalRows) * 100
        ' CInt rounds to the nearest integer, and halves go to the even number: 1 of 8 gives 12.5,
        ' which is shown as 12. An intIndex at or past intTotalRows gives a value above 100.
        pgUploads.Value = CInt(progress)
    End Sub

    Public Sub UpdateProgress(ByVal intTotalRows As Integer, ByVal intIndex As Integer)
    End Sub

    Public Sub DeleteStationeryOrder(ByVal strEmisNo As String)
        Try
            ' A new service proxy is made for each call. An exception is only shown, so
            ' btnUploadStationeryOrder_Click goes on to the upload.
            Dim objs As New ALTS.Service1
            Dim intResults As Integer
            intResults = objs.DeleteStationeryOrder(strEmisNo)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Public Sub UploadStationeryOrder(ByVal ds As DataSet, ByVal strEmisNo As String)
        Try
            Dim objs As New ALTS.Service1
            Dim intResults, intRes As Integer
            Dim strUpdate As String
            ' The whole DataSet read in btnUploadStationeryOrder_Click is sent. The count the
            ' service returns decides both the message and the local stamp below.
            intResults = objs.UploadLTSMStationeryOrders(ds, strEmisNo) 'Add

            ' The local upload date and version are stamped only when the service reports at least
            ' one record. This UPDATE has no WHERE, so every row in the table gets the same stamp.
            If intResults > 0 Then
                MessageBox.Show(intResults & " Record(s) succesfully uploaded!")
                ' The date is written as month/day/year with a 24-hour clock and the invariant
                ' culture, inside # delimiters (the Access date literal form), so it reads the
                ' same under any regional setting.
                strUpdate = "Update tbl_OrderStationery Set UploadDate = #" & Date.Now.ToString("MM/dd/yyyy HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) & "# ,UploadVersion = '17.0.0'"
                ' The stamp is written to the per-school file at strPath, the same file the
                ' uploaded rows were read from.
                intRes = libr.Updater(strPath, strUpdate)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Public Sub DeleteOrder(ByVal strEmisNo As String)
        Try
            Dim objs As New ALTS.Service1
            Dim intResults As Integer
            ' btnUploadOrder_Click calls this just before UploadOrder. A failure here is shown,
            ' and the upload still runs.
            intResults = objs.DeleteOrder(strEmisNo)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Public Sub UploadOrder(ByVal ds As DataSet, ByVal strEmisNo As String)
        Try
            Dim objs As New ALTS.Service1
            Dim intResults, uploaddate As Integer
            Dim strUpdate As String
            ' This sends every tblOrders row that btnUploadOrder_Click read, for all years and all
            ' types.
            intResults = objs.UploadLTSMOrders(ds, strEmisNo) 'Add

            ' Same rule as for stationery: a zero or negative result from the service leaves
            ' tblOrders unstamped and shows nothing.
            If intResults > 0 Then
                MessageBox.Show(intResults & " Record(s) succesfully uploaded!")
                ' This uses the same invariant # date literal as the stationery stamp.
                strUpdate = "Update tblOrders Set UploadDate = #" & Date.Now.ToString("MM/dd/yyyy HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) & "# ,UploadVersion = '17.0.0'"
                uploaddate = libr.Updater(strPath, strUpdate)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Public Sub DeleteOrderSupplent(ByVal strEmisNo As String)
        Try
            Dim objs As New ALTS.Service1
            Dim intResults As Integer
            ' This clears the school's supplementary rows on the service before
            ' btnUploadOrderSup_Click sends the new set.
            intResults = objs.DeleteSupplementaryOrder(strEmisNo)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Public Sub UploadOrderSupplement(ByVal ds As DataSet, ByVal strEmisNo As String)
        Try
            Dim objs As New ALTS.Service1
            Dim intResults, uploadDate As Integer
            Dim strUpdate As String
            ' The DataSet holds all of tbl_Supplementary, for every year and every order type.
            intResults = objs.UploadLTSMOrdersSupplementary(ds, strEmisNo) 'Add
            ' Stamps all of tbl_Supplementary, and only after a positive service result.
            If intResults > 0 Then
                MessageBox.Show(intResults & " Records succesfully uploaded!")
                strUpdate = "Update tbl_Supplementary Set UploadDate = #" & Date.Now.ToString("MM/dd/yyyy HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) & "# ,UploadVersion = '17.0.0'"
                uploadDate = libr.Updater(strPath, strUpdate)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Public Sub UploadTBInventory(ByVal ds As DataSet, ByVal strEmisNo As String)
        Try
            Dim objs As New ALTS.Service1
            Dim intResults As Integer
            ' The inventory comes from LSMQuantities in strSourceDB and is read in
            ' ctLTSM_SelectedIndexChanged. No local table is stamped afterwards.
            intResults = objs.UploadLTSMInventory(ds, strEmisNo) 'Add
            If intResults > 0 Then
                MessageBox.Show(intResults & " Records succesfully uploaded!")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Public Sub loadTypes()
        Dim iCount, i As Integer
        ' dsBookTypes is a form-level field, so the last loaded type list stays available after
        ' this method ends.
        dsBookTypes = GetBookType()
        iCount = dsBookTypes.Tables(0).Rows.Count
        If iCount > 0 Then
            ' The list is rebuilt only when types exist. Otherwise it keeps its earlier items. The
            ' placeholder always sits at index 0.
            cmbOrderType.Items.Clear()
            cmbOrderType.Items.Add(" == Select Type == ")
            For i = 0 To iCount - 1
                ' Column 0 holds MType. Values are trimmed so that trailing spaces in the
                ' catalogue do not add look-alike entries.
                cmbOrderType.Items.Add(dsBookTypes.Tables(0).Rows(i)(0).ToString.Trim)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Adds UploadVersion and UploadDate to tbl_OrderStationery in older databases. Both upload
    ''' stamps need these columns.
    ''' </summary>
    Private Sub ModifyTable()
        Dim conString, strOrderExist, strDateExist As String
        Dim cmdOExist, cmdDExist As OleDbCommand
        Dim connOExist, connDExist As OleDbConnection
        Dim adptrOExist, adptrDExist As OleDbDataAdapter
        Dim dsOExist, dsDExist As DataSet
        Dim strColumn As String
        Dim bByec As Boolean
        Dim intResult As Integer

        ' The query only tests whether the column exists. The rows it returns are never used.
        strOrderExist = "Select UploadVersion From tbl_OrderStationery"


        ' This uses the ACE OLEDB provider on the per-school Access file in strPath. LTSM_Load
        ' calls CheckFileExistance to prepare that file before it calls this method.
        conString = "Provider=Microsoft.ACE.OLEDB.12.0; Data Source=" & strPath & ";Jet OLEDB:Database Password=YourDatabasePassword;"
        connOExist = New OleDbConnection(conString)
        cmdOExist = New OleDbCommand()
        cmdOExist.Connection = connOExist
        cmdOExist.CommandText = strOrderExist
        cmdOExist.CommandType = CommandType.Text
        dsOExist = New DataSet()
        ' The adapter opens and closes the connection itself during Fill.
        adptrOExist = New OleDbDataAdapter(cmdOExist)
        Try

            ' In Access, selecting a column that does not exist fails with a "No value given..."
            ' parameter error. That text is the only sign used for a missing column. Any other
            ' failure is silently ignored.
            adptrOExist.Fill(dsOExist)
        Catch ex As Exception
            ' The match is case-sensitive and depends on the provider's English message text.
            bByec = ex.Message.Contains("No value")

            If bByec = True Then
                strColumn = "ALTER TABLE tbl_OrderStationery ADD COLUMN UploadVersion TEXT(255)"

                ' The ALTER goes through libr.Updater on the same file, not through this
                ' connection.
                intResult = libr.Updater(strPath, strColumn)
            End If
        End Try

        ' This check is separate from the first one, so a database missing just one of the two
        ' columns still gets only that column added.
        strDateExist = "Select UploadDate From tbl_OrderStationery"


        ' The second probe gets its own new connection, command and adapter.
        connDExist = New OleDbConnection(conString)
        cmdDExist = New OleDbCommand()
        cmdDExist.Connection = connDExist
        cmdDExist.CommandText = strDateExist
        cmdDExist.CommandType = CommandType.Text
        dsDExist = New DataSet()
        adptrDExist = New OleDbDataAdapter(cmdDExist)
        Try

            adptrDExist.Fill(dsDExist)
        Catch ex As Exception
            bByec = ex.Message.Contains("No value")
            If bByec = True Then
                ' UploadDate is a DateTime column, so it holds the # date literals that the upload
                ' stamps write.
                strColumn = "ALTER TABLE tbl_OrderStationery ADD COLUMN UploadDate DateTime"

                intResult = libr.Updater(strPath, strColumn)
            End If


        End Try

    End Sub

    'Starting of LTSM Code
    Private Sub UploadBudgetTransfer()
        Dim strInsert As String
        Dim intResult, intExist As Integer
        Dim AmountSpentOnStationery As Double
        Dim AmountSpentOnTextBooks As Double
        Dim dsTextBook As New DataSet
        Dim dsSupplementary As New DataSet

        intResult = 0
        ' Both spends are read for the textbook tab's type and year before any branch runs.
        AmountSpentOnTextBooks = GetAmountSpentOnTextBooks(cmbTypeOfOrder.Text)
        ' AmountSpentOnStationery holds the supplementary spend from tbl_Supplementary.
        AmountSpentOnStationery = GetAmountSpentOnSupplementary(cmbTypeOfOrder.Text)


        Try
            If cmbTypeOfOrder.Text = "Other Grades" Then
                ' Leftover = budget - (textbooks + stationery). With 1000, 600 and 100 it is 300.
                ' CurrentBudget becomes 700 and 300 is added to StationeryBudget.
                TransferAmount = dbBudget - (AmountSpentOnTextBooks + AmountSpentOnStationery) ' dictates the amount to be transferred

                ' The BalanceTransfer=False condition makes this a one-time change. Running it
                ' again updates 0 rows and shows "Transfer Already done!".
                strInsert = "UPDATE FinancialPeriod SET BalanceTransfer= True,CurrentBudget = " & (AmountSpentOnTextBooks + AmountSpentOnStationery).ToString(System.Globalization.CultureInfo.InvariantCulture) & ",StationeryBudget=" & (dbBudgetStationery + TransferAmount).ToString(System.Globalization.CultureInfo.InvariantCulture) & " Where EmisNo = '" & strEmisCode & "' and BalanceTransfer=False"
                ' FinancialPeriod is in CheckToolDataSet.mdb. dbBudget and dbBudgetStationery keep
                ' their loaded values in memory until LTSM_Load runs again.
                intResult = libr.Updater("CheckToolDataSet.mdb", strInsert)
            ElseIf cmbTypeOfOrder.Text = "Grade R" Then
                ' Grade R uses its own budget pair. With dbGradeRBudget 500, textbooks 200 and
                ' stationery 50, the leftover is 250, so GradeRTextBook becomes 250 and 250 is
                ' added to GradeRStationery.
                TransferAmount = dbGradeRBudget - (AmountSpentOnTextBooks + AmountSpentOnStationery) ' dictates the amount to be transferred

                ' BalanceTransferR is a separate flag, so the Grade R transfer and the Other
                ' Grades transfer can each happen once, independently of each other.
                strInsert = "UPDATE FinancialPeriod SET BalanceTransferR= True,GradeRTextBook = " & (AmountSpentOnTextBooks + AmountSpentOnStationery).ToString(System.Globalization.CultureInfo.InvariantCulture) & ",GradeRStationery=" & (dbGradeRStationery + TransferAmount).ToString(System.Globalization.CultureInfo.InvariantCulture) & " Where EmisNo = '" & strEmisCode & "' and BalanceTransferR=False"
                intResult = libr.Updater("CheckToolDataSet.mdb", strInsert)
            Else
                ' -7 stands for an invalid order type, so neither result message below is shown.
                intResult = -7
                MessageBox.Show("Please select 'Grade R' or 'Other Grade'!")

            End If

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

        ' A positive result means the FinancialPeriod row was updated. A result of 0 means the
        ' flag was already set.
        If intResult > 0 Then
            MessageBox.Show("Textbook balance Transfer succesfully!")
        ElseIf intResult = 0 Then
            MessageBox.Show("Transfer Already done!")

        End If

    End Sub
    Public Sub TransferBalance(ByVal strPaths As String)
        Dim strInsert, strMaterialID, strUpdate, strDescr, intEmis As String
        Dim intResult, intColumn, updateResult, intMat, intOrderType, ISBN, intAvail, intQTY, intUpdate, intExist, intYear As Integer
        Dim dbTP, dbUP As Double
        Dim dtDates As DateTime
        Dim dsCheck, dsCheck2, dsOrderChange As New DataSet

        Dim TransferAmount2, Price As Double

        Const strAuthor As String = ""
        strDescr = ""
        Dim strCategory, Title As String
        Dim strPublisher As String = ""

        'GetAmountSpentOnTextBooks
        Dim AmountSpentOnTextBooks As Double

        ' This is the spend for the textbook tab's type and year. GetAmountSpentOnTextBooks leaves
        ' out the transfer line itself by its MaterialID.
        AmountSpentOnTextBooks = GetAmountSpentOnTextBooks(cmbTypeOfOrder.Text)
        ' The balance is saved as an order line with MaterialID and ISBN 100000, using 1 as QTY
        ' and the leftover as unit and total price. Grid totals that include it then add up to the
        ' budget.
        intMat = 100000
        ' The EMIS code is held as a string and is quoted in the insert.
        intEmis = strEmisCode


        Title = "Balance Tranfer"
        strCategory = "Financial"

        strDescr = "Balance Transfer"
        ISBN = 100000

        intAvail = 0
        intQTY = 0
        intUpdate = 1
        ' With budget 1000 and 600 spent on textbooks, the line is 1 x 400 = 400.
        TransferAmount2 = dbBudget - AmountSpentOnTextBooks
        Price = dbBudget - AmountSpentOnTextBooks
        TransferAmount = dbBudget - AmountSpentOnTextBooks

        Try
            ' By column order, LearnerNo gets 0, BooksAvail gets 0 and QTY gets 1. Subject holds
            ' the description and MType the category.
            strInsert = _
            "Insert Into tblOrders (MaterialID, OrderType, EmisNo, ISBN, TextBookDesc, Subject, MType, Author, Publisher, LearnerNo, BooksAvail, QTY, UnitPrice, TotalPrice, OrderDate, DataYear) " & _
            "Values(" & intMat & ", '" & cmbTypeOfOrder.Text & "', '" & intEmis & "', '" & ISBN & "', '" & Title & "', '" & strDescr & "', '" & strCategory & "', '" & strAuthor & "', '" & strPublisher & _
            "', " & intAvail & ", " & intQTY & ", " & intUpdate & ", " & TransferAmount2.ToString(System.Globalization.CultureInfo.InvariantCulture) & ", " & Price.ToString(System.Globalization.CultureInfo.InvariantCulture) & ", '" & DateTime.Now.ToShortDateString & "', " & Convert.ToInt32(cmbOrderYear.Text) & ")"
            ' The line is written to the file passed in strPaths. An exception is shown in full
            ' and leaves intColumn at 0.
            intColumn = libr.Updater(strPaths, strInsert)

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
        If intColumn > 0 Then
            ' intExist starts at 0 on each call, so it becomes 1 only when the insert reports a
            ' row.
            intExist += 1
        End If
        If intExist > 0 Then
            MessageBox.Show("Transfer Saved succesfully!")
            ' This recomputes the order grid's summary rows, clears the per-item controls and
            ' enables upload, print and export, with the export button in yellow.
            Encapsulate()
            ResetControls()
            btnUploadOrder.Enabled = True
            btnPrintOrders.Enabled = True
            btnExportOrder.Enabled = True
            btnExportOrder.BackColor = Color.Yellow

        End If
    End Sub

    ''' <summary>
    ''' The textbook twin of EncapsulateSupplementary, on dgvGenerateOrder. It works from the grid
    ''' only, so QTY edits not yet saved count. The last four rows are summary rows (grand total,
    ''' budget, supplementary spend, balance), and every row above them is an order line.
    ''' </summary>
    Public Sub Encapsulate()
        Dim Total As Double
        Dim AmountSpentOnSupplementary As Double
        Dim TotalPrice As Double = 0
        Dim dbOrderBudget As Double
        Dim intRowCount As Integer
        Dim i As Integer
        Dim strCell As String
        intRowCount = dgvGenerateOrder.Rows.Count
        ' Index of the last order line, as in EncapsulateSupplementary.
        Dim last As Integer = intRowCount - 5

        ' Rows 0 to last are order lines. With fewer than five rows, no line is processed and
        ' Total stays 0.
        For i = 0 To last
            For Each strCell In New String() {"LearnerNo", "BookQTY", "QTY", "Price"}
                If IsDBNull(dgvGenerateOrder.Rows(i).Cells(strCell).Value) OrElse dgvGenerateOrder.Rows(i).Cells(strCell).Value Is Nothing OrElse dgvGenerateOrder.Rows(i).Cells(strCell).Value.ToString.Trim = "" Then
                    dgvGenerateOrder.Rows(i).Cells(strCell).Value = 0
                End If
            Next
            ' The line total is QTY times Price: 12 books at 85.50 give 1026.
            TotalPrice = (Convert.ToDouble(dgvGenerateOrder.Rows(i).Cells("QTY").Value) * (Convert.ToDouble(dgvGenerateOrder.Rows(i).Cells("Price").Value)))
            Total = Total + TotalPrice
            ' The total is stored as text with two decimals. UpdateOrders converts it back to a
            ' number when it saves.
            dgvGenerateOrder.Rows(i).Cells("Tprice").Value = TotalPrice.ToString("0.00")
        Next

        AmountSpentOnSupplementary = GetAmountSpentOnSupplementary(cmbTypeOfOrder.Text)
        ' btnPrintOrders_Click prints dbAmountSpentTB as the grand total and dbAmountSpentSup as
        ' AmountSpent, so both fields hold the figures from the latest run.
        dbAmountSpentTB = Total
        dbAmountSpentSup = AmountSpentOnSupplementary
        ' Curriculum extension has no budget, so its balance stays 0 and CheckOverExpenditure passes.
        balanceTextBooks = 0
        ' dbOrderBudget stays 0 for any type other than these two.
        If cmbTypeOfOrder.Text = "Grade R" Then
            dbOrderBudget = dbGradeRBudget
        ElseIf cmbTypeOfOrder.Text = "Other Grades" Then
            dbOrderBudget = dbBudget
        End If

        ' With fewer than four rows there are no summary rows to fill.
        If intRowCount >= 4 Then
            dgvGenerateOrder.Rows(intRowCount - 4).Cells("Tprice").Value = Total.ToString("0.00") 'Grand total
            If cmbTypeOfOrder.Text = "Grade R" Or cmbTypeOfOrder.Text = "Other Grades" Then
                ' The two spends are rounded together before the subtraction. Budget 1000, Total
                ' 400.126 and supplementary 600 give 1000.13, so the balance is -0.13 and
                ' CheckOverExpenditure reports R0.13.
                balanceTextBooks = dbOrderBudget - (CDbl((Total + AmountSpentOnSupplementary).ToString("0.00")))
                dgvGenerateOrder.Rows(intRowCount - 3).Cells("Tprice").Value = dbOrderBudget.ToString("0.00") 'Budget
                dgvGenerateOrder.Rows(intRowCount - 2).Cells("Tprice").Value = AmountSpentOnSupplementary.ToString("0.00") 'Amount Spent on supplementary
                dgvGenerateOrder.Rows(intRowCount - 1).Cells("Tprice").Value = balanceTextBooks.ToString("0.00") 'Balance
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs after Encapsulate. False, with a message, when the textbook total and the supplementary
    ''' spend together are more than the order type's budget.
    ''' </summary>
    Public Function CheckOverExpenditure() As Boolean
        ' Rounding to cents first stops floating-point residue such as -0.0000001 from counting as
        ' overspend.
        If Math.Round(balanceTextBooks, 2) < 0 Then
            ' The negated balance is the overspend, so -0.13 shows as R0.13.
            MessageBox.Show("The order exceeds the budget by R" & (-balanceTextBooks).ToString("0.00") & "!")
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Sets the order database path if it is unset and copies the empty template there the first
    ''' time, like MainMenu.CopyFile. LTSMIntegrator imports files named LTSMExport*.mdb.
    ''' </summary>
    Public Sub CheckFileExistance()
        ' The path is built from strEmisCode only while strPath is still empty, so a path set
        ' elsewhere is kept.
        If strPath = "" Then
            strPath = "C:\ExportData\LTSMExport" & strEmisCode & ".mdb"
        End If
        Try
            If System.IO.File.Exists(strPath) = False Then
                ' The template name is relative, so it is looked up in the current working
                ' directory. File.Copy fails if the target folder is missing; the error is shown
                ' and strPath keeps the new path.
                System.IO.File.Copy("LTSMExport.mdb", strPath)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Saves the QTY and total of every textbook order line (the rows above the four summary rows)
    ''' into tblOrders of strPaths. Run Encapsulate first so the totals are current.
    ''' </summary>
    Public Sub UpdateOrders(ByVal strPaths As String)
        Dim strUpdate As String
        Dim intRowCount, i, intSaved As Integer
        intRowCount = dgvGenerateOrder.Rows.Count
        intSaved = 0

        ' The arguments after the SQL fill the ? marks in order, so they must match it: QTY,
        ' total, material id, year, type.
        strUpdate = "Update tblOrders Set QTY = ?, TotalPrice = ? Where MaterialID = ? And DataYear = ? And OrderType = ?"
        ' Rows from intRowCount - 4 onward are the summary rows, so they are not saved.
        For i = 0 To intRowCount - 5
            ' Each call's result is added to intSaved, and the message reports that sum.
            intSaved += libr.Updater(strPaths, strUpdate, _
                            Convert.ToInt32(dgvGenerateOrder.Rows(i).Cells("QTY").Value), _
                            Convert.ToDouble(dgvGenerateOrder.Rows(i).Cells("Tprice").Value), _
                            Convert.ToInt32(dgvGenerateOrder.Rows(i).Cells("ID").Value), _
                            Convert.ToInt32(cmbOrderYear.Text), _
                            cmbTypeOfOrder.Text)
        Next
        MessageBox.Show(intSaved & " Record(s) succesfully saved!")
    End Sub

    ''' <summary>
    ''' Sum of the saved textbook totals of one order type and year (the textbook tab's year unless
    ''' one is given). The balance transfer line (MaterialID 100000) is not spending.
    ''' </summary>
    Public Function GetAmountSpentOnTextBooks(ByVal strOrderType As String, Optional ByVal strYear As String = Nothing) As Double
        Dim ds As DataSet
        Dim strQuery As String
        ' A missing year means the caller did not pass one. EncapsulateSupplementary passes the
        ' supplementary tab's year instead.
        If strYear Is Nothing Then strYear = cmbOrderYear.Text
        ' A placeholder such as " == Select Year == " is not numeric, so the method returns 0
        ' without running a query.
        If IsNumeric(strYear) = False Then Return 0

        strQuery = "Select Sum(TotalPrice) From tblOrders Where OrderType = ? And DataYear = ? And MaterialID <> 100000"
        ' The query reads the per-school file in strPath, and the values fill the ? marks in
        ' order.
        ds = libr.GetResult(strPath, strQuery, strOrderType, Convert.ToInt32(strYear))
        ' When no rows match, Sum gives one row holding DBNull, which becomes 0 here.
        If ds.Tables.Count = 0 OrElse ds.Tables(0).Rows.Count = 0 OrElse IsDBNull(ds.Tables(0).Rows(0)(0)) Then Return 0
        Return Convert.ToDouble(ds.Tables(0).Rows(0)(0))
    End Function

    ''' <summary>
    ''' Sum of the saved supplementary totals of one order type for the textbook tab's year.
    ''' </summary>
    Public Function GetAmountSpentOnSupplementary(ByVal strOrderType As String) As Double
        Dim ds As DataSet
        Dim strQuery As String
        ' The year comes from the textbook tab's cmbOrderYear, even when the supplementary tab has
        ' another year selected.
        If IsNumeric(cmbOrderYear.Text) = False Then Return 0

        strQuery = "Select Sum(TotalPrice) From tbl_Supplementary Where OrderType = ? And DataYear = ?"
        ds = libr.GetResult(strPath, strQuery, strOrderType, Convert.ToInt32(cmbOrderYear.Text))
        ' No table, no rows or a DBNull sum each give 0.
        If ds.Tables.Count = 0 OrElse ds.Tables(0).Rows.Count = 0 OrElse IsDBNull(ds.Tables(0).Rows(0)(0)) Then Return 0
        Return Convert.ToDouble(ds.Tables(0).Rows(0)(0))
    End Function

    ''' <summary>
    ''' The catalogue's material types, for loadTypes.
    ''' </summary>
    Public Function GetBookType() As DataSet
        ' This reads the shared catalogue database, not strPath.
        Return libr.GetResult("CheckToolDataSet.mdb", "Select Distinct MType From LearnerMaterial Order By MType")
    End Function

    ''' <summary>
    ''' Reloads dgvGenerateOrderSup from tbl_Supplementary for the chosen year and type, appends the
    ''' four summary rows EncapsulateSupplementary fills, and computes the totals.
    ''' </summary>
    Public Sub LoadOrderingSupplementary()
        Dim dsOrderSup As New DataSet
        Dim dtOrderSup As New DataTable
        Dim strQuery As String
        Dim strLabel As String
        ' cols names the seven columns of the grid table, and myCols lists the source column
        ' indexes 0 to 6 in the same order.
        Dim cols As String() = New String(6) {"MaterialID", "Material_Desc", "ISBN", "Publisher", "QTY", "UnitPrice", "TotalPrice"}
        Dim myCols As Integer() = New Integer(6) {0, 1, 2, 3, 4, 5, 6}

        strQuery = "Select MaterialID, Material_Desc, ISBN, Publisher, QTY, UnitPrice, TotalPrice From tbl_Supplementary Where DataYear = ? And OrderType = ? Order By Material_Desc"
        ' The year goes first and the type second, matching the ? order in the query. A
        ' non-numeric year makes Convert.ToInt32 throw.
        dsOrderSup = libr.GetResult(strPath, strQuery, Convert.ToInt32(cmbOrderYearSup.Text), cmbOrderTypeSup.Text)

        dtOrderSup = CreateDataTable("SupplementaryOrder", cols)
        ' Without a result table, the grid gets only the four summary rows.
        If dsOrderSup.Tables.Count > 0 Then
            dtOrderSup = AddDataRows(dtOrderSup, dsOrderSup, myCols)
        End If
        For Each strLabel In New String() {"Grand Total", "Budget", "Amount Spent on Textbooks", "Balance"}
            ' Each label goes into the second column (Material_Desc). MaterialID and the remaining
            ' columns stay empty.
            dtOrderSup.Rows.Add(Nothing, strLabel)
        Next
        dgvGenerateOrderSup.DataSource = dtOrderSup

        ' This runs after binding, because EncapsulateSupplementary works on the grid's rows and
        ' not on the table.
        EncapsulateSupplementary()
        btnSaveOrderSup.Enabled = True
    End Sub

    ''' <summary>
    ''' Clears the per-item state after an item is added or a transfer is saved. The year and type
    ''' combos stay, because the next click reads them again.
    ''' </summary>
    Public Sub ResetControls()
        txtISBN.Text = ""
        txtISBNSup.Text = ""
        ' With all three order grids unselected and their delete buttons disabled, a delete needs
        ' a fresh click on a line.
        dgvGenerateOrder.ClearSelection()
        dgvGenerateOrderSup.ClearSelection()
        dgvOrderStationer.ClearSelection()
        btnDeleteOrder.Enabled = False
        btnDeleteOrderSup.Enabled = False
        btnDeleteStationery.Enabled = False
    End Sub

    ''' <summary>
    ''' Reloads dgvGenerateOrder from tblOrders for the chosen year and type, with the four summary
    ''' rows Encapsulate fills, as LoadOrderingSupplementary does for the supplementary grid.
    ''' </summary>
    Public Sub LoadOrderingTextBooks()
        Dim dsOrder As New DataSet
        Dim dtOrder As New DataTable
        Dim strQuery As String
        Dim strLabel As String
        ' The last two grid columns are named Available and TPrice, while the query returns
        ' BooksAvail and TotalPrice. myCols lists the source indexes 0 to 9 in the same order.
        Dim cols As String() = New String(9) {"MaterialID", "MType", "TextBookDesc", "ISBN", "Subject", "LearnerNo", "Available", "QTY", "UnitPrice", "TPrice"}
        Dim myCols As Integer() = New Integer(9) {0, 1, 2, 3, 4, 5, 6, 7, 8, 9}

        strQuery = "Select MaterialID, MType, TextBookDesc, ISBN, Subject, LearnerNo, BooksAvail, QTY, UnitPrice, TotalPrice From tblOrders Where DataYear = ? And OrderType = ? Order By TextBookDesc"
        ' A non-numeric year makes Convert.ToInt32 throw. cmbTypeOfOrder_SelectedIndexChanged
        ' checks the year before it calls this method.
        dsOrder = libr.GetResult(strPath, strQuery, Convert.ToInt32(cmbOrderYear.Text), cmbTypeOfOrder.Text)

        dtOrder = CreateDataTable("TextBookOrder", cols)
        If dsOrder.Tables.Count > 0 Then
            dtOrder = AddDataRows(dtOrder, dsOrder, myCols)
        End If
        For Each strLabel In New String() {"Grand Total", "Budget", "Amount Spent on Supplementary", "Balance"}
            ' Labels go into the third column (TextBookDesc), and the first two columns stay
            ' empty.
            dtOrder.Rows.Add(Nothing, Nothing, strLabel)
        Next
        dgvGenerateOrder.DataSource = dtOrder

        ' Encapsulate fills the summary rows and sets balanceTextBooks, which CheckOverExpenditure
        ' reads.
        Encapsulate()
        btnValidateOrder.Enabled = True
    End Sub

    ''' <summary>
    ''' Fills dgvTextBookList from the catalogue by material type, grade ("All" for every grade) and ISBN.
    ''' </summary>
    Public Sub LoadTextBookList()
        Dim dsBooks As DataSet
        Dim strQuery As String
        strQuery = "SELECT LearnerMaterial.MaterialID, LearnerMaterial.MType, LearnerMaterial.MaterialDesc, LearnerMaterial.ISBN, tbl_Subjects.Name, LearnerMaterial.Author, LearnerMaterial.Publisher, LearnerMaterial.UnitPrice, LearnerMaterial.Grade" & _
                " FROM tbl_Subjects INNER JOIN LearnerMaterial ON tbl_Subjects.Code = LearnerMaterial.SubjectCode Where LearnerMaterial.MType = ? And (? = 'All' Or LearnerMaterial.Grade = ?) And LearnerMaterial.ISBN Like ? Order By MaterialDesc"
        ' Grade is passed twice. As text it feeds the 'All' test, which is then true for every
        ' row, and through Val it feeds the numeric comparison. An empty ISBN box gives "%%",
        ' which matches any ISBN.
        dsBooks = libr.GetResult("CheckToolDataSet.mdb", strQuery, cmbOrderType.Text, cmbOrderGrade.Text, Val(cmbOrderGrade.Text), "%" & txtISBN.Text & "%")
        dgvTextBookList.DataSource = dsBooks.Tables(0)
        dgvTextBookList.Enabled = True
    End Sub

    ''' <summary>
    ''' Fills dgvSupplementaryList from the supplementary catalogue, by ISBN.
    ''' </summary>
    Public Sub LoadSupplementaryList()
        Dim dsSup As DataSet
        ' An empty ISBN box gives the pattern "%%", which lists the whole supplementary catalogue.
        dsSup = libr.GetResult("CheckToolDataSet.mdb", "Select MaterialID, Material_Desc, ISBN, Publisher, Phase, RType, Language, UnitPrice From SupplementaryMaterial Where ISBN Like ? Order By Material_Desc", "%" & txtISBNSup.Text & "%")
        dgvSupplementaryList.DataSource = dsSup.Tables(0)
    End Sub

    ''' <summary>
    ''' Reloads dgvOrderStationer from tbl_OrderStationery for the chosen year and type.
    ''' </summary>
    Public Sub LoadOrderingStationery()
        ' dsStationeryOrder is a form-level field. The grid is bound straight to its first table
        ' and, unlike the other two order grids, gets no summary rows.
        dsStationeryOrder = libr.GetResult(strPath, "Select StationeryID, Description, LearnerNo, QTY, UnitPrice, TotalPrice From tbl_OrderStationery Where DataYear = ? And OrderType = ? Order By Description", Convert.ToInt32(cmbStatYear.Text), cmbOrderTypeSt.Text)
        dgvOrderStationer.DataSource = dsStationeryOrder.Tables(0)
    End Sub

    ''' <summary>
    ''' The school's current learners in a grade; 0 when the item has no grade.
    ''' </summary>
    Public Function GetLearnerNo(ByVal objGrade As Object) As Integer
        Dim ds As DataSet
        If IsDBNull(objGrade) Then Return 0
        ' This counts learners with Status 'C' in the given grade in strSourceDB, the database
        ' path that LTSM_Load reads from the registry.
        ds = libr.GetResult(strSourceDB, "Select Count(LearnerID) From Learner_Info Where Status = 'C' And Grade = ?", objGrade)
        ' Count returns a single row even when no learner matches, and that row gives 0.
        Return Convert.ToInt32(ds.Tables(0).Rows(0)(0))
    End Function

    ''' <summary>
    ''' Shows an order table in PrintReport with the budget figures and the school's details on every row.
    ''' </summary>
    Public Sub PrintOrder(ByVal ds As DataSet, ByVal strTable As String, ByVal strReport As String, ByVal dbAlloc As Double, ByVal dbTotal As Double, ByVal dbBalance As Double)
        Dim i As Integer
        ' An empty result shows a message and opens no report.
        If ds.Tables(0).Rows.Count = 0 Then
            MessageBox.Show("No data Found!")
            Exit Sub
        End If
        ' Every row gets the same budget figures, school details and report name, so this data
        ' reaches PrintReport together with each order line.
        For i = 0 To ds.Tables(0).Rows.Count - 1
            ds.Tables(0).Rows(i).Item("BudgetAlloc") = dbAlloc
            ds.Tables(0).Rows(i).Item("GrandTotal") = dbTotal
            ds.Tables(0).Rows(i).Item("Balance") = dbBalance
            ds.Tables(0).Rows(i).Item("SchoolName") = MyVar.strSchoolName
            ds.Tables(0).Rows(i).Item("District") = MyVar.strDistrict
            ds.Tables(0).Rows(i).Item("AreaOffice") = MyVar.strAPO
            ds.Tables(0).Rows(i).Item("ReportName") = strReport
        Next
        ' The table is renamed first and then read back by that name into MyVar.dtPrintReport.
        ds.Tables(0).TableName = strTable
        MyVar.dtPrintReport = ds.Tables(strTable)
        ' strReport chooses the report file: "SchoolOrder" opens SchoolOrder.rpt in the Reports
        ' folder.
        MyVar.strReportPath = "C:\Program Files\SAMSCheckToolTORBETIX\Reports\" & strReport & ".rpt"
        Dim PR As New PrintReport
        ' The report window is modal, so the method returns only after it closes.
        PR.ShowDialog()
    End Sub

    'Ending of LTSM Code 

#Region "Button Commands"
    Private Sub BtnTransferBalance_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnTransferBalance.Click
        Dim frmTrans As New TransferBalance
        Dim bCheck, boolRes As Boolean
        ' The dialog is modal, and its choice comes back through MyVar.boolTransfer.
        frmTrans.ShowDialog()
        ' Nothing happens unless the confirmation dialog set MyVar.boolTransfer.
        If MyVar.boolTransfer = True Then
            ' Both combo texts are compared with their placeholder text.
            If cmbOrderYear.Text <> " == Select Year == " Then
                If cmbTypeOfOrder.Text <> " == Select Type == " Then
                    ' Curriculum Extension orders are saved without the over-expenditure check.
                    ' Other types are saved only when CheckOverExpenditure returns True.
                    If cmbTypeOfOrder.SelectedItem = "Curriculum Extension" Then
                        btnUploadOrder.Enabled = True
                        btnPrintOrders.Enabled = True
                        btnExportOrder.Enabled = True
                        ' Encapsulate runs before UpdateOrders so that the saved totals match the
                        ' current QTY values.
                        Encapsulate()
                        CheckFileExistance()
                        UpdateOrders(strPath)
                    Else
                        Encapsulate()
                        ' When the check fails, CheckOverExpenditure has already shown the
                        ' overspend, so the empty Case False adds nothing.
                        bCheck = CheckOverExpenditure()
                        Select Case bCheck
                            Case True
                                CheckFileExistance()
                                UpdateOrders(strPath)
                            Case False
                        End Select
                    End If


                    ' This runs whether or not the orders above were saved.
                    UploadBudgetTransfer()

                Else
                    MessageBox.Show("Select Order Type")
                End If

            Else
                MessageBox.Show("Select Year!")
            End If
        End If


    End Sub

    Private Sub cmbYear_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbYear.SelectedIndexChanged
    End Sub

    Private Sub dgvGenerateOrderSup_CellClick_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvGenerateOrderSup.CellClick
        ' Only order lines can be deleted, not the four summary rows.
        btnDeleteOrderSup.Enabled = (e.RowIndex >= 0 And e.RowIndex < dgvGenerateOrderSup.Rows.Count - 4)
    End Sub

    Private Sub btnTransferSup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTransferSup.Click
        ' Only the textbook tab's transfer button leads to UploadBudgetTransfer.
        MessageBox.Show("Transfer of balance can only be done on Textbooks!")
    End Sub

    Private Sub btnExportOrderSup_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExportOrderSup.Click
        ' The export includes the supplementary grid's four summary rows.
        ExportToExcel(dgvGenerateOrderSup)
    End Sub

    Private Sub btnVerify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVerify.Click
        Dim cCatalog As New CatalogVerify
        cCatalog.ShowDialog()
    End Sub

    Private Sub dgvTextBookList_CellContentClick_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvTextBookList.CellContentClick

    End Sub


    Private Sub GroupBox8_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub dgvSupplementaryList_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvSupplementaryList.CellClick
        Dim intRowInd, strMatID, intEmis, intAvail, intQty, intRes, intYear, intOrdType As Integer
        Dim strType, strQty, strPrice, strTotal, strDate, strMDesc, strISBN, strPublisher, strOrdType As String
        Dim dblAvail, dblQTY, dblPrice, dblTot As Double
        Dim strInsert, strQuery, strUpdate As String

        Dim bCheck As Boolean
        ' CheckOrderTypeSUP decides whether an insert is allowed for the supplementary tab's year
        ' and type.
        bCheck = CheckOrderTypeSUP()
        If bCheck = True Then
            intAvail = 0
            intQty = 0
            intYear = 0
            dblTot = 0

            ' Clicking any cell adds the selected catalogue item as a new supplementary line.
            intRowInd = dgvSupplementaryList.CurrentCell.RowIndex
            ' strMatID is declared Integer, so the cell value is converted implicitly, and a
            ' non-numeric value throws.
            strMatID = dgvSupplementaryList.Rows(intRowInd).Cells("RefNoSup").Value ' Determine temporary choice of material id
            strMDesc = dgvSupplementaryList.Rows(intRowInd).Cells("MDescSup").Value.ToString
            strISBN = dgvSupplementaryList.Rows(intRowInd).Cells("ISBNSup").Value.ToString
            strPublisher = dgvSupplementaryList.Rows(intRowInd).Cells("PublisherSup").Value.ToString
            dblPrice = Convert.ToDouble(dgvSupplementaryList.Rows(intRowInd).Cells("UPriceSup").Value)
            strDate = FormatDateTime(Date.Now, DateFormat.ShortDate)

            ' The line is inserted with quantity 0 (intYear is still 0) and total 0, to be filled
            ' in later. The material id is an Integer, so it is written unquoted. Text fields
            ' double their apostrophes.
            strInsert = "Insert Into tbl_Supplementary (MaterialID, EmisNo, ISBN, Material_Desc, Publisher, QTY, UnitPrice, TotalPrice, OrderDate, DataYear, OrderType) values(" & _
                            strMatID & ", '" & _
                            strEmisCode & "', '" & _
                            strISBN.Replace("'", "''") & "', '" & _
                            strMDesc.Replace("'", "''") & "',  '" & _
                            strPublisher.Replace("'", "''") & "', " & _
                            intYear & ", " & _
                            dblPrice.ToString(System.Globalization.CultureInfo.InvariantCulture) & ", " & _
                            dblTot.ToString(System.Globalization.CultureInfo.InvariantCulture) & ", #" & _
                            Date.Now.ToShortDateString & "#, " & _
                            Convert.ToInt32(cmbOrderYearSup.Text) & ", '" & _
                            cmbOrderTypeSup.Text & "')"


            Try
                ' The insert goes to the per-school file at strPath.
                intRes = libr.Updater(strPath, strInsert)
            Catch ex As Exception
                ' An insert that breaks the table's unique key is reported as an item already on
                ' an order.
                If ex.Message.ToString.IndexOf("The changes", StringComparison.OrdinalIgnoreCase) >= 0 Then
                    MessageBox.Show("Selected Text Book is already added as part of an order!")
                Else
                    MessageBox.Show("Already Selected!")

                End If

            End Try

            ' A failed insert leaves intRes at 0, so "Item not inserted!" follows the error
            ' message.
            If intRes > 0 Then
                LoadOrderingSupplementary()
                ' After a new line is added, export and delete stay disabled until the order is
                ' saved or a line is clicked.
                btnExportOrderSup.Enabled = False
                btnDeleteOrderSup.Enabled = False
            Else
                MessageBox.Show("Item not inserted!")
            End If
            ' The list is reloaded on both success and failure, so the grid always matches the
            ' table.
            LoadOrderingSupplementary()
            ResetControls()

        Else
            MessageBox.Show("Select Correct Order Type!")
        End If
    End Sub

    Private Sub LTSM_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim dsFinancial As DataSet
        Dim intYear, intRows As Integer

        ' GetSetting reads the VB application settings in the registry and returns an empty string
        ' when the key is absent.
        strSourceDB = GetSetting("MivatiaEmis", "Startup", "database", "")
        lblSchoolInfo.Text = strSchoolName
        ' The export file must exist before ModifyTable probes its columns.
        CheckFileExistance()
        ModifyTable()

        ' The school's budgets; the latest financial year's row sets the budget values the orders use.
        dsFinancial = libr.GetResult("CheckToolDataSet.mdb", "Select FYear, DateOpened, CurrentBudget, StationeryBudget, GradeRTextBook, GradeRStationery, SpecialSupp From FinancialPeriod Where EmisNo = ? Order By FYear", strEmisCode)
        dgvFinancialYear.DataSource = dsFinancial.Tables(0)
        intRows = dsFinancial.Tables(0).Rows.Count
        ' When there is no FinancialPeriod row, the budget fields keep their earlier values.
        If intRows > 0 Then
            dbBudget = Convert.ToDouble(dsFinancial.Tables(0).Rows(intRows - 1)("CurrentBudget"))
            dbBudgetStationery = Convert.ToDouble(dsFinancial.Tables(0).Rows(intRows - 1)("StationeryBudget"))
            dbGradeRBudget = Convert.ToDouble(dsFinancial.Tables(0).Rows(intRows - 1)("GradeRTextBook"))
            dbGradeRStationery = Convert.ToDouble(dsFinancial.Tables(0).Rows(intRows - 1)("GradeRStationery"))
            dbSpecialBudget = Convert.ToDouble(dsFinancial.Tables(0).Rows(intRows - 1)("SpecialSupp"))
        End If

        ' Each year combo gets the current year and the next one.
        For intYear = Date.Now.Year To Date.Now.Year + 1
            cmbOrderYear.Items.Add(intYear.ToString)
            cmbOrderYearSup.Items.Add(intYear.ToString)
            cmbStatYear.Items.Add(intYear.ToString)
        Next
        ' This fills cmbOrderType from the catalogue's material types.
        loadTypes()
    End Sub

    Private Sub btnMainMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMainMenu.Click
        Me.Close()
    End Sub

    Private Sub ctLTSM_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctLTSM.SelectedIndexChanged
        Dim dsInventory As DataSet
        ' Only switching to the Stats tab loads the inventory.
        If ctLTSM.SelectedTab Is Stats Then
            ' The inventory is read from strSourceDB, not from the export file.
            dsInventory = libr.GetResult(strSourceDB, "Select ItemID, Item, ISBN, MIQTY, Books, Avail, Loan, Returns, WriteOff, Learners, Price From LSMQuantities Order By Item")
            dgvInventory.DataSource = dsInventory.Tables(0)
            ' The inventory is sent to the web service once per opening of the form.
            If intINventoryCheck = False Then
                UploadTBInventory(dsInventory, strEmisCode)
                intINventoryCheck = True
            End If
        End If
    End Sub

    Private Sub cmbOrderYear_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbOrderYear.SelectedIndexChanged
        ' The grid reloads only when an order type is also selected.
        If cmbTypeOfOrder.SelectedIndex >= 0 Then
            LoadOrderingTextBooks()
        End If
    End Sub

    Private Sub cmbTypeOfOrder_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTypeOfOrder.SelectedIndexChanged
        cmbOrderType.Enabled = True
        ' Balance transfer is offered only for the two budgeted types.
        BtnTransferBalance.Enabled = (cmbTypeOfOrder.Text = "Other Grades" Or cmbTypeOfOrder.Text = "Grade R")
        ' Nothing loads until a numeric year is chosen.
        If IsNumeric(cmbOrderYear.Text) Then
            LoadOrderingTextBooks()
        End If
    End Sub

    Private Sub cmbOrderType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbOrderType.SelectedIndexChanged
        cmbOrderGrade.Enabled = True
        ' The book list also needs a grade, so it loads only once one is chosen.
        If cmbOrderGrade.SelectedIndex >= 0 Then
            LoadTextBookList()
        End If
    End Sub

    Private Sub cmbOrderGrade_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbOrderGrade.SelectedIndexChanged
        LoadTextBookList()
    End Sub

    Private Sub btnGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGo.Click
        LoadTextBookList()
    End Sub

    Private Sub dgvTextBookList_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvTextBookList.CellClick
        Dim drBook As DataRowView
        Dim dsAvail As DataSet
        Dim strInsert As String
        Dim intRes As Integer
        ' A header click gives row -1 and is ignored.
        If e.RowIndex < 0 Then Exit Sub

        If IsNumeric(cmbOrderYear.Text) And cmbTypeOfOrder.SelectedIndex >= 0 Then
            ' The book is added with quantity 0; Save Order saves the quantities typed in the order grid.
            drBook = dgvTextBookList.Rows(e.RowIndex).DataBoundItem
            ' Available copies are summed over every inventory row with this ISBN. When there is
            ' no row the sum is DBNull, which becomes 0 in the insert below.
            dsAvail = libr.GetResult(strSourceDB, "Select Sum(Avail) From LSMQuantities Where ISBN = ?", drBook("ISBN"))
            ' QTY and TotalPrice are a literal 0. The other fourteen values fill the ? marks in
            ' column order, and the subject name goes into Subject.
            strInsert = "Insert Into tblOrders (MaterialID, OrderType, EmisNo, ISBN, TextBookDesc, Subject, MType, Author, Publisher, LearnerNo, BooksAvail, QTY, UnitPrice, TotalPrice, OrderDate, DataYear) Values(?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, 0, ?, 0, ?, ?)"
            intRes = libr.Updater(strPath, strInsert, drBook("MaterialID"), cmbTypeOfOrder.Text, strEmisCode, drBook("ISBN"), drBook("MaterialDesc"), drBook("Name"), drBook("MType"), drBook("Author"), drBook("Publisher"), _
                                  GetLearnerNo(drBook("Grade")), If(IsDBNull(dsAvail.Tables(0).Rows(0)(0)), 0, dsAvail.Tables(0).Rows(0)(0)), drBook("UnitPrice"), Date.Now.ToShortDateString, Convert.ToInt32(cmbOrderYear.Text))
            ' When the insert succeeds, the order grid is reloaded with the new line and fresh
            ' totals.
            If intRes > 0 Then
                LoadOrderingTextBooks()
            Else
                MessageBox.Show("Item not inserted!")
            End If
            ResetControls()
        Else
            MessageBox.Show("Select Year and Order Type!")
        End If
    End Sub

    Private Sub dgvGenerateOrder_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvGenerateOrder.CellClick
        ' Only order lines can be deleted, not the four summary rows.
        btnDeleteOrder.Enabled = (e.RowIndex >= 0 And e.RowIndex < dgvGenerateOrder.Rows.Count - 4)
    End Sub

    Private Sub btnValidateOrder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnValidateOrder.Click
        If IsNumeric(cmbOrderYear.Text) And cmbTypeOfOrder.SelectedIndex >= 0 Then
            ' As in BtnTransferBalance_Click: Curriculum extension has no budget to check.
            Encapsulate()
            If cmbTypeOfOrder.Text = "Curriculum extension" OrElse CheckOverExpenditure() Then
                CheckFileExistance()
                UpdateOrders(strPath)
                ' Upload, print and export are enabled only after a save that passed the check.
                btnUploadOrder.Enabled = True
                btnPrintOrders.Enabled = True
                btnExportOrder.Enabled = True
            End If
        Else
            MessageBox.Show("Select Year and Order Type!")
        End If
    End Sub

    Private Sub btnDeleteOrder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteOrder.Click
        Dim intRowInd As Integer = dgvGenerateOrder.CurrentCell.RowIndex
        ' This deletes every tblOrders row with this MaterialID for the selected year and type.
        libr.Updater(strPath, "Delete From tblOrders Where MaterialID = ? And DataYear = ? And OrderType = ?", Convert.ToInt32(dgvGenerateOrder.Rows(intRowInd).Cells("ID").Value), Convert.ToInt32(cmbOrderYear.Text), cmbTypeOfOrder.Text)
        ' The reload refreshes both the order lines and the summary rows.
        LoadOrderingTextBooks()
        ResetControls()
    End Sub

    Private Sub btnExportOrder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExportOrder.Click
        ExportToExcel(dgvGenerateOrder)
    End Sub

    Private Sub btnPrintOrders_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintOrders.Click
        Dim ds As DataSet
        Dim dbAlloc As Double
        ' dbAlloc stays 0 for types other than Grade R and Other Grades.
        If cmbTypeOfOrder.Text = "Grade R" Then
            dbAlloc = dbGradeRBudget
        ElseIf cmbTypeOfOrder.Text = "Other Grades" Then
            dbAlloc = dbBudget
        End If
        ' The zero and empty columns are placeholders that PrintOrder fills. The first ? is
        ' AmountSpent, filled with dbAmountSpentSup, followed by year and type.
        ds = libr.GetResult(strPath, "Select EmisNo, ISBN, TextBookDesc, Subject, MType, Author, PubYear, Publisher, QTY, UnitPrice, TotalPrice, DataYear, 0.0 As BudgetAlloc, 0.0 As GrandTotal, 0.0 As Balance, '' As SchoolName, '' As District, '' As AreaOffice, '' As ReportName, ? As AmountSpent, UploadDate, UploadVersion From tblOrders Where DataYear = ? And OrderType = ? Order By TextBookDesc", _
                            dbAmountSpentSup, Convert.ToInt32(cmbOrderYear.Text), cmbTypeOfOrder.Text)
        ' dbAmountSpentTB and balanceTextBooks come from the most recent Encapsulate call.
        PrintOrder(ds, "dtSchoolOrder", "SchoolOrder", dbAlloc, dbAmountSpentTB, balanceTextBooks)
    End Sub

    Private Sub btnUploadOrder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUploadOrder.Click
        Dim ds As DataSet
        ' The service keeps one order per school: its rows are deleted, then all of tblOrders is sent.
        ds = libr.GetResult(strPath, "Select OrderID, EmisNo, OrderType, ISBN, TextBookDesc, Subject, MType, Author, Publisher, LearnerNo, BooksAvail, QTY, UnitPrice, TotalPrice, OrderDate, DataYear From tblOrders")
        DeleteOrder(strEmisCode)
        UploadOrder(ds, strEmisCode)
    End Sub

    Private Sub cmbOrderYearSup_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbOrderYearSup.SelectedIndexChanged
        If CheckOrderTypeSUP() Then
            LoadOrderingSupplementary()
        End If
    End Sub

    Private Sub cmbOrderTypeSup_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbOrderTypeSup.SelectedIndexChanged
        ' The catalogue list reloads on every type change, before the order check.
        LoadSupplementaryList()
        dgvSupplementaryList.Enabled = True
        If CheckOrderTypeSUP() Then
            LoadOrderingSupplementary()
        End If
    End Sub

    Private Sub btnGoSup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGoSup.Click
        LoadSupplementaryList()
    End Sub

    Private Sub dgvSupplementaryList_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvSupplementaryList.CellContentClick
        ' dgvSupplementaryList_CellClick adds the item.
    End Sub

    Private Sub btnSaveOrderSup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveOrderSup.Click
        Dim i, intRowCount, intSaved As Integer
        Dim dbBalance As Double
        ' The totals are refreshed first, so the balance check and the saved values use the
        ' current quantities.
        EncapsulateSupplementary()
        intRowCount = dgvGenerateOrderSup.Rows.Count
        ' Val reads the leading number of the remaining-amount text: "-12.50" gives -12.5.
        dbBalance = Val(dgvGenerateOrderSup.Rows(intRowCount - 1).Cells("SupTotal").Value.ToString)
        If dbBalance < 0 Then
            MessageBox.Show("The order exceeds the budget by R" & (-dbBalance).ToString("0.00") & "!")
            Exit Sub
        End If
        ' Rows from intRowCount - 4 onward are summary rows, so they are not saved.
        For i = 0 To intRowCount - 5
            ' SupRefNo holds the MaterialID, and the arguments fill the ? marks in order.
            intSaved += libr.Updater(strPath, "Update tbl_Supplementary Set QTY = ?, TotalPrice = ? Where MaterialID = ? And DataYear = ? And OrderType = ?", _
                            Convert.ToInt32(dgvGenerateOrderSup.Rows(i).Cells("SupQTY").Value), _
                            Convert.ToDouble(dgvGenerateOrderSup.Rows(i).Cells("SupTotal").Value), _
                            Convert.ToInt32(dgvGenerateOrderSup.Rows(i).Cells("SupRefNo").Value), _
                            Convert.ToInt32(cmbOrderYearSup.Text), cmbOrderTypeSup.Text)
        Next
        MessageBox.Show(intSaved & " Record(s) succesfully saved!")
        ' Export becomes available only after a save.
        btnExportOrderSup.Enabled = True
    End Sub

    Private Sub btnDeleteOrderSup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteOrderSup.Click
        Dim intRowInd As Integer = dgvGenerateOrderSup.CurrentCell.RowIndex
        ' This deletes every matching tbl_Supplementary row for that material, year and type.
        libr.Updater(strPath, "Delete From tbl_Supplementary Where MaterialID = ? And DataYear = ? And OrderType = ?", Convert.ToInt32(dgvGenerateOrderSup.Rows(intRowInd).Cells("SupRefNo").Value), Convert.ToInt32(cmbOrderYearSup.Text), cmbOrderTypeSup.Text)
        LoadOrderingSupplementary()
        ResetControls()
    End Sub

    Private Sub btnPrintOrderSup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintOrderSup.Click
        Dim ds As DataSet
        Dim intRowCount As Integer = dgvGenerateOrderSup.Rows.Count
        ' The first ? is AmountSpent, filled with dbAmountSpentTB, followed by year and type.
        ds = libr.GetResult(strPath, "Select EmisNo, ISBN, Material_Desc, Publisher, QTY, UnitPrice, TotalPrice, DataYear, 0.0 As BudgetAlloc, 0.0 As GrandTotal, 0.0 As Balance, '' As SchoolName, '' As District, '' As AreaOffice, '' As ReportName, ? As AmountSpent, UploadDate, UploadVersion From tbl_Supplementary Where DataYear = ? And OrderType = ? Order By Material_Desc", _
                            dbAmountSpentTB, Convert.ToInt32(cmbOrderYearSup.Text), cmbOrderTypeSup.Text)
        ' The budget figures are the summary rows EncapsulateSupplementary filled.
        PrintOrder(ds, "dtSchoolSupplementaryOrder", "SchoolSupplementaryOrder", Val(dgvGenerateOrderSup.Rows(intRowCount - 3).Cells("SupTotal").Value.ToString), _
                   Val(dgvGenerateOrderSup.Rows(intRowCount - 4).Cells("SupTotal").Value.ToString), Val(dgvGenerateOrderSup.Rows(intRowCount - 1).Cells("SupTotal").Value.ToString))
    End Sub

    Private Sub btnUploadOrderSup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUploadOrderSup.Click
        Dim ds As DataSet
        ' This reads every supplementary row, for all years and types.
        ds = libr.GetResult(strPath, "Select SupplementaryID, EmisNo, OrderType, MaterialID, ISBN, Material_Desc, Publisher, QTY, UnitPrice, TotalPrice, OrderDate, DataYear From tbl_Supplementary")
        ' The service rows are cleared first, and then the full set is sent.
        DeleteOrderSupplent(strEmisCode)
        UploadOrderSupplement(ds, strEmisCode)
    End Sub

    Private Sub cmbStatYear_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbStatYear.SelectedIndexChanged
        If ValidationSTOrderOptions() Then
            LoadOrderingStationery()
        End If
    End Sub

    Private Sub cmbOrderTypeSt_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbOrderTypeSt.SelectedIndexChanged
        ' The grids are enabled only when ValidationSTOrderOptions accepts the choice. The
        ' stationery order then also needs a numeric year before it loads.
        If ValidationSTOrderOptions() Then
            dgvStationer.Enabled = True
            dgvOrderStationer.Enabled = True
            If IsNumeric(cmbStatYear.Text) Then
                LoadOrderingStationery()
            End If
        End If
    End Sub

    Private Sub cmbStationeryType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbStationeryType.SelectedIndexChanged
        ' The first item lists every stationery type.
        dsStationery = libr.GetResult("CheckToolDataSet.mdb", "Select StationeryID, Description, UnitPrice, Grade From StationeryMaterial Where (? = 0 Or StationeryType = ?) Order By Description", cmbStationeryType.SelectedIndex, cmbStationeryType.Text)
        dgvStationer.DataSource = dsStationery.Tables(0)
    End Sub

    Private Sub dgvStationer_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvStationer.CellClick
        Dim drItem As DataRowView
        Dim intRes As Integer
        ' A header click gives row -1 and is ignored.
        If e.RowIndex < 0 Then Exit Sub

        If ValidationSTOrderOptions() And IsNumeric(cmbStatYear.Text) Then
            drItem = dgvStationer.Rows(e.RowIndex).DataBoundItem
            ' Eight values fill the ? marks. QTY and TotalPrice are inserted as 0 and are set
            ' later by btnSavStationeryOrder_Click.
            intRes = libr.Updater(strPath, "Insert Into tbl_OrderStationery (StationeryID, EmisNo, Description, LearnerNo, QTY, UnitPrice, TotalPrice, OrderDate, DataYear, OrderType) Values(?, ?, ?, ?, 0, ?, 0, ?, ?, ?)", _
                                  drItem("StationeryID"), strEmisCode, drItem("Description"), GetLearnerNo(drItem("Grade")), drItem("UnitPrice"), Date.Now, Convert.ToInt32(cmbStatYear.Text), cmbOrderTypeSt.Text)
            If intRes > 0 Then
                LoadOrderingStationery()
            Else
                MessageBox.Show("Item not inserted!")
            End If
            ResetControls()
        Else
            MessageBox.Show("Select Year and Order Type!")
        End If
    End Sub

    Private Sub dgvOrderStationer_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvOrderStationer.CellClick
        ' The stationery grid has no summary rows, so any data row can be deleted.
        btnDeleteStationery.Enabled = (e.RowIndex >= 0)
    End Sub

    Private Sub btnSavStationeryOrder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSavStationeryOrder.Click
        Dim i, intSaved As Integer
        Dim dbTotal, dbStBudget As Double
        ' Grade R uses its own stationery budget, and every other type uses dbBudgetStationery.
        If cmbOrderTypeSt.Text = "Grade R" Then
            dbStBudget = dbGradeRStationery
        Else
            dbStBudget = dbBudgetStationery
        End If
        For i = 0 To dgvOrderStationer.Rows.Count - 1
            ' BTotal is stored as a number, not as text: 10 at 4.50 gives 45.
            dgvOrderStationer.Rows(i).Cells("BTotal").Value = Convert.ToDouble(dgvOrderStationer.Rows(i).Cells("BQTY").Value) * Convert.ToDouble(dgvOrderStationer.Rows(i).Cells("PriceUnit").Value)
            dbTotal = dbTotal + Convert.ToDouble(dgvOrderStationer.Rows(i).Cells("BTotal").Value)
        Next
        ' The total is rounded before the comparison: 300.004 rounds to 300 and passes a budget of
        ' 300.
        If Math.Round(dbTotal, 2) > dbStBudget Then
            MessageBox.Show("The order exceeds the stationery budget by R" & (dbTotal - dbStBudget).ToString("0.00") & "!")
            Exit Sub
        End If
        ' When the budget check fails, nothing is saved. Otherwise each row is updated by
        ' StationeryID, year and type.
        For i = 0 To dgvOrderStationer.Rows.Count - 1
            ' STOrderID holds the StationeryID.
            intSaved += libr.Updater(strPath, "Update tbl_OrderStationery Set QTY = ?, TotalPrice = ? Where StationeryID = ? And DataYear = ? And OrderType = ?", _
                            Convert.ToInt32(dgvOrderStationer.Rows(i).Cells("BQTY").Value), _
                            Convert.ToDouble(dgvOrderStationer.Rows(i).Cells("BTotal").Value), _
                            Convert.ToInt32(dgvOrderStationer.Rows(i).Cells("STOrderID").Value), _
                            Convert.ToInt32(cmbStatYear.Text), cmbOrderTypeSt.Text)
        Next
        MessageBox.Show(intSaved & " Record(s) succesfully saved!")
    End Sub

    Private Sub btnDeleteStationery_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteStationery.Click
        Dim intRowInd As Integer = dgvOrderStationer.CurrentCell.RowIndex
        ' This deletes every matching row for that stationery item, year and type.
        libr.Updater(strPath, "Delete From tbl_OrderStationery Where StationeryID = ? And DataYear = ? And OrderType = ?", Convert.ToInt32(dgvOrderStationer.Rows(intRowInd).Cells("STOrderID").Value), Convert.ToInt32(cmbStatYear.Text), cmbOrderTypeSt.Text)
        LoadOrderingStationery()
        ResetControls()
    End Sub

    Private Sub btnExportStationery_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExportStationery.Click
        ExportToExcel(dgvOrderStationer)
    End Sub

    Private Sub btnPrintStationeryOrder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintStationeryOrder.Click
        Dim ds As DataSet
        Dim dbTotal, dbStBudget As Double
        If cmbOrderTypeSt.Text = "Grade R" Then
            dbStBudget = dbGradeRStationery
        Else
            dbStBudget = dbBudgetStationery
        End If
        ds = libr.GetResult(strPath, "Select EmisNo, Description, QTY, UnitPrice, TotalPrice, DataYear, 0.0 As BudgetAlloc, 0.0 As GrandTotal, 0.0 As Balance, '' As SchoolName, '' As District, '' As AreaOffice, '' As ReportName, UploadDate, UploadVersion From tbl_OrderStationery Where DataYear = ? And OrderType = ? Order By Description", _
                            Convert.ToInt32(cmbStatYear.Text), cmbOrderTypeSt.Text)
        ' Compute sums TotalPrice over the printed rows. With no rows, dbTotal stays 0 and
        ' PrintOrder shows its message.
        If ds.Tables(0).Rows.Count > 0 Then dbTotal = Convert.ToDouble(ds.Tables(0).Compute("Sum(TotalPrice)", ""))
        ' The balance is the budget minus the total: 300 and 245 give 55.
        PrintOrder(ds, "dtSchoolStationeryOrder", "SchoolStationeryOrder", dbStBudget, dbTotal, dbStBudget - dbTotal)
    End Sub

    Private Sub btnUploadStationeryOrder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUploadStationeryOrder.Click
        Dim ds As DataSet
        ds = libr.GetResult(strPath, "Select OrderStationeryID, EmisNo, OrderType, StationeryID, Description, LearnerNo, QTY, UnitPrice, TotalPrice, OrderDate, DataYear From tbl_OrderStationery")
        ' The service rows are cleared before the full local table is sent.
        DeleteStationeryOrder(strEmisCode)
        UploadStationeryOrder(ds, strEmisCode)
    End Sub

#End Region
End Class
