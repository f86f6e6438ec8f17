Option Strict Off
Option Explicit On

Partial Public Class MYDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtLeaveManifestRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBarcodeIDNull()
            Me(Me.tabledtLeaveManifest.BarcodeIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFullNameNull() As Boolean
            Return Me.IsNull(Me.tabledtLeaveManifest.FullNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFullNameNull()
            Me(Me.tabledtLeaveManifest.FullNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPersalNumberNull() As Boolean
            Return Me.IsNull(Me.tabledtLeaveManifest.PersalNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPersalNumberNull()
            Me(Me.tabledtLeaveManifest.PersalNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLeaveTypeNull() As Boolean
            Return Me.IsNull(Me.tabledtLeaveManifest.LeaveTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLeaveTypeNull()
            Me(Me.tabledtLeaveManifest.LeaveTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStartDateNull() As Boolean
            Return Me.IsNull(Me.tabledtLeaveManifest.StartDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStartDateNull()
            Me(Me.tabledtLeaveManifest.StartDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEndDateNull() As Boolean
            Return Me.IsNull(Me.tabledtLeaveManifest.EndDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEndDateNull()
            Me(Me.tabledtLeaveManifest.EndDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLeaveDaysNull() As Boolean
            Return Me.IsNull(Me.tabledtLeaveManifest.LeaveDaysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLeaveDaysNull()
            Me(Me.tabledtLeaveManifest.LeaveDaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInstitutionNull() As Boolean
            Return Me.IsNull(Me.tabledtLeaveManifest.InstitutionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInstitutionNull()
            Me(Me.tabledtLeaveManifest.InstitutionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmisNoNull() As Boolean
            Return Me.IsNull(Me.tabledtLeaveManifest.EmisNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmisNoNull()
            Me(Me.tabledtLeaveManifest.EmisNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchoolTelNoNull() As Boolean
            Return Me.IsNull(Me.tabledtLeaveManifest.SchoolTelNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchoolTelNoNull()
            Me(Me.tabledtLeaveManifest.SchoolTelNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDistrictNull() As Boolean
            Return Me.IsNull(Me.tabledtLeaveManifest.DistrictColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDistrictNull()
            Me(Me.tabledtLeaveManifest.DistrictColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCircuitNull() As Boolean
            Return Me.IsNull(Me.tabledtLeaveManifest.CircuitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCircuitNull()
            Me(Me.tabledtLeaveManifest.CircuitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFormsNoNull() As Boolean
            Return Me.IsNull(Me.tabledtLeaveManifest.FormsNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFormsNoNull()
            Me(Me.tabledtLeaveManifest.FormsNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsManFromNull() As Boolean
            Return Me.IsNull(Me.tabledtLeaveManifest.ManFromColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetManFromNull()
            Me(Me.tabledtLeaveManifest.ManFromColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsManToNull() As Boolean
            Return Me.IsNull(Me.tabledtLeaveManifest.ManToColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetManToNull()
            Me(Me.tabledtLeaveManifest.ManToColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class dsLeaveCreditsRow
        Inherits Global.System.Data.DataRow
        
        Private tabledsLeaveCredits As dsLeaveCreditsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledsLeaveCredits = CType(Me.Table,dsLeaveCreditsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Persal() As String
            Get
                Try 
                    Return CType(Me(Me.tabledsLeaveCredits.PersalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Persal' in table 'dsLeaveCredits' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledsLeaveCredits.PersalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LeaveType() As String
            Get
                Try 
                    Return CType(Me(Me.tabledsLeaveCredits.LeaveTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeaveType' in table 'dsLeaveCredits' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledsLeaveCredits.LeaveTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Credits() As String
            Get
                Try 
                    Return CType(Me(Me.tabledsLeaveCredits.CreditsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Credits' in table 'dsLeaveCredits' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledsLeaveCredits.CreditsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FullName() As String
            Get
                Try 
                    Return CType(Me(Me.tabledsLeaveCredits.FullNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FullName' in table 'dsLeaveCredits' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledsLeaveCredits.FullNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DaysTaken() As String
            Get
                Try 
                    Return CType(Me(Me.tabledsLeaveCredits.DaysTakenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DaysTaken' in table 'dsLeaveCredits' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledsLeaveCredits.DaysTakenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchoolName() As String
            Get
                Try 
                    Return CType(Me(Me.tabledsLeaveCredits.SchoolNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchoolName' in table 'dsLeaveCredits' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledsLeaveCredits.SchoolNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property District() As String
            Get
                Try 
                    Return CType(Me(Me.tabledsLeaveCredits.DistrictColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'District' in table 'dsLeaveCredits' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledsLeaveCredits.DistrictColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Circuit() As String
            Get
                Try 
                    Return CType(Me(Me.tabledsLeaveCredits.CircuitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Circuit' in table 'dsLeaveCredits' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledsLeaveCredits.CircuitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmisNo() As String
            Get
                Try 
                    Return CType(Me(Me.tabledsLeaveCredits.EmisNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmisNo' in table 'dsLeaveCredits' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledsLeaveCredits.EmisNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EducatorNo() As String
            Get
                Try 
                    Return CType(Me(Me.tabledsLeaveCredits.EducatorNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EducatorNo' in table 'dsLeaveCredits' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledsLeaveCredits.EducatorNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchoolTel() As String
            Get
                Try 
                    Return CType(Me(Me.tabledsLeaveCredits.SchoolTelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchoolTel' in table 'dsLeaveCredits' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledsLeaveCredits.SchoolTelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property No() As String
            Get
                Try 
                    Return CType(Me(Me.tabledsLeaveCredits.NoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'No' in table 'dsLeaveCredits' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledsLeaveCredits.NoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LeaveDaysTaken() As String
            Get
                Try 
                    Return CType(Me(Me.tabledsLeaveCredits.LeaveDaysTakenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeaveDaysTaken' in table 'dsLeaveCredits' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledsLeaveCredits.LeaveDaysTakenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPersalNull() As Boolean
            Return Me.IsNull(Me.tabledsLeaveCredits.PersalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPersalNull()
            Me(Me.tabledsLeaveCredits.PersalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLeaveTypeNull() As Boolean
            Return Me.IsNull(Me.tabledsLeaveCredits.LeaveTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLeaveTypeNull()
            Me(Me.tabledsLeaveCredits.LeaveTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCreditsNull() As Boolean
            Return Me.IsNull(Me.tabledsLeaveCredits.CreditsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCreditsNull()
            Me(Me.tabledsLeaveCredits.CreditsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFullNameNull() As Boolean
            Return Me.IsNull(Me.tabledsLeaveCredits.FullNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFullNameNull()
            Me(Me.tabledsLeaveCredits.FullNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDaysTakenNull() As Boolean
            Return Me.IsNull(Me.tabledsLeaveCredits.DaysTakenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDaysTakenNull()
            Me(Me.tabledsLeaveCredits.DaysTakenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchoolNameNull() As Boolean
            Return Me.IsNull(Me.tabledsLeaveCredits.SchoolNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchoolNameNull()
            Me(Me.tabledsLeaveCredits.SchoolNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDistrictNull() As Boolean
            Return Me.IsNull(Me.tabledsLeaveCredits.DistrictColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDistrictNull()
            Me(Me.tabledsLeaveCredits.DistrictColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCircuitNull() As Boolean
            Return Me.IsNull(Me.tabledsLeaveCredits.CircuitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCircuitNull()
            Me(Me.tabledsLeaveCredits.CircuitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmisNoNull() As Boolean
            Return Me.IsNull(Me.tabledsLeaveCredits.EmisNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmisNoNull()
            Me(Me.tabledsLeaveCredits.EmisNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEducatorNoNull() As Boolean
            Return Me.IsNull(Me.tabledsLeaveCredits.EducatorNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEducatorNoNull()
            Me(Me.tabledsLeaveCredits.EducatorNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchoolTelNull() As Boolean
            Return Me.IsNull(Me.tabledsLeaveCredits.SchoolTelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchoolTelNull()
            Me(Me.tabledsLeaveCredits.SchoolTelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoNull() As Boolean
            Return Me.IsNull(Me.tabledsLeaveCredits.NoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoNull()
            Me(Me.tabledsLeaveCredits.NoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLeaveDaysTakenNull() As Boolean
            Return Me.IsNull(Me.tabledsLeaveCredits.LeaveDaysTakenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLeaveDaysTakenNull()
            Me(Me.tabledsLeaveCredits.LeaveDaysTakenColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtTerminationRow
        Inherits Global.System.Data.DataRow
        
        Private tabledtTermination As dtTerminationDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtTermination = CType(Me.Table,dtTerminationDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property District() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtTermination.DistrictColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'District' in table 'dtTermination' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTermination.DistrictColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Circuit() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtTermination.CircuitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Circuit' in table 'dtTermination' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTermination.CircuitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmisNo() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtTermination.EmisNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmisNo' in table 'dtTermination' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTermination.EmisNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Institution() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtTermination.InstitutionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Institution' in table 'dtTermination' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTermination.InstitutionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PersalNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtTermination.PersalNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PersalNumber' in table 'dtTermination' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTermination.PersalNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Reason() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtTermination.ReasonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Reason' in table 'dtTermination' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTermination.ReasonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TerminationDate() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtTermination.TerminationDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TerminationDate' in table 'dtTermination' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTermination.TerminationDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchoolTelNo() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtTermination.SchoolTelNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchoolTelNo' in table 'dtTermination' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTermination.SchoolTelNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FullName() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtTermination.FullNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FullName' in table 'dtTermination' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTermination.FullNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BarcodeID() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtTermination.BarcodeIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BarcodeID' in table 'dtTermination' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTermination.BarcodeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Principal() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtTermination.PrincipalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Principal' in table 'dtTermination' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTermination.PrincipalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tittle() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtTermination.TittleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tittle' in table 'dtTermination' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTermination.TittleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDistrictNull() As Boolean
            Return Me.IsNull(Me.tabledtTermination.DistrictColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDistrictNull()
            Me(Me.tabledtTermination.DistrictColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCircuitNull() As Boolean
            Return Me.IsNull(Me.tabledtTermination.CircuitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCircuitNull()
            Me(Me.tabledtTermination.CircuitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmisNoNull() As Boolean
            Return Me.IsNull(Me.tabledtTermination.EmisNoColumn)
        End Function
        
    End Class
    
End Class
