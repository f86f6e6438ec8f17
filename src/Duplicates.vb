''' <summary>
''' Shows the MyVar.dtDuplicates table in a grid when the dialog loads and can export that grid to a
''' new Excel workbook. OK and Cancel set the matching DialogResult and close the dialog. Export
''' writes the grid's header texts into sheet row 1 and its cell values from row 2 down, then bolds
''' the header row and autofits the columns.
''' </summary>
Public Class Duplicates

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Duplicates_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dgvDuplicates.DataSource = MyVar.dtDuplicates
    End Sub

    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click
        ExportToExcel(dgvDuplicates)
    End Sub


    Public Sub ExportToExcel(ByVal dgv As DataGridView)
        Cursor.Current = Cursors.WaitCursor

        Dim ex As New Microsoft.Office.Interop.Excel.Application
        Try
            Dim wb As Microsoft.Office.Interop.Excel.Workbook
            Dim sheet As Microsoft.Office.Interop.Excel.Worksheet

            wb = ex.Workbooks.Add

            sheet = wb.Worksheets.Item(1)

            ex.Visible = True

            ' Short caps both counts at 32767. For example, a grid with 3 rows gives dataEndRow 2,
            ' so grid rows 0 to 2 fill sheet rows 2 to 4.
            Dim dataEndRow As Short = dgv.RowCount - 1

            Dim dataEndCol As Short = dgv.Columns.Count - 1

            With sheet
                .Cells.Select()
                .Cells.Delete()

                'adding the column name
                For i As Short = 0 To dataEndCol
                    ' Excel cells are 1-based, so grid column 0 goes to sheet column 1.
                    .Cells(1, i + 1).Value = dgv.Columns(i).HeaderText
                Next

                'adding the data
                For iRow As Short = 0 To dataEndRow
                    For iCol As Short = 0 To dataEndCol
                        .Cells(iRow + 2, iCol + 1).value = dgv.Rows(iRow).Cells(iCol).Value
                    Next
                Next

                .Rows("1:1").Font.FontStyle = "Bold"
                .Rows("1:1").Font.Size = 10

                .Cells.Columns.AutoFit()

                'return focus on the upper left corner
                .Cells.Select()
                .Cells.EntireColumn.AutoFit()
                .Cells(1, 1).Select()
            End With
        Catch ex1 As Exception
            ' Errors are reported in a message box and not rethrown, so the dialog stays open.
            MsgBox("Export Excel Error " & ex1.Message)
        Finally
            Cursor.Current = Cursors.Default
            ' This clears only the local reference; the workbook was made visible, so Excel stays
            ' open for the user.
            ex = Nothing
        End Try
    End Sub

End Class
