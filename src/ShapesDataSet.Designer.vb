'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ShapesDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Public Class ShapesDataSet
    Inherits Global.System.Data.DataSet
    
    Private tabletblShapes As tblShapesDataTable
    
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
            If (Not (ds.Tables("tblShapes")) Is Nothing) Then
                MyBase.Tables.Add(New tblShapesDataTable(ds.Tables("tblShapes")))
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
    Public ReadOnly Property tblShapes() As tblShapesDataTable
        Get
            Return Me.tabletblShapes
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
        Dim cln As ShapesDataSet = CType(MyBase.Clone,ShapesDataSet)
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
            If (Not (ds.Tables("tblShapes")) Is Nothing) Then
                MyBase.Tables.Add(New tblShapesDataTable(ds.Tables("tblShapes")))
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
        Me.tabletblShapes = CType(MyBase.Tables("tblShapes"),tblShapesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblShapes) Is Nothing) Then
                Me.tabletblShapes.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "ShapesDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/ShapesDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabletblShapes = New tblShapesDataTable()
        MyBase.Tables.Add(Me.tabletblShapes)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblShapes() As Boolean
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
        Dim ds As ShapesDataSet = New ShapesDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function
    
    Public Delegate Sub tblShapesRowChangeEventHandler(ByVal sender As Object, ByVal e As tblShapesRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblShapesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnSHAPE As Global.System.Data.DataColumn
        
        Private columnPREFIX As Global.System.Data.DataColumn
        
        Private columnDIM1 As Global.System.Data.DataColumn
        
        Private columnDIM2 As Global.System.Data.DataColumn
        
        Private columnDIM3 As Global.System.Data.DataColumn
        
        Private _columnDIM1_DEC As Global.System.Data.DataColumn
        
        Private _columnDIM2_DEC As Global.System.Data.DataColumn
        
        Private _columnDIM3_DEC As Global.System.Data.DataColumn
        
        Private columnGA As Global.System.Data.DataColumn
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnD As Global.System.Data.DataColumn
        
        Private _columnD_M As Global.System.Data.DataColumn
        
        Private columnBF As Global.System.Data.DataColumn
        
        Private _columnBF_M As Global.System.Data.DataColumn
        
        Private columnTF As Global.System.Data.DataColumn
        
        Private _columnTF_M As Global.System.Data.DataColumn
        
        Private columnTW As Global.System.Data.DataColumn
        
        Private _columnTW_M As Global.System.Data.DataColumn
        
        Private columnLONG As Global.System.Data.DataColumn
        
        Private _columnLONG_M As Global.System.Data.DataColumn
        
        Private columnSHORT As Global.System.Data.DataColumn
        
        Private _columnSHORT_M As Global.System.Data.DataColumn
        
        Private columnWALL As Global.System.Data.DataColumn
        
        Private _columnWALL_M As Global.System.Data.DataColumn
        
        Private columnIND As Global.System.Data.DataColumn
        
        Private columnNUM As Global.System.Data.DataColumn
        
        Private columnWGH As Global.System.Data.DataColumn
        
        Private _column1_2WEB As Global.System.Data.DataColumn
        
        Private _column1_2WEB_M As Global.System.Data.DataColumn
        
        Private columnK As Global.System.Data.DataColumn
        
        Private _columnK_M As Global.System.Data.DataColumn
        
        Private _columnd_2tf As Global.System.Data.DataColumn
        
        Private _columnd_2tf_M As Global.System.Data.DataColumn
        
        Private _columnGA_M As Global.System.Data.DataColumn
        
        Private _columnBLK_L As Global.System.Data.DataColumn
        
        Private _columnBLK_H As Global.System.Data.DataColumn
        
        Private columnG1 As Global.System.Data.DataColumn
        
        Private columnG2 As Global.System.Data.DataColumn
        
        Private columnSIMPLENAME1 As Global.System.Data.DataColumn
        
        Private columnSIMPLENAME2 As Global.System.Data.DataColumn
        
        Private columnSIMPLENAME3 As Global.System.Data.DataColumn
        
        Private columnEEE As Global.System.Data.DataColumn
        
        Private _columnR_M As Global.System.Data.DataColumn
        
        Private columnR As Global.System.Data.DataColumn
        
        Private columnLOGIC As Global.System.Data.DataColumn
        
        Private _column1_2DEPTH As Global.System.Data.DataColumn
        
        Private _column1_2DEPTH_M As Global.System.Data.DataColumn
        
        Private _column1_2FLANGE As Global.System.Data.DataColumn
        
        Private _column1_2FLANGE_M As Global.System.Data.DataColumn
        
        Private columnK1 As Global.System.Data.DataColumn
        
        Private _columnK1_M As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblShapes"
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
        Public ReadOnly Property SHAPEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSHAPE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PREFIXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPREFIX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DIM1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIM1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DIM2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIM2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DIM3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIM3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _DIM1_DECColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnDIM1_DEC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _DIM2_DECColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnDIM2_DEC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _DIM3_DECColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnDIM3_DEC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _D_MColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnD_M
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _BF_MColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnBF_M
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _TF_MColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnTF_M
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTW
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _TW_MColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnTW_M
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LONGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLONG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _LONG_MColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnLONG_M
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SHORTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSHORT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _SHORT_MColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnSHORT_M
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WALLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWALL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _WALL_MColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnWALL_M
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIND
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NUMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNUM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WGHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWGH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _1_2WEBColumn() As Global.System.Data.DataColumn
            Get
                Return Me._column1_2WEB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _1_2WEB_MColumn() As Global.System.Data.DataColumn
            Get
                Return Me._column1_2WEB_M
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _K_MColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnK_M
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _d_2tfColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnd_2tf
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _d_2tf_MColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnd_2tf_M
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _GA_MColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnGA_M
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _BLK_LColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnBLK_L
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _BLK_HColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnBLK_H
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property G1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnG1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property G2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnG2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SIMPLENAME1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSIMPLENAME1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SIMPLENAME2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSIMPLENAME2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SIMPLENAME3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSIMPLENAME3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EEEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEEE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _R_MColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnR_M
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LOGICColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOGIC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _1_2DEPTHColumn() As Global.System.Data.DataColumn
            Get
                Return Me._column1_2DEPTH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _1_2DEPTH_MColumn() As Global.System.Data.DataColumn
            Get
                Return Me._column1_2DEPTH_M
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _1_2FLANGEColumn() As Global.System.Data.DataColumn
            Get
                Return Me._column1_2FLANGE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _1_2FLANGE_MColumn() As Global.System.Data.DataColumn
            Get
                Return Me._column1_2FLANGE_M
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property K1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnK1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _K1_MColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnK1_M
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblShapesRow
            Get
                Return CType(Me.Rows(index),tblShapesRow)
            End Get
        End Property
        
        Public Event tblShapesRowChanging As tblShapesRowChangeEventHandler
        
        Public Event tblShapesRowChanged As tblShapesRowChangeEventHandler
        
        Public Event tblShapesRowDeleting As tblShapesRowChangeEventHandler
        
        Public Event tblShapesRowDeleted As tblShapesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblShapesRow(ByVal row As tblShapesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblShapesRow( _
                    ByVal SHAPE As String,  _
                    ByVal PREFIX As String,  _
                    ByVal DIM1 As String,  _
                    ByVal DIM2 As String,  _
                    ByVal DIM3 As String,  _
                    ByVal _DIM1_DEC As Double,  _
                    ByVal _DIM2_DEC As Double,  _
                    ByVal _DIM3_DEC As Double,  _
                    ByVal GA As String,  _
                    ByVal D As String,  _
                    ByVal _D_M As Double,  _
                    ByVal BF As String,  _
                    ByVal _BF_M As Double,  _
                    ByVal TF As String,  _
                    ByVal _TF_M As Double,  _
                    ByVal TW As String,  _
                    ByVal _TW_M As Double,  _
                    ByVal _LONG As String,  _
                    ByVal _LONG_M As Double,  _
                    ByVal _SHORT As String,  _
                    ByVal _SHORT_M As Double,  _
                    ByVal WALL As String,  _
                    ByVal _WALL_M As Double,  _
                    ByVal IND As String,  _
                    ByVal NUM As Double,  _
                    ByVal WGH As Double,  _
                    ByVal _1_2WEB As String,  _
                    ByVal _1_2WEB_M As Double,  _
                    ByVal K As String,  _
                    ByVal _K_M As Double,  _
                    ByVal _d_2tf As String,  _
                    ByVal _d_2tf_M As Double,  _
                    ByVal _GA_M As Double,  _
                    ByVal _BLK_L As Double,  _
                    ByVal _BLK_H As Double,  _
                    ByVal G1 As Double,  _
                    ByVal G2 As Double,  _
                    ByVal SIMPLENAME1 As String,  _
                    ByVal SIMPLENAME2 As String,  _
                    ByVal SIMPLENAME3 As Double,  _
                    ByVal EEE As String,  _
                    ByVal _R_M As Double,  _
                    ByVal R As String,  _
                    ByVal LOGIC As Boolean,  _
                    ByVal _1_2DEPTH As String,  _
                    ByVal _1_2DEPTH_M As Double,  _
                    ByVal _1_2FLANGE As String,  _
                    ByVal _1_2FLANGE_M As Double,  _
                    ByVal K1 As String,  _
                    ByVal _K1_M As Double) As tblShapesRow
            Dim rowtblShapesRow As tblShapesRow = CType(Me.NewRow,tblShapesRow)
            Dim columnValuesArray() As Object = New Object() {SHAPE, PREFIX, DIM1, DIM2, DIM3, _DIM1_DEC, _DIM2_DEC, _DIM3_DEC, GA, Nothing, D, _D_M, BF, _BF_M, TF, _TF_M, TW, _TW_M, _LONG, _LONG_M, _SHORT, _SHORT_M, WALL, _WALL_M, IND, NUM, WGH, _1_2WEB, _1_2WEB_M, K, _K_M, _d_2tf, _d_2tf_M, _GA_M, _BLK_L, _BLK_H, G1, G2, SIMPLENAME1, SIMPLENAME2, SIMPLENAME3, EEE, _R_M, R, LOGIC, _1_2DEPTH, _1_2DEPTH_M, _1_2FLANGE, _1_2FLANGE_M, K1, _K1_M}
            rowtblShapesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblShapesRow)
            Return rowtblShapesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBySHAPE(ByVal SHAPE As String) As tblShapesRow
            Return CType(Me.Rows.Find(New Object() {SHAPE}),tblShapesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblShapesDataTable = CType(MyBase.Clone,tblShapesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblShapesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnSHAPE = MyBase.Columns("SHAPE")
            Me.columnPREFIX = MyBase.Columns("PREFIX")
            Me.columnDIM1 = MyBase.Columns("DIM1")
            Me.columnDIM2 = MyBase.Columns("DIM2")
            Me.columnDIM3 = MyBase.Columns("DIM3")
            Me._columnDIM1_DEC = MyBase.Columns("DIM1-DEC")
            Me._columnDIM2_DEC = MyBase.Columns("DIM2-DEC")
            Me._columnDIM3_DEC = MyBase.Columns("DIM3-DEC")
            Me.columnGA = MyBase.Columns("GA")
            Me.columnID = MyBase.Columns("ID")
            Me.columnD = MyBase.Columns("D")
            Me._columnD_M = MyBase.Columns("D-M")
            Me.columnBF = MyBase.Columns("BF")
            Me._columnBF_M = MyBase.Columns("BF-M")
            Me.columnTF = MyBase.Columns("TF")
            Me._columnTF_M = MyBase.Columns("TF-M")
            Me.columnTW = MyBase.Columns("TW")
            Me._columnTW_M = MyBase.Columns("TW-M")
            Me.columnLONG = MyBase.Columns("LONG")
            Me._columnLONG_M = MyBase.Columns("LONG-M")
            Me.columnSHORT = MyBase.Columns("SHORT")
            Me._columnSHORT_M = MyBase.Columns("SHORT-M")
            Me.columnWALL = MyBase.Columns("WALL")
            Me._columnWALL_M = MyBase.Columns("WALL-M")
            Me.columnIND = MyBase.Columns("IND")
            Me.columnNUM = MyBase.Columns("NUM")
            Me.columnWGH = MyBase.Columns("WGH")
            Me._column1_2WEB = MyBase.Columns("1/2WEB")
            Me._column1_2WEB_M = MyBase.Columns("1/2WEB-M")
            Me.columnK = MyBase.Columns("K")
            Me._columnK_M = MyBase.Columns("K-M")
            Me._columnd_2tf = MyBase.Columns("d-2tf")
            Me._columnd_2tf_M = MyBase.Columns("d-2tf-M")
            Me._columnGA_M = MyBase.Columns("GA-M")
            Me._columnBLK_L = MyBase.Columns("BLK-L")
            Me._columnBLK_H = MyBase.Columns("BLK-H")
            Me.columnG1 = MyBase.Columns("G1")
            Me.columnG2 = MyBase.Columns("G2")
            Me.columnSIMPLENAME1 = MyBase.Columns("SIMPLENAME1")
            Me.columnSIMPLENAME2 = MyBase.Columns("SIMPLENAME2")
            Me.columnSIMPLENAME3 = MyBase.Columns("SIMPLENAME3")
            Me.columnEEE = MyBase.Columns("EEE")
            Me._columnR_M = MyBase.Columns("R-M")
            Me.columnR = MyBase.Columns("R")
            Me.columnLOGIC = MyBase.Columns("LOGIC")
            Me._column1_2DEPTH = MyBase.Columns("1/2DEPTH")
            Me._column1_2DEPTH_M = MyBase.Columns("1/2DEPTH-M")
            Me._column1_2FLANGE = MyBase.Columns("1/2FLANGE")
            Me._column1_2FLANGE_M = MyBase.Columns("1/2FLANGE-M")
            Me.columnK1 = MyBase.Columns("K1")
            Me._columnK1_M = MyBase.Columns("K1-M")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnSHAPE = New Global.System.Data.DataColumn("SHAPE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHAPE)
            Me.columnPREFIX = New Global.System.Data.DataColumn("PREFIX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPREFIX)
            Me.columnDIM1 = New Global.System.Data.DataColumn("DIM1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIM1)
            Me.columnDIM2 = New Global.System.Data.DataColumn("DIM2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIM2)
            Me.columnDIM3 = New Global.System.Data.DataColumn("DIM3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIM3)
            Me._columnDIM1_DEC = New Global.System.Data.DataColumn("DIM1-DEC", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me._columnDIM1_DEC.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_DIM1_DEC")
            Me._columnDIM1_DEC.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_DIM1_DECColumn")
            Me._columnDIM1_DEC.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnDIM1_DEC")
            Me._columnDIM1_DEC.ExtendedProperties.Add("Generator_UserColumnName", "DIM1-DEC")
            MyBase.Columns.Add(Me._columnDIM1_DEC)
            Me._columnDIM2_DEC = New Global.System.Data.DataColumn("DIM2-DEC", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me._columnDIM2_DEC.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_DIM2_DEC")
            Me._columnDIM2_DEC.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_DIM2_DECColumn")
            Me._columnDIM2_DEC.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnDIM2_DEC")
            Me._columnDIM2_DEC.ExtendedProperties.Add("Generator_UserColumnName", "DIM2-DEC")
            MyBase.Columns.Add(Me._columnDIM2_DEC)
            Me._columnDIM3_DEC = New Global.System.Data.DataColumn("DIM3-DEC", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me._columnDIM3_DEC.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_DIM3_DEC")
            Me._columnDIM3_DEC.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_DIM3_DECColumn")
            Me._columnDIM3_DEC.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnDIM3_DEC")
            Me._columnDIM3_DEC.ExtendedProperties.Add("Generator_UserColumnName", "DIM3-DEC")
            MyBase.Columns.Add(Me._columnDIM3_DEC)
            Me.columnGA = New Global.System.Data.DataColumn("GA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGA)
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnD = New Global.System.Data.DataColumn("D", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD)
            Me._columnD_M = New Global.System.Data.DataColumn("D-M", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me._columnD_M.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_D_M")
            Me._columnD_M.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_D_MColumn")
            Me._columnD_M.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnD_M")
            Me._columnD_M.ExtendedProperties.Add("Generator_UserColumnName", "D-M")
            MyBase.Columns.Add(Me._columnD_M)
            Me.columnBF = New Global.System.Data.DataColumn("BF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBF)
            Me._columnBF_M = New Global.System.Data.DataColumn("BF-M", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me._columnBF_M.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_BF_M")
            Me._columnBF_M.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_BF_MColumn")
            Me._columnBF_M.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnBF_M")
            Me._columnBF_M.ExtendedProperties.Add("Generator_UserColumnName", "BF-M")
            MyBase.Columns.Add(Me._columnBF_M)
            Me.columnTF = New Global.System.Data.DataColumn("TF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTF)
            Me._columnTF_M = New Global.System.Data.DataColumn("TF-M", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me._columnTF_M.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_TF_M")
            Me._columnTF_M.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_TF_MColumn")
            Me._columnTF_M.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnTF_M")
            Me._columnTF_M.ExtendedProperties.Add("Generator_UserColumnName", "TF-M")
            MyBase.Columns.Add(Me._columnTF_M)
            Me.columnTW = New Global.System.Data.DataColumn("TW", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTW)
            Me._columnTW_M = New Global.System.Data.DataColumn("TW-M", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me._columnTW_M.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_TW_M")
            Me._columnTW_M.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_TW_MColumn")
            Me._columnTW_M.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnTW_M")
            Me._columnTW_M.ExtendedProperties.Add("Generator_UserColumnName", "TW-M")
            MyBase.Columns.Add(Me._columnTW_M)
            Me.columnLONG = New Global.System.Data.DataColumn("LONG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnLONG.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_LONG")
            Me.columnLONG.ExtendedProperties.Add("Generator_UserColumnName", "LONG")
            MyBase.Columns.Add(Me.columnLONG)
            Me._columnLONG_M = New Global.System.Data.DataColumn("LONG-M", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me._columnLONG_M.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_LONG_M")
            Me._columnLONG_M.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_LONG_MColumn")
            Me._columnLONG_M.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnLONG_M")
            Me._columnLONG_M.ExtendedProperties.Add("Generator_UserColumnName", "LONG-M")
            MyBase.Columns.Add(Me._columnLONG_M)
            Me.columnSHORT = New Global.System.Data.DataColumn("SHORT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnSHORT.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_SHORT")
            Me.columnSHORT.ExtendedProperties.Add("Generator_UserColumnName", "SHORT")
            MyBase.Columns.Add(Me.columnSHORT)
            Me._columnSHORT_M = New Global.System.Data.DataColumn("SHORT-M", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me._columnSHORT_M.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_SHORT_M")
            Me._columnSHORT_M.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_SHORT_MColumn")
            Me._columnSHORT_M.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnSHORT_M")
            Me._columnSHORT_M.ExtendedProperties.Add("Generator_UserColumnName", "SHORT-M")
            MyBase.Columns.Add(Me._columnSHORT_M)
            Me.columnWALL = New Global.System.Data.DataColumn("WALL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWALL)
            Me._columnWALL_M = New Global.System.Data.DataColumn("WALL-M", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me._columnWALL_M.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_WALL_M")
            Me._columnWALL_M.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_WALL_MColumn")
            Me._columnWALL_M.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnWALL_M")
            Me._columnWALL_M.ExtendedProperties.Add("Generator_UserColumnName", "WALL-M")
            MyBase.Columns.Add(Me._columnWALL_M)
            Me.columnIND = New Global.System.Data.DataColumn("IND", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIND)
            Me.columnNUM = New Global.System.Data.DataColumn("NUM", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNUM)
            Me.columnWGH = New Global.System.Data.DataColumn("WGH", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWGH)
            Me._column1_2WEB = New Global.System.Data.DataColumn("1/2WEB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column1_2WEB.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_1_2WEB")
            Me._column1_2WEB.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_1_2WEBColumn")
            Me._column1_2WEB.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column1_2WEB")
            Me._column1_2WEB.ExtendedProperties.Add("Generator_UserColumnName", "1/2WEB")
            MyBase.Columns.Add(Me._column1_2WEB)
            Me._column1_2WEB_M = New Global.System.Data.DataColumn("1/2WEB-M", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me._column1_2WEB_M.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_1_2WEB_M")
            Me._column1_2WEB_M.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_1_2WEB_MColumn")
            Me._column1_2WEB_M.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column1_2WEB_M")
            Me._column1_2WEB_M.ExtendedProperties.Add("Generator_UserColumnName", "1/2WEB-M")
            MyBase.Columns.Add(Me._column1_2WEB_M)
            Me.columnK = New Global.System.Data.DataColumn("K", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK)
            Me._columnK_M = New Global.System.Data.DataColumn("K-M", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me._columnK_M.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_K_M")
            Me._columnK_M.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_K_MColumn")
            Me._columnK_M.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnK_M")
            Me._columnK_M.ExtendedProperties.Add("Generator_UserColumnName", "K-M")
            MyBase.Columns.Add(Me._columnK_M)
            Me._columnd_2tf = New Global.System.Data.DataColumn("d-2tf", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnd_2tf.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_d_2tf")
            Me._columnd_2tf.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_d_2tfColumn")
            Me._columnd_2tf.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnd_2tf")
            Me._columnd_2tf.ExtendedProperties.Add("Generator_UserColumnName", "d-2tf")
            MyBase.Columns.Add(Me._columnd_2tf)
            Me._columnd_2tf_M = New Global.System.Data.DataColumn("d-2tf-M", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me._columnd_2tf_M.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_d_2tf_M")
            Me._columnd_2tf_M.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_d_2tf_MColumn")
            Me._columnd_2tf_M.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnd_2tf_M")
            Me._columnd_2tf_M.ExtendedProperties.Add("Generator_UserColumnName", "d-2tf-M")
            MyBase.Columns.Add(Me._columnd_2tf_M)
            Me._columnGA_M = New Global.System.Data.DataColumn("GA-M", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me._columnGA_M.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_GA_M")
            Me._columnGA_M.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_GA_MColumn")
            Me._columnGA_M.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnGA_M")
            Me._columnGA_M.ExtendedProperties.Add("Generator_UserColumnName", "GA-M")
            MyBase.Columns.Add(Me._columnGA_M)
            Me._columnBLK_L = New Global.System.Data.DataColumn("BLK-L", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me._columnBLK_L.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_BLK_L")
            Me._columnBLK_L.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_BLK_LColumn")
            Me._columnBLK_L.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnBLK_L")
            Me._columnBLK_L.ExtendedProperties.Add("Generator_UserColumnName", "BLK-L")
            MyBase.Columns.Add(Me._columnBLK_L)
            Me._columnBLK_H = New Global.System.Data.DataColumn("BLK-H", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me._columnBLK_H.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_BLK_H")
            Me._columnBLK_H.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_BLK_HColumn")
            Me._columnBLK_H.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnBLK_H")
            Me._columnBLK_H.ExtendedProperties.Add("Generator_UserColumnName", "BLK-H")
            MyBase.Columns.Add(Me._columnBLK_H)
            Me.columnG1 = New Global.System.Data.DataColumn("G1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG1)
            Me.columnG2 = New Global.System.Data.DataColumn("G2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG2)
            Me.columnSIMPLENAME1 = New Global.System.Data.DataColumn("SIMPLENAME1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSIMPLENAME1)
            Me.columnSIMPLENAME2 = New Global.System.Data.DataColumn("SIMPLENAME2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSIMPLENAME2)
            Me.columnSIMPLENAME3 = New Global.System.Data.DataColumn("SIMPLENAME3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSIMPLENAME3)
            Me.columnEEE = New Global.System.Data.DataColumn("EEE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEEE)
            Me._columnR_M = New Global.System.Data.DataColumn("R-M", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me._columnR_M.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_R_M")
            Me._columnR_M.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_R_MColumn")
            Me._columnR_M.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnR_M")
            Me._columnR_M.ExtendedProperties.Add("Generator_UserColumnName", "R-M")
            MyBase.Columns.Add(Me._columnR_M)
            Me.columnR = New Global.System.Data.DataColumn("R", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR)
            Me.columnLOGIC = New Global.System.Data.DataColumn("LOGIC", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOGIC)
            Me._column1_2DEPTH = New Global.System.Data.DataColumn("1/2DEPTH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column1_2DEPTH.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_1_2DEPTH")
            Me._column1_2DEPTH.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_1_2DEPTHColumn")
            Me._column1_2DEPTH.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column1_2DEPTH")
            Me._column1_2DEPTH.ExtendedProperties.Add("Generator_UserColumnName", "1/2DEPTH")
            MyBase.Columns.Add(Me._column1_2DEPTH)
            Me._column1_2DEPTH_M = New Global.System.Data.DataColumn("1/2DEPTH-M", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me._column1_2DEPTH_M.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_1_2DEPTH_M")
            Me._column1_2DEPTH_M.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_1_2DEPTH_MColumn")
            Me._column1_2DEPTH_M.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column1_2DEPTH_M")
            Me._column1_2DEPTH_M.ExtendedProperties.Add("Generator_UserColumnName", "1/2DEPTH-M")
            MyBase.Columns.Add(Me._column1_2DEPTH_M)
            Me._column1_2FLANGE = New Global.System.Data.DataColumn("1/2FLANGE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column1_2FLANGE.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_1_2FLANGE")
            Me._column1_2FLANGE.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_1_2FLANGEColumn")
            Me._column1_2FLANGE.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column1_2FLANGE")
            Me._column1_2FLANGE.ExtendedProperties.Add("Generator_UserColumnName", "1/2FLANGE")
            MyBase.Columns.Add(Me._column1_2FLANGE)
            Me._column1_2FLANGE_M = New Global.System.Data.DataColumn("1/2FLANGE-M", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me._column1_2FLANGE_M.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_1_2FLANGE_M")
            Me._column1_2FLANGE_M.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_1_2FLANGE_MColumn")
            Me._column1_2FLANGE_M.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column1_2FLANGE_M")
            Me._column1_2FLANGE_M.ExtendedProperties.Add("Generator_UserColumnName", "1/2FLANGE-M")
            MyBase.Columns.Add(Me._column1_2FLANGE_M)
            Me.columnK1 = New Global.System.Data.DataColumn("K1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK1)
            Me._columnK1_M = New Global.System.Data.DataColumn("K1-M", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me._columnK1_M.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_K1_M")
            Me._columnK1_M.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_K1_MColumn")
            Me._columnK1_M.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnK1_M")
            Me._columnK1_M.ExtendedProperties.Add("Generator_UserColumnName", "K1-M")
            MyBase.Columns.Add(Me._columnK1_M)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSHAPE}, true))
            Me.columnSHAPE.AllowDBNull = false
            Me.columnSHAPE.Unique = true
            Me.columnSHAPE.MaxLength = 255
            Me.columnPREFIX.MaxLength = 255
            Me.columnDIM1.MaxLength = 255
            Me.columnDIM2.MaxLength = 255
            Me.columnDIM3.MaxLength = 255
            Me.columnGA.MaxLength = 10
            Me.columnID.AutoIncrement = true
            Me.columnD.MaxLength = 15
            Me.columnBF.MaxLength = 15
            Me.columnTF.MaxLength = 15
            Me.columnTW.MaxLength = 15
            Me.columnLONG.MaxLength = 15
            Me.columnSHORT.MaxLength = 15
            Me.columnWALL.MaxLength = 15
            Me.columnIND.MaxLength = 10
            Me._column1_2WEB.MaxLength = 8
            Me.columnK.MaxLength = 8
            Me._columnd_2tf.MaxLength = 8
            Me.columnSIMPLENAME1.MaxLength = 30
            Me.columnSIMPLENAME2.MaxLength = 30
            Me.columnEEE.MaxLength = 50
            Me.columnR.MaxLength = 20
            Me._column1_2DEPTH.MaxLength = 20
            Me._column1_2FLANGE.MaxLength = 20
            Me.columnK1.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblShapesRow() As tblShapesRow
            Return CType(Me.NewRow,tblShapesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblShapesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblShapesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblShapesRowChanged(Me, New tblShapesRowChangeEvent(CType(e.Row,tblShapesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblShapesRowChanging(Me, New tblShapesRowChangeEvent(CType(e.Row,tblShapesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblShapesRowDeleted(Me, New tblShapesRowChangeEvent(CType(e.Row,tblShapesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblShapesRowDeleting(Me, New tblShapesRowChangeEvent(CType(e.Row,tblShapesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblShapesRow(ByVal row As tblShapesRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ShapesDataSet = New ShapesDataSet()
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
            attribute2.FixedValue = "tblShapesDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblShapesRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblShapes As tblShapesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblShapes = CType(Me.Table,tblShapesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SHAPE() As String
            Get
                Return CType(Me(Me.tabletblShapes.SHAPEColumn),String)
            End Get
            Set
                Me(Me.tabletblShapes.SHAPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PREFIX() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblShapes.PREFIXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PREFIX' in table 'tblShapes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShapes.PREFIXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DIM1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblShapes.DIM1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIM1' in table 'tblShapes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShapes.DIM1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DIM2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblShapes.DIM2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIM2' in table 'tblShapes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShapes.DIM2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DIM3() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblShapes.DIM3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIM3' in table 'tblShapes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShapes.DIM3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _DIM1_DEC() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblShapes._DIM1_DECColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIM1-DEC' in table 'tblShapes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShapes._DIM1_DECColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _DIM2_DEC() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblShapes._DIM2_DECColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIM2-DEC' in table 'tblShapes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShapes._DIM2_DECColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _DIM3_DEC() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblShapes._DIM3_DECColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIM3-DEC' in table 'tblShapes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShapes._DIM3_DECColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GA() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblShapes.GAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GA' in table 'tblShapes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShapes.GAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblShapes.IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 'tblShapes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShapes.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblShapes.DColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D' in table 'tblShapes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShapes.DColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _D_M() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblShapes._D_MColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D-M' in table 'tblShapes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShapes._D_MColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BF() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblShapes.BFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BF' in table 'tblShapes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShapes.BFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _BF_M() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblShapes._BF_MColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BF-M' in table 'tblShapes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShapes._BF_MColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TF() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblShapes.TFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TF' in table 'tblShapes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShapes.TFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _TF_M() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblShapes._TF_MColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TF-M' in table 'tblShapes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShapes._TF_MColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TW() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblShapes.TWColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TW' in table 'tblShapes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShapes.TWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _TW_M() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblShapes._TW_MColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TW-M' in table 'tblShapes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShapes._TW_MColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _LONG() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblShapes.LONGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LONG' in table 'tblShapes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShapes.LONGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _LONG_M() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblShapes._LONG_MColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LONG-M' in table 'tblShapes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShapes._LONG_MColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _SHORT() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblShapes.SHORTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SHORT' in table 'tblShapes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShapes.SHORTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _SHORT_M() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblShapes._SHORT_MColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SHORT-M' in table 'tblShapes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShapes._SHORT_MColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WALL() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblShapes.WALLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WALL' in table 'tblShapes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShapes.WALLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _WALL_M() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblShapes._WALL_MColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WALL-M' in table 'tblShapes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShapes._WALL_MColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IND() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblShapes.INDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IND' in table 'tblShapes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShapes.INDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NUM() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblShapes.NUMColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NUM' in table 'tblShapes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShapes.NUMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WGH() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblShapes.WGHColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WGH' in table 'tblShapes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShapes.WGHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _1_2WEB() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblShapes._1_2WEBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '1/2WEB' in table 'tblShapes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShapes._1_2WEBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _1_2WEB_M() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblShapes._1_2WEB_MColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '1/2WEB-M' in table 'tblShapes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShapes._1_2WEB_MColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblShapes.KColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'K' in table 'tblShapes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShapes.KColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _K_M() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblShapes._K_MColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'K-M' in table 'tblShapes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShapes._K_MColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _d_2tf() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblShapes._d_2tfColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'd-2tf' in table 'tblShapes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShapes._d_2tfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _d_2tf_M() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblShapes._d_2tf_MColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'd-2tf-M' in table 'tblShapes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShapes._d_2tf_MColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _GA_M() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblShapes._GA_MColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GA-M' in table 'tblShapes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShapes._GA_MColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _BLK_L() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblShapes._BLK_LColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BLK-L' in table 'tblShapes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShapes._BLK_LColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _BLK_H() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblShapes._BLK_HColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BLK-H' in table 'tblShapes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShapes._BLK_HColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property G1() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblShapes.G1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G1' in table 'tblShapes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShapes.G1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property G2() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblShapes.G2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G2' in table 'tblShapes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShapes.G2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SIMPLENAME1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblShapes.SIMPLENAME1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SIMPLENAME1' in table 'tblShapes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShapes.SIMPLENAME1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SIMPLENAME2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblShapes.SIMPLENAME2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SIMPLENAME2' in table 'tblShapes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShapes.SIMPLENAME2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SIMPLENAME3() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblShapes.SIMPLENAME3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SIMPLENAME3' in table 'tblShapes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShapes.SIMPLENAME3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EEE() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblShapes.EEEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EEE' in table 'tblShapes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShapes.EEEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _R_M() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblShapes._R_MColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R-M' in table 'tblShapes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShapes._R_MColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property R() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblShapes.RColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R' in table 'tblShapes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShapes.RColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LOGIC() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblShapes.LOGICColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LOGIC' in table 'tblShapes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShapes.LOGICColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _1_2DEPTH() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblShapes._1_2DEPTHColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '1/2DEPTH' in table 'tblShapes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShapes._1_2DEPTHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _1_2DEPTH_M() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblShapes._1_2DEPTH_MColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '1/2DEPTH-M' in table 'tblShapes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShapes._1_2DEPTH_MColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _1_2FLANGE() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblShapes._1_2FLANGEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '1/2FLANGE' in table 'tblShapes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShapes._1_2FLANGEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _1_2FLANGE_M() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblShapes._1_2FLANGE_MColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '1/2FLANGE-M' in table 'tblShapes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShapes._1_2FLANGE_MColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblShapes.K1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'K1' in table 'tblShapes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShapes.K1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _K1_M() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblShapes._K1_MColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'K1-M' in table 'tblShapes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShapes._K1_MColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPREFIXNull() As Boolean
            Return Me.IsNull(Me.tabletblShapes.PREFIXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPREFIXNull()
            Me(Me.tabletblShapes.PREFIXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDIM1Null() As Boolean
            Return Me.IsNull(Me.tabletblShapes.DIM1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDIM1Null()
            Me(Me.tabletblShapes.DIM1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDIM2Null() As Boolean
            Return Me.IsNull(Me.tabletblShapes.DIM2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDIM2Null()
            Me(Me.tabletblShapes.DIM2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDIM3Null() As Boolean
            Return Me.IsNull(Me.tabletblShapes.DIM3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDIM3Null()
            Me(Me.tabletblShapes.DIM3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_DIM1_DECNull() As Boolean
            Return Me.IsNull(Me.tabletblShapes._DIM1_DECColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_DIM1_DECNull()
            Me(Me.tabletblShapes._DIM1_DECColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_DIM2_DECNull() As Boolean
            Return Me.IsNull(Me.tabletblShapes._DIM2_DECColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_DIM2_DECNull()
            Me(Me.tabletblShapes._DIM2_DECColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_DIM3_DECNull() As Boolean
            Return Me.IsNull(Me.tabletblShapes._DIM3_DECColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_DIM3_DECNull()
            Me(Me.tabletblShapes._DIM3_DECColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGANull() As Boolean
            Return Me.IsNull(Me.tabletblShapes.GAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGANull()
            Me(Me.tabletblShapes.GAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDNull() As Boolean
            Return Me.IsNull(Me.tabletblShapes.IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDNull()
            Me(Me.tabletblShapes.IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDNull() As Boolean
            Return Me.IsNull(Me.tabletblShapes.DColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDNull()
            Me(Me.tabletblShapes.DColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_D_MNull() As Boolean
            Return Me.IsNull(Me.tabletblShapes._D_MColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_D_MNull()
            Me(Me.tabletblShapes._D_MColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBFNull() As Boolean
            Return Me.IsNull(Me.tabletblShapes.BFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBFNull()
            Me(Me.tabletblShapes.BFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_BF_MNull() As Boolean
            Return Me.IsNull(Me.tabletblShapes._BF_MColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_BF_MNull()
            Me(Me.tabletblShapes._BF_MColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTFNull() As Boolean
            Return Me.IsNull(Me.tabletblShapes.TFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTFNull()
            Me(Me.tabletblShapes.TFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_TF_MNull() As Boolean
            Return Me.IsNull(Me.tabletblShapes._TF_MColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_TF_MNull()
            Me(Me.tabletblShapes._TF_MColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTWNull() As Boolean
            Return Me.IsNull(Me.tabletblShapes.TWColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTWNull()
            Me(Me.tabletblShapes.TWColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_TW_MNull() As Boolean
            Return Me.IsNull(Me.tabletblShapes._TW_MColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_TW_MNull()
            Me(Me.tabletblShapes._TW_MColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_LONGNull() As Boolean
            Return Me.IsNull(Me.tabletblShapes.LONGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_LONGNull()
            Me(Me.tabletblShapes.LONGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_LONG_MNull() As Boolean
            Return Me.IsNull(Me.tabletblShapes._LONG_MColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_LONG_MNull()
            Me(Me.tabletblShapes._LONG_MColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_SHORTNull() As Boolean
            Return Me.IsNull(Me.tabletblShapes.SHORTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_SHORTNull()
            Me(Me.tabletblShapes.SHORTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_SHORT_MNull() As Boolean
            Return Me.IsNull(Me.tabletblShapes._SHORT_MColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_SHORT_MNull()
            Me(Me.tabletblShapes._SHORT_MColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWALLNull() As Boolean
            Return Me.IsNull(Me.tabletblShapes.WALLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWALLNull()
            Me(Me.tabletblShapes.WALLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_WALL_MNull() As Boolean
            Return Me.IsNull(Me.tabletblShapes._WALL_MColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_WALL_MNull()
            Me(Me.tabletblShapes._WALL_MColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINDNull() As Boolean
            Return Me.IsNull(Me.tabletblShapes.INDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINDNull()
            Me(Me.tabletblShapes.INDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNUMNull() As Boolean
            Return Me.IsNull(Me.tabletblShapes.NUMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNUMNull()
            Me(Me.tabletblShapes.NUMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWGHNull() As Boolean
            Return Me.IsNull(Me.tabletblShapes.WGHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWGHNull()
            Me(Me.tabletblShapes.WGHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_1_2WEBNull() As Boolean
            Return Me.IsNull(Me.tabletblShapes._1_2WEBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_1_2WEBNull()
            Me(Me.tabletblShapes._1_2WEBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_1_2WEB_MNull() As Boolean
            Return Me.IsNull(Me.tabletblShapes._1_2WEB_MColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_1_2WEB_MNull()
            Me(Me.tabletblShapes._1_2WEB_MColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKNull() As Boolean
            Return Me.IsNull(Me.tabletblShapes.KColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKNull()
            Me(Me.tabletblShapes.KColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_K_MNull() As Boolean
            Return Me.IsNull(Me.tabletblShapes._K_MColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_K_MNull()
            Me(Me.tabletblShapes._K_MColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_d_2tfNull() As Boolean
            Return Me.IsNull(Me.tabletblShapes._d_2tfColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_d_2tfNull()
            Me(Me.tabletblShapes._d_2tfColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_d_2tf_MNull() As Boolean
            Return Me.IsNull(Me.tabletblShapes._d_2tf_MColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_d_2tf_MNull()
            Me(Me.tabletblShapes._d_2tf_MColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_GA_MNull() As Boolean
            Return Me.IsNull(Me.tabletblShapes._GA_MColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_GA_MNull()
            Me(Me.tabletblShapes._GA_MColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_BLK_LNull() As Boolean
            Return Me.IsNull(Me.tabletblShapes._BLK_LColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_BLK_LNull()
            Me(Me.tabletblShapes._BLK_LColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_BLK_HNull() As Boolean
            Return Me.IsNull(Me.tabletblShapes._BLK_HColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_BLK_HNull()
            Me(Me.tabletblShapes._BLK_HColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsG1Null() As Boolean
            Return Me.IsNull(Me.tabletblShapes.G1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetG1Null()
            Me(Me.tabletblShapes.G1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsG2Null() As Boolean
            Return Me.IsNull(Me.tabletblShapes.G2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetG2Null()
            Me(Me.tabletblShapes.G2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSIMPLENAME1Null() As Boolean
            Return Me.IsNull(Me.tabletblShapes.SIMPLENAME1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSIMPLENAME1Null()
            Me(Me.tabletblShapes.SIMPLENAME1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSIMPLENAME2Null() As Boolean
            Return Me.IsNull(Me.tabletblShapes.SIMPLENAME2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSIMPLENAME2Null()
            Me(Me.tabletblShapes.SIMPLENAME2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSIMPLENAME3Null() As Boolean
            Return Me.IsNull(Me.tabletblShapes.SIMPLENAME3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSIMPLENAME3Null()
            Me(Me.tabletblShapes.SIMPLENAME3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEEENull() As Boolean
            Return Me.IsNull(Me.tabletblShapes.EEEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEEENull()
            Me(Me.tabletblShapes.EEEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_R_MNull() As Boolean
            Return Me.IsNull(Me.tabletblShapes._R_MColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_R_MNull()
            Me(Me.tabletblShapes._R_MColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRNull() As Boolean
            Return Me.IsNull(Me.tabletblShapes.RColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRNull()
            Me(Me.tabletblShapes.RColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLOGICNull() As Boolean
            Return Me.IsNull(Me.tabletblShapes.LOGICColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLOGICNull()
            Me(Me.tabletblShapes.LOGICColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_1_2DEPTHNull() As Boolean
            Return Me.IsNull(Me.tabletblShapes._1_2DEPTHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_1_2DEPTHNull()
            Me(Me.tabletblShapes._1_2DEPTHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_1_2DEPTH_MNull() As Boolean
            Return Me.IsNull(Me.tabletblShapes._1_2DEPTH_MColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_1_2DEPTH_MNull()
            Me(Me.tabletblShapes._1_2DEPTH_MColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_1_2FLANGENull() As Boolean
            Return Me.IsNull(Me.tabletblShapes._1_2FLANGEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_1_2FLANGENull()
            Me(Me.tabletblShapes._1_2FLANGEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_1_2FLANGE_MNull() As Boolean
            Return Me.IsNull(Me.tabletblShapes._1_2FLANGE_MColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_1_2FLANGE_MNull()
            Me(Me.tabletblShapes._1_2FLANGE_MColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK1Null() As Boolean
            Return Me.IsNull(Me.tabletblShapes.K1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK1Null()
            Me(Me.tabletblShapes.K1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_K1_MNull() As Boolean
            Return Me.IsNull(Me.tabletblShapes._K1_MColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_K1_MNull()
            Me(Me.tabletblShapes._K1_MColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblShapesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblShapesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblShapesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblShapesRow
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
