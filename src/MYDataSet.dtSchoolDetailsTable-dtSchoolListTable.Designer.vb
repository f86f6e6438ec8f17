Partial Public Class MYDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtSchoolDetailsDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtSchoolDetailsRow)
        
        Public Event dtSchoolDetailsRowChanging As dtSchoolDetailsRowChangeEventHandler
        
        Public Event dtSchoolDetailsRowChanged As dtSchoolDetailsRowChangeEventHandler
        
        Public Event dtSchoolDetailsRowDeleting As dtSchoolDetailsRowChangeEventHandler
        
        Public Event dtSchoolDetailsRowDeleted As dtSchoolDetailsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AdddtSchoolDetailsRow(ByVal row As dtSchoolDetailsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AdddtSchoolDetailsRow(ByVal EmisNo As String, ByVal SchoolName As String, ByVal SubDistict As String, ByVal Circuit As String, ByVal LearnerNo As String, ByVal NoPromotion As String, ByVal NoSubjects As String, ByVal NoClass As String, ByVal LuritsApprov As String, ByVal Result As String) As dtSchoolDetailsRow
            Dim rowdtSchoolDetailsRow As dtSchoolDetailsRow = CType(Me.NewRow,dtSchoolDetailsRow)
            Dim columnValuesArray() As Object = New Object() {EmisNo, SchoolName, SubDistict, Circuit, LearnerNo, NoPromotion, NoSubjects, NoClass, LuritsApprov, Result}
            rowdtSchoolDetailsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtSchoolDetailsRow)
            Return rowdtSchoolDetailsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtSchoolDetailsDataTable = CType(MyBase.Clone,dtSchoolDetailsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtSchoolDetailsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnEmisNo = MyBase.Columns("EmisNo")
            Me.columnSchoolName = MyBase.Columns("SchoolName")
            Me.columnSubDistict = MyBase.Columns("SubDistict")
            Me.columnCircuit = MyBase.Columns("Circuit")
            Me.columnLearnerNo = MyBase.Columns("LearnerNo")
            Me.columnNoPromotion = MyBase.Columns("NoPromotion")
            Me.columnNoSubjects = MyBase.Columns("NoSubjects")
            Me.columnNoClass = MyBase.Columns("NoClass")
            Me.columnLuritsApprov = MyBase.Columns("LuritsApprov")
            Me.columnResult = MyBase.Columns("Result")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnEmisNo = New Global.System.Data.DataColumn("EmisNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmisNo)
            Me.columnSchoolName = New Global.System.Data.DataColumn("SchoolName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchoolName)
            Me.columnSubDistict = New Global.System.Data.DataColumn("SubDistict", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubDistict)
            Me.columnCircuit = New Global.System.Data.DataColumn("Circuit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCircuit)
            Me.columnLearnerNo = New Global.System.Data.DataColumn("LearnerNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLearnerNo)
            Me.columnNoPromotion = New Global.System.Data.DataColumn("NoPromotion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoPromotion)
            Me.columnNoSubjects = New Global.System.Data.DataColumn("NoSubjects", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoSubjects)
            Me.columnNoClass = New Global.System.Data.DataColumn("NoClass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoClass)
            Me.columnLuritsApprov = New Global.System.Data.DataColumn("LuritsApprov", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLuritsApprov)
            Me.columnResult = New Global.System.Data.DataColumn("Result", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResult)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewdtSchoolDetailsRow() As dtSchoolDetailsRow
            Return CType(Me.NewRow,dtSchoolDetailsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtSchoolDetailsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtSchoolDetailsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent dtSchoolDetailsRowChanged(Me, New dtSchoolDetailsRowChangeEvent(CType(e.Row,dtSchoolDetailsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent dtSchoolDetailsRowChanging(Me, New dtSchoolDetailsRowChangeEvent(CType(e.Row,dtSchoolDetailsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent dtSchoolDetailsRowDeleted(Me, New dtSchoolDetailsRowChangeEvent(CType(e.Row,dtSchoolDetailsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent dtSchoolDetailsRowDeleting(Me, New dtSchoolDetailsRowChangeEvent(CType(e.Row,dtSchoolDetailsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovedtSchoolDetailsRow(ByVal row As dtSchoolDetailsRow)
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
            attribute2.FixedValue = "dtSchoolDetailsDataTable"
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
        
        Private Sub dtSchoolDetailsDataTable_dtSchoolDetailsRowChanging(ByVal sender As Object, ByVal e As dtSchoolDetailsRowChangeEvent) Handles Me.dtSchoolDetailsRowChanging
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtSchoolListDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtSchoolListRow)
        
        Private columnEmisCode As Global.System.Data.DataColumn
        
        Private columnSchoolName As Global.System.Data.DataColumn
        
        Private columnRegion As Global.System.Data.DataColumn
        
        Private columnDistrict As Global.System.Data.DataColumn
        
        Private columnCircuit As Global.System.Data.DataColumn
        
        Private columnLearnerNo As Global.System.Data.DataColumn
        
        Private columnLearnerPromo As Global.System.Data.DataColumn
        
        Private columnLearnerClass As Global.System.Data.DataColumn
        
        Private columnLuritsApproved As Global.System.Data.DataColumn
        
        Private columnAsignSubjects As Global.System.Data.DataColumn
        
        Private columnResult As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dtSchoolList"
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
        Public ReadOnly Property EmisCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmisCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SchoolNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchoolName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RegionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DistrictColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDistrict
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CircuitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCircuit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LearnerNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLearnerNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LearnerPromoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLearnerPromo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LearnerClassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLearnerClass
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LuritsApprovedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLuritsApproved
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AsignSubjectsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAsignSubjects
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ResultColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResult
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtSchoolListRow
            Get
                Return CType(Me.Rows(index),dtSchoolListRow)
            End Get
        End Property
        
        Public Event dtSchoolListRowChanging As dtSchoolListRowChangeEventHandler
        
        Public Event dtSchoolListRowChanged As dtSchoolListRowChangeEventHandler
        
        Public Event dtSchoolListRowDeleting As dtSchoolListRowChangeEventHandler
        
        Public Event dtSchoolListRowDeleted As dtSchoolListRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AdddtSchoolListRow(ByVal row As dtSchoolListRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AdddtSchoolListRow(ByVal EmisCode As String, ByVal SchoolName As String, ByVal _Region As String, ByVal District As String, ByVal Circuit As String, ByVal LearnerNo As String, ByVal LearnerPromo As String, ByVal LearnerClass As String, ByVal LuritsApproved As String, ByVal AsignSubjects As String, ByVal Result As String) As dtSchoolListRow
            Dim rowdtSchoolListRow As dtSchoolListRow = CType(Me.NewRow,dtSchoolListRow)
            Dim columnValuesArray() As Object = New Object() {EmisCode, SchoolName, _Region, District, Circuit, LearnerNo, LearnerPromo, LearnerClass, LuritsApproved, AsignSubjects, Result}
            rowdtSchoolListRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtSchoolListRow)
            Return rowdtSchoolListRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtSchoolListDataTable = CType(MyBase.Clone,dtSchoolListDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtSchoolListDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnEmisCode = MyBase.Columns("EmisCode")
            Me.columnSchoolName = MyBase.Columns("SchoolName")
            Me.columnRegion = MyBase.Columns("Region")
            Me.columnDistrict = MyBase.Columns("District")
            Me.columnCircuit = MyBase.Columns("Circuit")
            Me.columnLearnerNo = MyBase.Columns("LearnerNo")
            Me.columnLearnerPromo = MyBase.Columns("LearnerPromo")
            Me.columnLearnerClass = MyBase.Columns("LearnerClass")
            Me.columnLuritsApproved = MyBase.Columns("LuritsApproved")
            Me.columnAsignSubjects = MyBase.Columns("AsignSubjects")
            Me.columnResult = MyBase.Columns("Result")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnEmisCode = New Global.System.Data.DataColumn("EmisCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmisCode)
            Me.columnSchoolName = New Global.System.Data.DataColumn("SchoolName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchoolName)
            Me.columnRegion = New Global.System.Data.DataColumn("Region", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnRegion.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "RegionColumn")
            Me.columnRegion.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnRegion")
            Me.columnRegion.ExtendedProperties.Add("Generator_UserColumnName", "Region")
            MyBase.Columns.Add(Me.columnRegion)
            Me.columnDistrict = New Global.System.Data.DataColumn("District", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDistrict)
            Me.columnCircuit = New Global.System.Data.DataColumn("Circuit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCircuit)
            Me.columnLearnerNo = New Global.System.Data.DataColumn("LearnerNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLearnerNo)
            Me.columnLearnerPromo = New Global.System.Data.DataColumn("LearnerPromo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLearnerPromo)
            Me.columnLearnerClass = New Global.System.Data.DataColumn("LearnerClass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLearnerClass)
            Me.columnLuritsApproved = New Global.System.Data.DataColumn("LuritsApproved", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLuritsApproved)
            Me.columnAsignSubjects = New Global.System.Data.DataColumn("AsignSubjects", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAsignSubjects)
            Me.columnResult = New Global.System.Data.DataColumn("Result", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResult)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewdtSchoolListRow() As dtSchoolListRow
            Return CType(Me.NewRow,dtSchoolListRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtSchoolListRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtSchoolListRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent dtSchoolListRowChanged(Me, New dtSchoolListRowChangeEvent(CType(e.Row,dtSchoolListRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent dtSchoolListRowChanging(Me, New dtSchoolListRowChangeEvent(CType(e.Row,dtSchoolListRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent dtSchoolListRowDeleted(Me, New dtSchoolListRowChangeEvent(CType(e.Row,dtSchoolListRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent dtSchoolListRowDeleting(Me, New dtSchoolListRowChangeEvent(CType(e.Row,dtSchoolListRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovedtSchoolListRow(ByVal row As dtSchoolListRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
