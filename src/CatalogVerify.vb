''' <summary>
''' Lists learner material joined to subject names in a grid, copies the clicked row into edit
''' controls, and writes edits back to the database. On load, LoadOrderingBooks binds the grid to
''' the table from GetOrderingBooks. Each button builds an UPDATE keyed on the ISBN text box, runs
''' it through the shared Library instance, then reloads the grid so the changed flags and fields
''' show. The buttons act on whatever ISBN the text box holds, whether it was copied from the grid
''' or typed in. The three Get helpers fill the publisher, type and subject combo lists from
''' distinct database values.
''' </summary>
Public Class CatalogVerify

    ''' <summary>
    ''' Single data-access object shared by every query and update on this form.
    ''' </summary>
    Dim libr As New Library

    Private Sub CatalogVerify_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'loads all books loaded from the Excel sheet
        LoadOrderingBooks()
    End Sub

    Private Sub GetPublishers()
        Dim dtPubs As DataSet
        Dim i As Integer
        Dim totalrec As Integer
        Dim sqlStr As String

        'Retreiving a list of publishers
        sqlStr = "Select Distinct Publisher From LearnerMaterial"
        dtPubs = libr.GetResult("", sqlStr)
        totalrec = dtPubs.Tables(0).Rows.Count

        'Looping throught the answer to add items to combo
        For i = 0 To totalrec - 1
            ' Items go in at index i, so the combo order follows the row order returned. Existing
            ' items are never cleared, so a second call adds duplicates.
            cmbPubs.Items.Insert(i, dtPubs.Tables(0).Rows(i)("Publisher").ToString)
        Next
    End Sub

    Private Sub GetBookTypes()
        Dim dtTypes As DataSet
        Dim i As Integer
        Dim totalrec As Integer
        Dim sqlStr As String

        'Retreiving a list of types of books
        sqlStr = "Select Distinct MType From LearnerMaterial"
        dtTypes = libr.GetResult("", sqlStr)
        totalrec = dtTypes.Tables(0).Rows.Count

        'Looping throught the answer to add items to combo
        For i = 0 To totalrec - 1
            cmbBookType.Items.Insert(i, dtTypes.Tables(0).Rows(i)("MType").ToString)
        Next
    End Sub

    Private Sub GetSubjects()
        Dim dtSubjects As DataSet
        Dim i As Integer
        Dim totalrec As Integer
        Dim sqlStr As String

        'Retrieving the subjects
        sqlStr = "Select * From Subjects"
        dtSubjects = libr.GetResult("", sqlStr)

        totalrec = dtSubjects.Tables(0).Rows.Count

        'Looping throught the answer to add items to combo
        For i = 0 To totalrec - 1
            ' Only the Name column is read, even though the query returns every column.
            cmbSubject.Items.Insert(i, dtSubjects.Tables(0).Rows(i)("Name").ToString)
        Next

    End Sub

    Public Sub LoadOrderingBooks()
        Dim dtOrderingBooks As New DataSet

        dtOrderingBooks = GetOrderingBooks()
        ' Binds the first table of the result, so the grid shows exactly what GetOrderingBooks
        ' returned.
        dgvTextBookList.DataSource = dtOrderingBooks.Tables(0)
    End Sub

    Private Sub dgvTextBookList_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvTextBookList.CellContentClick
        Dim materialID As Integer
        ' The row comes from CurrentCell rather than from e, so the editors take the row that has
        ' focus after the click.
        Dim curRow As Integer = dgvTextBookList.CurrentCell.RowIndex

        materialID = dgvTextBookList.Rows(curRow).Cells("RefNo").Value
        cmbBookType.Text = dgvTextBookList.Rows(curRow).Cells("MType").Value.ToString
        txtBookDesc.Text = dgvTextBookList.Rows(curRow).Cells("MDesc").Value.ToString
        cmbSubject.Text = dgvTextBookList.Rows(curRow).Cells("Subjects").Value.ToString
        txtISBN.Text = dgvTextBookList.Rows(curRow).Cells("ISBN").Value.ToString
        txtAuthor.Text = dgvTextBookList.Rows(curRow).Cells("Author").Value.ToString
        cmbPubs.Text = dgvTextBookList.Rows(curRow).Cells("Publisher").Value.ToString
        ' A null price gives an empty box; otherwise the value goes through Double formatting, so
        ' a stored 12.50 shows as "12.5".
        txtPrice.Text = If(IsDBNull(dgvTextBookList.Rows(curRow).Cells("UPrice").Value), "", Convert.ToDouble(dgvTextBookList.Rows(curRow).Cells("UPrice").Value).ToString())
    End Sub

    ''' <summary>
    ''' Repeats the copy done on content clicks, so clicking anywhere in a cell fills the editors.
    ''' Both handlers can fire for one click, with the same result.
    ''' </summary>
    Private Sub dgvTextBookList_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvTextBookList.CellClick
        Dim materialID As Integer
        Dim curRow As Integer = dgvTextBookList.CurrentCell.RowIndex

        materialID = dgvTextBookList.Rows(curRow).Cells("RefNo").Value
        cmbBookType.Text = dgvTextBookList.Rows(curRow).Cells("MType").Value.ToString
        txtBookDesc.Text = dgvTextBookList.Rows(curRow).Cells("MDesc").Value.ToString
        cmbSubject.Text = dgvTextBookList.Rows(curRow).Cells("Subjects").Value.ToString
        txtISBN.Text = dgvTextBookList.Rows(curRow).Cells("ISBN").Value.ToString
        txtAuthor.Text = dgvTextBookList.Rows(curRow).Cells("Author").Value.ToString
        cmbPubs.Text = dgvTextBookList.Rows(curRow).Cells("Publisher").Value.ToString
        txtPrice.Text = If(IsDBNull(dgvTextBookList.Rows(curRow).Cells("UPrice").Value), "", Convert.ToDouble(dgvTextBookList.Rows(curRow).Cells("UPrice").Value).ToString())
    End Sub

    Function GetOrderingBooks() As DataSet
        Dim nIndent(1000) As Integer
        Dim dtSelStudents As New DataSet
        Dim dtOrderingBooks As New DataSet
        Dim sqlStr, validated, corrected As String
        Dim totRec As Integer
        sqlStr = "SELECT DISTINCT LearnerMaterial.MaterialID, LearnerMaterial.MType, LearnerMaterial.MaterialDesc, LearnerMaterial.ISBN, LearnerMaterial.Author, LearnerMaterial.Publisher, LearnerMaterial.UnitPrice, tbl_Subjects.Name, Validate, Corrected" &
                " FROM tbl_Subjects INNER JOIN LearnerMaterial ON tbl_Subjects.Code = LearnerMaterial.SubjectCode Order By MaterialDesc"
        ' The inner join keeps only material whose subject code matches a subject row, DISTINCT
        ' drops repeated rows, and the rows come back sorted by description.
        dtOrderingBooks = libr.GetResult("CheckToolDataSet.mdb", sqlStr)
        totRec = dtOrderingBooks.Tables(0).Rows.Count

        If totRec > 0 Then
            For iCtr As Integer = 0 To totRec - 1
                validated = dtOrderingBooks.Tables(0).Rows(iCtr)("Validate").ToString
                corrected = dtOrderingBooks.Tables(0).Rows(iCtr)("Corrected").ToString
            Next

        End If
        Return dtOrderingBooks
    End Function

    Private Sub btnCorrect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCorrect.Click
        Dim updated As Integer
        Dim updateSql As String
        ' Quotes in the ISBN are doubled so the text stays inside the SQL literal; O'1 becomes
        ' 'O''1'. Every row with that ISBN gets Corrected set to the string '1'.
        updateSql = "Update LearnerMaterial Set Corrected = '1' Where ISBN = '" & txtISBN.Text.Replace("'", "''") & "'"
        updated = libr.Updater("CheckToolDataSet.mdb", updateSql)
        ' The message appears only if at least one row changed. The grid reloads either way.
        If updated > 0 Then
            MessageBox.Show("Correctly Verified!!")
        End If
        LoadOrderingBooks()

    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim updated As Integer
        Dim updateSql As String

        ' Sets Validate to 1 and writes only the description, type and publisher, each
        ' quote-escaped. Subject, author and price edits are not saved by this statement.
        updateSql = "Update LearnerMaterial Set Validate = 1, MaterialDesc = '" & txtBookDesc.Text.Replace("'", "''") & "', MType = '" & cmbBookType.Text.Replace("'", "''") & "', Publisher = '" & cmbPubs.Text.Replace("'", "''") &
            "' Where ISBN = '" & txtISBN.Text.Replace("'", "''") & "'"
        updated = libr.Updater("CheckToolDataSet.mdb", updateSql)
        If updated > 0 Then
            MessageBox.Show("Updated!!")
        End If
        LoadOrderingBooks()

    End Sub

End Class
