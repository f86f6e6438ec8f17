Imports System.Data.OleDb

Partial Public Class LTSM
    Inherits System.Windows.Forms.Form

#Region "Private Data Members"

#End Region

#Region "Routines"

    Function CreateDataTable(ByVal strDTName As String, _
                                               ByVal strDataColumns() As String) As System.Data.DataTable
        ' Declare local variable.
        Dim dt As DataTable = New DataTable(strDTName)
        Dim intKnt As Integer
        Dim intCount As Integer = strDataColumns.Length - 1

        ' Loop through data columns and add them to the datatable.
        For intKnt = 0 To intCount
            ' Each column gets the default String type; a repeated name raises an error.
            dt.Columns.Add(strDataColumns(intKnt))
        Next

        Return dt
    End Function

    ''' <summary>
    ''' Rows are appended to the table passed in, and that same table is returned. Only the first
    ''' table of ds is read; with no rows, dt comes back unchanged.
    ''' </summary>
    Function AddDataRows(ByVal dt As DataTable, ByVal ds As DataSet, _
                                        ByVal Cols() As Integer) As DataTable
        ' Declare and initialize local variables.
        Dim intKnt As Integer
        Dim intColsKnt As Integer
        Dim intRowCount As Integer = ds.Tables(0).Rows.Count - 1
        Dim intColsCount As Integer = Cols.Count
        Dim row As DataRow
        Dim lngColIdx As Integer

        ' Loop through all datarows.
        For intKnt = 0 To intRowCount
            ' Create new datarow to be added to DataTable passed in.
            row = dt.NewRow()

            ' Loop through specified columns for each datarow.
            For intColsKnt = 0 To intColsCount - 1
                ' Fill column with requested dataset value.
                lngColIdx = Cols(intColsKnt)
                ' Source column Cols(i) goes to position i of dt, so dt needs at least Cols.Count
                ' columns, in that order.
                row.Item(intColsKnt) = ds.Tables(0).Rows(intKnt).Item(lngColIdx)
            Next

            ' Add datarow to DataTable.
            dt.Rows.Add(row)
        Next

        ' Return new DataTable to the caller.
        Return dt
    End Function

    Public Function ValidationSTOrderOptions() As Boolean

        ' Exact match, spaces included: only the placeholder entry counts as no choice.
        If (cmbOrderTypeSt.Text = " == Select Type == ") Then
            Return False
        Else
            Return True
        End If

    End Function

    ''' <summary>
    ''' The supplementary twin of ValidationSTOrderOptions: only a type from the list counts, and the
    ''' year must be a number, because the insert converts it.
    ''' </summary>
    Public Function CheckOrderTypeSUP() As Boolean

        If cmbOrderTypeSup.Items.Contains(cmbOrderTypeSup.Text) And IsNumeric(cmbOrderYearSup.Text) Then
            Return True
        Else
            Return False
        End If

    End Function

#End Region

    Private Sub dgvStationer_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvStationer.CellContentClick

    End Sub

End Class
