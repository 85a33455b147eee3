Option Strict Off
Option Explicit On

Partial Public Class BRAVANIADataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TrackPointsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnTrackPointID As Global.System.Data.DataColumn
        
        Private columnLogID As Global.System.Data.DataColumn
        
        Private columnPointTime As Global.System.Data.DataColumn
        
        Private columnSampleTime As Global.System.Data.DataColumn
        
        Private columnLatitude As Global.System.Data.DataColumn
        
        Private columnLongitude As Global.System.Data.DataColumn
        
        Private columnAltitude As Global.System.Data.DataColumn
        
        Private columnVertSpeed As Global.System.Data.DataColumn
        
        Private columnHorizSpeed As Global.System.Data.DataColumn
        
        Private columnTrueHeading As Global.System.Data.DataColumn
        
        Private columnFOM As Global.System.Data.DataColumn
        
        Private columnInclination As Global.System.Data.DataColumn
        
        Private columnNote As Global.System.Data.DataColumn
        
        Private columnType As Global.System.Data.DataColumn
        
        Private columnd_custom1 As Global.System.Data.DataColumn
        
        Private columnd_custom2 As Global.System.Data.DataColumn
        
        Private columnd_custom3 As Global.System.Data.DataColumn
        
        Private columnTemperature As Global.System.Data.DataColumn
        
        Private columni_custom1 As Global.System.Data.DataColumn
        
        Private columnd_custom4 As Global.System.Data.DataColumn
        
        Private columnd_custom5 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TrackPoints"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TrackPointIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrackPointID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LogIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PointTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPointTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SampleTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSampleTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LatitudeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLatitude
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LongitudeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLongitude
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AltitudeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAltitude
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VertSpeedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVertSpeed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HorizSpeedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHorizSpeed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TrueHeadingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrueHeading
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FOMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InclinationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInclination
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNote
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property d_custom1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnd_custom1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property d_custom2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnd_custom2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property d_custom3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnd_custom3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TemperatureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemperature
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property i_custom1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columni_custom1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property d_custom4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnd_custom4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property d_custom5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnd_custom5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TrackPointsRow
            Get
                Return CType(Me.Rows(index),TrackPointsRow)
            End Get
        End Property
        
        Public Event TrackPointsRowChanging As TrackPointsRowChangeEventHandler
        
        Public Event TrackPointsRowChanged As TrackPointsRowChangeEventHandler
        
        Public Event TrackPointsRowDeleting As TrackPointsRowChangeEventHandler
        
        Public Event TrackPointsRowDeleted As TrackPointsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTrackPointsRow(ByVal row As TrackPointsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTrackPointsRow( _
                    ByVal parentItemsRowByItemsTrackPoints As ItemsRow,  _
                    ByVal PointTime As Date,  _
                    ByVal SampleTime As Double,  _
                    ByVal Latitude As Double,  _
                    ByVal Longitude As Double,  _
                    ByVal Altitude As Double,  _
                    ByVal VertSpeed As Double,  _
                    ByVal HorizSpeed As Double,  _
                    ByVal TrueHeading As Double,  _
                    ByVal FOM As Integer,  _
                    ByVal Inclination As Double,  _
                    ByVal Note As String,  _
                    ByVal Type As Integer,  _
                    ByVal d_custom1 As Double,  _
                    ByVal d_custom2 As Double,  _
                    ByVal d_custom3 As Double,  _
                    ByVal Temperature As Short,  _
                    ByVal i_custom1 As Integer,  _
                    ByVal d_custom4 As Double,  _
                    ByVal d_custom5 As Double) As TrackPointsRow
            Dim rowTrackPointsRow As TrackPointsRow = CType(Me.NewRow,TrackPointsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, parentItemsRowByItemsTrackPoints(0), PointTime, SampleTime, Latitude, Longitude, Altitude, VertSpeed, HorizSpeed, TrueHeading, FOM, Inclination, Note, Type, d_custom1, d_custom2, d_custom3, Temperature, i_custom1, d_custom4, d_custom5}
            rowTrackPointsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTrackPointsRow)
            Return rowTrackPointsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByTrackPointID(ByVal TrackPointID As Integer) As TrackPointsRow
            Return CType(Me.Rows.Find(New Object() {TrackPointID}),TrackPointsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TrackPointsDataTable = CType(MyBase.Clone,TrackPointsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TrackPointsDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnTrackPointID = MyBase.Columns("TrackPointID")
            Me.columnLogID = MyBase.Columns("LogID")
            Me.columnPointTime = MyBase.Columns("PointTime")
            Me.columnSampleTime = MyBase.Columns("SampleTime")
            Me.columnLatitude = MyBase.Columns("Latitude")
            Me.columnLongitude = MyBase.Columns("Longitude")
            Me.columnAltitude = MyBase.Columns("Altitude")
            Me.columnVertSpeed = MyBase.Columns("VertSpeed")
            Me.columnHorizSpeed = MyBase.Columns("HorizSpeed")
            Me.columnTrueHeading = MyBase.Columns("TrueHeading")
            Me.columnFOM = MyBase.Columns("FOM")
            Me.columnInclination = MyBase.Columns("Inclination")
            Me.columnNote = MyBase.Columns("Note")
            Me.columnType = MyBase.Columns("Type")
            Me.columnd_custom1 = MyBase.Columns("d_custom1")
            Me.columnd_custom2 = MyBase.Columns("d_custom2")
            Me.columnd_custom3 = MyBase.Columns("d_custom3")
            Me.columnTemperature = MyBase.Columns("Temperature")
            Me.columni_custom1 = MyBase.Columns("i_custom1")
            Me.columnd_custom4 = MyBase.Columns("d_custom4")
            Me.columnd_custom5 = MyBase.Columns("d_custom5")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnTrackPointID = New Global.System.Data.DataColumn("TrackPointID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrackPointID)
            Me.columnLogID = New Global.System.Data.DataColumn("LogID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogID)
            Me.columnPointTime = New Global.System.Data.DataColumn("PointTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPointTime)
            Me.columnSampleTime = New Global.System.Data.DataColumn("SampleTime", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSampleTime)
            Me.columnLatitude = New Global.System.Data.DataColumn("Latitude", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLatitude)
            Me.columnLongitude = New Global.System.Data.DataColumn("Longitude", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLongitude)
            Me.columnAltitude = New Global.System.Data.DataColumn("Altitude", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAltitude)
            Me.columnVertSpeed = New Global.System.Data.DataColumn("VertSpeed", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVertSpeed)
            Me.columnHorizSpeed = New Global.System.Data.DataColumn("HorizSpeed", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHorizSpeed)
            Me.columnTrueHeading = New Global.System.Data.DataColumn("TrueHeading", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrueHeading)
            Me.columnFOM = New Global.System.Data.DataColumn("FOM", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFOM)
            Me.columnInclination = New Global.System.Data.DataColumn("Inclination", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInclination)
            Me.columnNote = New Global.System.Data.DataColumn("Note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNote)
            Me.columnType = New Global.System.Data.DataColumn("Type", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnType)
            Me.columnd_custom1 = New Global.System.Data.DataColumn("d_custom1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd_custom1)
            Me.columnd_custom2 = New Global.System.Data.DataColumn("d_custom2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd_custom2)
            Me.columnd_custom3 = New Global.System.Data.DataColumn("d_custom3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd_custom3)
            Me.columnTemperature = New Global.System.Data.DataColumn("Temperature", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemperature)
            Me.columni_custom1 = New Global.System.Data.DataColumn("i_custom1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columni_custom1)
            Me.columnd_custom4 = New Global.System.Data.DataColumn("d_custom4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd_custom4)
            Me.columnd_custom5 = New Global.System.Data.DataColumn("d_custom5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd_custom5)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTrackPointID}, true))
            Me.columnTrackPointID.AutoIncrement = true
            Me.columnTrackPointID.AllowDBNull = false
            Me.columnTrackPointID.Unique = true
            Me.columnNote.MaxLength = 30
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTrackPointsRow() As TrackPointsRow
            Return CType(Me.NewRow,TrackPointsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TrackPointsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TrackPointsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TrackPointsRowChangedEvent) Is Nothing) Then
                RaiseEvent TrackPointsRowChanged(Me, New TrackPointsRowChangeEvent(CType(e.Row,TrackPointsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TrackPointsRowChangingEvent) Is Nothing) Then
                RaiseEvent TrackPointsRowChanging(Me, New TrackPointsRowChangeEvent(CType(e.Row,TrackPointsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TrackPointsRowDeletedEvent) Is Nothing) Then
                RaiseEvent TrackPointsRowDeleted(Me, New TrackPointsRowChangeEvent(CType(e.Row,TrackPointsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TrackPointsRowDeletingEvent) Is Nothing) Then
                RaiseEvent TrackPointsRowDeleting(Me, New TrackPointsRowChangeEvent(CType(e.Row,TrackPointsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTrackPointsRow(ByVal row As TrackPointsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As BRAVANIADataSet = New BRAVANIADataSet
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "TrackPointsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class BookmarksRow
        Inherits Global.System.Data.DataRow
        
        Private tableBookmarks As BookmarksDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBookmarks = CType(Me.Table,BookmarksDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ItemID() As Integer
            Get
                Return CType(Me(Me.tableBookmarks.ItemIDColumn),Integer)
            End Get
            Set
                Me(Me.tableBookmarks.ItemIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBookmarks.UserIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserId' in table 'Bookmarks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBookmarks.UserIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LogID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBookmarks.LogIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LogID' in table 'Bookmarks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBookmarks.LogIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Type() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBookmarks.TypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Type' in table 'Bookmarks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBookmarks.TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Altitude() As Double
            Get
                Try 
                    Return CType(Me(Me.tableBookmarks.AltitudeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Altitude' in table 'Bookmarks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBookmarks.AltitudeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sampletime() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBookmarks.SampletimeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sampletime' in table 'Bookmarks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBookmarks.SampletimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Oxygenmix() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBookmarks.OxygenmixColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oxygenmix' in table 'Bookmarks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBookmarks.OxygenmixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableBookmarks.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Name' in table 'Bookmarks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBookmarks.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ItemsRow() As ItemsRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("LogIdFK")),ItemsRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("LogIdFK"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserIdNull() As Boolean
            Return Me.IsNull(Me.tableBookmarks.UserIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserIdNull()
            Me(Me.tableBookmarks.UserIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLogIDNull() As Boolean
            Return Me.IsNull(Me.tableBookmarks.LogIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLogIDNull()
            Me(Me.tableBookmarks.LogIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTypeNull() As Boolean
            Return Me.IsNull(Me.tableBookmarks.TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTypeNull()
            Me(Me.tableBookmarks.TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAltitudeNull() As Boolean
            Return Me.IsNull(Me.tableBookmarks.AltitudeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAltitudeNull()
            Me(Me.tableBookmarks.AltitudeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSampletimeNull() As Boolean
            Return Me.IsNull(Me.tableBookmarks.SampletimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSampletimeNull()
            Me(Me.tableBookmarks.SampletimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOxygenmixNull() As Boolean
            Return Me.IsNull(Me.tableBookmarks.OxygenmixColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOxygenmixNull()
            Me(Me.tableBookmarks.OxygenmixColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tableBookmarks.NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameNull()
            Me(Me.tableBookmarks.NameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ItemsRow
        Inherits Global.System.Data.DataRow
        
        Private tableItems As ItemsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableItems = CType(Me.Table,ItemsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ItemID() As Integer
            Get
                Return CType(Me(Me.tableItems.ItemIDColumn),Integer)
            End Get
            Set
                Me(Me.tableItems.ItemIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Type() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableItems.TypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Type' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IconID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableItems.IconIDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IconID' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.IconIDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
