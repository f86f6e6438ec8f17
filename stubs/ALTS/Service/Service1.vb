' Stand-in for the provincial web service that the proxies ALTS.Service1 and Uploader.FileUploader
' (src/ALTS) call, and for the upload folder that ASSDataVerify's "Upload Database" posts to.
' It keeps what it is sent in App_Data/alts.db (SQLite) and App_Data/Uploads/ and answers from them.
Imports System.Web
Imports System.Web.Hosting
Imports System.Web.Services
Imports Mono.Data.Sqlite

<WebService(Namespace:="http://tempuri.org/")>
<WebServiceBinding(Name:="Service1Soap", [Namespace]:="http://tempuri.org/")>
Public Class Service1
    Inherits WebService

    <WebMethod()>
    Public Function UpdateEducatorInfo(ByVal ds As DataSet, ByVal strEmisNo As String) As Integer
        Return Store.SaveDataSet("Educators", ds, strEmisNo, Now.ToString("yyyy-MM-dd HH:mm:ss"), "PersalNumber")
    End Function

    <WebMethod()>
    Public Function GetEducatorInfo(ByVal strEmisNo As String) As DataSet
        Store.EnsureTable("Educators", "PersalNumber")
        Return Store.GetData("Educators", "SELECT * FROM Educators WHERE EmisNo = @p0", strEmisNo)
    End Function

    <WebMethod()>
    Public Function GetLeaveCredits(ByVal strEmisNo As String) As DataSet
        ' One yearly credit per leave type for each of the school's employees in the register and each one uploaded
        ' (LeaveTypes and Employees come from store.sql).
        Store.EnsureTable("Educators", "PersalNumber")
        Return Store.GetData("LeaveCredits", "SELECT e.PersalNumber AS Persal, t.ID AS LeaveID, t.LeaveType AS LeaveType, " &
                             "t.Credits AS Credits, CAST(@p1 AS INTEGER) AS Year FROM (SELECT PersalNumber FROM Employees WHERE EmisNo = @p0 " &
                             "UNION SELECT PersalNumber FROM Educators WHERE EmisNo = @p0) e, LeaveTypes t " &
                             "WHERE t.Credits > 0 ORDER BY e.PersalNumber, t.ID", strEmisNo, Now.Year)
    End Function

    <WebMethod()>
    Public Function UpdateAttandance(ByVal ds1 As DataSet, ByVal ds2 As DataSet, ByVal strEmisNo As String, ByVal strDate As String) As DataSet
        Store.SaveDataSet("Leaves", ds1, strEmisNo, strDate, "BarcodeID")
        Store.SaveDataSet("Absentees", ds2, strEmisNo, strDate, "PersalNumber", "DateAbsent")
        Store.EnsureTable("Leaves")
        Store.EnsureTable("Absentees")
        Dim dsStored As DataSet = Store.GetData("Leaves", "SELECT * FROM Leaves WHERE EmisNo = @p0 AND UploadDate = @p1", strEmisNo, strDate)
        dsStored.Merge(Store.GetData("Absentees", "SELECT * FROM Absentees WHERE EmisNo = @p0 AND UploadDate = @p1", strEmisNo, strDate))
        Return dsStored
    End Function

    <WebMethod()>
    Public Function ReverseLeave(ByVal strAppID As String, ByVal strComment As String) As Integer
        Store.EnsureTable("Leaves", "BarcodeID", "Reversed", "ReverseComment")
        Return Store.Run("UPDATE Leaves SET Reversed = 'Yes', ReverseComment = @p1 WHERE BarcodeID = @p0", strAppID, strComment)
    End Function

    <WebMethod()>
    Public Function UpdateEducatorMovement(ByVal strPersalNo As String, ByVal strMovDate As String, ByVal strMovReason As String, ByVal strEmisNo As String) As Integer
        Store.EnsureTable("Movements", "PersalNumber", "MovementDate", "Reason")
        Store.Run("INSERT INTO Movements (EmisNo, UploadDate, PersalNumber, MovementDate, Reason) VALUES (@p0, @p1, @p2, @p3, @p4)",
                  strEmisNo, Now.ToString("yyyy-MM-dd HH:mm:ss"), strPersalNo, strMovDate, strMovReason)
        Return 1
    End Function

    <WebMethod()>
    Public Function UploadLTSMOrders(ByVal ds As DataSet, ByVal strEmisNo As String) As Integer
        Return Store.SaveDataSet("LTSMOrders", ds, strEmisNo, Now.ToString("yyyy-MM-dd HH:mm:ss"))
    End Function

    <WebMethod()>
    Public Function UploadLTSMOrdersSupplementary(ByVal ds As DataSet, ByVal strEmisNo As String) As Integer
        Return Store.SaveDataSet("LTSMOrdersSupplementary", ds, strEmisNo, Now.ToString("yyyy-MM-dd HH:mm:ss"))
    End Function

    <WebMethod()>
    Public Function UploadLTSMStationeryOrders(ByVal ds As DataSet, ByVal strEmisNo As String) As Integer
        Return Store.SaveDataSet("LTSMStationeryOrders", ds, strEmisNo, Now.ToString("yyyy-MM-dd HH:mm:ss"))
    End Function

    <WebMethod()>
    Public Function UploadLTSMInventory(ByVal ds As DataSet, ByVal strEmisNo As String) As Integer
        ' The inventory sent replaces the school's stored one (there is no delete operation for it).
        Store.EnsureTable("LTSMInventory")
        Store.Run("DELETE FROM LTSMInventory WHERE EmisNo = @p0", strEmisNo)
        Return Store.SaveDataSet("LTSMInventory", ds, strEmisNo, Now.ToString("yyyy-MM-dd HH:mm:ss"))
    End Function

    <WebMethod()>
    Public Function DeleteOrder(ByVal strEmisNo As String) As Integer
        Store.EnsureTable("LTSMOrders")
        Return Store.Run("DELETE FROM LTSMOrders WHERE EmisNo = @p0", strEmisNo)
    End Function

    <WebMethod()>
    Public Function DeleteSupplementaryOrder(ByVal strEmisNo As String) As Integer
        Store.EnsureTable("LTSMOrdersSupplementary")
        Return Store.Run("DELETE FROM LTSMOrdersSupplementary WHERE EmisNo = @p0", strEmisNo)
    End Function

    <WebMethod()>
    Public Function DeleteStationeryOrder(ByVal strEmisNo As String) As Integer
        Store.EnsureTable("LTSMStationeryOrders")
        Return Store.Run("DELETE FROM LTSMStationeryOrders WHERE EmisNo = @p0", strEmisNo)
    End Function

    <WebMethod()>
    Public Function UploadFile(ByVal f() As Byte, ByVal fileName As String) As String
        Return Store.SaveFile(fileName, f)
    End Function
