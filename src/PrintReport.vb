Imports CrystalDecisions.CrystalReports.Engine

Public Class PrintReport

    Private Sub PrintReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load



        ' Runs on every load, so each time the form opens the viewer gets a newly built document.
        Call PrintReports()

    End Sub

    ''' <summary>
    ''' The whole report takes one table, so MyVar.strReportPath and MyVar.dtPrintReport must be set
    ''' before this form loads.
    ''' </summary>
    Sub PrintReports()
        Dim rdDocument As New ReportDocument

        rdDocument.Load(MyVar.strReportPath)
        rdDocument.SetDataSource(MyVar.dtPrintReport)

        ' The viewer keeps this document from here on, and the FormClosed handler closes and
        ' disposes it.
        crvPrintOrder.ReportSource = rdDocument
    End Sub

    Private Sub chbViewMax_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chbViewMax.CheckedChanged
        ' Fires on both checking and unchecking, and either way maximizes the form and resizes.
        Call PanelPosition()
    End Sub
    ''' <summary>
    ''' Sizing matches the certificate form: window width minus 30 and height minus 80.
    ''' </summary>
    Sub PanelPosition()
        ' Maximizing first makes Size report the maximized size: a 1280x1024 window gives
        ' 1250x944.
        Me.WindowState = FormWindowState.Maximized
        Dim wF As Integer = Me.Size.Width
        Dim hF As Integer = Me.Size.Height

        gbPrint.Width = wF - 30
        gbPrint.Height = hF - 80

        crvPrintOrder.Width = wF - 30
        crvPrintOrder.Height = hF - 80

    End Sub

    Private Sub PrintReport_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' TryCast gives Nothing when no ReportDocument was set, which skips the cleanup.
        Dim rdDocument As ReportDocument = TryCast(crvPrintOrder.ReportSource, ReportDocument)
        ' Detaching first leaves the viewer without a reference to the closed document.
        crvPrintOrder.ReportSource = Nothing
        If rdDocument IsNot Nothing Then
            rdDocument.Close()
            rdDocument.Dispose()
        End If
    End Sub

    Private Sub btnDone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDone.Click

        ' Closing raises FormClosed, which releases the report.
        Me.Close()

    End Sub
End Class
