Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("MYDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class MYDataSet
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
    
    Private tabledsLeaveTendancy As dsLeaveTendancyDataTable
    
    Private tabledtLeaveManifest As dtLeaveManifestDataTable
    
    Private tabledsLeaveCredits As dsLeaveCreditsDataTable
    
    Private tabledtTermination As dtTerminationDataTable
    
    Private tabledtSchoolOrder As dtSchoolOrderDataTable
    
    Private tabledtSchoolStationeryOrder As dtSchoolStationeryOrderDataTable
    
    Private tabledtSchoolSupplementaryOrder As dtSchoolSupplementaryOrderDataTable
    
    Private tabledtSchoolDetails As dtSchoolDetailsDataTable
    
    Private tabledtSchoolList As dtSchoolListDataTable
    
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
            If (Not (ds.Tables("dsLeaveTendancy")) Is Nothing) Then
                MyBase.Tables.Add(New dsLeaveTendancyDataTable(ds.Tables("dsLeaveTendancy")))
            End If
            If (Not (ds.Tables("dtLeaveManifest")) Is Nothing) Then
                MyBase.Tables.Add(New dtLeaveManifestDataTable(ds.Tables("dtLeaveManifest")))
            End If
            If (Not (ds.Tables("dsLeaveCredits")) Is Nothing) Then
                MyBase.Tables.Add(New dsLeaveCreditsDataTable(ds.Tables("dsLeaveCredits")))
            End If
            If (Not (ds.Tables("dtTermination")) Is Nothing) Then
                MyBase.Tables.Add(New dtTerminationDataTable(ds.Tables("dtTermination")))
            End If
            If (Not (ds.Tables("dtSchoolOrder")) Is Nothing) Then
                MyBase.Tables.Add(New dtSchoolOrderDataTable(ds.Tables("dtSchoolOrder")))
            End If
            If (Not (ds.Tables("dtSchoolStationeryOrder")) Is Nothing) Then
                MyBase.Tables.Add(New dtSchoolStationeryOrderDataTable(ds.Tables("dtSchoolStationeryOrder")))
            End If
            If (Not (ds.Tables("dtSchoolSupplementaryOrder")) Is Nothing) Then
                MyBase.Tables.Add(New dtSchoolSupplementaryOrderDataTable(ds.Tables("dtSchoolSupplementaryOrder")))
            End If
            If (Not (ds.Tables("dtSchoolDetails")) Is Nothing) Then
                MyBase.Tables.Add(New dtSchoolDetailsDataTable(ds.Tables("dtSchoolDetails")))
            End If
            If (Not (ds.Tables("dtSchoolList")) Is Nothing) Then
                MyBase.Tables.Add(New dtSchoolListDataTable(ds.Tables("dtSchoolList")))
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
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dsLeaveTendancy() As dsLeaveTendancyDataTable
        Get
            Return Me.tabledsLeaveTendancy
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtLeaveManifest() As dtLeaveManifestDataTable
        Get
            Return Me.tabledtLeaveManifest
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dsLeaveCredits() As dsLeaveCreditsDataTable
        Get
            Return Me.tabledsLeaveCredits
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtTermination() As dtTerminationDataTable
        Get
            Return Me.tabledtTermination
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtSchoolOrder() As dtSchoolOrderDataTable
        Get
            Return Me.tabledtSchoolOrder
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtSchoolStationeryOrder() As dtSchoolStationeryOrderDataTable
        Get
            Return Me.tabledtSchoolStationeryOrder
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtSchoolSupplementaryOrder() As dtSchoolSupplementaryOrderDataTable
        Get
            Return Me.tabledtSchoolSupplementaryOrder
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtSchoolDetails() As dtSchoolDetailsDataTable
        Get
            Return Me.tabledtSchoolDetails
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtSchoolList() As dtSchoolListDataTable
        Get
            Return Me.tabledtSchoolList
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
        Dim cln As MYDataSet = CType(MyBase.Clone,MYDataSet)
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
            If (Not (ds.Tables("dsLeaveTendancy")) Is Nothing) Then
                MyBase.Tables.Add(New dsLeaveTendancyDataTable(ds.Tables("dsLeaveTendancy")))
            End If
            If (Not (ds.Tables("dtLeaveManifest")) Is Nothing) Then
                MyBase.Tables.Add(New dtLeaveManifestDataTable(ds.Tables("dtLeaveManifest")))
            End If
            If (Not (ds.Tables("dsLeaveCredits")) Is Nothing) Then
                MyBase.Tables.Add(New dsLeaveCreditsDataTable(ds.Tables("dsLeaveCredits")))
            End If
            If (Not (ds.Tables("dtTermination")) Is Nothing) Then
                MyBase.Tables.Add(New dtTerminationDataTable(ds.Tables("dtTermination")))
            End If
            If (Not (ds.Tables("dtSchoolOrder")) Is Nothing) Then
                MyBase.Tables.Add(New dtSchoolOrderDataTable(ds.Tables("dtSchoolOrder")))
            End If
            If (Not (ds.Tables("dtSchoolStationeryOrder")) Is Nothing) Then
                MyBase.Tables.Add(New dtSchoolStationeryOrderDataTable(ds.Tables("dtSchoolStationeryOrder")))
            End If
            If (Not (ds.Tables("dtSchoolSupplementaryOrder")) Is Nothing) Then
                MyBase.Tables.Add(New dtSchoolSupplementaryOrderDataTable(ds.Tables("dtSchoolSupplementaryOrder")))
            End If
            If (Not (ds.Tables("dtSchoolDetails")) Is Nothing) Then
                MyBase.Tables.Add(New dtSchoolDetailsDataTable(ds.Tables("dtSchoolDetails")))
            End If
            If (Not (ds.Tables("dtSchoolList")) Is Nothing) Then
                MyBase.Tables.Add(New dtSchoolListDataTable(ds.Tables("dtSchoolList")))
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
        Me.tabledsLeaveTendancy = CType(MyBase.Tables("dsLeaveTendancy"),dsLeaveTendancyDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledsLeaveTendancy) Is Nothing) Then
                Me.tabledsLeaveTendancy.InitVars
            End If
        End If
        Me.tabledtLeaveManifest = CType(MyBase.Tables("dtLeaveManifest"),dtLeaveManifestDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtLeaveManifest) Is Nothing) Then
                Me.tabledtLeaveManifest.InitVars
            End If
        End If
        Me.tabledsLeaveCredits = CType(MyBase.Tables("dsLeaveCredits"),dsLeaveCreditsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledsLeaveCredits) Is Nothing) Then
                Me.tabledsLeaveCredits.InitVars
            End If
        End If
        Me.tabledtTermination = CType(MyBase.Tables("dtTermination"),dtTerminationDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtTermination) Is Nothing) Then
                Me.tabledtTermination.InitVars
            End If
        End If
        Me.tabledtSchoolOrder = CType(MyBase.Tables("dtSchoolOrder"),dtSchoolOrderDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtSchoolOrder) Is Nothing) Then
                Me.tabledtSchoolOrder.InitVars
            End If
        End If
        Me.tabledtSchoolStationeryOrder = CType(MyBase.Tables("dtSchoolStationeryOrder"),dtSchoolStationeryOrderDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtSchoolStationeryOrder) Is Nothing) Then
                Me.tabledtSchoolStationeryOrder.InitVars
            End If
        End If
        Me.tabledtSchoolSupplementaryOrder = CType(MyBase.Tables("dtSchoolSupplementaryOrder"),dtSchoolSupplementaryOrderDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtSchoolSupplementaryOrder) Is Nothing) Then
                Me.tabledtSchoolSupplementaryOrder.InitVars
            End If
        End If
        Me.tabledtSchoolDetails = CType(MyBase.Tables("dtSchoolDetails"),dtSchoolDetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtSchoolDetails) Is Nothing) Then
                Me.tabledtSchoolDetails.InitVars
            End If
        End If
        Me.tabledtSchoolList = CType(MyBase.Tables("dtSchoolList"),dtSchoolListDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtSchoolList) Is Nothing) Then
                Me.tabledtSchoolList.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "MYDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/MYDataSet.xsd"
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
        Me.tabledsLeaveTendancy = New dsLeaveTendancyDataTable()
        MyBase.Tables.Add(Me.tabledsLeaveTendancy)
        Me.tabledtLeaveManifest = New dtLeaveManifestDataTable()
        MyBase.Tables.Add(Me.tabledtLeaveManifest)
        Me.tabledsLeaveCredits = New dsLeaveCreditsDataTable()
        MyBase.Tables.Add(Me.tabledsLeaveCredits)
        Me.tabledtTermination = New dtTerminationDataTable()
        MyBase.Tables.Add(Me.tabledtTermination)
        Me.tabledtSchoolOrder = New dtSchoolOrderDataTable()
        MyBase.Tables.Add(Me.tabledtSchoolOrder)
        Me.tabledtSchoolStationeryOrder = New dtSchoolStationeryOrderDataTable()
        MyBase.Tables.Add(Me.tabledtSchoolStationeryOrder)
        Me.tabledtSchoolSupplementaryOrder = New dtSchoolSupplementaryOrderDataTable()
        MyBase.Tables.Add(Me.tabledtSchoolSupplementaryOrder)
        Me.tabledtSchoolDetails = New dtSchoolDetailsDataTable()
        MyBase.Tables.Add(Me.tabledtSchoolDetails)
        Me.tabledtSchoolList = New dtSchoolListDataTable()
        MyBase.Tables.Add(Me.tabledtSchoolList)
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
    
End Class
