Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DataSet1"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Private tabledsErrors As dsErrorsDataTable
    
    Private tabledtLOLT As dtLOLTDataTable
    
    Private tabledtSubjectName As dtSubjectNameDataTable
    
    Private tabledtTextBooks As dtTextBooksDataTable
    
    Private tabledtSubjbectMaterialLink As dtSubjbectMaterialLinkDataTable
    
    Private tabledtTest As dtTestDataTable
    
    Private tabledtPrintOrder As dtPrintOrderDataTable
    
    Private tabledtPrintloans As dtPrintloansDataTable
    
    Private tablePrintLeave As PrintLeaveDataTable
    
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
            If (Not (ds.Tables("dsErrors")) Is Nothing) Then
                MyBase.Tables.Add(New dsErrorsDataTable(ds.Tables("dsErrors")))
            End If
            If (Not (ds.Tables("dtLOLT")) Is Nothing) Then
                MyBase.Tables.Add(New dtLOLTDataTable(ds.Tables("dtLOLT")))
            End If
            If (Not (ds.Tables("dtSubjectName")) Is Nothing) Then
                MyBase.Tables.Add(New dtSubjectNameDataTable(ds.Tables("dtSubjectName")))
            End If
            If (Not (ds.Tables("dtTextBooks")) Is Nothing) Then
                MyBase.Tables.Add(New dtTextBooksDataTable(ds.Tables("dtTextBooks")))
            End If
            If (Not (ds.Tables("dtSubjbectMaterialLink")) Is Nothing) Then
                MyBase.Tables.Add(New dtSubjbectMaterialLinkDataTable(ds.Tables("dtSubjbectMaterialLink")))
            End If
            If (Not (ds.Tables("dtTest")) Is Nothing) Then
                MyBase.Tables.Add(New dtTestDataTable(ds.Tables("dtTest")))
            End If
            If (Not (ds.Tables("dtPrintOrder")) Is Nothing) Then
                MyBase.Tables.Add(New dtPrintOrderDataTable(ds.Tables("dtPrintOrder")))
            End If
            If (Not (ds.Tables("dtPrintloans")) Is Nothing) Then
                MyBase.Tables.Add(New dtPrintloansDataTable(ds.Tables("dtPrintloans")))
            End If
            If (Not (ds.Tables("PrintLeave")) Is Nothing) Then
                MyBase.Tables.Add(New PrintLeaveDataTable(ds.Tables("PrintLeave")))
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
    Public ReadOnly Property dsErrors() As dsErrorsDataTable
        Get
            Return Me.tabledsErrors
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtLOLT() As dtLOLTDataTable
        Get
            Return Me.tabledtLOLT
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtSubjectName() As dtSubjectNameDataTable
        Get
            Return Me.tabledtSubjectName
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtTextBooks() As dtTextBooksDataTable
        Get
            Return Me.tabledtTextBooks
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtSubjbectMaterialLink() As dtSubjbectMaterialLinkDataTable
        Get
            Return Me.tabledtSubjbectMaterialLink
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtTest() As dtTestDataTable
        Get
            Return Me.tabledtTest
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtPrintOrder() As dtPrintOrderDataTable
        Get
            Return Me.tabledtPrintOrder
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtPrintloans() As dtPrintloansDataTable
        Get
            Return Me.tabledtPrintloans
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PrintLeave() As PrintLeaveDataTable
        Get
            Return Me.tablePrintLeave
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
        Dim cln As DataSet1 = CType(MyBase.Clone,DataSet1)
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
            If (Not (ds.Tables("dsErrors")) Is Nothing) Then
                MyBase.Tables.Add(New dsErrorsDataTable(ds.Tables("dsErrors")))
            End If
            If (Not (ds.Tables("dtLOLT")) Is Nothing) Then
                MyBase.Tables.Add(New dtLOLTDataTable(ds.Tables("dtLOLT")))
            End If
            If (Not (ds.Tables("dtSubjectName")) Is Nothing) Then
                MyBase.Tables.Add(New dtSubjectNameDataTable(ds.Tables("dtSubjectName")))
            End If
            If (Not (ds.Tables("dtTextBooks")) Is Nothing) Then
                MyBase.Tables.Add(New dtTextBooksDataTable(ds.Tables("dtTextBooks")))
            End If
            If (Not (ds.Tables("dtSubjbectMaterialLink")) Is Nothing) Then
                MyBase.Tables.Add(New dtSubjbectMaterialLinkDataTable(ds.Tables("dtSubjbectMaterialLink")))
            End If
            If (Not (ds.Tables("dtTest")) Is Nothing) Then
                MyBase.Tables.Add(New dtTestDataTable(ds.Tables("dtTest")))
            End If
            If (Not (ds.Tables("dtPrintOrder")) Is Nothing) Then
                MyBase.Tables.Add(New dtPrintOrderDataTable(ds.Tables("dtPrintOrder")))
            End If
            If (Not (ds.Tables("dtPrintloans")) Is Nothing) Then
                MyBase.Tables.Add(New dtPrintloansDataTable(ds.Tables("dtPrintloans")))
            End If
            If (Not (ds.Tables("PrintLeave")) Is Nothing) Then
                MyBase.Tables.Add(New PrintLeaveDataTable(ds.Tables("PrintLeave")))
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
        Me.tabledsErrors = CType(MyBase.Tables("dsErrors"),dsErrorsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledsErrors) Is Nothing) Then
                Me.tabledsErrors.InitVars
            End If
        End If
        Me.tabledtLOLT = CType(MyBase.Tables("dtLOLT"),dtLOLTDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtLOLT) Is Nothing) Then
                Me.tabledtLOLT.InitVars
            End If
        End If
        Me.tabledtSubjectName = CType(MyBase.Tables("dtSubjectName"),dtSubjectNameDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtSubjectName) Is Nothing) Then
                Me.tabledtSubjectName.InitVars
            End If
        End If
        Me.tabledtTextBooks = CType(MyBase.Tables("dtTextBooks"),dtTextBooksDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtTextBooks) Is Nothing) Then
                Me.tabledtTextBooks.InitVars
            End If
        End If
        Me.tabledtSubjbectMaterialLink = CType(MyBase.Tables("dtSubjbectMaterialLink"),dtSubjbectMaterialLinkDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtSubjbectMaterialLink) Is Nothing) Then
                Me.tabledtSubjbectMaterialLink.InitVars
            End If
        End If
        Me.tabledtTest = CType(MyBase.Tables("dtTest"),dtTestDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtTest) Is Nothing) Then
                Me.tabledtTest.InitVars
            End If
        End If
        Me.tabledtPrintOrder = CType(MyBase.Tables("dtPrintOrder"),dtPrintOrderDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtPrintOrder) Is Nothing) Then
                Me.tabledtPrintOrder.InitVars
            End If
        End If
        Me.tabledtPrintloans = CType(MyBase.Tables("dtPrintloans"),dtPrintloansDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtPrintloans) Is Nothing) Then
                Me.tabledtPrintloans.InitVars
            End If
        End If
        Me.tablePrintLeave = CType(MyBase.Tables("PrintLeave"),PrintLeaveDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePrintLeave) Is Nothing) Then
                Me.tablePrintLeave.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DataSet1"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DataSet1.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabledsErrors = New dsErrorsDataTable()
        MyBase.Tables.Add(Me.tabledsErrors)
        Me.tabledtLOLT = New dtLOLTDataTable()
        MyBase.Tables.Add(Me.tabledtLOLT)
        Me.tabledtSubjectName = New dtSubjectNameDataTable()
        MyBase.Tables.Add(Me.tabledtSubjectName)
        Me.tabledtTextBooks = New dtTextBooksDataTable()
        MyBase.Tables.Add(Me.tabledtTextBooks)
        Me.tabledtSubjbectMaterialLink = New dtSubjbectMaterialLinkDataTable()
        MyBase.Tables.Add(Me.tabledtSubjbectMaterialLink)
        Me.tabledtTest = New dtTestDataTable()
        MyBase.Tables.Add(Me.tabledtTest)
        Me.tabledtPrintOrder = New dtPrintOrderDataTable()
        MyBase.Tables.Add(Me.tabledtPrintOrder)
        Me.tabledtPrintloans = New dtPrintloansDataTable()
        MyBase.Tables.Add(Me.tabledtPrintloans)
        Me.tablePrintLeave = New PrintLeaveDataTable()
        MyBase.Tables.Add(Me.tablePrintLeave)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedsErrors() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtLOLT() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtSubjectName() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtTextBooks() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtSubjbectMaterialLink() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtTest() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtPrintOrder() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtPrintloans() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePrintLeave() As Boolean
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
        Dim ds As DataSet1 = New DataSet1()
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
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class dsErrorsDataTable
        Inherits Global.System.Data.TypedTableBase(Of dsErrorsRow)
        
        Private columnE_Desc As Global.System.Data.DataColumn
        
        Private columnLocation As Global.System.Data.DataColumn
        
        Private columnGroup As Global.System.Data.DataColumn
        
        Private columnCompare1 As Global.System.Data.DataColumn
        
        Private columnCompare2 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dsErrors"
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
        Public ReadOnly Property E_DescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnE_Desc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LocationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GroupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGroup
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Compare1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompare1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Compare2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompare2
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dsErrorsRow
            Get
                Return CType(Me.Rows(index),dsErrorsRow)
            End Get
        End Property
        
        Public Event dsErrorsRowChanging As dsErrorsRowChangeEventHandler
        
        Public Event dsErrorsRowChanged As dsErrorsRowChangeEventHandler
        
        Public Event dsErrorsRowDeleting As dsErrorsRowChangeEventHandler
        
        Public Event dsErrorsRowDeleted As dsErrorsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AdddsErrorsRow(ByVal row As dsErrorsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AdddsErrorsRow(ByVal E_Desc As String, ByVal Location As String, ByVal Group As String, ByVal Compare1 As String, ByVal Compare2 As String) As dsErrorsRow
            Dim rowdsErrorsRow As dsErrorsRow = CType(Me.NewRow,dsErrorsRow)
            Dim columnValuesArray() As Object = New Object() {E_Desc, Location, Group, Compare1, Compare2}
            rowdsErrorsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdsErrorsRow)
            Return rowdsErrorsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dsErrorsDataTable = CType(MyBase.Clone,dsErrorsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dsErrorsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnE_Desc = MyBase.Columns("E_Desc")
            Me.columnLocation = MyBase.Columns("Location")
            Me.columnGroup = MyBase.Columns("Group")
            Me.columnCompare1 = MyBase.Columns("Compare1")
            Me.columnCompare2 = MyBase.Columns("Compare2")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnE_Desc = New Global.System.Data.DataColumn("E_Desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE_Desc)
            Me.columnLocation = New Global.System.Data.DataColumn("Location", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocation)
            Me.columnGroup = New Global.System.Data.DataColumn("Group", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGroup)
            Me.columnCompare1 = New Global.System.Data.DataColumn("Compare1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompare1)
            Me.columnCompare2 = New Global.System.Data.DataColumn("Compare2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompare2)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewdsErrorsRow() As dsErrorsRow
            Return CType(Me.NewRow,dsErrorsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dsErrorsRow(builder)
        End Function
        
    End Class
    
End Class
