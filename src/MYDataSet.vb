' Defines typed tables inside the MYDataSet DataSet: dtLOLT's schema provider, dtSubjectName with
' two string columns and dtTextBooks with four. Each typed table builds its columns in InitClass
' during the public constructor. InitVars re-reads those columns by name after cloning or
' deserialization. NewRowFromBuilder makes NewRow hand out typed rows, and the base row events are
' re-raised as typed events. GetTypedTableSchema describes each table as a wildcard complex type.
' It adds the DataSet schema to the caller's schema set unless a byte comparison finds it already
' there, so the column fields are valid only after InitClass or InitVars has run.
Option Strict Off
Option Explicit On

Partial Public Class MYDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtLOLTDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtLOLTRow)
        
        ''' <summary>
        ''' Builds the XML schema type for dtLOLT. The content is a sequence of two lax wildcards:
        ''' any number of XML Schema elements, then one required diffgram element. Two fixed
        ''' attributes tie the type to this DataSet's namespace and to the table type name. The
        ''' DataSet schema is serialized and compared byte by byte with every schema already in xs
        ''' under the same target namespace. The type is returned early when the comparison reaches
        ''' the end of the stream, and dsSchema is added to xs only otherwise.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway DataSet instance, used only to read its Namespace and its serializable
            ' schema.
            Dim ds As MYDataSet = New MYDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded maxOccurs.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MaxOccurs keeps its default, so exactly one diffgram element is expected.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixing the attribute to the DataSet namespace lets a reader match the type against
            ' that namespace.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "dtLOLTDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The comparison is needed only when xs already holds schemas for the DataSet's target
            ' namespace; otherwise control falls straight to the Add below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' s1 is written once and reused for every candidate; only its Position is
                    ' reset per comparison.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 discards the previous candidate's bytes, so its length
                        ' reflects only the schema written next.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' A length mismatch rejects a candidate without reading bytes; for
                        ' example, 1200 bytes against 1180 skips straight to the next schema.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Each test reads one byte from both streams and advances both
                            ' positions, and the loop stops at the end of s1 or at the first
                            ' unequal pair. Because the lengths are equal, s2 never runs out
                            ' first.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 ends the search and returns the type without
                            ' adding dsSchema to xs.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on the early return, on normal exit
                    ' and if a Write throws.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs has no schema for the namespace or no candidate compared equal, so
            ' the set ends up holding the DataSet schema next to the returned type.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class dtSubjectNameDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtSubjectNameRow)
        
        ''' <summary>
        ''' Holds the column named "Ref No", with a space. InitClass or InitVars assigns it, and
        ''' Ref_NoColumn returns it.
        ''' </summary>
        Private columnRef_No As Global.System.Data.DataColumn
        
        Private columnSubjectName As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' TableName is set before InitClass, and BeginInit/EndInit bracket the column setup so
        ''' initialization finishes as one step.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dtSubjectName"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table but adds no columns, so the column
        ''' fields stay Nothing. CaseSensitive, Locale and Namespace are copied only when they
        ''' differ from the source's DataSet, leaving inherited values otherwise. Locales are
        ''' compared by culture name, and table must belong to a DataSet because table.DataSet is
        ''' dereferenced.
        ''' </summary>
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
        
        ''' <summary>
        ''' The base constructor restores the columns from the serialized data, and InitVars then
        ''' binds the column fields to them by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ref_NoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRef_No
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SubjectNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubjectName
            End Get
        End Property
        
        ''' <summary>
        ''' Same value as Rows.Count. Browsable(false) keeps it out of designer property lists.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Casts the base row to the typed row; the cast holds because NewRowFromBuilder creates
        ''' every row as dtSubjectNameRow. An out-of-range index fails in the Rows indexer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtSubjectNameRow
            Get
                Return CType(Me.Rows(index),dtSubjectNameRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events are raised by the OnRow overrides below, each after the base
        ''' notification.
        ''' </summary>
        Public Event dtSubjectNameRowChanging As dtSubjectNameRowChangeEventHandler
        
        Public Event dtSubjectNameRowChanged As dtSubjectNameRowChangeEventHandler
        
        Public Event dtSubjectNameRowDeleting As dtSubjectNameRowChangeEventHandler
        
        Public Event dtSubjectNameRowDeleted As dtSubjectNameRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AdddtSubjectNameRow(ByVal row As dtSubjectNameRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Values are placed by position, so the array order must match the column order from
        ''' InitClass: Ref_No goes into "Ref No" and SubjectName into "SubjectName". For example,
        ''' ("R1", "Maths") yields a row whose "Ref No" is "R1". ItemArray is set before Rows.Add,
        ''' so the row joins the table already filled.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AdddtSubjectNameRow(ByVal Ref_No As String, ByVal SubjectName As String) As dtSubjectNameRow
            Dim rowdtSubjectNameRow As dtSubjectNameRow = CType(Me.NewRow,dtSubjectNameRow)
            Dim columnValuesArray() As Object = New Object() {Ref_No, SubjectName}
            rowdtSubjectNameRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtSubjectNameRow)
            Return rowdtSubjectNameRow
        End Function
        
        ''' <summary>
        ''' MyBase.Clone produces the copy through CreateInstance, and InitVars then points the
        ''' copy's column fields at the copy's own columns by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtSubjectNameDataTable = CType(MyBase.Clone,dtSubjectNameDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base class calls this when it needs a new empty table of the same type, for example
        ''' while cloning.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtSubjectNameDataTable()
        End Function
        
        ''' <summary>
        ''' Looks columns up by name; a name missing from Columns leaves its field Nothing rather
        ''' than throwing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnRef_No = MyBase.Columns("Ref No")
            Me.columnSubjectName = MyBase.Columns("SubjectName")
        End Sub
        
        ''' <summary>
        ''' Fixes the column names, types and order (String, then String) that the value-array
        ''' overload of AdddtSubjectNameRow depends on. MappingType.Element writes each value as a
        ''' child element in XML.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnRef_No = New Global.System.Data.DataColumn("Ref No", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRef_No)
            Me.columnSubjectName = New Global.System.Data.DataColumn("SubjectName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubjectName)
        End Sub
        
        ''' <summary>
        ''' The row is detached until passed to AdddtSubjectNameRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewdtSubjectNameRow() As dtSubjectNameRow
            Return CType(Me.NewRow,dtSubjectNameRow)
        End Function
        
        ''' <summary>
        ''' Makes NewRow, and every row the base class creates, a dtSubjectNameRow, which the casts
        ''' elsewhere in this class depend on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtSubjectNameRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtSubjectNameRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first; the typed event is raised only when a handler is attached,
        ''' with e.Row cast to the typed row and the same action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.dtSubjectNameRowChangedEvent) Is Nothing) Then
                RaiseEvent dtSubjectNameRowChanged(Me, New dtSubjectNameRowChangeEvent(CType(e.Row,dtSubjectNameRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before a change is committed, mirroring the base RowChanging notification as a
        ''' typed event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.dtSubjectNameRowChangingEvent) Is Nothing) Then
                RaiseEvent dtSubjectNameRowChanging(Me, New dtSubjectNameRowChangeEvent(CType(e.Row,dtSubjectNameRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards the base deletion notification after it completes, with the same handler check
        ''' as the other overrides.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.dtSubjectNameRowDeletedEvent) Is Nothing) Then
                RaiseEvent dtSubjectNameRowDeleted(Me, New dtSubjectNameRowChangeEvent(CType(e.Row,dtSubjectNameRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.dtSubjectNameRowDeletingEvent) Is Nothing) Then
                RaiseEvent dtSubjectNameRowDeleting(Me, New dtSubjectNameRowChangeEvent(CType(e.Row,dtSubjectNameRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection altogether rather than marking it
        ''' Deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovedtSubjectNameRow(ByVal row As dtSubjectNameRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Same algorithm as dtLOLT's schema provider; only the fixed tableTypeName value differs.
        ''' </summary>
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
            attribute2.FixedValue = "dtSubjectNameDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Skips the byte comparison when no schema in xs shares the DataSet's target
            ' namespace.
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
                            
                            ' Stops at the first differing byte or at the end of s1; both streams
                            ' advance together.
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
            ' Adds the DataSet schema when no existing schema compared equal.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class dtTextBooksDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtTextBooksRow)
        
        ''' <summary>
        ''' "Ref No" column field; the four fields are valid only after InitClass or InitVars.
        ''' </summary>
        Private columnRef_No As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnISBN As Global.System.Data.DataColumn
        
        Private columnAuthor As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' The table name is assigned before the columns are built in InitClass.
            Me.TableName = "dtTextBooks"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies settings from another table without creating columns; the source table must
        ''' belong to a DataSet.
        ''' </summary>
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
        Public ReadOnly Property Ref_NoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRef_No
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ISBNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnISBN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AuthorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAuthor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' The cast relies on NewRowFromBuilder creating every row as dtTextBooksRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtTextBooksRow
            Get
                Return CType(Me.Rows(index),dtTextBooksRow)
            End Get
        End Property
        
        Public Event dtTextBooksRowChanging As dtTextBooksRowChangeEventHandler
        
        Public Event dtTextBooksRowChanged As dtTextBooksRowChangeEventHandler
        
        Public Event dtTextBooksRowDeleting As dtTextBooksRowChangeEventHandler
        
        Public Event dtTextBooksRowDeleted As dtTextBooksRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AdddtTextBooksRow(ByVal row As dtTextBooksRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Array order must match InitClass: Ref_No, Description, ISBN, Author. For example, ("T7",
        ''' "Algebra I", "123", "Lee") puts "123" in the "ISBN" column. The row is filled before
        ''' Rows.Add attaches it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AdddtTextBooksRow(ByVal Ref_No As String, ByVal Description As String, ByVal ISBN As String, ByVal Author As String) As dtTextBooksRow
            Dim rowdtTextBooksRow As dtTextBooksRow = CType(Me.NewRow,dtTextBooksRow)
            Dim columnValuesArray() As Object = New Object() {Ref_No, Description, ISBN, Author}
            rowdtTextBooksRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtTextBooksRow)
            Return rowdtTextBooksRow
        End Function
        
        ''' <summary>
        ''' After the base copy, InitVars binds the four fields to the clone's columns by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtTextBooksDataTable = CType(MyBase.Clone,dtTextBooksDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtTextBooksDataTable()
        End Function
        
        ''' <summary>
        ''' Looks up each of the four columns by name; a missing name leaves its field Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnRef_No = MyBase.Columns("Ref No")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnISBN = MyBase.Columns("ISBN")
            Me.columnAuthor = MyBase.Columns("Author")
        End Sub
        
        ''' <summary>
        ''' Creates four String columns in this order. AdddtTextBooksRow's value array and ItemArray
        ''' positions follow that order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnRef_No = New Global.System.Data.DataColumn("Ref No", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRef_No)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnISBN = New Global.System.Data.DataColumn("ISBN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISBN)
            Me.columnAuthor = New Global.System.Data.DataColumn("Author", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAuthor)
        End Sub
        
        ''' <summary>
        ''' Returns a detached typed row that must be added before it appears in Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewdtTextBooksRow() As dtTextBooksRow
            Return CType(Me.NewRow,dtTextBooksRow)
        End Function
        
        ''' <summary>
        ''' Makes every base-created row a dtTextBooksRow, so the casts in Item and the event
        ''' overrides succeed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtTextBooksRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtTextBooksRow)
        End Function
        
        ''' <summary>
        ''' The base notification comes first; the typed event fires only if a handler is attached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.dtTextBooksRowChangedEvent) Is Nothing) Then
                RaiseEvent dtTextBooksRowChanged(Me, New dtTextBooksRowChangeEvent(CType(e.Row,dtTextBooksRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.dtTextBooksRowChangingEvent) Is Nothing) Then
                RaiseEvent dtTextBooksRowChanging(Me, New dtTextBooksRowChangeEvent(CType(e.Row,dtTextBooksRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.dtTextBooksRowDeletedEvent) Is Nothing) Then
                RaiseEvent dtTextBooksRowDeleted(Me, New dtTextBooksRowChangeEvent(CType(e.Row,dtTextBooksRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.dtTextBooksRowDeletingEvent) Is Nothing) Then
                RaiseEvent dtTextBooksRowDeleting(Me, New dtTextBooksRowChangeEvent(CType(e.Row,dtTextBooksRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row from the collection outright instead of marking it Deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovedtTextBooksRow(ByVal row As dtTextBooksRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
