''' <summary>
''' Collects the phase and language pairs ticked on the form as rows of a three-column table and, on
''' OK, adds that table to MyVar.dsLolt before closing. Load must run first so that the columns
''' exist before any row is added; Cancel closes the form without adding anything.
''' </summary>
Public Class LOLT
    Dim dt1 As New DataTable("dsLOLT")

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        'Foundation
        If chkAfrFound.Checked = True Then dt1.Rows.Add("Foundation", "Afrikaans", "1")
        If chkEngFound.Checked = True Then dt1.Rows.Add("Foundation", "English", "2")
        If chkTswanaFound.Checked = True Then dt1.Rows.Add("Foundation", "Setswana", "9")
        If chkPediFound.Checked = True Then dt1.Rows.Add("Foundation", "Sepedi", "8")
        If chkXhosaFound.Checked = True Then dt1.Rows.Add("Foundation", "IsiXhosa", "5")
        If chkSotho.Checked = True Then dt1.Rows.Add("Foundation", "Sesotho", "7")

        'Senior
        If chkAfrSenior.Checked = True Then dt1.Rows.Add("Senior", "Afrikaans", "1")
        If chkEngSenior.Checked = True Then dt1.Rows.Add("Senior", "English", "2")

        ' Only an empty table is skipped; ticking English Foundation and Afrikaans Senior gives
        ' two rows, and the table is added.
        If dt1.Rows.Count > 0 Then
            MyVar.dsLolt.Tables.Add(dt1)
        End If
        Me.Close()
   
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub LOLT_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dt1.Rows.Clear()
        CreateDataGrid()
    End Sub

    Sub CreateDataGrid()
        ' The column order must match the values in btnOk_Click's Rows.Add calls: phase, language,
        ' code.
        Dim Phase As New DataColumn("Phase")
        dt1.Columns.Add(Phase)

        Dim Language As New DataColumn("Language")
        dt1.Columns.Add(Language)

        Dim Code As New DataColumn("Code")
        dt1.Columns.Add(Code)
    End Sub

End Class