End Class

' Stand-in for the Uploader.FileUploader service: the same UploadFile operation.
<WebService(Namespace:="http://tempuri.org/")>
<WebServiceBinding(Name:="FileUploaderSoap", [Namespace]:="http://tempuri.org/")>
Public Class FileUploader
    Inherits WebService

    <WebMethod()>
    Public Function UploadFile(ByVal f() As Byte, ByVal fileName As String) As String
        Return Store.SaveFile(fileName, f)
    End Function
End Class

' Stand-in for the upload folder behind http://.../ltsm_2020/Uploads/<name> (WebClient.UploadFile, a multipart POST).
Public Class UploadHandler
    Implements IHttpHandler

    Public ReadOnly Property IsReusable As Boolean Implements IHttpHandler.IsReusable
        Get
            Return False
        End Get
    End Property

    Public Sub ProcessRequest(ByVal context As HttpContext) Implements IHttpHandler.ProcessRequest
        Dim bytFile(context.Request.Files(0).ContentLength - 1) As Byte
        context.Request.Files(0).InputStream.Read(bytFile, 0, bytFile.Length)
        context.Response.Write(Store.SaveFile(context.Request.Path, bytFile))
    End Sub
End Class

Public Module Store

    Function Connect() As SqliteConnection
        Dim con As New SqliteConnection("Data Source=" & HostingEnvironment.MapPath("~/App_Data/alts.db"))
        con.Open()
        Return con
    End Function

    Function MakeCommand(ByVal con As SqliteConnection, ByVal strSQL As String, ByVal objValues() As Object) As SqliteCommand
        Dim cmd As New SqliteCommand(strSQL, con)
        For i As Integer = 0 To objValues.Length - 1
            cmd.Parameters.AddWithValue("@p" & i, objValues(i))
        Next
        Return cmd
    End Function

    Function Run(ByVal strSQL As String, ByVal ParamArray objValues() As Object) As Integer
        Using con As SqliteConnection = Connect()
            Return MakeCommand(con, strSQL, objValues).ExecuteNonQuery()
        End Using
    End Function

    Function GetData(ByVal strTable As String, ByVal strSQL As String, ByVal ParamArray objValues() As Object) As DataSet
        Dim ds As New DataSet("Result")
        Using con As SqliteConnection = Connect()
            Dim da As New SqliteDataAdapter(MakeCommand(con, strSQL, objValues))
            da.Fill(ds, strTable)
        End Using
        Return ds
    End Function

    ' Creates the table (EmisNo, UploadDate and the given columns, all text) or adds the columns it lacks.
    Sub EnsureTable(ByVal strTable As String, ByVal ParamArray strColumns() As String)
        Using con As SqliteConnection = Connect()
            MakeCommand(con, "CREATE TABLE IF NOT EXISTS [" & strTable & "] (EmisNo TEXT, UploadDate TEXT)", New Object() {}).ExecuteNonQuery()
            Dim lstHave As New List(Of String)
            Dim rdr As SqliteDataReader = MakeCommand(con, "PRAGMA table_info([" & strTable & "])", New Object() {}).ExecuteReader()
            While rdr.Read()
                lstHave.Add(rdr("name").ToString().ToLower())
            End While
            rdr.Close()
            For Each strColumn As String In strColumns
                If Not lstHave.Contains(strColumn.ToLower()) Then
                    MakeCommand(con, "ALTER TABLE [" & strTable & "] ADD COLUMN [" & strColumn & "] TEXT", New Object() {}).ExecuteNonQuery()
                    lstHave.Add(strColumn.ToLower())
                End If
            Next
        End Using
    End Sub

    ' Stores every row of every table of ds for the school; a stored row with the same key values is replaced.
    Function SaveDataSet(ByVal strTable As String, ByVal ds As DataSet, ByVal strEmisNo As String, ByVal strDate As String, ByVal ParamArray strKeys() As String) As Integer
        Dim intCount As Integer = 0
        If ds Is Nothing Then Return 0
        For Each dt As DataTable In ds.Tables
            Dim strColumns As New List(Of String)
            For Each dc As DataColumn In dt.Columns
                strColumns.Add(dc.ColumnName)
            Next
            EnsureTable(strTable, strColumns.ToArray())
            Using con As SqliteConnection = Connect()
                Dim tran As SqliteTransaction = con.BeginTransaction()
                For Each dr As DataRow In dt.Rows
                    If strKeys.Length > 0 Then
                        Dim strWhere As String = "DELETE FROM [" & strTable & "] WHERE EmisNo = @p0"
                        Dim objKeys As New List(Of Object) From {strEmisNo}
                        For Each strKey As String In strKeys
                            strWhere &= " AND [" & strKey & "] = @p" & objKeys.Count
                            objKeys.Add(Convert.ToString(dr(strKey)))
                        Next
                        MakeCommand(con, strWhere, objKeys.ToArray()).ExecuteNonQuery()
                    End If
                    Dim strNames As String = "EmisNo, UploadDate"
                    Dim strParams As String = "@p0, @p1"
                    Dim objValues As New List(Of Object) From {strEmisNo, strDate}
                    For Each strColumn As String In strColumns
                        strNames &= ", [" & strColumn & "]"
                        strParams &= ", @p" & objValues.Count
                        If TypeOf dr(strColumn) Is DateTime Then
                            objValues.Add(CType(dr(strColumn), DateTime).ToString("yyyy-MM-dd HH:mm:ss"))
                        Else
                            objValues.Add(Convert.ToString(dr(strColumn)))
                        End If
                    Next
                    intCount += MakeCommand(con, "INSERT INTO [" & strTable & "] (" & strNames & ") VALUES (" & strParams & ")", objValues.ToArray()).ExecuteNonQuery()
                Next
                tran.Commit()
            End Using
        Next
        Return intCount
    End Function

    Function SaveFile(ByVal strFileName As String, ByVal bytFile() As Byte) As String
        Dim strFolder As String = HostingEnvironment.MapPath("~/App_Data/Uploads")
        Directory.CreateDirectory(strFolder)
        Dim strName As String = Path.GetFileName(strFileName.Replace("\", "/"))
        File.WriteAllBytes(Path.Combine(strFolder, strName), bytFile)
        Return "File " & strName & " uploaded (" & bytFile.Length & " bytes)"
    End Function
End Module
