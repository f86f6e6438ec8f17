Partial Public Class CertificateDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EnorlmentDataTable
        Inherits Global.System.Data.TypedTableBase(Of EnorlmentRow)
        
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
        Public ReadOnly Property GRRMaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGRRMale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GRRFemaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGRRFemale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GR1MaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGR1Male
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GR1FemaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGR1Female
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GR2MaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGR2Male
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GR2FemaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGR2Female
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GR3MaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGR3Male
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GR3FemaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGR3Female
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GR4MaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGR4Male
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GR4FemaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGR4Female
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GR5MaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGR5Male
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GR5FemaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGR5Female
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GR6MaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGR6Male
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Gr6FemaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGr6Female
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GR7MaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGR7Male
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GR7FemaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGR7Female
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GR8MaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGR8Male
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GR8FemaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGR8Female
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GR9MaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGR9Male
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GR9FemaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGR9Female
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GR10MaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGR10Male
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GR10FemaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGR10Female
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GR11MaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGR11Male
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GR11FemaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGR11Female
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GR12MaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGR12Male
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GR12FemaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGR12Female
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotGRRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotGRR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotGR1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotGR1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotGR2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotGR2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotGR3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotGR3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotGr4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotGr4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotGr5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotGr5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotGr6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotGr6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotGr7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotGr7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotGR8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotGR8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotGR9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotGR9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotGR10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotGR10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotGR11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotGR11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotGR12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotGR12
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As EnorlmentRow
            Get
                Return CType(Me.Rows(index),EnorlmentRow)
            End Get
        End Property
        
        Public Event EnorlmentRowChanging As EnorlmentRowChangeEventHandler
        
        Public Event EnorlmentRowChanged As EnorlmentRowChangeEventHandler
        
        Public Event EnorlmentRowDeleting As EnorlmentRowChangeEventHandler
        
        Public Event EnorlmentRowDeleted As EnorlmentRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddEnorlmentRow(ByVal row As EnorlmentRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddEnorlmentRow( _
                    ByVal GRRMale As String,  _
                    ByVal GRRFemale As String,  _
                    ByVal GR1Male As String,  _
                    ByVal GR1Female As String,  _
                    ByVal GR2Male As String,  _
                    ByVal GR2Female As String,  _
                    ByVal GR3Male As String,  _
                    ByVal GR3Female As String,  _
                    ByVal GR4Male As String,  _
                    ByVal GR4Female As String,  _
                    ByVal GR5Male As String,  _
                    ByVal GR5Female As String,  _
                    ByVal GR6Male As String,  _
                    ByVal Gr6Female As String,  _
                    ByVal GR7Male As String,  _
                    ByVal GR7Female As String,  _
                    ByVal GR8Male As String,  _
                    ByVal GR8Female As String,  _
                    ByVal GR9Male As String,  _
                    ByVal GR9Female As String,  _
                    ByVal GR10Male As String,  _
                    ByVal GR10Female As String,  _
                    ByVal GR11Male As String,  _
                    ByVal GR11Female As String,  _
                    ByVal GR12Male As String,  _
                    ByVal GR12Female As String,  _
                    ByVal TotGRR As String,  _
                    ByVal TotGR1 As String,  _
                    ByVal TotGR2 As String,  _
                    ByVal TotGR3 As String,  _
                    ByVal TotGr4 As String,  _
                    ByVal TotGr5 As String,  _
                    ByVal TotGr6 As String,  _
                    ByVal TotGr7 As String,  _
                    ByVal TotGR8 As String,  _
                    ByVal TotGR9 As String,  _
                    ByVal TotGR10 As String,  _
                    ByVal TotGR11 As String,  _
                    ByVal TotGR12 As String) As EnorlmentRow
            Dim rowEnorlmentRow As EnorlmentRow = CType(Me.NewRow,EnorlmentRow)
            Dim columnValuesArray() As Object = New Object() {GRRMale, GRRFemale, GR1Male, GR1Female, GR2Male, GR2Female, GR3Male, GR3Female, GR4Male, GR4Female, GR5Male, GR5Female, GR6Male, Gr6Female, GR7Male, GR7Female, GR8Male, GR8Female, GR9Male, GR9Female, GR10Male, GR10Female, GR11Male, GR11Female, GR12Male, GR12Female, TotGRR, TotGR1, TotGR2, TotGR3, TotGr4, TotGr5, TotGr6, TotGr7, TotGR8, TotGR9, TotGR10, TotGR11, TotGR12}
            rowEnorlmentRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowEnorlmentRow)
            Return rowEnorlmentRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EnorlmentDataTable = CType(MyBase.Clone,EnorlmentDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EnorlmentDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnGRRMale = MyBase.Columns("GRRMale")
            Me.columnGRRFemale = MyBase.Columns("GRRFemale")
            Me.columnGR1Male = MyBase.Columns("GR1Male")
            Me.columnGR1Female = MyBase.Columns("GR1Female")
            Me.columnGR2Male = MyBase.Columns("GR2Male")
            Me.columnGR2Female = MyBase.Columns("GR2Female")
            Me.columnGR3Male = MyBase.Columns("GR3Male")
            Me.columnGR3Female = MyBase.Columns("GR3Female")
            Me.columnGR4Male = MyBase.Columns("GR4Male")
            Me.columnGR4Female = MyBase.Columns("GR4Female")
            Me.columnGR5Male = MyBase.Columns("GR5Male")
            Me.columnGR5Female = MyBase.Columns("GR5Female")
            Me.columnGR6Male = MyBase.Columns("GR6Male")
            Me.columnGr6Female = MyBase.Columns("GR6Female")
            Me.columnGR7Male = MyBase.Columns("GR7Male")
            Me.columnGR7Female = MyBase.Columns("GR7Female")
            Me.columnGR8Male = MyBase.Columns("GR8Male")
            Me.columnGR8Female = MyBase.Columns("GR8Female")
            Me.columnGR9Male = MyBase.Columns("GR9Male")
            Me.columnGR9Female = MyBase.Columns("GR9Female")
            Me.columnGR10Male = MyBase.Columns("GR10Male")
            Me.columnGR10Female = MyBase.Columns("GR10Female")
            Me.columnGR11Male = MyBase.Columns("GR11Male")
            Me.columnGR11Female = MyBase.Columns("GR11Female")
            Me.columnGR12Male = MyBase.Columns("GR12Male")
            Me.columnGR12Female = MyBase.Columns("GR12Female")
            Me.columnTotGRR = MyBase.Columns("TotGRR")
            Me.columnTotGR1 = MyBase.Columns("TotGR1")
            Me.columnTotGR2 = MyBase.Columns("TotGR2")
            Me.columnTotGR3 = MyBase.Columns("TotGR3")
            Me.columnTotGr4 = MyBase.Columns("TotGR4")
            Me.columnTotGr5 = MyBase.Columns("TotGR5")
            Me.columnTotGr6 = MyBase.Columns("TotGR6")
            Me.columnTotGr7 = MyBase.Columns("TotGR7")
            Me.columnTotGR8 = MyBase.Columns("TotGR8")
            Me.columnTotGR9 = MyBase.Columns("TotGR9")
            Me.columnTotGR10 = MyBase.Columns("TotGR10")
            Me.columnTotGR11 = MyBase.Columns("TotGR11")
            Me.columnTotGR12 = MyBase.Columns("TotGR12")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnGRRMale = New Global.System.Data.DataColumn("GRRMale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGRRMale)
            Me.columnGRRFemale = New Global.System.Data.DataColumn("GRRFemale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGRRFemale)
            Me.columnGR1Male = New Global.System.Data.DataColumn("GR1Male", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGR1Male)
            Me.columnGR1Female = New Global.System.Data.DataColumn("GR1Female", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGR1Female)
            Me.columnGR2Male = New Global.System.Data.DataColumn("GR2Male", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGR2Male)
            Me.columnGR2Female = New Global.System.Data.DataColumn("GR2Female", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGR2Female)
            Me.columnGR3Male = New Global.System.Data.DataColumn("GR3Male", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGR3Male)
            Me.columnGR3Female = New Global.System.Data.DataColumn("GR3Female", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGR3Female)
            Me.columnGR4Male = New Global.System.Data.DataColumn("GR4Male", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGR4Male)
            Me.columnGR4Female = New Global.System.Data.DataColumn("GR4Female", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGR4Female)
            Me.columnGR5Male = New Global.System.Data.DataColumn("GR5Male", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGR5Male)
            Me.columnGR5Female = New Global.System.Data.DataColumn("GR5Female", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGR5Female)
            Me.columnGR6Male = New Global.System.Data.DataColumn("GR6Male", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGR6Male)
            Me.columnGr6Female = New Global.System.Data.DataColumn("GR6Female", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnGr6Female.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Gr6Female")
            Me.columnGr6Female.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Gr6FemaleColumn")
            Me.columnGr6Female.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnGr6Female")
            Me.columnGr6Female.ExtendedProperties.Add("Generator_UserColumnName", "GR6Female")
            MyBase.Columns.Add(Me.columnGr6Female)
            Me.columnGR7Male = New Global.System.Data.DataColumn("GR7Male", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGR7Male)
            Me.columnGR7Female = New Global.System.Data.DataColumn("GR7Female", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGR7Female)
            Me.columnGR8Male = New Global.System.Data.DataColumn("GR8Male", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGR8Male)
            Me.columnGR8Female = New Global.System.Data.DataColumn("GR8Female", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGR8Female)
            Me.columnGR9Male = New Global.System.Data.DataColumn("GR9Male", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGR9Male)
            Me.columnGR9Female = New Global.System.Data.DataColumn("GR9Female", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGR9Female)
            Me.columnGR10Male = New Global.System.Data.DataColumn("GR10Male", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGR10Male)
            Me.columnGR10Female = New Global.System.Data.DataColumn("GR10Female", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGR10Female)
            Me.columnGR11Male = New Global.System.Data.DataColumn("GR11Male", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGR11Male)
            Me.columnGR11Female = New Global.System.Data.DataColumn("GR11Female", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGR11Female)
            Me.columnGR12Male = New Global.System.Data.DataColumn("GR12Male", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGR12Male)
            Me.columnGR12Female = New Global.System.Data.DataColumn("GR12Female", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGR12Female)
            Me.columnTotGRR = New Global.System.Data.DataColumn("TotGRR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotGRR)
            Me.columnTotGR1 = New Global.System.Data.DataColumn("TotGR1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotGR1)
            Me.columnTotGR2 = New Global.System.Data.DataColumn("TotGR2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotGR2)
            Me.columnTotGR3 = New Global.System.Data.DataColumn("TotGR3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotGR3)
            Me.columnTotGr4 = New Global.System.Data.DataColumn("TotGR4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnTotGr4.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "TotGr4")
            Me.columnTotGr4.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "TotGr4Column")
            Me.columnTotGr4.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnTotGr4")
            Me.columnTotGr4.ExtendedProperties.Add("Generator_UserColumnName", "TotGR4")
            MyBase.Columns.Add(Me.columnTotGr4)
            Me.columnTotGr5 = New Global.System.Data.DataColumn("TotGR5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnTotGr5.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "TotGr5")
            Me.columnTotGr5.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "TotGr5Column")
            Me.columnTotGr5.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnTotGr5")
            Me.columnTotGr5.ExtendedProperties.Add("Generator_UserColumnName", "TotGR5")
            MyBase.Columns.Add(Me.columnTotGr5)
            Me.columnTotGr6 = New Global.System.Data.DataColumn("TotGR6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnTotGr6.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "TotGr6")
            Me.columnTotGr6.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "TotGr6Column")
            Me.columnTotGr6.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnTotGr6")
            Me.columnTotGr6.ExtendedProperties.Add("Generator_UserColumnName", "TotGR6")
            MyBase.Columns.Add(Me.columnTotGr6)
            Me.columnTotGr7 = New Global.System.Data.DataColumn("TotGR7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnTotGr7.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "TotGr7")
            Me.columnTotGr7.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "TotGr7Column")
            Me.columnTotGr7.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnTotGr7")
            Me.columnTotGr7.ExtendedProperties.Add("Generator_UserColumnName", "TotGR7")
            MyBase.Columns.Add(Me.columnTotGr7)
            Me.columnTotGR8 = New Global.System.Data.DataColumn("TotGR8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotGR8)
            Me.columnTotGR9 = New Global.System.Data.DataColumn("TotGR9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotGR9)
            Me.columnTotGR10 = New Global.System.Data.DataColumn("TotGR10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotGR10)
            Me.columnTotGR11 = New Global.System.Data.DataColumn("TotGR11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotGR11)
            Me.columnTotGR12 = New Global.System.Data.DataColumn("TotGR12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotGR12)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewEnorlmentRow() As EnorlmentRow
            Return CType(Me.NewRow,EnorlmentRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EnorlmentRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EnorlmentRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent EnorlmentRowChanged(Me, New EnorlmentRowChangeEvent(CType(e.Row,EnorlmentRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent EnorlmentRowChanging(Me, New EnorlmentRowChangeEvent(CType(e.Row,EnorlmentRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent EnorlmentRowDeleted(Me, New EnorlmentRowChangeEvent(CType(e.Row,EnorlmentRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent EnorlmentRowDeleting(Me, New EnorlmentRowChangeEvent(CType(e.Row,EnorlmentRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveEnorlmentRow(ByVal row As EnorlmentRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
