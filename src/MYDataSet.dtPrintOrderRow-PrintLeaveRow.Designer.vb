Option Strict Off
Option Explicit On

Partial Public Class MYDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtPrintOrderRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ISBN() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintOrder.ISBNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ISBN' in table 'dtPrintOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintOrder.ISBNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Type() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintOrder.TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Type' in table 'dtPrintOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintOrder.TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QTY() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintOrder.QTYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTY' in table 'dtPrintOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintOrder.QTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Price__R_() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintOrder._Price__R_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Price (R)' in table 'dtPrintOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintOrder._Price__R_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Total__R_() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintOrder._Total__R_Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total (R)' in table 'dtPrintOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintOrder._Total__R_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Learners() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintOrder.LearnersColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Learners' in table 'dtPrintOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintOrder.LearnersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Books() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintOrder.BooksColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Books' in table 'dtPrintOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintOrder.BooksColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRef_NoNull() As Boolean
            Return Me.IsNull(Me.tabledtPrintOrder.Ref_NoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRef_NoNull()
            Me(Me.tabledtPrintOrder.Ref_NoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMaterial_DescNull() As Boolean
            Return Me.IsNull(Me.tabledtPrintOrder.Material_DescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMaterial_DescNull()
            Me(Me.tabledtPrintOrder.Material_DescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsISBNNull() As Boolean
            Return Me.IsNull(Me.tabledtPrintOrder.ISBNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetISBNNull()
            Me(Me.tabledtPrintOrder.ISBNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTypeNull() As Boolean
            Return Me.IsNull(Me.tabledtPrintOrder.TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTypeNull()
            Me(Me.tabledtPrintOrder.TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQTYNull() As Boolean
            Return Me.IsNull(Me.tabledtPrintOrder.QTYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQTYNull()
            Me(Me.tabledtPrintOrder.QTYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_Price__R_Null() As Boolean
            Return Me.IsNull(Me.tabledtPrintOrder._Price__R_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_Price__R_Null()
            Me(Me.tabledtPrintOrder._Price__R_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_Total__R_Null() As Boolean
            Return Me.IsNull(Me.tabledtPrintOrder._Total__R_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_Total__R_Null()
            Me(Me.tabledtPrintOrder._Total__R_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLearnersNull() As Boolean
            Return Me.IsNull(Me.tabledtPrintOrder.LearnersColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLearnersNull()
            Me(Me.tabledtPrintOrder.LearnersColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBooksNull() As Boolean
            Return Me.IsNull(Me.tabledtPrintOrder.BooksColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBooksNull()
            Me(Me.tabledtPrintOrder.BooksColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class dtPrintloansRow
        Inherits Global.System.Data.DataRow
        
        Private tabledtPrintloans As dtPrintloansDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtPrintloans = CType(Me.Table,dtPrintloansDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ref_no() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintloans.Ref_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ref no' in table 'dtPrintloans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintloans.Ref_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Educator() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintloans.EducatorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Educator' in table 'dtPrintloans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintloans.EducatorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Material_Desc() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintloans.Material_DescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Material Desc' in table 'dtPrintloans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintloans.Material_DescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Loan_QTY() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintloans.Loan_QTYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Loan QTY' in table 'dtPrintloans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintloans.Loan_QTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Loan_Date() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintloans.Loan_DateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Loan Date' in table 'dtPrintloans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintloans.Loan_DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Loan_Exp_Date() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintloans.Loan_Exp_DateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Loan Exp Date' in table 'dtPrintloans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintloans.Loan_Exp_DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRef_noNull() As Boolean
            Return Me.IsNull(Me.tabledtPrintloans.Ref_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRef_noNull()
            Me(Me.tabledtPrintloans.Ref_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEducatorNull() As Boolean
            Return Me.IsNull(Me.tabledtPrintloans.EducatorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEducatorNull()
            Me(Me.tabledtPrintloans.EducatorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMaterial_DescNull() As Boolean
            Return Me.IsNull(Me.tabledtPrintloans.Material_DescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMaterial_DescNull()
            Me(Me.tabledtPrintloans.Material_DescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLoan_QTYNull() As Boolean
            Return Me.IsNull(Me.tabledtPrintloans.Loan_QTYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLoan_QTYNull()
            Me(Me.tabledtPrintloans.Loan_QTYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLoan_DateNull() As Boolean
            Return Me.IsNull(Me.tabledtPrintloans.Loan_DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLoan_DateNull()
            Me(Me.tabledtPrintloans.Loan_DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLoan_Exp_DateNull() As Boolean
            Return Me.IsNull(Me.tabledtPrintloans.Loan_Exp_DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLoan_Exp_DateNull()
            Me(Me.tabledtPrintloans.Loan_Exp_DateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class PrintLeaveRow
        Inherits Global.System.Data.DataRow
        
        Private tablePrintLeave As PrintLeaveDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePrintLeave = CType(Me.Table,PrintLeaveDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PersalNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrintLeave.PersalNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PersalNumber' in table 'PrintLeave' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintLeave.PersalNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BarcodeID() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrintLeave.BarcodeIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BarcodeID' in table 'PrintLeave' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintLeave.BarcodeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SName() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrintLeave.SNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SName' in table 'PrintLeave' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintLeave.SNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Initials() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrintLeave.InitialsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Initials' in table 'PrintLeave' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintLeave.InitialsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LeaveType() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrintLeave.LeaveTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeaveType' in table 'PrintLeave' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintLeave.LeaveTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StartDate() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrintLeave.StartDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StartDate' in table 'PrintLeave' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintLeave.StartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EndDate() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrintLeave.EndDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EndDate' in table 'PrintLeave' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintLeave.EndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LeaveDays() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrintLeave.LeaveDaysColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeaveDays' in table 'PrintLeave' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintLeave.LeaveDaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Institution() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrintLeave.InstitutionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Institution' in table 'PrintLeave' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintLeave.InstitutionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ALStartDate() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrintLeave.ALStartDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ALStartDate' in table 'PrintLeave' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintLeave.ALStartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ALEndDate() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrintLeave.ALEndDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ALEndDate' in table 'PrintLeave' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintLeave.ALEndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ALDays() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrintLeave.ALDaysColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ALDays' in table 'PrintLeave' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintLeave.ALDaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SLStartDate() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrintLeave.SLStartDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SLStartDate' in table 'PrintLeave' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintLeave.SLStartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SLEndDate() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrintLeave.SLEndDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SLEndDate' in table 'PrintLeave' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintLeave.SLEndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SLDays() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrintLeave.SLDaysColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SLDays' in table 'PrintLeave' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintLeave.SLDaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OIDStartDate() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrintLeave.OIDStartDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OIDStartDate' in table 'PrintLeave' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintLeave.OIDStartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OIDEndDate() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrintLeave.OIDEndDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OIDEndDate' in table 'PrintLeave' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintLeave.OIDEndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OIDDays() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrintLeave.OIDDaysColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OIDDays' in table 'PrintLeave' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintLeave.OIDDaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADLStartDate() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrintLeave.ADLStartDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADLStartDate' in table 'PrintLeave' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintLeave.ADLStartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADLEndDate() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrintLeave.ADLEndDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADLEndDate' in table 'PrintLeave' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintLeave.ADLEndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADLDays() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrintLeave.ADLDaysColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADLDays' in table 'PrintLeave' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintLeave.ADLDaysColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
