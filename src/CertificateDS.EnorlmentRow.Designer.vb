Partial Public Class CertificateDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EnorlmentRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GRRFemale() As String
            Get
                Try 
                    Return CType(Me(Me.tableEnorlment.GRRFemaleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GRRFemale' in table 'Enorlment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnorlment.GRRFemaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GR1Male() As String
            Get
                Try 
                    Return CType(Me(Me.tableEnorlment.GR1MaleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GR1Male' in table 'Enorlment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnorlment.GR1MaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GR1Female() As String
            Get
                Try 
                    Return CType(Me(Me.tableEnorlment.GR1FemaleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GR1Female' in table 'Enorlment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnorlment.GR1FemaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GR2Male() As String
            Get
                Try 
                    Return CType(Me(Me.tableEnorlment.GR2MaleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GR2Male' in table 'Enorlment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnorlment.GR2MaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GR2Female() As String
            Get
                Try 
                    Return CType(Me(Me.tableEnorlment.GR2FemaleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GR2Female' in table 'Enorlment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnorlment.GR2FemaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GR3Male() As String
            Get
                Try 
                    Return CType(Me(Me.tableEnorlment.GR3MaleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GR3Male' in table 'Enorlment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnorlment.GR3MaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GR3Female() As String
            Get
                Try 
                    Return CType(Me(Me.tableEnorlment.GR3FemaleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GR3Female' in table 'Enorlment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnorlment.GR3FemaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GR4Male() As String
            Get
                Try 
                    Return CType(Me(Me.tableEnorlment.GR4MaleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GR4Male' in table 'Enorlment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnorlment.GR4MaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GR4Female() As String
            Get
                Try 
                    Return CType(Me(Me.tableEnorlment.GR4FemaleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GR4Female' in table 'Enorlment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnorlment.GR4FemaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GR5Male() As String
            Get
                Try 
                    Return CType(Me(Me.tableEnorlment.GR5MaleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GR5Male' in table 'Enorlment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnorlment.GR5MaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GR5Female() As String
            Get
                Try 
                    Return CType(Me(Me.tableEnorlment.GR5FemaleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GR5Female' in table 'Enorlment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnorlment.GR5FemaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GR6Male() As String
            Get
                Try 
                    Return CType(Me(Me.tableEnorlment.GR6MaleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GR6Male' in table 'Enorlment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnorlment.GR6MaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Gr6Female() As String
            Get
                Try 
                    Return CType(Me(Me.tableEnorlment.Gr6FemaleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GR6Female' in table 'Enorlment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnorlment.Gr6FemaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GR7Male() As String
            Get
                Try 
                    Return CType(Me(Me.tableEnorlment.GR7MaleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GR7Male' in table 'Enorlment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnorlment.GR7MaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GR7Female() As String
            Get
                Try 
                    Return CType(Me(Me.tableEnorlment.GR7FemaleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GR7Female' in table 'Enorlment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnorlment.GR7FemaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GR8Male() As String
            Get
                Try 
                    Return CType(Me(Me.tableEnorlment.GR8MaleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GR8Male' in table 'Enorlment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnorlment.GR8MaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GR8Female() As String
            Get
                Try 
                    Return CType(Me(Me.tableEnorlment.GR8FemaleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GR8Female' in table 'Enorlment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnorlment.GR8FemaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GR9Male() As String
            Get
                Try 
                    Return CType(Me(Me.tableEnorlment.GR9MaleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GR9Male' in table 'Enorlment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnorlment.GR9MaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GR9Female() As String
            Get
                Try 
                    Return CType(Me(Me.tableEnorlment.GR9FemaleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GR9Female' in table 'Enorlment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnorlment.GR9FemaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GR10Male() As String
            Get
                Try 
                    Return CType(Me(Me.tableEnorlment.GR10MaleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GR10Male' in table 'Enorlment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnorlment.GR10MaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GR10Female() As String
            Get
                Try 
                    Return CType(Me(Me.tableEnorlment.GR10FemaleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GR10Female' in table 'Enorlment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnorlment.GR10FemaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GR11Male() As String
            Get
                Try 
                    Return CType(Me(Me.tableEnorlment.GR11MaleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GR11Male' in table 'Enorlment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnorlment.GR11MaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GR11Female() As String
            Get
                Try 
                    Return CType(Me(Me.tableEnorlment.GR11FemaleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GR11Female' in table 'Enorlment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnorlment.GR11FemaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GR12Male() As String
            Get
                Try 
                    Return CType(Me(Me.tableEnorlment.GR12MaleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GR12Male' in table 'Enorlment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnorlment.GR12MaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GR12Female() As String
            Get
                Try 
                    Return CType(Me(Me.tableEnorlment.GR12FemaleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GR12Female' in table 'Enorlment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnorlment.GR12FemaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotGRR() As String
            Get
                Try 
                    Return CType(Me(Me.tableEnorlment.TotGRRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotGRR' in table 'Enorlment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnorlment.TotGRRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotGR1() As String
            Get
                Try 
                    Return CType(Me(Me.tableEnorlment.TotGR1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotGR1' in table 'Enorlment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnorlment.TotGR1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotGR2() As String
            Get
                Try 
                    Return CType(Me(Me.tableEnorlment.TotGR2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotGR2' in table 'Enorlment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnorlment.TotGR2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotGR3() As String
            Get
                Try 
                    Return CType(Me(Me.tableEnorlment.TotGR3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotGR3' in table 'Enorlment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnorlment.TotGR3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotGr4() As String
            Get
                Try 
                    Return CType(Me(Me.tableEnorlment.TotGr4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotGR4' in table 'Enorlment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnorlment.TotGr4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotGr5() As String
            Get
                Try 
                    Return CType(Me(Me.tableEnorlment.TotGr5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotGR5' in table 'Enorlment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnorlment.TotGr5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotGr6() As String
            Get
                Try 
                    Return CType(Me(Me.tableEnorlment.TotGr6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotGR6' in table 'Enorlment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnorlment.TotGr6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotGr7() As String
            Get
                Try 
                    Return CType(Me(Me.tableEnorlment.TotGr7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotGR7' in table 'Enorlment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnorlment.TotGr7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotGR8() As String
            Get
                Try 
                    Return CType(Me(Me.tableEnorlment.TotGR8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotGR8' in table 'Enorlment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnorlment.TotGR8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotGR9() As String
            Get
                Try 
                    Return CType(Me(Me.tableEnorlment.TotGR9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotGR9' in table 'Enorlment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnorlment.TotGR9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotGR10() As String
            Get
                Try 
                    Return CType(Me(Me.tableEnorlment.TotGR10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotGR10' in table 'Enorlment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnorlment.TotGR10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotGR11() As String
            Get
                Try 
                    Return CType(Me(Me.tableEnorlment.TotGR11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotGR11' in table 'Enorlment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnorlment.TotGR11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotGR12() As String
            Get
                Try 
                    Return CType(Me(Me.tableEnorlment.TotGR12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotGR12' in table 'Enorlment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnorlment.TotGR12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGRRMaleNull() As Boolean
            Return Me.IsNull(Me.tableEnorlment.GRRMaleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGRRMaleNull()
            Me(Me.tableEnorlment.GRRMaleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGRRFemaleNull() As Boolean
            Return Me.IsNull(Me.tableEnorlment.GRRFemaleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGRRFemaleNull()
            Me(Me.tableEnorlment.GRRFemaleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGR1MaleNull() As Boolean
            Return Me.IsNull(Me.tableEnorlment.GR1MaleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGR1MaleNull()
            Me(Me.tableEnorlment.GR1MaleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGR1FemaleNull() As Boolean
            Return Me.IsNull(Me.tableEnorlment.GR1FemaleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGR1FemaleNull()
            Me(Me.tableEnorlment.GR1FemaleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGR2MaleNull() As Boolean
            Return Me.IsNull(Me.tableEnorlment.GR2MaleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGR2MaleNull()
            Me(Me.tableEnorlment.GR2MaleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGR2FemaleNull() As Boolean
            Return Me.IsNull(Me.tableEnorlment.GR2FemaleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGR2FemaleNull()
            Me(Me.tableEnorlment.GR2FemaleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGR3MaleNull() As Boolean
            Return Me.IsNull(Me.tableEnorlment.GR3MaleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGR3MaleNull()
            Me(Me.tableEnorlment.GR3MaleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGR3FemaleNull() As Boolean
            Return Me.IsNull(Me.tableEnorlment.GR3FemaleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGR3FemaleNull()
            Me(Me.tableEnorlment.GR3FemaleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGR4MaleNull() As Boolean
            Return Me.IsNull(Me.tableEnorlment.GR4MaleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGR4MaleNull()
            Me(Me.tableEnorlment.GR4MaleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGR4FemaleNull() As Boolean
            Return Me.IsNull(Me.tableEnorlment.GR4FemaleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGR4FemaleNull()
            Me(Me.tableEnorlment.GR4FemaleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGR5MaleNull() As Boolean
            Return Me.IsNull(Me.tableEnorlment.GR5MaleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGR5MaleNull()
            Me(Me.tableEnorlment.GR5MaleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGR5FemaleNull() As Boolean
            Return Me.IsNull(Me.tableEnorlment.GR5FemaleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGR5FemaleNull()
            Me(Me.tableEnorlment.GR5FemaleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGR6MaleNull() As Boolean
            Return Me.IsNull(Me.tableEnorlment.GR6MaleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGR6MaleNull()
            Me(Me.tableEnorlment.GR6MaleColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
