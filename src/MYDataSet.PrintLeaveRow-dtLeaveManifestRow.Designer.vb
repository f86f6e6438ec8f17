Partial Public Class MYDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PrintLeaveRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetADLStartDateNull()
            Me(Me.tablePrintLeave.ADLStartDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsADLEndDateNull() As Boolean
            Return Me.IsNull(Me.tablePrintLeave.ADLEndDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetADLEndDateNull()
            Me(Me.tablePrintLeave.ADLEndDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsADLDaysNull() As Boolean
            Return Me.IsNull(Me.tablePrintLeave.ADLDaysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetADLDaysNull()
            Me(Me.tablePrintLeave.ADLDaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFRLStartDateNull() As Boolean
            Return Me.IsNull(Me.tablePrintLeave.FRLStartDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFRLStartDateNull()
            Me(Me.tablePrintLeave.FRLStartDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFRLEndDateNull() As Boolean
            Return Me.IsNull(Me.tablePrintLeave.FRLEndDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFRLEndDateNull()
            Me(Me.tablePrintLeave.FRLEndDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFRLDaysNull() As Boolean
            Return Me.IsNull(Me.tablePrintLeave.FRLDaysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFRLDaysNull()
            Me(Me.tablePrintLeave.FRLDaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPNLStartDateNull() As Boolean
            Return Me.IsNull(Me.tablePrintLeave.PNLStartDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPNLStartDateNull()
            Me(Me.tablePrintLeave.PNLStartDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPNLEndDateNull() As Boolean
            Return Me.IsNull(Me.tablePrintLeave.PNLEndDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPNLEndDateNull()
            Me(Me.tablePrintLeave.PNLEndDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPNLDaysNull() As Boolean
            Return Me.IsNull(Me.tablePrintLeave.PNLDaysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPNLDaysNull()
            Me(Me.tablePrintLeave.PNLDaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSPLStartDateNull() As Boolean
            Return Me.IsNull(Me.tablePrintLeave.SPLStartDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSPLStartDateNull()
            Me(Me.tablePrintLeave.SPLStartDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSPLEndDateNull() As Boolean
            Return Me.IsNull(Me.tablePrintLeave.SPLEndDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSPLEndDateNull()
            Me(Me.tablePrintLeave.SPLEndDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSPLDaysNull() As Boolean
            Return Me.IsNull(Me.tablePrintLeave.SPLDaysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSPLDaysNull()
            Me(Me.tablePrintLeave.SPLDaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOBStartDateNull() As Boolean
            Return Me.IsNull(Me.tablePrintLeave.UOBStartDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOBStartDateNull()
            Me(Me.tablePrintLeave.UOBStartDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOBEndDateNull() As Boolean
            Return Me.IsNull(Me.tablePrintLeave.UOBEndDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOBEndDateNull()
            Me(Me.tablePrintLeave.UOBEndDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOBDaysNull() As Boolean
            Return Me.IsNull(Me.tablePrintLeave.UOBDaysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOBDaysNull()
            Me(Me.tablePrintLeave.UOBDaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSSStartDateNull() As Boolean
            Return Me.IsNull(Me.tablePrintLeave.USSStartDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSSStartDateNull()
            Me(Me.tablePrintLeave.USSStartDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSSEndDateNull() As Boolean
            Return Me.IsNull(Me.tablePrintLeave.USSEndDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSSEndDateNull()
            Me(Me.tablePrintLeave.USSEndDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSSDaysNull() As Boolean
            Return Me.IsNull(Me.tablePrintLeave.USSDaysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSSDaysNull()
            Me(Me.tablePrintLeave.USSDaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsULStartDateNull() As Boolean
            Return Me.IsNull(Me.tablePrintLeave.ULStartDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetULStartDateNull()
            Me(Me.tablePrintLeave.ULStartDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsULEndDateNull() As Boolean
            Return Me.IsNull(Me.tablePrintLeave.ULEndDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetULEndDateNull()
            Me(Me.tablePrintLeave.ULEndDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUDDaysNull() As Boolean
            Return Me.IsNull(Me.tablePrintLeave.UDDaysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUDDaysNull()
            Me(Me.tablePrintLeave.UDDaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMLStartDateNull() As Boolean
            Return Me.IsNull(Me.tablePrintLeave.MLStartDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMLStartDateNull()
            Me(Me.tablePrintLeave.MLStartDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMLEndDateNull() As Boolean
            Return Me.IsNull(Me.tablePrintLeave.MLEndDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMLEndDateNull()
            Me(Me.tablePrintLeave.MLEndDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMLDaysNull() As Boolean
            Return Me.IsNull(Me.tablePrintLeave.MLDaysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMLDaysNull()
            Me(Me.tablePrintLeave.MLDaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTheDateNull() As Boolean
            Return Me.IsNull(Me.tablePrintLeave.TheDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTheDateNull()
            Me(Me.tablePrintLeave.TheDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBarCodeNull() As Boolean
            Return Me.IsNull(Me.tablePrintLeave.BarCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBarCodeNull()
            Me(Me.tablePrintLeave.BarCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddressNull() As Boolean
            Return Me.IsNull(Me.tablePrintLeave.AddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddressNull()
            Me(Me.tablePrintLeave.AddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTelNull() As Boolean
            Return Me.IsNull(Me.tablePrintLeave.TelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTelNull()
            Me(Me.tablePrintLeave.TelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOtherSPLStartDateNull() As Boolean
            Return Me.IsNull(Me.tablePrintLeave.OtherSPLStartDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOtherSPLStartDateNull()
            Me(Me.tablePrintLeave.OtherSPLStartDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOtherSPLEndDateNull() As Boolean
            Return Me.IsNull(Me.tablePrintLeave.OtherSPLEndDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOtherSPLEndDateNull()
            Me(Me.tablePrintLeave.OtherSPLEndDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOtherSPLDaysNull() As Boolean
            Return Me.IsNull(Me.tablePrintLeave.OtherSPLDaysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOtherSPLDaysNull()
            Me(Me.tablePrintLeave.OtherSPLDaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOtherSPLNameNull() As Boolean
            Return Me.IsNull(Me.tablePrintLeave.OtherSPLNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOtherSPLNameNull()
            Me(Me.tablePrintLeave.OtherSPLNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSPLNameNull() As Boolean
            Return Me.IsNull(Me.tablePrintLeave.SPLNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSPLNameNull()
            Me(Me.tablePrintLeave.SPLNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstestNull() As Boolean
            Return Me.IsNull(Me.tablePrintLeave.testColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettestNull()
            Me(Me.tablePrintLeave.testColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnpaidNull() As Boolean
            Return Me.IsNull(Me.tablePrintLeave.UnpaidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnpaidNull()
            Me(Me.tablePrintLeave.UnpaidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDataColumn2Null() As Boolean
            Return Me.IsNull(Me.tablePrintLeave.DataColumn2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDataColumn2Null()
            Me(Me.tablePrintLeave.DataColumn2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDataColumn3Null() As Boolean
            Return Me.IsNull(Me.tablePrintLeave.DataColumn3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDataColumn3Null()
            Me(Me.tablePrintLeave.DataColumn3Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class dsLeaveTendancyRow
        Inherits Global.System.Data.DataRow
        
        Private tabledsLeaveTendancy As dsLeaveTendancyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledsLeaveTendancy = CType(Me.Table,dsLeaveTendancyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property No() As String
            Get
                Try 
                    Return CType(Me(Me.tabledsLeaveTendancy.NoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'No' in table 'dsLeaveTendancy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledsLeaveTendancy.NoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WeekDays() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledsLeaveTendancy.WeekDaysColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WeekDays' in table 'dsLeaveTendancy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledsLeaveTendancy.WeekDaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Totals() As String
            Get
                Try 
                    Return CType(Me(Me.tabledsLeaveTendancy.TotalsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Totals' in table 'dsLeaveTendancy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledsLeaveTendancy.TotalsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoNull() As Boolean
            Return Me.IsNull(Me.tabledsLeaveTendancy.NoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoNull()
            Me(Me.tabledsLeaveTendancy.NoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWeekDaysNull() As Boolean
            Return Me.IsNull(Me.tabledsLeaveTendancy.WeekDaysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWeekDaysNull()
            Me(Me.tabledsLeaveTendancy.WeekDaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalsNull() As Boolean
            Return Me.IsNull(Me.tabledsLeaveTendancy.TotalsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalsNull()
            Me(Me.tabledsLeaveTendancy.TotalsColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtLeaveManifestRow
        Inherits Global.System.Data.DataRow
        
        Private tabledtLeaveManifest As dtLeaveManifestDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtLeaveManifest = CType(Me.Table,dtLeaveManifestDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BarcodeID() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtLeaveManifest.BarcodeIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BarcodeID' in table 'dtLeaveManifest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtLeaveManifest.BarcodeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FullName() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtLeaveManifest.FullNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FullName' in table 'dtLeaveManifest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtLeaveManifest.FullNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PersalNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtLeaveManifest.PersalNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PersalNumber' in table 'dtLeaveManifest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtLeaveManifest.PersalNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LeaveType() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtLeaveManifest.LeaveTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeaveType' in table 'dtLeaveManifest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtLeaveManifest.LeaveTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StartDate() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtLeaveManifest.StartDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StartDate' in table 'dtLeaveManifest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtLeaveManifest.StartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EndDate() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtLeaveManifest.EndDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EndDate' in table 'dtLeaveManifest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtLeaveManifest.EndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LeaveDays() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtLeaveManifest.LeaveDaysColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeaveDays' in table 'dtLeaveManifest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtLeaveManifest.LeaveDaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Institution() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtLeaveManifest.InstitutionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Institution' in table 'dtLeaveManifest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtLeaveManifest.InstitutionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmisNo() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtLeaveManifest.EmisNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmisNo' in table 'dtLeaveManifest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtLeaveManifest.EmisNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchoolTelNo() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtLeaveManifest.SchoolTelNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchoolTelNo' in table 'dtLeaveManifest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtLeaveManifest.SchoolTelNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property District() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtLeaveManifest.DistrictColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'District' in table 'dtLeaveManifest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtLeaveManifest.DistrictColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Circuit() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtLeaveManifest.CircuitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Circuit' in table 'dtLeaveManifest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtLeaveManifest.CircuitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FormsNo() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtLeaveManifest.FormsNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FormsNo' in table 'dtLeaveManifest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtLeaveManifest.FormsNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ManFrom() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtLeaveManifest.ManFromColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ManFrom' in table 'dtLeaveManifest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtLeaveManifest.ManFromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ManTo() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtLeaveManifest.ManToColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ManTo' in table 'dtLeaveManifest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtLeaveManifest.ManToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBarcodeIDNull() As Boolean
            Return Me.IsNull(Me.tabledtLeaveManifest.BarcodeIDColumn)
        End Function
        
    End Class
    
End Class
