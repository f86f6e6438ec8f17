Option Strict Off
Option Explicit On

Partial Public Class MYDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class PrintLeaveDataTable
        Inherits Global.System.Data.TypedTableBase(Of PrintLeaveRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function AddPrintLeaveRow(ByVal PersalNumber As String, ByVal BarcodeID As String, ByVal SName As String, ByVal Initials As String, ByVal LeaveType As String, ByVal StartDate As String, ByVal EndDate As String, ByVal LeaveDays As String, ByVal Institution As String, ByVal ALStartDate As String, ByVal ALEndDate As String, ByVal ALDays As String, ByVal SLStartDate As String, ByVal SLEndDate As String, ByVal SLDays As String, ByVal OIDStartDate As String, ByVal OIDEndDate As String, ByVal OIDDays As String, ByVal ADLStartDate As String, ByVal ADLEndDate As String, ByVal ADLDays As String, ByVal FRLStartDate As String, ByVal FRLEndDate As String, ByVal FRLDays As String, ByVal PNLStartDate As String, ByVal PNLEndDate As String, ByVal PNLDays As String, ByVal SPLStartDate As String, ByVal SPLEndDate As String, ByVal SPLDays As String, ByVal UOBStartDate As String, ByVal UOBEndDate As String, ByVal UOBDays As String, ByVal USSStartDate As String, ByVal USSEndDate As String, ByVal USSDays As String, ByVal ULStartDate As String, ByVal ULEndDate As String, ByVal UDDays As String, ByVal MLStartDate As String, ByVal MLEndDate As String, ByVal MLDays As String, ByVal TheDate As String, ByVal BarCode As String, ByVal Address As String, ByVal Tel As String, ByVal OtherSPLStartDate As String, ByVal OtherSPLEndDate As String, ByVal OtherSPLDays As String, ByVal OtherSPLName As String, ByVal SPLName As String, ByVal test As String, ByVal Unpaid As String, ByVal DataColumn2 As String, ByVal DataColumn3 As String) As PrintLeaveRow
            Dim rowPrintLeaveRow As PrintLeaveRow = CType(Me.NewRow, PrintLeaveRow)
            Dim columnValuesArray() As Object = New Object() {PersalNumber, BarcodeID, SName, Initials, LeaveType, StartDate, EndDate, LeaveDays, Institution, ALStartDate, ALEndDate, ALDays, SLStartDate, SLEndDate, SLDays, OIDStartDate, OIDEndDate, OIDDays, ADLStartDate, ADLEndDate, ADLDays, FRLStartDate, FRLEndDate, FRLDays, PNLStartDate, PNLEndDate, PNLDays, SPLStartDate, SPLEndDate, SPLDays, UOBStartDate, UOBEndDate, UOBDays, USSStartDate, USSEndDate, USSDays, ULStartDate, ULEndDate, UDDays, MLStartDate, MLEndDate, MLDays, TheDate, BarCode, Address, Tel, OtherSPLStartDate, OtherSPLEndDate, OtherSPLDays, OtherSPLName, SPLName, test, Unpaid, DataColumn2, DataColumn3}
            rowPrintLeaveRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPrintLeaveRow)
            Return rowPrintLeaveRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PrintLeaveDataTable = CType(MyBase.Clone, PrintLeaveDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PrintLeaveDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnPersalNumber = MyBase.Columns("PersalNumber")
            Me.columnBarcodeID = MyBase.Columns("BarcodeID")
            Me.columnSName = MyBase.Columns("SName")
            Me.columnInitials = MyBase.Columns("Initials")
            Me.columnLeaveType = MyBase.Columns("LeaveType")
            Me.columnStartDate = MyBase.Columns("StartDate")
            Me.columnEndDate = MyBase.Columns("EndDate")
            Me.columnLeaveDays = MyBase.Columns("LeaveDays")
            Me.columnInstitution = MyBase.Columns("Institution")
            Me.columnALStartDate = MyBase.Columns("ALStartDate")
            Me.columnALEndDate = MyBase.Columns("ALEndDate")
            Me.columnALDays = MyBase.Columns("ALDays")
            Me.columnSLStartDate = MyBase.Columns("SLStartDate")
            Me.columnSLEndDate = MyBase.Columns("SLEndDate")
            Me.columnSLDays = MyBase.Columns("SLDays")
            Me.columnOIDStartDate = MyBase.Columns("OIDStartDate")
            Me.columnOIDEndDate = MyBase.Columns("OIDEndDate")
            Me.columnOIDDays = MyBase.Columns("OIDDays")
            Me.columnADLStartDate = MyBase.Columns("ADLStartDate")
            Me.columnADLEndDate = MyBase.Columns("ADLEndDate")
            Me.columnADLDays = MyBase.Columns("ADLDays")
            Me.columnFRLStartDate = MyBase.Columns("FRLStartDate")
            Me.columnFRLEndDate = MyBase.Columns("FRLEndDate")
            Me.columnFRLDays = MyBase.Columns("FRLDays")
            Me.columnPNLStartDate = MyBase.Columns("PNLStartDate")
            Me.columnPNLEndDate = MyBase.Columns("PNLEndDate")
            Me.columnPNLDays = MyBase.Columns("PNLDays")
            Me.columnSPLStartDate = MyBase.Columns("SPLStartDate")
            Me.columnSPLEndDate = MyBase.Columns("SPLEndDate")
            Me.columnSPLDays = MyBase.Columns("SPLDays")
            Me.columnUOBStartDate = MyBase.Columns("UOBStartDate")
            Me.columnUOBEndDate = MyBase.Columns("UOBEndDate")
            Me.columnUOBDays = MyBase.Columns("UOBDays")
            Me.columnUSSStartDate = MyBase.Columns("USSStartDate")
            Me.columnUSSEndDate = MyBase.Columns("USSEndDate")
            Me.columnUSSDays = MyBase.Columns("USSDays")
            Me.columnULStartDate = MyBase.Columns("ULStartDate")
            Me.columnULEndDate = MyBase.Columns("ULEndDate")
            Me.columnUDDays = MyBase.Columns("UDDays")
            Me.columnMLStartDate = MyBase.Columns("MLStartDate")
            Me.columnMLEndDate = MyBase.Columns("MLEndDate")
            Me.columnMLDays = MyBase.Columns("MLDays")
            Me.columnTheDate = MyBase.Columns("TheDate")
            Me.columnBarCode = MyBase.Columns("BarCode")
            Me.columnAddress = MyBase.Columns("Address")
            Me.columnTel = MyBase.Columns("Tel")
            Me.columnOtherSPLStartDate = MyBase.Columns("OtherSPLStartDate")
            Me.columnOtherSPLEndDate = MyBase.Columns("OtherSPLEndDate")
            Me.columnOtherSPLDays = MyBase.Columns("OtherSPLDays")
            Me.columnOtherSPLName = MyBase.Columns("OtherSPLName")
            Me.columnSPLName = MyBase.Columns("SPLName")
            Me.columntest = MyBase.Columns("test")
            Me.columnUnpaid = MyBase.Columns("Unpaid")
            Me.columnDataColumn2 = MyBase.Columns("DataColumn2")
            Me.columnDataColumn3 = MyBase.Columns("DataColumn3")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnPersalNumber = New Global.System.Data.DataColumn("PersalNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPersalNumber)
            Me.columnBarcodeID = New Global.System.Data.DataColumn("BarcodeID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBarcodeID)
            Me.columnSName = New Global.System.Data.DataColumn("SName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSName)
            Me.columnInitials = New Global.System.Data.DataColumn("Initials", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInitials)
            Me.columnLeaveType = New Global.System.Data.DataColumn("LeaveType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeaveType)
            Me.columnStartDate = New Global.System.Data.DataColumn("StartDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartDate)
            Me.columnEndDate = New Global.System.Data.DataColumn("EndDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEndDate)
            Me.columnLeaveDays = New Global.System.Data.DataColumn("LeaveDays", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeaveDays)
            Me.columnInstitution = New Global.System.Data.DataColumn("Institution", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInstitution)
            Me.columnALStartDate = New Global.System.Data.DataColumn("ALStartDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnALStartDate)
            Me.columnALEndDate = New Global.System.Data.DataColumn("ALEndDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnALEndDate)
            Me.columnALDays = New Global.System.Data.DataColumn("ALDays", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnALDays)
            Me.columnSLStartDate = New Global.System.Data.DataColumn("SLStartDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSLStartDate)
            Me.columnSLEndDate = New Global.System.Data.DataColumn("SLEndDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSLEndDate)
            Me.columnSLDays = New Global.System.Data.DataColumn("SLDays", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSLDays)
            Me.columnOIDStartDate = New Global.System.Data.DataColumn("OIDStartDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOIDStartDate)
            Me.columnOIDEndDate = New Global.System.Data.DataColumn("OIDEndDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOIDEndDate)
            Me.columnOIDDays = New Global.System.Data.DataColumn("OIDDays", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOIDDays)
            Me.columnADLStartDate = New Global.System.Data.DataColumn("ADLStartDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADLStartDate)
            Me.columnADLEndDate = New Global.System.Data.DataColumn("ADLEndDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADLEndDate)
            Me.columnADLDays = New Global.System.Data.DataColumn("ADLDays", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADLDays)
            Me.columnFRLStartDate = New Global.System.Data.DataColumn("FRLStartDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFRLStartDate)
            Me.columnFRLEndDate = New Global.System.Data.DataColumn("FRLEndDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFRLEndDate)
            Me.columnFRLDays = New Global.System.Data.DataColumn("FRLDays", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFRLDays)
            Me.columnPNLStartDate = New Global.System.Data.DataColumn("PNLStartDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPNLStartDate)
            Me.columnPNLEndDate = New Global.System.Data.DataColumn("PNLEndDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPNLEndDate)
            Me.columnPNLDays = New Global.System.Data.DataColumn("PNLDays", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPNLDays)
            Me.columnSPLStartDate = New Global.System.Data.DataColumn("SPLStartDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSPLStartDate)
            Me.columnSPLEndDate = New Global.System.Data.DataColumn("SPLEndDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSPLEndDate)
            Me.columnSPLDays = New Global.System.Data.DataColumn("SPLDays", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSPLDays)
            Me.columnUOBStartDate = New Global.System.Data.DataColumn("UOBStartDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOBStartDate)
            Me.columnUOBEndDate = New Global.System.Data.DataColumn("UOBEndDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOBEndDate)
            Me.columnUOBDays = New Global.System.Data.DataColumn("UOBDays", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOBDays)
            Me.columnUSSStartDate = New Global.System.Data.DataColumn("USSStartDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSSStartDate)
            Me.columnUSSEndDate = New Global.System.Data.DataColumn("USSEndDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSSEndDate)
            Me.columnUSSDays = New Global.System.Data.DataColumn("USSDays", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSSDays)
            Me.columnULStartDate = New Global.System.Data.DataColumn("ULStartDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnULStartDate)
            Me.columnULEndDate = New Global.System.Data.DataColumn("ULEndDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnULEndDate)
            Me.columnUDDays = New Global.System.Data.DataColumn("UDDays", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUDDays)
            Me.columnMLStartDate = New Global.System.Data.DataColumn("MLStartDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMLStartDate)
            Me.columnMLEndDate = New Global.System.Data.DataColumn("MLEndDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMLEndDate)
            Me.columnMLDays = New Global.System.Data.DataColumn("MLDays", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMLDays)
            Me.columnTheDate = New Global.System.Data.DataColumn("TheDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTheDate)
            Me.columnBarCode = New Global.System.Data.DataColumn("BarCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBarCode)
            Me.columnAddress = New Global.System.Data.DataColumn("Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress)
            Me.columnTel = New Global.System.Data.DataColumn("Tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTel)
            Me.columnOtherSPLStartDate = New Global.System.Data.DataColumn("OtherSPLStartDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherSPLStartDate)
            Me.columnOtherSPLEndDate = New Global.System.Data.DataColumn("OtherSPLEndDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherSPLEndDate)
            Me.columnOtherSPLDays = New Global.System.Data.DataColumn("OtherSPLDays", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherSPLDays)
            Me.columnOtherSPLName = New Global.System.Data.DataColumn("OtherSPLName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherSPLName)
            Me.columnSPLName = New Global.System.Data.DataColumn("SPLName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSPLName)
            Me.columntest = New Global.System.Data.DataColumn("test", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntest)
            Me.columnUnpaid = New Global.System.Data.DataColumn("Unpaid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnpaid)
            Me.columnDataColumn2 = New Global.System.Data.DataColumn("DataColumn2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataColumn2)
            Me.columnDataColumn3 = New Global.System.Data.DataColumn("DataColumn3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataColumn3)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewPrintLeaveRow() As PrintLeaveRow
            Return CType(Me.NewRow, PrintLeaveRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PrintLeaveRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PrintLeaveRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent PrintLeaveRowChanged(Me, New PrintLeaveRowChangeEvent(CType(e.Row, PrintLeaveRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent PrintLeaveRowChanging(Me, New PrintLeaveRowChangeEvent(CType(e.Row, PrintLeaveRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent PrintLeaveRowDeleted(Me, New PrintLeaveRowChangeEvent(CType(e.Row, PrintLeaveRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent PrintLeaveRowDeleting(Me, New PrintLeaveRowChangeEvent(CType(e.Row, PrintLeaveRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemovePrintLeaveRow(ByVal row As PrintLeaveRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As MYDataSet = New MYDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "PrintLeaveDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function

        Private Sub PrintLeaveDataTable_PrintLeaveRowChanging(ByVal sender As System.Object, ByVal e As PrintLeaveRowChangeEvent) Handles Me.PrintLeaveRowChanging

        End Sub

        Private Sub PrintLeaveDataTable_ColumnChanging(ByVal sender As System.Object, ByVal e As System.Data.DataColumnChangeEventArgs) Handles Me.ColumnChanging

        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class dsLeaveTendancyDataTable
        Inherits Global.System.Data.TypedTableBase(Of dsLeaveTendancyRow)

        Private columnNo As Global.System.Data.DataColumn

        Private columnWeekDays As Global.System.Data.DataColumn

        Private columnTotals As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
         Public Sub New()
            MyBase.New()
            Me.TableName = "dsLeaveTendancy"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
         Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
         Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
         Public ReadOnly Property NoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
         Public ReadOnly Property WeekDaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeekDays
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
         Public ReadOnly Property TotalsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotals
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Browsable(False)> _
         Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
         Public Default ReadOnly Property Item(ByVal index As Integer) As dsLeaveTendancyRow
            Get
                Return CType(Me.Rows(index), dsLeaveTendancyRow)
            End Get
        End Property

        Public Event dsLeaveTendancyRowChanging As dsLeaveTendancyRowChangeEventHandler

        Public Event dsLeaveTendancyRowChanged As dsLeaveTendancyRowChangeEventHandler

        Public Event dsLeaveTendancyRowDeleting As dsLeaveTendancyRowChangeEventHandler

        Public Event dsLeaveTendancyRowDeleted As dsLeaveTendancyRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AdddsLeaveTendancyRow(ByVal row As dsLeaveTendancyRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Overloads Function AdddsLeaveTendancyRow(ByVal No As String, ByVal WeekDays As Integer, ByVal Totals As String) As dsLeaveTendancyRow
            Dim rowdsLeaveTendancyRow As dsLeaveTendancyRow = CType(Me.NewRow(), dsLeaveTendancyRow)
            Dim columnValuesArray() As Object = New Object() {No, WeekDays, Totals}
            rowdsLeaveTendancyRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdsLeaveTendancyRow)
            Return rowdsLeaveTendancyRow
        End Function

    End Class

End Class
