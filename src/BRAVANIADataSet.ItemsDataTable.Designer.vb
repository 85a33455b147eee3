Option Strict Off
Option Explicit On

Partial Public Class BRAVANIADataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ItemsDataTable
        Inherits Global.System.Data.DataTable
        Implements System.Collections.IEnumerable
        
        Private columnItemID As Global.System.Data.DataColumn
        
        Private columnType As Global.System.Data.DataColumn
        
        Private columnIconID As Global.System.Data.DataColumn
        
        Private columnParent As Global.System.Data.DataColumn
        
        Private columnUserID As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnStartTime As Global.System.Data.DataColumn
        
        Private columnEndTime As Global.System.Data.DataColumn
        
        Private columnLatitude As Global.System.Data.DataColumn
        
        Private columnLongitude As Global.System.Data.DataColumn
        
        Private columnAvgSpeed As Global.System.Data.DataColumn
        
        Private columnDistance As Global.System.Data.DataColumn
        
        Private columnMaxSpeed As Global.System.Data.DataColumn
        
        Private columnAltitude As Global.System.Data.DataColumn
        
        Private columnNotes As Global.System.Data.DataColumn
        
        Private columnAllowDelete As Global.System.Data.DataColumn
        
        Private columnAllowMove As Global.System.Data.DataColumn
        
        Private columni_custom1 As Global.System.Data.DataColumn
        
        Private columni_custom2 As Global.System.Data.DataColumn
        
        Private columni_custom3 As Global.System.Data.DataColumn
        
        Private columni_custom4 As Global.System.Data.DataColumn
        
        Private columni_custom5 As Global.System.Data.DataColumn
        
        Private columni_custom6 As Global.System.Data.DataColumn
        
        Private columni_custom7 As Global.System.Data.DataColumn
        
        Private columni_custom8 As Global.System.Data.DataColumn
        
        Private columni_custom9 As Global.System.Data.DataColumn
        
        Private columni_custom10 As Global.System.Data.DataColumn
        
        Private columni_custom11 As Global.System.Data.DataColumn
        
        Private columni_custom12 As Global.System.Data.DataColumn
        
        Private columni_custom13 As Global.System.Data.DataColumn
        
        Private columni_custom14 As Global.System.Data.DataColumn
        
        Private columni_custom15 As Global.System.Data.DataColumn
        
        Private columni_custom16 As Global.System.Data.DataColumn
        
        Private columni_custom17 As Global.System.Data.DataColumn
        
        Private columni_custom18 As Global.System.Data.DataColumn
        
        Private columni_custom19 As Global.System.Data.DataColumn
        
        Private columni_custom20 As Global.System.Data.DataColumn
        
        Private columni_custom21 As Global.System.Data.DataColumn
        
        Private columni_custom22 As Global.System.Data.DataColumn
        
        Private columnt_custom1 As Global.System.Data.DataColumn
        
        Private columnt_custom2 As Global.System.Data.DataColumn
        
        Private columnt_custom3 As Global.System.Data.DataColumn
        
        Private columnt_custom4 As Global.System.Data.DataColumn
        
        Private columnt_custom5 As Global.System.Data.DataColumn
        
        Private columnt_custom6 As Global.System.Data.DataColumn
        
        Private columnt_custom7 As Global.System.Data.DataColumn
        
        Private columnt_custom8 As Global.System.Data.DataColumn
        
        Private columnt_custom9 As Global.System.Data.DataColumn
        
        Private columnt_custom10 As Global.System.Data.DataColumn
        
        Private columnt_custom11 As Global.System.Data.DataColumn
        
        Private columnd_custom1 As Global.System.Data.DataColumn
        
        Private columnd_custom2 As Global.System.Data.DataColumn
        
        Private columnd_custom3 As Global.System.Data.DataColumn
        
        Private columnd_custom4 As Global.System.Data.DataColumn
        
        Private columnd_custom5 As Global.System.Data.DataColumn
        
        Private columnd_custom6 As Global.System.Data.DataColumn
        
        Private columnd_custom7 As Global.System.Data.DataColumn
        
        Private columnd_custom8 As Global.System.Data.DataColumn
        
        Private columnd_custom9 As Global.System.Data.DataColumn
        
        Private columnd_custom10 As Global.System.Data.DataColumn
        
        Private columnd_custom11 As Global.System.Data.DataColumn
        
        Private columnd_custom12 As Global.System.Data.DataColumn
        
        Private columnd_custom13 As Global.System.Data.DataColumn
        
        Private columnd_custom14 As Global.System.Data.DataColumn
        
        Private columnb_custom1 As Global.System.Data.DataColumn
        
        Private columnb_custom2 As Global.System.Data.DataColumn
        
        Private columnb_custom3 As Global.System.Data.DataColumn
        
        Private columnb_custom4 As Global.System.Data.DataColumn
        
        Private columnb_custom5 As Global.System.Data.DataColumn
        
        Private columnmemo As Global.System.Data.DataColumn
        
        Private columnd_custom15 As Global.System.Data.DataColumn
        
        Private columnd_custom16 As Global.System.Data.DataColumn
        
        Private columnd_custom17 As Global.System.Data.DataColumn
        
        Private columnt_custom12 As Global.System.Data.DataColumn
        
        Private columni_custom23 As Global.System.Data.DataColumn
        
        Private columni_custom24 As Global.System.Data.DataColumn
        
        Private columni_custom25 As Global.System.Data.DataColumn
        
        Private columni_custom26 As Global.System.Data.DataColumn
        
        Private columnd_custom18 As Global.System.Data.DataColumn
        
        Private columnd_custom19 As Global.System.Data.DataColumn
        
        Private columnd_custom20 As Global.System.Data.DataColumn
        
        Private columnd_custom21 As Global.System.Data.DataColumn
        
        Private columnd_custom22 As Global.System.Data.DataColumn
        
        Private columni_custom27 As Global.System.Data.DataColumn
        
        Private columni_custom28 As Global.System.Data.DataColumn
        
        Private columni_custom29 As Global.System.Data.DataColumn
        
        Private columni_custom30 As Global.System.Data.DataColumn
        
        Private columni_custom31 As Global.System.Data.DataColumn
        
        Private columnt_custom13 As Global.System.Data.DataColumn
        
        Private columnt_custom14 As Global.System.Data.DataColumn
        
        Private columnt_custom15 As Global.System.Data.DataColumn
        
        Private columnd_custom23 As Global.System.Data.DataColumn
        
        Private columnd_custom24 As Global.System.Data.DataColumn
        
        Private columnd_custom25 As Global.System.Data.DataColumn
        
        Private columni_custom32 As Global.System.Data.DataColumn
        
        Private columni_custom33 As Global.System.Data.DataColumn
        
        Private columni_custom34 As Global.System.Data.DataColumn
        
        Private columni_custom35 As Global.System.Data.DataColumn
        
        Private columni_custom36 As Global.System.Data.DataColumn
        
        Private columnT_CUSTOM16 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Items"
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
        Public ReadOnly Property ItemIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IconIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIconID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ParentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StartTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EndTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEndTime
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
        Public ReadOnly Property AvgSpeedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAvgSpeed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DistanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDistance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MaxSpeedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxSpeed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AltitudeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAltitude
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AllowDeleteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllowDelete
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AllowMoveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllowMove
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property i_custom1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columni_custom1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property i_custom2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columni_custom2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property i_custom3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columni_custom3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property i_custom4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columni_custom4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property i_custom5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columni_custom5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property i_custom6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columni_custom6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property i_custom7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columni_custom7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property i_custom8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columni_custom8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property i_custom9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columni_custom9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property i_custom10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columni_custom10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property i_custom11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columni_custom11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property i_custom12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columni_custom12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property i_custom13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columni_custom13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property i_custom14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columni_custom14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property i_custom15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columni_custom15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property i_custom16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columni_custom16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property i_custom17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columni_custom17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property i_custom18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columni_custom18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property i_custom19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columni_custom19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property i_custom20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columni_custom20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property i_custom21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columni_custom21
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property i_custom22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columni_custom22
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property t_custom1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnt_custom1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property t_custom2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnt_custom2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property t_custom3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnt_custom3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property t_custom4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnt_custom4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property t_custom5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnt_custom5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property t_custom6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnt_custom6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property t_custom7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnt_custom7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property t_custom8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnt_custom8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property t_custom9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnt_custom9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property t_custom10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnt_custom10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property t_custom11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnt_custom11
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property d_custom6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnd_custom6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property d_custom7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnd_custom7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property d_custom8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnd_custom8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property d_custom9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnd_custom9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property d_custom10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnd_custom10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property d_custom11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnd_custom11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property d_custom12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnd_custom12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property d_custom13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnd_custom13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property d_custom14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnd_custom14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property b_custom1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnb_custom1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property b_custom2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnb_custom2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property b_custom3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnb_custom3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property b_custom4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnb_custom4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property b_custom5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnb_custom5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property memoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmemo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property d_custom15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnd_custom15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property d_custom16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnd_custom16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property d_custom17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnd_custom17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property t_custom12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnt_custom12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property i_custom23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columni_custom23
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property i_custom24Column() As Global.System.Data.DataColumn
            Get
                Return Me.columni_custom24
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property i_custom25Column() As Global.System.Data.DataColumn
            Get
                Return Me.columni_custom25
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property i_custom26Column() As Global.System.Data.DataColumn
            Get
                Return Me.columni_custom26
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property d_custom18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnd_custom18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property d_custom19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnd_custom19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property d_custom20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnd_custom20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property d_custom21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnd_custom21
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property d_custom22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnd_custom22
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property i_custom27Column() As Global.System.Data.DataColumn
            Get
                Return Me.columni_custom27
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property i_custom28Column() As Global.System.Data.DataColumn
            Get
                Return Me.columni_custom28
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property i_custom29Column() As Global.System.Data.DataColumn
            Get
                Return Me.columni_custom29
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property i_custom30Column() As Global.System.Data.DataColumn
            Get
                Return Me.columni_custom30
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property i_custom31Column() As Global.System.Data.DataColumn
            Get
                Return Me.columni_custom31
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property t_custom13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnt_custom13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property t_custom14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnt_custom14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property t_custom15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnt_custom15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property d_custom23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnd_custom23
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property d_custom24Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnd_custom24
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property d_custom25Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnd_custom25
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property i_custom32Column() As Global.System.Data.DataColumn
            Get
                Return Me.columni_custom32
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property i_custom33Column() As Global.System.Data.DataColumn
            Get
                Return Me.columni_custom33
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property i_custom34Column() As Global.System.Data.DataColumn
            Get
                Return Me.columni_custom34
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property i_custom35Column() As Global.System.Data.DataColumn
            Get
                Return Me.columni_custom35
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property i_custom36Column() As Global.System.Data.DataColumn
            Get
                Return Me.columni_custom36
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property T_CUSTOM16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnT_CUSTOM16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ItemsRow
            Get
                Return CType(Me.Rows(index),ItemsRow)
            End Get
        End Property
        
        Public Event ItemsRowChanging As ItemsRowChangeEventHandler
        
        Public Event ItemsRowChanged As ItemsRowChangeEventHandler
        
        Public Event ItemsRowDeleting As ItemsRowChangeEventHandler
        
        Public Event ItemsRowDeleted As ItemsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddItemsRow(ByVal row As ItemsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddItemsRow( _
                    ByVal Type As Integer,  _
                    ByVal IconID As Short,  _
                    ByVal Parent As Integer,  _
                    ByVal UserID As Integer,  _
                    ByVal Name As String,  _
                    ByVal StartTime As Date,  _
                    ByVal EndTime As Date,  _
                    ByVal Latitude As Double,  _
                    ByVal Longitude As Double,  _
                    ByVal AvgSpeed As Double,  _
                    ByVal Distance As Double,  _
                    ByVal MaxSpeed As Double,  _
                    ByVal Altitude As Double,  _
                    ByVal Notes As String,  _
                    ByVal AllowDelete As Boolean,  _
                    ByVal AllowMove As Boolean,  _
                    ByVal i_custom1 As Integer,  _
                    ByVal i_custom2 As Integer,  _
                    ByVal i_custom3 As Integer,  _
                    ByVal i_custom4 As Integer,  _
                    ByVal i_custom5 As Integer,  _
                    ByVal i_custom6 As Integer,  _
                    ByVal i_custom7 As Integer,  _
                    ByVal i_custom8 As Integer,  _
                    ByVal i_custom9 As Integer,  _
                    ByVal i_custom10 As Integer,  _
                    ByVal i_custom11 As Integer,  _
                    ByVal i_custom12 As Integer,  _
                    ByVal i_custom13 As Integer,  _
                    ByVal i_custom14 As Integer,  _
                    ByVal i_custom15 As Integer,  _
                    ByVal i_custom16 As Integer,  _
                    ByVal i_custom17 As Integer,  _
                    ByVal i_custom18 As Integer,  _
                    ByVal i_custom19 As Integer,  _
                    ByVal i_custom20 As Integer,  _
                    ByVal i_custom21 As Integer,  _
                    ByVal i_custom22 As Integer,  _
                    ByVal t_custom1 As String,  _
                    ByVal t_custom2 As String,  _
                    ByVal t_custom3 As String,  _
                    ByVal t_custom4 As String,  _
                    ByVal t_custom5 As String,  _
                    ByVal t_custom6 As String,  _
                    ByVal t_custom7 As String,  _
                    ByVal t_custom8 As String,  _
                    ByVal t_custom9 As String,  _
                    ByVal t_custom10 As String,  _
                    ByVal t_custom11 As String,  _
                    ByVal d_custom1 As Double,  _
                    ByVal d_custom2 As Double,  _
                    ByVal d_custom3 As Double,  _
                    ByVal d_custom4 As Double,  _
                    ByVal d_custom5 As Double,  _
                    ByVal d_custom6 As Double,  _
                    ByVal d_custom7 As Double,  _
                    ByVal d_custom8 As Double,  _
                    ByVal d_custom9 As Double,  _
                    ByVal d_custom10 As Double,  _
                    ByVal d_custom11 As Double,  _
                    ByVal d_custom12 As Double,  _
                    ByVal d_custom13 As Double,  _
                    ByVal d_custom14 As Double,  _
                    ByVal b_custom1 As Boolean,  _
                    ByVal b_custom2 As Boolean,  _
                    ByVal b_custom3 As Boolean,  _
                    ByVal b_custom4 As Boolean,  _
                    ByVal b_custom5 As Boolean,  _
                    ByVal memo As String,  _
                    ByVal d_custom15 As Double,  _
                    ByVal d_custom16 As Double,  _
                    ByVal d_custom17 As Double,  _
                    ByVal t_custom12 As String,  _
                    ByVal i_custom23 As Integer,  _
                    ByVal i_custom24 As Integer,  _
                    ByVal i_custom25 As Integer,  _
                    ByVal i_custom26 As Integer,  _
                    ByVal d_custom18 As Double,  _
                    ByVal d_custom19 As Double,  _
                    ByVal d_custom20 As Double,  _
                    ByVal d_custom21 As Double,  _
                    ByVal d_custom22 As Double,  _
                    ByVal i_custom27 As Integer,  _
                    ByVal i_custom28 As Integer,  _
                    ByVal i_custom29 As Integer,  _
                    ByVal i_custom30 As Integer,  _
                    ByVal i_custom31 As Integer,  _
                    ByVal t_custom13 As String,  _
                    ByVal t_custom14 As String,  _
                    ByVal t_custom15 As String,  _
                    ByVal d_custom23 As Double,  _
                    ByVal d_custom24 As Double,  _
                    ByVal d_custom25 As Double,  _
                    ByVal i_custom32 As Integer,  _
                    ByVal i_custom33 As Integer,  _
                    ByVal i_custom34 As Integer,  _
                    ByVal i_custom35 As Integer,  _
                    ByVal i_custom36 As Integer,  _
                    ByVal T_CUSTOM16 As String) As ItemsRow
            Dim rowItemsRow As ItemsRow = CType(Me.NewRow,ItemsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Type, IconID, Parent, UserID, Name, StartTime, EndTime, Latitude, Longitude, AvgSpeed, Distance, MaxSpeed, Altitude, Notes, AllowDelete, AllowMove, i_custom1, i_custom2, i_custom3, i_custom4, i_custom5, i_custom6, i_custom7, i_custom8, i_custom9, i_custom10, i_custom11, i_custom12, i_custom13, i_custom14, i_custom15, i_custom16, i_custom17, i_custom18, i_custom19, i_custom20, i_custom21, i_custom22, t_custom1, t_custom2, t_custom3, t_custom4, t_custom5, t_custom6, t_custom7, t_custom8, t_custom9, t_custom10, t_custom11, d_custom1, d_custom2, d_custom3, d_custom4, d_custom5, d_custom6, d_custom7, d_custom8, d_custom9, d_custom10, d_custom11, d_custom12, d_custom13, d_custom14, b_custom1, b_custom2, b_custom3, b_custom4, b_custom5, memo, d_custom15, d_custom16, d_custom17, t_custom12, i_custom23, i_custom24, i_custom25, i_custom26, d_custom18, d_custom19, d_custom20, d_custom21, d_custom22, i_custom27, i_custom28, i_custom29, i_custom30, i_custom31, t_custom13, t_custom14, t_custom15, d_custom23, d_custom24, d_custom25, i_custom32, i_custom33, i_custom34, i_custom35, i_custom36, T_CUSTOM16}
            rowItemsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowItemsRow)
            Return rowItemsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByItemID(ByVal ItemID As Integer) As ItemsRow
            Return CType(Me.Rows.Find(New Object() {ItemID}),ItemsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnItemID = MyBase.Columns("ItemID")
            Me.columnType = MyBase.Columns("Type")
            Me.columnIconID = MyBase.Columns("IconID")
            Me.columnParent = MyBase.Columns("Parent")
            Me.columnUserID = MyBase.Columns("UserID")
            Me.columnName = MyBase.Columns("Name")
            Me.columnStartTime = MyBase.Columns("StartTime")
            Me.columnEndTime = MyBase.Columns("EndTime")
            Me.columnLatitude = MyBase.Columns("Latitude")
            Me.columnLongitude = MyBase.Columns("Longitude")
            Me.columnAvgSpeed = MyBase.Columns("AvgSpeed")
            Me.columnDistance = MyBase.Columns("Distance")
            Me.columnMaxSpeed = MyBase.Columns("MaxSpeed")
            Me.columnAltitude = MyBase.Columns("Altitude")
            Me.columnNotes = MyBase.Columns("Notes")
            Me.columnAllowDelete = MyBase.Columns("AllowDelete")
            Me.columnAllowMove = MyBase.Columns("AllowMove")
            Me.columni_custom1 = MyBase.Columns("i_custom1")
            Me.columni_custom2 = MyBase.Columns("i_custom2")
            Me.columni_custom3 = MyBase.Columns("i_custom3")
            Me.columni_custom4 = MyBase.Columns("i_custom4")
            Me.columni_custom5 = MyBase.Columns("i_custom5")
            Me.columni_custom6 = MyBase.Columns("i_custom6")
            Me.columni_custom7 = MyBase.Columns("i_custom7")
            Me.columni_custom8 = MyBase.Columns("i_custom8")
            Me.columni_custom9 = MyBase.Columns("i_custom9")
            Me.columni_custom10 = MyBase.Columns("i_custom10")
            Me.columni_custom11 = MyBase.Columns("i_custom11")
            Me.columni_custom12 = MyBase.Columns("i_custom12")
            Me.columni_custom13 = MyBase.Columns("i_custom13")
            Me.columni_custom14 = MyBase.Columns("i_custom14")
            Me.columni_custom15 = MyBase.Columns("i_custom15")
            Me.columni_custom16 = MyBase.Columns("i_custom16")
            Me.columni_custom17 = MyBase.Columns("i_custom17")
            Me.columni_custom18 = MyBase.Columns("i_custom18")
            Me.columni_custom19 = MyBase.Columns("i_custom19")
            Me.columni_custom20 = MyBase.Columns("i_custom20")
            Me.columni_custom21 = MyBase.Columns("i_custom21")
            Me.columni_custom22 = MyBase.Columns("i_custom22")
            Me.columnt_custom1 = MyBase.Columns("t_custom1")
            Me.columnt_custom2 = MyBase.Columns("t_custom2")
            Me.columnt_custom3 = MyBase.Columns("t_custom3")
            Me.columnt_custom4 = MyBase.Columns("t_custom4")
            Me.columnt_custom5 = MyBase.Columns("t_custom5")
            Me.columnt_custom6 = MyBase.Columns("t_custom6")
            Me.columnt_custom7 = MyBase.Columns("t_custom7")
            Me.columnt_custom8 = MyBase.Columns("t_custom8")
            Me.columnt_custom9 = MyBase.Columns("t_custom9")
            Me.columnt_custom10 = MyBase.Columns("t_custom10")
            Me.columnt_custom11 = MyBase.Columns("t_custom11")
            Me.columnd_custom1 = MyBase.Columns("d_custom1")
            Me.columnd_custom2 = MyBase.Columns("d_custom2")
            Me.columnd_custom3 = MyBase.Columns("d_custom3")
            Me.columnd_custom4 = MyBase.Columns("d_custom4")
            Me.columnd_custom5 = MyBase.Columns("d_custom5")
            Me.columnd_custom6 = MyBase.Columns("d_custom6")
            Me.columnd_custom7 = MyBase.Columns("d_custom7")
            Me.columnd_custom8 = MyBase.Columns("d_custom8")
            Me.columnd_custom9 = MyBase.Columns("d_custom9")
            Me.columnd_custom10 = MyBase.Columns("d_custom10")
            Me.columnd_custom11 = MyBase.Columns("d_custom11")
            Me.columnd_custom12 = MyBase.Columns("d_custom12")
            Me.columnd_custom13 = MyBase.Columns("d_custom13")
            Me.columnd_custom14 = MyBase.Columns("d_custom14")
            Me.columnb_custom1 = MyBase.Columns("b_custom1")
            Me.columnb_custom2 = MyBase.Columns("b_custom2")
            Me.columnb_custom3 = MyBase.Columns("b_custom3")
            Me.columnb_custom4 = MyBase.Columns("b_custom4")
            Me.columnb_custom5 = MyBase.Columns("b_custom5")
            Me.columnmemo = MyBase.Columns("memo")
            Me.columnd_custom15 = MyBase.Columns("d_custom15")
            Me.columnd_custom16 = MyBase.Columns("d_custom16")
            Me.columnd_custom17 = MyBase.Columns("d_custom17")
            Me.columnt_custom12 = MyBase.Columns("t_custom12")
            Me.columni_custom23 = MyBase.Columns("i_custom23")
            Me.columni_custom24 = MyBase.Columns("i_custom24")
            Me.columni_custom25 = MyBase.Columns("i_custom25")
            Me.columni_custom26 = MyBase.Columns("i_custom26")
            Me.columnd_custom18 = MyBase.Columns("d_custom18")
            Me.columnd_custom19 = MyBase.Columns("d_custom19")
            Me.columnd_custom20 = MyBase.Columns("d_custom20")
            Me.columnd_custom21 = MyBase.Columns("d_custom21")
            Me.columnd_custom22 = MyBase.Columns("d_custom22")
            Me.columni_custom27 = MyBase.Columns("i_custom27")
            Me.columni_custom28 = MyBase.Columns("i_custom28")
            Me.columni_custom29 = MyBase.Columns("i_custom29")
            Me.columni_custom30 = MyBase.Columns("i_custom30")
            Me.columni_custom31 = MyBase.Columns("i_custom31")
            Me.columnt_custom13 = MyBase.Columns("t_custom13")
            Me.columnt_custom14 = MyBase.Columns("t_custom14")
            Me.columnt_custom15 = MyBase.Columns("t_custom15")
            Me.columnd_custom23 = MyBase.Columns("d_custom23")
            Me.columnd_custom24 = MyBase.Columns("d_custom24")
            Me.columnd_custom25 = MyBase.Columns("d_custom25")
            Me.columni_custom32 = MyBase.Columns("i_custom32")
            Me.columni_custom33 = MyBase.Columns("i_custom33")
            Me.columni_custom34 = MyBase.Columns("i_custom34")
            Me.columni_custom35 = MyBase.Columns("i_custom35")
            Me.columni_custom36 = MyBase.Columns("i_custom36")
            Me.columnT_CUSTOM16 = MyBase.Columns("T_CUSTOM16")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnItemID = New Global.System.Data.DataColumn("ItemID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemID)
            Me.columnType = New Global.System.Data.DataColumn("Type", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnType)
            Me.columnIconID = New Global.System.Data.DataColumn("IconID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIconID)
            Me.columnParent = New Global.System.Data.DataColumn("Parent", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParent)
            Me.columnUserID = New Global.System.Data.DataColumn("UserID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserID)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnStartTime = New Global.System.Data.DataColumn("StartTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartTime)
            Me.columnEndTime = New Global.System.Data.DataColumn("EndTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEndTime)
            Me.columnLatitude = New Global.System.Data.DataColumn("Latitude", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLatitude)
            Me.columnLongitude = New Global.System.Data.DataColumn("Longitude", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLongitude)
            Me.columnAvgSpeed = New Global.System.Data.DataColumn("AvgSpeed", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAvgSpeed)
            Me.columnDistance = New Global.System.Data.DataColumn("Distance", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDistance)
            Me.columnMaxSpeed = New Global.System.Data.DataColumn("MaxSpeed", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxSpeed)
            Me.columnAltitude = New Global.System.Data.DataColumn("Altitude", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAltitude)
            Me.columnNotes = New Global.System.Data.DataColumn("Notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotes)
            Me.columnAllowDelete = New Global.System.Data.DataColumn("AllowDelete", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllowDelete)
            Me.columnAllowMove = New Global.System.Data.DataColumn("AllowMove", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllowMove)
            Me.columni_custom1 = New Global.System.Data.DataColumn("i_custom1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columni_custom1)
            Me.columni_custom2 = New Global.System.Data.DataColumn("i_custom2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columni_custom2)
            Me.columni_custom3 = New Global.System.Data.DataColumn("i_custom3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columni_custom3)
            Me.columni_custom4 = New Global.System.Data.DataColumn("i_custom4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columni_custom4)
            Me.columni_custom5 = New Global.System.Data.DataColumn("i_custom5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columni_custom5)
            Me.columni_custom6 = New Global.System.Data.DataColumn("i_custom6", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columni_custom6)
            Me.columni_custom7 = New Global.System.Data.DataColumn("i_custom7", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columni_custom7)
            Me.columni_custom8 = New Global.System.Data.DataColumn("i_custom8", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columni_custom8)
            Me.columni_custom9 = New Global.System.Data.DataColumn("i_custom9", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columni_custom9)
            Me.columni_custom10 = New Global.System.Data.DataColumn("i_custom10", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columni_custom10)
            Me.columni_custom11 = New Global.System.Data.DataColumn("i_custom11", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columni_custom11)
            Me.columni_custom12 = New Global.System.Data.DataColumn("i_custom12", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columni_custom12)
            Me.columni_custom13 = New Global.System.Data.DataColumn("i_custom13", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columni_custom13)
            Me.columni_custom14 = New Global.System.Data.DataColumn("i_custom14", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columni_custom14)
            Me.columni_custom15 = New Global.System.Data.DataColumn("i_custom15", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columni_custom15)
            Me.columni_custom16 = New Global.System.Data.DataColumn("i_custom16", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columni_custom16)
            Me.columni_custom17 = New Global.System.Data.DataColumn("i_custom17", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columni_custom17)
            Me.columni_custom18 = New Global.System.Data.DataColumn("i_custom18", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columni_custom18)
            Me.columni_custom19 = New Global.System.Data.DataColumn("i_custom19", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columni_custom19)
            Me.columni_custom20 = New Global.System.Data.DataColumn("i_custom20", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columni_custom20)
            Me.columni_custom21 = New Global.System.Data.DataColumn("i_custom21", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columni_custom21)
            Me.columni_custom22 = New Global.System.Data.DataColumn("i_custom22", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columni_custom22)
            Me.columnt_custom1 = New Global.System.Data.DataColumn("t_custom1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt_custom1)
            Me.columnt_custom2 = New Global.System.Data.DataColumn("t_custom2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt_custom2)
            Me.columnt_custom3 = New Global.System.Data.DataColumn("t_custom3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt_custom3)
            Me.columnt_custom4 = New Global.System.Data.DataColumn("t_custom4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt_custom4)
            Me.columnt_custom5 = New Global.System.Data.DataColumn("t_custom5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt_custom5)
            Me.columnt_custom6 = New Global.System.Data.DataColumn("t_custom6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt_custom6)
            Me.columnt_custom7 = New Global.System.Data.DataColumn("t_custom7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt_custom7)
            Me.columnt_custom8 = New Global.System.Data.DataColumn("t_custom8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt_custom8)
            Me.columnt_custom9 = New Global.System.Data.DataColumn("t_custom9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt_custom9)
            Me.columnt_custom10 = New Global.System.Data.DataColumn("t_custom10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt_custom10)
            Me.columnt_custom11 = New Global.System.Data.DataColumn("t_custom11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt_custom11)
            Me.columnd_custom1 = New Global.System.Data.DataColumn("d_custom1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd_custom1)
            Me.columnd_custom2 = New Global.System.Data.DataColumn("d_custom2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd_custom2)
            Me.columnd_custom3 = New Global.System.Data.DataColumn("d_custom3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd_custom3)
            Me.columnd_custom4 = New Global.System.Data.DataColumn("d_custom4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd_custom4)
            Me.columnd_custom5 = New Global.System.Data.DataColumn("d_custom5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd_custom5)
            Me.columnd_custom6 = New Global.System.Data.DataColumn("d_custom6", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd_custom6)
            Me.columnd_custom7 = New Global.System.Data.DataColumn("d_custom7", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd_custom7)
            Me.columnd_custom8 = New Global.System.Data.DataColumn("d_custom8", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd_custom8)
            Me.columnd_custom9 = New Global.System.Data.DataColumn("d_custom9", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd_custom9)
            Me.columnd_custom10 = New Global.System.Data.DataColumn("d_custom10", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd_custom10)
            Me.columnd_custom11 = New Global.System.Data.DataColumn("d_custom11", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd_custom11)
            Me.columnd_custom12 = New Global.System.Data.DataColumn("d_custom12", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd_custom12)
            Me.columnd_custom13 = New Global.System.Data.DataColumn("d_custom13", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd_custom13)
            Me.columnd_custom14 = New Global.System.Data.DataColumn("d_custom14", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd_custom14)
            Me.columnb_custom1 = New Global.System.Data.DataColumn("b_custom1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnb_custom1)
            Me.columnb_custom2 = New Global.System.Data.DataColumn("b_custom2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnb_custom2)
            Me.columnb_custom3 = New Global.System.Data.DataColumn("b_custom3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnb_custom3)
            Me.columnb_custom4 = New Global.System.Data.DataColumn("b_custom4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnb_custom4)
            Me.columnb_custom5 = New Global.System.Data.DataColumn("b_custom5", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnb_custom5)
            Me.columnmemo = New Global.System.Data.DataColumn("memo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmemo)
            Me.columnd_custom15 = New Global.System.Data.DataColumn("d_custom15", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd_custom15)
            Me.columnd_custom16 = New Global.System.Data.DataColumn("d_custom16", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd_custom16)
            Me.columnd_custom17 = New Global.System.Data.DataColumn("d_custom17", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd_custom17)
            Me.columnt_custom12 = New Global.System.Data.DataColumn("t_custom12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt_custom12)
            Me.columni_custom23 = New Global.System.Data.DataColumn("i_custom23", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columni_custom23)
            Me.columni_custom24 = New Global.System.Data.DataColumn("i_custom24", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columni_custom24)
            Me.columni_custom25 = New Global.System.Data.DataColumn("i_custom25", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columni_custom25)
            Me.columni_custom26 = New Global.System.Data.DataColumn("i_custom26", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columni_custom26)
            Me.columnd_custom18 = New Global.System.Data.DataColumn("d_custom18", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd_custom18)
            Me.columnd_custom19 = New Global.System.Data.DataColumn("d_custom19", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd_custom19)
            Me.columnd_custom20 = New Global.System.Data.DataColumn("d_custom20", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd_custom20)
            Me.columnd_custom21 = New Global.System.Data.DataColumn("d_custom21", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd_custom21)
            Me.columnd_custom22 = New Global.System.Data.DataColumn("d_custom22", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd_custom22)
            Me.columni_custom27 = New Global.System.Data.DataColumn("i_custom27", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columni_custom27)
            Me.columni_custom28 = New Global.System.Data.DataColumn("i_custom28", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columni_custom28)
            Me.columni_custom29 = New Global.System.Data.DataColumn("i_custom29", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columni_custom29)
            Me.columni_custom30 = New Global.System.Data.DataColumn("i_custom30", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columni_custom30)
            Me.columni_custom31 = New Global.System.Data.DataColumn("i_custom31", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columni_custom31)
            Me.columnt_custom13 = New Global.System.Data.DataColumn("t_custom13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt_custom13)
            Me.columnt_custom14 = New Global.System.Data.DataColumn("t_custom14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt_custom14)
            Me.columnt_custom15 = New Global.System.Data.DataColumn("t_custom15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt_custom15)
            Me.columnd_custom23 = New Global.System.Data.DataColumn("d_custom23", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd_custom23)
            Me.columnd_custom24 = New Global.System.Data.DataColumn("d_custom24", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd_custom24)
            Me.columnd_custom25 = New Global.System.Data.DataColumn("d_custom25", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd_custom25)
            Me.columni_custom32 = New Global.System.Data.DataColumn("i_custom32", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columni_custom32)
            Me.columni_custom33 = New Global.System.Data.DataColumn("i_custom33", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columni_custom33)
            Me.columni_custom34 = New Global.System.Data.DataColumn("i_custom34", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columni_custom34)
            Me.columni_custom35 = New Global.System.Data.DataColumn("i_custom35", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columni_custom35)
            Me.columni_custom36 = New Global.System.Data.DataColumn("i_custom36", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columni_custom36)
            Me.columnT_CUSTOM16 = New Global.System.Data.DataColumn("T_CUSTOM16", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT_CUSTOM16)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnItemID}, true))
            Me.columnItemID.AutoIncrement = true
            Me.columnItemID.AllowDBNull = false
            Me.columnItemID.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ItemsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ItemsRow)
        End Function
        
    End Class
    
End Class
