Namespace Astra2008
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("AstraDB"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class AstraDB
    Inherits Global.System.Data.DataSet
    
    Private _signsTable As SignsDataTable
    
    Private _houseInSignTable As HouseInSignDataTable
    
    Private _interpretationsTable As InterpretationsDataTable
    
    Private _objectsTable As ObjectsDataTable
    
    Private _aspectsTable As AspectsDataTable
    
    Private _housesTable As HousesDataTable
    
    Private _objectInHouseTable As ObjectInHouseDataTable
    
    Private _objectInSignTable As ObjectInSignDataTable
    
    Private _myHeadersTable As MyHeadersDataTable
    
    Private _signToSignTable As SignToSignDataTable
    
    Private _signHouseInSignRelation As Global.System.Data.DataRelation
    
    Private _objectInterpretation1Relation As Global.System.Data.DataRelation
    
    Private _objectInterpretation2Relation As Global.System.Data.DataRelation
    
    Private _aspectInterpretationRelation As Global.System.Data.DataRelation
    
    Private _housesHouseInSignRelation As Global.System.Data.DataRelation
    
    Private _housesObjectInHouseRelation As Global.System.Data.DataRelation
    
    Private _objectObjectInHouseRelation As Global.System.Data.DataRelation
    
    Private _objectObjectInSignRelation As Global.System.Data.DataRelation
    
    Private _signObjectInSignRelation As Global.System.Data.DataRelation
    
    Private _signSignToSign1Relation As Global.System.Data.DataRelation
    
    Private _signSignToSign2Relation As Global.System.Data.DataRelation
    
    Private _schemaMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitializeSchema
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.OnTablesCollectionChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.BindTables(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.OnTablesCollectionChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Signs")) Is Nothing) Then
                MyBase.Tables.Add(New SignsDataTable(ds.Tables("Signs")))
            End If
            If (Not (ds.Tables("HouseInSign")) Is Nothing) Then
                MyBase.Tables.Add(New HouseInSignDataTable(ds.Tables("HouseInSign")))
            End If
            If (Not (ds.Tables(StringHelpers.DecodeBase64Text("SQBuAHQAZQByAHAAcgBlAHQAYQB0AGkAbwBuAHMA"))) Is Nothing) Then
                MyBase.Tables.Add(New InterpretationsDataTable(ds.Tables(StringHelpers.DecodeBase64Text("SQBuAHQAZQByAHAAcgBlAHQAYQB0AGkAbwBuAHMA"))))
            End If
            If (Not (ds.Tables("Objects")) Is Nothing) Then
                MyBase.Tables.Add(New ObjectsDataTable(ds.Tables("Objects")))
            End If
            If (Not (ds.Tables(StringHelpers.DecodeBase64Text("QQBzAHAAZQBjAHQAcwA="))) Is Nothing) Then
                MyBase.Tables.Add(New AspectsDataTable(ds.Tables(StringHelpers.DecodeBase64Text("QQBzAHAAZQBjAHQAcwA="))))
            End If
            If (Not (ds.Tables(StringHelpers.DecodeBase64Text("SABvAHUAcwBlAHMA"))) Is Nothing) Then
                MyBase.Tables.Add(New HousesDataTable(ds.Tables(StringHelpers.DecodeBase64Text("SABvAHUAcwBlAHMA"))))
            End If
            If (Not (ds.Tables(StringHelpers.DecodeBase64Text("TwBiAGoAZQBjAHQASQBuAEgAbwB1AHMAZQA="))) Is Nothing) Then
                MyBase.Tables.Add(New ObjectInHouseDataTable(ds.Tables(StringHelpers.DecodeBase64Text("TwBiAGoAZQBjAHQASQBuAEgAbwB1AHMAZQA="))))
            End If
            If (Not (ds.Tables(StringHelpers.DecodeBase64Text("TwBiAGoAZQBjAHQASQBuAFMAaQBnAG4A"))) Is Nothing) Then
                MyBase.Tables.Add(New ObjectInSignDataTable(ds.Tables(StringHelpers.DecodeBase64Text("TwBiAGoAZQBjAHQASQBuAFMAaQBnAG4A"))))
            End If
            If (Not (ds.Tables(StringHelpers.DecodeBase64Text("TQB5AEgAZQBhAGQAZQByAHMA"))) Is Nothing) Then
                MyBase.Tables.Add(New MyHeadersDataTable(ds.Tables(StringHelpers.DecodeBase64Text("TQB5AEgAZQBhAGQAZQByAHMA"))))
            End If
            If (Not (ds.Tables("SignToSign")) Is Nothing) Then
                MyBase.Tables.Add(New SignToSignDataTable(ds.Tables("SignToSign")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitializeAllTables
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.OnTablesCollectionChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Signs() As SignsDataTable
        Get
            Return Me._signsTable
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property HouseInSign() As HouseInSignDataTable
        Get
            Return Me._houseInSignTable
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Interpretations() As InterpretationsDataTable
        Get
            Return Me._interpretationsTable
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Objects() As ObjectsDataTable
        Get
            Return Me._objectsTable
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Aspects() As AspectsDataTable
        Get
            Return Me._aspectsTable
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Houses() As HousesDataTable
        Get
            Return Me._housesTable
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ObjectInHouse() As ObjectInHouseDataTable
        Get
            Return Me._objectInHouseTable
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ObjectInSign() As ObjectInSignDataTable
        Get
            Return Me._objectInSignTable
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MyHeaders() As MyHeadersDataTable
        Get
            Return Me._myHeadersTable
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SignToSign() As SignToSignDataTable
        Get
            Return Me._signToSignTable
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaMode
        End Get
        Set
            Me._schemaMode = value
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
        Me.InitializeSchema
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As AstraDB = CType(MyBase.Clone,AstraDB)
        cln.InitializeAllTables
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
            If (Not (ds.Tables("Signs")) Is Nothing) Then
                MyBase.Tables.Add(New SignsDataTable(ds.Tables("Signs")))
            End If
            If (Not (ds.Tables("HouseInSign")) Is Nothing) Then
                MyBase.Tables.Add(New HouseInSignDataTable(ds.Tables("HouseInSign")))
            End If
            If (Not (ds.Tables(StringHelpers.DecodeBase64Text("SQBuAHQAZQByAHAAcgBlAHQAYQB0AGkAbwBuAHMA"))) Is Nothing) Then
                MyBase.Tables.Add(New InterpretationsDataTable(ds.Tables(StringHelpers.DecodeBase64Text("SQBuAHQAZQByAHAAcgBlAHQAYQB0AGkAbwBuAHMA"))))
            End If
            If (Not (ds.Tables("Objects")) Is Nothing) Then
                MyBase.Tables.Add(New ObjectsDataTable(ds.Tables("Objects")))
            End If
            If (Not (ds.Tables(StringHelpers.DecodeBase64Text("QQBzAHAAZQBjAHQAcwA="))) Is Nothing) Then
                MyBase.Tables.Add(New AspectsDataTable(ds.Tables(StringHelpers.DecodeBase64Text("QQBzAHAAZQBjAHQAcwA="))))
            End If
            If (Not (ds.Tables(StringHelpers.DecodeBase64Text("SABvAHUAcwBlAHMA"))) Is Nothing) Then
                MyBase.Tables.Add(New HousesDataTable(ds.Tables(StringHelpers.DecodeBase64Text("SABvAHUAcwBlAHMA"))))
            End If
            If (Not (ds.Tables(StringHelpers.DecodeBase64Text("TwBiAGoAZQBjAHQASQBuAEgAbwB1AHMAZQA="))) Is Nothing) Then
                MyBase.Tables.Add(New ObjectInHouseDataTable(ds.Tables(StringHelpers.DecodeBase64Text("TwBiAGoAZQBjAHQASQBuAEgAbwB1AHMAZQA="))))
            End If
            If (Not (ds.Tables(StringHelpers.DecodeBase64Text("TwBiAGoAZQBjAHQASQBuAFMAaQBnAG4A"))) Is Nothing) Then
                MyBase.Tables.Add(New ObjectInSignDataTable(ds.Tables(StringHelpers.DecodeBase64Text("TwBiAGoAZQBjAHQASQBuAFMAaQBnAG4A"))))
            End If
            If (Not (ds.Tables(StringHelpers.DecodeBase64Text("TQB5AEgAZQBhAGQAZQByAHMA"))) Is Nothing) Then
                MyBase.Tables.Add(New MyHeadersDataTable(ds.Tables(StringHelpers.DecodeBase64Text("TQB5AEgAZQBhAGQAZQByAHMA"))))
            End If
            If (Not (ds.Tables("SignToSign")) Is Nothing) Then
                MyBase.Tables.Add(New SignToSignDataTable(ds.Tables("SignToSign")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitializeAllTables
        Else
            Me.ReadXml(reader)
            Me.InitializeAllTables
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
    Friend Sub InitializeAllTables()
        Me.BindTables(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Sub BindTables(ByVal initTable As Boolean)
        Me._signsTable = CType(MyBase.Tables("Signs"),SignsDataTable)
        If (initTable = true) Then
            If (Not (Me._signsTable) Is Nothing) Then
                Me._signsTable.BindColumns
            End If
        End If
        Me._houseInSignTable = CType(MyBase.Tables("HouseInSign"),HouseInSignDataTable)
        If (initTable = true) Then
            If (Not (Me._houseInSignTable) Is Nothing) Then
                Me._houseInSignTable.BindColumns
            End If
        End If
        Me._interpretationsTable = CType(MyBase.Tables(StringHelpers.DecodeBase64Text("SQBuAHQAZQByAHAAcgBlAHQAYQB0AGkAbwBuAHMA")),InterpretationsDataTable)
        If (initTable = true) Then
            If (Not (Me._interpretationsTable) Is Nothing) Then
                Me._interpretationsTable.BindColumns
            End If
        End If
        Me._objectsTable = CType(MyBase.Tables("Objects"),ObjectsDataTable)
        If (initTable = true) Then
            If (Not (Me._objectsTable) Is Nothing) Then
                Me._objectsTable.BindColumns
            End If
        End If
        Me._aspectsTable = CType(MyBase.Tables(StringHelpers.DecodeBase64Text("QQBzAHAAZQBjAHQAcwA=")),AspectsDataTable)
        If (initTable = true) Then
            If (Not (Me._aspectsTable) Is Nothing) Then
                Me._aspectsTable.BindColumns
            End If
        End If
        Me._housesTable = CType(MyBase.Tables(StringHelpers.DecodeBase64Text("SABvAHUAcwBlAHMA")),HousesDataTable)
        If (initTable = true) Then
            If (Not (Me._housesTable) Is Nothing) Then
                Me._housesTable.BindColumns
            End If
        End If
        Me._objectInHouseTable = CType(MyBase.Tables(StringHelpers.DecodeBase64Text("TwBiAGoAZQBjAHQASQBuAEgAbwB1AHMAZQA=")),ObjectInHouseDataTable)
        If (initTable = true) Then
            If (Not (Me._objectInHouseTable) Is Nothing) Then
                Me._objectInHouseTable.BindColumns
            End If
        End If
        Me._objectInSignTable = CType(MyBase.Tables(StringHelpers.DecodeBase64Text("TwBiAGoAZQBjAHQASQBuAFMAaQBnAG4A")),ObjectInSignDataTable)
        If (initTable = true) Then
            If (Not (Me._objectInSignTable) Is Nothing) Then
                Me._objectInSignTable.BindColumns
            End If
        End If
        Me._myHeadersTable = CType(MyBase.Tables(StringHelpers.DecodeBase64Text("TQB5AEgAZQBhAGQAZQByAHMA")),MyHeadersDataTable)
        If (initTable = true) Then
            If (Not (Me._myHeadersTable) Is Nothing) Then
                Me._myHeadersTable.BindColumns
            End If
        End If
        Me._signToSignTable = CType(MyBase.Tables("SignToSign"),SignToSignDataTable)
        If (initTable = true) Then
            If (Not (Me._signToSignTable) Is Nothing) Then
                Me._signToSignTable.BindColumns
            End If
        End If
        Me._signHouseInSignRelation = Me.Relations(StringHelpers.DecodeBase64Text("ewBCADEARgA2AEMAMABEADgALQBEADIAOAA4AC0AMQAxAEQAMwAtAEEAMgA5ADMALQAwADAAMQAwADUAQQAxAEYAOQBCADgAQQB9AA=="))
        Me._objectInterpretation1Relation = Me.Relations(StringHelpers.DecodeBase64Text("ewBCADEARgA2AEMAMABEADAALQBEADIAOAA4AC0AMQAxAEQAMwAtAEEAMgA5ADMALQAwADAAMQAwADUAQQAxAEYAOQBCADgAQQB9AA=="))
        Me._objectInterpretation2Relation = Me.Relations(StringHelpers.DecodeBase64Text("ewBCADEARgA2AEMAMABEADEALQBEADIAOAA4AC0AMQAxAEQAMwAtAEEAMgA5ADMALQAwADAAMQAwADUAQQAxAEYAOQBCADgAQQB9AA=="))
        Me._aspectInterpretationRelation = Me.Relations(StringHelpers.DecodeBase64Text("ewBCADEARgA2AEMAMABDAEQALQBEADIAOAA4AC0AMQAxAEQAMwAtAEEAMgA5ADMALQAwADAAMQAwADUAQQAxAEYAOQBCADgAQQB9AA=="))
        Me._housesHouseInSignRelation = Me.Relations(StringHelpers.DecodeBase64Text("ewBCADEARgA2AEMAMABDAEUALQBEADIAOAA4AC0AMQAxAEQAMwAtAEEAMgA5ADMALQAwADAAMQAwADUAQQAxAEYAOQBCADgAQQB9AA=="))
        Me._housesObjectInHouseRelation = Me.Relations(StringHelpers.DecodeBase64Text("ewBCADEARgA2AEMAMABDAEYALQBEADIAOAA4AC0AMQAxAEQAMwAtAEEAMgA5ADMALQAwADAAMQAwADUAQQAxAEYAOQBCADgAQQB9AA=="))
        Me._objectObjectInHouseRelation = Me.Relations(StringHelpers.DecodeBase64Text("ewBCADEARgA2AEMAMABEADIALQBEADIAOAA4AC0AMQAxAEQAMwAtAEEAMgA5ADMALQAwADAAMQAwADUAQQAxAEYAOQBCADgAQQB9AA=="))
        Me._objectObjectInSignRelation = Me.Relations(StringHelpers.DecodeBase64Text("ewBCADEARgA2AEMAMABEADMALQBEADIAOAA4AC0AMQAxAEQAMwAtAEEAMgA5ADMALQAwADAAMQAwADUAQQAxAEYAOQBCADgAQQB9AA=="))
        Me._signObjectInSignRelation = Me.Relations(StringHelpers.DecodeBase64Text("ewBCADEARgA2AEMAMABEADkALQBEADIAOAA4AC0AMQAxAEQAMwAtAEEAMgA5ADMALQAwADAAMQAwADUAQQAxAEYAOQBCADgAQQB9AA=="))
        Me._signSignToSign1Relation = Me.Relations(StringHelpers.DecodeBase64Text("UwBpAGcAbgBzAF8AUwBpAGcAbgBUAG8AUwBpAGcAbgAxAA=="))
        Me._signSignToSign2Relation = Me.Relations(StringHelpers.DecodeBase64Text("UwBpAGcAbgBzAF8AUwBpAGcAbgBUAG8AUwBpAGcAbgAxADEA"))
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitializeSchema()
        Me.DataSetName = StringHelpers.DecodeBase64Text("QQBzAHQAcgBhAEQAQgA=")
        Me.Prefix = ""
        Me.Namespace = StringHelpers.DecodeBase64Text("aAB0AHQAcAA6AC8ALwB0AGUAbQBwAHUAcgBpAC4AbwByAGcALwBBAHMAdAByAGEARABCAC4AeABzAGQA")
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me._signsTable = New SignsDataTable()
        MyBase.Tables.Add(Me._signsTable)
        Me._houseInSignTable = New HouseInSignDataTable()
        MyBase.Tables.Add(Me._houseInSignTable)
        Me._interpretationsTable = New InterpretationsDataTable()
        MyBase.Tables.Add(Me._interpretationsTable)
        Me._objectsTable = New ObjectsDataTable()
        MyBase.Tables.Add(Me._objectsTable)
        Me._aspectsTable = New AspectsDataTable()
        MyBase.Tables.Add(Me._aspectsTable)
        Me._housesTable = New HousesDataTable()
        MyBase.Tables.Add(Me._housesTable)
        Me._objectInHouseTable = New ObjectInHouseDataTable()
        MyBase.Tables.Add(Me._objectInHouseTable)
        Me._objectInSignTable = New ObjectInSignDataTable()
        MyBase.Tables.Add(Me._objectInSignTable)
        Me._myHeadersTable = New MyHeadersDataTable()
        MyBase.Tables.Add(Me._myHeadersTable)
        Me._signToSignTable = New SignToSignDataTable()
        MyBase.Tables.Add(Me._signToSignTable)
        Me._signHouseInSignRelation = New Global.System.Data.DataRelation(StringHelpers.DecodeBase64Text("ewBCADEARgA2AEMAMABEADgALQBEADIAOAA4AC0AMQAxAEQAMwAtAEEAMgA5ADMALQAwADAAMQAwADUAQQAxAEYAOQBCADgAQQB9AA=="), New Global.System.Data.DataColumn() {Me._signsTable.IDSignColumn}, New Global.System.Data.DataColumn() {Me._houseInSignTable.IDSignColumn}, false)
        Me.Relations.Add(Me._signHouseInSignRelation)
        Me._objectInterpretation1Relation = New Global.System.Data.DataRelation(StringHelpers.DecodeBase64Text("ewBCADEARgA2AEMAMABEADAALQBEADIAOAA4AC0AMQAxAEQAMwAtAEEAMgA5ADMALQAwADAAMQAwADUAQQAxAEYAOQBCADgAQQB9AA=="), New Global.System.Data.DataColumn() {Me._objectsTable.IDObjectColumn}, New Global.System.Data.DataColumn() {Me._interpretationsTable.IDObject1Column}, false)
        Me.Relations.Add(Me._objectInterpretation1Relation)
        Me._objectInterpretation2Relation = New Global.System.Data.DataRelation(StringHelpers.DecodeBase64Text("ewBCADEARgA2AEMAMABEADEALQBEADIAOAA4AC0AMQAxAEQAMwAtAEEAMgA5ADMALQAwADAAMQAwADUAQQAxAEYAOQBCADgAQQB9AA=="), New Global.System.Data.DataColumn() {Me._objectsTable.IDObjectColumn}, New Global.System.Data.DataColumn() {Me._interpretationsTable.IDObject2Column}, false)
        Me.Relations.Add(Me._objectInterpretation2Relation)
        Me._aspectInterpretationRelation = New Global.System.Data.DataRelation(StringHelpers.DecodeBase64Text("ewBCADEARgA2AEMAMABDAEQALQBEADIAOAA4AC0AMQAxAEQAMwAtAEEAMgA5ADMALQAwADAAMQAwADUAQQAxAEYAOQBCADgAQQB9AA=="), New Global.System.Data.DataColumn() {Me._aspectsTable.IDAspectColumn}, New Global.System.Data.DataColumn() {Me._interpretationsTable.IDAspectColumn}, false)
        Me.Relations.Add(Me._aspectInterpretationRelation)
        Me._housesHouseInSignRelation = New Global.System.Data.DataRelation(StringHelpers.DecodeBase64Text("ewBCADEARgA2AEMAMABDAEUALQBEADIAOAA4AC0AMQAxAEQAMwAtAEEAMgA5ADMALQAwADAAMQAwADUAQQAxAEYAOQBCADgAQQB9AA=="), New Global.System.Data.DataColumn() {Me._housesTable.IDHouseColumn}, New Global.System.Data.DataColumn() {Me._houseInSignTable.IDHouseColumn}, false)
        Me.Relations.Add(Me._housesHouseInSignRelation)
        Me._housesObjectInHouseRelation = New Global.System.Data.DataRelation(StringHelpers.DecodeBase64Text("ewBCADEARgA2AEMAMABDAEYALQBEADIAOAA4AC0AMQAxAEQAMwAtAEEAMgA5ADMALQAwADAAMQAwADUAQQAxAEYAOQBCADgAQQB9AA=="), New Global.System.Data.DataColumn() {Me._housesTable.IDHouseColumn}, New Global.System.Data.DataColumn() {Me._objectInHouseTable.IDHouseColumn}, false)
        Me.Relations.Add(Me._housesObjectInHouseRelation)
        Me._objectObjectInHouseRelation = New Global.System.Data.DataRelation(StringHelpers.DecodeBase64Text("ewBCADEARgA2AEMAMABEADIALQBEADIAOAA4AC0AMQAxAEQAMwAtAEEAMgA5ADMALQAwADAAMQAwADUAQQAxAEYAOQBCADgAQQB9AA=="), New Global.System.Data.DataColumn() {Me._objectsTable.IDObjectColumn}, New Global.System.Data.DataColumn() {Me._objectInHouseTable.IDObjectColumn}, false)
        Me.Relations.Add(Me._objectObjectInHouseRelation)
        Me._objectObjectInSignRelation = New Global.System.Data.DataRelation(StringHelpers.DecodeBase64Text("ewBCADEARgA2AEMAMABEADMALQBEADIAOAA4AC0AMQAxAEQAMwAtAEEAMgA5ADMALQAwADAAMQAwADUAQQAxAEYAOQBCADgAQQB9AA=="), New Global.System.Data.DataColumn() {Me._objectsTable.IDObjectColumn}, New Global.System.Data.DataColumn() {Me._objectInSignTable.IDObjectColumn}, false)
        Me.Relations.Add(Me._objectObjectInSignRelation)
        Me._signObjectInSignRelation = New Global.System.Data.DataRelation(StringHelpers.DecodeBase64Text("ewBCADEARgA2AEMAMABEADkALQBEADIAOAA4AC0AMQAxAEQAMwAtAEEAMgA5ADMALQAwADAAMQAwADUAQQAxAEYAOQBCADgAQQB9AA=="), New Global.System.Data.DataColumn() {Me._signsTable.IDSignColumn}, New Global.System.Data.DataColumn() {Me._objectInSignTable.IDSignColumn}, false)
        Me.Relations.Add(Me._signObjectInSignRelation)
        Me._signSignToSign1Relation = New Global.System.Data.DataRelation(StringHelpers.DecodeBase64Text("UwBpAGcAbgBzAF8AUwBpAGcAbgBUAG8AUwBpAGcAbgAxAA=="), New Global.System.Data.DataColumn() {Me._signsTable.IDSignColumn}, New Global.System.Data.DataColumn() {Me._signToSignTable.IDSign1Column}, false)
        Me.Relations.Add(Me._signSignToSign1Relation)
        Me._signSignToSign2Relation = New Global.System.Data.DataRelation(StringHelpers.DecodeBase64Text("UwBpAGcAbgBzAF8AUwBpAGcAbgBUAG8AUwBpAGcAbgAxADEA"), New Global.System.Data.DataColumn() {Me._signsTable.IDSignColumn}, New Global.System.Data.DataColumn() {Me._signToSignTable.IDSign2Column}, false)
        Me.Relations.Add(Me._signSignToSign2Relation)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function IsSchemaUpgradeNeeded() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function IsExtendedPropertyPresent() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function IsNullValueSupported() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function IsRowFilterActive() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function IsMergeRequired() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function IsDataVersionMismatch() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function IsCaseSensitiveOverride() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub OnTablesCollectionChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitializeAllTables
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As AstraDB = New AstraDB
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If (Not xs.Contains(dsSchema.TargetNamespace)) Then
            xs.Add(dsSchema)
        End If
        Return type
    End Function
    
    Public Delegate Sub SignsRowChangeEventHandler(ByVal sender As Object, ByVal e As SignsRowChangeEvent)
    
    Public Delegate Sub SignToSignRowChangeEventHandler(ByVal sender As Object, ByVal e As SignToSignRowChangeEvent)
    
    Public Delegate Sub InterpretationsRowChangeEventHandler(ByVal sender As Object, ByVal e As InterpretationsRowChangeEvent)
End Class
End Namespace
