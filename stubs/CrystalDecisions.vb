' Stand-in for Crystal Reports (CrystalDecisions.CrystalReports.Engine and CrystalDecisions.Windows.Forms),
' which does not run on this machine. The .rpt layouts are not rendered: the viewer shows the report's
' file name and the rows of the tables handed to the report, one grid per table.

Namespace Global.CrystalDecisions.CrystalReports.Engine

    Public Class ReportDocument
        Public FileName As String = ""
        Public ReadOnly Database As New Database

        Public Sub Load(ByVal strFileName As String)
            ' Only the name is kept and the file is not opened, whereas Crystal Reports loads its
            ' layout and fails on a missing file.
            FileName = strFileName
        End Sub

        Public Sub SetDataSource(ByVal dataSource As Object)
            ' Only the first table of a DataSet reaches table 0, whereas Crystal Reports matches
            ' each table of a DataSet to the report table of that name.
            Database.Tables(0).SetDataSource(dataSource)
        End Sub

        ' Closing unloads the report.
        Public Sub Close()
            FileName = ""
        End Sub

        Public Sub Dispose()
            Close()
        End Sub
    End Class

    Public Class Database
        Public ReadOnly Tables As New Tables
    End Class

    Public Class Tables
        Private lstTables As New List(Of Table)

        Default Public ReadOnly Property Item(ByVal intIndex As Integer) As Table
            Get
                While lstTables.Count <= intIndex
                    lstTables.Add(New Table)
                End While
                Return lstTables(intIndex)
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return lstTables.Count
            End Get
        End Property
    End Class

    Public Class Table
        Public Data As DataTable

        Public Sub SetDataSource(ByVal dataSource As Object)
            If TypeOf dataSource Is DataSet Then
                Data = CType(dataSource, DataSet).Tables(0)
            Else
                Data = CType(dataSource, DataTable)
            End If
        End Sub
    End Class

End Namespace

Namespace Global.CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits System.Windows.Forms.Panel

        Public ActiveViewIndex As Integer
        Public DisplayGroupTree As Boolean
        Public SelectionFormula As String
        Public ViewTimeSelectionFormula As String
        Private objReportSource As Object

        Public Property ReportSource() As Object
            Get
                Return objReportSource
            End Get
            Set(ByVal value As Object)
                objReportSource = value
                ShowReport()
            End Set
        End Property

        Public Overrides Sub Refresh()
            ShowReport()
            MyBase.Refresh()
        End Sub

        ' One label with the report's file name, then a read-only grid for each table given to it.
        Private Sub ShowReport()
            Controls.Clear()
            Dim rdDocument As CrystalDecisions.CrystalReports.Engine.ReportDocument = TryCast(objReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument)
            If rdDocument Is Nothing Then Exit Sub
            Dim flpReport As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .FlowDirection = FlowDirection.TopDown, .AutoScroll = True, .WrapContents = False}
            flpReport.Controls.Add(New Label With {.Name = "lblReport", .Text = rdDocument.FileName, .AutoSize = True})
            For i As Integer = 0 To rdDocument.Database.Tables.Count - 1
                Dim dgvTable As New DataGridView With {.Name = "dgvTable" & i, .ReadOnly = True, .AllowUserToAddRows = False, .Width = Math.Max(Width - 30, 300), .Height = 250}
                dgvTable.DataSource = rdDocument.Database.Tables(i).Data
                flpReport.Controls.Add(dgvTable)
            Next
            Controls.Add(flpReport)
        End Sub
    End Class

End Namespace

Namespace Global.CrystalDecisions.Shared
End Namespace
