Partial Public Class MYDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtSchoolStationeryOrderRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSchoolStationeryOrder.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'dtSchoolStationeryOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSchoolStationeryOrder.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QTY() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtSchoolStationeryOrder.QTYColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTY' in table 'dtSchoolStationeryOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSchoolStationeryOrder.QTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UnitPrice() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSchoolStationeryOrder.UnitPriceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnitPrice' in table 'dtSchoolStationeryOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSchoolStationeryOrder.UnitPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtSchoolStationeryOrder.TotalPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalPrice' in table 'dtSchoolStationeryOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSchoolStationeryOrder.TotalPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DataYear() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSchoolStationeryOrder.DataYearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DataYear' in table 'dtSchoolStationeryOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSchoolStationeryOrder.DataYearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BudgetAlloc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtSchoolStationeryOrder.BudgetAllocColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BudgetAlloc' in table 'dtSchoolStationeryOrder' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSchoolStationeryOrder.BudgetAllocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GrandTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtSchoolStationeryOrder.GrandTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GrandTotal' in table 'dtSchoolStationeryOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSchoolStationeryOrder.GrandTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Balance() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtSchoolStationeryOrder.BalanceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Balance' in table 'dtSchoolStationeryOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSchoolStationeryOrder.BalanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchoolName() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSchoolStationeryOrder.SchoolNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchoolName' in table 'dtSchoolStationeryOrder' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSchoolStationeryOrder.SchoolNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nos() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSchoolStationeryOrder.NosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nos' in table 'dtSchoolStationeryOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSchoolStationeryOrder.NosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property District() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSchoolStationeryOrder.DistrictColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'District' in table 'dtSchoolStationeryOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSchoolStationeryOrder.DistrictColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AreaOffice() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSchoolStationeryOrder.AreaOfficeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AreaOffice' in table 'dtSchoolStationeryOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSchoolStationeryOrder.AreaOfficeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REportName() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSchoolStationeryOrder.REportNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReportName' in table 'dtSchoolStationeryOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSchoolStationeryOrder.REportNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UploadDate() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSchoolStationeryOrder.UploadDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UploadDate' in table 'dtSchoolStationeryOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSchoolStationeryOrder.UploadDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UploadVersion() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSchoolStationeryOrder.UploadVersionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UploadVersion' in table 'dtSchoolStationeryOrder' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSchoolStationeryOrder.UploadVersionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmisNoNull() As Boolean
            Return Me.IsNull(Me.tabledtSchoolStationeryOrder.EmisNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmisNoNull()
            Me(Me.tabledtSchoolStationeryOrder.EmisNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tabledtSchoolStationeryOrder.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me.tabledtSchoolStationeryOrder.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQTYNull() As Boolean
            Return Me.IsNull(Me.tabledtSchoolStationeryOrder.QTYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQTYNull()
            Me(Me.tabledtSchoolStationeryOrder.QTYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnitPriceNull() As Boolean
            Return Me.IsNull(Me.tabledtSchoolStationeryOrder.UnitPriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnitPriceNull()
            Me(Me.tabledtSchoolStationeryOrder.UnitPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalPriceNull() As Boolean
            Return Me.IsNull(Me.tabledtSchoolStationeryOrder.TotalPriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalPriceNull()
            Me(Me.tabledtSchoolStationeryOrder.TotalPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDataYearNull() As Boolean
            Return Me.IsNull(Me.tabledtSchoolStationeryOrder.DataYearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDataYearNull()
            Me(Me.tabledtSchoolStationeryOrder.DataYearColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBudgetAllocNull() As Boolean
            Return Me.IsNull(Me.tabledtSchoolStationeryOrder.BudgetAllocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBudgetAllocNull()
            Me(Me.tabledtSchoolStationeryOrder.BudgetAllocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGrandTotalNull() As Boolean
            Return Me.IsNull(Me.tabledtSchoolStationeryOrder.GrandTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGrandTotalNull()
            Me(Me.tabledtSchoolStationeryOrder.GrandTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBalanceNull() As Boolean
            Return Me.IsNull(Me.tabledtSchoolStationeryOrder.BalanceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBalanceNull()
            Me(Me.tabledtSchoolStationeryOrder.BalanceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchoolNameNull() As Boolean
            Return Me.IsNull(Me.tabledtSchoolStationeryOrder.SchoolNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchoolNameNull()
            Me(Me.tabledtSchoolStationeryOrder.SchoolNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNosNull() As Boolean
            Return Me.IsNull(Me.tabledtSchoolStationeryOrder.NosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNosNull()
            Me(Me.tabledtSchoolStationeryOrder.NosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDistrictNull() As Boolean
            Return Me.IsNull(Me.tabledtSchoolStationeryOrder.DistrictColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDistrictNull()
            Me(Me.tabledtSchoolStationeryOrder.DistrictColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAreaOfficeNull() As Boolean
            Return Me.IsNull(Me.tabledtSchoolStationeryOrder.AreaOfficeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAreaOfficeNull()
            Me(Me.tabledtSchoolStationeryOrder.AreaOfficeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsREportNameNull() As Boolean
            Return Me.IsNull(Me.tabledtSchoolStationeryOrder.REportNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetREportNameNull()
            Me(Me.tabledtSchoolStationeryOrder.REportNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUploadDateNull() As Boolean
            Return Me.IsNull(Me.tabledtSchoolStationeryOrder.UploadDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUploadDateNull()
            Me(Me.tabledtSchoolStationeryOrder.UploadDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUploadVersionNull() As Boolean
            Return Me.IsNull(Me.tabledtSchoolStationeryOrder.UploadVersionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUploadVersionNull()
            Me(Me.tabledtSchoolStationeryOrder.UploadVersionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtSchoolSupplementaryOrderRow
        Inherits Global.System.Data.DataRow
        
        Private tabledtSchoolSupplementaryOrder As dtSchoolSupplementaryOrderDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtSchoolSupplementaryOrder = CType(Me.Table,dtSchoolSupplementaryOrderDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmisNo() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSchoolSupplementaryOrder.EmisNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmisNo' in table 'dtSchoolSupplementaryOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSchoolSupplementaryOrder.EmisNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ISBN() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSchoolSupplementaryOrder.ISBNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ISBN' in table 'dtSchoolSupplementaryOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSchoolSupplementaryOrder.ISBNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Material_Desc() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSchoolSupplementaryOrder.Material_DescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Material_Desc' in table 'dtSchoolSupplementaryOrder' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSchoolSupplementaryOrder.Material_DescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Publisher() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSchoolSupplementaryOrder.PublisherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Publisher' in table 'dtSchoolSupplementaryOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSchoolSupplementaryOrder.PublisherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QTY() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtSchoolSupplementaryOrder.QTYColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTY' in table 'dtSchoolSupplementaryOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSchoolSupplementaryOrder.QTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UnitPrice() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSchoolSupplementaryOrder.UnitPriceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnitPrice' in table 'dtSchoolSupplementaryOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSchoolSupplementaryOrder.UnitPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalPrice() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSchoolSupplementaryOrder.TotalPriceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalPrice' in table 'dtSchoolSupplementaryOrder' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSchoolSupplementaryOrder.TotalPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DataYear() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSchoolSupplementaryOrder.DataYearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DataYear' in table 'dtSchoolSupplementaryOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSchoolSupplementaryOrder.DataYearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BudgetAlloc() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSchoolSupplementaryOrder.BudgetAllocColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BudgetAlloc' in table 'dtSchoolSupplementaryOrder' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSchoolSupplementaryOrder.BudgetAllocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GrandTotal() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSchoolSupplementaryOrder.GrandTotalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GrandTotal' in table 'dtSchoolSupplementaryOrder' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSchoolSupplementaryOrder.GrandTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Balance() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSchoolSupplementaryOrder.BalanceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Balance' in table 'dtSchoolSupplementaryOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSchoolSupplementaryOrder.BalanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchoolName() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSchoolSupplementaryOrder.SchoolNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchoolName' in table 'dtSchoolSupplementaryOrder' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSchoolSupplementaryOrder.SchoolNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property District() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSchoolSupplementaryOrder.DistrictColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'District' in table 'dtSchoolSupplementaryOrder' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSchoolSupplementaryOrder.DistrictColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AreaOffice() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSchoolSupplementaryOrder.AreaOfficeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AreaOffice' in table 'dtSchoolSupplementaryOrder' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSchoolSupplementaryOrder.AreaOfficeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReportName() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSchoolSupplementaryOrder.ReportNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReportName' in table 'dtSchoolSupplementaryOrder' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSchoolSupplementaryOrder.ReportNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nos() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSchoolSupplementaryOrder.NosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nos' in table 'dtSchoolSupplementaryOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSchoolSupplementaryOrder.NosColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
