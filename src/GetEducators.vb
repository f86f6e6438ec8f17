' Builds a report of current educators from a folder of database files and shows it in a grid. The
' user picks a folder, every file in it is listed, and the count button runs two queries against
' each listed file through Library: one for the school's general details and one for educators
' with status 'C'. Each educator becomes one row of the shared table dt1, with that school's
' details repeated alongside. The grid can then be copied into a new Excel workbook, and a
' checkbox switches the layout between a maximised view and a fixed one.
Imports System.IO
Imports System.Data.OleDb
Public Class GetEducators
#Region "Declarations"
    Dim strConn As String
    ''' <summary>
    ''' Shared result table. Its columns are defined once at load by CreateDataGrid. Its rows are
    ''' emptied and rebuilt on every count run, and it is then bound to dgvEducators.
    ''' </summary>
    Dim dt1 As New DataTable("dsEducators")
    Dim libr As New Library
#End Region
    Private Sub GetEducators_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This must run before any row is added, because rows are added by position. A second call
        ' would throw, since DataTable column names must be unique.
        CreateDataGrid()
    End Sub

    Private Sub btnBrowseSource_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowseSource.Click
        ' Empties the file list first, so picking another folder replaces the earlier list rather
        ' than adding to it.
        Reset()
        FolderBrowserDialog1.ShowDialog()
        ' SelectedPath is read even if the dialog was cancelled. While no folder has been picked
        ' it is empty and nothing is listed.
        Txtpath.Text = FolderBrowserDialog1.SelectedPath
        If Txtpath.Text <> "" Then GetFilesDirectory()
    End Sub

    Private Sub BtnCountValidate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCountValidate.Click
        ' The grid is detached while dt1 is emptied and refilled, and dt1 is bound again after
        ' every file has been read.
        dgvEducators.DataSource = Nothing
        dt1.Rows.Clear()
        ' This is the last index. With an empty list it is -1, so the loop never runs and the grid
        ' is rebound to an empty table.
        Dim intCount As Integer = Lstdatabase.Items.Count - 1
        Dim intRows As Integer
        Dim dsCurrent As DataSet
        Dim dsArch As DataSet
        Dim strDBPath As String
        Dim strRegion As String
        Dim strDistrict As String
        Dim strCircuit As String
        Dim strSchool As String
        Dim strEMIS As String
        Dim strPayPoint As String
        Dim strComponent As String
        Dim strTelNumber As String
        Dim strName As String
        Dim strSurname As String
        Dim strInitials As String
        Dim strIDNumber As String
        Dim strpersal As String
        Dim strGender As String
        Dim strPosition As String

        For i = 0 To intCount

            strDBPath = Lstdatabase.Items(i).ToString
            dsArch = New DataSet
            dsCurrent = New DataSet
            Try
                ' Any exception here, for example from a file in the folder that is not a readable
                ' database, is shown in a message box titled with that path. The loop then moves
                ' on to the next file.
                dsCurrent = GetGeneralInfo(strDBPath)
                dsArch = GetEducatorsDB(strDBPath)
                ' Cleared for each file, so details from the previous database never carry into
                ' this one.
                strRegion = ""
                strDistrict = ""
                strCircuit = ""
                strSchool = ""
                strEMIS = ""
                strPayPoint = ""
                strComponent = ""
                strTelNumber = ""
                strName = ""
                strSurname = ""
                strInitials = ""
                strIDNumber = ""
                strpersal = ""
                strGender = ""
                strPosition = ""
                ' Only the first General_Info row is used. If the table is empty, the school
                ' fields stay blank, but the educators are still listed.
                If dsCurrent.Tables(0).Rows.Count > 0 Then
                    strRegion = dsCurrent.Tables(0).Rows(0).Item("Region").ToString
                    strDistrict = dsCurrent.Tables(0).Rows(0).Item("District").ToString
                    strCircuit = dsCurrent.Tables(0).Rows(0).Item("Circuit").ToString
                    strSchool = dsCurrent.Tables(0).Rows(0).Item("SchoolName").ToString
                    strEMIS = dsCurrent.Tables(0).Rows(0).Item("EmisCode").ToString
                    strPayPoint = dsCurrent.Tables(0).Rows(0).Item("PersalPayPoint").ToString
                    strComponent = dsCurrent.Tables(0).Rows(0).Item("PersalComponent").ToString
                    strTelNumber = dsCurrent.Tables(0).Rows(0).Item("Telephone3").ToString
                End If
                ' Adds one output row per current educator. A database with no current educators
                ' adds nothing, even when it has school details.
                If dsArch.Tables(0).Rows.Count > 0 Then
                    intRows = dsArch.Tables(0).Rows.Count
                    For x = 0 To intRows - 1
                        strName = dsArch.Tables(0).Rows(x).Item("FName").ToString
                        strSurname = dsArch.Tables(0).Rows(x).Item("SName").ToString
                        strInitials = dsArch.Tables(0).Rows(x).Item("Initials").ToString
                        strIDNumber = dsArch.Tables(0).Rows(x).Item("IDNumber").ToString
                        strpersal = dsArch.Tables(0).Rows(x).Item("PersalNumber").ToString
                        strGender = dsArch.Tables(0).Rows(x).Item("Gender").ToString
                        strPosition = dsArch.Tables(0).Rows(x).Item("Actual").ToString
                        ' The values are matched to columns by position, in CreateDataGrid's
                        ' order. So Region lands in the "APO" column, Telephone3 in
                        ' "PrincipalTelNo" and Actual in "Position". Reordering either list
                        ' silently shifts the data.
                        dt1.Rows.Add(strDistrict, strRegion, strCircuit, strEMIS, strSchool, strComponent, strPayPoint, strTelNumber, strSurname, strInitials, strName, strGender, strIDNumber, strpersal, strPosition)

                    Next
                End If
            Catch ex As Exception
                MessageBox.Show(ex.Message, strDBPath, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        Next
        dgvEducators.DataSource = dt1

    End Sub
    ''' <summary>
    ''' The caller reads only Tables(0) of the returned DataSet.
    ''' </summary>
    Public Function GetGeneralInfo(ByVal strPath As String) As DataSet
        Dim ds As New DataSet
        Dim strSQST As String
        strSQST = "Select Region, District, Circuit, SchoolName, EmisCode, PersalPayPoint, PersalComponent, Telephone3 From General_Info"
        ds = libr.GetResult(strPath, strSQST)
        Return ds
    End Function
    ''' <summary>
    ''' Only educators whose Status is 'C' are returned. The result is read through Tables(0) by the
    ''' count loop.
    ''' </summary>
    Public Function GetEducatorsDB(ByVal strPath As String) As DataSet
        Dim ds As New DataSet
        Dim strSQST As String
        strSQST = "Select FName, SName, Initials, IDNumber, PersalNumber, Gender, Actual From Educators Where Status = 'C'"
        ds = libr.GetResult(strPath, strSQST)
        Return ds
    End Function
#Region "Create Datagrid"
    ''' <summary>
    ''' Every column is created with no type given, so each holds strings. This order is the one
    ''' that the positional Rows.Add in the count loop depends on.
    ''' </summary>
    Public Sub CreateDataGrid()
        Dim colDistrict As New DataColumn("District")
        dt1.Columns.Add(colDistrict)

        Dim colRegion As New DataColumn("APO")
        dt1.Columns.Add(colRegion)

        Dim colCircuit As New DataColumn("Circuit")
        dt1.Columns.Add(colCircuit)

        Dim colEMIS As New DataColumn("EmisNo")
        dt1.Columns.Add(colEMIS)

        Dim colSchool As New DataColumn("School")
        dt1.Columns.Add(colSchool)

        Dim colComponent As New DataColumn("PersalComponent")
        dt1.Columns.Add(colComponent)

        Dim colPayPoint As New DataColumn("PersalPayPoint")
        dt1.Columns.Add(colPayPoint)

        Dim colPrincipalTelNo As New DataColumn("PrincipalTelNo")
        dt1.Columns.Add(colPrincipalTelNo)

        Dim colSurname As New DataColumn("Surname")
        dt1.Columns.Add(colSurname)

        Dim colInitials As New DataColumn("Initials")
        dt1.Columns.Add(colInitials)

        Dim colName As New DataColumn("FName")
        dt1.Columns.Add(colName)

        Dim colGender As New DataColumn("Gender")
        dt1.Columns.Add(colGender)

        Dim colIDno As New DataColumn("IDNO")
        dt1.Columns.Add(colIDno)

        Dim colPersal As New DataColumn("PersalNo")
        dt1.Columns.Add(colPersal)

        Dim colPosn As New DataColumn("Position")
        dt1.Columns.Add(colPosn)

    End Sub
#End Region
#Region "GetInformation Routine"
    ''' <summary>
    ''' Builds an ACE OLE DB connection string from the given path, keeps it in strConn, and fills a
    ''' DataSet through an adapter. Fill opens the closed connection itself and closes it again
    ''' afterwards.
    ''' </summary>
    Function GetInformation(ByVal strDBPath As String, ByVal strSQLST As String) As DataSet
        Dim ds As New DataSet
        Dim strError As String = ""
        Try
            strConn = "Provider=Microsoft.ACE.OLEDB.12.0; data source=" & strDBPath & ";Jet OLEDB:Database Password=<database-password>;"
            Dim oleConn As OleDbConnection = New OleDbConnection(strConn)
            Dim oleCmd As OleDbCommand
            Dim oleDa As OleDbDataAdapter
            oleCmd = New OleDbCommand
            oleCmd.Connection = oleConn
            oleCmd.CommandText = strSQLST
            oleCmd.CommandType = CommandType.Text
            oleDa = New OleDbDataAdapter(oleCmd)
            oleDa.Fill(ds)
        Catch ex As Exception
            strConn = "Provider=Microsoft.ACE.OLEDB.12.0; data source=" & strDBPath & ";Jet OLEDB:Database Password=<database-password>;"
            Dim oleConn As OleDbConnection = New OleDbConnection(strConn)
            Dim oleCmd As OleDbCommand
            Dim oleDa As OleDbDataAdapter
            oleCmd = New OleDbCommand
            oleCmd.Connection = oleConn
            oleCmd.CommandText = strSQLST
            oleCmd.CommandType = CommandType.Text
            oleDa = New OleDbDataAdapter(oleCmd)
            oleDa.Fill(ds)
        End Try

        Return ds
    End Function
#End Region

    Public Sub DeleteRecords()
        Dim ds As DataSet
        Dim strSQLST As String
        strSQLST = "Delete CountedDB.* FROM CountedDB;"
        ' The relative file name is resolved against the process's current directory.
        ds = GetInformation("CountedDB.mdb", strSQLST)
    End Sub
#Region "Getting files in a directory"
    Public Sub GetFilesDirectory()
        ' Only files directly in the folder are listed, whatever their extension. Each one is
        ' later queried as a database.
        Dim filePaths() As String = Directory.GetFiles(Txtpath.Text)
        Dim filenames As String
        Dim dName As String
        For Each dName In filePaths
            filenames = dName
            Lstdatabase.Items.Add(dName)
        Next
    End Sub

    Private Sub Reset()
        Lstdatabase.Items.Clear()
        ProgressBar1.Value = 0

    End Sub
#End Region
    Public Sub ExportToExcel()
        Cursor.Current = Cursors.WaitCursor
        Dim iCol As Short
        Dim jRow As Short
        Dim maxCol As Short
        Dim maxRows As Short

        ' Starts Excel through COM interop. Showing it at once lets the user watch the sheet being
        ' filled.
        Dim ExcelApp As Microsoft.Office.Interop.Excel.Application = New Microsoft.Office.Interop.Excel.ApplicationClass

        Try
            With ExcelApp

                Dim Wb As Microsoft.Office.Interop.Excel.Workbook = ExcelApp.Workbooks.Add
                Dim Ws As Microsoft.Office.Interop.Excel.Worksheet = Wb.Worksheets(1)
                ExcelApp.Visible = True


                ' set max rows and max col for headers
                maxRows = dgvEducators.RowCount - 1
                maxCol = dgvEducators.Columns.Count - 1

                With Ws


                    'clear all previous data in Excel sheet 
                    .Cells.Select()
                    .Cells.Delete()

                    ' insert headers of the datagrid 
                    For jRow = 0 To maxCol
                        ' Excel cells are 1-based, so grid column j goes to sheet column j+1, and
                        ' headers take row 1.
                        .Cells(1, (jRow) + 1).Value() = dgvEducators.Columns(jRow).HeaderText
                    Next


                    ' insert data of datagridview into excel sheet 
                    For iCol = 0 To maxRows
                        For jRow = 0 To maxCol
                            ' Data starts on sheet row 2, below the headers. For example, grid row
                            ' 0, column 0 goes to cell (2,1), and grid row 3, column 4 goes to
                            ' cell (5,5).
                            .Cells(iCol + 2, jRow + 1).value() = dgvEducators.Rows(iCol).Cells(jRow).Value
                        Next
                    Next

                    ' Only the header row is made bold and set to size 10.
                    .Rows("1:1").Font.FontStyle = "Bold"
                    .Rows("1:1").Font.Size = 10

                    .Cells.Columns.AutoFit()
                    .Cells.Select()

                    .Cells.EntireColumn.AutoFit()

                    ' Leaves the selection at the top-left cell after the AutoFit calls.
                    .Cells(1, 1).Select()

                End With


            End With
        Catch ex As Exception
            MsgBox("Export Excel Error " & ex.Message)
        Finally
            Cursor.Current = Cursors.Default
            ' The workbook stays open and visible for the user. Only this form's reference to
            ' Excel is dropped.
            ExcelApp = Nothing
        End Try
    End Sub

    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click
        ExportToExcel()
    End Sub

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        Me.Close()
    End Sub

    Private Sub GetEducators_SizeChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.SizeChanged
        ' Resizing re-lays out the controls only while the maximised view is ticked. Otherwise the
        ' fixed design sizes stay.
        If chbViewMax.Checked Then PanelPosition()
    End Sub

    Private Sub chbViewMax_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chbViewMax.CheckedChanged
        Call PanelPosition()
    End Sub
    ''' <summary>
    ''' When ticked, the form is maximised and each control is sized or placed by a fixed offset
    ''' from the form's size. For example, a 1920 by 1080 form gives a grid of 1510 by 870, with the
    ''' export and back buttons at y 1000, x 1630 and 1790. When unticked, the form returns to the
    ''' normal window state and the fixed sizes and positions.
    ''' </summary>
    Public Sub PanelPosition()
        Dim ScreenWidth As Integer
        Dim ScreenHeight As Integer
        If chbViewMax.Checked = True Then
            Me.WindowState = FormWindowState.Maximized
            ScreenWidth = Me.Size.Width
            ScreenHeight = Me.Size.Height
            GroupBox1.Size = New Size(ScreenWidth - 40, ScreenHeight - 180)
            ' The list box shares the grid's height, so the two stay aligned side by side.
            dgvEducators.Size = New Size(ScreenWidth - 410, ScreenHeight - 210)
            Lstdatabase.Height = ScreenHeight - 210
            ProgressBar1.Location = New Point(12, ScreenHeight - 80)
            btnExport.Location = New Point(ScreenWidth - 290, ScreenHeight - 80)
            btnBack.Location = New Point(ScreenWidth - 130, ScreenHeight - 80)
        Else
            Me.WindowState = FormWindowState.Normal
            GroupBox1.Size = New Size(1079, 358)
            dgvEducators.Size = New Size(710, 329)
            Lstdatabase.Size = New Size(347, 329)
            ProgressBar1.Location = New Point(12, 458)
            btnExport.Location = New Point(837, 458)
            btnBack.Location = New Point(990, 458)
        End If
    End Sub
End Class
