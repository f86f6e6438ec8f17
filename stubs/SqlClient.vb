' Stand-in for System.Data.SqlClient (the provincial SQL Server that Library's stored-procedure calls
' reach). "Data Source=<file>" in the connection string (appSetting Constr) names an SQLite database
' made from stubs/sqlserver/schema.sql; a StoredProcedure command runs the text of the file
' sqlserver/<procedure>.sql next to the program, with the command's @ parameters bound by name.
' Members Library calls only.

Namespace Global.System.Data.SqlClient

    Public Class SqlConnection
        Friend conSqlite As Mono.Data.Sqlite.SqliteConnection
        Private strFile As String = ""

        Public Sub New(ByVal connectionString As String)
            ' Only the Data Source keyword is read and every other part of the string is ignored,
            ' whereas SqlConnection also uses keywords such as Initial Catalog and the credentials
            ' to reach the server.
            For Each strPart As String In If(connectionString, "").Split(";"c)
                Dim intEq As Integer = strPart.IndexOf("="c)
                If intEq > 0 AndAlso strPart.Substring(0, intEq).Trim.ToLower = "data source" Then strFile = strPart.Substring(intEq + 1).Trim
            Next
        End Sub

        Public Sub Open()
            If strFile = "" Then Throw New InvalidOperationException("The ConnectionString property has not been initialized.")
            If Not IO.File.Exists(strFile) Then Throw New Exception("Cannot open database """ & strFile & """ requested by the login. The login failed.")
            conSqlite = New Mono.Data.Sqlite.SqliteConnection("Data Source=" & strFile)
            conSqlite.Open()
        End Sub

        Public Sub Close()
            If conSqlite IsNot Nothing Then conSqlite.Dispose()
            conSqlite = Nothing
        End Sub
    End Class

    Public Class SqlCommand
        Public Property Connection As SqlConnection
        Public Property CommandText As String
        Public Property CommandType As CommandType = CommandType.Text
        Public ReadOnly Property Parameters As New SqlParameterCollection

        Public Function ExecuteNonQuery() As Integer
            If Connection Is Nothing OrElse Connection.conSqlite Is Nothing Then
                Throw New InvalidOperationException("ExecuteNonQuery requires an open and available Connection. The connection's current state is closed.")
            End If
            Using cmd As Mono.Data.Sqlite.SqliteCommand = MakeCommand()
                Return cmd.ExecuteNonQuery()
            End Using
        End Function

        Friend Function MakeCommand() As Mono.Data.Sqlite.SqliteCommand
            Dim strSQL As String = CommandText
            If CommandType = CommandType.StoredProcedure Then
                Dim strFile As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "sqlserver", CommandText & ".sql")
                If Not IO.File.Exists(strFile) Then Throw New Exception("Could not find stored procedure '" & CommandText & "'.")
                strSQL = IO.File.ReadAllText(strFile)
            End If
            Dim cmd As New Mono.Data.Sqlite.SqliteCommand(strSQL, Connection.conSqlite)
            For Each prm As SqlParameter In Parameters
                ' A Value of Nothing is bound as NULL here; SqlClient instead treats such a
                ' parameter as not supplied, so a stored procedure that expects it fails.
                Dim objValue As Object = If(prm.Value, DBNull.Value)
                ' As SqlParameter does, a text longer than the parameter's size is cut to it.
                If TypeOf objValue Is String AndAlso prm.Size > 0 AndAlso CStr(objValue).Length > prm.Size Then objValue = CStr(objValue).Substring(0, prm.Size)
                cmd.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter(prm.ParameterName, objValue))
            Next
            Return cmd
        End Function
    End Class

    Public Class SqlParameterCollection
        Inherits List(Of SqlParameter)

        Public Overloads Function Add(ByVal parameterName As String, ByVal sqlDbType As SqlDbType, ByVal size As Integer) As SqlParameter
            Dim prm As New SqlParameter With {.ParameterName = parameterName, .SqlDbType = sqlDbType, .Size = size}
            Add(prm)
            Return prm
        End Function
    End Class

    Public Class SqlParameter
        Public Property ParameterName As String
        Public Property SqlDbType As SqlDbType
        Public Property Size As Integer
        Public Property Value As Object
    End Class

    Public Class SqlDataAdapter
        Private cmdSelect As SqlCommand

        Public Sub New(ByVal selectCommand As SqlCommand)
            cmdSelect = selectCommand
        End Sub

        ' Opens the connection if it is closed and closes it again, as a DataAdapter does.
        Public Function Fill(ByVal dataSet As DataSet) As Integer
            Dim blnOpened As Boolean = cmdSelect.Connection.conSqlite Is Nothing
            If blnOpened Then cmdSelect.Connection.Open()
            Try
                Using daSqlite As New Mono.Data.Sqlite.SqliteDataAdapter(cmdSelect.MakeCommand())
                    Return daSqlite.Fill(dataSet)
                End Using
            Finally
                If blnOpened Then cmdSelect.Connection.Close()
            End Try
        End Function
    End Class

End Namespace
