Namespace AccServerManagerVX
Partial Public Class DSet_LeaderB
    Inherits Global.System.Data.DataSet

    Partial Public Class ACCLBLapSplitDataTable
        Inherits Global.System.Data.TypedTableBase(Of ACCLBLapSplitRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first. The typed event is raised only when a handler is
            ' attached.
            MyBase.OnRowDeleted(e)
            If (Not (Me.ACCLBLapSplitRowDeletedEvent) Is Nothing) Then
                RaiseEvent ACCLBLapSplitRowDeleted(Me, New ACCLBLapSplitRowChangeEvent(CType(e.Row, ACCLBLapSplitRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ACCLBLapSplitRowDeletingEvent) Is Nothing) Then
                RaiseEvent ACCLBLapSplitRowDeleting(Me, New ACCLBLapSplitRowChangeEvent(CType(e.Row, ACCLBLapSplitRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub RemoveACCLBLapSplitRow(ByVal row As ACCLBLapSplitRow)
            ' Takes the row out of the table directly rather than marking it for deletion, so it
            ' cannot be restored with RejectChanges.
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DSet_LeaderB = New DSet_LeaderB()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' Same layout as in ACCLBLastSplitsDataTable: optional inline XML Schema elements,
            ' then a required DiffGram element.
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
            ' Literal type name that has to follow any rename of this class.
            attribute2.FixedValue = "ACCLBLapSplitDataTable"
            type.Attributes.Add(attribute2)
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
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        ' Emptied for each candidate so an earlier, longer schema cannot leave
                        ' bytes behind.
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            ' Same byte walk as in ACCLBLastSplitsDataTable. Ending at the end of
                            ' s1 means this table reuses the schema already in xs instead of
                            ' adding it again.
                            Do While ((s1.Position <> s1.Length) AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            ' Reached only when no schema in the namespace matched, so the dataset schema is added
            ' to xs here.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>
    Public Class ACCLBLastSplitsDataTable
        Inherits Global.System.Data.TypedTableBase(Of ACCLBLastSplitsRow)

        Private columnID As Global.System.Data.DataColumn

        Private columnLBoardID As Global.System.Data.DataColumn

        Private columnLastSplit As Global.System.Data.DataColumn

        Private columnTLastSplit As Global.System.Data.DataColumn

        Private columnSektor As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub New()
            MyBase.New()
            Me.TableName = "ACCLBLastSplits"
            ' InitClass runs between BeginInit and EndInit, so columns and constraints are set up
            ' as one initialization.
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are copied only where the source table
            ' differs from its DataSet, so otherwise the values are inherited. table must belong
            ' to a DataSet here, or reading table.DataSet.CaseSensitive throws.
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' Columns come from the serialized data rather than InitClass, so InitVars only binds
            ' the column fields to them by name.
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property LBoardIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLBoardID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property LastSplitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastSplit
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property TLastSplitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTLastSplit
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property SektorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSektor
            End Get
        End Property

        ''' <summary>
        ''' Browsable(False) hides Count from the designer property grid. It only mirrors
        ''' Rows.Count.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),
         Global.System.ComponentModel.Browsable(False)>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Default ReadOnly Property Item(ByVal index As Integer) As ACCLBLastSplitsRow
            Get
                ' The index is a position in Rows, not an ID. Use FindByID to look up by key.
                Return CType(Me.Rows(index), ACCLBLastSplitsRow)
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Event ACCLBLastSplitsRowChanging As ACCLBLastSplitsRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Event ACCLBLastSplitsRowChanged As ACCLBLastSplitsRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Event ACCLBLastSplitsRowDeleting As ACCLBLastSplitsRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Event ACCLBLastSplitsRowDeleted As ACCLBLastSplitsRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Overloads Sub AddACCLBLastSplitsRow(ByVal row As ACCLBLastSplitsRow)
            ' The row must come from NewACCLBLastSplitsRow of this table and must not already be
            ' in a table.
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Overloads Function AddACCLBLastSplitsRow(ByVal LBoardID As Integer, ByVal LastSplit As Double, ByVal TLastSplit As String, ByVal Sektor As Integer) As ACCLBLastSplitsRow
            Dim rowACCLBLastSplitsRow As ACCLBLastSplitsRow = CType(Me.NewRow, ACCLBLastSplitsRow)
            ' The Nothing in the first slot leaves ID to AutoIncrement. The values must stay in
            ' the column order set in InitClass: ID, LBoardID, LastSplit, TLastSplit, Sektor.
            Dim columnValuesArray() As Object = New Object() {Nothing, LBoardID, LastSplit, TLastSplit, Sektor}
            rowACCLBLastSplitsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowACCLBLastSplitsRow)
            Return rowACCLBLastSplitsRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function FindByID(ByVal ID As Integer) As ACCLBLastSplitsRow
            ' Searches the primary key ID and returns Nothing when no row has that ID.
            Return CType(Me.Rows.Find(New Object() {ID}), ACCLBLastSplitsRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ACCLBLastSplitsDataTable = CType(MyBase.Clone, ACCLBLastSplitsDataTable)
            ' The clone has its own Columns collection, so the typed column fields are looked up
            ' again by name on cln.
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base Clone creates the copy through this override, so the cast in Clone
            ' succeeds.
            Return New ACCLBLastSplitsDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Friend Sub InitVars()
            ' The names must match those given in InitClass. An unknown name leaves the field as
            ' Nothing and the typed column property returns Nothing.
            Me.columnID = MyBase.Columns("ID")
            Me.columnLBoardID = MyBase.Columns("LBoardID")
            Me.columnLastSplit = MyBase.Columns("LastSplit")
            Me.columnTLastSplit = MyBase.Columns("TLastSplit")
            Me.columnSektor = MyBase.Columns("Sektor")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnLBoardID = New Global.System.Data.DataColumn("LBoardID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLBoardID)
            Me.columnLastSplit = New Global.System.Data.DataColumn("LastSplit", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastSplit)
            Me.columnTLastSplit = New Global.System.Data.DataColumn("TLastSplit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTLastSplit)
            Me.columnSektor = New Global.System.Data.DataColumn("Sektor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSektor)
            ' The True argument makes ID the primary key. FindByID depends on it, because
            ' Rows.Find searches by primary key.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, True))
            Me.columnID.AutoIncrement = True
            ' Seed -1 and step -1 give new rows the IDs -1, -2, -3 and so on, always negative and
            ' never reused within this table.
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = False
            Me.columnID.Unique = True
            ' Setting TLastSplit to a string longer than 255 characters throws instead of
            ' truncating.
            Me.columnTLastSplit.MaxLength = 255
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function NewACCLBLastSplitsRow() As ACCLBLastSplitsRow
            Return CType(Me.NewRow, ACCLBLastSplitsRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' NewRow builds rows through this override. The casts to ACCLBLastSplitsRow in
            ' NewACCLBLastSplitsRow and the event handlers rely on it.
            Return New ACCLBLastSplitsRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ACCLBLastSplitsRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first so that the plain DataTable RowChanged event fires
            ' before the typed one. The typed event is raised only when something has subscribed.
            MyBase.OnRowChanged(e)
            If (Not (Me.ACCLBLastSplitsRowChangedEvent) Is Nothing) Then
                RaiseEvent ACCLBLastSplitsRowChanged(Me, New ACCLBLastSplitsRowChangeEvent(CType(e.Row, ACCLBLastSplitsRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ACCLBLastSplitsRowChangingEvent) Is Nothing) Then
                RaiseEvent ACCLBLastSplitsRowChanging(Me, New ACCLBLastSplitsRowChangeEvent(CType(e.Row, ACCLBLastSplitsRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised after deletion. By then the row's current values can no longer be read.
            MyBase.OnRowDeleted(e)
            If (Not (Me.ACCLBLastSplitsRowDeletedEvent) Is Nothing) Then
                RaiseEvent ACCLBLastSplitsRowDeleted(Me, New ACCLBLastSplitsRowChangeEvent(CType(e.Row, ACCLBLastSplitsRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before the row leaves the table, so handlers still see it in its current
            ' state.
            MyBase.OnRowDeleting(e)
            If (Not (Me.ACCLBLastSplitsRowDeletingEvent) Is Nothing) Then
                RaiseEvent ACCLBLastSplitsRowDeleting(Me, New ACCLBLastSplitsRowChangeEvent(CType(e.Row, ACCLBLastSplitsRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub RemoveACCLBLastSplitsRow(ByVal row As ACCLBLastSplitsRow)
            ' Rows.Remove takes the row out of the table at once rather than marking it deleted,
            ' so RejectChanges cannot bring it back.
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DSet_LeaderB = New DSet_LeaderB()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' Lets any number of inline XML Schema elements appear, from zero upward.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' Exactly one DiffGram element is required at least, which carries the row data with
            ' its change state.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Pins the namespace attribute to the dataset's namespace so the reader can match this
            ' table to DSet_LeaderB.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' The table type name is written as a literal string, so renaming the class needs this
            ' value changed as well.
            attribute2.FixedValue = "ACCLBLastSplitsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Comparison is only needed when xs already holds a schema for this namespace. With
            ' none, the dataset schema is added directly below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        ' s2 is reused for each schema in the namespace, so it is emptied first.
                        ' Otherwise leftover bytes from the last candidate would change its
                        ' length.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Two serialized schemas of different lengths cannot match, so the byte
                        ' walk runs only when the lengths agree, for example when both are 2048
                        ' bytes.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            ' The walk stops at the first pair of bytes that differ or when s1
                            ' runs out. If the walk reaches the end of s1, the stored schema
                            ' counts as the same as this dataset's, and the method returns before
                            ' xs.Add.
                            Do While ((s1.Position <> s1.Length) AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            ' This is reached when no schema already in xs matches byte for byte, so the dataset
            ' schema is added once per distinct content.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

End Class
End Namespace
