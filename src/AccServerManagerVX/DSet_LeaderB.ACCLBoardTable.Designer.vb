Namespace AccServerManagerVX
Partial Public Class DSet_LeaderB
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ACCLBoardDataTable
        Inherits Global.System.Data.TypedTableBase(Of ACCLBoardRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnserverName As Global.System.Data.DataColumn
        
        Private columnmetaData As Global.System.Data.DataColumn
        
        Private columntrackName As Global.System.Data.DataColumn
        
        Private columnsessionType As Global.System.Data.DataColumn
        
        Private columnsessionIndex As Global.System.Data.DataColumn
        
        Private columnraceWeekendIndex As Global.System.Data.DataColumn
        
        Private columnBestLap As Global.System.Data.DataColumn
        
        Private columnBestSPlit1 As Global.System.Data.DataColumn
        
        Private columnBestSPlit2 As Global.System.Data.DataColumn
        
        Private columnBestSPlit3 As Global.System.Data.DataColumn
        
        Private columnIsWetSession As Global.System.Data.DataColumn
        
        Private columnType As Global.System.Data.DataColumn
        
        Private columnAmzahlFahrzeuge As Global.System.Data.DataColumn
        
        Private columnTBestLap As Global.System.Data.DataColumn
        
        Private columnTBestSPlit1 As Global.System.Data.DataColumn
        
        Private columnTBestSPlit2 As Global.System.Data.DataColumn
        
        Private columnTBestSPlit3 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ACCLBoard"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property serverNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnserverName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property metaDataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmetaData
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property trackNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntrackName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sessionTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsessionType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sessionIndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsessionIndex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property raceWeekendIndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnraceWeekendIndex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BestLapColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBestLap
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BestSPlit1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBestSPlit1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BestSPlit2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBestSPlit2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BestSPlit3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBestSPlit3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsWetSessionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsWetSession
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AmzahlFahrzeugeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmzahlFahrzeuge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TBestLapColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTBestLap
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TBestSPlit1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTBestSPlit1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TBestSPlit2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTBestSPlit2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TBestSPlit3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTBestSPlit3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ACCLBoardRow
            Get
                Return CType(Me.Rows(index),ACCLBoardRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ACCLBoardRowChanging As ACCLBoardRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ACCLBoardRowChanged As ACCLBoardRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ACCLBoardRowDeleting As ACCLBoardRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ACCLBoardRowDeleted As ACCLBoardRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddACCLBoardRow(ByVal row As ACCLBoardRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddACCLBoardRow(ByVal ID As Integer, ByVal serverName As String, ByVal metaData As String, ByVal trackName As String, ByVal sessionType As String, ByVal sessionIndex As Integer, ByVal raceWeekendIndex As Integer, ByVal BestLap As Integer, ByVal BestSPlit1 As Integer, ByVal BestSPlit2 As Integer, ByVal BestSPlit3 As Integer, ByVal IsWetSession As Integer, ByVal Type As Integer, ByVal AmzahlFahrzeuge As Integer, ByVal TBestLap As String, ByVal TBestSPlit1 As String, ByVal TBestSPlit2 As String, ByVal TBestSPlit3 As String) As ACCLBoardRow
            Dim rowACCLBoardRow As ACCLBoardRow = CType(Me.NewRow,ACCLBoardRow)
            Dim columnValuesArray() As Object = New Object() {ID, serverName, metaData, trackName, sessionType, sessionIndex, raceWeekendIndex, BestLap, BestSPlit1, BestSPlit2, BestSPlit3, IsWetSession, Type, AmzahlFahrzeuge, TBestLap, TBestSPlit1, TBestSPlit2, TBestSPlit3}
            rowACCLBoardRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowACCLBoardRow)
            Return rowACCLBoardRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As ACCLBoardRow
            Return CType(Me.Rows.Find(New Object() {ID}),ACCLBoardRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ACCLBoardDataTable = CType(MyBase.Clone,ACCLBoardDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ACCLBoardDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnserverName = MyBase.Columns("serverName")
            Me.columnmetaData = MyBase.Columns("metaData")
            Me.columntrackName = MyBase.Columns("trackName")
            Me.columnsessionType = MyBase.Columns("sessionType")
            Me.columnsessionIndex = MyBase.Columns("sessionIndex")
            Me.columnraceWeekendIndex = MyBase.Columns("raceWeekendIndex")
            Me.columnBestLap = MyBase.Columns("BestLap")
            Me.columnBestSPlit1 = MyBase.Columns("BestSPlit1")
            Me.columnBestSPlit2 = MyBase.Columns("BestSPlit2")
            Me.columnBestSPlit3 = MyBase.Columns("BestSPlit3")
            Me.columnIsWetSession = MyBase.Columns("IsWetSession")
            Me.columnType = MyBase.Columns("Type")
            Me.columnAmzahlFahrzeuge = MyBase.Columns("AmzahlFahrzeuge")
            Me.columnTBestLap = MyBase.Columns("TBestLap")
            Me.columnTBestSPlit1 = MyBase.Columns("TBestSPlit1")
            Me.columnTBestSPlit2 = MyBase.Columns("TBestSPlit2")
            Me.columnTBestSPlit3 = MyBase.Columns("TBestSPlit3")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnserverName = New Global.System.Data.DataColumn("serverName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnserverName)
            Me.columnmetaData = New Global.System.Data.DataColumn("metaData", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmetaData)
            Me.columntrackName = New Global.System.Data.DataColumn("trackName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntrackName)
            Me.columnsessionType = New Global.System.Data.DataColumn("sessionType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsessionType)
            Me.columnsessionIndex = New Global.System.Data.DataColumn("sessionIndex", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsessionIndex)
            Me.columnraceWeekendIndex = New Global.System.Data.DataColumn("raceWeekendIndex", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnraceWeekendIndex)
            Me.columnBestLap = New Global.System.Data.DataColumn("BestLap", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBestLap)
            Me.columnBestSPlit1 = New Global.System.Data.DataColumn("BestSPlit1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBestSPlit1)
            Me.columnBestSPlit2 = New Global.System.Data.DataColumn("BestSPlit2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBestSPlit2)
            Me.columnBestSPlit3 = New Global.System.Data.DataColumn("BestSPlit3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBestSPlit3)
            Me.columnIsWetSession = New Global.System.Data.DataColumn("IsWetSession", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsWetSession)
            Me.columnType = New Global.System.Data.DataColumn("Type", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnType)
            Me.columnAmzahlFahrzeuge = New Global.System.Data.DataColumn("AmzahlFahrzeuge", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmzahlFahrzeuge)
            Me.columnTBestLap = New Global.System.Data.DataColumn("TBestLap", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBestLap)
            Me.columnTBestSPlit1 = New Global.System.Data.DataColumn("TBestSPlit1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBestSPlit1)
            Me.columnTBestSPlit2 = New Global.System.Data.DataColumn("TBestSPlit2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBestSPlit2)
            Me.columnTBestSPlit3 = New Global.System.Data.DataColumn("TBestSPlit3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBestSPlit3)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnserverName.MaxLength = 255
            Me.columnmetaData.MaxLength = 255
            Me.columntrackName.MaxLength = 255
            Me.columnsessionType.MaxLength = 255
            Me.columnTBestLap.MaxLength = 255
            Me.columnTBestSPlit1.MaxLength = 255
            Me.columnTBestSPlit2.MaxLength = 255
            Me.columnTBestSPlit3.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewACCLBoardRow() As ACCLBoardRow
            Return CType(Me.NewRow,ACCLBoardRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ACCLBoardRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ACCLBoardRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ACCLBoardRowChanged(Me, New ACCLBoardRowChangeEvent(CType(e.Row,ACCLBoardRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ACCLBoardRowChanging(Me, New ACCLBoardRowChangeEvent(CType(e.Row,ACCLBoardRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ACCLBoardRowDeleted(Me, New ACCLBoardRowChangeEvent(CType(e.Row,ACCLBoardRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ACCLBoardRowDeleting(Me, New ACCLBoardRowChangeEvent(CType(e.Row,ACCLBoardRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveACCLBoardRow(ByVal row As ACCLBoardRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
