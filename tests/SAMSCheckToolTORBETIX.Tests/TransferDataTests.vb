Imports System.IO

' Merge schools (T1-T9): TransferData opened by the main menu's "MERGE SCHOOLS", school2.mdb chosen as the
' source and school1.mdb as the destination through the form's own Browse dialogs, then driven by its buttons.
Public Class TransferDataTests
    Private strSource, strDest As String

    Private Sub NewSchools()
        Harness.NewWorkFolder()
        strSource = Path.Combine(Harness.WorkFolder, "school2.mdb")
        strDest = Path.Combine(Harness.WorkFolder, "school1.mdb")
    End Sub

    ' Opens TransferData from the main menu, chooses the source and (unless blnDest is False) the destination,
    ' and hands the form to actMerge; failures inside are rethrown here. A fresh working folder unless
    ' NewSchools ran already.
    Private Sub Merge(ByVal actMerge As Action(Of Form), Optional ByVal blnDest As Boolean = True)
        If strDest Is Nothing Then NewSchools()
        Dim frmMenu As New SAMSCheckToolTORBETIX.MainMenu
        frmMenu.Show()
        Dim exFailed As Exception = Nothing
        Harness.Answers.Enqueue(Sub(f)
                                    Try
                                        Harness.Answers.Enqueue(Sub(d) ChooseFile(d, strSource))
                                        Click(f, "btnBrowseSource")
                                        If blnDest Then
                                            Pause()
                                            Harness.Answers.Enqueue(Sub(d) ChooseFile(d, strDest))
                                            Click(f, "btnBrowseDest")
                                        End If
                                        actMerge(f)
                                    Catch ex As Exception
                                        exFailed = ex
                                    Finally
                                        f.Close()
                                    End Try
                                End Sub)
        Click(frmMenu, "btnFixTask")
        frmMenu.Close()
        If exFailed IsNot Nothing Then Throw New Exception(exFailed.Message, exFailed)
    End Sub

    ' Types the path into the file dialog's "File name:" box (the upper of its two combo boxes) and presses Open.
    Private Sub ChooseFile(ByVal frmDialog As Form, ByVal strFile As String)
        Dim lstAll As New List(Of Control)
        Dim queOpen As New Queue(Of Control)({frmDialog})
        While queOpen.Count > 0
            For Each c As Control In queOpen.Dequeue().Controls
                lstAll.Add(c) : queOpen.Enqueue(c)
            Next
        End While
        lstAll.Where(Function(c) c.GetType() Is GetType(ComboBox)).OrderBy(Function(c) c.Top).First().Text = strFile
        lstAll.OfType(Of Button)().First(Function(b) b.Text = "Open").PerformClick()
    End Sub

    ' Lets the answering timer see the file dialog closed, so that it answers the dialog when it opens again.
    Private Sub Pause()
        Dim datEnd As Date = Now.AddMilliseconds(500)
        While Now < datEnd
            Application.DoEvents() : Threading.Thread.Sleep(20)
        End While
    End Sub

    Private Sub Click(ByVal frm As Form, ByVal strButton As String)
        CType(frm.Controls.Find(strButton, True)(0), Button).PerformClick()
    End Sub

    ' Runs a statement on a school database file, or reads one value from it.
    Private Function Sql(ByVal strFile As String, ByVal strSQL As String, ByVal ParamArray objValues() As Object) As Object
        Using con As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & strFile)
            con.Open()
            Using cmd As New Mono.Data.Sqlite.SqliteCommand(strSQL, con)
                For Each objValue As Object In objValues
                    cmd.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter With {.Value = objValue})
                Next
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    <Fact> Public Sub BrowseChoosesSourceAndDestination()
        Merge(Sub(f)
                  Assert.Equal(strSource, f.Controls.Find("txtSource", True)(0).Text)
                  Assert.Equal(strDest, f.Controls.Find("txtDest", True)(0).Text)
              End Sub)
    End Sub

    <Fact> Public Sub PrepareCreatesMissingTableAndColumn()
        NewSchools()
        Sql(strDest, "DROP TABLE PhysicalInfrastructure")
        Sql(strDest, "ALTER TABLE Absentees DROP COLUMN Reason")
        Merge(Sub(f) Click(f, "btnSetupDB"))
        Assert.Equal("Database Structure is the same!", Harness.LastMessage())
        Assert.Equal(3L, Sql(strDest, "SELECT count(*) FROM pragma_table_info('PhysicalInfrastructure') WHERE name IN ('ID', 'entrydate', 'Description')"))
        Assert.Equal(1L, Sql(strDest, "SELECT count(*) FROM pragma_table_info('Absentees') WHERE name = 'Reason'"))
    End Sub

    <Fact> Public Sub TransferCopiesTheListedTables()
        NewSchools()
        ' A listed table of one column has nothing to copy; a leave without an end date keeps it empty.
        Sql(strSource, "CREATE TABLE Notes (Note TEXT); INSERT INTO Notes VALUES ('Merged')")
        Sql(Path.Combine(Harness.WorkFolder, "CheckToolDataSet.mdb"), "INSERT INTO DataTransferTables (TableName, TableOrder) VALUES ('Notes', 0)")
        Sql(strSource, "UPDATE StaffLeave SET DateEnd = Null WHERE Type = 'Family Responsibility Leave'")
        Merge(Sub(f) Click(f, "btnTransfer"))
        Assert.Equal("Data Transfered", Harness.LastMessage())
        Assert.Equal(2L, Sql(strDest, "SELECT count(*) FROM StaffLeave WHERE Type = 'Family Responsibility Leave' AND DateEnd IS NULL"))
        Assert.Equal(8L, Sql(strDest, "SELECT count(*) FROM Absentees"))
        ' Both schools capture every week from 2026 to the end of the current year (104 rows in 2026).
        Assert.Equal(2 * Sql(strSource, "SELECT count(*) FROM StaffAbsenteeStatistics"), Sql(strDest, "SELECT count(*) FROM StaffAbsenteeStatistics"))
        Assert.Equal(2L, Sql(strDest, "SELECT count(*) FROM StaffLeave WHERE Type = 'Maternity Leave' AND DateStart = '2026-08-03 00:00:00' AND Days = 84"))
    End Sub

    <Fact> Public Sub RemoveWhiteSpacesCleansDestinationLearners()
        NewSchools()
        Sql(strDest, "UPDATE Learner_Info SET LearnerID = 'N260001', SName = '  Molefe ', FName = 'Kabelo  ' WHERE ID = 1")
        Merge(Sub(f) Click(f, "btnRemove"))
        Assert.Equal("Done! : 15", Harness.LastMessage())
        Assert.Equal("260001|Molefe|Kabelo", Sql(strDest, "SELECT LearnerID || '|' || SName || '|' || FName FROM Learner_Info WHERE ID = 1"))
    End Sub

    <Fact> Public Sub CorrectGradesTakesTheSourceGrade()
        NewSchools()
        Sql(strDest, "UPDATE Learner_Info SET LearnerID = '560001', Grade = 4 WHERE ID = 1")
        Merge(Sub(f) Click(f, "btnCorrect"))
        Assert.Equal("Done! : 1", Harness.LastMessage())
        Assert.Equal(1L, Sql(strDest, "SELECT Grade FROM Learner_Info WHERE ID = 1"))
    End Sub

    <Fact> Public Sub LearnerInfoAddsLearnersParentsAndLinks()
        Merge(Sub(f)
                  Click(f, "btnTransfLearner")
                  Assert.Equal("", f.Controls.Find("TextBox1", True)(0).Text)
              End Sub)
        Assert.Equal(15L, Sql(strDest, "SELECT count(*) FROM Learner_Info WHERE LearnerID LIKE '5%' AND Status = 'C' AND TheDate = '2026-01-14 00:00:00'"))
        Assert.Equal(16L, Sql(strDest, "SELECT count(*) FROM Parent_Info"))
        Assert.Equal(15L, Sql(strDest, "SELECT count(*) FROM Parent_Child WHERE Learnerid LIKE '5%'"))
    End Sub

    <Fact> Public Sub ParentInfoAddsParents()
        Merge(Sub(f) Click(f, "btnTransfParent"))
        Assert.Equal(16L, Sql(strDest, "SELECT count(*) FROM Parent_Info"))
        Assert.Equal("Mrs|8105191497089", Sql(strDest, "SELECT Title || '|' || IDNumber FROM Parent_Info WHERE FName = 'Lorato' AND SName = 'Modisane'"))
    End Sub

    <Fact> Public Sub EducatorsInfoAddsEducators()
        Merge(Sub(f) Click(f, "btnTransferEducator"))
        Assert.Equal(9L, Sql(strDest, "SELECT count(*) FROM Educators"))
        Assert.Equal("20117734|Keneilwe|Motsumi|C", Sql(strDest, "SELECT PersalNumber || '|' || FName || '|' || SName || '|' || Status FROM Educators WHERE IDNumber = '6804121217086'"))
    End Sub

    ' The source's links are re-keyed to the destination's learner and parent IDs.
    <Fact> Public Sub LinkParentLearnerRekeysTheLinks()
        Merge(Sub(f)
                  Click(f, "btnTransfLearner")
                  Sql(strDest, "DELETE FROM Parent_Child WHERE Learnerid LIKE '5%'")
                  Click(f, "btnLinkPL")
              End Sub)
        Assert.Equal(15L, Sql(strDest, "SELECT count(*) FROM Parent_Child pc JOIN Learner_Info l ON l.ID = pc.ChildId AND l.LearnerID = pc.Learnerid JOIN Parent_Info p ON p.ParentID = pc.ParentId AND p.SName = l.SName WHERE pc.Learnerid LIKE '5%' AND p.ParentID > 8 AND pc.Status = 'Current'"))
    End Sub

    ' With no destination chosen, the jobs that check for failures show their own messages.
    <Fact> Public Sub NoDestinationChosen()
        Merge(Sub(f)
                  Click(f, "btnSetupDB")
                  Assert.EndsWith(" : Error trying to Alter Tables Absentees", Harness.LastMessage())
                  Click(f, "btnTransferEducator")
                  Assert.StartsWith("Insert Into Educators (FName, SName", f.Controls.Find("TextBox1", True)(0).Text)
              End Sub, False)
        Assert.Equal(5L, Sql(strDest, "SELECT count(*) FROM Educators"))
    End Sub
End Class
