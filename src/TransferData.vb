''' <summary>
''' Copies tables and rows from a source Access database file into a destination file that the user
''' picks. The two browse handlers set strSourceDB and strDestDB, and every other routine reads
''' them, so both paths must be chosen before any transfer button is pressed. The tables to process,
''' and their order, come from DataTransferTables in CheckToolDataSet.mdb. btnSetupDB passes that
''' list to CompareAlterTables, which uses AddTable to create missing tables and add missing
''' columns; btnTransfer then copies rows table by table. Other handlers copy learner, parent and
''' educator rows using fixed field lists, rebuild parent-child links by matching names, and rewrite
''' learner IDs and grades, all with SQL built by string concatenation.
''' </summary>
Public Class TransferData
    ''' <summary>
    ''' Every query goes through GetResult, which returns a DataSet, and every statement goes
    ''' through Updater, which returns an Integer; callers treat a result above zero as at least one
    ''' row affected.
    ''' </summary>
    Dim libr As New Library
    ''' <summary>
    ''' Set only by btnBrowseSource_Click; until then it is Nothing.
    ''' </summary>
    Dim strSourceDB As String
    ''' <summary>
    ''' Set only by btnBrowseDest_Click; until then it is Nothing.
    ''' </summary>
    Dim strDestDB As String

    ''' <summary>
    ''' For each listed table, this creates the table in the destination if it is absent and then
    ''' adds any source columns the destination lacks, matching columns by name. Columns are
    ''' compared only when the two counts differ. For example, a source with 5 columns and a
    ''' destination with 4 adds the one unmatched source column, while two tables with 4 columns
    ''' each but different names are left untouched.
    ''' </summary>
    Private Sub CompareAlterTables(ByVal ds As DataSet)
        Dim sourceDS As New DataSet
        Dim destDS As New DataSet
        Dim dsCheckCount As New DataSet
        Dim sqlCheck, sql1, sql As String
        Dim SourceTblCount As Integer
        Dim DestTblCount As Integer
        Dim i As Integer
        Dim c, d As Integer
        Dim SourceColumn, DestColumn As String
        Dim sourceColumnDataType, destColumnDataType As String
        Dim isColumnExist As Integer
        Dim k As Integer
        Dim addColumnDataType As String
        Dim addColumnSql As String
        Dim updater As Integer
        Dim tblName As String = ""

        Try
            ' The rows come from the DataTransferTables query in btnSetupDB_Click, so Item(1) is
            ' TableName.
            SourceTblCount = ds.Tables(0).Rows.Count

            For i = 0 To SourceTblCount - 1
                tblName = ds.Tables(0).Rows(i).Item(1).ToString
                sql1 = ("Select * from " & tblName)
                sourceDS = libr.GetResult(strSourceDB, sql1)

                ' MSysObjects is the Access system catalogue, and a row with this exact name means
                ' the table already exists; the name is quoted here but concatenated bare into
                ' every other statement.
                sqlCheck = "SELECT [Name] FROM(MSysObjects) WHERE [Name]='" + tblName.Replace("'", "''") + "'"
                dsCheckCount = libr.GetResult(strDestDB, sqlCheck)

                If dsCheckCount.Tables(0).Rows.Count = 0 Then
                    'add table with its columns
                    AddTable(sourceDS, tblName)
                End If

                sql = "Select * from " & tblName
                ' This runs after AddTable, so a table created just above is read with its new
                ' columns.
                destDS = libr.GetResult(strDestDB, sql1)

                'compare columns of source and destination
                c = sourceDS.Tables(0).Columns.Count
                d = destDS.Tables(0).Columns.Count

                If c <> d Then
                    For x = 0 To c - 1
                        SourceColumn = sourceDS.Tables(0).Columns(x).ColumnName.ToString
                        sourceColumnDataType = sourceDS.Tables(0).Columns(x).DataType.ToString
                        isColumnExist = 0

                        For y = 0 To d - 1
                            ' isColumnExist counts name matches; only whether it is zero matters.
                            If SourceColumn = destDS.Tables(0).Columns(y).ColumnName.ToString Then
                                isColumnExist = isColumnExist + 1
                            End If
                        Next

                        If isColumnExist = 0 Then
                            'add Column to dest table
                            addColumnDataType = GetDataType(sourceColumnDataType)
                            ' The column is added with the Access type mapped from the source
                            ' column's .NET type, and the new column is always nullable.
                            addColumnSql = ("Alter Table " & tblName & " ADD COLUMN " & SourceColumn & " " & addColumnDataType)
                            updater = libr.Updater(strDestDB, addColumnSql)
                        End If
                    Next
                End If
            Next
            MessageBox.Show("Database Structure is the same!")
        Catch ex As Exception
            ' Any exception ends the whole loop, so the tables after tblName are not checked.
            MessageBox.Show(ex.Message & " : Error trying to Alter Tables " & tblName)
        End Try
    End Sub

    ''' <summary>
    ''' Builds and runs one CREATE TABLE statement from the schema of ds.Tables(0). For example, the
    ''' columns ID (Int32, auto-increment, key) and Name (String) give ", ID AUTOINCREMENT, Name
    ''' Text". After the first comma is removed, ", CONSTRAINT MyPK PRIMARY KEY (ID)" is appended.
    ''' If the DataSet holds no columns, nothing is run.
    ''' </summary>
    Private Sub AddTable(ByVal ds As DataSet, ByVal tbl As String)
        Dim i, c As Integer
        Dim rowCount As Integer = ds.Tables(0).Rows.Count
        c = ds.Tables(0).Columns.Count
        Dim strColName As String
        Dim strColDataType As String
        Dim strSQLStructure As String = ""
        Dim addPKey As String = ""
        Dim newStr As String = ""
        Dim createSQL As String
        Dim excec As Integer

        Try

            If c > 0 Then
                For i = 0 To c - 1
                    strColDataType = ds.Tables(0).Columns(i).DataType.ToString
                    strColName = ds.Tables(0).Columns(i).ColumnName.ToString
                    strColDataType = GetDataType(strColDataType)

                    'add primary key
                    If IsPrimaryKeyColumn(ds.Tables(0), ds.Tables(0).Columns(i)) Then
                        ' Each key column is added to the one constraint clause after the column list.
                        addPKey = addPKey & ", " & strColName
                    End If

                    'check for auto increment
                    If ds.Tables(0).Columns(i).AutoIncrement Then
                        ' In Access SQL, AUTOINCREMENT is itself the column type, so it replaces
                        ' the mapped type instead of following it.
                        strColDataType = "AUTOINCREMENT"
                    End If

                    strSQLStructure = strSQLStructure & ", " & strColName & " " & strColDataType
                Next

                ' This removes only the leading comma; the space left after it is harmless in the
                ' SQL.
                strSQLStructure = strSQLStructure.Remove(0, 1)
                ' Remove(0, 2) strips the ", " in front of the first key column. Every table's key
                ' constraint gets the same name, MyPK.
                If addPKey <> "" Then strSQLStructure = strSQLStructure & ", CONSTRAINT MyPK PRIMARY KEY (" & addPKey.Remove(0, 2) & ")"
                createSQL = "Create Table " & tbl & " (" & strSQLStructure & ")"
                excec = libr.Updater(strDestDB, createSQL)
            End If
        Catch ex As Exception
            ' The error is only shown; the caller goes on to read the table as if it had been
            ' created.
            MessageBox.Show(ex.Message & " Error On: " & tbl)
        End Try
    End Sub

    ''' <summary>
    ''' DataColumn does not override Equals, so IndexOf matches by reference. PrimaryKey is an empty
    ''' array unless the DataSet was filled with key information, and in that case this returns
    ''' False for every column.
    ''' </summary>
    Private Function IsPrimaryKeyColumn(ByRef Table As DataTable, ByRef Column As DataColumn) As Boolean
        Return Array.IndexOf(Table.PrimaryKey, Column) >= 0
    End Function

    ''' <summary>
    ''' Maps a .NET type name, as produced by Type.ToString, to an Access column type keyword. The
    ''' four listed numeric types all become Number. Any unlisted type, such as System.Int64 or
    ''' System.Single, falls through to Text.
    ''' </summary>
    Private Function GetDataType(ByVal str As String) As String
        Dim returnStr As String = ""
        Try
            Select Case str
                Case "System.Int16"
                    returnStr = "Number"
                Case "System.Int32"
                    returnStr = "Number"
                Case "System.Decimal"
                    returnStr = "Number"
                Case "System.Double"
                    returnStr = "Number"
                Case "System.DateTime"
                    returnStr = "Date"
                Case "System.String"
                    returnStr = "Text"
                Case "System.Boolean"
                    returnStr = "YesNo"
                Case Else
                    returnStr = "Text"
            End Select

        Catch ex As Exception
            MessageBox.Show(ex.Message & " : Error trying to Get Data Type: " & str)
        End Try
        Return returnStr
    End Function

    ''' <summary>
    ''' Copies every row of each configured table, in TableOrder order, from the source into the
    ''' destination table with the same name, using one INSERT per row. Column 0 is never copied, so
    ''' the destination supplies that value itself.
    ''' </summary>
    Private Sub btnTransfer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTransfer.Click
        Dim ds As New DataSet
        Dim sql As String
        Dim i, c, updater, rowCount, c2 As Integer
        Dim tbl As String
        Dim sqlStr As String = ""
        sql = "SELECT ID, TableName, TableOrder FROM DataTransferTables ORDER BY TableOrder"
        ' A bare file name like this is resolved against the process's current directory.
        ds = libr.GetResult("CheckToolDataSet.mdb", sql)

        Dim sourceTbl As DataSet
        Dim wrt As String
        rowCount = ds.Tables(0).Rows.Count
        Dim insertSQL As String = ""
        Dim tblName As String
        If rowCount > 0 Then
            ' VB evaluates a For loop's upper bound once, so reassigning rowCount inside the loop
            ' does not change how many tables are processed.
            For i = 0 To rowCount - 1 Step 1
                sourceTbl = New DataSet
                tblName = ds.Tables(0).Rows(i).Item(1).ToString
                sql = "Select * from " & tblName
                sourceTbl = libr.GetResult(strSourceDB, sql)
                c = sourceTbl.Tables(0).Columns.Count
                rowCount = sourceTbl.Tables(0).Rows.Count
                ' Tables with no rows, or with only one column, are skipped, because column 0 is
                ' excluded from the copy.
                If rowCount > 0 And c > 1 Then

                    sqlStr = ""


                    ' The list starts at index 1, so column 0 is left out of the INSERT column
                    ' list.
                    For a = 1 To c - 1
                        sqlStr = sqlStr & ", " & sourceTbl.Tables(0).Columns(a).ColumnName.ToString
                    Next

                    ' Strips the leading ", ". A table with one column has nothing to copy and is
                    ' passed over above.
                    sqlStr = sqlStr.Remove(0, 2)
                    For b = 0 To rowCount - 1
                        wrt = ""
                        For k = 1 To c - 1
                            Select Case sourceTbl.Tables(0).Columns(k).DataType.ToString
                                Case "System.Int32"
                                    ' A null Int32 becomes an empty string through ToString and is
                                    ' written as 0. For example, DBNull gives ", 0" and 12 gives
                                    ' ", 12".
                                    If sourceTbl.Tables(0).Rows(b).Item(k).ToString = "" Then
                                        wrt = wrt & ", " & 0
                                    Else
                                        ' The conversion from Object to Integer is implicit here.
                                        c2 = sourceTbl.Tables(0).Rows(b).Item(k)
                                        wrt = wrt & ", " & c2.ToString
                                    End If
                                Case "System.DateTime"
                                    ' An empty date is written as Null, not as a quoted string.
                                    If sourceTbl.Tables(0).Rows(b).Item(k).ToString = "" Then
                                        wrt = wrt & ", Null"
                                    Else
                                        ' The date text comes from DateTime.ToString, which uses
                                        ' the current culture's format.
                                        wrt = wrt & ", '" & sourceTbl.Tables(0).Rows(b).Item(k).ToString & "'"
                                    End If
                                Case "System.Boolean"
                                    ' A Boolean concatenated into a string gives "True" or
                                    ' "False", which is then written as a quoted literal.
                                    wrt = wrt & ", '" & CBool(sourceTbl.Tables(0).Rows(b).Item(k)) & "'"
                                Case Else
                                    ' Every other type, including Double, Decimal and String, is
                                    ' written as quoted text with single quotes doubled; a null
                                    ' becomes ''.
                                    wrt = wrt & ", '" & (sourceTbl.Tables(0).Rows(b).Item(k)).ToString.Replace("'", "''") & "'"
                            End Select

                        Next
                        ' The Try covers one row, so a failed insert shows its values and the loop
                        ' moves on to the next row.
                        Try
                            wrt = wrt.Remove(0, 2)
                            insertSQL = "Insert Into " & tblName & " (" & sqlStr & ") values(" & wrt & ")"
                            updater = libr.Updater(strDestDB, insertSQL)
                        Catch ex As Exception
                            MessageBox.Show(ex.Message & " : Table Name: " & tblName & ":" & wrt)
                        End Try
                    Next
                End If
            Next
            ' This message is shown once, after all tables, whether or not any rows failed.
            MessageBox.Show("Data Transfered")
        End If

    End Sub

    ''' <summary>
    ''' The path is read from FileName after the dialog closes. The same dialog serves both browse
    ''' buttons.
    ''' </summary>
    Private Sub btnBrowseSource_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowseSource.Click
        OpenFileDialog1.ShowDialog()
        strSourceDB = OpenFileDialog1.FileName
        txtSource.Text = strSourceDB
    End Sub

    Private Sub btnBrowseDest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowseDest.Click
        OpenFileDialog1.ShowDialog()
        strDestDB = OpenFileDialog1.FileName
        txtDest.Text = strDestDB
    End Sub

    ''' <summary>
    ''' Reads the same ordered table list that btnTransfer uses. An empty list does nothing and
    ''' shows no message.
    ''' </summary>
    Private Sub btnSetupDB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetupDB.Click
        Dim ds As New DataSet
        Dim sql As String

        sql = "SELECT ID, TableName, TableOrder FROM DataTransferTables ORDER BY TableOrder"
        ds = libr.GetResult("CheckToolDataSet.mdb", sql)

        If ds.Tables(0).Rows.Count > 0 Then
            CompareAlterTables(ds)
        End If

    End Sub

    ''' <summary>
    ''' For every learner with Status 'C' in the destination, this removes each uppercase "N" from
    ''' LearnerID and AccessionNo, so "N1234" becomes "1234". It then writes those values back,
    ''' together with trimmed copies of the name, ID and demographic fields, matching on the
    ''' original LearnerID. The final message counts the statements that affected at least one row.
    ''' </summary>
    Private Sub btnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove.Click
        Dim ds As New DataSet
        Dim sql As String
        Dim i, c, updated, updater As Integer
        Dim ColumnName As String
        Dim LearnerID As String
        Dim AccessionNo As String
        Dim Name As String
        Dim FName As String
        Dim IDNo As String
        Dim LearnerIDCurr As String
        Dim Gender As String
        Dim Citizenship As String
        Dim Address2 As String
        Dim Race As String

        sql = "SELECT ID, LearnerID, AccessionNo, SName, FName, IDNo, Gender, Citizenship, Address2, Race from Learner_Info where Status = 'C'"
        ds = libr.GetResult(strDestDB, sql)
        c = ds.Tables(0).Rows.Count

        Dim SQLUpdate As String
        updated = 0


        Try
            For i = 0 To c - 1
                LearnerIDCurr = ds.Tables(0).Rows(i).Item(1).ToString.Trim
                ' Unlike the other fields, AccessionNo is not trimmed.
                AccessionNo = ds.Tables(0).Rows(i).Item(2).ToString
                Name = ds.Tables(0).Rows(i).Item(3).ToString.Trim
                FName = ds.Tables(0).Rows(i).Item(4).ToString.Trim
                IDNo = ds.Tables(0).Rows(i).Item(5).ToString.Trim
                Gender = ds.Tables(0).Rows(i).Item(6).ToString.Trim
                Citizenship = ds.Tables(0).Rows(i).Item(7).ToString.Trim
                Address2 = ds.Tables(0).Rows(i).Item(8).ToString.Trim
                Race = ds.Tables(0).Rows(i).Item(9).ToString.Trim

                ' String.Replace is ordinal and case-sensitive, so a lowercase "n" is kept and an
                ' "N" in the middle of the text is removed too.
                LearnerID = LearnerIDCurr.Replace("N", "")
                AccessionNo = AccessionNo.Replace("N", "")

                SQLUpdate = "UPDATE Learner_Info SET Learner_Info.LearnerID = '" & LearnerID.Replace("'", "''") & "', Learner_Info.AccessionNo = '" & AccessionNo.Replace("'", "''") & "', SName = '" & Name.Replace("'", "''") & "', FName = '" & FName.Replace("'", "''") & "', IDNo = '" & IDNo.Replace("'", "''") & "', Gender = '" & Gender.Replace("'", "''") & "', Citizenship = '" & Citizenship.Replace("'", "''") & "', Address2 = '" & Address2.Replace("'", "''") & "', Race = '" & Race.Replace("'", "''") & "' where LearnerID = '" & LearnerIDCurr.Replace("'", "''") & "'"
                updater = libr.Updater(strDestDB, SQLUpdate)
                If updater > 0 Then
                    updated = updated + 1
                End If

            Next
        Catch ex As Exception
        End Try

        ' Because the exception is swallowed, the count covers only the rows updated before any
        ' failure.
        MessageBox.Show("Done! : " & updated)
    End Sub

    ''' <summary>
    ''' Copies Grade from every source learner onto destination rows with the same trimmed
    ''' LearnerID. A LearnerID with no destination match affects no rows and is not counted. There
    ''' is no Try, so an exception leaves the handler.
    ''' </summary>
    Private Sub btnCorrect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCorrect.Click
        Dim ds As New DataSet
        Dim sql As String
        Dim c, updater, updated As Integer
        Dim LearnerID As String
        Dim Grade As String

        sql = "SELECT ID, LearnerID, Grade from Learner_Info"
        ds = libr.GetResult(strSourceDB, sql)
        c = ds.Tables(0).Rows.Count

        Dim sqlUpdate As String
        updated = 0

        For i = 0 To c - 1
            LearnerID = ds.Tables(0).Rows(i).Item(1).ToString.Trim
            Grade = ds.Tables(0).Rows(i).Item(2).ToString

            sqlUpdate = "UPDATE Learner_Info SET Grade = '" & Grade.Replace("'", "''") & "' where LearnerID = '" & LearnerID.Replace("'", "''") & "'"
            updater = libr.Updater(strDestDB, sqlUpdate)

            If updater > 0 Then
                updated = updated + 1
            End If
        Next

        MessageBox.Show("Done! : " & updated)

    End Sub

    ''' <summary>
    ''' The order matters: LinkLearnerParents looks up learner and parent IDs in the destination, so
    ''' both must be inserted first.
    ''' </summary>
    Private Sub btnTransfLearner_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTransfLearner.Click

        AddLearners()
        AddParents()
        LinkLearnerParents()
    End Sub

    ''' <summary>
    ''' Copies every Status 'C' learner from the source to the destination using the fixed field
    ''' list. Every value, including dates and numbers, is inserted as quoted text, and nulls become
    ''' ''. The first exception stops the loop and puts the failing statement in TextBox1.
    ''' </summary>
    Sub AddLearners()
        Dim dsOld As New DataSet
        Dim dsNew As New DataSet
        Dim numRows, numRowsParent, numFields, updater, updated As Integer
        Dim fieldList As String = "LearnerID, AccessionNo, TheDate, SName, FName, BirthDate, IDNo, Gender, HomeLanguage, InstructionLanguage, PreferredLanguage, Initials, Grade, Class, GradeYears, Citizenship, Race, Title, Status, GradeEntered, Subj_HL, Subj_FAL, Address1, Address2, Address3, AddressCode, Guardian, Tel1Code, Tel1, Tel2Code, Tel2, Tel3Code, Tel3, House, PreviousSchool, SchoolAddress1, SchoolAddress2, SchoolAddress3, SchoolCode, Religion, Disciplinary, MedicalConditions, DrInfo, MedicalAidName, MedicalAidNo, MedicalAidMember, Guidance, SchoolProvince, PreviousSchoolProvince "
        ' Splitting on "," leaves a leading space on each name, and the last name keeps its
        ' trailing space, which is why each name is trimmed where it is used.
        Dim arrFields() As String = fieldList.Split(",")
        ' fieldList ends with a space, which keeps "FROM" separate from the last field name.
        Dim sqlSelect As String = "SELECT " & fieldList & "FROM Learner_Info Where Status = 'C'"
        dsOld = libr.GetResult(strSourceDB, sqlSelect)
        numRows = dsOld.Tables(0).Rows.Count
        Dim dataList As String
        Dim sqlInsert As String = ""

        Try
            For j = 0 To numRows - 1
                dataList = ""
                For k = 0 To arrFields.Length - 1
                    dataList = dataList & ", '" & dsOld.Tables(0).Rows(j).Item(arrFields(k).Trim).ToString.Replace("'", "''") & "'"
                Next
                dataList = dataList.Remove(0, 2)
                sqlInsert = "Insert Into Learner_Info (" & fieldList & ") Values (" & dataList & ")"
                updater = libr.Updater(strDestDB, sqlInsert)
                If updater > 0 Then
                    updated = updated + 1
                End If
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            TextBox1.Text = sqlInsert
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same pattern as AddLearners, but for every Parent_Info row with no Status filter.
    ''' ParentID is not in the field list; btnLinkPL_Click finds a destination parent by Initials,
    ''' FName and SName instead.
    ''' </summary>
    Sub AddParents()
        Dim dsOld As New DataSet
        Dim dsNew As New DataSet
        Dim numRows, numRowsParent, numFields, updater, updated As Integer
        Dim fieldList As String = "Initials, FName, SName, Title, Employer, Occupation, StreetAddress1, StreetAddress2, StreetAddress3, PostalAddress1, PostalAddress2, PostalAddress3, StreetCode, PostalCode, Tel1Code, Tel1, Tel2Code, Tel2, Tel3Code, Tel3, EMail, GovBody, ParentsAss, Poverty, Relship, IDNumber, AccPayer, Custodial, Gender, Race, Homelanguage, CorrTitle, CorrSurname, Spouse, FaxCode, FaxNo, SpouseOccupation, SpouseWorkTel, Status "
        Dim arrFields() As String = fieldList.Split(",")
        ' As in AddLearners, the trailing space in fieldList separates "FROM" from the last field.
        Dim sqlSelect As String = "SELECT " & fieldList & "FROM Parent_Info"
        dsOld = libr.GetResult(strSourceDB, sqlSelect)
        numRows = dsOld.Tables(0).Rows.Count
        Dim dataList As String
        Dim sqlInsert As String = ""

        Try
            For j = 0 To numRows - 1
                dataList = ""
                For k = 0 To arrFields.Length - 1
                    dataList = dataList & ", '" & dsOld.Tables(0).Rows(j).Item(arrFields(k).Trim).ToString.Replace("'", "''") & "'"
                Next
                dataList = dataList.Remove(0, 2)
                sqlInsert = "Insert Into Parent_Info (" & fieldList & ") Values (" & dataList & ")"
                updater = libr.Updater(strDestDB, sqlInsert)
                If updater > 0 Then
                    updated = updated + 1
                End If
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            TextBox1.Text = sqlInsert
        End Try
    End Sub

    ''' <summary>
    ''' Runs the link logic directly through the click handler.
    ''' </summary>
    Sub LinkLearnerParents()
        btnLinkPL_Click(btnLinkPL, EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Uses the same pattern as AddLearners for every Educators row. Here fieldList has no trailing
    ''' space, so the SELECT supplies its own space before FROM.
    ''' </summary>
    Sub AddEducators()
        Dim dsOld As New DataSet
        Dim dsNew As New DataSet
        Dim numRows, updater, updated As Integer
        Dim fieldList As String = "FName, SName, Initials, Address1, Address2, Address3, Code, Tel1Code, Tel1, BirthDate, IDNumber, DepCode, MedName, MedNo, Spouse, ENumber, Licenses, TaxNo, Academic, Institution, Skills, ManagementPosition, PostLevel, UnionName, UnionNo, Tel2Code, Tel2, RegisterClass, PersalNumber, Homelanguage, Race, Title, Gender, House, EducatorType, MaritalStatus, DisabilityStatus, Actual, Acting, NatureofApointment, Remuneration, PreGradeR, Secondary, GradeR, LSEN, AcademicDegree, ProfessionalDegree, TechnicalCerDip, ProfessionalDiploma, YearsExperience, InstructionLanguage, Status, SACE, WCType, Intermediate"
        Dim arrFields() As String = fieldList.Split(",")
        Dim sqlSelect As String = "SELECT " & fieldList & " FROM Educators"
        dsOld = libr.GetResult(strSourceDB, sqlSelect)
        numRows = dsOld.Tables(0).Rows.Count
        Dim dataList As String
        Dim sqlInsert As String = ""

        Try
            For j = 0 To numRows - 1
                dataList = ""
                For k = 0 To arrFields.Length - 1
                    dataList = dataList & ", '" & dsOld.Tables(0).Rows(j).Item(arrFields(k).Trim).ToString.Replace("'", "''") & "'"
                Next
                dataList = dataList.Remove(0, 2)
                sqlInsert = "Insert Into Educators (" & fieldList & ") Values (" & dataList & ")"
                updater = libr.Updater(strDestDB, sqlInsert)
                If updater > 0 Then
                    updated = updated + 1
                End If
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            TextBox1.Text = sqlInsert
        End Try
    End Sub

    Private Sub btnTransfParent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTransfParent.Click
        AddParents()
    End Sub

    Private Sub btnTransferEducator_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTransferEducator.Click
        AddEducators()
    End Sub

    ''' <summary>
    ''' Rebuilds Parent_Child in the destination. For each source link, it finds the destination
    ''' learner ID by the LearnerID text and the source parent's names by ParentId, then finds the
    ''' destination parent by those names. For example, a source ParentId of 7 with Learnerid "L01"
    ''' becomes, with learner ID 42 and a matched parent ID of 15, the insert (15, 42, 'L01',
    ''' 'Current').
    ''' </summary>
    Private Sub btnLinkPL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLinkPL.Click
        Dim dsParent_Child, dsParent_Info, dsSearch, dsLearner As New DataSet
        Dim i, c, ParentId, ChildId, updated, updater As Integer
        Dim strLearnerId As String = ""
        Dim strChildId As String = ""
        Dim strParentId As String
        Dim Initl As String = ""
        Dim fName As String = ""
        Dim sName As String = ""
        Dim srt2 As String = ""
        Dim insertSQL As String
        Dim sql As String
        sql = "SELECT ParentId, ChildId, Learnerid, AccPayer, Status, Resides, FamilyCode, PastelCustomerAccountDescription, PastelCustomerCategoryCode, PastelContact FROM Parent_Child"
        dsParent_Child = libr.GetResult(strSourceDB, sql)
        c = dsParent_Child.Tables(0).Rows.Count
        For i = 0 To c - 1
            ParentId = dsParent_Child.Tables(0).Rows(i).Item(0)
            ChildId = dsParent_Child.Tables(0).Rows(i).Item(1)
            strLearnerId = dsParent_Child.Tables(0).Rows(i).Item(2).ToString

            sql = "Select ID from Learner_Info where LearnerID = '" & strLearnerId.Replace("'", "''") & "'"
            dsLearner = libr.GetResult(strDestDB, sql)
            ' "0" marks a learner that was not found in the destination.
            strChildId = "0"
            If dsLearner.Tables(0).Rows.Count > 0 Then
                strChildId = dsLearner.Tables(0).Rows(0).Item(0).ToString
            End If

            sql = "SELECT Initials, FName, SName, Title FROM Parent_Info where ParentID = " & ParentId
            dsParent_Info = libr.GetResult(strSourceDB, sql)

            ' A link whose parent is missing from the source Parent_Info is skipped.
            If dsParent_Info.Tables(0).Rows.Count > 0 Then
                Initl = dsParent_Info.Tables(0).Rows(0).Item(0).ToString.Trim
                fName = dsParent_Info.Tables(0).Rows(0).Item(1).ToString.Trim
                sName = dsParent_Info.Tables(0).Rows(0).Item(2).ToString.Trim

                'search parentId in Target database
                sql = "Select ParentID from Parent_Info where Initials = '" & Initl.Replace("'", "''") & "' and FName = '" & fName.Replace("'", "''") & "' And SName = '" & sName.Replace("'", "''") & "'"
                dsSearch = libr.GetResult(strDestDB, sql)
                strParentId = "0"
                insertSQL = ""
                ' A link is inserted only when both the parent and the learner were found. If
                ' several destination parents share the same names, the first row returned is
                ' used.
                If dsSearch.Tables(0).Rows.Count > 0 And Not strChildId = "0" Then

                    'insert into target database
                    Try
                        strParentId = dsSearch.Tables(0).Rows(0).Item(0).ToString

                        ' The destination learner ID replaces the source ChildId, which is read
                        ' but not written.
                        insertSQL = "Insert into Parent_Child (ParentId, ChildId, Learnerid, Status) Values (" & strParentId & ", " & strChildId & ", '" & strLearnerId.Replace("'", "''") & "', 'Current')"
                        updater = libr.Updater(strDestDB, insertSQL)
                    Catch ex As Exception
                        MessageBox.Show(insertSQL & " " & ex.Message)
                    End Try
                End If

            End If
        Next
    End Sub

    ''' <summary>
    ''' Load does nothing, so both paths stay unset until the browse buttons are used.
    ''' </summary>
    Private Sub TransferData_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub
End Class
