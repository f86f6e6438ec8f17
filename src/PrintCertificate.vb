' Shows a Crystal Reports document chosen by the shared MyVar.strReportPath, and binds DataTables
' held in MyVar to the report's tables by index. Loading the form calls PrintReports. The schools
' button points the path at the school list report and calls PrintReports again, which replaces
' and disposes the viewer's previous document. Closing the form detaches and disposes whatever
' document the viewer still holds. MyVar.strReportPath and the matching tables must be set before
' the form is shown.
Imports CrystalDecisions.CrystalReports.Engine

Public Class PrintCertificate
    ''' <summary>
    ''' Report paths are compared by exact string equality, so MyVar.strReportPath must be built
    ''' from this same directory text to match any branch.
    ''' </summary>
    Dim strRepDirectory As String = "C:\Program Files\SAMSCheckToolTORBETIX\Reports"

    Private Sub PrintCertificate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        Call PrintReports()

    End Sub

    Sub PrintReports()
        Dim rdDocument As New ReportDocument
        ' Table indexes follow the order of tables inside each .rpt file, so a report whose tables
        ' are ordered differently would receive the wrong data.
        If MyVar.strReportPath = strRepDirectory & "\SDVC.rpt" Then
            btnPrintSchools.Enabled = False
            rdDocument.Load(MyVar.strReportPath)
            rdDocument.Database.Tables(0).SetDataSource(MyVar.dtSD)
            rdDocument.Database.Tables(1).SetDataSource(MyVar.dtEmp)
            rdDocument.Database.Tables(2).SetDataSource(MyVar.dtEnrol)
            rdDocument.Database.Tables(3).SetDataSource(MyVar.dtLurits)
            rdDocument.Database.Tables(4).SetDataSource(MyVar.dtLOLT)
        ElseIf MyVar.strReportPath = strRepDirectory & "\DDCVSC.rpt" Then
            ' Only the DDCVSC report enables the schools button, which lets the user switch from
            ' it to the school list.
            btnPrintSchools.Enabled = True
            rdDocument.Load(MyVar.strReportPath)
            rdDocument.Database.Tables(0).SetDataSource(MyVar.dtDDD)
            rdDocument.Database.Tables(1).SetDataSource(MyVar.dtRD)
        ElseIf MyVar.strReportPath = strRepDirectory & "\PDCVSC.rpt" Then
            btnPrintSchools.Enabled = False
            rdDocument.Load(MyVar.strReportPath)
            rdDocument.Database.Tables(0).SetDataSource(MyVar.dtDDD)
            rdDocument.Database.Tables(1).SetDataSource(MyVar.dtRD)
        ElseIf MyVar.strReportPath = strRepDirectory & "\Schoolist.rpt" Then
            btnPrintSchools.Enabled = False
            rdDocument.Load(MyVar.strReportPath)
            rdDocument.Database.Tables(0).SetDataSource(MyVar.dtSchoolResult)
        ElseIf MyVar.strReportPath = strRepDirectory & "\CDCVSC.rpt" Then
            btnPrintSchools.Enabled = False
            rdDocument.Load(MyVar.strReportPath)
            rdDocument.Database.Tables(0).SetDataSource(MyVar.dtSchoolResult)
            rdDocument.Database.Tables(1).SetDataSource(MyVar.dtRD)
        Else
            ' With no matching path, no document is handed to the viewer.
            MessageBox.Show("No Report selected!")
            rdDocument.Dispose()
            Exit Sub
        End If

        ' The new document is attached before the old one is closed, so the viewer never points at
        ' a disposed document.
        Dim oldDocument As ReportDocument = TryCast(crvPrintOrder.ReportSource, ReportDocument)
        crvPrintOrder.ReportSource = rdDocument
        If oldDocument IsNot Nothing Then
            oldDocument.Close()
            oldDocument.Dispose()
        End If
        crvPrintOrder.Refresh()
    End Sub

    Private Sub PrintCertificate_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles MyBase.FormClosed
        Dim rdDocument As ReportDocument = TryCast(crvPrintOrder.ReportSource, ReportDocument)
        ' Detaching first keeps the viewer from touching the document after it is disposed.
        crvPrintOrder.ReportSource = Nothing
        If rdDocument IsNot Nothing Then
            rdDocument.Close()
            rdDocument.Dispose()
        End If
    End Sub

    Private Sub chbViewMax_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chbViewMax.CheckedChanged
        Call PanelPosition()
    End Sub
    Sub PanelPosition()
        ' Sizes are read after maximizing, so a 1920x1080 window gives both controls 1890x1000.
        Me.WindowState = FormWindowState.Maximized
        Dim wF As Integer = Me.Size.Width
        Dim hF As Integer = Me.Size.Height

        gbPrint.Width = wF - 30
        gbPrint.Height = hF - 80

        crvPrintOrder.Width = wF - 30
        crvPrintOrder.Height = hF - 80

    End Sub

    Private Sub btnDone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDone.Click

        Me.Close()

    End Sub

    Private Sub btnPrintSchools_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintSchools.Click
        ' The Schoolist branch disables this button again, so the switch can only happen once per
        ' DDCVSC view.
        MyVar.strReportPath = strRepDirectory & "\Schoolist.rpt"
        Call PrintReports()
    End Sub
End Class
