Option Strict Off
Option Explicit On

Namespace AccServerManagerVX
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DSet_Backup"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DSet_Backup
    Inherits Global.System.Data.DataSet
    
    Private tableDataCars As DataCarsDataTable
    
    Private tableDataCat As DataCatDataTable
    
    Private tableDataCups As DataCupsDataTable
    
    Private tableACCFahrer As ACCFahrerDataTable
    
    Private tableACCEntrylist As ACCEntrylistDataTable
    
    Private tableACCTeam As ACCTeamDataTable
    
    Private tableACCTeamFahrer As ACCTeamFahrerDataTable
    
    Private tableDataNation As DataNationDataTable
    
    Private tableACCETeam As ACCETeamDataTable
    
    Private tableACCBopListen As ACCBopListenDataTable
    
    Private tableACCBopLaws As ACCBopLawsDataTable
    
    Private tableACCTracks As ACCTracksDataTable
    
    Private tableVersion As VersionDataTable
    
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
        MyBase.New(info, context,false)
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
            If (Not (ds.Tables("DataCars")) Is Nothing) Then
                MyBase.Tables.Add(New DataCarsDataTable(ds.Tables("DataCars")))
            End If
            If (Not (ds.Tables("DataCat")) Is Nothing) Then
                MyBase.Tables.Add(New DataCatDataTable(ds.Tables("DataCat")))
            End If
            If (Not (ds.Tables("DataCups")) Is Nothing) Then
                MyBase.Tables.Add(New DataCupsDataTable(ds.Tables("DataCups")))
            End If
            If (Not (ds.Tables("ACCFahrer")) Is Nothing) Then
                MyBase.Tables.Add(New ACCFahrerDataTable(ds.Tables("ACCFahrer")))
            End If
            If (Not (ds.Tables("ACCEntrylist")) Is Nothing) Then
                MyBase.Tables.Add(New ACCEntrylistDataTable(ds.Tables("ACCEntrylist")))
            End If
            If (Not (ds.Tables("ACCTeam")) Is Nothing) Then
                MyBase.Tables.Add(New ACCTeamDataTable(ds.Tables("ACCTeam")))
            End If
            If (Not (ds.Tables("ACCTeamFahrer")) Is Nothing) Then
                MyBase.Tables.Add(New ACCTeamFahrerDataTable(ds.Tables("ACCTeamFahrer")))
            End If
            If (Not (ds.Tables("DataNation")) Is Nothing) Then
                MyBase.Tables.Add(New DataNationDataTable(ds.Tables("DataNation")))
            End If
            If (Not (ds.Tables("ACCETeam")) Is Nothing) Then
                MyBase.Tables.Add(New ACCETeamDataTable(ds.Tables("ACCETeam")))
            End If
            If (Not (ds.Tables("ACCBopListen")) Is Nothing) Then
                MyBase.Tables.Add(New ACCBopListenDataTable(ds.Tables("ACCBopListen")))
            End If
            If (Not (ds.Tables("ACCBopLaws")) Is Nothing) Then
                MyBase.Tables.Add(New ACCBopLawsDataTable(ds.Tables("ACCBopLaws")))
            End If
            If (Not (ds.Tables("ACCTracks")) Is Nothing) Then
                MyBase.Tables.Add(New ACCTracksDataTable(ds.Tables("ACCTracks")))
            End If
            If (Not (ds.Tables("Version")) Is Nothing) Then
                MyBase.Tables.Add(New VersionDataTable(ds.Tables("Version")))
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
    Public ReadOnly Property DataCars() As DataCarsDataTable
        Get
            Return Me.tableDataCars
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DataCat() As DataCatDataTable
        Get
            Return Me.tableDataCat
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DataCups() As DataCupsDataTable
        Get
            Return Me.tableDataCups
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ACCFahrer() As ACCFahrerDataTable
        Get
            Return Me.tableACCFahrer
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ACCEntrylist() As ACCEntrylistDataTable
        Get
            Return Me.tableACCEntrylist
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ACCTeam() As ACCTeamDataTable
        Get
            Return Me.tableACCTeam
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ACCTeamFahrer() As ACCTeamFahrerDataTable
        Get
            Return Me.tableACCTeamFahrer
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DataNation() As DataNationDataTable
        Get
            Return Me.tableDataNation
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ACCETeam() As ACCETeamDataTable
        Get
            Return Me.tableACCETeam
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ACCBopListen() As ACCBopListenDataTable
        Get
            Return Me.tableACCBopListen
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ACCBopLaws() As ACCBopLawsDataTable
        Get
            Return Me.tableACCBopLaws
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ACCTracks() As ACCTracksDataTable
        Get
            Return Me.tableACCTracks
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Version() As VersionDataTable
        Get
            Return Me.tableVersion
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
        Dim cln As DSet_Backup = CType(MyBase.Clone,DSet_Backup)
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
            If (Not (ds.Tables("DataCars")) Is Nothing) Then
                MyBase.Tables.Add(New DataCarsDataTable(ds.Tables("DataCars")))
            End If
            If (Not (ds.Tables("DataCat")) Is Nothing) Then
                MyBase.Tables.Add(New DataCatDataTable(ds.Tables("DataCat")))
            End If
            If (Not (ds.Tables("DataCups")) Is Nothing) Then
                MyBase.Tables.Add(New DataCupsDataTable(ds.Tables("DataCups")))
            End If
            If (Not (ds.Tables("ACCFahrer")) Is Nothing) Then
                MyBase.Tables.Add(New ACCFahrerDataTable(ds.Tables("ACCFahrer")))
            End If
            If (Not (ds.Tables("ACCEntrylist")) Is Nothing) Then
                MyBase.Tables.Add(New ACCEntrylistDataTable(ds.Tables("ACCEntrylist")))
            End If
            If (Not (ds.Tables("ACCTeam")) Is Nothing) Then
                MyBase.Tables.Add(New ACCTeamDataTable(ds.Tables("ACCTeam")))
            End If
            If (Not (ds.Tables("ACCTeamFahrer")) Is Nothing) Then
                MyBase.Tables.Add(New ACCTeamFahrerDataTable(ds.Tables("ACCTeamFahrer")))
            End If
            If (Not (ds.Tables("DataNation")) Is Nothing) Then
                MyBase.Tables.Add(New DataNationDataTable(ds.Tables("DataNation")))
            End If
            If (Not (ds.Tables("ACCETeam")) Is Nothing) Then
                MyBase.Tables.Add(New ACCETeamDataTable(ds.Tables("ACCETeam")))
            End If
            If (Not (ds.Tables("ACCBopListen")) Is Nothing) Then
                MyBase.Tables.Add(New ACCBopListenDataTable(ds.Tables("ACCBopListen")))
            End If
            If (Not (ds.Tables("ACCBopLaws")) Is Nothing) Then
                MyBase.Tables.Add(New ACCBopLawsDataTable(ds.Tables("ACCBopLaws")))
            End If
            If (Not (ds.Tables("ACCTracks")) Is Nothing) Then
                MyBase.Tables.Add(New ACCTracksDataTable(ds.Tables("ACCTracks")))
            End If
            If (Not (ds.Tables("Version")) Is Nothing) Then
                MyBase.Tables.Add(New VersionDataTable(ds.Tables("Version")))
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
        Me.tableDataCars = CType(MyBase.Tables("DataCars"),DataCarsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDataCars) Is Nothing) Then
                Me.tableDataCars.InitVars
            End If
        End If
        Me.tableDataCat = CType(MyBase.Tables("DataCat"),DataCatDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDataCat) Is Nothing) Then
                Me.tableDataCat.InitVars
            End If
        End If
        Me.tableDataCups = CType(MyBase.Tables("DataCups"),DataCupsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDataCups) Is Nothing) Then
                Me.tableDataCups.InitVars
            End If
        End If
        Me.tableACCFahrer = CType(MyBase.Tables("ACCFahrer"),ACCFahrerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableACCFahrer) Is Nothing) Then
                Me.tableACCFahrer.InitVars
            End If
        End If
        Me.tableACCEntrylist = CType(MyBase.Tables("ACCEntrylist"),ACCEntrylistDataTable)
        If (initTable = true) Then
            If (Not (Me.tableACCEntrylist) Is Nothing) Then
                Me.tableACCEntrylist.InitVars
            End If
        End If
        Me.tableACCTeam = CType(MyBase.Tables("ACCTeam"),ACCTeamDataTable)
        If (initTable = true) Then
            If (Not (Me.tableACCTeam) Is Nothing) Then
                Me.tableACCTeam.InitVars
            End If
        End If
        Me.tableACCTeamFahrer = CType(MyBase.Tables("ACCTeamFahrer"),ACCTeamFahrerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableACCTeamFahrer) Is Nothing) Then
                Me.tableACCTeamFahrer.InitVars
            End If
        End If
        Me.tableDataNation = CType(MyBase.Tables("DataNation"),DataNationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDataNation) Is Nothing) Then
                Me.tableDataNation.InitVars
            End If
        End If
        Me.tableACCETeam = CType(MyBase.Tables("ACCETeam"),ACCETeamDataTable)
        If (initTable = true) Then
            If (Not (Me.tableACCETeam) Is Nothing) Then
                Me.tableACCETeam.InitVars
            End If
        End If
        Me.tableACCBopListen = CType(MyBase.Tables("ACCBopListen"),ACCBopListenDataTable)
        If (initTable = true) Then
            If (Not (Me.tableACCBopListen) Is Nothing) Then
                Me.tableACCBopListen.InitVars
            End If
        End If
        Me.tableACCBopLaws = CType(MyBase.Tables("ACCBopLaws"),ACCBopLawsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableACCBopLaws) Is Nothing) Then
                Me.tableACCBopLaws.InitVars
            End If
        End If
        Me.tableACCTracks = CType(MyBase.Tables("ACCTracks"),ACCTracksDataTable)
        If (initTable = true) Then
            If (Not (Me.tableACCTracks) Is Nothing) Then
                Me.tableACCTracks.InitVars
            End If
        End If
        Me.tableVersion = CType(MyBase.Tables("Version"),VersionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVersion) Is Nothing) Then
                Me.tableVersion.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DSet_Backup"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DSet_Backup.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableDataCars = New DataCarsDataTable()
        MyBase.Tables.Add(Me.tableDataCars)
        Me.tableDataCat = New DataCatDataTable()
        MyBase.Tables.Add(Me.tableDataCat)
        Me.tableDataCups = New DataCupsDataTable()
        MyBase.Tables.Add(Me.tableDataCups)
        Me.tableACCFahrer = New ACCFahrerDataTable()
        MyBase.Tables.Add(Me.tableACCFahrer)
        Me.tableACCEntrylist = New ACCEntrylistDataTable()
        MyBase.Tables.Add(Me.tableACCEntrylist)
        Me.tableACCTeam = New ACCTeamDataTable()
        MyBase.Tables.Add(Me.tableACCTeam)
        Me.tableACCTeamFahrer = New ACCTeamFahrerDataTable()
        MyBase.Tables.Add(Me.tableACCTeamFahrer)
        Me.tableDataNation = New DataNationDataTable()
        MyBase.Tables.Add(Me.tableDataNation)
        Me.tableACCETeam = New ACCETeamDataTable()
        MyBase.Tables.Add(Me.tableACCETeam)
        Me.tableACCBopListen = New ACCBopListenDataTable()
        MyBase.Tables.Add(Me.tableACCBopListen)
        Me.tableACCBopLaws = New ACCBopLawsDataTable()
        MyBase.Tables.Add(Me.tableACCBopLaws)
        Me.tableACCTracks = New ACCTracksDataTable()
        MyBase.Tables.Add(Me.tableACCTracks)
        Me.tableVersion = New VersionDataTable()
        MyBase.Tables.Add(Me.tableVersion)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeDataCars() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeDataCat() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeDataCups() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeACCFahrer() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeACCEntrylist() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeACCTeam() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeACCTeamFahrer() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeDataNation() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeACCETeam() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeACCBopListen() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeACCBopLaws() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeACCTracks() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeVersion() As Boolean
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
        Dim ds As DSet_Backup = New DSet_Backup()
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
