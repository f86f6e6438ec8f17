Option Strict Off
Option Explicit On

Partial Public Class MYDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtSchoolSupplementaryOrderRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AmountSpent() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSchoolSupplementaryOrder.AmountSpentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AmountSpent' in table 'dtSchoolSupplementaryOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSchoolSupplementaryOrder.AmountSpentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UploadDate() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSchoolSupplementaryOrder.UploadDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UploadDate' in table 'dtSchoolSupplementaryOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSchoolSupplementaryOrder.UploadDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UploadVersion() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSchoolSupplementaryOrder.UploadVersionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UploadVersion' in table 'dtSchoolSupplementaryOrder' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSchoolSupplementaryOrder.UploadVersionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmisNoNull() As Boolean
            Return Me.IsNull(Me.tabledtSchoolSupplementaryOrder.EmisNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmisNoNull()
            Me(Me.tabledtSchoolSupplementaryOrder.EmisNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsISBNNull() As Boolean
            Return Me.IsNull(Me.tabledtSchoolSupplementaryOrder.ISBNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetISBNNull()
            Me(Me.tabledtSchoolSupplementaryOrder.ISBNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMaterial_DescNull() As Boolean
            Return Me.IsNull(Me.tabledtSchoolSupplementaryOrder.Material_DescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMaterial_DescNull()
            Me(Me.tabledtSchoolSupplementaryOrder.Material_DescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPublisherNull() As Boolean
            Return Me.IsNull(Me.tabledtSchoolSupplementaryOrder.PublisherColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPublisherNull()
            Me(Me.tabledtSchoolSupplementaryOrder.PublisherColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQTYNull() As Boolean
            Return Me.IsNull(Me.tabledtSchoolSupplementaryOrder.QTYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQTYNull()
            Me(Me.tabledtSchoolSupplementaryOrder.QTYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnitPriceNull() As Boolean
            Return Me.IsNull(Me.tabledtSchoolSupplementaryOrder.UnitPriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnitPriceNull()
            Me(Me.tabledtSchoolSupplementaryOrder.UnitPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalPriceNull() As Boolean
            Return Me.IsNull(Me.tabledtSchoolSupplementaryOrder.TotalPriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalPriceNull()
            Me(Me.tabledtSchoolSupplementaryOrder.TotalPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDataYearNull() As Boolean
            Return Me.IsNull(Me.tabledtSchoolSupplementaryOrder.DataYearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDataYearNull()
            Me(Me.tabledtSchoolSupplementaryOrder.DataYearColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBudgetAllocNull() As Boolean
            Return Me.IsNull(Me.tabledtSchoolSupplementaryOrder.BudgetAllocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBudgetAllocNull()
            Me(Me.tabledtSchoolSupplementaryOrder.BudgetAllocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGrandTotalNull() As Boolean
            Return Me.IsNull(Me.tabledtSchoolSupplementaryOrder.GrandTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGrandTotalNull()
            Me(Me.tabledtSchoolSupplementaryOrder.GrandTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBalanceNull() As Boolean
            Return Me.IsNull(Me.tabledtSchoolSupplementaryOrder.BalanceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBalanceNull()
            Me(Me.tabledtSchoolSupplementaryOrder.BalanceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchoolNameNull() As Boolean
            Return Me.IsNull(Me.tabledtSchoolSupplementaryOrder.SchoolNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchoolNameNull()
            Me(Me.tabledtSchoolSupplementaryOrder.SchoolNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDistrictNull() As Boolean
            Return Me.IsNull(Me.tabledtSchoolSupplementaryOrder.DistrictColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDistrictNull()
            Me(Me.tabledtSchoolSupplementaryOrder.DistrictColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAreaOfficeNull() As Boolean
            Return Me.IsNull(Me.tabledtSchoolSupplementaryOrder.AreaOfficeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAreaOfficeNull()
            Me(Me.tabledtSchoolSupplementaryOrder.AreaOfficeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReportNameNull() As Boolean
            Return Me.IsNull(Me.tabledtSchoolSupplementaryOrder.ReportNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReportNameNull()
            Me(Me.tabledtSchoolSupplementaryOrder.ReportNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNosNull() As Boolean
            Return Me.IsNull(Me.tabledtSchoolSupplementaryOrder.NosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNosNull()
            Me(Me.tabledtSchoolSupplementaryOrder.NosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAmountSpentNull() As Boolean
            Return Me.IsNull(Me.tabledtSchoolSupplementaryOrder.AmountSpentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAmountSpentNull()
            Me(Me.tabledtSchoolSupplementaryOrder.AmountSpentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUploadDateNull() As Boolean
            Return Me.IsNull(Me.tabledtSchoolSupplementaryOrder.UploadDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUploadDateNull()
            Me(Me.tabledtSchoolSupplementaryOrder.UploadDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUploadVersionNull() As Boolean
            Return Me.IsNull(Me.tabledtSchoolSupplementaryOrder.UploadVersionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUploadVersionNull()
            Me(Me.tabledtSchoolSupplementaryOrder.UploadVersionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class dtSchoolDetailsRow
        Inherits Global.System.Data.DataRow
        
        Private tabledtSchoolDetails As dtSchoolDetailsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtSchoolDetails = CType(Me.Table,dtSchoolDetailsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmisNo() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSchoolDetails.EmisNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmisNo' in table 'dtSchoolDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSchoolDetails.EmisNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchoolName() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSchoolDetails.SchoolNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchoolName' in table 'dtSchoolDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSchoolDetails.SchoolNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubDistict() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSchoolDetails.SubDistictColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubDistict' in table 'dtSchoolDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSchoolDetails.SubDistictColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Circuit() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSchoolDetails.CircuitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Circuit' in table 'dtSchoolDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSchoolDetails.CircuitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LearnerNo() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSchoolDetails.LearnerNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LearnerNo' in table 'dtSchoolDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSchoolDetails.LearnerNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NoPromotion() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSchoolDetails.NoPromotionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NoPromotion' in table 'dtSchoolDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSchoolDetails.NoPromotionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NoSubjects() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSchoolDetails.NoSubjectsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NoSubjects' in table 'dtSchoolDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSchoolDetails.NoSubjectsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NoClass() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSchoolDetails.NoClassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NoClass' in table 'dtSchoolDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSchoolDetails.NoClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LuritsApprov() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSchoolDetails.LuritsApprovColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LuritsApprov' in table 'dtSchoolDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSchoolDetails.LuritsApprovColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Result() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSchoolDetails.ResultColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Result' in table 'dtSchoolDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSchoolDetails.ResultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmisNoNull() As Boolean
            Return Me.IsNull(Me.tabledtSchoolDetails.EmisNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmisNoNull()
            Me(Me.tabledtSchoolDetails.EmisNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchoolNameNull() As Boolean
            Return Me.IsNull(Me.tabledtSchoolDetails.SchoolNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchoolNameNull()
            Me(Me.tabledtSchoolDetails.SchoolNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSubDistictNull() As Boolean
            Return Me.IsNull(Me.tabledtSchoolDetails.SubDistictColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSubDistictNull()
            Me(Me.tabledtSchoolDetails.SubDistictColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCircuitNull() As Boolean
            Return Me.IsNull(Me.tabledtSchoolDetails.CircuitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCircuitNull()
            Me(Me.tabledtSchoolDetails.CircuitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLearnerNoNull() As Boolean
            Return Me.IsNull(Me.tabledtSchoolDetails.LearnerNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLearnerNoNull()
            Me(Me.tabledtSchoolDetails.LearnerNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoPromotionNull() As Boolean
            Return Me.IsNull(Me.tabledtSchoolDetails.NoPromotionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoPromotionNull()
            Me(Me.tabledtSchoolDetails.NoPromotionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoSubjectsNull() As Boolean
            Return Me.IsNull(Me.tabledtSchoolDetails.NoSubjectsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoSubjectsNull()
            Me(Me.tabledtSchoolDetails.NoSubjectsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoClassNull() As Boolean
            Return Me.IsNull(Me.tabledtSchoolDetails.NoClassColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoClassNull()
            Me(Me.tabledtSchoolDetails.NoClassColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLuritsApprovNull() As Boolean
            Return Me.IsNull(Me.tabledtSchoolDetails.LuritsApprovColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLuritsApprovNull()
            Me(Me.tabledtSchoolDetails.LuritsApprovColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsResultNull() As Boolean
            Return Me.IsNull(Me.tabledtSchoolDetails.ResultColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetResultNull()
            Me(Me.tabledtSchoolDetails.ResultColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtSchoolListRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtSchoolList = CType(Me.Table,dtSchoolListDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmisCode() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSchoolList.EmisCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmisCode' in table 'dtSchoolList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSchoolList.EmisCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchoolName() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSchoolList.SchoolNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchoolName' in table 'dtSchoolList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSchoolList.SchoolNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Region() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSchoolList.RegionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Region' in table 'dtSchoolList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSchoolList.RegionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property District() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSchoolList.DistrictColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'District' in table 'dtSchoolList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSchoolList.DistrictColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Circuit() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSchoolList.CircuitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Circuit' in table 'dtSchoolList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSchoolList.CircuitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LearnerNo() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSchoolList.LearnerNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LearnerNo' in table 'dtSchoolList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSchoolList.LearnerNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LearnerPromo() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSchoolList.LearnerPromoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LearnerPromo' in table 'dtSchoolList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSchoolList.LearnerPromoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LearnerClass() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSchoolList.LearnerClassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LearnerClass' in table 'dtSchoolList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSchoolList.LearnerClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LuritsApproved() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSchoolList.LuritsApprovedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LuritsApproved' in table 'dtSchoolList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSchoolList.LuritsApprovedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AsignSubjects() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSchoolList.AsignSubjectsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AsignSubjects' in table 'dtSchoolList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSchoolList.AsignSubjectsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Result() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSchoolList.ResultColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Result' in table 'dtSchoolList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSchoolList.ResultColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
