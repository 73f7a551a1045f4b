' Defines two typed DataSet tables that hold penalty records with the same eight-column layout: an
' auto-numbered ID, car, driver index, reason, penalty text, penalty value, violation lap and
' cleared lap. A freshly constructed table builds its columns and primary key in InitClass. After
' deserialization or cloning, the table instead rebinds its cached column fields by name through
' InitVars, so the typed column properties refer to the columns the table really holds. The base
' table creates rows through NewRowFromBuilder, which makes every row the typed row class, and its
' row lifecycle notifications are re-raised as typed events only when a handler is attached.
' GetTypedTableSchema supplies the XML schema used in serialization and adds the containing
' DataSet's schema to the caller's schema set unless a matching one is found there.
Namespace AccServerManagerVX
Partial Class DSet_LeaderB
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ACCLBPenaltiesDataTable
        Inherits Global.System.Data.TypedTableBase(Of ACCLBPenaltiesRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in a fixed order, and ItemArray assignment fills values by
            ' position, so any insert that passes a value array must list its values in this same
            ' order; reordering the columns here would silently shift values into the wrong
            ' columns.
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnCarID = New Global.System.Data.DataColumn("CarID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCarID)
            Me.columndriverIndex = New Global.System.Data.DataColumn("driverIndex", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndriverIndex)
            Me.columnreason = New Global.System.Data.DataColumn("reason", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreason)
            Me.columnpenalty = New Global.System.Data.DataColumn("penalty", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpenalty)
            Me.columnpenaltyValue = New Global.System.Data.DataColumn("penaltyValue", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpenaltyValue)
            Me.columnviolationInLap = New Global.System.Data.DataColumn("violationInLap", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnviolationInLap)
            Me.columnclearedInLap = New Global.System.Data.DataColumn("clearedInLap", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclearedInLap)
            ' Passing true makes this unique constraint the table's primary key, which is what
            ' Rows.Find searches when a row is looked up by ID.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            ' With seed -1 and step -1, new rows in an empty table get IDs -1, -2, -3 and so on in
            ' order of creation, so a locally created ID can never equal a positive ID already in
            ' the table.
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            ' A reason or penalty text longer than 255 characters is rejected with an
            ' ArgumentException when it is assigned to a row, rather than being truncated.
            Me.columnreason.MaxLength = 255
            Me.columnpenalty.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewACCLBPenaltiesRow() As ACCLBPenaltiesRow
            ' The row returned here is detached: it takes the column defaults and the next
            ' auto-increment ID, but it is not in the table until it is added. The cast cannot
            ' fail because NewRowFromBuilder always builds the typed row.
            Return CType(Me.NewRow,ACCLBPenaltiesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The base table calls this for every row it creates, including rows made while
            ' loading or merging data, so each row in the table is an instance of the typed row
            ' class.
            Return New ACCLBPenaltiesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' The base table uses this type when it needs arrays of this table's rows, so typed
            ' row arrays can be returned.
            Return GetType(ACCLBPenaltiesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base call comes first, so the untyped RowChanged event fires before the typed
            ' one. The check reads the event's backing field, and when no handler is attached, no
            ' typed event argument is allocated.
            MyBase.OnRowChanged(e)
            If (Not (Me.ACCLBPenaltiesRowChangedEvent) Is Nothing) Then
                RaiseEvent ACCLBPenaltiesRowChanged(Me, New ACCLBPenaltiesRowChangeEvent(CType(e.Row,ACCLBPenaltiesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Changing handlers run before the change is applied, so they still see the row's
            ' values from before the change.
            MyBase.OnRowChanging(e)
            If (Not (Me.ACCLBPenaltiesRowChangingEvent) Is Nothing) Then
                RaiseEvent ACCLBPenaltiesRowChanging(Me, New ACCLBPenaltiesRowChangeEvent(CType(e.Row,ACCLBPenaltiesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' By the time this runs the row is in the Deleted state, so a handler that reads its
            ' current values gets a DeletedRowInaccessibleException; only the Original version can
            ' be read.
            MyBase.OnRowDeleted(e)
            If (Not (Me.ACCLBPenaltiesRowDeletedEvent) Is Nothing) Then
                RaiseEvent ACCLBPenaltiesRowDeleted(Me, New ACCLBPenaltiesRowChangeEvent(CType(e.Row,ACCLBPenaltiesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Deleting handlers run while the row still has its current values, so this is the
            ' last point at which they can be read normally.
            MyBase.OnRowDeleting(e)
            If (Not (Me.ACCLBPenaltiesRowDeletingEvent) Is Nothing) Then
                RaiseEvent ACCLBPenaltiesRowDeleting(Me, New ACCLBPenaltiesRowChangeEvent(CType(e.Row,ACCLBPenaltiesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveACCLBPenaltiesRow(ByVal row As ACCLBPenaltiesRow)
            ' Rows.Remove takes the row out of the collection entirely instead of leaving it
            ' marked Deleted, so no pending deletion remains for a later save. A row that does not
            ' belong to this table causes an exception.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' The returned complex type describes a table element as a wildcard sequence instead
            ' of listing the columns; the real column definitions live in the DataSet schema added
            ' to xs further down.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DSet_LeaderB = New DSet_LeaderB()
            ' The first wildcard admits zero or more elements from the XML Schema namespace,
            ' meaning the inline schema. Lax processing validates those elements only where a
            ' definition is known and accepts them otherwise.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires at least one element from the diffgram namespace, which
            ' carries the row data together with its change states.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' These two fixed-value attributes record the DataSet namespace and the table type
            ' name, so a reader of the schema can match it back to this table class.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ACCLBPenaltiesDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The schema of the whole DataSet is needed, not just this table's, because the table
            ' type refers to it through its namespace.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The byte comparison is done only when xs already holds schemas with the same target
            ' namespace; otherwise the schema is added directly.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is serialized once into s1, and each candidate schema is
                    ' then serialized into s2 so the two can be compared as raw bytes.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is emptied before each candidate so that bytes from an earlier,
                        ' longer schema cannot remain and skew the length check.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal lengths are a cheap first filter: for example, with s1 at 1200
                        ' bytes, a candidate of 1180 bytes is skipped without reading any bytes.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop reads one byte from each stream per step and stops when s1
                            ' is used up or a pair differs. With 1200-byte streams that first
                            ' differ at offset 37, it stops with s1.Position at 38, so the check
                            ' below fails and the next candidate is tried.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' When s1 is fully consumed, the candidate counts as a match; the type
                            ' is returned without adding the schema again, so xs does not get a
                            ' duplicate.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit, including the early
                    ' Return from inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' This point is reached when no candidate matched or when no schema with that
            ' namespace existed; in both cases the DataSet schema is added and the type is
            ' returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ACCLBPostPenaltiesDataTable
        Inherits Global.System.Data.TypedTableBase(Of ACCLBPostPenaltiesRow)
        
        ''' <summary>
        ''' These fields cache the table's DataColumn objects for the typed properties. They must be
        ''' reassigned through InitVars whenever the columns are rebuilt anywhere other than
        ''' InitClass.
        ''' </summary>
        Private columnID As Global.System.Data.DataColumn
        
        Private columnCarID As Global.System.Data.DataColumn
        
        Private columndriverIndex As Global.System.Data.DataColumn
        
        Private columnreason As Global.System.Data.DataColumn
        
        Private columnpenalty As Global.System.Data.DataColumn
        
        Private columnpenaltyValue As Global.System.Data.DataColumn
        
        Private columnviolationInLap As Global.System.Data.DataColumn
        
        Private columnclearedInLap As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' BeginInit and EndInit bracket the setup, so the base table treats creating the
            ' columns and the primary key as a single initialization step.
            MyBase.New
            Me.TableName = "ACCLBPostPenalties"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table overrides
            ' its DataSet's value; when it inherits the value, this table inherits from its own
            ' DataSet too. Locales are compared by their culture names.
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
            ' The base constructor restores the columns from the serialized data, so the cached
            ' fields are rebound by name with InitVars instead of creating new columns with
            ' InitClass.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                ' Each column property returns its cached field, which is Nothing until InitClass
                ' or InitVars has run.
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CarIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCarID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property driverIndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndriverIndex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property reasonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnreason
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property penaltyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpenalty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property penaltyValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpenaltyValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property violationInLapColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnviolationInLap
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property clearedInLapColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclearedInLap
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Count includes rows marked Deleted that are still in the collection, because it
                ' reads Rows.Count directly.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ACCLBPostPenaltiesRow
            Get
                ' The index is the row's position in the collection, not its ID; an index outside
                ' the range 0 to Count - 1 throws an IndexOutOfRangeException.
                Return CType(Me.Rows(index),ACCLBPostPenaltiesRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These typed events are raised only from the row-event overrides below, which skip them
        ''' when no handler is attached.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ACCLBPostPenaltiesRowChanging As ACCLBPostPenaltiesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ACCLBPostPenaltiesRowChanged As ACCLBPostPenaltiesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ACCLBPostPenaltiesRowDeleting As ACCLBPostPenaltiesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ACCLBPostPenaltiesRowDeleted As ACCLBPostPenaltiesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddACCLBPostPenaltiesRow(ByVal row As ACCLBPostPenaltiesRow)
            ' Adding fails with an exception if the row already belongs to a table, or if its ID
            ' would break the primary key.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddACCLBPostPenaltiesRow(ByVal CarID As Integer, ByVal driverIndex As Integer, ByVal reason As String, ByVal penalty As String, ByVal penaltyValue As Integer, ByVal violationInLap As Integer, ByVal clearedInLap As Integer) As ACCLBPostPenaltiesRow
            Dim rowACCLBPostPenaltiesRow As ACCLBPostPenaltiesRow = CType(Me.NewRow,ACCLBPostPenaltiesRow)
            ' Nothing in the first slot leaves the auto-increment ID in place, so on an empty
            ' table the first call gets ID -1 and the second gets ID -2. The remaining values must
            ' follow the column order set in InitClass.
            Dim columnValuesArray() As Object = New Object() {Nothing, CarID, driverIndex, reason, penalty, penaltyValue, violationInLap, clearedInLap}
            ' The values are checked when ItemArray is assigned, so a reason longer than 255
            ' characters throws here and the row is never added.
            rowACCLBPostPenaltiesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowACCLBPostPenaltiesRow)
            Return rowACCLBPostPenaltiesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As ACCLBPostPenaltiesRow
            ' Find searches the primary key defined by Constraint1 and returns Nothing when no row
            ' has that ID.
            Return CType(Me.Rows.Find(New Object() {ID}),ACCLBPostPenaltiesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base clone may hold different column objects than the ones its constructor
            ' created, so InitVars points the clone's fields at the clone's own columns and not at
            ' this table's.
            Dim cln As ACCLBPostPenaltiesDataTable = CType(MyBase.Clone,ACCLBPostPenaltiesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base table calls this whenever it needs a new empty instance, such as when
            ' cloning or copying, so copies keep the typed class.
            Return New ACCLBPostPenaltiesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' A name lookup returns Nothing for a missing column instead of throwing, so a table
            ' whose columns differ from this layout leaves the matching property Nothing.
            Me.columnID = MyBase.Columns("ID")
            Me.columnCarID = MyBase.Columns("CarID")
            Me.columndriverIndex = MyBase.Columns("driverIndex")
            Me.columnreason = MyBase.Columns("reason")
            Me.columnpenalty = MyBase.Columns("penalty")
            Me.columnpenaltyValue = MyBase.Columns("penaltyValue")
            Me.columnviolationInLap = MyBase.Columns("violationInLap")
            Me.columnclearedInLap = MyBase.Columns("clearedInLap")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The column order and types match the other penalty table exactly, and
            ' AddACCLBPostPenaltiesRow relies on this order for its value array.
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnCarID = New Global.System.Data.DataColumn("CarID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCarID)
            Me.columndriverIndex = New Global.System.Data.DataColumn("driverIndex", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndriverIndex)
            Me.columnreason = New Global.System.Data.DataColumn("reason", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreason)
            Me.columnpenalty = New Global.System.Data.DataColumn("penalty", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpenalty)
            Me.columnpenaltyValue = New Global.System.Data.DataColumn("penaltyValue", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpenaltyValue)
            Me.columnviolationInLap = New Global.System.Data.DataColumn("violationInLap", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnviolationInLap)
            Me.columnclearedInLap = New Global.System.Data.DataColumn("clearedInLap", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclearedInLap)
            ' As in the other table, ID is the primary key and counts down from -1 for locally
            ' added rows.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnreason.MaxLength = 255
            Me.columnpenalty.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewACCLBPostPenaltiesRow() As ACCLBPostPenaltiesRow
            ' The row starts detached, with the next negative ID already assigned, and it enters
            ' the table only through AddACCLBPostPenaltiesRow or Rows.Add.
            Return CType(Me.NewRow,ACCLBPostPenaltiesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every row this table creates, including rows made while loading data, is built here
            ' as the typed row class, so the casts elsewhere in the class succeed.
            Return New ACCLBPostPenaltiesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' The base table uses this type when it builds arrays of this table's rows.
            Return GetType(ACCLBPostPenaltiesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The untyped RowChanged event fires first, then the typed event, but only when at
            ' least one typed handler is attached.
            MyBase.OnRowChanged(e)
            If (Not (Me.ACCLBPostPenaltiesRowChangedEvent) Is Nothing) Then
                RaiseEvent ACCLBPostPenaltiesRowChanged(Me, New ACCLBPostPenaltiesRowChangeEvent(CType(e.Row,ACCLBPostPenaltiesRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
End Namespace
