Option Strict Off
Option Explicit On

Namespace AccServerManagerVX
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DSet_LBErgebnis"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DSet_LBErgebnis
    Inherits Global.System.Data.DataSet
    
    Private tableABF_LBLines As ABF_LBLinesDataTable
    
    Private tableABF_LBELaps As ABF_LBELapsDataTable
    
    Private tableABF_TimeSplits As ABF_TimeSplitsDataTable
    
    Private tableACCLBoard As ACCLBoardDataTable
    
    Private tableABF_Lead As ABF_LeadDataTable
    
    Private tableABF_Konsi As ABF_KonsiDataTable
    
    Private tableABF_BestSektor As ABF_BestSektorDataTable
    
    Private tableABF_Penaltis As ABF_PenaltisDataTable
    
    Private tableABF_PostPenaltis As ABF_PostPenaltisDataTable
    
    Private tableABF_Trackinfo As ABF_TrackinfoDataTable
    
    Private tableTAB_Sektor1 As TAB_Sektor1DataTable
    
    Private tableTAB_Sektor2 As TAB_Sektor2DataTable
    
    Private tableTAB_Sektor3 As TAB_Sektor3DataTable
    
    Private tableTAB_ImageTrack As TAB_ImageTrackDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
            If (Not (ds.Tables("ABF_LBLines")) Is Nothing) Then
                MyBase.Tables.Add(New ABF_LBLinesDataTable(ds.Tables("ABF_LBLines")))
            End If
            If (Not (ds.Tables("ABF_LBELaps")) Is Nothing) Then
                MyBase.Tables.Add(New ABF_LBELapsDataTable(ds.Tables("ABF_LBELaps")))
            End If
            If (Not (ds.Tables("ABF_TimeSplits")) Is Nothing) Then
                MyBase.Tables.Add(New ABF_TimeSplitsDataTable(ds.Tables("ABF_TimeSplits")))
            End If
            If (Not (ds.Tables("ACCLBoard")) Is Nothing) Then
                MyBase.Tables.Add(New ACCLBoardDataTable(ds.Tables("ACCLBoard")))
            End If
            If (Not (ds.Tables("ABF_Lead")) Is Nothing) Then
                MyBase.Tables.Add(New ABF_LeadDataTable(ds.Tables("ABF_Lead")))
            End If
            If (Not (ds.Tables("ABF_Konsi")) Is Nothing) Then
                MyBase.Tables.Add(New ABF_KonsiDataTable(ds.Tables("ABF_Konsi")))
            End If
            If (Not (ds.Tables("ABF_BestSektor")) Is Nothing) Then
                MyBase.Tables.Add(New ABF_BestSektorDataTable(ds.Tables("ABF_BestSektor")))
            End If
            If (Not (ds.Tables("ABF_Penaltis")) Is Nothing) Then
                MyBase.Tables.Add(New ABF_PenaltisDataTable(ds.Tables("ABF_Penaltis")))
            End If
            If (Not (ds.Tables("ABF_PostPenaltis")) Is Nothing) Then
                MyBase.Tables.Add(New ABF_PostPenaltisDataTable(ds.Tables("ABF_PostPenaltis")))
            End If
            If (Not (ds.Tables("ABF_Trackinfo")) Is Nothing) Then
                MyBase.Tables.Add(New ABF_TrackinfoDataTable(ds.Tables("ABF_Trackinfo")))
            End If
            If (Not (ds.Tables("TAB_Sektor1")) Is Nothing) Then
                MyBase.Tables.Add(New TAB_Sektor1DataTable(ds.Tables("TAB_Sektor1")))
            End If
            If (Not (ds.Tables("TAB_Sektor2")) Is Nothing) Then
                MyBase.Tables.Add(New TAB_Sektor2DataTable(ds.Tables("TAB_Sektor2")))
            End If
            If (Not (ds.Tables("TAB_Sektor3")) Is Nothing) Then
                MyBase.Tables.Add(New TAB_Sektor3DataTable(ds.Tables("TAB_Sektor3")))
            End If
            If (Not (ds.Tables("TAB_ImageTrack")) Is Nothing) Then
                MyBase.Tables.Add(New TAB_ImageTrackDataTable(ds.Tables("TAB_ImageTrack")))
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ABF_LBLines() As ABF_LBLinesDataTable
        Get
            Return Me.tableABF_LBLines
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ABF_LBELaps() As ABF_LBELapsDataTable
        Get
            Return Me.tableABF_LBELaps
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ABF_TimeSplits() As ABF_TimeSplitsDataTable
        Get
            Return Me.tableABF_TimeSplits
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ACCLBoard() As ACCLBoardDataTable
        Get
            Return Me.tableACCLBoard
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ABF_Lead() As ABF_LeadDataTable
        Get
            Return Me.tableABF_Lead
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ABF_Konsi() As ABF_KonsiDataTable
        Get
            Return Me.tableABF_Konsi
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ABF_BestSektor() As ABF_BestSektorDataTable
        Get
            Return Me.tableABF_BestSektor
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ABF_Penaltis() As ABF_PenaltisDataTable
        Get
            Return Me.tableABF_Penaltis
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ABF_PostPenaltis() As ABF_PostPenaltisDataTable
        Get
            Return Me.tableABF_PostPenaltis
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ABF_Trackinfo() As ABF_TrackinfoDataTable
        Get
            Return Me.tableABF_Trackinfo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TAB_Sektor1() As TAB_Sektor1DataTable
        Get
            Return Me.tableTAB_Sektor1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TAB_Sektor2() As TAB_Sektor2DataTable
        Get
            Return Me.tableTAB_Sektor2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TAB_Sektor3() As TAB_Sektor3DataTable
        Get
            Return Me.tableTAB_Sektor3
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TAB_ImageTrack() As TAB_ImageTrackDataTable
        Get
            Return Me.tableTAB_ImageTrack
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DSet_LBErgebnis = CType(MyBase.Clone,DSet_LBErgebnis)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("ABF_LBLines")) Is Nothing) Then
                MyBase.Tables.Add(New ABF_LBLinesDataTable(ds.Tables("ABF_LBLines")))
            End If
            If (Not (ds.Tables("ABF_LBELaps")) Is Nothing) Then
                MyBase.Tables.Add(New ABF_LBELapsDataTable(ds.Tables("ABF_LBELaps")))
            End If
            If (Not (ds.Tables("ABF_TimeSplits")) Is Nothing) Then
                MyBase.Tables.Add(New ABF_TimeSplitsDataTable(ds.Tables("ABF_TimeSplits")))
            End If
            If (Not (ds.Tables("ACCLBoard")) Is Nothing) Then
                MyBase.Tables.Add(New ACCLBoardDataTable(ds.Tables("ACCLBoard")))
            End If
            If (Not (ds.Tables("ABF_Lead")) Is Nothing) Then
                MyBase.Tables.Add(New ABF_LeadDataTable(ds.Tables("ABF_Lead")))
            End If
            If (Not (ds.Tables("ABF_Konsi")) Is Nothing) Then
                MyBase.Tables.Add(New ABF_KonsiDataTable(ds.Tables("ABF_Konsi")))
            End If
            If (Not (ds.Tables("ABF_BestSektor")) Is Nothing) Then
                MyBase.Tables.Add(New ABF_BestSektorDataTable(ds.Tables("ABF_BestSektor")))
            End If
            If (Not (ds.Tables("ABF_Penaltis")) Is Nothing) Then
                MyBase.Tables.Add(New ABF_PenaltisDataTable(ds.Tables("ABF_Penaltis")))
            End If
            If (Not (ds.Tables("ABF_PostPenaltis")) Is Nothing) Then
                MyBase.Tables.Add(New ABF_PostPenaltisDataTable(ds.Tables("ABF_PostPenaltis")))
            End If
            If (Not (ds.Tables("ABF_Trackinfo")) Is Nothing) Then
                MyBase.Tables.Add(New ABF_TrackinfoDataTable(ds.Tables("ABF_Trackinfo")))
            End If
            If (Not (ds.Tables("TAB_Sektor1")) Is Nothing) Then
                MyBase.Tables.Add(New TAB_Sektor1DataTable(ds.Tables("TAB_Sektor1")))
            End If
            If (Not (ds.Tables("TAB_Sektor2")) Is Nothing) Then
                MyBase.Tables.Add(New TAB_Sektor2DataTable(ds.Tables("TAB_Sektor2")))
            End If
            If (Not (ds.Tables("TAB_Sektor3")) Is Nothing) Then
                MyBase.Tables.Add(New TAB_Sektor3DataTable(ds.Tables("TAB_Sektor3")))
            End If
            If (Not (ds.Tables("TAB_ImageTrack")) Is Nothing) Then
                MyBase.Tables.Add(New TAB_ImageTrackDataTable(ds.Tables("TAB_ImageTrack")))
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableABF_LBLines = CType(MyBase.Tables("ABF_LBLines"),ABF_LBLinesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableABF_LBLines) Is Nothing) Then
                Me.tableABF_LBLines.InitVars
            End If
        End If
        Me.tableABF_LBELaps = CType(MyBase.Tables("ABF_LBELaps"),ABF_LBELapsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableABF_LBELaps) Is Nothing) Then
                Me.tableABF_LBELaps.InitVars
            End If
        End If
        Me.tableABF_TimeSplits = CType(MyBase.Tables("ABF_TimeSplits"),ABF_TimeSplitsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableABF_TimeSplits) Is Nothing) Then
                Me.tableABF_TimeSplits.InitVars
            End If
        End If
        Me.tableACCLBoard = CType(MyBase.Tables("ACCLBoard"),ACCLBoardDataTable)
        If (initTable = true) Then
            If (Not (Me.tableACCLBoard) Is Nothing) Then
                Me.tableACCLBoard.InitVars
            End If
        End If
        Me.tableABF_Lead = CType(MyBase.Tables("ABF_Lead"),ABF_LeadDataTable)
        If (initTable = true) Then
            If (Not (Me.tableABF_Lead) Is Nothing) Then
                Me.tableABF_Lead.InitVars
            End If
        End If
        Me.tableABF_Konsi = CType(MyBase.Tables("ABF_Konsi"),ABF_KonsiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableABF_Konsi) Is Nothing) Then
                Me.tableABF_Konsi.InitVars
            End If
        End If
        Me.tableABF_BestSektor = CType(MyBase.Tables("ABF_BestSektor"),ABF_BestSektorDataTable)
        If (initTable = true) Then
            If (Not (Me.tableABF_BestSektor) Is Nothing) Then
                Me.tableABF_BestSektor.InitVars
            End If
        End If
        Me.tableABF_Penaltis = CType(MyBase.Tables("ABF_Penaltis"),ABF_PenaltisDataTable)
        If (initTable = true) Then
            If (Not (Me.tableABF_Penaltis) Is Nothing) Then
                Me.tableABF_Penaltis.InitVars
            End If
        End If
        Me.tableABF_PostPenaltis = CType(MyBase.Tables("ABF_PostPenaltis"),ABF_PostPenaltisDataTable)
        If (initTable = true) Then
            If (Not (Me.tableABF_PostPenaltis) Is Nothing) Then
                Me.tableABF_PostPenaltis.InitVars
            End If
        End If
        Me.tableABF_Trackinfo = CType(MyBase.Tables("ABF_Trackinfo"),ABF_TrackinfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableABF_Trackinfo) Is Nothing) Then
                Me.tableABF_Trackinfo.InitVars
            End If
        End If
        Me.tableTAB_Sektor1 = CType(MyBase.Tables("TAB_Sektor1"),TAB_Sektor1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableTAB_Sektor1) Is Nothing) Then
                Me.tableTAB_Sektor1.InitVars
            End If
        End If
        Me.tableTAB_Sektor2 = CType(MyBase.Tables("TAB_Sektor2"),TAB_Sektor2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableTAB_Sektor2) Is Nothing) Then
                Me.tableTAB_Sektor2.InitVars
            End If
        End If
        Me.tableTAB_Sektor3 = CType(MyBase.Tables("TAB_Sektor3"),TAB_Sektor3DataTable)
        If (initTable = true) Then
            If (Not (Me.tableTAB_Sektor3) Is Nothing) Then
                Me.tableTAB_Sektor3.InitVars
            End If
        End If
        Me.tableTAB_ImageTrack = CType(MyBase.Tables("TAB_ImageTrack"),TAB_ImageTrackDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTAB_ImageTrack) Is Nothing) Then
                Me.tableTAB_ImageTrack.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DSet_LBErgebnis"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DSet_LBErgebnis.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableABF_LBLines = New ABF_LBLinesDataTable()
        MyBase.Tables.Add(Me.tableABF_LBLines)
        Me.tableABF_LBELaps = New ABF_LBELapsDataTable()
        MyBase.Tables.Add(Me.tableABF_LBELaps)
        Me.tableABF_TimeSplits = New ABF_TimeSplitsDataTable()
        MyBase.Tables.Add(Me.tableABF_TimeSplits)
        Me.tableACCLBoard = New ACCLBoardDataTable()
        MyBase.Tables.Add(Me.tableACCLBoard)
        Me.tableABF_Lead = New ABF_LeadDataTable()
        MyBase.Tables.Add(Me.tableABF_Lead)
        Me.tableABF_Konsi = New ABF_KonsiDataTable()
        MyBase.Tables.Add(Me.tableABF_Konsi)
        Me.tableABF_BestSektor = New ABF_BestSektorDataTable()
        MyBase.Tables.Add(Me.tableABF_BestSektor)
        Me.tableABF_Penaltis = New ABF_PenaltisDataTable()
        MyBase.Tables.Add(Me.tableABF_Penaltis)
        Me.tableABF_PostPenaltis = New ABF_PostPenaltisDataTable()
        MyBase.Tables.Add(Me.tableABF_PostPenaltis)
        Me.tableABF_Trackinfo = New ABF_TrackinfoDataTable()
        MyBase.Tables.Add(Me.tableABF_Trackinfo)
        Me.tableTAB_Sektor1 = New TAB_Sektor1DataTable()
        MyBase.Tables.Add(Me.tableTAB_Sektor1)
        Me.tableTAB_Sektor2 = New TAB_Sektor2DataTable()
        MyBase.Tables.Add(Me.tableTAB_Sektor2)
        Me.tableTAB_Sektor3 = New TAB_Sektor3DataTable()
        MyBase.Tables.Add(Me.tableTAB_Sektor3)
        Me.tableTAB_ImageTrack = New TAB_ImageTrackDataTable()
        MyBase.Tables.Add(Me.tableTAB_ImageTrack)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeABF_LBLines() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeABF_LBELaps() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeABF_TimeSplits() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeACCLBoard() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeABF_Lead() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeABF_Konsi() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeABF_BestSektor() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeABF_Penaltis() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeABF_PostPenaltis() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeABF_Trackinfo() As Boolean
        Return false
    End Function
    
End Class
End Namespace
