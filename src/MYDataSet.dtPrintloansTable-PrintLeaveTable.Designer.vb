Option Strict Off
Option Explicit On

Partial Public Class MYDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtPrintloansDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtPrintloansRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AdddtPrintloansRow(ByVal Ref_no As String, ByVal Educator As String, ByVal Material_Desc As String, ByVal Loan_QTY As String, ByVal Loan_Date As String, ByVal Loan_Exp_Date As String) As dtPrintloansRow
            Dim rowdtPrintloansRow As dtPrintloansRow = CType(Me.NewRow,dtPrintloansRow)
            Dim columnValuesArray() As Object = New Object() {Ref_no, Educator, Material_Desc, Loan_QTY, Loan_Date, Loan_Exp_Date}
            rowdtPrintloansRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtPrintloansRow)
            Return rowdtPrintloansRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtPrintloansDataTable = CType(MyBase.Clone,dtPrintloansDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtPrintloansDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnRef_no = MyBase.Columns("Ref no")
            Me.columnEducator = MyBase.Columns("Educator")
            Me.columnMaterial_Desc = MyBase.Columns("Material Desc")
            Me.columnLoan_QTY = MyBase.Columns("Loan QTY")
            Me.columnLoan_Date = MyBase.Columns("Loan Date")
            Me.columnLoan_Exp_Date = MyBase.Columns("Loan Exp Date")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnRef_no = New Global.System.Data.DataColumn("Ref no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRef_no)
            Me.columnEducator = New Global.System.Data.DataColumn("Educator", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEducator)
            Me.columnMaterial_Desc = New Global.System.Data.DataColumn("Material Desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaterial_Desc)
            Me.columnLoan_QTY = New Global.System.Data.DataColumn("Loan QTY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoan_QTY)
            Me.columnLoan_Date = New Global.System.Data.DataColumn("Loan Date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoan_Date)
            Me.columnLoan_Exp_Date = New Global.System.Data.DataColumn("Loan Exp Date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoan_Exp_Date)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewdtPrintloansRow() As dtPrintloansRow
            Return CType(Me.NewRow,dtPrintloansRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtPrintloansRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtPrintloansRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent dtPrintloansRowChanged(Me, New dtPrintloansRowChangeEvent(CType(e.Row,dtPrintloansRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent dtPrintloansRowChanging(Me, New dtPrintloansRowChangeEvent(CType(e.Row,dtPrintloansRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent dtPrintloansRowDeleted(Me, New dtPrintloansRowChangeEvent(CType(e.Row,dtPrintloansRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent dtPrintloansRowDeleting(Me, New dtPrintloansRowChangeEvent(CType(e.Row,dtPrintloansRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovedtPrintloansRow(ByVal row As dtPrintloansRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
            attribute2.FixedValue = "dtPrintloansDataTable"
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
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class PrintLeaveDataTable
        Inherits Global.System.Data.TypedTableBase(Of PrintLeaveRow)
        
        Private columnPersalNumber As Global.System.Data.DataColumn
        
        Private columnBarcodeID As Global.System.Data.DataColumn
        
        Private columnSName As Global.System.Data.DataColumn
        
        Private columnInitials As Global.System.Data.DataColumn
        
        Private columnLeaveType As Global.System.Data.DataColumn
        
        Private columnStartDate As Global.System.Data.DataColumn
        
        Private columnEndDate As Global.System.Data.DataColumn
        
        Private columnLeaveDays As Global.System.Data.DataColumn
        
        Private columnInstitution As Global.System.Data.DataColumn
        
        Private columnALStartDate As Global.System.Data.DataColumn
        
        Private columnALEndDate As Global.System.Data.DataColumn
        
        Private columnALDays As Global.System.Data.DataColumn
        
        Private columnSLStartDate As Global.System.Data.DataColumn
        
        Private columnSLEndDate As Global.System.Data.DataColumn
        
        Private columnSLDays As Global.System.Data.DataColumn
        
        Private columnOIDStartDate As Global.System.Data.DataColumn
        
        Private columnOIDEndDate As Global.System.Data.DataColumn
        
        Private columnOIDDays As Global.System.Data.DataColumn
        
        Private columnADLStartDate As Global.System.Data.DataColumn
        
        Private columnADLEndDate As Global.System.Data.DataColumn
        
        Private columnADLDays As Global.System.Data.DataColumn
        
        Private columnFRLStartDate As Global.System.Data.DataColumn
        
        Private columnFRLEndDate As Global.System.Data.DataColumn
        
        Private columnFRLDays As Global.System.Data.DataColumn
        
        Private columnPNLStartDate As Global.System.Data.DataColumn
        
        Private columnPNLEndDate As Global.System.Data.DataColumn
        
        Private columnPNLDays As Global.System.Data.DataColumn
        
        Private columnSPLStartDate As Global.System.Data.DataColumn
        
        Private columnSPLEndDate As Global.System.Data.DataColumn
        
        Private columnSPLDays As Global.System.Data.DataColumn
        
        Private columnUOBStartDate As Global.System.Data.DataColumn
        
        Private columnUOBEndDate As Global.System.Data.DataColumn
        
        Private columnUOBDays As Global.System.Data.DataColumn
        
        Private columnUSSStartDate As Global.System.Data.DataColumn
        
        Private columnUSSEndDate As Global.System.Data.DataColumn
        
        Private columnUSSDays As Global.System.Data.DataColumn
        
        Private columnULStartDate As Global.System.Data.DataColumn
        
        Private columnULEndDate As Global.System.Data.DataColumn
        
        Private columnUDDays As Global.System.Data.DataColumn
        
        Private columnMLStartDate As Global.System.Data.DataColumn
        
        Private columnMLEndDate As Global.System.Data.DataColumn
        
        Private columnMLDays As Global.System.Data.DataColumn
        
        Private columnTheDate As Global.System.Data.DataColumn
        
        Private columnBarCode As Global.System.Data.DataColumn
        
        Private columnAddress As Global.System.Data.DataColumn
        
        Private columnTel As Global.System.Data.DataColumn
        
        Private columnOtherSPLStartDate As Global.System.Data.DataColumn
        
        Private columnOtherSPLEndDate As Global.System.Data.DataColumn
        
        Private columnOtherSPLDays As Global.System.Data.DataColumn
        
        Private columnOtherSPLName As Global.System.Data.DataColumn
        
        Private columnSPLName As Global.System.Data.DataColumn
        
        Private columntest As Global.System.Data.DataColumn
        
        Private columnUnpaid As Global.System.Data.DataColumn
        
        Private columnDataColumn2 As Global.System.Data.DataColumn
        
        Private columnDataColumn3 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PrintLeave"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PersalNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPersalNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BarcodeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBarcodeID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InitialsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInitials
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LeaveTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLeaveType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StartDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EndDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEndDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LeaveDaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLeaveDays
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InstitutionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInstitution
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ALStartDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnALStartDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ALEndDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnALEndDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ALDaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnALDays
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SLStartDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSLStartDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SLEndDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSLEndDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SLDaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSLDays
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OIDStartDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOIDStartDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OIDEndDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOIDEndDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OIDDaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOIDDays
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ADLStartDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADLStartDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ADLEndDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADLEndDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ADLDaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADLDays
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FRLStartDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFRLStartDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FRLEndDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFRLEndDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FRLDaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFRLDays
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PNLStartDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPNLStartDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PNLEndDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPNLEndDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PNLDaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPNLDays
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SPLStartDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSPLStartDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SPLEndDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSPLEndDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SPLDaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSPLDays
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOBStartDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOBStartDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOBEndDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOBEndDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOBDaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOBDays
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USSStartDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSSStartDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USSEndDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSSEndDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USSDaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSSDays
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ULStartDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnULStartDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ULEndDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnULEndDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UDDaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUDDays
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MLStartDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMLStartDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MLEndDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMLEndDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MLDaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMLDays
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TheDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTheDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BarCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBarCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OtherSPLStartDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherSPLStartDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OtherSPLEndDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherSPLEndDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OtherSPLDaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherSPLDays
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OtherSPLNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherSPLName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SPLNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSPLName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property testColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntest
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UnpaidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnpaid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DataColumn2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataColumn2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DataColumn3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataColumn3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As PrintLeaveRow
            Get
                Return CType(Me.Rows(index),PrintLeaveRow)
            End Get
        End Property
        
        Public Event PrintLeaveRowChanging As PrintLeaveRowChangeEventHandler
        
        Public Event PrintLeaveRowChanged As PrintLeaveRowChangeEventHandler
        
        Public Event PrintLeaveRowDeleting As PrintLeaveRowChangeEventHandler
        
        Public Event PrintLeaveRowDeleted As PrintLeaveRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub AddPrintLeaveRow(ByVal row As PrintLeaveRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
