Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("CertificateDS")>  _
Partial Public Class CertificateDS
    Inherits Global.System.Data.DataSet
    
    Private tableSchoolDetails As SchoolDetailsDataTable
    
    Private tableEmployees As EmployeesDataTable
    
    Private tableEnorlment As EnorlmentDataTable
    
    Private tableLuritsDetails As LuritsDetailsDataTable
    
    Private tableDistrictDetails As DistrictDetailsDataTable
    
    Private tableDDQD As DDQDDataTable
    
    Private tableRecipientDetails As RecipientDetailsDataTable
    
    Private tablePDQD As PDQDDataTable
    
    Private tableEnrol As EnrolDataTable
    
    Private tableDQCriteria As DQCriteriaDataTable
    
    Private tableLOLT As LOLTDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("SchoolDetails")) Is Nothing) Then
                MyBase.Tables.Add(New SchoolDetailsDataTable(ds.Tables("SchoolDetails")))
            End If
            If (Not (ds.Tables("Employees")) Is Nothing) Then
                MyBase.Tables.Add(New EmployeesDataTable(ds.Tables("Employees")))
            End If
            If (Not (ds.Tables("Enorlment")) Is Nothing) Then
                MyBase.Tables.Add(New EnorlmentDataTable(ds.Tables("Enorlment")))
            End If
            If (Not (ds.Tables("LuritsDetails")) Is Nothing) Then
                MyBase.Tables.Add(New LuritsDetailsDataTable(ds.Tables("LuritsDetails")))
            End If
            If (Not (ds.Tables("DistrictDetails")) Is Nothing) Then
                MyBase.Tables.Add(New DistrictDetailsDataTable(ds.Tables("DistrictDetails")))
            End If
            If (Not (ds.Tables("DDQD")) Is Nothing) Then
                MyBase.Tables.Add(New DDQDDataTable(ds.Tables("DDQD")))
            End If
            If (Not (ds.Tables("RecipientDetails")) Is Nothing) Then
                MyBase.Tables.Add(New RecipientDetailsDataTable(ds.Tables("RecipientDetails")))
            End If
            If (Not (ds.Tables("PDQD")) Is Nothing) Then
                MyBase.Tables.Add(New PDQDDataTable(ds.Tables("PDQD")))
            End If
            If (Not (ds.Tables("Enrol")) Is Nothing) Then
                MyBase.Tables.Add(New EnrolDataTable(ds.Tables("Enrol")))
            End If
            If (Not (ds.Tables("DQCriteria")) Is Nothing) Then
                MyBase.Tables.Add(New DQCriteriaDataTable(ds.Tables("DQCriteria")))
            End If
            If (Not (ds.Tables("LOLT")) Is Nothing) Then
                MyBase.Tables.Add(New LOLTDataTable(ds.Tables("LOLT")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SchoolDetails() As SchoolDetailsDataTable
        Get
            Return Me.tableSchoolDetails
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Employees() As EmployeesDataTable
        Get
            Return Me.tableEmployees
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Enorlment() As EnorlmentDataTable
        Get
            Return Me.tableEnorlment
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LuritsDetails() As LuritsDetailsDataTable
        Get
            Return Me.tableLuritsDetails
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DistrictDetails() As DistrictDetailsDataTable
        Get
            Return Me.tableDistrictDetails
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DDQD() As DDQDDataTable
        Get
            Return Me.tableDDQD
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RecipientDetails() As RecipientDetailsDataTable
        Get
            Return Me.tableRecipientDetails
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PDQD() As PDQDDataTable
        Get
            Return Me.tablePDQD
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Enrol() As EnrolDataTable
        Get
            Return Me.tableEnrol
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DQCriteria() As DQCriteriaDataTable
        Get
            Return Me.tableDQCriteria
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LOLT() As LOLTDataTable
        Get
            Return Me.tableLOLT
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As CertificateDS = CType(MyBase.Clone,CertificateDS)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("SchoolDetails")) Is Nothing) Then
                MyBase.Tables.Add(New SchoolDetailsDataTable(ds.Tables("SchoolDetails")))
            End If
            If (Not (ds.Tables("Employees")) Is Nothing) Then
                MyBase.Tables.Add(New EmployeesDataTable(ds.Tables("Employees")))
            End If
            If (Not (ds.Tables("Enorlment")) Is Nothing) Then
                MyBase.Tables.Add(New EnorlmentDataTable(ds.Tables("Enorlment")))
            End If
            If (Not (ds.Tables("LuritsDetails")) Is Nothing) Then
                MyBase.Tables.Add(New LuritsDetailsDataTable(ds.Tables("LuritsDetails")))
            End If
            If (Not (ds.Tables("DistrictDetails")) Is Nothing) Then
                MyBase.Tables.Add(New DistrictDetailsDataTable(ds.Tables("DistrictDetails")))
            End If
            If (Not (ds.Tables("DDQD")) Is Nothing) Then
                MyBase.Tables.Add(New DDQDDataTable(ds.Tables("DDQD")))
            End If
            If (Not (ds.Tables("RecipientDetails")) Is Nothing) Then
                MyBase.Tables.Add(New RecipientDetailsDataTable(ds.Tables("RecipientDetails")))
            End If
            If (Not (ds.Tables("PDQD")) Is Nothing) Then
                MyBase.Tables.Add(New PDQDDataTable(ds.Tables("PDQD")))
            End If
            If (Not (ds.Tables("Enrol")) Is Nothing) Then
                MyBase.Tables.Add(New EnrolDataTable(ds.Tables("Enrol")))
            End If
            If (Not (ds.Tables("DQCriteria")) Is Nothing) Then
                MyBase.Tables.Add(New DQCriteriaDataTable(ds.Tables("DQCriteria")))
            End If
            If (Not (ds.Tables("LOLT")) Is Nothing) Then
                MyBase.Tables.Add(New LOLTDataTable(ds.Tables("LOLT")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableSchoolDetails = CType(MyBase.Tables("SchoolDetails"),SchoolDetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSchoolDetails) Is Nothing) Then
                Me.tableSchoolDetails.InitVars
            End If
        End If
        Me.tableEmployees = CType(MyBase.Tables("Employees"),EmployeesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEmployees) Is Nothing) Then
                Me.tableEmployees.InitVars
            End If
        End If
        Me.tableEnorlment = CType(MyBase.Tables("Enorlment"),EnorlmentDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEnorlment) Is Nothing) Then
                Me.tableEnorlment.InitVars
            End If
        End If
        Me.tableLuritsDetails = CType(MyBase.Tables("LuritsDetails"),LuritsDetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLuritsDetails) Is Nothing) Then
                Me.tableLuritsDetails.InitVars
            End If
        End If
        Me.tableDistrictDetails = CType(MyBase.Tables("DistrictDetails"),DistrictDetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDistrictDetails) Is Nothing) Then
                Me.tableDistrictDetails.InitVars
            End If
        End If
        Me.tableDDQD = CType(MyBase.Tables("DDQD"),DDQDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDDQD) Is Nothing) Then
                Me.tableDDQD.InitVars
            End If
        End If
        Me.tableRecipientDetails = CType(MyBase.Tables("RecipientDetails"),RecipientDetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRecipientDetails) Is Nothing) Then
                Me.tableRecipientDetails.InitVars
            End If
        End If
        Me.tablePDQD = CType(MyBase.Tables("PDQD"),PDQDDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePDQD) Is Nothing) Then
                Me.tablePDQD.InitVars
            End If
        End If
        Me.tableEnrol = CType(MyBase.Tables("Enrol"),EnrolDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEnrol) Is Nothing) Then
                Me.tableEnrol.InitVars
            End If
        End If
        Me.tableDQCriteria = CType(MyBase.Tables("DQCriteria"),DQCriteriaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDQCriteria) Is Nothing) Then
                Me.tableDQCriteria.InitVars
            End If
        End If
        Me.tableLOLT = CType(MyBase.Tables("LOLT"),LOLTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLOLT) Is Nothing) Then
                Me.tableLOLT.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "CertificateDS"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/CertificateDS.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableSchoolDetails = New SchoolDetailsDataTable()
        MyBase.Tables.Add(Me.tableSchoolDetails)
        Me.tableEmployees = New EmployeesDataTable()
        MyBase.Tables.Add(Me.tableEmployees)
        Me.tableEnorlment = New EnorlmentDataTable()
        MyBase.Tables.Add(Me.tableEnorlment)
        Me.tableLuritsDetails = New LuritsDetailsDataTable()
        MyBase.Tables.Add(Me.tableLuritsDetails)
        Me.tableDistrictDetails = New DistrictDetailsDataTable()
        MyBase.Tables.Add(Me.tableDistrictDetails)
        Me.tableDDQD = New DDQDDataTable()
        MyBase.Tables.Add(Me.tableDDQD)
        Me.tableRecipientDetails = New RecipientDetailsDataTable()
        MyBase.Tables.Add(Me.tableRecipientDetails)
        Me.tablePDQD = New PDQDDataTable()
        MyBase.Tables.Add(Me.tablePDQD)
        Me.tableEnrol = New EnrolDataTable()
        MyBase.Tables.Add(Me.tableEnrol)
        Me.tableDQCriteria = New DQCriteriaDataTable()
        MyBase.Tables.Add(Me.tableDQCriteria)
        Me.tableLOLT = New LOLTDataTable()
        MyBase.Tables.Add(Me.tableLOLT)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSchoolDetails() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeEmployees() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeEnorlment() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeLuritsDetails() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDistrictDetails() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDDQD() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeRecipientDetails() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePDQD() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeEnrol() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDQCriteria() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeLOLT() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As CertificateDS = New CertificateDS()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class SchoolDetailsDataTable
        Inherits Global.System.Data.TypedTableBase(Of SchoolDetailsRow)
        
        Private columnEmisCode As Global.System.Data.DataColumn
        
        Private columnSchoolName As Global.System.Data.DataColumn
        
        Private columnRegion As Global.System.Data.DataColumn
        
        Private columnDistrict As Global.System.Data.DataColumn
        
        Private columnCircuit As Global.System.Data.DataColumn
        
        Private columnLearnerNo As Global.System.Data.DataColumn
        
        Private columnEmail As Global.System.Data.DataColumn
        
        Private columnTelephone3 As Global.System.Data.DataColumn
        
        Private columnBarcode As Global.System.Data.DataColumn
        
        Private columnPatch As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SchoolDetails"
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
        Public ReadOnly Property EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Telephone3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelephone3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BarcodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBarcode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PatchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPatch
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SchoolDetailsRow
            Get
                Return CType(Me.Rows(index),SchoolDetailsRow)
            End Get
        End Property
        
        Public Event SchoolDetailsRowChanging As SchoolDetailsRowChangeEventHandler
        
        Public Event SchoolDetailsRowChanged As SchoolDetailsRowChangeEventHandler
        
    End Class
    
End Class
