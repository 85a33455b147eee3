Option Strict Off
Option Explicit On

Partial Public Class BRAVANIADataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ItemsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Parent() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableItems.ParentColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Parent' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.ParentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableItems.UserIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserID' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.UserIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableItems.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Name' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StartTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableItems.StartTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StartTime' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.StartTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EndTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableItems.EndTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EndTime' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.EndTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Latitude() As Double
            Get
                Try 
                    Return CType(Me(Me.tableItems.LatitudeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Latitude' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.LatitudeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Longitude() As Double
            Get
                Try 
                    Return CType(Me(Me.tableItems.LongitudeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Longitude' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.LongitudeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AvgSpeed() As Double
            Get
                Try 
                    Return CType(Me(Me.tableItems.AvgSpeedColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AvgSpeed' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.AvgSpeedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Distance() As Double
            Get
                Try 
                    Return CType(Me(Me.tableItems.DistanceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Distance' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.DistanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MaxSpeed() As Double
            Get
                Try 
                    Return CType(Me(Me.tableItems.MaxSpeedColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MaxSpeed' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.MaxSpeedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Altitude() As Double
            Get
                Try 
                    Return CType(Me(Me.tableItems.AltitudeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Altitude' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.AltitudeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Notes() As String
            Get
                Try 
                    Return CType(Me(Me.tableItems.NotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Notes' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.NotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AllowDelete() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableItems.AllowDeleteColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AllowDelete' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.AllowDeleteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AllowMove() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableItems.AllowMoveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AllowMove' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.AllowMoveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property i_custom1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableItems.i_custom1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'i_custom1' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.i_custom1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property i_custom2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableItems.i_custom2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'i_custom2' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.i_custom2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property i_custom3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableItems.i_custom3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'i_custom3' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.i_custom3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property i_custom4() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableItems.i_custom4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'i_custom4' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.i_custom4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property i_custom5() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableItems.i_custom5Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'i_custom5' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.i_custom5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property i_custom6() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableItems.i_custom6Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'i_custom6' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.i_custom6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property i_custom7() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableItems.i_custom7Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'i_custom7' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.i_custom7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property i_custom8() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableItems.i_custom8Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'i_custom8' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.i_custom8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property i_custom9() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableItems.i_custom9Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'i_custom9' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.i_custom9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property i_custom10() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableItems.i_custom10Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'i_custom10' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.i_custom10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property i_custom11() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableItems.i_custom11Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'i_custom11' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.i_custom11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property i_custom12() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableItems.i_custom12Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'i_custom12' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.i_custom12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property i_custom13() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableItems.i_custom13Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'i_custom13' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.i_custom13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property i_custom14() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableItems.i_custom14Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'i_custom14' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.i_custom14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property i_custom15() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableItems.i_custom15Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'i_custom15' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.i_custom15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property i_custom16() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableItems.i_custom16Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'i_custom16' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.i_custom16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property i_custom17() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableItems.i_custom17Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'i_custom17' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.i_custom17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property i_custom18() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableItems.i_custom18Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'i_custom18' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.i_custom18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property i_custom19() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableItems.i_custom19Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'i_custom19' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.i_custom19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property i_custom20() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableItems.i_custom20Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'i_custom20' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.i_custom20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property i_custom21() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableItems.i_custom21Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'i_custom21' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.i_custom21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property i_custom22() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableItems.i_custom22Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'i_custom22' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.i_custom22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property t_custom1() As String
            Get
                Try 
                    Return CType(Me(Me.tableItems.t_custom1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't_custom1' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.t_custom1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property t_custom2() As String
            Get
                Try 
                    Return CType(Me(Me.tableItems.t_custom2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't_custom2' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.t_custom2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property t_custom3() As String
            Get
                Try 
                    Return CType(Me(Me.tableItems.t_custom3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't_custom3' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.t_custom3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property t_custom4() As String
            Get
                Try 
                    Return CType(Me(Me.tableItems.t_custom4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't_custom4' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.t_custom4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property t_custom5() As String
            Get
                Try 
                    Return CType(Me(Me.tableItems.t_custom5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't_custom5' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.t_custom5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property t_custom6() As String
            Get
                Try 
                    Return CType(Me(Me.tableItems.t_custom6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't_custom6' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.t_custom6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property t_custom7() As String
            Get
                Try 
                    Return CType(Me(Me.tableItems.t_custom7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't_custom7' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.t_custom7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property t_custom8() As String
            Get
                Try 
                    Return CType(Me(Me.tableItems.t_custom8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't_custom8' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.t_custom8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property t_custom9() As String
            Get
                Try 
                    Return CType(Me(Me.tableItems.t_custom9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't_custom9' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.t_custom9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property t_custom10() As String
            Get
                Try 
                    Return CType(Me(Me.tableItems.t_custom10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't_custom10' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.t_custom10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property t_custom11() As String
            Get
                Try 
                    Return CType(Me(Me.tableItems.t_custom11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't_custom11' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.t_custom11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property d_custom1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableItems.d_custom1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'd_custom1' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.d_custom1Column) = value
            End Set
        End Property
        
    End Class
    
End Class
