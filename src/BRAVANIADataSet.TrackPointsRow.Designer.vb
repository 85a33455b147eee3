Option Strict Off
Option Explicit On

Partial Public Class BRAVANIADataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ItemsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Seti_custom25Null()
            Me(Me.tableItems.i_custom25Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isi_custom26Null() As Boolean
            Return Me.IsNull(Me.tableItems.i_custom26Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Seti_custom26Null()
            Me(Me.tableItems.i_custom26Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isd_custom18Null() As Boolean
            Return Me.IsNull(Me.tableItems.d_custom18Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setd_custom18Null()
            Me(Me.tableItems.d_custom18Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isd_custom19Null() As Boolean
            Return Me.IsNull(Me.tableItems.d_custom19Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setd_custom19Null()
            Me(Me.tableItems.d_custom19Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isd_custom20Null() As Boolean
            Return Me.IsNull(Me.tableItems.d_custom20Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setd_custom20Null()
            Me(Me.tableItems.d_custom20Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isd_custom21Null() As Boolean
            Return Me.IsNull(Me.tableItems.d_custom21Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setd_custom21Null()
            Me(Me.tableItems.d_custom21Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isd_custom22Null() As Boolean
            Return Me.IsNull(Me.tableItems.d_custom22Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setd_custom22Null()
            Me(Me.tableItems.d_custom22Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isi_custom27Null() As Boolean
            Return Me.IsNull(Me.tableItems.i_custom27Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Seti_custom27Null()
            Me(Me.tableItems.i_custom27Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isi_custom28Null() As Boolean
            Return Me.IsNull(Me.tableItems.i_custom28Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Seti_custom28Null()
            Me(Me.tableItems.i_custom28Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isi_custom29Null() As Boolean
            Return Me.IsNull(Me.tableItems.i_custom29Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Seti_custom29Null()
            Me(Me.tableItems.i_custom29Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isi_custom30Null() As Boolean
            Return Me.IsNull(Me.tableItems.i_custom30Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Seti_custom30Null()
            Me(Me.tableItems.i_custom30Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isi_custom31Null() As Boolean
            Return Me.IsNull(Me.tableItems.i_custom31Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Seti_custom31Null()
            Me(Me.tableItems.i_custom31Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ist_custom13Null() As Boolean
            Return Me.IsNull(Me.tableItems.t_custom13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sett_custom13Null()
            Me(Me.tableItems.t_custom13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ist_custom14Null() As Boolean
            Return Me.IsNull(Me.tableItems.t_custom14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sett_custom14Null()
            Me(Me.tableItems.t_custom14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ist_custom15Null() As Boolean
            Return Me.IsNull(Me.tableItems.t_custom15Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sett_custom15Null()
            Me(Me.tableItems.t_custom15Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isd_custom23Null() As Boolean
            Return Me.IsNull(Me.tableItems.d_custom23Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setd_custom23Null()
            Me(Me.tableItems.d_custom23Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isd_custom24Null() As Boolean
            Return Me.IsNull(Me.tableItems.d_custom24Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setd_custom24Null()
            Me(Me.tableItems.d_custom24Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isd_custom25Null() As Boolean
            Return Me.IsNull(Me.tableItems.d_custom25Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setd_custom25Null()
            Me(Me.tableItems.d_custom25Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isi_custom32Null() As Boolean
            Return Me.IsNull(Me.tableItems.i_custom32Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Seti_custom32Null()
            Me(Me.tableItems.i_custom32Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isi_custom33Null() As Boolean
            Return Me.IsNull(Me.tableItems.i_custom33Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Seti_custom33Null()
            Me(Me.tableItems.i_custom33Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isi_custom34Null() As Boolean
            Return Me.IsNull(Me.tableItems.i_custom34Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Seti_custom34Null()
            Me(Me.tableItems.i_custom34Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isi_custom35Null() As Boolean
            Return Me.IsNull(Me.tableItems.i_custom35Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Seti_custom35Null()
            Me(Me.tableItems.i_custom35Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isi_custom36Null() As Boolean
            Return Me.IsNull(Me.tableItems.i_custom36Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Seti_custom36Null()
            Me(Me.tableItems.i_custom36Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsT_CUSTOM16Null() As Boolean
            Return Me.IsNull(Me.tableItems.T_CUSTOM16Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetT_CUSTOM16Null()
            Me(Me.tableItems.T_CUSTOM16Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetBookmarksRows() As BookmarksRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("LogIdFK")),BookmarksRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTrackPointsRows() As TrackPointsRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("ItemsTrackPoints")),TrackPointsRow())
        End Function
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TrackPointsRow
        Inherits Global.System.Data.DataRow
        
        Private tableTrackPoints As TrackPointsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTrackPoints = CType(Me.Table,TrackPointsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TrackPointID() As Integer
            Get
                Return CType(Me(Me.tableTrackPoints.TrackPointIDColumn),Integer)
            End Get
            Set
                Me(Me.tableTrackPoints.TrackPointIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LogID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTrackPoints.LogIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LogID' in table 'TrackPoints' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrackPoints.LogIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PointTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTrackPoints.PointTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PointTime' in table 'TrackPoints' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrackPoints.PointTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SampleTime() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTrackPoints.SampleTimeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SampleTime' in table 'TrackPoints' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrackPoints.SampleTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Latitude() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTrackPoints.LatitudeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Latitude' in table 'TrackPoints' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrackPoints.LatitudeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Longitude() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTrackPoints.LongitudeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Longitude' in table 'TrackPoints' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrackPoints.LongitudeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Altitude() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTrackPoints.AltitudeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Altitude' in table 'TrackPoints' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrackPoints.AltitudeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VertSpeed() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTrackPoints.VertSpeedColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VertSpeed' in table 'TrackPoints' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrackPoints.VertSpeedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HorizSpeed() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTrackPoints.HorizSpeedColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HorizSpeed' in table 'TrackPoints' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrackPoints.HorizSpeedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TrueHeading() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTrackPoints.TrueHeadingColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TrueHeading' in table 'TrackPoints' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrackPoints.TrueHeadingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FOM() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTrackPoints.FOMColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FOM' in table 'TrackPoints' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrackPoints.FOMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Inclination() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTrackPoints.InclinationColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Inclination' in table 'TrackPoints' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrackPoints.InclinationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Note() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrackPoints.NoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Note' in table 'TrackPoints' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrackPoints.NoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Type() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTrackPoints.TypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Type' in table 'TrackPoints' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrackPoints.TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property d_custom1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTrackPoints.d_custom1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'd_custom1' in table 'TrackPoints' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrackPoints.d_custom1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property d_custom2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTrackPoints.d_custom2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'd_custom2' in table 'TrackPoints' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrackPoints.d_custom2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property d_custom3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTrackPoints.d_custom3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'd_custom3' in table 'TrackPoints' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrackPoints.d_custom3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Temperature() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTrackPoints.TemperatureColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Temperature' in table 'TrackPoints' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrackPoints.TemperatureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property i_custom1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTrackPoints.i_custom1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'i_custom1' in table 'TrackPoints' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrackPoints.i_custom1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property d_custom4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTrackPoints.d_custom4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'd_custom4' in table 'TrackPoints' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrackPoints.d_custom4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property d_custom5() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTrackPoints.d_custom5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'd_custom5' in table 'TrackPoints' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrackPoints.d_custom5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ItemsRow() As ItemsRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("ItemsTrackPoints")),ItemsRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("ItemsTrackPoints"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLogIDNull() As Boolean
            Return Me.IsNull(Me.tableTrackPoints.LogIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLogIDNull()
            Me(Me.tableTrackPoints.LogIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPointTimeNull() As Boolean
            Return Me.IsNull(Me.tableTrackPoints.PointTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPointTimeNull()
            Me(Me.tableTrackPoints.PointTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSampleTimeNull() As Boolean
            Return Me.IsNull(Me.tableTrackPoints.SampleTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSampleTimeNull()
            Me(Me.tableTrackPoints.SampleTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLatitudeNull() As Boolean
            Return Me.IsNull(Me.tableTrackPoints.LatitudeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLatitudeNull()
            Me(Me.tableTrackPoints.LatitudeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLongitudeNull() As Boolean
            Return Me.IsNull(Me.tableTrackPoints.LongitudeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLongitudeNull()
            Me(Me.tableTrackPoints.LongitudeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAltitudeNull() As Boolean
            Return Me.IsNull(Me.tableTrackPoints.AltitudeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAltitudeNull()
            Me(Me.tableTrackPoints.AltitudeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVertSpeedNull() As Boolean
            Return Me.IsNull(Me.tableTrackPoints.VertSpeedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVertSpeedNull()
            Me(Me.tableTrackPoints.VertSpeedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHorizSpeedNull() As Boolean
            Return Me.IsNull(Me.tableTrackPoints.HorizSpeedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHorizSpeedNull()
            Me(Me.tableTrackPoints.HorizSpeedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTrueHeadingNull() As Boolean
            Return Me.IsNull(Me.tableTrackPoints.TrueHeadingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTrueHeadingNull()
            Me(Me.tableTrackPoints.TrueHeadingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFOMNull() As Boolean
            Return Me.IsNull(Me.tableTrackPoints.FOMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFOMNull()
            Me(Me.tableTrackPoints.FOMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInclinationNull() As Boolean
            Return Me.IsNull(Me.tableTrackPoints.InclinationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInclinationNull()
            Me(Me.tableTrackPoints.InclinationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoteNull() As Boolean
            Return Me.IsNull(Me.tableTrackPoints.NoteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoteNull()
            Me(Me.tableTrackPoints.NoteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTypeNull() As Boolean
            Return Me.IsNull(Me.tableTrackPoints.TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTypeNull()
            Me(Me.tableTrackPoints.TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isd_custom1Null() As Boolean
            Return Me.IsNull(Me.tableTrackPoints.d_custom1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setd_custom1Null()
            Me(Me.tableTrackPoints.d_custom1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isd_custom2Null() As Boolean
            Return Me.IsNull(Me.tableTrackPoints.d_custom2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setd_custom2Null()
            Me(Me.tableTrackPoints.d_custom2Column) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
