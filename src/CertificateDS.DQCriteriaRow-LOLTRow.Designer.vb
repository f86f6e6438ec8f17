Partial Public Class CertificateDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DQCriteriaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Circuit() As String
            Get
                Try 
                    Return CType(Me(Me.tableDQCriteria.CircuitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Circuit' in table 'DQCriteria' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDQCriteria.CircuitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LearnerNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableDQCriteria.LearnerNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LearnerNo' in table 'DQCriteria' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDQCriteria.LearnerNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LearnerPromo() As String
            Get
                Try 
                    Return CType(Me(Me.tableDQCriteria.LearnerPromoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LearnerPromo' in table 'DQCriteria' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDQCriteria.LearnerPromoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LearnerClass() As String
            Get
                Try 
                    Return CType(Me(Me.tableDQCriteria.LearnerClassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LearnerClass' in table 'DQCriteria' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDQCriteria.LearnerClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LuritsApproved() As String
            Get
                Try 
                    Return CType(Me(Me.tableDQCriteria.LuritsApprovedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LuritsApproved' in table 'DQCriteria' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDQCriteria.LuritsApprovedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AsignSubjects() As String
            Get
                Try 
                    Return CType(Me(Me.tableDQCriteria.AsignSubjectsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AsignSubjects' in table 'DQCriteria' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDQCriteria.AsignSubjectsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmisCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableDQCriteria.EmisCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmisCode' in table 'DQCriteria' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDQCriteria.EmisCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchoolName() As String
            Get
                Try 
                    Return CType(Me(Me.tableDQCriteria.SchoolNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchoolName' in table 'DQCriteria' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDQCriteria.SchoolNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Result() As String
            Get
                Try 
                    Return CType(Me(Me.tableDQCriteria.ResultColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Result' in table 'DQCriteria' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDQCriteria.ResultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SaceNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableDQCriteria.SaceNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SaceNo' in table 'DQCriteria' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDQCriteria.SaceNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TLoad() As String
            Get
                Try 
                    Return CType(Me(Me.tableDQCriteria.TLoadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TLoad' in table 'DQCriteria' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDQCriteria.TLoadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_RegionNull() As Boolean
            Return Me.IsNull(Me.tableDQCriteria.RegionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_RegionNull()
            Me(Me.tableDQCriteria.RegionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDistrictNull() As Boolean
            Return Me.IsNull(Me.tableDQCriteria.DistrictColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDistrictNull()
            Me(Me.tableDQCriteria.DistrictColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCircuitNull() As Boolean
            Return Me.IsNull(Me.tableDQCriteria.CircuitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCircuitNull()
            Me(Me.tableDQCriteria.CircuitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLearnerNoNull() As Boolean
            Return Me.IsNull(Me.tableDQCriteria.LearnerNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLearnerNoNull()
            Me(Me.tableDQCriteria.LearnerNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLearnerPromoNull() As Boolean
            Return Me.IsNull(Me.tableDQCriteria.LearnerPromoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLearnerPromoNull()
            Me(Me.tableDQCriteria.LearnerPromoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLearnerClassNull() As Boolean
            Return Me.IsNull(Me.tableDQCriteria.LearnerClassColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLearnerClassNull()
            Me(Me.tableDQCriteria.LearnerClassColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLuritsApprovedNull() As Boolean
            Return Me.IsNull(Me.tableDQCriteria.LuritsApprovedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLuritsApprovedNull()
            Me(Me.tableDQCriteria.LuritsApprovedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAsignSubjectsNull() As Boolean
            Return Me.IsNull(Me.tableDQCriteria.AsignSubjectsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAsignSubjectsNull()
            Me(Me.tableDQCriteria.AsignSubjectsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmisCodeNull() As Boolean
            Return Me.IsNull(Me.tableDQCriteria.EmisCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmisCodeNull()
            Me(Me.tableDQCriteria.EmisCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchoolNameNull() As Boolean
            Return Me.IsNull(Me.tableDQCriteria.SchoolNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchoolNameNull()
            Me(Me.tableDQCriteria.SchoolNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsResultNull() As Boolean
            Return Me.IsNull(Me.tableDQCriteria.ResultColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetResultNull()
            Me(Me.tableDQCriteria.ResultColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSaceNoNull() As Boolean
            Return Me.IsNull(Me.tableDQCriteria.SaceNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSaceNoNull()
            Me(Me.tableDQCriteria.SaceNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTLoadNull() As Boolean
            Return Me.IsNull(Me.tableDQCriteria.TLoadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTLoadNull()
            Me(Me.tableDQCriteria.TLoadColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class LOLTRow
        Inherits Global.System.Data.DataRow
        
        Private tableLOLT As LOLTDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLOLT = CType(Me.Table,LOLTDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DataColumn1() As String
            Get
                Try 
                    Return CType(Me(Me.tableLOLT.DataColumn1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DataColumn1' in table 'LOLT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLOLT.DataColumn1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DataColumn2() As String
            Get
                Try 
                    Return CType(Me(Me.tableLOLT.DataColumn2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DataColumn2' in table 'LOLT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLOLT.DataColumn2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DataColumn3() As String
            Get
                Try 
                    Return CType(Me(Me.tableLOLT.DataColumn3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DataColumn3' in table 'LOLT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLOLT.DataColumn3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DataColumn4() As String
            Get
                Try 
                    Return CType(Me(Me.tableLOLT.DataColumn4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DataColumn4' in table 'LOLT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLOLT.DataColumn4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DataColumn5() As String
            Get
                Try 
                    Return CType(Me(Me.tableLOLT.DataColumn5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DataColumn5' in table 'LOLT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLOLT.DataColumn5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DataColumn6() As String
            Get
                Try 
                    Return CType(Me(Me.tableLOLT.DataColumn6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DataColumn6' in table 'LOLT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLOLT.DataColumn6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DataColumn7() As String
            Get
                Try 
                    Return CType(Me(Me.tableLOLT.DataColumn7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DataColumn7' in table 'LOLT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLOLT.DataColumn7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DataColumn8() As String
            Get
                Try 
                    Return CType(Me(Me.tableLOLT.DataColumn8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DataColumn8' in table 'LOLT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLOLT.DataColumn8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DataColumn9() As String
            Get
                Try 
                    Return CType(Me(Me.tableLOLT.DataColumn9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DataColumn9' in table 'LOLT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLOLT.DataColumn9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DataColumn10() As String
            Get
                Try 
                    Return CType(Me(Me.tableLOLT.DataColumn10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DataColumn10' in table 'LOLT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLOLT.DataColumn10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DataColumn11() As String
            Get
                Try 
                    Return CType(Me(Me.tableLOLT.DataColumn11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DataColumn11' in table 'LOLT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLOLT.DataColumn11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DataColumn12() As String
            Get
                Try 
                    Return CType(Me(Me.tableLOLT.DataColumn12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DataColumn12' in table 'LOLT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLOLT.DataColumn12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DataColumn13() As String
            Get
                Try 
                    Return CType(Me(Me.tableLOLT.DataColumn13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DataColumn13' in table 'LOLT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLOLT.DataColumn13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DataColumn14() As String
            Get
                Try 
                    Return CType(Me(Me.tableLOLT.DataColumn14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DataColumn14' in table 'LOLT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLOLT.DataColumn14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DataColumn15() As String
            Get
                Try 
                    Return CType(Me(Me.tableLOLT.DataColumn15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DataColumn15' in table 'LOLT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLOLT.DataColumn15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DataColumn16() As String
            Get
                Try 
                    Return CType(Me(Me.tableLOLT.DataColumn16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DataColumn16' in table 'LOLT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLOLT.DataColumn16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DataColumn17() As String
            Get
                Try 
                    Return CType(Me(Me.tableLOLT.DataColumn17Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DataColumn17' in table 'LOLT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLOLT.DataColumn17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DataColumn18() As String
            Get
                Try 
                    Return CType(Me(Me.tableLOLT.DataColumn18Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DataColumn18' in table 'LOLT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLOLT.DataColumn18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DataColumn19() As String
            Get
                Try 
                    Return CType(Me(Me.tableLOLT.DataColumn19Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DataColumn19' in table 'LOLT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLOLT.DataColumn19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DataColumn20() As String
            Get
                Try 
                    Return CType(Me(Me.tableLOLT.DataColumn20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DataColumn20' in table 'LOLT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLOLT.DataColumn20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DataColumn21() As String
            Get
                Try 
                    Return CType(Me(Me.tableLOLT.DataColumn21Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DataColumn21' in table 'LOLT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLOLT.DataColumn21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DataColumn22() As String
            Get
                Try 
                    Return CType(Me(Me.tableLOLT.DataColumn22Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DataColumn22' in table 'LOLT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLOLT.DataColumn22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DataColumn23() As String
            Get
                Try 
                    Return CType(Me(Me.tableLOLT.DataColumn23Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DataColumn23' in table 'LOLT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLOLT.DataColumn23Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DataColumn24() As String
            Get
                Try 
                    Return CType(Me(Me.tableLOLT.DataColumn24Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DataColumn24' in table 'LOLT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLOLT.DataColumn24Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DataColumn25() As String
            Get
                Try 
                    Return CType(Me(Me.tableLOLT.DataColumn25Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DataColumn25' in table 'LOLT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLOLT.DataColumn25Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DataColumn26() As String
            Get
                Try 
                    Return CType(Me(Me.tableLOLT.DataColumn26Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DataColumn26' in table 'LOLT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLOLT.DataColumn26Column) = value
            End Set
        End Property
        
    End Class
    
End Class
