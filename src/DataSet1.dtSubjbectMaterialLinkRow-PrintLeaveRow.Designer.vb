Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtSubjbectMaterialLinkRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Text_Book() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSubjbectMaterialLink.Text_BookColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Text Book' in table 'dtSubjbectMaterialLink' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSubjbectMaterialLink.Text_BookColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ISBN() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSubjbectMaterialLink.ISBNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ISBN' in table 'dtSubjbectMaterialLink' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSubjbectMaterialLink.ISBNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Grade() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSubjbectMaterialLink.GradeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Grade' in table 'dtSubjbectMaterialLink' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSubjbectMaterialLink.GradeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLink_IDNull() As Boolean
            Return Me.IsNull(Me.tabledtSubjbectMaterialLink.Link_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLink_IDNull()
            Me(Me.tabledtSubjbectMaterialLink.Link_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSubjectNull() As Boolean
            Return Me.IsNull(Me.tabledtSubjbectMaterialLink.SubjectColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSubjectNull()
            Me(Me.tabledtSubjbectMaterialLink.SubjectColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsText_BookNull() As Boolean
            Return Me.IsNull(Me.tabledtSubjbectMaterialLink.Text_BookColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetText_BookNull()
            Me(Me.tabledtSubjbectMaterialLink.Text_BookColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsISBNNull() As Boolean
            Return Me.IsNull(Me.tabledtSubjbectMaterialLink.ISBNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetISBNNull()
            Me(Me.tabledtSubjbectMaterialLink.ISBNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGradeNull() As Boolean
            Return Me.IsNull(Me.tabledtSubjbectMaterialLink.GradeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGradeNull()
            Me(Me.tabledtSubjbectMaterialLink.GradeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class dtTestRow
        Inherits Global.System.Data.DataRow
        
        Private tabledtTest As dtTestDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtTest = CType(Me.Table,dtTestDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MaterialID() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtTest.MaterialIDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MaterialID' in table 'dtTest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTest.MaterialIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MaterialDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtTest.MaterialDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MaterialDesc' in table 'dtTest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTest.MaterialDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMaterialIDNull() As Boolean
            Return Me.IsNull(Me.tabledtTest.MaterialIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMaterialIDNull()
            Me(Me.tabledtTest.MaterialIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMaterialDescNull() As Boolean
            Return Me.IsNull(Me.tabledtTest.MaterialDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMaterialDescNull()
            Me(Me.tabledtTest.MaterialDescColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class dtPrintOrderRow
        Inherits Global.System.Data.DataRow
        
        Private tabledtPrintOrder As dtPrintOrderDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtPrintOrder = CType(Me.Table,dtPrintOrderDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ref_No() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintOrder.Ref_NoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ref No' in table 'dtPrintOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintOrder.Ref_NoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Material_Desc() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintOrder.Material_DescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Material Desc' in table 'dtPrintOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintOrder.Material_DescColumn) = value
            End Set
        End Property
        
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
        Public Property IDNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrintLeave.IDNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IDNumber' in table 'PrintLeave' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintLeave.IDNumberColumn) = value
            End Set
        End Property
        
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
        Public Property FName() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrintLeave.FNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FName' in table 'PrintLeave' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintLeave.FNameColumn) = value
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
        Public Property LType() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrintLeave.LTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LType' in table 'PrintLeave' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintLeave.LTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateStart() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrintLeave.DateStartColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateStart' in table 'PrintLeave' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintLeave.DateStartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateEnd() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrintLeave.DateEndColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateEnd' in table 'PrintLeave' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintLeave.DateEndColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
