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
 Global.System.Xml.Serialization.XmlRootAttribute("DSet_EList"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DSet_EList
    Inherits Global.System.Data.DataSet
    
    Private tableDEntrylist As DEntrylistDataTable
    
    Private tableDEntryTeam As DEntryTeamDataTable
    
    Private tableDCat As DCatDataTable
    
    Private tableDFahrer As DFahrerDataTable
    
    Private tableDCars As DCarsDataTable
    
    Private tableDCups As DCupsDataTable
    
    Private tableABF_ELFahrer As ABF_ELFahrerDataTable
    
    Private tableABF_ACCFahrer As ABF_ACCFahrerDataTable
    
    Private tableDNation As DNationDataTable
    
    Private tableDTeamFahrer As DTeamFahrerDataTable
    
    Private tableLBoard As LBoardDataTable
    
    Private tableABF_LBoard As ABF_LBoardDataTable
    
    Private tableABF_Teilnehmer As ABF_TeilnehmerDataTable
    
    Private relationTeam_ABF_ELFahrer As Global.System.Data.DataRelation
    
    Private relationDEntryTeam_DTeamFahrer As Global.System.Data.DataRelation
    
    Private relationDataTeamFahrerDataCups As Global.System.Data.DataRelation
    
    Private relationDataCatDataTeamFahrer As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("DEntrylist")) Is Nothing) Then
                MyBase.Tables.Add(New DEntrylistDataTable(ds.Tables("DEntrylist")))
            End If
            If (Not (ds.Tables("DEntryTeam")) Is Nothing) Then
                MyBase.Tables.Add(New DEntryTeamDataTable(ds.Tables("DEntryTeam")))
            End If
            If (Not (ds.Tables("DCat")) Is Nothing) Then
                MyBase.Tables.Add(New DCatDataTable(ds.Tables("DCat")))
            End If
            If (Not (ds.Tables("DFahrer")) Is Nothing) Then
                MyBase.Tables.Add(New DFahrerDataTable(ds.Tables("DFahrer")))
            End If
            If (Not (ds.Tables("DCars")) Is Nothing) Then
                MyBase.Tables.Add(New DCarsDataTable(ds.Tables("DCars")))
            End If
            If (Not (ds.Tables("DCups")) Is Nothing) Then
                MyBase.Tables.Add(New DCupsDataTable(ds.Tables("DCups")))
            End If
            If (Not (ds.Tables("ABF_ELFahrer")) Is Nothing) Then
                MyBase.Tables.Add(New ABF_ELFahrerDataTable(ds.Tables("ABF_ELFahrer")))
            End If
            If (Not (ds.Tables("ABF_ACCFahrer")) Is Nothing) Then
                MyBase.Tables.Add(New ABF_ACCFahrerDataTable(ds.Tables("ABF_ACCFahrer")))
            End If
            If (Not (ds.Tables("DNation")) Is Nothing) Then
                MyBase.Tables.Add(New DNationDataTable(ds.Tables("DNation")))
            End If
            If (Not (ds.Tables("DTeamFahrer")) Is Nothing) Then
                MyBase.Tables.Add(New DTeamFahrerDataTable(ds.Tables("DTeamFahrer")))
            End If
            If (Not (ds.Tables("LBoard")) Is Nothing) Then
                MyBase.Tables.Add(New LBoardDataTable(ds.Tables("LBoard")))
            End If
            If (Not (ds.Tables("ABF_LBoard")) Is Nothing) Then
                MyBase.Tables.Add(New ABF_LBoardDataTable(ds.Tables("ABF_LBoard")))
            End If
            If (Not (ds.Tables("ABF_Teilnehmer")) Is Nothing) Then
                MyBase.Tables.Add(New ABF_TeilnehmerDataTable(ds.Tables("ABF_Teilnehmer")))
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
    Public ReadOnly Property DEntrylist() As DEntrylistDataTable
        Get
            Return Me.tableDEntrylist
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DEntryTeam() As DEntryTeamDataTable
        Get
            Return Me.tableDEntryTeam
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DCat() As DCatDataTable
        Get
            Return Me.tableDCat
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DFahrer() As DFahrerDataTable
        Get
            Return Me.tableDFahrer
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DCars() As DCarsDataTable
        Get
            Return Me.tableDCars
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DCups() As DCupsDataTable
        Get
            Return Me.tableDCups
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ABF_ELFahrer() As ABF_ELFahrerDataTable
        Get
            Return Me.tableABF_ELFahrer
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ABF_ACCFahrer() As ABF_ACCFahrerDataTable
        Get
            Return Me.tableABF_ACCFahrer
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DNation() As DNationDataTable
        Get
            Return Me.tableDNation
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DTeamFahrer() As DTeamFahrerDataTable
        Get
            Return Me.tableDTeamFahrer
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LBoard() As LBoardDataTable
        Get
            Return Me.tableLBoard
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ABF_LBoard() As ABF_LBoardDataTable
        Get
            Return Me.tableABF_LBoard
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ABF_Teilnehmer() As ABF_TeilnehmerDataTable
        Get
            Return Me.tableABF_Teilnehmer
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
        Dim cln As DSet_EList = CType(MyBase.Clone,DSet_EList)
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
            If (Not (ds.Tables("DEntrylist")) Is Nothing) Then
                MyBase.Tables.Add(New DEntrylistDataTable(ds.Tables("DEntrylist")))
            End If
            If (Not (ds.Tables("DEntryTeam")) Is Nothing) Then
                MyBase.Tables.Add(New DEntryTeamDataTable(ds.Tables("DEntryTeam")))
            End If
            If (Not (ds.Tables("DCat")) Is Nothing) Then
                MyBase.Tables.Add(New DCatDataTable(ds.Tables("DCat")))
            End If
            If (Not (ds.Tables("DFahrer")) Is Nothing) Then
                MyBase.Tables.Add(New DFahrerDataTable(ds.Tables("DFahrer")))
            End If
            If (Not (ds.Tables("DCars")) Is Nothing) Then
                MyBase.Tables.Add(New DCarsDataTable(ds.Tables("DCars")))
            End If
            If (Not (ds.Tables("DCups")) Is Nothing) Then
                MyBase.Tables.Add(New DCupsDataTable(ds.Tables("DCups")))
            End If
            If (Not (ds.Tables("ABF_ELFahrer")) Is Nothing) Then
                MyBase.Tables.Add(New ABF_ELFahrerDataTable(ds.Tables("ABF_ELFahrer")))
            End If
            If (Not (ds.Tables("ABF_ACCFahrer")) Is Nothing) Then
                MyBase.Tables.Add(New ABF_ACCFahrerDataTable(ds.Tables("ABF_ACCFahrer")))
            End If
            If (Not (ds.Tables("DNation")) Is Nothing) Then
                MyBase.Tables.Add(New DNationDataTable(ds.Tables("DNation")))
            End If
            If (Not (ds.Tables("DTeamFahrer")) Is Nothing) Then
                MyBase.Tables.Add(New DTeamFahrerDataTable(ds.Tables("DTeamFahrer")))
            End If
            If (Not (ds.Tables("LBoard")) Is Nothing) Then
                MyBase.Tables.Add(New LBoardDataTable(ds.Tables("LBoard")))
            End If
            If (Not (ds.Tables("ABF_LBoard")) Is Nothing) Then
                MyBase.Tables.Add(New ABF_LBoardDataTable(ds.Tables("ABF_LBoard")))
            End If
            If (Not (ds.Tables("ABF_Teilnehmer")) Is Nothing) Then
                MyBase.Tables.Add(New ABF_TeilnehmerDataTable(ds.Tables("ABF_Teilnehmer")))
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
        Me.tableDEntrylist = CType(MyBase.Tables("DEntrylist"),DEntrylistDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDEntrylist) Is Nothing) Then
                Me.tableDEntrylist.InitVars
            End If
        End If
        Me.tableDEntryTeam = CType(MyBase.Tables("DEntryTeam"),DEntryTeamDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDEntryTeam) Is Nothing) Then
                Me.tableDEntryTeam.InitVars
            End If
        End If
        Me.tableDCat = CType(MyBase.Tables("DCat"),DCatDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDCat) Is Nothing) Then
                Me.tableDCat.InitVars
            End If
        End If
        Me.tableDFahrer = CType(MyBase.Tables("DFahrer"),DFahrerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDFahrer) Is Nothing) Then
                Me.tableDFahrer.InitVars
            End If
        End If
        Me.tableDCars = CType(MyBase.Tables("DCars"),DCarsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDCars) Is Nothing) Then
                Me.tableDCars.InitVars
            End If
        End If
        Me.tableDCups = CType(MyBase.Tables("DCups"),DCupsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDCups) Is Nothing) Then
                Me.tableDCups.InitVars
            End If
        End If
        Me.tableABF_ELFahrer = CType(MyBase.Tables("ABF_ELFahrer"),ABF_ELFahrerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableABF_ELFahrer) Is Nothing) Then
                Me.tableABF_ELFahrer.InitVars
            End If
        End If
        Me.tableABF_ACCFahrer = CType(MyBase.Tables("ABF_ACCFahrer"),ABF_ACCFahrerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableABF_ACCFahrer) Is Nothing) Then
                Me.tableABF_ACCFahrer.InitVars
            End If
        End If
        Me.tableDNation = CType(MyBase.Tables("DNation"),DNationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDNation) Is Nothing) Then
                Me.tableDNation.InitVars
            End If
        End If
        Me.tableDTeamFahrer = CType(MyBase.Tables("DTeamFahrer"),DTeamFahrerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDTeamFahrer) Is Nothing) Then
                Me.tableDTeamFahrer.InitVars
            End If
        End If
        Me.tableLBoard = CType(MyBase.Tables("LBoard"),LBoardDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLBoard) Is Nothing) Then
                Me.tableLBoard.InitVars
            End If
        End If
        Me.tableABF_LBoard = CType(MyBase.Tables("ABF_LBoard"),ABF_LBoardDataTable)
        If (initTable = true) Then
            If (Not (Me.tableABF_LBoard) Is Nothing) Then
                Me.tableABF_LBoard.InitVars
            End If
        End If
        Me.tableABF_Teilnehmer = CType(MyBase.Tables("ABF_Teilnehmer"),ABF_TeilnehmerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableABF_Teilnehmer) Is Nothing) Then
                Me.tableABF_Teilnehmer.InitVars
            End If
        End If
        Me.relationTeam_ABF_ELFahrer = Me.Relations("Team_ABF_ELFahrer")
        Me.relationDEntryTeam_DTeamFahrer = Me.Relations("DEntryTeam_DTeamFahrer")
        Me.relationDataTeamFahrerDataCups = Me.Relations("DataTeamFahrerDataCups")
        Me.relationDataCatDataTeamFahrer = Me.Relations("DataCatDataTeamFahrer")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DSet_EList"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DSet_EList.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableDEntrylist = New DEntrylistDataTable()
        MyBase.Tables.Add(Me.tableDEntrylist)
        Me.tableDEntryTeam = New DEntryTeamDataTable()
        MyBase.Tables.Add(Me.tableDEntryTeam)
        Me.tableDCat = New DCatDataTable()
        MyBase.Tables.Add(Me.tableDCat)
        Me.tableDFahrer = New DFahrerDataTable()
        MyBase.Tables.Add(Me.tableDFahrer)
        Me.tableDCars = New DCarsDataTable()
        MyBase.Tables.Add(Me.tableDCars)
        Me.tableDCups = New DCupsDataTable()
        MyBase.Tables.Add(Me.tableDCups)
        Me.tableABF_ELFahrer = New ABF_ELFahrerDataTable()
        MyBase.Tables.Add(Me.tableABF_ELFahrer)
        Me.tableABF_ACCFahrer = New ABF_ACCFahrerDataTable()
        MyBase.Tables.Add(Me.tableABF_ACCFahrer)
        Me.tableDNation = New DNationDataTable()
        MyBase.Tables.Add(Me.tableDNation)
        Me.tableDTeamFahrer = New DTeamFahrerDataTable()
        MyBase.Tables.Add(Me.tableDTeamFahrer)
        Me.tableLBoard = New LBoardDataTable()
        MyBase.Tables.Add(Me.tableLBoard)
        Me.tableABF_LBoard = New ABF_LBoardDataTable()
        MyBase.Tables.Add(Me.tableABF_LBoard)
        Me.tableABF_Teilnehmer = New ABF_TeilnehmerDataTable()
        MyBase.Tables.Add(Me.tableABF_Teilnehmer)
        Me.relationTeam_ABF_ELFahrer = New Global.System.Data.DataRelation("Team_ABF_ELFahrer", New Global.System.Data.DataColumn() {Me.tableDEntryTeam.IDColumn}, New Global.System.Data.DataColumn() {Me.tableABF_ELFahrer.ID_TeamColumn}, false)
        Me.Relations.Add(Me.relationTeam_ABF_ELFahrer)
        Me.relationDEntryTeam_DTeamFahrer = New Global.System.Data.DataRelation("DEntryTeam_DTeamFahrer", New Global.System.Data.DataColumn() {Me.tableDEntryTeam.IDColumn}, New Global.System.Data.DataColumn() {Me.tableDTeamFahrer.IDColumn}, false)
        Me.Relations.Add(Me.relationDEntryTeam_DTeamFahrer)
        Me.relationDataTeamFahrerDataCups = New Global.System.Data.DataRelation("DataTeamFahrerDataCups", New Global.System.Data.DataColumn() {Me.tableDTeamFahrer.ID_CupColumn}, New Global.System.Data.DataColumn() {Me.tableDCups.IDColumn}, false)
        Me.Relations.Add(Me.relationDataTeamFahrerDataCups)
        Me.relationDataCatDataTeamFahrer = New Global.System.Data.DataRelation("DataCatDataTeamFahrer", New Global.System.Data.DataColumn() {Me.tableDCat.IDColumn}, New Global.System.Data.DataColumn() {Me.tableDTeamFahrer.ID_KategorieColumn}, false)
        Me.Relations.Add(Me.relationDataCatDataTeamFahrer)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeDEntrylist() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeDEntryTeam() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeDCat() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeDFahrer() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeDCars() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeDCups() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeABF_ELFahrer() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeABF_ACCFahrer() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeDNation() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeDTeamFahrer() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeLBoard() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeABF_LBoard() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeABF_Teilnehmer() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
End Class
End Namespace
