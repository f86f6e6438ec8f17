' Stand-in for System.Data.OleDb (Access .mdb files through the ACE provider), which Mono does not
' implement. "Data Source=<file>" names an SQLite database file (the .mdb name is kept) opened through
' Mono.Data.Sqlite; the Access SQL the program sends is rewritten where SQLite differs, by the general
' rules in AccessSql below. Dates are stored as text 'yyyy-MM-dd HH:mm:ss' (as Mono.Data.Sqlite binds
' them), Yes/No as 1/0. Members the program calls only.

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Friend conSqlite As Mono.Data.Sqlite.SqliteConnection
        Private strFile As String = ""

        Shared Sub New()
            Mono.Data.Sqlite.SqliteFunction.RegisterFunction(GetType(AccCat))
            Mono.Data.Sqlite.SqliteFunction.RegisterFunction(GetType(AccAdd))
        End Sub

        Public Sub New(ByVal connectionString As String)
            ' Provider and password are ignored; Data Source is the file.
            For Each strPart As String In If(connectionString, "").Split(";"c)
                Dim intEq As Integer = strPart.IndexOf("="c)
                If intEq > 0 AndAlso strPart.Substring(0, intEq).Trim.ToLower = "data source" Then strFile = strPart.Substring(intEq + 1).Trim
            Next
        End Sub

        Public Sub Open()
            ' Access does not create a missing database, and says so in these words.
            If strFile = "" OrElse Not IO.File.Exists(strFile) Then
                Throw New Exception("Could not find file '" & If(strFile = "", "", IO.Path.GetFullPath(strFile)) & "'.")
            End If
            conSqlite = New Mono.Data.Sqlite.SqliteConnection("Data Source=" & strFile)
            conSqlite.Open()
        End Sub

        Public Sub Close()
            If conSqlite IsNot Nothing Then conSqlite.Dispose()
            conSqlite = Nothing
        End Sub
    End Class

    Public Class OleDbCommand
        Public Property Connection As OleDbConnection
        Public Property CommandText As String
        Public Property CommandType As CommandType = CommandType.Text
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Public Function ExecuteNonQuery() As Integer
            If Connection Is Nothing OrElse Connection.conSqlite Is Nothing Then
                Throw New InvalidOperationException("ExecuteNonQuery requires an open and available Connection. The connection's current state is closed.")
            End If
            Dim intRows As Integer = 0
            Try
                For Each strSQL As String In AccessSql.Translate(CommandText, False)
                    Using cmd As Mono.Data.Sqlite.SqliteCommand = MakeCommand(strSQL)
                        intRows += cmd.ExecuteNonQuery()
                    End Using
                Next
                StoreYesNo()
            Catch ex As Mono.Data.Sqlite.SqliteException
                Throw New Exception(AccessSql.AccessMessage(ex.Message))
            End Try
            Return intRows
        End Function

        ' 'True'/'False' that an INSERT writes into a Yes/No column are stored as 1/0, as Access converts them;
        ' a text column keeps the text.
        Private Sub StoreYesNo()
            Dim mInsert As Text.RegularExpressions.Match = Text.RegularExpressions.Regex.Match(CommandText, "^\s*INSERT\s+INTO\s+(\[[^\]]+\]|\w+).*'(?:True|False)'", AccessSql.RX)
            If Not mInsert.Success Then Exit Sub
            Dim lstYesNo As New List(Of String)
            Using cmd As New Mono.Data.Sqlite.SqliteCommand("SELECT * FROM " & mInsert.Groups(1).Value & " LIMIT 0", Connection.conSqlite), rdr As Mono.Data.Sqlite.SqliteDataReader = cmd.ExecuteReader()
                For i As Integer = 0 To rdr.FieldCount - 1
                    If rdr.GetFieldType(i) Is GetType(Boolean) Then lstYesNo.Add("[" & rdr.GetName(i) & "]")
                Next
            End Using
            For Each strColumn As String In lstYesNo
                Using cmd As New Mono.Data.Sqlite.SqliteCommand("UPDATE " & mInsert.Groups(1).Value & " SET " & strColumn & " = (" & strColumn & " = 'True') WHERE " & strColumn & " IN ('True', 'False')", Connection.conSqlite)
                    cmd.ExecuteNonQuery()
                End Using
            Next
        End Sub

        ' The rows of the query, opening and closing the connection if it is closed. A statement that
        ' returns no rows (Fill of a DELETE) gives a table without columns.
        Friend Function GetTable() As DataTable
            Dim blnOpened As Boolean = Connection.conSqlite Is Nothing
            If blnOpened Then Connection.Open()
            Try
                Dim blnPivot As Boolean
                Dim lstSQL As List(Of String) = AccessSql.Translate(CommandText, blnPivot)
                If blnPivot Then Return AccessSql.Pivot(ReadTable(lstSQL(0)), ReadTable(lstSQL(1)))
                Dim dt As DataTable = Nothing
                For Each strSQL As String In lstSQL
                    dt = ReadTable(strSQL)
                Next
                Return dt
            Catch ex As Mono.Data.Sqlite.SqliteException
                Throw New Exception(AccessSql.AccessMessage(ex.Message))
            Finally
                If blnOpened Then Connection.Close()
            End Try
        End Function

        Friend Function MakeCommand(ByVal strSQL As String) As Mono.Data.Sqlite.SqliteCommand
            Dim cmd As New Mono.Data.Sqlite.SqliteCommand(strSQL, Connection.conSqlite)
            ' OleDb parameters are positional: the n-th one fills the n-th ? (names are ignored).
            For Each prm As OleDbParameter In Parameters
                cmd.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter With {.Value = AccessSql.DbValue(prm.Value)})
            Next
            Return cmd
        End Function

        Private Function ReadTable(ByVal strSQL As String) As DataTable
            Dim dt As New DataTable
            Using cmd As Mono.Data.Sqlite.SqliteCommand = MakeCommand(strSQL), rdr As Mono.Data.Sqlite.SqliteDataReader = cmd.ExecuteReader()
                For i As Integer = 0 To rdr.FieldCount - 1
                    Dim typColumn As Type = rdr.GetFieldType(i)
                    ' A computed column (no declared type) of whole numbers, e.g. Sum or 0 As X, is
                    ' Double, so that later rows and the caller can put fractions in it.
                    If rdr.GetDataTypeName(i) = "" AndAlso typColumn Is GetType(Long) Then typColumn = GetType(Double)
                    ' A declared whole-number column is Access's Long Integer: Int32; a REAL column is Access's Double.
                    If typColumn Is GetType(Long) Then typColumn = GetType(Integer)
                    If typColumn Is GetType(Single) Then typColumn = GetType(Double)
                    ' A repeated name gets 1, 2, ... appended, as a DataAdapter does. SQLite names a
                    ' column taken from a bracketed join by its place there (ID:1); Access by its name.
                    Dim strName As String = Text.RegularExpressions.Regex.Replace(rdr.GetName(i), ":\d+$", "")
                    Dim intCopy As Integer = 0
                    While dt.Columns.Contains(If(intCopy = 0, strName, strName & intCopy))
                        intCopy += 1
                    End While
                    dt.Columns.Add(If(intCopy = 0, strName, strName & intCopy), typColumn)
                Next
                Dim objValues(rdr.FieldCount - 1) As Object
                While rdr.Read()
                    For i As Integer = 0 To rdr.FieldCount - 1
                        ' A value that does not fit its declared type (e.g. 0 in a date column) reads as Null.
                        Try
                            objValues(i) = If(rdr.GetFieldType(i) Is GetType(Single), rdr.GetDouble(i), rdr.GetValue(i))
                        Catch ex As Exception
                            objValues(i) = DBNull.Value
                        End Try
                    Next
                    dt.Rows.Add(objValues)
                End While
            End Using
            dt.AcceptChanges()
            Return dt
        End Function
    End Class

    Public Class OleDbParameterCollection
        Inherits List(Of OleDbParameter)

        Public Function AddWithValue(ByVal parameterName As String, ByVal value As Object) As OleDbParameter
            Dim prm As New OleDbParameter With {.ParameterName = parameterName, .Value = value}
            Add(prm)
            Return prm
        End Function
    End Class

    Public Class OleDbParameter
        Public Property ParameterName As String
        Public Property Value As Object
    End Class

    Public Class OleDbDataAdapter
        Public Property SelectCommand As OleDbCommand
        Friend cbrBuilder As OleDbCommandBuilder

        Public Sub New(ByVal selectCommand As OleDbCommand)
            Me.SelectCommand = selectCommand
        End Sub

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            SelectCommand = New OleDbCommand With {.CommandText = selectCommandText, .Connection = selectConnection}
        End Sub

        Public Function Fill(ByVal dataSet As DataSet) As Integer
            Return Fill(dataSet, "Table")
        End Function

        Public Function Fill(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            Dim dt As DataTable = SelectCommand.GetTable()
            If dt.Columns.Count = 0 Then Return 0
            dt.TableName = srcTable
            If dataSet.Tables.Contains(srcTable) Then
                dataSet.Tables(srcTable).Merge(dt)
            Else
                dataSet.Tables.Add(dt)
            End If
            Return dt.Rows.Count
        End Function

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            Dim dt As DataTable = SelectCommand.GetTable()
            If dt.Columns.Count = 0 Then Return 0
            dt.TableName = dataTable.TableName
            dataTable.Merge(dt)
            Return dt.Rows.Count
        End Function

        ' Writes the added, changed and deleted rows back with the commands an SQLite command builder
        ' makes from the select statement; dates and Yes/No values are written as the rules say.
        Public Function Update(ByVal dataTable As DataTable) As Integer
            If cbrBuilder Is Nothing Then Throw New InvalidOperationException("Update requires a valid InsertCommand when passed DataRow collection with new rows.")
            Dim blnOpened As Boolean = SelectCommand.Connection.conSqlite Is Nothing
            If blnOpened Then SelectCommand.Connection.Open()
            Try
                Using daSqlite As New Mono.Data.Sqlite.SqliteDataAdapter(SelectCommand.MakeCommand(AccessSql.Translate(SelectCommand.CommandText, False)(0))),
                      cbrSqlite As New Mono.Data.Sqlite.SqliteCommandBuilder(daSqlite)
                    AddHandler daSqlite.RowUpdating, Sub(sender As Object, e As Common.RowUpdatingEventArgs)
                                                         For Each prm As Mono.Data.Sqlite.SqliteParameter In e.Command.Parameters
                                                             If TypeOf prm.Value Is Date OrElse TypeOf prm.Value Is Boolean Then
                                                                 prm.Value = AccessSql.DbValue(prm.Value)
                                                                 prm.DbType = If(TypeOf prm.Value Is String, DbType.String, DbType.Int32)
                                                             End If
                                                         Next
                                                     End Sub
                    Return daSqlite.Update(dataTable)
                End Using
            Catch ex As Mono.Data.Sqlite.SqliteException
                Throw New Exception(AccessSql.AccessMessage(ex.Message))
            Finally
                If blnOpened Then SelectCommand.Connection.Close()
            End Try
        End Function
    End Class

    Public Class OleDbCommandBuilder
        Public Sub New(ByVal adapter As OleDbDataAdapter)
            adapter.cbrBuilder = Me
        End Sub
    End Class

    ' Access's & : Null counts as empty text.
    <Mono.Data.Sqlite.SqliteFunction(Name:="AccCat", Arguments:=-1, FuncType:=Mono.Data.Sqlite.FunctionType.Scalar)>
    Friend Class AccCat
        Inherits Mono.Data.Sqlite.SqliteFunction

        Public Overrides Function Invoke(ByVal args() As Object) As Object
            Dim strResult As String = ""
            For Each objArg As Object In args
                If Not IsDBNull(objArg) Then strResult &= Convert.ToString(objArg, Globalization.CultureInfo.InvariantCulture)
            Next
            Return strResult
        End Function
    End Class

    ' Access's + : Null if any part is Null; joins two texts, adds numbers.
    <Mono.Data.Sqlite.SqliteFunction(Name:="AccAdd", Arguments:=-1, FuncType:=Mono.Data.Sqlite.FunctionType.Scalar)>
    Friend Class AccAdd
        Inherits Mono.Data.Sqlite.SqliteFunction

        Public Overrides Function Invoke(ByVal args() As Object) As Object
            Dim objResult As Object = args(0)
            For i As Integer = 1 To args.Length - 1
                If IsDBNull(objResult) OrElse IsDBNull(args(i)) Then Return DBNull.Value
                If TypeOf objResult Is Long AndAlso TypeOf args(i) Is Long Then
                    objResult = CLng(objResult) + CLng(args(i))
                ElseIf Not (TypeOf objResult Is String AndAlso TypeOf args(i) Is String) AndAlso IsNumeric(objResult) AndAlso IsNumeric(args(i)) Then
                    objResult = CDbl(objResult) + CDbl(args(i))
                Else
                    objResult = objResult.ToString & args(i).ToString
                End If
            Next
            Return objResult
        End Function
    End Class

    ' The Access SQL rewriting. Every rule is general (never one query): string literals are masked
    ' first, so the rules only see SQL, never text values.
    Friend NotInheritable Class AccessSql
        ' An operand of & or + or of a comparison: masked literal, ?, number or (qualified) column.
        Private Const OPERAND As String = "(?:\x01\d+\x02|\?|\d+(?:\.\d+)?|(?:\[[^\]]+\]|[A-Za-z_]\w*)(?:\.(?:\[[^\]]+\]|[A-Za-z_]\w*))?)(?![\w\.])(?!\s*\()"
        Friend Const RX As Text.RegularExpressions.RegexOptions = Text.RegularExpressions.RegexOptions.IgnoreCase Or Text.RegularExpressions.RegexOptions.Singleline

        ' The SQLite statements for one Access statement. blnPivot: TRANSFORM gives two queries, the row
        ' headings and the cells, for Pivot.
        Shared Function Translate(ByVal strAccess As String, ByRef blnPivot As Boolean) As List(Of String)
            Dim lstLiterals As New List(Of String)
            Dim s As String = Text.RegularExpressions.Regex.Replace(strAccess, "'(?:[^']|'')*'", Function(m) Keep(lstLiterals, TextLiteral(m.Value)))
            ' #date# literals (read month first as Access does, else in the current culture; with or without time) -> ISO text.
            s = Text.RegularExpressions.Regex.Replace(s, "#([^#\x01]+)#", Function(m) Keep(lstLiterals, DateLiteral(m)))
            s = s.Trim().TrimEnd(";"c).Trim()
            ' Named parameters are positional in OleDb.
            s = Sub1(s, "@\w+", "?")
            ' Delete * FROM T / Delete T.* FROM T -> DELETE FROM T.
            s = Sub1(s, "^DELETE\s+(?:[\w\[\]]+\.)?\*\s*FROM\b", "DELETE FROM")
            ' SELECT TOP n ... -> SELECT ... LIMIT n.
            Dim mTop As Text.RegularExpressions.Match = Text.RegularExpressions.Regex.Match(s, "^(SELECT\s+(?:DISTINCT\s+)?)TOP\s+(\d+)\s+", RX)
            If mTop.Success Then s = mTop.Groups(1).Value & s.Substring(mTop.Length) & " LIMIT " & mTop.Groups(2).Value
            ' Yes/True and No/False literals -> 1 and 0.
            s = Sub1(s, "(?<![\w\.\[])(?:Yes|True)(?![\w\]])", "1")
            s = Sub1(s, "(?<![\w\.\[])(?:No|False)(?![\w\]])", "0")
            ' The reserved word Group as a column name -> [Group].
            s = Sub1(s, "(?<![\w\[])Group(?!\w)(?!\s+BY\b)", "[Group]")
            ' UPDATE T SET T.col = ... -> SET col = ...
            Dim mUpdate As Text.RegularExpressions.Match = Text.RegularExpressions.Regex.Match(s, "^UPDATE\s+\[?(\w+)\]?\s+SET\b", RX)
            If mUpdate.Success Then s = Sub1(s, "(?<![\w\.\]])\[?" & mUpdate.Groups(1).Value & "\]?\.(?=[\w\[])", "")
            ' a & b & c -> AccCat(a, b, c); a + b -> AccAdd(a, b) (joins texts, adds numbers); any other & -> ||.
            s = Text.RegularExpressions.Regex.Replace(s, "(?<![\w\.\]\)\x02])" & OPERAND & "(?:\s*&\s*" & OPERAND & ")+", Function(m) "AccCat(" & String.Join(", ", m.Value.Split("&"c).Select(Function(x) x.Trim())) & ")", RX)
            s = Text.RegularExpressions.Regex.Replace(s, "(?<![\w\.\]\)\x02])" & OPERAND & "(?:\s*\+\s*" & OPERAND & ")+", Function(m) "AccAdd(" & String.Join(", ", m.Value.Split("+"c).Select(Function(x) x.Trim())) & ")", RX)
            s = s.Replace("&", "||")
            ' Text comparisons ignore case, as in Access.
            s = Sub1(s, "(<>|<=|>=|!=|=|<|>)(\s*)(\x01\d+\x02|\?|(?:\[[^\]]+\]|[A-Za-z_]\w*)(?:\.(?:\[[^\]]+\]|[A-Za-z_]\w*))?(?![\w\.])(?!\s*\())", "$1$2$3 COLLATE NOCASE")

            ' The Access catalogue -> SQLite's: Name, and Type 1 for a table, 5 for a query.
            s = Sub1(s, "(?<![\w\[])\[?MSysObjects\]?(?!\w)", "(SELECT name AS Name, IIf(type = 'table', 1, 5) AS Type FROM sqlite_master WHERE type IN ('table', 'view'))")

            Dim lstSQL As New List(Of String)
            Dim mAlter As Text.RegularExpressions.Match = Text.RegularExpressions.Regex.Match(s, "^ALTER\s+TABLE\s+(\[[^\]]+\]|\S+)\s+ADD\s+(?:COLUMN\s+)?(.+)$", RX)
            Dim mPivot As Text.RegularExpressions.Match = Text.RegularExpressions.Regex.Match(s, "^TRANSFORM\s+(.+?)(?:\s+AS\s+\S+)?\s+SELECT\s+(.+?)\s+FROM\b(.+)\bGROUP\s+BY\s+(.+?)\s*PIVOT\b\s*(.+)$", RX)
            If mAlter.Success Then
                ' ALTER TABLE T ADD a Text, b Integer -> one ALTER TABLE per column.
                For Each strColumn As String In SplitTop(mAlter.Groups(2).Value)
                    lstSQL.Add(ColumnTypes("ALTER TABLE " & mAlter.Groups(1).Value & " ADD COLUMN " & strColumn.Trim()))
                Next
            ElseIf Test(s, "^CREATE\s+TABLE\b") Then
                lstSQL.Add(ColumnTypes(s))
            ElseIf mPivot.Success Then
                ' TRANSFORM agg SELECT cols FROM f GROUP BY g PIVOT p: the row headings (one row per g,
                ' sorted) and the cells (agg per g and p); the keys g are the columns __k0, __k1, ...
                Dim lstGroup As List(Of String) = SplitTop(mPivot.Groups(4).Value)
                Dim strKeys As String = String.Join(", ", lstGroup.Select(Function(g, i) g & " AS __k" & i))
                Dim strGroupBy As String = " FROM" & mPivot.Groups(3).Value & "GROUP BY " & mPivot.Groups(4).Value
                lstSQL.Add("SELECT " & strKeys & ", " & mPivot.Groups(2).Value & strGroupBy & " ORDER BY " & mPivot.Groups(4).Value)
                lstSQL.Add("SELECT " & strKeys & ", " & mPivot.Groups(5).Value & " AS __p, " & mPivot.Groups(1).Value & " AS __v" & strGroupBy & ", " & mPivot.Groups(5).Value)
                blnPivot = True
            Else
                lstSQL.Add(s)
            End If
            Return lstSQL.Select(Function(x) Text.RegularExpressions.Regex.Replace(x, "\x01(\d+)\x02", Function(m) lstLiterals(CInt(m.Groups(1).Value)))).ToList()
        End Function

        ' Access column types: AUTOINCREMENT/COUNTER -> SQLite's autoincrement key; Number -> DOUBLE;
        ' Text/Memo -> TEXT compared without case. YesNo, DateTime, Date and Integer are kept:
        ' Mono.Data.Sqlite reads them back as Boolean, DateTime and Int64.
        Private Shared Function ColumnTypes(ByVal s As String) As String
            s = Sub1(s, "(\[[^\]]+\]|\w+)\s+(?:AUTOINCREMENT|COUNTER)\b", "$1 INTEGER PRIMARY KEY AUTOINCREMENT")
            s = Sub1(s, "((?:\[[^\]]+\]|\w+)\s+)NUMBER\b", "$1DOUBLE")
            Return Sub1(s, "((?:\[[^\]]+\]|\w+)\s+)(?:TEXT|MEMO)\b(\s*\(\s*\d+\s*\))?", "$1TEXT$2 COLLATE NOCASE")
        End Function

        ' A text that is a date in the current culture's short (date) or general (date and time) form is a date.
        Private Shared Function TextLiteral(ByVal strLiteral As String) As String
            Dim fmt As Globalization.DateTimeFormatInfo = Globalization.CultureInfo.CurrentCulture.DateTimeFormat
            Dim datValue As Date
            If Date.TryParseExact(strLiteral.Trim("'"c), {fmt.ShortDatePattern & " " & fmt.LongTimePattern, fmt.ShortDatePattern}, fmt, Globalization.DateTimeStyles.None, datValue) Then
                Return "'" & DbValue(datValue).ToString & "'"
            End If
            Return strLiteral
        End Function

        Private Shared Function DateLiteral(ByVal m As Text.RegularExpressions.Match) As String
            Dim datValue As Date
            If Date.TryParse(m.Groups(1).Value, Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.AllowWhiteSpaces, datValue) OrElse
               Date.TryParse(m.Groups(1).Value, Globalization.CultureInfo.CurrentCulture, Globalization.DateTimeStyles.AllowWhiteSpaces, datValue) Then
                Return "'" & DbValue(datValue).ToString & "'"
            End If
            Return m.Value
        End Function

        ' The stored form of a value: dates as ISO text, Yes/No as 1/0.
        Shared Function DbValue(ByVal objValue As Object) As Object
            If objValue Is Nothing Then Return DBNull.Value
            If TypeOf objValue Is Date Then
                Return CDate(objValue).ToString("yyyy-MM-dd HH:mm:ss", Globalization.CultureInfo.InvariantCulture)
            End If
            If TypeOf objValue Is Boolean Then Return If(CBool(objValue), 1, 0)
            Return objValue
        End Function

        ' Access's words for the SQLite errors the program tests for.
        Shared Function AccessMessage(ByVal strSqlite As String) As String
            Dim strMessage As String = strSqlite.Split(ControlChars.Lf).Last()
            If strMessage.StartsWith("no such column") Then Return "No value given for one or more required parameters."
            If strMessage.StartsWith("UNIQUE constraint failed") Then Return "The changes you requested to the table were not successful because they would create duplicate values in the index, primary key, or relationship. Change the data in the field or fields that contain duplicate data, remove the index, or redefine the index to permit duplicate entries and try again."
            If strMessage.StartsWith("no such table: ") Then Return "The Microsoft Access database engine cannot find the input table or query '" & strMessage.Substring(15) & "'. Make sure it exists and that its name is spelled correctly."
            Return strMessage
        End Function

        ' The crosstab: the row headings' columns, then one column per distinct pivot value (named by
        ' its text, Null as <>), in ascending order; a cell with no rows is Null.
        Shared Function Pivot(ByVal dtRows As DataTable, ByVal dtCells As DataTable) As DataTable
            Dim dtResult As DataTable = dtRows.Clone()
            Dim lstValues As New List(Of Object)
            For Each drCell As DataRow In dtCells.Rows
                If Not lstValues.Any(Function(v) PivotName(v) = PivotName(drCell("__p"))) Then lstValues.Add(drCell("__p"))
            Next
            lstValues.Sort(Function(a, b) If(IsNumeric(a) AndAlso IsNumeric(b), CDbl(a).CompareTo(CDbl(b)), String.Compare(PivotName(a), PivotName(b), StringComparison.OrdinalIgnoreCase)))
            For Each objValue As Object In lstValues
                dtResult.Columns.Add(PivotName(objValue), dtCells.Columns("__v").DataType)
            Next
            Dim dicRows As New Dictionary(Of String, DataRow)
            For Each drRow As DataRow In dtRows.Rows
                dicRows(RowKey(drRow)) = dtResult.Rows.Add(drRow.ItemArray)
            Next
            For Each drCell As DataRow In dtCells.Rows
                dicRows(RowKey(drCell))(PivotName(drCell("__p"))) = drCell("__v")
            Next
            For Each dcKey As DataColumn In dtRows.Columns
                If dcKey.ColumnName.StartsWith("__k") Then dtResult.Columns.Remove(dcKey.ColumnName)
            Next
            dtResult.AcceptChanges()
            Return dtResult
        End Function

        Private Shared Function PivotName(ByVal objValue As Object) As String
            Return If(IsDBNull(objValue), "<>", Convert.ToString(objValue))
        End Function

        Private Shared Function RowKey(ByVal dr As DataRow) As String
            Return String.Join(ChrW(0), dr.Table.Columns.Cast(Of DataColumn).Where(Function(c) c.ColumnName.StartsWith("__k")).Select(Function(c) Convert.ToString(dr(c))))
        End Function

        ' Splits a list on the commas outside parentheses.
        Private Shared Function SplitTop(ByVal strList As String) As List(Of String)
            Dim lstParts As New List(Of String)
            Dim intDepth As Integer = 0
            Dim intStart As Integer = 0
            For i As Integer = 0 To strList.Length - 1
                If strList(i) = "("c Then intDepth += 1
                If strList(i) = ")"c Then intDepth -= 1
                If strList(i) = ","c AndAlso intDepth = 0 Then
                    lstParts.Add(strList.Substring(intStart, i - intStart).Trim())
                    intStart = i + 1
                End If
            Next
            lstParts.Add(strList.Substring(intStart).Trim())
            Return lstParts
        End Function

        Private Shared Function Keep(ByVal lstLiterals As List(Of String), ByVal strLiteral As String) As String
            lstLiterals.Add(strLiteral)
            Return ChrW(1) & (lstLiterals.Count - 1) & ChrW(2)
        End Function

        Private Shared Function Sub1(ByVal s As String, ByVal strPattern As String, ByVal strReplacement As String) As String
            Return Text.RegularExpressions.Regex.Replace(s, strPattern, strReplacement, RX)
        End Function

        Private Shared Function Test(ByVal s As String, ByVal strPattern As String) As Boolean
            Return Text.RegularExpressions.Regex.IsMatch(s, strPattern, RX)
        End Function
    End Class

End Namespace
