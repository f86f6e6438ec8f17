''' <summary>
''' Builds a two-column ID/Race table from the ticked race checkboxes and passes it to a shared
''' dataset on OK. Load must run first, since it defines the columns that the row additions fill;
''' the table is added only when at least one box is checked, and both buttons close the form.
''' </summary>
Public Class Population
    Dim dt1 As New DataTable("dsPopulation")

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click

        ' Rows follow checkbox order, so ticking Indian and White gives rows 2 and 4.
        If chkAfrican.Checked = True Then
            dt1.Rows.Add("1", "African/Black")
        End If
        If chkIndian.Checked = True Then
            dt1.Rows.Add("2", "Indian")
        End If
        If chkColoured.Checked = True Then
            dt1.Rows.Add("3", "Coloured")
        End If
        If chkWhite.Checked = True Then
            dt1.Rows.Add("4", "White")
        End If
        If chkAsian.Checked = True Then
            dt1.Rows.Add("5", "Asian")
        End If

        If dt1.Rows.Count > 0 Then

            MyVar.dsPopulation.Tables.Add(dt1)

        End If

        Close()
    End Sub

    Sub CreateDataGrid()
        Dim cidColumn As DataColumn = New DataColumn("ID")
        dt1.Columns.Add(cidColumn)

        Dim cslcColumn As DataColumn = New DataColumn("Race")
        dt1.Columns.Add(cslcColumn)
    End Sub

    Private Sub Population_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dt1.Rows.Clear()
        CreateDataGrid()
    End Sub


    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Close()
    End Sub
End Class
