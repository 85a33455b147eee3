'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsBRAVANIA"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class dsBRAVANIA
    Inherits Global.System.Data.DataSet
    
    Private tableDIVE As DIVEDataTable
    
    Private tableDIVE_GEAR As DIVE_GEARDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("DIVE")) Is Nothing) Then
                MyBase.Tables.Add(New DIVEDataTable(ds.Tables("DIVE")))
            End If
            If (Not (ds.Tables("DIVE_GEAR")) Is Nothing) Then
                MyBase.Tables.Add(New DIVE_GEARDataTable(ds.Tables("DIVE_GEAR")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DIVE() As DIVEDataTable
        Get
            Return Me.tableDIVE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DIVE_GEAR() As DIVE_GEARDataTable
        Get
            Return Me.tableDIVE_GEAR
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsBRAVANIA = CType(MyBase.Clone,dsBRAVANIA)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("DIVE")) Is Nothing) Then
                MyBase.Tables.Add(New DIVEDataTable(ds.Tables("DIVE")))
            End If
            If (Not (ds.Tables("DIVE_GEAR")) Is Nothing) Then
                MyBase.Tables.Add(New DIVE_GEARDataTable(ds.Tables("DIVE_GEAR")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableDIVE = CType(MyBase.Tables("DIVE"),DIVEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDIVE) Is Nothing) Then
                Me.tableDIVE.InitVars
            End If
        End If
        Me.tableDIVE_GEAR = CType(MyBase.Tables("DIVE_GEAR"),DIVE_GEARDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDIVE_GEAR) Is Nothing) Then
                Me.tableDIVE_GEAR.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dsBRAVANIA"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsBRAVANIA.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableDIVE = New DIVEDataTable()
        MyBase.Tables.Add(Me.tableDIVE)
        Me.tableDIVE_GEAR = New DIVE_GEARDataTable()
        MyBase.Tables.Add(Me.tableDIVE_GEAR)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDIVE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDIVE_GEAR() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dsBRAVANIA = New dsBRAVANIA()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function
    
    Public Delegate Sub DIVERowChangeEventHandler(ByVal sender As Object, ByVal e As DIVERowChangeEvent)
    
    Public Delegate Sub DIVE_GEARRowChangeEventHandler(ByVal sender As Object, ByVal e As DIVE_GEARRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DIVEDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnIDDIVE As Global.System.Data.DataColumn
        
        Private columnNAME As Global.System.Data.DataColumn
        
        Private columnSTARTTIME As Global.System.Data.DataColumn
        
        Private columnENDTIME As Global.System.Data.DataColumn
        
        Private columnLOKALITA As Global.System.Data.DataColumn
        
        Private columnDIVE_DATE As Global.System.Data.DataColumn
        
        Private columnDIVE_NUM As Global.System.Data.DataColumn
        
        Private columnMAX_DEPTH As Global.System.Data.DataColumn
        
        Private columnAVG_DEPTH As Global.System.Data.DataColumn
        
        Private columnDIVETIME As Global.System.Data.DataColumn
        
        Private columnCOMMENTS As Global.System.Data.DataColumn
        
        Private columnTEMP_START_DIVE As Global.System.Data.DataColumn
        
        Private columnTEMP_MAX_DEPTH As Global.System.Data.DataColumn
        
        Private columnTEMP_END_DIVE As Global.System.Data.DataColumn
        
        Private columnDIVE_BUDDY As Global.System.Data.DataColumn
        
        Private columnWEATHER As Global.System.Data.DataColumn
        
        Private columnDIVE_TIME_SEC As Global.System.Data.DataColumn
        
        Private columnDIVE_TIME_TOTAL As Global.System.Data.DataColumn
        
        Private columnTIMER_INTERVAL As Global.System.Data.DataColumn
        
        Private columnGEAR_SIMPLE As Global.System.Data.DataColumn
        
        Private columnVISIBILITY As Global.System.Data.DataColumn
        
        Private columnWEIGHT As Global.System.Data.DataColumn
        
        Private columnCYLINDER_SIZE As Global.System.Data.DataColumn
        
        Private columnPO2_MAX As Global.System.Data.DataColumn
        
        Private columnSURFACE_TIME As Global.System.Data.DataColumn
        
        Private columnSTART_PRESSURE As Global.System.Data.DataColumn
        
        Private columnEND_PRESSURE As Global.System.Data.DataColumn
        
        Private columnWORK_PRESSURE As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DIVE"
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
        Public ReadOnly Property IDDIVEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDDIVE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property STARTTIMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTARTTIME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ENDTIMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnENDTIME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LOKALITAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOKALITA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DIVE_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIVE_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DIVE_NUMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIVE_NUM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MAX_DEPTHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMAX_DEPTH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AVG_DEPTHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAVG_DEPTH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DIVETIMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIVETIME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COMMENTSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMMENTS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TEMP_START_DIVEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEMP_START_DIVE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TEMP_MAX_DEPTHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEMP_MAX_DEPTH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TEMP_END_DIVEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEMP_END_DIVE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DIVE_BUDDYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIVE_BUDDY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WEATHERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWEATHER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DIVE_TIME_SECColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIVE_TIME_SEC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DIVE_TIME_TOTALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIVE_TIME_TOTAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TIMER_INTERVALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIMER_INTERVAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GEAR_SIMPLEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGEAR_SIMPLE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VISIBILITYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVISIBILITY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WEIGHTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWEIGHT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CYLINDER_SIZEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCYLINDER_SIZE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PO2_MAXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPO2_MAX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SURFACE_TIMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSURFACE_TIME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property START_PRESSUREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTART_PRESSURE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property END_PRESSUREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEND_PRESSURE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WORK_PRESSUREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWORK_PRESSURE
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DIVERow
            Get
                Return CType(Me.Rows(index),DIVERow)
            End Get
        End Property
        
        Public Event DIVERowChanging As DIVERowChangeEventHandler
        
        Public Event DIVERowChanged As DIVERowChangeEventHandler
        
        Public Event DIVERowDeleting As DIVERowChangeEventHandler
        
        Public Event DIVERowDeleted As DIVERowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDIVERow(ByVal row As DIVERow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDIVERow( _
                    ByVal NAME As String,  _
                    ByVal STARTTIME As System.TimeSpan,  _
                    ByVal ENDTIME As System.TimeSpan,  _
                    ByVal LOKALITA As String,  _
                    ByVal DIVE_DATE As String,  _
                    ByVal DIVE_NUM As Short,  _
                    ByVal MAX_DEPTH As Decimal,  _
                    ByVal AVG_DEPTH As Decimal,  _
                    ByVal DIVETIME As System.TimeSpan,  _
                    ByVal COMMENTS As String,  _
                    ByVal TEMP_START_DIVE As Decimal,  _
                    ByVal TEMP_MAX_DEPTH As Decimal,  _
                    ByVal TEMP_END_DIVE As Decimal,  _
                    ByVal DIVE_BUDDY As String,  _
                    ByVal WEATHER As String,  _
                    ByVal DIVE_TIME_SEC As Short,  _
                    ByVal DIVE_TIME_TOTAL As System.TimeSpan,  _
                    ByVal TIMER_INTERVAL As Integer,  _
                    ByVal GEAR_SIMPLE As String,  _
                    ByVal VISIBILITY As String,  _
                    ByVal WEIGHT As Decimal,  _
                    ByVal CYLINDER_SIZE As Decimal,  _
                    ByVal PO2_MAX As Decimal,  _
                    ByVal SURFACE_TIME As System.TimeSpan,  _
                    ByVal START_PRESSURE As Decimal,  _
                    ByVal END_PRESSURE As Decimal,  _
                    ByVal WORK_PRESSURE As Decimal) As DIVERow
            Dim rowDIVERow As DIVERow = CType(Me.NewRow,DIVERow)
            Dim columnValuesArray() As Object = New Object() {Nothing, NAME, STARTTIME, ENDTIME, LOKALITA, DIVE_DATE, DIVE_NUM, MAX_DEPTH, AVG_DEPTH, DIVETIME, COMMENTS, TEMP_START_DIVE, TEMP_MAX_DEPTH, TEMP_END_DIVE, DIVE_BUDDY, WEATHER, DIVE_TIME_SEC, DIVE_TIME_TOTAL, TIMER_INTERVAL, GEAR_SIMPLE, VISIBILITY, WEIGHT, CYLINDER_SIZE, PO2_MAX, SURFACE_TIME, START_PRESSURE, END_PRESSURE, WORK_PRESSURE}
            rowDIVERow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDIVERow)
            Return rowDIVERow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByIDDIVE(ByVal IDDIVE As Integer) As DIVERow
            Return CType(Me.Rows.Find(New Object() {IDDIVE}),DIVERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DIVEDataTable = CType(MyBase.Clone,DIVEDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DIVEDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnIDDIVE = MyBase.Columns("IDDIVE")
            Me.columnNAME = MyBase.Columns("NAME")
            Me.columnSTARTTIME = MyBase.Columns("STARTTIME")
            Me.columnENDTIME = MyBase.Columns("ENDTIME")
            Me.columnLOKALITA = MyBase.Columns("LOKALITA")
            Me.columnDIVE_DATE = MyBase.Columns("DIVE_DATE")
            Me.columnDIVE_NUM = MyBase.Columns("DIVE_NUM")
            Me.columnMAX_DEPTH = MyBase.Columns("MAX_DEPTH")
            Me.columnAVG_DEPTH = MyBase.Columns("AVG_DEPTH")
            Me.columnDIVETIME = MyBase.Columns("DIVETIME")
            Me.columnCOMMENTS = MyBase.Columns("COMMENTS")
            Me.columnTEMP_START_DIVE = MyBase.Columns("TEMP_START_DIVE")
            Me.columnTEMP_MAX_DEPTH = MyBase.Columns("TEMP_MAX_DEPTH")
            Me.columnTEMP_END_DIVE = MyBase.Columns("TEMP_END_DIVE")
            Me.columnDIVE_BUDDY = MyBase.Columns("DIVE_BUDDY")
            Me.columnWEATHER = MyBase.Columns("WEATHER")
            Me.columnDIVE_TIME_SEC = MyBase.Columns("DIVE_TIME_SEC")
            Me.columnDIVE_TIME_TOTAL = MyBase.Columns("DIVE_TIME_TOTAL")
            Me.columnTIMER_INTERVAL = MyBase.Columns("TIMER_INTERVAL")
            Me.columnGEAR_SIMPLE = MyBase.Columns("GEAR_SIMPLE")
            Me.columnVISIBILITY = MyBase.Columns("VISIBILITY")
            Me.columnWEIGHT = MyBase.Columns("WEIGHT")
            Me.columnCYLINDER_SIZE = MyBase.Columns("CYLINDER_SIZE")
            Me.columnPO2_MAX = MyBase.Columns("PO2_MAX")
            Me.columnSURFACE_TIME = MyBase.Columns("SURFACE_TIME")
            Me.columnSTART_PRESSURE = MyBase.Columns("START_PRESSURE")
            Me.columnEND_PRESSURE = MyBase.Columns("END_PRESSURE")
            Me.columnWORK_PRESSURE = MyBase.Columns("WORK_PRESSURE")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnIDDIVE = New Global.System.Data.DataColumn("IDDIVE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDDIVE)
            Me.columnNAME = New Global.System.Data.DataColumn("NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAME)
            Me.columnSTARTTIME = New Global.System.Data.DataColumn("STARTTIME", GetType(System.TimeSpan), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTARTTIME)
            Me.columnENDTIME = New Global.System.Data.DataColumn("ENDTIME", GetType(System.TimeSpan), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnENDTIME)
            Me.columnLOKALITA = New Global.System.Data.DataColumn("LOKALITA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOKALITA)
            Me.columnDIVE_DATE = New Global.System.Data.DataColumn("DIVE_DATE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIVE_DATE)
            Me.columnDIVE_NUM = New Global.System.Data.DataColumn("DIVE_NUM", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIVE_NUM)
            Me.columnMAX_DEPTH = New Global.System.Data.DataColumn("MAX_DEPTH", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMAX_DEPTH)
            Me.columnAVG_DEPTH = New Global.System.Data.DataColumn("AVG_DEPTH", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAVG_DEPTH)
            Me.columnDIVETIME = New Global.System.Data.DataColumn("DIVETIME", GetType(System.TimeSpan), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIVETIME)
            Me.columnCOMMENTS = New Global.System.Data.DataColumn("COMMENTS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMMENTS)
            Me.columnTEMP_START_DIVE = New Global.System.Data.DataColumn("TEMP_START_DIVE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEMP_START_DIVE)
            Me.columnTEMP_MAX_DEPTH = New Global.System.Data.DataColumn("TEMP_MAX_DEPTH", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEMP_MAX_DEPTH)
            Me.columnTEMP_END_DIVE = New Global.System.Data.DataColumn("TEMP_END_DIVE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEMP_END_DIVE)
            Me.columnDIVE_BUDDY = New Global.System.Data.DataColumn("DIVE_BUDDY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIVE_BUDDY)
            Me.columnWEATHER = New Global.System.Data.DataColumn("WEATHER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWEATHER)
            Me.columnDIVE_TIME_SEC = New Global.System.Data.DataColumn("DIVE_TIME_SEC", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIVE_TIME_SEC)
            Me.columnDIVE_TIME_TOTAL = New Global.System.Data.DataColumn("DIVE_TIME_TOTAL", GetType(System.TimeSpan), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIVE_TIME_TOTAL)
            Me.columnTIMER_INTERVAL = New Global.System.Data.DataColumn("TIMER_INTERVAL", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIMER_INTERVAL)
            Me.columnGEAR_SIMPLE = New Global.System.Data.DataColumn("GEAR_SIMPLE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGEAR_SIMPLE)
            Me.columnVISIBILITY = New Global.System.Data.DataColumn("VISIBILITY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVISIBILITY)
            Me.columnWEIGHT = New Global.System.Data.DataColumn("WEIGHT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWEIGHT)
            Me.columnCYLINDER_SIZE = New Global.System.Data.DataColumn("CYLINDER_SIZE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCYLINDER_SIZE)
            Me.columnPO2_MAX = New Global.System.Data.DataColumn("PO2_MAX", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPO2_MAX)
            Me.columnSURFACE_TIME = New Global.System.Data.DataColumn("SURFACE_TIME", GetType(System.TimeSpan), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSURFACE_TIME)
            Me.columnSTART_PRESSURE = New Global.System.Data.DataColumn("START_PRESSURE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTART_PRESSURE)
            Me.columnEND_PRESSURE = New Global.System.Data.DataColumn("END_PRESSURE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEND_PRESSURE)
            Me.columnWORK_PRESSURE = New Global.System.Data.DataColumn("WORK_PRESSURE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWORK_PRESSURE)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDDIVE}, true))
            Me.columnIDDIVE.AutoIncrement = true
            Me.columnIDDIVE.AllowDBNull = false
            Me.columnIDDIVE.Unique = true
            Me.columnGEAR_SIMPLE.DefaultValue = CType("",String)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDIVERow() As DIVERow
            Return CType(Me.NewRow,DIVERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DIVERow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DIVERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DIVERowChangedEvent) Is Nothing) Then
                RaiseEvent DIVERowChanged(Me, New DIVERowChangeEvent(CType(e.Row,DIVERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DIVERowChangingEvent) Is Nothing) Then
                RaiseEvent DIVERowChanging(Me, New DIVERowChangeEvent(CType(e.Row,DIVERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DIVERowDeletedEvent) Is Nothing) Then
                RaiseEvent DIVERowDeleted(Me, New DIVERowChangeEvent(CType(e.Row,DIVERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DIVERowDeletingEvent) Is Nothing) Then
                RaiseEvent DIVERowDeleting(Me, New DIVERowChangeEvent(CType(e.Row,DIVERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveDIVERow(ByVal row As DIVERow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsBRAVANIA = New dsBRAVANIA()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "DIVEDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DIVE_GEARDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnNAME As Global.System.Data.DataColumn
        
        Private columnMANUFACTURER As Global.System.Data.DataColumn
        
        Private columnIDGEAR As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DIVE_GEAR"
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
        Public ReadOnly Property NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MANUFACTURERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMANUFACTURER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDGEARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDGEAR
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DIVE_GEARRow
            Get
                Return CType(Me.Rows(index),DIVE_GEARRow)
            End Get
        End Property
        
        Public Event DIVE_GEARRowChanging As DIVE_GEARRowChangeEventHandler
        
        Public Event DIVE_GEARRowChanged As DIVE_GEARRowChangeEventHandler
        
        Public Event DIVE_GEARRowDeleting As DIVE_GEARRowChangeEventHandler
        
        Public Event DIVE_GEARRowDeleted As DIVE_GEARRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDIVE_GEARRow(ByVal row As DIVE_GEARRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDIVE_GEARRow(ByVal NAME As String, ByVal MANUFACTURER As String) As DIVE_GEARRow
            Dim rowDIVE_GEARRow As DIVE_GEARRow = CType(Me.NewRow,DIVE_GEARRow)
            Dim columnValuesArray() As Object = New Object() {NAME, MANUFACTURER, Nothing}
            rowDIVE_GEARRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDIVE_GEARRow)
            Return rowDIVE_GEARRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByIDGEAR(ByVal IDGEAR As Integer) As DIVE_GEARRow
            Return CType(Me.Rows.Find(New Object() {IDGEAR}),DIVE_GEARRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DIVE_GEARDataTable = CType(MyBase.Clone,DIVE_GEARDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DIVE_GEARDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnNAME = MyBase.Columns("NAME")
            Me.columnMANUFACTURER = MyBase.Columns("MANUFACTURER")
            Me.columnIDGEAR = MyBase.Columns("IDGEAR")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnNAME = New Global.System.Data.DataColumn("NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAME)
            Me.columnMANUFACTURER = New Global.System.Data.DataColumn("MANUFACTURER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMANUFACTURER)
            Me.columnIDGEAR = New Global.System.Data.DataColumn("IDGEAR", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDGEAR)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDGEAR}, true))
            Me.columnIDGEAR.AutoIncrement = true
            Me.columnIDGEAR.AllowDBNull = false
            Me.columnIDGEAR.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDIVE_GEARRow() As DIVE_GEARRow
            Return CType(Me.NewRow,DIVE_GEARRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DIVE_GEARRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DIVE_GEARRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DIVE_GEARRowChangedEvent) Is Nothing) Then
                RaiseEvent DIVE_GEARRowChanged(Me, New DIVE_GEARRowChangeEvent(CType(e.Row,DIVE_GEARRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DIVE_GEARRowChangingEvent) Is Nothing) Then
                RaiseEvent DIVE_GEARRowChanging(Me, New DIVE_GEARRowChangeEvent(CType(e.Row,DIVE_GEARRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DIVE_GEARRowDeletedEvent) Is Nothing) Then
                RaiseEvent DIVE_GEARRowDeleted(Me, New DIVE_GEARRowChangeEvent(CType(e.Row,DIVE_GEARRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DIVE_GEARRowDeletingEvent) Is Nothing) Then
                RaiseEvent DIVE_GEARRowDeleting(Me, New DIVE_GEARRowChangeEvent(CType(e.Row,DIVE_GEARRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveDIVE_GEARRow(ByVal row As DIVE_GEARRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsBRAVANIA = New dsBRAVANIA()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "DIVE_GEARDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DIVERow
        Inherits Global.System.Data.DataRow
        
        Private tableDIVE As DIVEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDIVE = CType(Me.Table,DIVEDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDDIVE() As Integer
            Get
                Return CType(Me(Me.tableDIVE.IDDIVEColumn),Integer)
            End Get
            Set
                Me(Me.tableDIVE.IDDIVEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAME() As String
            Get
                If Me.IsNAMENull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableDIVE.NAMEColumn),String)
                End If
            End Get
            Set
                Me(Me.tableDIVE.NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property STARTTIME() As System.TimeSpan
            Get
                Try 
                    Return CType(Me(Me.tableDIVE.STARTTIMEColumn),System.TimeSpan)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STARTTIME' in table 'DIVE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVE.STARTTIMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ENDTIME() As System.TimeSpan
            Get
                Try 
                    Return CType(Me(Me.tableDIVE.ENDTIMEColumn),System.TimeSpan)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ENDTIME' in table 'DIVE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVE.ENDTIMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LOKALITA() As String
            Get
                If Me.IsLOKALITANull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableDIVE.LOKALITAColumn),String)
                End If
            End Get
            Set
                Me(Me.tableDIVE.LOKALITAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DIVE_DATE() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIVE.DIVE_DATEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIVE_DATE' in table 'DIVE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVE.DIVE_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DIVE_NUM() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDIVE.DIVE_NUMColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIVE_NUM' in table 'DIVE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVE.DIVE_NUMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MAX_DEPTH() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDIVE.MAX_DEPTHColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MAX_DEPTH' in table 'DIVE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVE.MAX_DEPTHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AVG_DEPTH() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDIVE.AVG_DEPTHColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AVG_DEPTH' in table 'DIVE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVE.AVG_DEPTHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DIVETIME() As System.TimeSpan
            Get
                Try 
                    Return CType(Me(Me.tableDIVE.DIVETIMEColumn),System.TimeSpan)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIVETIME' in table 'DIVE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVE.DIVETIMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COMMENTS() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIVE.COMMENTSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COMMENTS' in table 'DIVE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVE.COMMENTSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TEMP_START_DIVE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDIVE.TEMP_START_DIVEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEMP_START_DIVE' in table 'DIVE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVE.TEMP_START_DIVEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TEMP_MAX_DEPTH() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDIVE.TEMP_MAX_DEPTHColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEMP_MAX_DEPTH' in table 'DIVE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVE.TEMP_MAX_DEPTHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TEMP_END_DIVE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDIVE.TEMP_END_DIVEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEMP_END_DIVE' in table 'DIVE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVE.TEMP_END_DIVEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DIVE_BUDDY() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIVE.DIVE_BUDDYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIVE_BUDDY' in table 'DIVE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVE.DIVE_BUDDYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WEATHER() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIVE.WEATHERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WEATHER' in table 'DIVE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVE.WEATHERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DIVE_TIME_SEC() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDIVE.DIVE_TIME_SECColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIVE_TIME_SEC' in table 'DIVE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVE.DIVE_TIME_SECColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DIVE_TIME_TOTAL() As System.TimeSpan
            Get
                Try 
                    Return CType(Me(Me.tableDIVE.DIVE_TIME_TOTALColumn),System.TimeSpan)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIVE_TIME_TOTAL' in table 'DIVE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVE.DIVE_TIME_TOTALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TIMER_INTERVAL() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDIVE.TIMER_INTERVALColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TIMER_INTERVAL' in table 'DIVE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVE.TIMER_INTERVALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GEAR_SIMPLE() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIVE.GEAR_SIMPLEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GEAR_SIMPLE' in table 'DIVE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVE.GEAR_SIMPLEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VISIBILITY() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIVE.VISIBILITYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VISIBILITY' in table 'DIVE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVE.VISIBILITYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WEIGHT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDIVE.WEIGHTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WEIGHT' in table 'DIVE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVE.WEIGHTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CYLINDER_SIZE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDIVE.CYLINDER_SIZEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CYLINDER_SIZE' in table 'DIVE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVE.CYLINDER_SIZEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PO2_MAX() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDIVE.PO2_MAXColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PO2_MAX' in table 'DIVE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVE.PO2_MAXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SURFACE_TIME() As System.TimeSpan
            Get
                Try 
                    Return CType(Me(Me.tableDIVE.SURFACE_TIMEColumn),System.TimeSpan)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SURFACE_TIME' in table 'DIVE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVE.SURFACE_TIMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property START_PRESSURE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDIVE.START_PRESSUREColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'START_PRESSURE' in table 'DIVE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVE.START_PRESSUREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property END_PRESSURE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDIVE.END_PRESSUREColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'END_PRESSURE' in table 'DIVE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVE.END_PRESSUREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WORK_PRESSURE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDIVE.WORK_PRESSUREColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WORK_PRESSURE' in table 'DIVE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVE.WORK_PRESSUREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAMENull() As Boolean
            Return Me.IsNull(Me.tableDIVE.NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAMENull()
            Me(Me.tableDIVE.NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSTARTTIMENull() As Boolean
            Return Me.IsNull(Me.tableDIVE.STARTTIMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSTARTTIMENull()
            Me(Me.tableDIVE.STARTTIMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsENDTIMENull() As Boolean
            Return Me.IsNull(Me.tableDIVE.ENDTIMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetENDTIMENull()
            Me(Me.tableDIVE.ENDTIMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLOKALITANull() As Boolean
            Return Me.IsNull(Me.tableDIVE.LOKALITAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLOKALITANull()
            Me(Me.tableDIVE.LOKALITAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDIVE_DATENull() As Boolean
            Return Me.IsNull(Me.tableDIVE.DIVE_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDIVE_DATENull()
            Me(Me.tableDIVE.DIVE_DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDIVE_NUMNull() As Boolean
            Return Me.IsNull(Me.tableDIVE.DIVE_NUMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDIVE_NUMNull()
            Me(Me.tableDIVE.DIVE_NUMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMAX_DEPTHNull() As Boolean
            Return Me.IsNull(Me.tableDIVE.MAX_DEPTHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMAX_DEPTHNull()
            Me(Me.tableDIVE.MAX_DEPTHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAVG_DEPTHNull() As Boolean
            Return Me.IsNull(Me.tableDIVE.AVG_DEPTHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAVG_DEPTHNull()
            Me(Me.tableDIVE.AVG_DEPTHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDIVETIMENull() As Boolean
            Return Me.IsNull(Me.tableDIVE.DIVETIMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDIVETIMENull()
            Me(Me.tableDIVE.DIVETIMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOMMENTSNull() As Boolean
            Return Me.IsNull(Me.tableDIVE.COMMENTSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOMMENTSNull()
            Me(Me.tableDIVE.COMMENTSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTEMP_START_DIVENull() As Boolean
            Return Me.IsNull(Me.tableDIVE.TEMP_START_DIVEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTEMP_START_DIVENull()
            Me(Me.tableDIVE.TEMP_START_DIVEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTEMP_MAX_DEPTHNull() As Boolean
            Return Me.IsNull(Me.tableDIVE.TEMP_MAX_DEPTHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTEMP_MAX_DEPTHNull()
            Me(Me.tableDIVE.TEMP_MAX_DEPTHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTEMP_END_DIVENull() As Boolean
            Return Me.IsNull(Me.tableDIVE.TEMP_END_DIVEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTEMP_END_DIVENull()
            Me(Me.tableDIVE.TEMP_END_DIVEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDIVE_BUDDYNull() As Boolean
            Return Me.IsNull(Me.tableDIVE.DIVE_BUDDYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDIVE_BUDDYNull()
            Me(Me.tableDIVE.DIVE_BUDDYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWEATHERNull() As Boolean
            Return Me.IsNull(Me.tableDIVE.WEATHERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWEATHERNull()
            Me(Me.tableDIVE.WEATHERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDIVE_TIME_SECNull() As Boolean
            Return Me.IsNull(Me.tableDIVE.DIVE_TIME_SECColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDIVE_TIME_SECNull()
            Me(Me.tableDIVE.DIVE_TIME_SECColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDIVE_TIME_TOTALNull() As Boolean
            Return Me.IsNull(Me.tableDIVE.DIVE_TIME_TOTALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDIVE_TIME_TOTALNull()
            Me(Me.tableDIVE.DIVE_TIME_TOTALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTIMER_INTERVALNull() As Boolean
            Return Me.IsNull(Me.tableDIVE.TIMER_INTERVALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTIMER_INTERVALNull()
            Me(Me.tableDIVE.TIMER_INTERVALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGEAR_SIMPLENull() As Boolean
            Return Me.IsNull(Me.tableDIVE.GEAR_SIMPLEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGEAR_SIMPLENull()
            Me(Me.tableDIVE.GEAR_SIMPLEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVISIBILITYNull() As Boolean
            Return Me.IsNull(Me.tableDIVE.VISIBILITYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVISIBILITYNull()
            Me(Me.tableDIVE.VISIBILITYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWEIGHTNull() As Boolean
            Return Me.IsNull(Me.tableDIVE.WEIGHTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWEIGHTNull()
            Me(Me.tableDIVE.WEIGHTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCYLINDER_SIZENull() As Boolean
            Return Me.IsNull(Me.tableDIVE.CYLINDER_SIZEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCYLINDER_SIZENull()
            Me(Me.tableDIVE.CYLINDER_SIZEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPO2_MAXNull() As Boolean
            Return Me.IsNull(Me.tableDIVE.PO2_MAXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPO2_MAXNull()
            Me(Me.tableDIVE.PO2_MAXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSURFACE_TIMENull() As Boolean
            Return Me.IsNull(Me.tableDIVE.SURFACE_TIMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSURFACE_TIMENull()
            Me(Me.tableDIVE.SURFACE_TIMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSTART_PRESSURENull() As Boolean
            Return Me.IsNull(Me.tableDIVE.START_PRESSUREColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSTART_PRESSURENull()
            Me(Me.tableDIVE.START_PRESSUREColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEND_PRESSURENull() As Boolean
            Return Me.IsNull(Me.tableDIVE.END_PRESSUREColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEND_PRESSURENull()
            Me(Me.tableDIVE.END_PRESSUREColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWORK_PRESSURENull() As Boolean
            Return Me.IsNull(Me.tableDIVE.WORK_PRESSUREColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWORK_PRESSURENull()
            Me(Me.tableDIVE.WORK_PRESSUREColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DIVE_GEARRow
        Inherits Global.System.Data.DataRow
        
        Private tableDIVE_GEAR As DIVE_GEARDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDIVE_GEAR = CType(Me.Table,DIVE_GEARDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIVE_GEAR.NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAME' in table 'DIVE_GEAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVE_GEAR.NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MANUFACTURER() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIVE_GEAR.MANUFACTURERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MANUFACTURER' in table 'DIVE_GEAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVE_GEAR.MANUFACTURERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDGEAR() As Integer
            Get
                Return CType(Me(Me.tableDIVE_GEAR.IDGEARColumn),Integer)
            End Get
            Set
                Me(Me.tableDIVE_GEAR.IDGEARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAMENull() As Boolean
            Return Me.IsNull(Me.tableDIVE_GEAR.NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAMENull()
            Me(Me.tableDIVE_GEAR.NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMANUFACTURERNull() As Boolean
            Return Me.IsNull(Me.tableDIVE_GEAR.MANUFACTURERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMANUFACTURERNull()
            Me(Me.tableDIVE_GEAR.MANUFACTURERColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DIVERowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DIVERow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DIVERow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As DIVERow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DIVE_GEARRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DIVE_GEARRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DIVE_GEARRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As DIVE_GEARRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
