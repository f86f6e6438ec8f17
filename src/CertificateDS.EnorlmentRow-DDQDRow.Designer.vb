Option Strict Off
Option Explicit On

Partial Public Class CertificateDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EnorlmentRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGr6FemaleNull() As Boolean
            Return Me.IsNull(Me.tableEnorlment.Gr6FemaleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGr6FemaleNull()
            Me(Me.tableEnorlment.Gr6FemaleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGR7MaleNull() As Boolean
            Return Me.IsNull(Me.tableEnorlment.GR7MaleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGR7MaleNull()
            Me(Me.tableEnorlment.GR7MaleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGR7FemaleNull() As Boolean
            Return Me.IsNull(Me.tableEnorlment.GR7FemaleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGR7FemaleNull()
            Me(Me.tableEnorlment.GR7FemaleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGR8MaleNull() As Boolean
            Return Me.IsNull(Me.tableEnorlment.GR8MaleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGR8MaleNull()
            Me(Me.tableEnorlment.GR8MaleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGR8FemaleNull() As Boolean
            Return Me.IsNull(Me.tableEnorlment.GR8FemaleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGR8FemaleNull()
            Me(Me.tableEnorlment.GR8FemaleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGR9MaleNull() As Boolean
            Return Me.IsNull(Me.tableEnorlment.GR9MaleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGR9MaleNull()
            Me(Me.tableEnorlment.GR9MaleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGR9FemaleNull() As Boolean
            Return Me.IsNull(Me.tableEnorlment.GR9FemaleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGR9FemaleNull()
            Me(Me.tableEnorlment.GR9FemaleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGR10MaleNull() As Boolean
            Return Me.IsNull(Me.tableEnorlment.GR10MaleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGR10MaleNull()
            Me(Me.tableEnorlment.GR10MaleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGR10FemaleNull() As Boolean
            Return Me.IsNull(Me.tableEnorlment.GR10FemaleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGR10FemaleNull()
            Me(Me.tableEnorlment.GR10FemaleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGR11MaleNull() As Boolean
            Return Me.IsNull(Me.tableEnorlment.GR11MaleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGR11MaleNull()
            Me(Me.tableEnorlment.GR11MaleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGR11FemaleNull() As Boolean
            Return Me.IsNull(Me.tableEnorlment.GR11FemaleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGR11FemaleNull()
            Me(Me.tableEnorlment.GR11FemaleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGR12MaleNull() As Boolean
            Return Me.IsNull(Me.tableEnorlment.GR12MaleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGR12MaleNull()
            Me(Me.tableEnorlment.GR12MaleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGR12FemaleNull() As Boolean
            Return Me.IsNull(Me.tableEnorlment.GR12FemaleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGR12FemaleNull()
            Me(Me.tableEnorlment.GR12FemaleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotGRRNull() As Boolean
            Return Me.IsNull(Me.tableEnorlment.TotGRRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotGRRNull()
            Me(Me.tableEnorlment.TotGRRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotGR1Null() As Boolean
            Return Me.IsNull(Me.tableEnorlment.TotGR1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotGR1Null()
            Me(Me.tableEnorlment.TotGR1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotGR2Null() As Boolean
            Return Me.IsNull(Me.tableEnorlment.TotGR2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotGR2Null()
            Me(Me.tableEnorlment.TotGR2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotGR3Null() As Boolean
            Return Me.IsNull(Me.tableEnorlment.TotGR3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotGR3Null()
            Me(Me.tableEnorlment.TotGR3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotGr4Null() As Boolean
            Return Me.IsNull(Me.tableEnorlment.TotGr4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotGr4Null()
            Me(Me.tableEnorlment.TotGr4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotGr5Null() As Boolean
            Return Me.IsNull(Me.tableEnorlment.TotGr5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotGr5Null()
            Me(Me.tableEnorlment.TotGr5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotGr6Null() As Boolean
            Return Me.IsNull(Me.tableEnorlment.TotGr6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotGr6Null()
            Me(Me.tableEnorlment.TotGr6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotGr7Null() As Boolean
            Return Me.IsNull(Me.tableEnorlment.TotGr7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotGr7Null()
            Me(Me.tableEnorlment.TotGr7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotGR8Null() As Boolean
            Return Me.IsNull(Me.tableEnorlment.TotGR8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotGR8Null()
            Me(Me.tableEnorlment.TotGR8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotGR9Null() As Boolean
            Return Me.IsNull(Me.tableEnorlment.TotGR9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotGR9Null()
            Me(Me.tableEnorlment.TotGR9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotGR10Null() As Boolean
            Return Me.IsNull(Me.tableEnorlment.TotGR10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotGR10Null()
            Me(Me.tableEnorlment.TotGR10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotGR11Null() As Boolean
            Return Me.IsNull(Me.tableEnorlment.TotGR11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotGR11Null()
            Me(Me.tableEnorlment.TotGR11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotGR12Null() As Boolean
            Return Me.IsNull(Me.tableEnorlment.TotGR12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotGR12Null()
            Me(Me.tableEnorlment.TotGR12Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class LuritsDetailsRow
        Inherits Global.System.Data.DataRow
        
        Private tableLuritsDetails As LuritsDetailsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLuritsDetails = CType(Me.Table,LuritsDetailsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NoID() As String
            Get
                Try 
                    Return CType(Me(Me.tableLuritsDetails.NoIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NoID' in table 'LuritsDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLuritsDetails.NoIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableLuritsDetails.IDNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IDNo' in table 'LuritsDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLuritsDetails.IDNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NoLurits() As String
            Get
                Try 
                    Return CType(Me(Me.tableLuritsDetails.NoLuritsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NoLurits' in table 'LuritsDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLuritsDetails.NoLuritsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LuritsNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableLuritsDetails.LuritsNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LuritsNo' in table 'LuritsDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLuritsDetails.LuritsNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Promo() As String
            Get
                Try 
                    Return CType(Me(Me.tableLuritsDetails.PromoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Promo' in table 'LuritsDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLuritsDetails.PromoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoIDNull() As Boolean
            Return Me.IsNull(Me.tableLuritsDetails.NoIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoIDNull()
            Me(Me.tableLuritsDetails.NoIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDNoNull() As Boolean
            Return Me.IsNull(Me.tableLuritsDetails.IDNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDNoNull()
            Me(Me.tableLuritsDetails.IDNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoLuritsNull() As Boolean
            Return Me.IsNull(Me.tableLuritsDetails.NoLuritsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoLuritsNull()
            Me(Me.tableLuritsDetails.NoLuritsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLuritsNoNull() As Boolean
            Return Me.IsNull(Me.tableLuritsDetails.LuritsNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLuritsNoNull()
            Me(Me.tableLuritsDetails.LuritsNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPromoNull() As Boolean
            Return Me.IsNull(Me.tableLuritsDetails.PromoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPromoNull()
            Me(Me.tableLuritsDetails.PromoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DistrictDetailsRow
        Inherits Global.System.Data.DataRow
        
        Private tableDistrictDetails As DistrictDetailsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDistrictDetails = CType(Me.Table,DistrictDetailsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property District() As String
            Get
                Try 
                    Return CType(Me(Me.tableDistrictDetails.DistrictColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'District' in table 'DistrictDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDistrictDetails.DistrictColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DataQuality() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDistrictDetails.DataQualityColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DataQuality' in table 'DistrictDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDistrictDetails.DataQualityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CertDate() As String
            Get
                Try 
                    Return CType(Me(Me.tableDistrictDetails.CertDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CertDate' in table 'DistrictDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDistrictDetails.CertDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CertVersion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDistrictDetails.CertVersionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CertVersion' in table 'DistrictDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDistrictDetails.CertVersionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VerNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableDistrictDetails.VerNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VerNo' in table 'DistrictDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDistrictDetails.VerNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CollectionType() As String
            Get
                Try 
                    Return CType(Me(Me.tableDistrictDetails.CollectionTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CollectionType' in table 'DistrictDetails' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableDistrictDetails.CollectionTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDistrictNull() As Boolean
            Return Me.IsNull(Me.tableDistrictDetails.DistrictColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDistrictNull()
            Me(Me.tableDistrictDetails.DistrictColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDataQualityNull() As Boolean
            Return Me.IsNull(Me.tableDistrictDetails.DataQualityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDataQualityNull()
            Me(Me.tableDistrictDetails.DataQualityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCertDateNull() As Boolean
            Return Me.IsNull(Me.tableDistrictDetails.CertDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCertDateNull()
            Me(Me.tableDistrictDetails.CertDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCertVersionNull() As Boolean
            Return Me.IsNull(Me.tableDistrictDetails.CertVersionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCertVersionNull()
            Me(Me.tableDistrictDetails.CertVersionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVerNoNull() As Boolean
            Return Me.IsNull(Me.tableDistrictDetails.VerNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVerNoNull()
            Me(Me.tableDistrictDetails.VerNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCollectionTypeNull() As Boolean
            Return Me.IsNull(Me.tableDistrictDetails.CollectionTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCollectionTypeNull()
            Me(Me.tableDistrictDetails.CollectionTypeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class DDQDRow
        Inherits Global.System.Data.DataRow
        
        Private tableDDQD As DDQDDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDDQD = CType(Me.Table,DDQDDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AreaOffice() As String
            Get
                Try 
                    Return CType(Me(Me.tableDDQD.AreaOfficeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AreaOffice' in table 'DDQD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDDQD.AreaOfficeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MasterListCount() As String
            Get
                Try 
                    Return CType(Me(Me.tableDDQD.MasterListCountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MasterListCount' in table 'DDQD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDDQD.MasterListCountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CollectedCount() As String
            Get
                Try 
                    Return CType(Me(Me.tableDDQD.CollectedCountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CollectedCount' in table 'DDQD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDDQD.CollectedCountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CollectedPassed() As String
            Get
                Try 
                    Return CType(Me(Me.tableDDQD.CollectedPassedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CollectedPassed' in table 'DDQD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDDQD.CollectedPassedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CollectedFailed() As String
            Get
                Try 
                    Return CType(Me(Me.tableDDQD.CollectedFailedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CollectedFailed' in table 'DDQD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDDQD.CollectedFailedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Outstanding() As String
            Get
                Try 
                    Return CType(Me(Me.tableDDQD.OutstandingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Outstanding' in table 'DDQD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDDQD.OutstandingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAreaOfficeNull() As Boolean
            Return Me.IsNull(Me.tableDDQD.AreaOfficeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAreaOfficeNull()
            Me(Me.tableDDQD.AreaOfficeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMasterListCountNull() As Boolean
            Return Me.IsNull(Me.tableDDQD.MasterListCountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMasterListCountNull()
            Me(Me.tableDDQD.MasterListCountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCollectedCountNull() As Boolean
            Return Me.IsNull(Me.tableDDQD.CollectedCountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCollectedCountNull()
            Me(Me.tableDDQD.CollectedCountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCollectedPassedNull() As Boolean
            Return Me.IsNull(Me.tableDDQD.CollectedPassedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCollectedPassedNull()
            Me(Me.tableDDQD.CollectedPassedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCollectedFailedNull() As Boolean
            Return Me.IsNull(Me.tableDDQD.CollectedFailedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCollectedFailedNull()
            Me(Me.tableDDQD.CollectedFailedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOutstandingNull() As Boolean
            Return Me.IsNull(Me.tableDDQD.OutstandingColumn)
        End Function
        
    End Class
    
End Class
