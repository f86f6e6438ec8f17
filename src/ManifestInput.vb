''' <summary>
''' Asks for the date range of the leave control sheet (manifest). OK puts both dates in
''' MyVar.strManifestDFrom and MyVar.strManifestDTo as short date strings; Cancel or closing
''' the window leaves them empty, which the callers report as no valid dates.
''' </summary>
Public Class ManifestInput

    Private Sub ManifestInput_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Dates from an earlier manifest must not survive a cancel.
        MyVar.strManifestDFrom = ""
        MyVar.strManifestDTo = ""
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        MyVar.strManifestDFrom = dtpFrom.Value.ToShortDateString()
        MyVar.strManifestDTo = dtpTo.Value.ToShortDateString()
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub
End Class
