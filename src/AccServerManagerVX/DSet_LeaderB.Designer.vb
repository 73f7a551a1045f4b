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
 Global.System.Xml.Serialization.XmlRootAttribute("DSet_LeaderB"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DSet_LeaderB
    Inherits Global.System.Data.DataSet
    
    Private tableACCLBBestSplit As ACCLBBestSplitDataTable
    
    Private tableACCLBCar As ACCLBCarDataTable
    
    Private tableACCLBCurDriver As ACCLBCurDriverDataTable
    
    Private tableACCLBDriver As ACCLBDriverDataTable
    
    Private tableACCLBLaps As ACCLBLapsDataTable
    
    Private tableACCLBLapSplit As ACCLBLapSplitDataTable
    
    Private tableACCLBLastSplits As ACCLBLastSplitsDataTable
    
    Private tableACCLBoard As ACCLBoardDataTable
    
    Private tableACCLBoardLines As ACCLBoardLinesDataTable
    
    Private tableACCLBPenalties As ACCLBPenaltiesDataTable
    
    Private tableACCLBPostPenalties As ACCLBPostPenaltiesDataTable
    
    Private tableACCLBDriverTotalTime As ACCLBDriverTotalTimeDataTable
    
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
            If (Not (ds.Tables("ACCLBBestSplit")) Is Nothing) Then
                MyBase.Tables.Add(New ACCLBBestSplitDataTable(ds.Tables("ACCLBBestSplit")))
            End If
            If (Not (ds.Tables("ACCLBCar")) Is Nothing) Then
                MyBase.Tables.Add(New ACCLBCarDataTable(ds.Tables("ACCLBCar")))
            End If
            If (Not (ds.Tables("ACCLBCurDriver")) Is Nothing) Then
                MyBase.Tables.Add(New ACCLBCurDriverDataTable(ds.Tables("ACCLBCurDriver")))
            End If
            If (Not (ds.Tables("ACCLBDriver")) Is Nothing) Then
                MyBase.Tables.Add(New ACCLBDriverDataTable(ds.Tables("ACCLBDriver")))
            End If
            If (Not (ds.Tables("ACCLBLaps")) Is Nothing) Then
                MyBase.Tables.Add(New ACCLBLapsDataTable(ds.Tables("ACCLBLaps")))
            End If
            If (Not (ds.Tables("ACCLBLapSplit")) Is Nothing) Then
                MyBase.Tables.Add(New ACCLBLapSplitDataTable(ds.Tables("ACCLBLapSplit")))
            End If
            If (Not (ds.Tables("ACCLBLastSplits")) Is Nothing) Then
                MyBase.Tables.Add(New ACCLBLastSplitsDataTable(ds.Tables("ACCLBLastSplits")))
            End If
            If (Not (ds.Tables("ACCLBoard")) Is Nothing) Then
                MyBase.Tables.Add(New ACCLBoardDataTable(ds.Tables("ACCLBoard")))
            End If
            If (Not (ds.Tables("ACCLBoardLines")) Is Nothing) Then
                MyBase.Tables.Add(New ACCLBoardLinesDataTable(ds.Tables("ACCLBoardLines")))
            End If
            If (Not (ds.Tables("ACCLBPenalties")) Is Nothing) Then
                MyBase.Tables.Add(New ACCLBPenaltiesDataTable(ds.Tables("ACCLBPenalties")))
            End If
            If (Not (ds.Tables("ACCLBPostPenalties")) Is Nothing) Then
                MyBase.Tables.Add(New ACCLBPostPenaltiesDataTable(ds.Tables("ACCLBPostPenalties")))
            End If
            If (Not (ds.Tables("ACCLBDriverTotalTime")) Is Nothing) Then
                MyBase.Tables.Add(New ACCLBDriverTotalTimeDataTable(ds.Tables("ACCLBDriverTotalTime")))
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
    Public ReadOnly Property ACCLBBestSplit() As ACCLBBestSplitDataTable
        Get
            Return Me.tableACCLBBestSplit
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ACCLBCar() As ACCLBCarDataTable
        Get
            Return Me.tableACCLBCar
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ACCLBCurDriver() As ACCLBCurDriverDataTable
        Get
            Return Me.tableACCLBCurDriver
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ACCLBDriver() As ACCLBDriverDataTable
        Get
            Return Me.tableACCLBDriver
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ACCLBLaps() As ACCLBLapsDataTable
        Get
            Return Me.tableACCLBLaps
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ACCLBLapSplit() As ACCLBLapSplitDataTable
        Get
            Return Me.tableACCLBLapSplit
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ACCLBLastSplits() As ACCLBLastSplitsDataTable
        Get
            Return Me.tableACCLBLastSplits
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
    Public ReadOnly Property ACCLBoardLines() As ACCLBoardLinesDataTable
        Get
            Return Me.tableACCLBoardLines
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ACCLBPenalties() As ACCLBPenaltiesDataTable
        Get
            Return Me.tableACCLBPenalties
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ACCLBPostPenalties() As ACCLBPostPenaltiesDataTable
        Get
            Return Me.tableACCLBPostPenalties
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ACCLBDriverTotalTime() As ACCLBDriverTotalTimeDataTable
        Get
            Return Me.tableACCLBDriverTotalTime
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
        Dim cln As DSet_LeaderB = CType(MyBase.Clone,DSet_LeaderB)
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
            If (Not (ds.Tables("ACCLBBestSplit")) Is Nothing) Then
                MyBase.Tables.Add(New ACCLBBestSplitDataTable(ds.Tables("ACCLBBestSplit")))
            End If
            If (Not (ds.Tables("ACCLBCar")) Is Nothing) Then
                MyBase.Tables.Add(New ACCLBCarDataTable(ds.Tables("ACCLBCar")))
            End If
            If (Not (ds.Tables("ACCLBCurDriver")) Is Nothing) Then
                MyBase.Tables.Add(New ACCLBCurDriverDataTable(ds.Tables("ACCLBCurDriver")))
            End If
            If (Not (ds.Tables("ACCLBDriver")) Is Nothing) Then
                MyBase.Tables.Add(New ACCLBDriverDataTable(ds.Tables("ACCLBDriver")))
            End If
            If (Not (ds.Tables("ACCLBLaps")) Is Nothing) Then
                MyBase.Tables.Add(New ACCLBLapsDataTable(ds.Tables("ACCLBLaps")))
            End If
            If (Not (ds.Tables("ACCLBLapSplit")) Is Nothing) Then
                MyBase.Tables.Add(New ACCLBLapSplitDataTable(ds.Tables("ACCLBLapSplit")))
            End If
            If (Not (ds.Tables("ACCLBLastSplits")) Is Nothing) Then
                MyBase.Tables.Add(New ACCLBLastSplitsDataTable(ds.Tables("ACCLBLastSplits")))
            End If
            If (Not (ds.Tables("ACCLBoard")) Is Nothing) Then
                MyBase.Tables.Add(New ACCLBoardDataTable(ds.Tables("ACCLBoard")))
            End If
            If (Not (ds.Tables("ACCLBoardLines")) Is Nothing) Then
                MyBase.Tables.Add(New ACCLBoardLinesDataTable(ds.Tables("ACCLBoardLines")))
            End If
            If (Not (ds.Tables("ACCLBPenalties")) Is Nothing) Then
                MyBase.Tables.Add(New ACCLBPenaltiesDataTable(ds.Tables("ACCLBPenalties")))
            End If
            If (Not (ds.Tables("ACCLBPostPenalties")) Is Nothing) Then
                MyBase.Tables.Add(New ACCLBPostPenaltiesDataTable(ds.Tables("ACCLBPostPenalties")))
            End If
            If (Not (ds.Tables("ACCLBDriverTotalTime")) Is Nothing) Then
                MyBase.Tables.Add(New ACCLBDriverTotalTimeDataTable(ds.Tables("ACCLBDriverTotalTime")))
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
        Me.tableACCLBBestSplit = CType(MyBase.Tables("ACCLBBestSplit"),ACCLBBestSplitDataTable)
        If (initTable = true) Then
            If (Not (Me.tableACCLBBestSplit) Is Nothing) Then
                Me.tableACCLBBestSplit.InitVars
            End If
        End If
        Me.tableACCLBCar = CType(MyBase.Tables("ACCLBCar"),ACCLBCarDataTable)
        If (initTable = true) Then
            If (Not (Me.tableACCLBCar) Is Nothing) Then
                Me.tableACCLBCar.InitVars
            End If
        End If
        Me.tableACCLBCurDriver = CType(MyBase.Tables("ACCLBCurDriver"),ACCLBCurDriverDataTable)
        If (initTable = true) Then
            If (Not (Me.tableACCLBCurDriver) Is Nothing) Then
                Me.tableACCLBCurDriver.InitVars
            End If
        End If
        Me.tableACCLBDriver = CType(MyBase.Tables("ACCLBDriver"),ACCLBDriverDataTable)
        If (initTable = true) Then
            If (Not (Me.tableACCLBDriver) Is Nothing) Then
                Me.tableACCLBDriver.InitVars
            End If
        End If
        Me.tableACCLBLaps = CType(MyBase.Tables("ACCLBLaps"),ACCLBLapsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableACCLBLaps) Is Nothing) Then
                Me.tableACCLBLaps.InitVars
            End If
        End If
        Me.tableACCLBLapSplit = CType(MyBase.Tables("ACCLBLapSplit"),ACCLBLapSplitDataTable)
        If (initTable = true) Then
            If (Not (Me.tableACCLBLapSplit) Is Nothing) Then
                Me.tableACCLBLapSplit.InitVars
            End If
        End If
        Me.tableACCLBLastSplits = CType(MyBase.Tables("ACCLBLastSplits"),ACCLBLastSplitsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableACCLBLastSplits) Is Nothing) Then
                Me.tableACCLBLastSplits.InitVars
            End If
        End If
        Me.tableACCLBoard = CType(MyBase.Tables("ACCLBoard"),ACCLBoardDataTable)
        If (initTable = true) Then
            If (Not (Me.tableACCLBoard) Is Nothing) Then
                Me.tableACCLBoard.InitVars
            End If
        End If
        Me.tableACCLBoardLines = CType(MyBase.Tables("ACCLBoardLines"),ACCLBoardLinesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableACCLBoardLines) Is Nothing) Then
                Me.tableACCLBoardLines.InitVars
            End If
        End If
        Me.tableACCLBPenalties = CType(MyBase.Tables("ACCLBPenalties"),ACCLBPenaltiesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableACCLBPenalties) Is Nothing) Then
                Me.tableACCLBPenalties.InitVars
            End If
        End If
        Me.tableACCLBPostPenalties = CType(MyBase.Tables("ACCLBPostPenalties"),ACCLBPostPenaltiesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableACCLBPostPenalties) Is Nothing) Then
                Me.tableACCLBPostPenalties.InitVars
            End If
        End If
        Me.tableACCLBDriverTotalTime = CType(MyBase.Tables("ACCLBDriverTotalTime"),ACCLBDriverTotalTimeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableACCLBDriverTotalTime) Is Nothing) Then
                Me.tableACCLBDriverTotalTime.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DSet_LeaderB"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DSet_LeaderB.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableACCLBBestSplit = New ACCLBBestSplitDataTable()
        MyBase.Tables.Add(Me.tableACCLBBestSplit)
        Me.tableACCLBCar = New ACCLBCarDataTable()
        MyBase.Tables.Add(Me.tableACCLBCar)
        Me.tableACCLBCurDriver = New ACCLBCurDriverDataTable()
        MyBase.Tables.Add(Me.tableACCLBCurDriver)
        Me.tableACCLBDriver = New ACCLBDriverDataTable()
        MyBase.Tables.Add(Me.tableACCLBDriver)
        Me.tableACCLBLaps = New ACCLBLapsDataTable()
        MyBase.Tables.Add(Me.tableACCLBLaps)
        Me.tableACCLBLapSplit = New ACCLBLapSplitDataTable()
        MyBase.Tables.Add(Me.tableACCLBLapSplit)
        Me.tableACCLBLastSplits = New ACCLBLastSplitsDataTable()
        MyBase.Tables.Add(Me.tableACCLBLastSplits)
        Me.tableACCLBoard = New ACCLBoardDataTable()
        MyBase.Tables.Add(Me.tableACCLBoard)
        Me.tableACCLBoardLines = New ACCLBoardLinesDataTable()
        MyBase.Tables.Add(Me.tableACCLBoardLines)
        Me.tableACCLBPenalties = New ACCLBPenaltiesDataTable()
        MyBase.Tables.Add(Me.tableACCLBPenalties)
        Me.tableACCLBPostPenalties = New ACCLBPostPenaltiesDataTable()
        MyBase.Tables.Add(Me.tableACCLBPostPenalties)
        Me.tableACCLBDriverTotalTime = New ACCLBDriverTotalTimeDataTable()
        MyBase.Tables.Add(Me.tableACCLBDriverTotalTime)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeACCLBBestSplit() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeACCLBCar() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeACCLBCurDriver() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeACCLBDriver() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeACCLBLaps() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeACCLBLapSplit() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeACCLBLastSplits() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeACCLBoard() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeACCLBoardLines() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeACCLBPenalties() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeACCLBPostPenalties() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeACCLBDriverTotalTime() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As DSet_LeaderB = New DSet_LeaderB()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
End Class
End Namespace
