' Imports LTSM order exports from Access files into the consolidated database, then lets the user
' assign those orders to book sellers and search them by publisher or seller. On load the form
' fills the order grid, the year list and the book seller list, and reads the district from the
' login data set. The district, APO and circuit combos narrow the grid to per-circuit or
' per-school totals. A grid click puts the institution name in a text box, which the link button
' uses to find the schools whose orders get the chosen seller's id. Both the seller list and the
' publisher combo rely on their item index matching the row index of the data sets held in the
' fields.
Imports System.Data.OleDb

Imports itextsharp.text
Imports itextsharp.text.pdf
Imports System.IO

Public Class LTSMIntegrator
    ''' <summary>
    ''' Shared helper for every query and update below; each call names the Access file it works on.
    ''' </summary>
    Dim libr As New Library
    ''' <summary>
    ''' Book sellers loaded at form load. Row i matches item i of lsbBookSellers, so the link and
    ''' search buttons can turn a list index into a BookSellerID.
    ''' </summary>
    Dim dsBookSeller As New DataSet
    ''' <summary>
    ''' Filled only when the search criteria combo picks publishers; its row order matches
    ''' cmbCriteriaResults so a selected index maps to a PublisherID.
    ''' </summary>
    Dim dsPublisher As New DataSet
    Dim dsBudget As New DataSet
    Private Sub LTSMIntegrator_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' LoadValues is called before any query on libr is made.
        libr.LoadValues()
        LoadOrders()
        loadYears()
        LoadBookSellers()
        ' The district is the fifth column of the first row of the login data set; the APO,
        ' circuit and search lookups all filter on this text box.
        txtDistrict.Text = MyVar.dsLogin.Tables(0).Rows(0).Item(4).ToString
    End Sub

    ''' <summary>
    ''' Doubles each single quote so the value can sit inside a quoted SQL literal, e.g. St. Mary's
    ''' becomes St. Mary''s. Nothing is passed back unchanged.
    ''' </summary>
    Private Function SqlText(ByVal value As String) As String
        If value Is Nothing Then Return value
        Return value.Replace("'", "''")
    End Function

    ''' <summary>
    ''' True only for a non-empty string made of the characters 0 to 9, so "12a", "-5" and "" all
    ''' give False. The upload uses it before writing EmisNo into SQL without quotes.
    ''' </summary>
    Private Function IsDigits(ByVal value As String) As Boolean
        If String.IsNullOrEmpty(value) Then Return False
        For Each c As Char In value
            If c < "0"c OrElse c > "9"c Then Return False
        Next
        Return True
    End Function

    Private Sub btnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse.Click
        FolderBrowserDialog1.ShowDialog()
        ' The folder path is taken even when the dialog is cancelled; the listing below then works
        ' on whatever path is set.
        Me.txtLTSMOrdersFolder.Text = FolderBrowserDialog1.SelectedPath
        ListOrderExports()
    End Sub
    ''' <summary>
    ''' Rebuilds the list box with every file in the chosen folder that passes ValidateFile; any
    ''' error, such as a missing folder, is shown in a message box and leaves the list as already
    ''' cleared or untouched.
    ''' </summary>
    Public Sub ListOrderExports()
        Try
            Dim arrFiles As String() = Directory.GetFiles(txtLTSMOrdersFolder.Text)
            lsbLTSMOrders.Items.Clear()
            For Each File As String In arrFiles
                If ValidateFile(File) = True Then
                    lsbLTSMOrders.Items.Add(File)
                End If
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' A file counts as an export only when its full path contains both ".mdb" and "LTSMExport"
    ''' (case-sensitive) and a query for OrderID and BooksAvail on tblOrders runs without throwing;
    ''' the rows read are not checked.
    ''' </summary>
    Public Function ValidateFile(ByVal strFile As String) As Boolean
        Dim ds As New DataSet
        If strFile.Contains(".mdb") And strFile.Contains("LTSMExport") Then
            Try
                Dim strSql As String = "Select OrderID, BooksAvail from tblOrders"
                ds = libr.GetResult(strFile, strSql)
                Return True
            Catch ex As Exception
                Return False
            End Try
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Copies every row of tblOrders from each listed export into tbl_Orders of the consolidated
    ''' file, turning the publisher name into a PublisherID and leaving the seller id at 0 until
    ''' btnLinkOrder sets it.
    ''' </summary>
    Private Sub btnUpload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpload.Click
        Dim Unitprice, TotalPrice As Double
        Dim dsOrders As New DataSet
        Dim dsPublisher As New DataSet
        ' Publishers are read once before the loop and reused for every row of every file.
        dsPublisher = GetPublishers()
        Dim PubID As Integer = 0
        Dim Cnt As Integer = 0
        Dim intRes As Integer
        Dim intLines = lsbLTSMOrders.Items.Count
        If intLines > 0 Then
            For Cnt = 0 To intLines - 1
                ' Selecting each file in turn shows in the list which export is being read.
                lsbLTSMOrders.SelectedIndex = Cnt
                ' Column order here fixes the Item indexes 0 to 13 read below.
                Dim Str As String = "SELECT OrderID, EmisNo, ISBN, TextBookDesc, Author, Publisher, LearnerNo, BooksAvail, QTY, UnitPrice, TotalPrice, OrderDate, DataYear, MType FROM tblOrders"
                dsOrders = libr.GetResult(lsbLTSMOrders.Items.Item(Cnt).ToString.Trim, Str)
                Dim Counts = dsOrders.Tables(0).Rows.Count
                If Counts > 0 Then
                    Dim j As Integer
                    For j = 0 To Counts - 1
                        Dim OrderID As Integer = dsOrders.Tables(0).Rows(j).Item(0)
                        Dim EmisNo As String = dsOrders.Tables(0).Rows(j).Item(1).ToString
                        Dim ISBN As String = dsOrders.Tables(0).Rows(j).Item(2).ToString
                        Dim TextBookDesc As String = dsOrders.Tables(0).Rows(j).Item(3).ToString
                        Dim Author As String = dsOrders.Tables(0).Rows(j).Item(4).ToString
                        Dim Publisher As String = dsOrders.Tables(0).Rows(j).Item(5).ToString
                        Dim LearnerNo As Integer = dsOrders.Tables(0).Rows(j).Item(6)
                        Dim BooksAvail As Integer = dsOrders.Tables(0).Rows(j).Item(7)
                        Dim QTY As Integer = dsOrders.Tables(0).Rows(j).Item(8)
                        Unitprice = dsOrders.Tables(0).Rows(j).Item(9)
                        TotalPrice = dsOrders.Tables(0).Rows(j).Item(10)
                        Dim OrderDate As String = dsOrders.Tables(0).Rows(j).Item(11).ToString
                        Dim DataYear As Integer = dsOrders.Tables(0).Rows(j).Item(12)
                        Dim MType As String = dsOrders.Tables(0).Rows(j).Item(13).ToString
                        ' Reset per row so a row whose publisher is not found gets 0 instead of
                        ' the previous row's id.
                        PubID = 0
                        ' DataTable.Select filter syntax also uses quoted literals, so the name
                        ' goes through SqlText. If several publishers share a name, the last match
                        ' wins.
                        Dim publishers() As DataRow = dsPublisher.Tables(0).Select("PubName = '" & SqlText(Publisher) & "'")
                        For Each dtrow As DataRow In publishers
                            PubID = dtrow("PublisherID")
                        Next

                        Try
                            ' Rows whose EmisNo is not all digits are not inserted, since EmisNo
                            ' goes into the VALUES list as a bare number.
                            If IsDigits(EmisNo) Then
                                Dim StrSQL As String
                                StrSql = "INSERT INTO tbl_Orders([OrderID],[EmisNo],[BSID],[PubID],[ISBN],[Material_Desc],[MType],[Author],[QTY], UnitPrice, TotalPrice,[OrderDate],[LearnerNo],[BookAvail]) "
                                ' Prices are written with the invariant culture so the decimal
                                ' mark is always a dot; 12.5 stays "12.5" rather than "12,5",
                                ' which SQL would read as two values.
                                StrSql = StrSql & "VALUES(" & OrderID & ", " & EmisNo & ", 0 ," & PubID & ",'" & SqlText(ISBN) & "','" & SqlText(TextBookDesc) & "','" & SqlText(MType) & "','" & SqlText(Author) & "', " & QTY & ", " & Unitprice.ToString(System.Globalization.CultureInfo.InvariantCulture) & ", " & TotalPrice.ToString(System.Globalization.CultureInfo.InvariantCulture) & ",'" & SqlText(OrderDate) & "', " & LearnerNo & "," & BooksAvail & ")"
                                intRes = libr.Updater("LTSM_Consolidate.mdb", StrSql)
                            End If
                        Catch ex As Exception
                        End Try
                    Next
                End If
            Next
            ' After a completed For loop Cnt equals intLines, so this message appears whenever at
            ' least one file was listed, however many rows were inserted.
            If Cnt > 0 Then
                MessageBox.Show("Data Imported!")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Builds an empty table with one column per name; DataColumnCollection.Add with only a name
    ''' makes String columns, so values copied in later are held as text.
    ''' </summary>
    Public Function CreateDataTable(ByVal strDTName As String, ByVal strDataColumns() As String) As DataTable
        Dim myDT As New DataTable(strDTName)
        Dim Cnt As Integer
        For Cnt = 0 To strDataColumns.Length - 1
            myDT.Columns.Add(strDataColumns(Cnt))
        Next
        Return myDT
    End Function
    ''' <summary>
    ''' Appends one row to dt for each row of the first table in ds. Cols maps target position to
    ''' source column: with {0, 5, 4}, source columns 0, 5 and 4 fill target columns 0, 1 and 2. dt
    ''' needs at least Cols.Count columns.
    ''' </summary>
    Public Function AddDataRows(ByVal dt As DataTable, ByVal ds As DataSet, ByVal Cols() As Integer) As DataTable
        Dim ColCount As Integer
        Dim RecordCount As Integer = ds.Tables(0).Rows.Count
        Dim ColumnCount As Integer = Cols.Count()
        Dim ColID As Integer
        Dim myDR As DataRow
        For Count As Integer = 0 To RecordCount - 1
            myDR = dt.NewRow()
            For ColCount = 0 To ColumnCount - 1
                ColID = Cols(ColCount)
                myDR(ColCount) = ds.Tables(0).Rows(Count).Item(ColID)
            Next
            dt.Rows.Add(myDR)
        Next
        Return dt
    End Function


    ''' <summary>
    ''' Fills the dsBookSeller field and the seller list from the same rows in the same order; when
    ''' no rows come back the list keeps its old items.
    ''' </summary>
    Public Sub LoadBookSellers()
        Dim Str As String = "SELECT tbl_BookSellers.BookSellerID, tbl_BookSellers.BSName, tbl_BookSellers.BSAddress, tbl_BookSellers.BSManager, tbl_BookSellers.BSContact, tbl_BookSellers.DistrictName  FROM tbl_BookSellers"
        dsBookSeller = libr.GetResult("LTSM_Consolidate.mdb", Str)
        Dim Count = dsBookSeller.Tables(0).Rows.Count
        If Count > 0 Then
            lsbBookSellers.Items.Clear()
            For i As Integer = 0 To Count - 1
                lsbBookSellers.Items.Add(dsBookSeller.Tables(0).Rows(i).Item(1).ToString)
            Next
        End If
    End Sub
    Public Sub loadYears()
        ' Offers the current year and the next; each call adds both again, and only form load
        ' calls it.
        cmbYear.Items.Add(Date.Now.Year.ToString)
        cmbYear.Items.Add((Date.Now.Year + 1).ToString)
    End Sub
    ''' <summary>
    ''' Shows every consolidated order in the grid as ID, TextBook and ISBN.
    ''' </summary>
    Public Sub LoadOrders()
        Dim dsLoadOrders As New DataSet
        Dim dtPub As New DataTable
        dsLoadOrders = GetOrders()

        Dim cols As String() = New String(2) {"ID", "TextBook", "ISBN"}
        ' Indexes into GetOrders' column list: 0 is OrderID, 5 is Material_Desc and 4 is ISBN.
        Dim myCols As Integer() = New Integer(2) {0, 5, 4}

        ' AddDataRows writes by position, so both arrays must be the same length.
        If cols.Count() = myCols.Count() Then
            dtPub = CreateDataTable("TextBooks", cols)
            dtPub = AddDataRows(dtPub, dsLoadOrders, myCols)
            dgvAssignOrders.DataSource = dtPub
        Else
            MessageBox.Show("Make sure columns are equeal!")
        End If
    End Sub
    Public Function GetOrders() As Object
        Dim dsOrders As New DataSet
        Dim strSql As String = "SELECT Tbl_Orders.OrderID, Tbl_Orders.EmisNo, Tbl_Orders.BSID, Tbl_Orders.PubID, Tbl_Orders.ISBN, Tbl_Orders.Material_Desc, Tbl_Orders.MType, Tbl_Orders.Author, Tbl_Orders.Pub_Year, Tbl_Orders.QTY, Tbl_Orders.UnitPrice, Tbl_Orders.TotalPrice, Tbl_Orders.OrderDate, Tbl_Orders.LearnerNo, Tbl_Orders.BookAvail, Tbl_Orders.UserName, Tbl_Orders.OPudStatus, Tbl_Orders.OBSStatus FROM Tbl_Orders"
        dsOrders = libr.GetResult("LTSM_Consolidate.mdb", strSql)
        Return dsOrders
    End Function
    Public Function GetBookSellers() As Object
        Dim dsBookSellers As New DataSet
        Dim strSql As String = "SELECT tbl_BookSellers.BookSellerID, tbl_BookSellers.BSName, tbl_BookSellers.BSAddress, tbl_BookSellers.BSManager, tbl_BookSellers.BSContact, tbl_BookSellers.DistrictName FROM tbl_BookSellers"
        dsBookSellers = libr.GetResult("LTSM_Consolidate.mdb", strSql)
        Return dsBookSellers
    End Function
    Public Function GetPublishers() As DataSet
        Dim dsPublishers As New DataSet
        Dim strSql As String = "SELECT tbl_Publisher.PublisherID, tbl_Publisher.PubName, tbl_Publisher.PubManager, tbl_Publisher.PubContact FROM tbl_Publisher"
        dsPublishers = libr.GetResult("LTSM_Consolidate.mdb", strSql)
        Return dsPublishers
    End Function
    Public Function GetBudget() As DataSet
        Dim dsBudget As New DataSet
        ' Reads through libr.GetDataSet by name rather than by SQL text against an Access file.
        dsBudget = libr.GetDataSet("sp_GetBudget")
        Return dsBudget
    End Function

    Private Sub ctLTSMIntegrator_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctLTSMIntegrator.SelectedIndexChanged
        ' Each tab change reloads APOs; LoadAPO adds only names not already in the combo, so
        ' switching tabs does not duplicate them.
        LoadAPO()
    End Sub
    Public Function GetAPOs(ByVal strDisrtict As String) As DataSet
        Dim dsAPOs As New DataSet
        ' The district filter is read from txtDistrict.
        Dim strSql As String = "SELECT DISTINCT tbl_SchoolInfo.APO FROM tbl_SchoolInfo Where District = '" & SqlText(Me.txtDistrict.Text) & "'"
        dsAPOs = libr.GetResult("LTSM_Consolidate.mdb", strSql)
        Return dsAPOs
    End Function
    Public Function GetCircuit(ByVal strDistrict As String, ByVal strApo As String) As DataSet
        Dim dsCircuit As New DataSet
        ' Circuits come from the given APO; when the APO is empty the query falls back to every
        ' circuit in the district, which cmbOrderLevel relies on by passing "".
        Dim strSql As String = "SELECT DISTINCT tbl_SchoolInfo.Circuit FROM tbl_SchoolInfo Where APO = '" & SqlText(strApo) & "'"
        If strApo = "" Then strSql = "SELECT DISTINCT tbl_SchoolInfo.Circuit FROM tbl_SchoolInfo Where District = '" & SqlText(strDistrict) & "'"
        dsCircuit = libr.GetResult("LTSM_Consolidate.mdb", strSql)
        Return dsCircuit
    End Function
    Public Sub LoadCircuit()
        Dim dsCircuit = New DataSet
        dsCircuit = GetCircuit(txtDistrict.Text, cmbAPO.Text)
        Dim intCount = dsCircuit.Tables(0).Rows.Count
        ' The circuit combo is cleared only when the query returns rows, so an APO with no
        ' circuits leaves the previous list in place.
        If intCount > 0 Then
            cmbCircuit.Items.Clear()
            For i As Integer = 0 To intCount - 1
                cmbCircuit.Items.Add(dsCircuit.Tables(0).Rows(i).Item(0).ToString)
            Next
        End If
    End Sub
    Public Sub LoadAPO()
        Dim dsApo = New DataSet
        dsApo = GetAPOs(txtDistrict.Text)
        Dim intCount = dsApo.Tables(0).Rows.Count
        If intCount > 0 Then
            For i As Integer = 0 To intCount - 1
                If Not cmbAPO.Items.Contains(dsApo.Tables(0).Rows(i).Item(0).ToString) Then cmbAPO.Items.Add(dsApo.Tables(0).Rows(i).Item(0).ToString)
            Next
        End If
    End Sub
    Public Sub LoadCircuitOrders()
        Dim dsCircuitOrders As New DataSet
        ' Totals quantity and price per circuit for the selected APO by joining schools to orders
        ' on EmisNo. Circuit is aliased Institute so it lands in grid column 0.
        Dim StrSql As String = "SELECT tbl_SchoolInfo.Circuit As Institute, Sum(Tbl_Orders.QTY) AS QTYSum, Sum(Tbl_Orders.TotalPrice) AS TotalAmount FROM tbl_SchoolInfo INNER JOIN Tbl_Orders ON tbl_SchoolInfo.EmisNo = Tbl_Orders.EmisNo WHERE (((tbl_SchoolInfo.APO)='" & SqlText(cmbAPO.Text) & "'))GROUP BY tbl_SchoolInfo.Circuit"
        dsCircuitOrders = libr.GetResult("LTSM_Consolidate.mdb", StrSql)
        dgvAssignOrders.DataSource = dsCircuitOrders.Tables(0)
    End Sub
    Public Sub LoadSchoolsOrders()
        Dim dsSchoolOrders As New DataSet
        ' Same totals per school within the selected circuit; the school name becomes column 0.
        Dim StrSql As String = "SELECT tbl_SchoolInfo.SchoolName As Institute, Sum(Tbl_Orders.QTY) AS QTYSum, Sum(Tbl_Orders.TotalPrice) AS TotalAmount FROM tbl_SchoolInfo INNER JOIN Tbl_Orders ON tbl_SchoolInfo.EmisNo = Tbl_Orders.EmisNo WHERE (((tbl_SchoolInfo.Circuit)='" & SqlText(cmbCircuit.Text) & "')) GROUP BY tbl_SchoolInfo.SchoolName"
        dsSchoolOrders = libr.GetResult("LTSM_Consolidate.mdb", StrSql)
        dgvAssignOrders.DataSource = dsSchoolOrders.Tables(0)
    End Sub
    Private Sub btnGetOrders_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetOrders.Click
        ' With a circuit chosen the grid shows schools; with only an APO it shows circuits.
        ' btnLinkOrder tests the same two conditions, so it knows which name the grid holds.
        If cmbAPO.Text <> "" And cmbCircuit.Text <> "" Then
            LoadSchoolsOrders()
        End If
        If cmbAPO.Text <> "" And cmbCircuit.Text = "" Then
            LoadCircuitOrders()
        End If
    End Sub

    Private Sub cmbAPO_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbAPO.SelectedIndexChanged
        LoadCircuit()
    End Sub

    Private Sub dgvOrders_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvAssignOrders.CellClick
        Dim CurrentBody As Integer = dgvAssignOrders.CurrentCell.RowIndex
        ' Column 0 holds the Institute alias from the grouped queries, a school or circuit name
        ' that btnLinkOrder then looks up.
        txtInstitution.Text = CStr(dgvAssignOrders.Rows(CurrentBody).Cells(0).Value)
    End Sub

    Private Sub lsbBookSellers_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lsbBookSellers.SelectedIndexChanged
        Dim CurrentBody As Integer = lsbBookSellers.SelectedIndex
        txtBookSeller.Text = lsbBookSellers.Items(CurrentBody).ToString
    End Sub

    ''' <summary>
    ''' Gives every order of the selected institution the selected book seller's id. The institution
    ''' name is matched as a school name or a circuit name depending on the APO and circuit combos,
    ''' and each EmisNo found updates all orders of that school.
    ''' </summary>
    Private Sub btnLinkOrder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLinkOrder.Click
        Dim dsOrderInstitution As New DataSet
        Dim strSql As String = ""
        If cmbAPO.Text <> "" And cmbCircuit.Text <> "" Then
            strSql = "Select tbl_SchoolInfo.EmisNo FROM tbl_SchoolInfo WHERE SchoolName='" & SqlText(txtInstitution.Text) & "'"
        End If
        If cmbAPO.Text <> "" And cmbCircuit.Text = "" Then
            strSql = "Select tbl_SchoolInfo.EmisNo FROM tbl_SchoolInfo WHERE Circuit='" & SqlText(txtInstitution.Text) & "'"
        End If
        dsOrderInstitution = libr.GetResult("LTSM_Consolidate.mdb", strSql)
        Dim dbSellerID, intRes As Integer
        Dim strOrderNo As String
        Dim Cnt As Integer
        Dim CurrentBook As Integer = lsbBookSellers.SelectedIndex
        If CurrentBook < 0 Then
            MessageBox.Show("Select a book seller!")
            Exit Sub
        End If
        ' The list index is also the row index in dsBookSeller, because both were filled from the
        ' same rows by LoadBookSellers.
        dbSellerID = CInt(dsBookSeller.Tables(0).Rows(CurrentBook).Item(0))
        Dim intLines = dsOrderInstitution.Tables(0).Rows.Count
        If intLines > 0 Then
            For Cnt = 0 To intLines - 1
                ' Despite its name this holds a school's EmisNo, used to select its orders.
                strOrderNo = dsOrderInstitution.Tables(0).Rows(Cnt).Item(0).ToString

                Dim strUpdate As String = "UPDATE Tbl_Orders SET Tbl_Orders.BSID = " & dbSellerID & " WHERE Tbl_Orders.EmisNo='" & SqlText(strOrderNo) & "'"
                intRes = libr.Updater("LTSM_Consolidate.mdb", strUpdate)
            Next
            ' Cnt equals intLines here, so the message appears whenever at least one school
            ' matched.
            If Cnt > 0 Then
                MessageBox.Show("Orders Assigned to Book Seller!")
            End If
        End If
    End Sub

    Private Sub btnSearchOrders_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchOrders.Click
        If ValidateSerch() = True Then
            Dim dsSearchInfo As New DataSet
            Dim intPubID, intSellerID As Integer
            Dim strAPO As String
            Dim strCircuit As String
            ' Criteria index 0 means publisher; any other choice means book seller, and the id not
            ' searched on is passed as 0.
            If cmbOrderCriteria.SelectedIndex = 0 Then
                ' Reads the dsPublisher field that cmbOrederCriteria filled, whose rows line up
                ' with cmbCriteriaResults.
                intPubID = dsPublisher.Tables(0).Rows(cmbCriteriaResults.SelectedIndex).Item(0)
                intSellerID = 0
            Else
                intPubID = 0
                ' Seller ids come from dsBookSeller loaded at form load, built with the same query
                ' text that fills the criteria combo for sellers.
                intSellerID = dsBookSeller.Tables(0).Rows(cmbCriteriaResults.SelectedIndex).Item(0)
            End If
            ' Level index 0 searches by APO; otherwise by circuit, and the other level is passed
            ' as "".
            If cmbOrderLevel.SelectedIndex = 0 Then
                strAPO = cmbLevelResults.Text
                strCircuit = ""
            Else
                strAPO = ""
                strCircuit = cmbLevelResults.Text
            End If
            dsSearchInfo = CType(libr.GetProvincialOrders(intPubID, intSellerID, txtDistrict.Text, strAPO, strCircuit), DataSet)
            dgvSearchOrder.DataSource = dsSearchInfo.Tables(0)
        End If
    End Sub
    ''' <summary>
    ''' Checks the four search combos in screen order and stops at the first empty one, focusing it
    ''' and turning it yellow.
    ''' </summary>
    Public Function ValidateSerch() As Boolean
        If cmbOrderCriteria.Text = "" Then
            cmbOrderCriteria.Focus()
            cmbOrderCriteria.BackColor = Color.Yellow
            Return False
        ElseIf cmbOrderLevel.Text = "" Then
            cmbOrderLevel.Focus()
            cmbOrderLevel.BackColor = Color.Yellow
            Return False
        ElseIf cmbCriteriaResults.Text = "" Then
            cmbCriteriaResults.Focus()
            cmbCriteriaResults.BackColor = Color.Yellow
            Return False
        ElseIf cmbLevelResults.Text = "" Then
            cmbLevelResults.Focus()
            cmbLevelResults.BackColor = Color.Yellow
            Return False
        Else
            Return True
        End If
    End Function

    Private Sub cmbOrederCriteria_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbOrderCriteria.SelectedIndexChanged
        Dim dsOrder As New DataSet
        Dim intCrit As Integer = cmbOrderCriteria.SelectedIndex
        If intCrit = 0 Then
            ' Publishers are kept in the field so the search can map the selected index back to a
            ' PublisherID.
            dsPublisher = GetPublishers()
            dsOrder = dsPublisher
        Else
            ' Book sellers go only into the local set; the search reads seller ids from
            ' dsBookSeller instead.
            dsOrder = CType(GetBookSellers(), DataSet)
        End If
        Dim intLines As Integer = dsOrder.Tables(0).Rows.Count
        Dim Cnt As Integer
        ' Cleared before refilling so picking a new criterion drops the previous names.
        cmbCriteriaResults.Items.Clear()
        If intLines > 0 Then
            For Cnt = 0 To intLines - 1
                cmbCriteriaResults.Items.Add(dsOrder.Tables(0).Rows(Cnt).Item(1).ToString)
            Next
        Else
            MessageBox.Show("No data found!")
        End If
    End Sub

    Private Sub cmbOrderLevel_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbOrderLevel.SelectedIndexChanged
        Dim dsOrder As New DataSet
        Dim intCrit As Integer = cmbOrderLevel.SelectedIndex
        If intCrit = 0 Then
            dsOrder = GetAPOs(txtDistrict.Text)
        Else
            ' The empty APO makes GetCircuit list every circuit in the district.
            dsOrder = GetCircuit(txtDistrict.Text, "")
        End If
        Dim intLines As Integer = dsOrder.Tables(0).Rows.Count
        Dim Cnt As Integer
        cmbLevelResults.Items.Clear()
        If intLines > 0 Then
            For Cnt = 0 To intLines - 1
                cmbLevelResults.Items.Add(dsOrder.Tables(0).Rows(Cnt).Item(0).ToString)
            Next
        Else
            MessageBox.Show("No data found!")
        End If
    End Sub

    Private Sub dgvAssignOrders_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvAssignOrders.CellContentClick

    End Sub

    Private Sub btnPrintOrders_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintOrders.Click

    End Sub
End Class
