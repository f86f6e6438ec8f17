Partial Public Class MYDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PrintLeaveRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FRLStartDate() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrintLeave.FRLStartDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FRLStartDate' in table 'PrintLeave' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintLeave.FRLStartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FRLEndDate() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrintLeave.FRLEndDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FRLEndDate' in table 'PrintLeave' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintLeave.FRLEndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FRLDays() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrintLeave.FRLDaysColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FRLDays' in table 'PrintLeave' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintLeave.FRLDaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PNLStartDate() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrintLeave.PNLStartDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PNLStartDate' in table 'PrintLeave' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintLeave.PNLStartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PNLEndDate() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrintLeave.PNLEndDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PNLEndDate' in table 'PrintLeave' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintLeave.PNLEndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PNLDays() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrintLeave.PNLDaysColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PNLDays' in table 'PrintLeave' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintLeave.PNLDaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SPLStartDate() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrintLeave.SPLStartDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SPLStartDate' in table 'PrintLeave' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintLeave.SPLStartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SPLEndDate() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrintLeave.SPLEndDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SPLEndDate' in table 'PrintLeave' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintLeave.SPLEndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SPLDays() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrintLeave.SPLDaysColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SPLDays' in table 'PrintLeave' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintLeave.SPLDaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOBStartDate() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrintLeave.UOBStartDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOBStartDate' in table 'PrintLeave' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintLeave.UOBStartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOBEndDate() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrintLeave.UOBEndDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOBEndDate' in table 'PrintLeave' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintLeave.UOBEndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOBDays() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrintLeave.UOBDaysColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOBDays' in table 'PrintLeave' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintLeave.UOBDaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USSStartDate() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrintLeave.USSStartDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USSStartDate' in table 'PrintLeave' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintLeave.USSStartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USSEndDate() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrintLeave.USSEndDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USSEndDate' in table 'PrintLeave' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintLeave.USSEndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USSDays() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrintLeave.USSDaysColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USSDays' in table 'PrintLeave' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintLeave.USSDaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ULStartDate() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrintLeave.ULStartDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ULStartDate' in table 'PrintLeave' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintLeave.ULStartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ULEndDate() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrintLeave.ULEndDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ULEndDate' in table 'PrintLeave' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintLeave.ULEndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UDDays() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrintLeave.UDDaysColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UDDays' in table 'PrintLeave' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintLeave.UDDaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MLStartDate() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrintLeave.MLStartDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MLStartDate' in table 'PrintLeave' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintLeave.MLStartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MLEndDate() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrintLeave.MLEndDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MLEndDate' in table 'PrintLeave' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintLeave.MLEndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MLDays() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrintLeave.MLDaysColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MLDays' in table 'PrintLeave' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintLeave.MLDaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TheDate() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrintLeave.TheDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TheDate' in table 'PrintLeave' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintLeave.TheDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BarCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrintLeave.BarCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BarCode' in table 'PrintLeave' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintLeave.BarCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrintLeave.AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address' in table 'PrintLeave' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintLeave.AddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tel() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrintLeave.TelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tel' in table 'PrintLeave' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintLeave.TelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OtherSPLStartDate() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrintLeave.OtherSPLStartDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherSPLStartDate' in table 'PrintLeave' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintLeave.OtherSPLStartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OtherSPLEndDate() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrintLeave.OtherSPLEndDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherSPLEndDate' in table 'PrintLeave' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintLeave.OtherSPLEndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OtherSPLDays() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrintLeave.OtherSPLDaysColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherSPLDays' in table 'PrintLeave' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintLeave.OtherSPLDaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OtherSPLName() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrintLeave.OtherSPLNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherSPLName' in table 'PrintLeave' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintLeave.OtherSPLNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SPLName() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrintLeave.SPLNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SPLName' in table 'PrintLeave' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintLeave.SPLNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property test() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrintLeave.testColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'test' in table 'PrintLeave' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintLeave.testColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Unpaid() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrintLeave.UnpaidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unpaid' in table 'PrintLeave' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintLeave.UnpaidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DataColumn2() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrintLeave.DataColumn2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DataColumn2' in table 'PrintLeave' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintLeave.DataColumn2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DataColumn3() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrintLeave.DataColumn3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DataColumn3' in table 'PrintLeave' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintLeave.DataColumn3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPersalNumberNull() As Boolean
            Return Me.IsNull(Me.tablePrintLeave.PersalNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPersalNumberNull()
            Me(Me.tablePrintLeave.PersalNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBarcodeIDNull() As Boolean
            Return Me.IsNull(Me.tablePrintLeave.BarcodeIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBarcodeIDNull()
            Me(Me.tablePrintLeave.BarcodeIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSNameNull() As Boolean
            Return Me.IsNull(Me.tablePrintLeave.SNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSNameNull()
            Me(Me.tablePrintLeave.SNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInitialsNull() As Boolean
            Return Me.IsNull(Me.tablePrintLeave.InitialsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInitialsNull()
            Me(Me.tablePrintLeave.InitialsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLeaveTypeNull() As Boolean
            Return Me.IsNull(Me.tablePrintLeave.LeaveTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLeaveTypeNull()
            Me(Me.tablePrintLeave.LeaveTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStartDateNull() As Boolean
            Return Me.IsNull(Me.tablePrintLeave.StartDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStartDateNull()
            Me(Me.tablePrintLeave.StartDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEndDateNull() As Boolean
            Return Me.IsNull(Me.tablePrintLeave.EndDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEndDateNull()
            Me(Me.tablePrintLeave.EndDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLeaveDaysNull() As Boolean
            Return Me.IsNull(Me.tablePrintLeave.LeaveDaysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLeaveDaysNull()
            Me(Me.tablePrintLeave.LeaveDaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInstitutionNull() As Boolean
            Return Me.IsNull(Me.tablePrintLeave.InstitutionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInstitutionNull()
            Me(Me.tablePrintLeave.InstitutionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsALStartDateNull() As Boolean
            Return Me.IsNull(Me.tablePrintLeave.ALStartDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetALStartDateNull()
            Me(Me.tablePrintLeave.ALStartDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsALEndDateNull() As Boolean
            Return Me.IsNull(Me.tablePrintLeave.ALEndDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetALEndDateNull()
            Me(Me.tablePrintLeave.ALEndDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsALDaysNull() As Boolean
            Return Me.IsNull(Me.tablePrintLeave.ALDaysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetALDaysNull()
            Me(Me.tablePrintLeave.ALDaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSLStartDateNull() As Boolean
            Return Me.IsNull(Me.tablePrintLeave.SLStartDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSLStartDateNull()
            Me(Me.tablePrintLeave.SLStartDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSLEndDateNull() As Boolean
            Return Me.IsNull(Me.tablePrintLeave.SLEndDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSLEndDateNull()
            Me(Me.tablePrintLeave.SLEndDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSLDaysNull() As Boolean
            Return Me.IsNull(Me.tablePrintLeave.SLDaysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSLDaysNull()
            Me(Me.tablePrintLeave.SLDaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOIDStartDateNull() As Boolean
            Return Me.IsNull(Me.tablePrintLeave.OIDStartDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOIDStartDateNull()
            Me(Me.tablePrintLeave.OIDStartDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOIDEndDateNull() As Boolean
            Return Me.IsNull(Me.tablePrintLeave.OIDEndDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOIDEndDateNull()
            Me(Me.tablePrintLeave.OIDEndDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOIDDaysNull() As Boolean
            Return Me.IsNull(Me.tablePrintLeave.OIDDaysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOIDDaysNull()
            Me(Me.tablePrintLeave.OIDDaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsADLStartDateNull() As Boolean
            Return Me.IsNull(Me.tablePrintLeave.ADLStartDateColumn)
        End Function
        
    End Class
    
End Class
