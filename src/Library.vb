' Collects the program's database access and record-checking helpers in one class. The SQL Server
' methods run named stored procedures over the connection string that LoadValues reads from
' application settings, so LoadValues must run before any of them. Each of them builds a fresh
' SqlConnection in the SQLCon field and returns either a filled DataSet or a row count. The Access
' methods instead open the file the caller names through the ACE OLE DB provider, run
' caller-supplied SQL text and replace the shared connect field on every call. The business checks
' work only on their arguments, except CheckLolt and CheckPopulation, which search the lookup
' DataSets dsLolt and dsPopulation that this class reads but never fills.
Imports SAMSCheckToolTORBETIX.MyVar
Imports SAMSCheckToolTORBETIX.clsWarnings
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Configuration

Public Class Library
    ''' <summary>
    ''' Holds the connection of the most recent Access call; each Access method overwrites it, so it
    ''' only ever refers to the last file used.
    ''' </summary>
    Dim connect As OleDbConnection
    ''' <summary>
    ''' Overwritten by every SQL Server method with a new connection built from strCon.
    ''' </summary>
    Dim SQLCon As SqlConnection
    ''' <summary>
    ''' SQL Server connection string, Nothing until LoadValues runs. The Access methods declare a
    ''' local strCon of their own, which hides this field, so they never change it.
    ''' </summary>
    Dim strCon As String

    ''' <summary>
    ''' Stores the HomeDir setting in strCurrectLocation, a name this class does not declare, and
    ''' the Constr setting in strCon. Every SQL Server method depends on that second value, so this
    ''' call has to come first.
    ''' </summary>
    Sub LoadValues()
        strCurrectLocation = ConfigurationManager.AppSettings("HomeDir")
        strCon = ConfigurationManager.AppSettings("Constr")
    End Sub

