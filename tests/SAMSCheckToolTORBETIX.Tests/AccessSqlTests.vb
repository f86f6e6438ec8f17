Imports SAMSCheckToolTORBETIX

' The Access SQL that the jobs send, through Library as the program sends it to the sample school database:
' one test per rule, each with a case that SQLite alone would get wrong.
Public Class AccessSqlTests
    ''' <summary>
    ''' xUnit builds a new instance of the class for each Fact, so every test gets its own Library.
    ''' </summary>
    Private libr As New Library

    Private Function Rows(ByVal strSQL As String) As DataTable
        ' Reads only the first table; a failed query leaves Tables empty, so this helper would
        ' throw there (ErrorsCarryAccessText calls GetResult directly instead).
        Return libr.GetResult("school1.mdb", strSQL).Tables(0)
    End Function

    <Fact> Public Sub DateLiteralsAndYesNo()
        Harness.NewWorkFolder()
        ' Access date literals between # signs are read month first; exactly two leave rows must
        ' start on that day.
        Assert.Equal(2, Rows("SELECT LinkId FROM StaffLeave WHERE DateStart = #11/18/2026#").Rows.Count)
        ' The upper bound carries a time, so Between must compare full date-times; three rows fall
        ' in the range.
        Assert.Equal(3, Rows("SELECT LinkId FROM StaffLeave WHERE DateStart Between #11/01/2026# And #12/31/2026 23:59:00#").Rows.Count)
        Assert.IsType(Of DateTime)(Rows("SELECT DateStart FROM StaffLeave").Rows(0)(0))
        ' The No written through Updater must then match False in a later SELECT, with five rows
        ' reading False.
        libr.Updater("school1.mdb", "UPDATE Learner_Info SET AssignClass = No WHERE Grade = 1")
        Assert.Equal(5, Rows("SELECT ID FROM Learner_Info WHERE AssignClass = False").Rows.Count)
    End Sub

    <Fact> Public Sub TrueAndFalseTextIsYesNoOnlyInYesNoColumns()
        Harness.NewWorkFolder()
        ' The same 'True' and 'False' text stays text in the Educators columns but becomes a
        ' Boolean in the YesNo column Processed, as the next two asserts check.
        libr.Updater("school1.mdb", "INSERT INTO Educators (FName, PreGradeR, GradeR) VALUES ('Lerato', 'True', 'False')")
        libr.Updater("school1.mdb", "INSERT INTO Promotions (YearPromoted, Processed) VALUES (2026, 'False')")
        Assert.Equal({"True", "False"}, Rows("SELECT PreGradeR, GradeR FROM Educators WHERE FName = 'Lerato'").Rows(0).ItemArray)
        Assert.Equal(False, Rows("SELECT Processed FROM Promotions WHERE Processed = False").Rows.Cast(Of DataRow)().Single()(0))
    End Sub

    <Fact> Public Sub RealColumnsReadAsDouble()
        Harness.NewWorkFolder()
        libr.Updater("school1.mdb", "UPDATE LearnerCass SET Mark = 86.95 WHERE ID = 1")
        Assert.Equal(86.95, CDbl(Rows("SELECT Mark FROM LearnerCass WHERE ID = 1").Rows(0)(0)))
    End Sub

    <Fact> Public Sub TextJoinsIIfTopAndCaseInsensitiveComparison()
        Harness.NewWorkFolder()
        ' One query covers + and & as text joins, IIf, TOP 1, and an upper-case name that must
        ' still match the stored mixed-case one.
        Dim dt As DataTable = Rows("SELECT TOP 1 Tel1Code + Tel1 AS Tel, FName & ' ' & SName AS FullName, IIf(Gender = 'Male', 'M', 'F') AS G FROM Educators WHERE FName = 'THABO'")
        Assert.Equal(1, dt.Rows.Count)
        Assert.Equal("0825550101", dt.Rows(0)("Tel"))
        Assert.Equal("Thabo Mokoena", dt.Rows(0)("FullName"))
        Assert.Equal("M", dt.Rows(0)("G"))
    End Sub

    <Fact> Public Sub TransformPivotsOneColumnPerValue()
        Harness.NewWorkFolder()
        Dim dt As DataTable = Rows("TRANSFORM Count(Learner_Info.[ID]) AS CountOfID Select Learner_Info.[Gender] FROM(Learner_Info) WHERE [Status] = 'C' And Grade >= 0 GROUP BY Learner_Info.[Gender] PIVOT Learner_Info.[Grade]")
        ' Columns follow the pivot values in numeric order, so 10 comes after 4 where text order
        ' would put it first; the cell for Female and grade 10 holds 3.
        Assert.Equal({"Gender", "1", "4", "10"}, dt.Columns.Cast(Of DataColumn)().Select(Function(c) c.ColumnName))
        Assert.Equal(3, CInt(dt.Select("Gender = 'Female'")(0)("10")))
    End Sub

    <Fact> Public Sub TablesColumnsAndDeletes()
        Harness.NewWorkFolder()
        libr.Updater("school1.mdb", "Create Table Transfer ( ID Number, Name Text, Active YesNo, Added Date)")
        libr.Updater("school1.mdb", "ALTER TABLE Transfer ADD Grade Text(10), Term Number")
        ' The date goes in as text in the machine's own format and must still match the
        ' month-first literal below; 'True' in the YesNo column must read back as a Boolean.
        libr.Updater("school1.mdb", "INSERT INTO Transfer (ID, Name, Active, Added, Grade, Term) VALUES (1, 'a', 'True', '" & New Date(2026, 3, 5).ToString() & "', '1', 2)")
        Assert.IsType(Of Boolean)(Rows("SELECT Active FROM Transfer").Rows(0)(0))
        Assert.Equal(1, Rows("SELECT [Name] FROM(MSysObjects) WHERE [Name] = 'Transfer'").Rows.Count)
        Assert.Equal(1, Rows("SELECT Grade, Term FROM Transfer WHERE Added = #3/5/2026#").Rows.Count)
        ' Both Access DELETE forms are accepted; the return is the rows affected, 1 and then 0 on
        ' the emptied table.
        Assert.Equal(1, libr.Updater("school1.mdb", "Delete Transfer.* FROM Transfer"))
        Assert.Equal(0, libr.Updater("school1.mdb", "Delete * FROM Transfer"))
    End Sub

    <Fact> Public Sub ErrorsCarryAccessText()
        Harness.NewWorkFolder()
        ' A bad column gives an empty DataSet rather than an exception, and the recorded message
        ' is Access's text for an unknown name.
        Assert.Empty(libr.GetResult("school1.mdb", "SELECT NoSuchColumn FROM Educators").Tables)
        Assert.Equal("No value given for one or more required parameters.", Harness.LastMessage())
        ' GetResultDT, unlike GetResult, lets the missing-file error reach the caller.
        Dim ex As Exception = Assert.ThrowsAny(Of Exception)(Function() libr.GetResultDT("missing.mdb", "T", "SELECT * FROM Educators"))
        Assert.StartsWith("Could not find file", ex.Message)
    End Sub
End Class
