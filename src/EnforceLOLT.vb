''' <summary>
''' Lets the user choose a teaching language for each school class and writes that language's Id as
''' both InstructionLanguage and PreferredLanguage for the class's learners whose Status is 'C'. On
''' load, the grid is filled with classes and the language names are loaded into the grid's combo
''' column and into cmbLang. Picking a name in cmbLang copies it to every row. The OK handler maps
''' each row's chosen name back to an Id through dsLanguages, runs one UPDATE per class, gathers any
''' error messages and closes the form.
''' </summary>
Public Class EnforceLOLT
    Private libr As New Library
    Private dsLanguages As New DataSet
    Private dtClasses As New DataTable

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Dim intUpdatedRows As Integer
        Dim strErrors As String = ""

        Dim intRow, intClass, intLanguageID As Integer
        Dim drLanguage As DataRow()
        Dim strLanguageName As String
        intRow = 0 : intClass = 0 : intLanguageID = 0
        Dim rowsClasses As Integer = dtClasses.Rows.Count

        Dim I, intCount As Integer

        For I = 0 To rowsClasses - 1
            Try
                intClass = dtClasses.Rows(I).Item(2)
                Dim drgCombo As DataGridViewComboBoxCell = _
                    DirectCast((dgvLOLT.Rows(I).Cells(2)), DataGridViewComboBoxCell)

                ' A cell with no language chosen reads as an empty string, so that class is skipped.
                strLanguageName = Convert.ToString(drgCombo.Value)
                If strLanguageName.Trim <> "" Then

                    ' If several languages share the name, the loop below leaves the Id of the
                    ' last match.
                    drLanguage = dsLanguages.Tables(0).Select("Name = '" & strLanguageName & "'")
                    intCount = drLanguage.Count

                    For Each r As DataRow In drLanguage
                        intLanguageID = r.Item("Id")
                    Next

                    Dim strSql As String = "UPDATE Learner_Info SET " & _
                      "InstructionLanguage = " & intLanguageID & _
                      ", PreferredLanguage = " & intLanguageID & _
                      " WHERE Class=" & intClass & " AND Status='C'"

                    ' The result is read as the number of learners changed, so intRow counts
                    ' classes where at least one learner was updated.
                    intUpdatedRows = libr.Updater(strDBPath, strSql)
                    If intUpdatedRows > 0 Then
                        intRow += 1
                    End If
                End If
            Catch ex As Exception
                ' A failure in one class is recorded, and the loop goes on to the next class.
                strErrors &= ex.Message & vbCrLf
            End Try
        Next
        ' Success is reported only when some class was updated and none failed.
        If strErrors <> "" Then
            MessageBox.Show("Some classes were not updated:" & vbCrLf & strErrors)
        ElseIf intRow > 0 Then
            MessageBox.Show("LOLT is enforced to all learner")
        End If
        ' The form closes even when no class had a language chosen.
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub EnforceLOLT_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        ' The classes are loaded before the languages, and both are read again by the OK handler.
        GetClasses()
        GetLanguages()

    End Sub
    Public Sub GetClasses()

        Try

            Dim sql As String

            sql = "SELECT Classes.Grade, Classes.ClassName, Classes.ClassId FROM " & _
                   "SchoolGrades INNER JOIN Classes ON SchoolGrades.ID = Classes.Grade WHERE " & _
                   "SchoolGrades.SchoolGrade = 'yes' ORDER BY Classes.Grade, Classes.ClassName"



            ' The grid is bound only when at least one school-grade class exists.
            dtClasses = libr.GetResult2(strDBPath, sql)

            Dim rows As Integer = dtClasses.Rows.Count

            If rows > 0 Then

                dgvLOLT.DataSource = dtClasses

            End If

        Catch ex As Exception


            ' A missing database file is recognised from the text of the exception message.
            If ex.Message.ToString.Contains("Could not find file") = True Then
                MessageBox.Show("Please make sure that ASSDataSet.mdb is available at C:\Program Files\SAMSCheckToolTORBETIX folder")
            Else
                MessageBox.Show(ex.Message)
            End If

        End Try
    End Sub
    Public Sub GetLanguages()
        ' Only languages with an Id of 11 or less are offered.
        Dim sql As String = "SELECT Id, Name FROM TeachingLanguages WHERE Id<=11"
        dsLanguages = libr.GetResult(strDBPath, sql)

        Dim rows As Integer = dsLanguages.Tables(0).Rows.Count

        Dim I As Integer
        If rows > 0 Then

            Dim dgvComboBoxColumn As DataGridViewComboBoxColumn = DirectCast(dgvLOLT.Columns(2), DataGridViewComboBoxColumn)

            For I = 0 To rows - 1

                ' Item(1) is Name, so both lists get the same names in table order.
                dgvComboBoxColumn.Items.Add(dsLanguages.Tables(0).Rows(I).Item(1))
                cmbLang.Items.Add(dsLanguages.Tables(0).Rows(I).Item(1))
            Next
        End If

    End Sub

    Private Sub cmbLang_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbLang.SelectedIndexChanged
        Dim I As Integer
        Dim lang As String

        ' A name picked here overwrites every row's choice, including choices already made by
        ' hand.
        lang = cmbLang.Text

        For I = 0 To dgvLOLT.Rows.Count - 1
            Dim drgCombo As DataGridViewComboBoxCell = _
                DirectCast((dgvLOLT.Rows(I).Cells(2)), DataGridViewComboBoxCell)

            drgCombo.Value = lang

        Next
    End Sub
End Class