#Region "SQL Database"

    ''' <summary>
    ''' Passes both credentials to sp_Login and returns whatever tables it yields; the caller
    ''' decides from those rows whether the login succeeded. Fill opens and closes the closed
    ''' connection itself, so no explicit Open is needed.
    ''' </summary>
    Function Login(ByVal strUsername As String, ByVal strPassword As String) As DataSet

        SQLCon = New SqlConnection(strCon)

        Dim SQLComm As New SqlCommand
        SQLComm.Connection = SQLCon
        SQLComm.CommandText = "sp_Login"
        SQLComm.CommandType = CommandType.StoredProcedure
        ' A Size of 50 caps each sent value at 50 characters.
        SQLComm.Parameters.Add("@Username", SqlDbType.VarChar, 50).Value = strUsername
        SQLComm.Parameters.Add("@Password", SqlDbType.VarChar, 50).Value = strPassword

        Dim DS As New DataSet
        Dim DA As New SqlDataAdapter(SQLComm)

        DA.Fill(DS)

        Return DS

    End Function

    ''' <summary>
    ''' Runs any stored procedure that takes no parameters, by name, and returns every result set it
    ''' produces as tables of one DataSet.
    ''' </summary>
    Function GetDataSet(ByVal strStoredP As String) As DataSet

        SQLCon = New SqlConnection(strCon)

        Dim SQLComm As New SqlCommand
        SQLComm.Connection = SQLCon
        SQLComm.CommandText = strStoredP
        SQLComm.CommandType = CommandType.StoredProcedure

        Dim DS As New DataSet
        Dim DA As New SqlDataAdapter(SQLComm)

        DA.Fill(DS)

        Return DS

    End Function

    ''' <summary>
    ''' Sends one order's fields to sp_UpdateImportOrders and returns the affected row count. The
    ''' Double prices go into Money parameters, and the order date travels as text, so its format is
    ''' whatever the caller built.
    ''' </summary>
    Function UpdateOrders(ByVal intOrderId As Integer, ByVal strEmisNo As String, ByVal intBSID As Integer, ByVal intPudID As Integer, ByVal strISBN As String, ByVal strMDesc As String, ByVal strMType As String, ByVal strAuthor As String, ByVal intQTY As Integer, ByVal dbUnitPrice As Double, ByVal dbTPrice As Double, ByVal strOrderDate As String, ByVal strUsername As String, ByVal intStatusID As Integer) As Integer

        SQLCon = New SqlConnection(strCon)

        Dim SQLComm As New SqlCommand
        SQLComm.Connection = SQLCon
        SQLComm.CommandText = "sp_UpdateImportOrders"
        SQLComm.CommandType = CommandType.StoredProcedure
        SQLComm.Parameters.Add("@OrderID", SqlDbType.Int, 4).Value = intOrderId
        SQLComm.Parameters.Add("@EmisNo", SqlDbType.VarChar, 9).Value = strEmisNo
        SQLComm.Parameters.Add("@BSID", SqlDbType.Int, 4).Value = intBSID
        SQLComm.Parameters.Add("@PubID", SqlDbType.Int, 4).Value = intPudID
        SQLComm.Parameters.Add("@ISBN", SqlDbType.VarChar, 255).Value = strISBN
        SQLComm.Parameters.Add("@Material_Desc", SqlDbType.VarChar, 255).Value = strMDesc
        SQLComm.Parameters.Add("@MType", SqlDbType.VarChar, 255).Value = strMType
        SQLComm.Parameters.Add("@Author", SqlDbType.VarChar, 255).Value = strAuthor
        SQLComm.Parameters.Add("@QTY", SqlDbType.Int, 4).Value = intQTY
        SQLComm.Parameters.Add("@UnitPrice", SqlDbType.Money, 8).Value = dbUnitPrice
        SQLComm.Parameters.Add("@TotalPrice", SqlDbType.Money, 8).Value = dbTPrice
        SQLComm.Parameters.Add("@OrderDate", SqlDbType.VarChar, 255).Value = strOrderDate
        SQLComm.Parameters.Add("@UserName", SqlDbType.VarChar, 255).Value = strUsername
        SQLComm.Parameters.Add("@OStatusID", SqlDbType.Int, 4).Value = intStatusID
        ' ExecuteNonQuery needs an open connection, unlike the Fill-based methods. Finally closes
        ' it even when the procedure raises an error, and that error still reaches the caller.
        SQLCon.Open()
        Dim intRows As Integer
        Try
            intRows = SQLComm.ExecuteNonQuery
        Finally
            SQLCon.Close()
        End Try

        ' This is the row count the server reports, which is -1 when the procedure turns row
        ' counting off.
        Return intRows

    End Function

    ''' <summary>
    ''' Links the given BSID to an EmisNo through sp_AssignBookSeller and returns the affected row
    ''' count. It follows the same open, execute and close-in-Finally pattern as UpdateOrders.
    ''' </summary>
    Function AssignBookSellers(ByVal intBSID As Integer, ByVal strEmisNo As String, ByVal strUsername As String) As Integer

        SQLCon = New SqlConnection(strCon)

        Dim SQLComm As New SqlCommand
        SQLComm.Connection = SQLCon
        SQLComm.CommandText = "sp_AssignBookSeller"
        SQLComm.CommandType = CommandType.StoredProcedure
        SQLComm.Parameters.Add("@BSID", SqlDbType.Int, 4).Value = intBSID
        SQLComm.Parameters.Add("@EmisNo", SqlDbType.VarChar, 9).Value = strEmisNo
        SQLComm.Parameters.Add("@Username", SqlDbType.VarChar, 255).Value = strUsername

        SQLCon.Open()
        Dim IntResult As Integer
        Try
            IntResult = SQLComm.ExecuteNonQuery
        Finally
            SQLCon.Close()
        End Try

        Return IntResult

    End Function

    ''' <summary>
    ''' Passes a start and an end status ID along with BSID, PUBID and the three area filters to
    ''' sp_GetOrders. How the procedure combines them is decided in the database.
    ''' </summary>
    Function GetOrders(ByVal intBSID As Integer, ByVal intPubID As Integer, ByVal intStatusIDS As Integer, ByVal intStatusIDE As Integer, ByVal strDistrict As String, ByVal strAPO As String, ByVal strCircuit As String) As DataSet

        SQLCon = New SqlConnection(strCon)

        Dim SQLComm As New SqlCommand
        SQLComm.Connection = SQLCon
        SQLComm.CommandText = "sp_GetOrders"
        SQLComm.CommandType = CommandType.StoredProcedure
        SQLComm.Parameters.Add("@BSID", SqlDbType.Int, 4).Value = intBSID
        SQLComm.Parameters.Add("@PUBID", SqlDbType.Int, 4).Value = intPubID
        SQLComm.Parameters.Add("@StatusIDStart", SqlDbType.Int, 4).Value = intStatusIDS
        SQLComm.Parameters.Add("@StatusIDEnd", SqlDbType.Int, 4).Value = intStatusIDE
        SQLComm.Parameters.Add("@District", SqlDbType.VarChar, 255).Value = strDistrict
        SQLComm.Parameters.Add("@APO", SqlDbType.VarChar, 255).Value = strAPO
        SQLComm.Parameters.Add("@Circuit", SqlDbType.VarChar, 255).Value = strCircuit

        Dim DS As New DataSet
        Dim DA As New SqlDataAdapter(SQLComm)

        DA.Fill(DS)

        Return DS

    End Function

    ''' <summary>
    ''' Returns the sp_GetInstituteOrders result for one circuit and school name.
    ''' </summary>
    Function GetIntitutionalOrders(ByVal strCircuit As String, ByVal strSchool As String) As DataSet

        SQLCon = New SqlConnection(strCon)

        Dim SQLComm As New SqlCommand
        SQLComm.Connection = SQLCon
        SQLComm.CommandText = "sp_GetInstituteOrders"
        SQLComm.CommandType = CommandType.StoredProcedure
        SQLComm.Parameters.Add("@Circuit", SqlDbType.VarChar, 255).Value = strCircuit
        SQLComm.Parameters.Add("@SchoolName", SqlDbType.VarChar, 255).Value = strSchool

        Dim DS As New DataSet
        Dim DA As New SqlDataAdapter(SQLComm)

        DA.Fill(DS)

        Return DS

    End Function

    ''' <summary>
    ''' With no As clause the declared return type is Object, holding the DataSet. The same holds
    ''' for the next four methods.
    ''' </summary>
    Function GetAPOs(ByVal strDistricts As String)

        SQLCon = New SqlConnection(strCon)

        Dim SQLComm As New SqlCommand
        SQLComm.Connection = SQLCon
        SQLComm.CommandText = "sp_GetAPO"
        SQLComm.CommandType = CommandType.StoredProcedure
        SQLComm.Parameters.Add("@District", SqlDbType.VarChar, 255).Value = strDistricts

        Dim DS As New DataSet
        Dim DA As New SqlDataAdapter(SQLComm)

        DA.Fill(DS)

        Return DS

    End Function

    Function GetProvincialOrders(ByVal intPubID As Integer, ByVal intBSID As Integer, ByVal strDistricts As String, ByVal strApo As String, ByVal strCircuit As String)

        SQLCon = New SqlConnection(strCon)

        Dim SQLComm As New SqlCommand
        SQLComm.Connection = SQLCon
        SQLComm.CommandText = "sp_GetProvincialOrders"
        SQLComm.CommandType = CommandType.StoredProcedure
        SQLComm.Parameters.Add("@PubID", SqlDbType.Int, 4).Value = intPubID
        SQLComm.Parameters.Add("@BSID", SqlDbType.Int, 4).Value = intBSID
        SQLComm.Parameters.Add("@District", SqlDbType.VarChar, 255).Value = strDistricts
        SQLComm.Parameters.Add("@APO", SqlDbType.VarChar, 255).Value = strApo
        SQLComm.Parameters.Add("@Circuit", SqlDbType.VarChar, 255).Value = strCircuit

        Dim DS As New DataSet
        Dim DA As New SqlDataAdapter(SQLComm)

        DA.Fill(DS)

        Return DS

    End Function

    Function GetCircuits(ByVal strDistrict As String, ByVal strApo As String)

        SQLCon = New SqlConnection(strCon)

        Dim SQLComm As New SqlCommand
        SQLComm.Connection = SQLCon
        SQLComm.CommandText = "sp_GetCircuits"
        SQLComm.CommandType = CommandType.StoredProcedure
        SQLComm.Parameters.Add("@District", SqlDbType.VarChar, 255).Value = strDistrict
        SQLComm.Parameters.Add("@APO", SqlDbType.VarChar, 255).Value = strApo

        Dim DS As New DataSet
        Dim DA As New SqlDataAdapter(SQLComm)

        DA.Fill(DS)

        Return DS

    End Function

    ''' <summary>
    ''' The procedure name differs from the method name here: this method runs sp_GetAPOOrders, and
    ''' GetSchoolOrders runs sp_GetCircuitOrders. Keep that pairing when renaming either one.
    ''' </summary>
    Function GetCircuitOrders(ByVal strApo As String)

        SQLCon = New SqlConnection(strCon)

        Dim SQLComm As New SqlCommand
        SQLComm.Connection = SQLCon
        SQLComm.CommandText = "sp_GetAPOOrders"
        SQLComm.CommandType = CommandType.StoredProcedure
        SQLComm.Parameters.Add("@APO", SqlDbType.VarChar, 255).Value = strApo

        Dim DS As New DataSet
        Dim DA As New SqlDataAdapter(SQLComm)

        DA.Fill(DS)

        Return DS

    End Function

    Function GetSchoolOrders(ByVal strCircuit As String)

        SQLCon = New SqlConnection(strCon)

        Dim SQLComm As New SqlCommand
        SQLComm.Connection = SQLCon
        SQLComm.CommandText = "sp_GetCircuitOrders"
        SQLComm.CommandType = CommandType.StoredProcedure
        SQLComm.Parameters.Add("@Circuit", SqlDbType.VarChar, 255).Value = strCircuit

        Dim DS As New DataSet
        Dim DA As New SqlDataAdapter(SQLComm)

        DA.Fill(DS)

        Return DS

    End Function

#End Region

#Region "MS Access Database"
    ''' <summary>
    ''' Runs a caller-written SQL text against the Access file at strFileName and returns the
    ''' resulting DataSet.
    ''' </summary>
    Function GetResult(ByVal strFileName As String, ByVal strSQLst As String) As DataSet

        ' The provider string embeds the file path and the database password.
        Dim strCon As String = "Provider=Microsoft.ACE.OLEDB.12.0; Data Source=" & strFileName & ";Jet OLEDB:Database Password=YOUR_DB_PASSWORD;"

        connect = New OleDbConnection(strCon)

        Dim cmd As New OleDbCommand

        'Set my command variables..
        cmd.Connection = connect
        cmd.CommandText = strSQLst
        cmd.CommandType = CommandType.Text

        Dim ds As New DataSet
        Dim da As New OleDbDataAdapter(cmd)

        Try

            da.Fill(ds)

        Catch ex As Exception

            ' On failure the message goes to a message box and no exception reaches the caller.
            ' The DataSet then holds whatever Fill added before failing, possibly no tables, so
            ' callers that index Tables(0) must allow for that.
            MsgBox(ex.Message)

        End Try

        Return ds

    End Function

    ''' <summary>
    ''' Like GetResult, but the values go in as parameters, in order, one for each positional ?.
    ''' </summary>
    Function GetResult(ByVal strFileName As String, ByVal strSQLst As String, ByVal ParamArray objValues() As Object) As DataSet

        Dim strCon As String = "Provider=Microsoft.ACE.OLEDB.12.0; Data Source=" & strFileName & ";Jet OLEDB:Database Password=YOUR_DB_PASSWORD;"

        connect = New OleDbConnection(strCon)

        Dim cmd As New OleDbCommand

        cmd.Connection = connect
        cmd.CommandText = strSQLst
        cmd.CommandType = CommandType.Text

        ' OLE DB binds parameters by position, so the @p names are only labels: objValues(0) fills
        ' the first ?, objValues(1) the second, and so on. With no extra arguments the loop runs
        ' zero times, and the call behaves like the plain overload.
        For i As Integer = 0 To objValues.Length - 1
            cmd.Parameters.AddWithValue("@p" & i, objValues(i))
        Next

        Dim ds As New DataSet
        Dim da As New OleDbDataAdapter(cmd)

        Try

            da.Fill(ds)

        Catch ex As Exception

            MsgBox(ex.Message)

        End Try

        Return ds

    End Function

    ''' <summary>
    ''' Reports "Available" when the query returns no rows and "NotAvailable" when it returns one or
    ''' more, reusing the local strCon to carry the answer. Errors are not caught here, so they
    ''' reach the caller.
    ''' </summary>
    Function GetCheckTbl(ByVal strFileName As String, ByVal strSQLst As String) As String

        Dim strCon As String = "Provider=Microsoft.ACE.OLEDB.12.0; Data Source=" & strFileName & ";Jet OLEDB:Database Password=YOUR_DB_PASSWORD;"

        connect = New OleDbConnection(strCon)

        Dim cmd As New OleDbCommand

        'Set my command variables..
        cmd.Connection = connect
        cmd.CommandText = strSQLst

        cmd.CommandType = CommandType.Text

        Dim ds As New DataSet
        Dim da As New OleDbDataAdapter(cmd)

        da.Fill(ds)

        ' Tables(0) requires the SQL to produce a result set. A query that matches nothing still
        ' yields a table with zero rows, which counts as "Available".
        If ds.Tables(0).Rows.Count = 0 Then

            strCon = "Available"

        Else

            strCon = "NotAvailable"

        End If

        Return strCon

    End Function

    ''' <summary>
    ''' Runs an action statement against the Access file and returns the number of rows it changed.
    ''' </summary>
    Function Updater(ByVal strFileName As String, ByVal strSQLst As String) As Integer

        Dim strCon As String = "Provider=Microsoft.ACE.OLEDB.12.0; Data Source=" & strFileName & ";Jet OLEDB:Database Password=YOUR_DB_PASSWORD;"

        connect = New OleDbConnection(strCon)

        Dim cmd As New OleDbCommand

        'Set my command variables..
        cmd.Connection = connect
        cmd.CommandText = strSQLst
        cmd.CommandType = CommandType.Text

        ' Open is outside the Try, so a missing or locked file throws to the caller instead of
        ' showing a message box.
        connect.Open()


        Dim result As Integer

        Try

            result = cmd.ExecuteNonQuery

        Catch ex As Exception

            ' After a failed statement the message is shown and result keeps its default of 0, so
            ' callers cannot tell a failure from a statement that matched no rows.
            MsgBox(ex.Message.ToString)
        End Try
        connect.Close()

        Return result

    End Function

    ''' <summary>
    ''' Like Updater, but the values go in as parameters, in order, one for each positional ?.
    ''' </summary>
    Function Updater(ByVal strFileName As String, ByVal strSQLst As String, ByVal ParamArray objValues() As Object) As Integer

        Dim strCon As String = "Provider=Microsoft.ACE.OLEDB.12.0; Data Source=" & strFileName & ";Jet OLEDB:Database Password=YOUR_DB_PASSWORD;"

        connect = New OleDbConnection(strCon)

        Dim cmd As New OleDbCommand

        cmd.Connection = connect
        cmd.CommandText = strSQLst
        cmd.CommandType = CommandType.Text

        ' Positional binding works as in the parameter overload of GetResult: the nth value fills
        ' the nth ?.
        For i As Integer = 0 To objValues.Length - 1
            cmd.Parameters.AddWithValue("@p" & i, objValues(i))
        Next

        connect.Open()

        Dim result As Integer

        Try

            result = cmd.ExecuteNonQuery

        Catch ex As Exception

            MsgBox(ex.Message.ToString)
        End Try
        connect.Close()

        Return result

    End Function

    ''' <summary>
    ''' Fills the result into a table named strDataTable, so callers can reach it as
    ''' ds.Tables(strDataTable). There is no Try, so errors propagate.
    ''' </summary>
    Function GetResultDT(ByVal strFileName As String, ByVal strDataTable As String, ByVal strSQLst As String) As DataSet

        Dim strCon As String = "Provider=Microsoft.ACE.OLEDB.12.0; Data Source=" & strFileName & ";Jet OLEDB:Database Password=YOUR_DB_PASSWORD;"

        connect = New OleDbConnection(strCon)

        Dim cmd As New OleDbCommand

        'Set my command variables..
        cmd.Connection = connect
        cmd.CommandText = strSQLst
        cmd.CommandType = CommandType.Text

        Dim ds As New DataSet
        Dim da As New OleDbDataAdapter(cmd)

        da.Fill(ds, strDataTable)

        Return ds
    End Function
    ''' <summary>
    ''' Works like GetResultDT with the arguments in a different order: the table name comes last.
    ''' </summary>
    Function GetResult3(ByVal strFileName As String, ByVal strSQLst As String, ByVal strDS As String) As DataSet

        Dim strCon As String = "Provider=Microsoft.ACE.OLEDB.12.0; Data Source=" & strFileName & ";Jet OLEDB:Database Password=YOUR_DB_PASSWORD;"

        connect = New OleDbConnection(strCon)

        Dim cmd As New OleDbCommand

        'Set my command variables..
        cmd.Connection = connect
        cmd.CommandText = strSQLst
        cmd.CommandType = CommandType.Text

        Dim ds As New DataSet
        Dim da As New OleDbDataAdapter(cmd)

        da.Fill(ds, strDS)

        Return ds
    End Function

    ''' <summary>
    ''' Returns the DataTable itself instead of a DataSet that wraps it. Errors propagate.
    ''' </summary>
    Function GetResult2(ByVal strFileName As String, ByVal strSQLst As String) As DataTable

        Dim strCon As String = "Provider=Microsoft.ACE.OLEDB.12.0; Data Source=" & strFileName & ";Jet OLEDB:Database Password=YOUR_DB_PASSWORD;"

        connect = New OleDbConnection(strCon)

        Dim cmd As New OleDbCommand

        'Set my command variables..
        cmd.Connection = connect
        cmd.CommandText = strSQLst
        cmd.CommandType = CommandType.Text

        Dim ds As New DataTable
        Dim da As New OleDbDataAdapter(cmd)

        da.Fill(ds)

        Return ds

    End Function
#End Region

#Region "Business Functions"

    ''' <summary>
    ''' Returns True for any value that is not 13 characters long, so only a full-length ID is
    ''' checked against the stated gender. A 13-character value gets a strGender comparison that is
    ''' case-sensitive against "Female" or "Male".
    ''' </summary>
    Function CheckIDGender(ByVal strID As String, ByVal strGender As String) As Boolean

        If strID.Length <> 13 Or strID = "" Then

            Return True

        Else

            Dim strID_Gender As String = ""

            ' The seventh character decides the result: 0 to 4 gives Female and 5 to 9 gives Male.
            ' For example, a 4 there yields Female. A non-digit there makes CInt throw to the
            ' caller.
            If CInt(strID.Substring(6, 1)) < 5 Then

                strID_Gender = "Female"

            Else

                strID_Gender = "Male"

            End If

            If strGender = strID_Gender Then

                Return True

            Else

                Return False

            End If


        End If

    End Function

    ''' <summary>
    ''' Starts from True and only the listed cases turn it False. Grade -1 with zero subjects is
    ''' accepted, while zero subjects in any other grade fails.
    ''' </summary>
    Function CheckSubjectsNumber(ByVal intGrade As Integer, ByVal intSubNo As Integer) As Boolean

        Dim blnSubNo As Boolean = True

        If intGrade = -1 And intSubNo = 0 Then

            blnSubNo = True

        ElseIf intSubNo = 0 Then

            blnSubNo = False

        ElseIf intGrade > -1 And intGrade < 4 And intSubNo < 3 Then

            blnSubNo = False

        ElseIf intGrade > 3 And intGrade < 7 And intSubNo < 6 Then

            blnSubNo = False

        ElseIf intGrade > 6 And intGrade < 10 And intSubNo < 7 Then

            blnSubNo = False

        ElseIf intGrade > 9 And intGrade < 13 And intSubNo < 7 Then

            blnSubNo = False

        ElseIf intGrade > 9 And intSubNo < 7 Then

            blnSubNo = False

        Else


        End If

        Return blnSubNo


    End Function

    ''' <summary>
    ''' Compares the first six characters of the ID with the date of birth minus its first two
    ''' characters. An empty ID passes, and any exception, from a short ID or a Nothing date, gives
    ''' False.
    ''' </summary>
    Function CheckDoBIDNo(ByVal strID As String, ByVal strDOB As String) As Boolean

        Try

            Dim intDobLength As Integer = strDOB.Length

            If strID = "" Then

                Return True

            End If

            ' With strDOB "19800101" the right side is "800101", so an ID starting "800101"
            ' passes. A separated form such as "1980/01/01" leaves eight characters and can never
            ' match six.
            If strID.Substring(0, 6) = strDOB.Substring(2, intDobLength - 2) Then

                Return True

            Else

                Return False

            End If

        Catch ex As Exception

            Return False

        End Try

    End Function

    ''' <summary>
    ''' An empty string is accepted outright. Any conversion error, for example a non-digit or an ID
    ''' shorter than twelve characters, is caught and gives False.
    ''' </summary>
    Function CheckSouthAfricanIDNumber(ByVal IDnum As String) As Boolean

        Dim strVerifyChar As String
        Dim strCheckChar As String
        CheckSouthAfricanIDNumber = False

        If IDnum = "" Then

            CheckSouthAfricanIDNumber = True

            Exit Function

        End If

        Try

            Dim oddNum As Integer
            ' Worked example for "1234567890123": the odd positions 1,3,5,7,9,1 sum to 26. The
            ' even positions joined give 246802, doubled to 493604, whose digits sum to 26. The
            ' total is 52, its last digit is 2, and 10 - 2 = 8. That does not match the final 3,
            ' so the result is False.
            oddNum = CInt(Mid(IDnum, 1, 1)) +
                           CInt(Mid(IDnum, 3, 1)) +
                           CInt(Mid(IDnum, 5, 1)) +
                           CInt(Mid(IDnum, 7, 1)) +
                           CInt(Mid(IDnum, 9, 1)) +
                           CInt(Mid(IDnum, 11, 1))
            '---------------------------------------------------
            'STEP-2: Join the digits in even positions and multiply by 2
            Dim even As Long
            even = 2L * CLng(Mid(IDnum, 2, 1) &
                                  Mid(IDnum, 4, 1) &
                                  Mid(IDnum, 6, 1) &
                                  Mid(IDnum, 8, 1) &
                                  Mid(IDnum, 10, 1) &
                                  Mid(IDnum, 12, 1))
            '---------------------------------------------------
            'STEP-3: Add together the digits resulting from STEP 2
            Dim evenString As String
            evenString = CStr(even)
            Dim sumEven As Integer
            sumEven = 0

            For cifra As Integer = 1 To Len(evenString)

                sumEven += CInt(Mid(evenString, cifra, 1))

            Next
            '---------------------------------------------------
            'STEP-4: Add the sum of the odd-position digits from STEP 1
            '        and the digit sum from STEP 3
            Dim totalSum As Integer
            totalSum = oddNum + sumEven
            '---------------------------------------------------
            'STEP-5: Subtract the last digit of the total from 10
            Dim length As Integer
            length = CStr(totalSum).Length
            Dim intCheckDigit As Integer
            ' A total ending in 0 gives 10 here. The next lines keep only the last character of
            ' "10", so the expected check digit becomes "0".
            intCheckDigit = 10 - (CInt(CStr(totalSum).Substring(length - 1, 1)))
            '---------------------------------------------------
            'STEP-6: Extract the ID's ChecDigit (13-th digit)
            strVerifyChar = CStr(intCheckDigit)
            length = strVerifyChar.Length
            strVerifyChar = strVerifyChar.Substring(length - 1, 1)

            length = IDnum.Length
            ' The last character of the input is compared, whatever the input's length.
            strCheckChar = IDnum.Substring(length - 1, 1)
            '---------------------------------------------------
            'STEP-7: Compare the calculated ChecDigit with the one extracted in STEP 6
            If strVerifyChar = strCheckChar Then CheckSouthAfricanIDNumber = True

        Catch ex As Exception

            CheckSouthAfricanIDNumber = False

        End Try

    End Function

    ''' <summary>
    ''' A pupil passes when the age lies between grade + 4 and grade + 10 inclusive, and then "" is
    ''' returned. Grade 1 accepts ages 5 to 11, so age 4 gives "Too Young 4 Grade" and age 12 gives
    ''' "Too Old 4 Grade".
    ''' </summary>
    Public Function CheckGradeAge(ByVal intGrade As Integer, ByVal intAge As Integer) As String

        Try

            If intAge > (intGrade + 10) Then

                Return "Too Old 4 Grade"

            ElseIf intAge < (intGrade + 4) Then

                Return "Too Young 4 Grade"

            End If

        Catch ex As Exception

            ' Reached only if grade + 10 or grade + 4 overflows Integer.
            Return "Something is Wrong"

        End Try

        Return ""

    End Function

    ''' <summary>
    ''' Passes when an ID is given, or when it is empty but a reason is given; only two empty values
    ''' fail. VB string comparison treats Nothing as "", so Nothing counts as empty here.
    ''' </summary>
    Function CheckNoIDNumber(ByVal strIDNo As String, ByVal strReason As String) As Boolean

        If strIDNo <> "" Then

            Return True

        ElseIf strIDNo = "" And strReason = "" Then

            Return False

        ElseIf strIDNo = "" And strReason <> "" Then

            Return True

        Else

            Return False

        End If

    End Function

    ''' <summary>
    ''' An empty number passes. Otherwise it must be exactly eight characters that Convert.ToInt32
    ''' accepts, so "00012345" passes and "1234567A" fails.
    ''' </summary>
    Function CheckWrongPersal(ByVal strPersalNo As String) As Boolean

        If strPersalNo = "" Then

            Return True

        End If

        If strPersalNo.Length <> 8 Then

            Return False

        End If

        Try

            Dim test As Integer = Convert.ToInt32(strPersalNo)

            Return True

        Catch ex As Exception

            Return False

        End Try

    End Function

    Public Function CheckWrongRegDate(ByVal strTheDate As String) As Boolean

        ' The cutoff is the current year with month 03 and day 05, parsed under the current
        ' culture at midnight, so a value carrying a later time on that day counts as after it.
        Dim strEnd As String = System.DateTime.Now.Year.ToString & "/03/05"

        Try

            'Date after the end date

            If System.DateTime.Compare(Convert.ToDateTime(strTheDate), Convert.ToDateTime(strEnd)) > 0 Then

                Return False

            ElseIf System.DateTime.Compare(Convert.ToDateTime(strTheDate), Convert.ToDateTime(strEnd)) <= 0 Then 'Date on or before the end date

                Return True

            End If

        Catch

            ' An unparseable date is treated as invalid.
            Return False

        End Try

        Return False

    End Function

    ''' <summary>
    ''' Grades below 4 are looked up under the Foundation phase and all others under Senior. The
    ''' result is True when dsLolt's first table has a row with that Code and Phase.
    ''' </summary>
    Public Function CheckLolt(ByVal strLang As String, ByVal intGrade As Integer) As Boolean

        Dim strPhase As String = ""
        Dim drFindLang As DataRow()

        If intGrade < 4 Then

            strPhase = "Foundation"

        Else

            strPhase = "Senior"

        End If

        ' The language code is placed inside quotes in a DataTable filter expression, so it must
        ' match the Code column exactly.
        drFindLang = dsLolt.Tables(0).Select("Code = '" & strLang & "' And Phase = '" & strPhase & "'")

        If drFindLang.Count > 0 Then

            Return True

        Else

            Return False

        End If

    End Function

    ''' <summary>
    ''' With no As clause the return type is Object, holding a Boolean. It is True when
    ''' dsPopulation's first table has at least one row whose Race equals strRace.
    ''' </summary>
    Public Function CheckPopulation(ByVal strRace As String)

        Dim drFindRace As DataRow()
        drFindRace = dsPopulation.Tables(0).Select("Race = '" & strRace & "'")

        If drFindRace.Count > 0 Then

            Return True

        Else

            Return False

        End If


    End Function

    ''' <summary>
    ''' Scans the rows and returns True at the first Name containing "Math", a case-sensitive test.
    ''' An empty array gives False.
    ''' </summary>
    Public Function CheckMathematics(ByVal drSubjects As DataRow()) As Boolean

        For Each subject As DataRow In drSubjects

            If subject.Item("Name").ToString.Contains("Math") Then
                Return True
            End If

        Next

        Return False

    End Function

    ''' <summary>
    ''' Scans the rows and returns True at the first Name containing "Life Or", a case-sensitive
    ''' test. An empty array gives False.
    ''' </summary>
    Public Function CheckLifeOrientation(ByVal drSubjects As DataRow()) As Boolean

        For Each subject As DataRow In drSubjects

            If subject.Item("Name").ToString.Contains("Life Or") Then

                Return True

            End If

        Next

        Return False

    End Function

    ''' <summary>
    ''' Returns True at the first subject whose Group column reads exactly "1". A DBNull Group reads
    ''' as "" and never matches.
    ''' </summary>
    Public Function CheckLifeHomeLanguage(ByVal drSubjects As DataRow()) As Boolean

        For Each subject As DataRow In drSubjects

            If subject.Item("Group").ToString = "1" Then

                Return True

            End If

        Next

        Return False

    End Function

#End Region

End Class
