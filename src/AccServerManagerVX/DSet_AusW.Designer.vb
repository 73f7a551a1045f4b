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
 Global.System.Xml.Serialization.XmlRootAttribute("DSet_AusW"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DSet_AusW
    Inherits Global.System.Data.DataSet
    
    Private tableTB_QErgebnis As TB_QErgebnisDataTable
    
    Private tableABF_EindFahrer As ABF_EindFahrerDataTable
    
    Private tableABF_FMittel As ABF_FMittelDataTable
    
    Private tableTB_QMittelwert As TB_QMittelwertDataTable
    
    Private tableTB_QGesamtMittel As TB_QGesamtMittelDataTable
    
    Private tableTB_Cup_1 As TB_Cup_1DataTable
    
    Private tableTB_Cup_2 As TB_Cup_2DataTable
    
    Private tableTB_Cup_3 As TB_Cup_3DataTable
    
    Private tableTB_Cup_4 As TB_Cup_4DataTable
    
    Private tableTB_Cup_5 As TB_Cup_5DataTable
    
    Private tableTB_Cup_6 As TB_Cup_6DataTable
    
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
            If (Not (ds.Tables("TB_QErgebnis")) Is Nothing) Then
                MyBase.Tables.Add(New TB_QErgebnisDataTable(ds.Tables("TB_QErgebnis")))
            End If
            If (Not (ds.Tables("ABF_EindFahrer")) Is Nothing) Then
                MyBase.Tables.Add(New ABF_EindFahrerDataTable(ds.Tables("ABF_EindFahrer")))
            End If
            If (Not (ds.Tables("ABF_FMittel")) Is Nothing) Then
                MyBase.Tables.Add(New ABF_FMittelDataTable(ds.Tables("ABF_FMittel")))
            End If
            If (Not (ds.Tables("TB_QMittelwert")) Is Nothing) Then
                MyBase.Tables.Add(New TB_QMittelwertDataTable(ds.Tables("TB_QMittelwert")))
            End If
            If (Not (ds.Tables("TB_QGesamtMittel")) Is Nothing) Then
                MyBase.Tables.Add(New TB_QGesamtMittelDataTable(ds.Tables("TB_QGesamtMittel")))
            End If
            If (Not (ds.Tables("TB_Cup_1")) Is Nothing) Then
                MyBase.Tables.Add(New TB_Cup_1DataTable(ds.Tables("TB_Cup_1")))
            End If
            If (Not (ds.Tables("TB_Cup_2")) Is Nothing) Then
                MyBase.Tables.Add(New TB_Cup_2DataTable(ds.Tables("TB_Cup_2")))
            End If
            If (Not (ds.Tables("TB_Cup_3")) Is Nothing) Then
                MyBase.Tables.Add(New TB_Cup_3DataTable(ds.Tables("TB_Cup_3")))
            End If
            If (Not (ds.Tables("TB_Cup_4")) Is Nothing) Then
                MyBase.Tables.Add(New TB_Cup_4DataTable(ds.Tables("TB_Cup_4")))
            End If
            If (Not (ds.Tables("TB_Cup_5")) Is Nothing) Then
                MyBase.Tables.Add(New TB_Cup_5DataTable(ds.Tables("TB_Cup_5")))
            End If
            If (Not (ds.Tables("TB_Cup_6")) Is Nothing) Then
                MyBase.Tables.Add(New TB_Cup_6DataTable(ds.Tables("TB_Cup_6")))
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
    Public ReadOnly Property TB_QErgebnis() As TB_QErgebnisDataTable
        Get
            Return Me.tableTB_QErgebnis
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ABF_EindFahrer() As ABF_EindFahrerDataTable
        Get
            Return Me.tableABF_EindFahrer
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ABF_FMittel() As ABF_FMittelDataTable
        Get
            Return Me.tableABF_FMittel
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TB_QMittelwert() As TB_QMittelwertDataTable
        Get
            Return Me.tableTB_QMittelwert
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TB_QGesamtMittel() As TB_QGesamtMittelDataTable
        Get
            Return Me.tableTB_QGesamtMittel
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TB_Cup_1() As TB_Cup_1DataTable
        Get
            Return Me.tableTB_Cup_1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TB_Cup_2() As TB_Cup_2DataTable
        Get
            Return Me.tableTB_Cup_2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TB_Cup_3() As TB_Cup_3DataTable
        Get
            Return Me.tableTB_Cup_3
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TB_Cup_4() As TB_Cup_4DataTable
        Get
            Return Me.tableTB_Cup_4
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TB_Cup_5() As TB_Cup_5DataTable
        Get
            Return Me.tableTB_Cup_5
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TB_Cup_6() As TB_Cup_6DataTable
        Get
            Return Me.tableTB_Cup_6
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
        Dim cln As DSet_AusW = CType(MyBase.Clone,DSet_AusW)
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
            If (Not (ds.Tables("TB_QErgebnis")) Is Nothing) Then
                MyBase.Tables.Add(New TB_QErgebnisDataTable(ds.Tables("TB_QErgebnis")))
            End If
            If (Not (ds.Tables("ABF_EindFahrer")) Is Nothing) Then
                MyBase.Tables.Add(New ABF_EindFahrerDataTable(ds.Tables("ABF_EindFahrer")))
            End If
            If (Not (ds.Tables("ABF_FMittel")) Is Nothing) Then
                MyBase.Tables.Add(New ABF_FMittelDataTable(ds.Tables("ABF_FMittel")))
            End If
            If (Not (ds.Tables("TB_QMittelwert")) Is Nothing) Then
                MyBase.Tables.Add(New TB_QMittelwertDataTable(ds.Tables("TB_QMittelwert")))
            End If
            If (Not (ds.Tables("TB_QGesamtMittel")) Is Nothing) Then
                MyBase.Tables.Add(New TB_QGesamtMittelDataTable(ds.Tables("TB_QGesamtMittel")))
            End If
            If (Not (ds.Tables("TB_Cup_1")) Is Nothing) Then
                MyBase.Tables.Add(New TB_Cup_1DataTable(ds.Tables("TB_Cup_1")))
            End If
            If (Not (ds.Tables("TB_Cup_2")) Is Nothing) Then
                MyBase.Tables.Add(New TB_Cup_2DataTable(ds.Tables("TB_Cup_2")))
            End If
            If (Not (ds.Tables("TB_Cup_3")) Is Nothing) Then
                MyBase.Tables.Add(New TB_Cup_3DataTable(ds.Tables("TB_Cup_3")))
            End If
            If (Not (ds.Tables("TB_Cup_4")) Is Nothing) Then
                MyBase.Tables.Add(New TB_Cup_4DataTable(ds.Tables("TB_Cup_4")))
            End If
            If (Not (ds.Tables("TB_Cup_5")) Is Nothing) Then
                MyBase.Tables.Add(New TB_Cup_5DataTable(ds.Tables("TB_Cup_5")))
            End If
            If (Not (ds.Tables("TB_Cup_6")) Is Nothing) Then
                MyBase.Tables.Add(New TB_Cup_6DataTable(ds.Tables("TB_Cup_6")))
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
        Me.tableTB_QErgebnis = CType(MyBase.Tables("TB_QErgebnis"),TB_QErgebnisDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTB_QErgebnis) Is Nothing) Then
                Me.tableTB_QErgebnis.InitVars
            End If
        End If
        Me.tableABF_EindFahrer = CType(MyBase.Tables("ABF_EindFahrer"),ABF_EindFahrerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableABF_EindFahrer) Is Nothing) Then
                Me.tableABF_EindFahrer.InitVars
            End If
        End If
        Me.tableABF_FMittel = CType(MyBase.Tables("ABF_FMittel"),ABF_FMittelDataTable)
        If (initTable = true) Then
            If (Not (Me.tableABF_FMittel) Is Nothing) Then
                Me.tableABF_FMittel.InitVars
            End If
        End If
        Me.tableTB_QMittelwert = CType(MyBase.Tables("TB_QMittelwert"),TB_QMittelwertDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTB_QMittelwert) Is Nothing) Then
                Me.tableTB_QMittelwert.InitVars
            End If
        End If
        Me.tableTB_QGesamtMittel = CType(MyBase.Tables("TB_QGesamtMittel"),TB_QGesamtMittelDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTB_QGesamtMittel) Is Nothing) Then
                Me.tableTB_QGesamtMittel.InitVars
            End If
        End If
        Me.tableTB_Cup_1 = CType(MyBase.Tables("TB_Cup_1"),TB_Cup_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableTB_Cup_1) Is Nothing) Then
                Me.tableTB_Cup_1.InitVars
            End If
        End If
        Me.tableTB_Cup_2 = CType(MyBase.Tables("TB_Cup_2"),TB_Cup_2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableTB_Cup_2) Is Nothing) Then
                Me.tableTB_Cup_2.InitVars
            End If
        End If
        Me.tableTB_Cup_3 = CType(MyBase.Tables("TB_Cup_3"),TB_Cup_3DataTable)
        If (initTable = true) Then
            If (Not (Me.tableTB_Cup_3) Is Nothing) Then
                Me.tableTB_Cup_3.InitVars
            End If
        End If
        Me.tableTB_Cup_4 = CType(MyBase.Tables("TB_Cup_4"),TB_Cup_4DataTable)
        If (initTable = true) Then
            If (Not (Me.tableTB_Cup_4) Is Nothing) Then
                Me.tableTB_Cup_4.InitVars
            End If
        End If
        Me.tableTB_Cup_5 = CType(MyBase.Tables("TB_Cup_5"),TB_Cup_5DataTable)
        If (initTable = true) Then
            If (Not (Me.tableTB_Cup_5) Is Nothing) Then
                Me.tableTB_Cup_5.InitVars
            End If
        End If
        Me.tableTB_Cup_6 = CType(MyBase.Tables("TB_Cup_6"),TB_Cup_6DataTable)
        If (initTable = true) Then
            If (Not (Me.tableTB_Cup_6) Is Nothing) Then
                Me.tableTB_Cup_6.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DSet_AusW"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DSet_AusW.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableTB_QErgebnis = New TB_QErgebnisDataTable()
        MyBase.Tables.Add(Me.tableTB_QErgebnis)
        Me.tableABF_EindFahrer = New ABF_EindFahrerDataTable()
        MyBase.Tables.Add(Me.tableABF_EindFahrer)
        Me.tableABF_FMittel = New ABF_FMittelDataTable()
        MyBase.Tables.Add(Me.tableABF_FMittel)
        Me.tableTB_QMittelwert = New TB_QMittelwertDataTable()
        MyBase.Tables.Add(Me.tableTB_QMittelwert)
        Me.tableTB_QGesamtMittel = New TB_QGesamtMittelDataTable()
        MyBase.Tables.Add(Me.tableTB_QGesamtMittel)
        Me.tableTB_Cup_1 = New TB_Cup_1DataTable()
        MyBase.Tables.Add(Me.tableTB_Cup_1)
        Me.tableTB_Cup_2 = New TB_Cup_2DataTable()
        MyBase.Tables.Add(Me.tableTB_Cup_2)
        Me.tableTB_Cup_3 = New TB_Cup_3DataTable()
        MyBase.Tables.Add(Me.tableTB_Cup_3)
        Me.tableTB_Cup_4 = New TB_Cup_4DataTable()
        MyBase.Tables.Add(Me.tableTB_Cup_4)
        Me.tableTB_Cup_5 = New TB_Cup_5DataTable()
        MyBase.Tables.Add(Me.tableTB_Cup_5)
        Me.tableTB_Cup_6 = New TB_Cup_6DataTable()
        MyBase.Tables.Add(Me.tableTB_Cup_6)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeTB_QErgebnis() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeABF_EindFahrer() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeABF_FMittel() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeTB_QMittelwert() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeTB_QGesamtMittel() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeTB_Cup_1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeTB_Cup_2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeTB_Cup_3() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeTB_Cup_4() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeTB_Cup_5() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeTB_Cup_6() As Boolean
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
        Dim ds As DSet_AusW = New DSet_AusW()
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class TB_QErgebnisDataTable
        Inherits Global.System.Data.TypedTableBase(Of TB_QErgebnisRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnSetting As Global.System.Data.DataColumn
        
        Private columnDDatum As Global.System.Data.DataColumn
        
        Private columnSteamID As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnVorname As Global.System.Data.DataColumn
        
        Private columnRundenzeit As Global.System.Data.DataColumn
        
        Private columnGesamtzeit As Global.System.Data.DataColumn
        
        Private columnRunden As Global.System.Data.DataColumn
        
        Private columnBestSektor1 As Global.System.Data.DataColumn
        
        Private columnBestSektor2 As Global.System.Data.DataColumn
        
        Private columnBestSektor3 As Global.System.Data.DataColumn
        
        Private columnLastSektor1 As Global.System.Data.DataColumn
        
        Private columnLastSektor2 As Global.System.Data.DataColumn
        
        Private columnLastSektor3 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TB_QErgebnis"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TB_QErgebnisRowChanging As TB_QErgebnisRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TB_QErgebnisRowChanged As TB_QErgebnisRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TB_QErgebnisRowDeleting As TB_QErgebnisRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TB_QErgebnisRowDeleted As TB_QErgebnisRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
