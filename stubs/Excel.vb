' Stand-in for Microsoft Excel through Office interop (Microsoft.Office.Interop.Excel), which this machine
' does not have. It keeps the cells it is given and writes each worksheet as a CSV file, so that what was
' exported can be read: <folder>\Export<n>.csv, the folder from the appSetting "ExcelExportDir" (else the
' working folder). Members the program calls only.

Namespace Global.Microsoft.Office.Interop.Excel

    Public Class Application
        ''' <summary>
        ''' Setting Visible shows no window here, whereas in Excel it shows the application.
        ''' </summary>
        Public Visible As Boolean
        Public ReadOnly Workbooks As New Workbooks
    End Class

    Public Class ApplicationClass
        Inherits Application
    End Class

    Public Class Workbooks
        Public Function Add(Optional ByVal template As Object = Nothing) As Workbook
            Return New Workbook
        End Function
    End Class

    Public Class Workbook
        Public ReadOnly Worksheets As New Sheets
    End Class

    Public Class Sheets
        Private shtFirst As New Worksheet

        ''' <summary>
        ''' Any index gives the one sheet made with the workbook, whereas Excel returns the sheet at
        ''' that position or with that name.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Object) As Worksheet
            Get
                Return shtFirst
            End Get
        End Property
    End Class

    Public Class Worksheet
        Private Shared intSheets As Integer
        Friend ReadOnly dicCells As New Dictionary(Of Integer, Dictionary(Of Integer, Object))
        Public ReadOnly FileName As String

        Public Sub New()
            Dim strFolder As String = System.Configuration.ConfigurationManager.AppSettings("ExcelExportDir")
            If String.IsNullOrEmpty(strFolder) Then strFolder = System.IO.Directory.GetCurrentDirectory()
            System.IO.Directory.CreateDirectory(strFolder)
            intSheets += 1
            FileName = System.IO.Path.Combine(strFolder, "Export" & Now.ToString("yyyyMMddHHmmss") & "_" & intSheets & ".csv")
        End Sub

        Public ReadOnly Property Cells() As Range
            Get
                Return New Range(Me, 0, 0)
            End Get
        End Property

        Public ReadOnly Property Rows(ByVal strRows As String) As Range
            Get
                ' Only the first number of a span such as "2:5" is kept, so the range is row 2
                ' alone, whereas Excel's Rows("2:5") covers rows 2 to 5.
                Return New Range(Me, CInt(strRows.Split(":"c)(0)), 0)
            End Get
        End Property

        Public ReadOnly Property Columns() As Range
            Get
                Return New Range(Me, 0, 0)
            End Get
        End Property

        ' Writes the sheet: one line a row, from row 1 to the last row given, cells quoted where needed.
        Friend Sub Save()
            Dim sbCsv As New System.Text.StringBuilder
            Dim intLastRow As Integer = If(dicCells.Count = 0, 0, dicCells.Keys.Max())
            Dim intLastCol As Integer = 0
            For Each dicRow As Dictionary(Of Integer, Object) In dicCells.Values
                If dicRow.Count > 0 Then intLastCol = Math.Max(intLastCol, dicRow.Keys.Max())
            Next
            For intRow As Integer = 1 To intLastRow
                Dim lstValues As New List(Of String)
                For intCol As Integer = 1 To intLastCol
                    Dim objValue As Object = Nothing
                    If dicCells.ContainsKey(intRow) Then dicCells(intRow).TryGetValue(intCol, objValue)
                    Dim strValue As String = If(objValue Is Nothing OrElse IsDBNull(objValue), "", objValue.ToString())
                    If strValue.IndexOfAny(New Char() {","c, """"c, ControlChars.Cr, ControlChars.Lf}) >= 0 Then strValue = """" & strValue.Replace("""", """""") & """"
                    lstValues.Add(strValue)
                Next
                sbCsv.AppendLine(String.Join(",", lstValues))
            Next
            System.IO.File.WriteAllText(FileName, sbCsv.ToString())
        End Sub
    End Class

    ' A cell (row and column from 1), or all cells or a whole row where the column (and row) is 0.
    Public Class Range
        Private shtSheet As Worksheet
        Private intRow, intCol As Integer
        Public ReadOnly Font As New Font

        Public Sub New(ByVal sheet As Worksheet, ByVal row As Integer, ByVal col As Integer)
            shtSheet = sheet : intRow = row : intCol = col
        End Sub

        Default Public ReadOnly Property Item(ByVal row As Object, ByVal col As Object) As Range
            Get
                Return New Range(shtSheet, CInt(row), CInt(col))
            End Get
        End Property

        Public Property Value() As Object
            Get
                Dim objValue As Object = Nothing
                If shtSheet.dicCells.ContainsKey(intRow) Then shtSheet.dicCells(intRow).TryGetValue(intCol, objValue)
                Return objValue
            End Get
            Set(ByVal objValue As Object)
                If Not shtSheet.dicCells.ContainsKey(intRow) Then shtSheet.dicCells(intRow) = New Dictionary(Of Integer, Object)
                shtSheet.dicCells(intRow)(intCol) = objValue
                shtSheet.Save()
            End Set
        End Property

        Public ReadOnly Property Columns() As Range
            Get
                Return Me
            End Get
        End Property

        Public ReadOnly Property EntireColumn() As Range
            Get
                Return Me
            End Get
        End Property

        ''' <summary>
        ''' Select and AutoFit do nothing here, whereas Excel selects the range and fits the column
        ''' widths to their contents.
        ''' </summary>
        Public Sub [Select]()
        End Sub

        Public Sub AutoFit()
        End Sub

        Public Sub Delete()
            If intRow = 0 Then
                shtSheet.dicCells.Clear()
            ElseIf shtSheet.dicCells.ContainsKey(intRow) Then
                shtSheet.dicCells(intRow).Remove(intCol)
            End If
        End Sub
    End Class

    Public Class Font
        Public FontStyle As String
        Public Size As Object
    End Class

End Namespace
