Imports System.Data.OleDb
Imports System.Text.RegularExpressions

Namespace AccServerManagerVX

    ''' <summary>
    ''' Common part of the OLE DB table adapters of the typed datasets. Each adapter gives its SELECT and, when it writes,
    ''' its INSERT and maybe UPDATE and DELETE (its own or those of TableSql); the parameters ("?") are bound to the
    ''' columns named before them, in the WHERE part to the original value of the row.
    ''' </summary>
    Public MustInherit Class OleDbTableAdapter(Of TTable As {DataTable, New})
        Inherits Global.System.ComponentModel.Component

        Private ReadOnly _sql() As String
        Private _adapter As OleDbDataAdapter

        Public Property ClearBeforeFill As Boolean = True

        Protected Sub New(ParamArray sql() As String)
            _sql = sql
        End Sub

        ''' <summary>
        ''' The SQL for a whole table with the columns of TTable. With a key, rows are inserted with every column, the key
        ''' too (a restored backup keeps its IDs), and updated and deleted through the key. Without one, rows are only
        ''' appended, and AutoIncrement columns are left out: the database numbers them.
        ''' </summary>
        Protected Shared Function TableSql(table As String, Optional key As String = Nothing) As String()
            Dim columns = New TTable().Columns.Cast(Of DataColumn)()
            Dim inserted = (From c In columns Where key IsNot Nothing OrElse Not c.AutoIncrement Select c.ColumnName).ToArray()
            Dim sql As New List(Of String) From {
                "SELECT " & String.Join(", ", columns.Select(Function(c) c.ColumnName)) & " FROM " & table,
                "INSERT INTO " & table & " (" & String.Join(", ", inserted) & ") VALUES (" & String.Join(", ", inserted.Select(Function(c) "?")) & ")"}
            If key IsNot Nothing Then
                sql.Add("UPDATE " & table & " SET " & String.Join(", ", columns.Select(Function(c) c.ColumnName & " = ?")) & " WHERE " & key & " = ?")
                sql.Add("DELETE FROM " & table & " WHERE " & key & " = ?")
            End If
            Return sql.ToArray()
        End Function

        Protected Friend ReadOnly Property Adapter() As OleDbDataAdapter
            Get
                If _adapter Is Nothing Then
                    Dim table As New TTable
                    Dim connection As New OleDbConnection(My.MySettings.Default.ACCSM_DatenbankConnectionString)
                    _adapter = New OleDbDataAdapter()
                    _adapter.TableMappings.Add("Table", table.TableName)
                    _adapter.SelectCommand = NewCommand(_sql(0), connection, table)
                    If _sql.Length > 1 Then _adapter.InsertCommand = NewCommand(_sql(1), connection, table)
                    If _sql.Length = 4 Then
                        _adapter.UpdateCommand = NewCommand(_sql(2), connection, table)
                        _adapter.DeleteCommand = NewCommand(_sql(3), connection, table)
                    End If
                End If
                Return _adapter
            End Get
        End Property

        Private Shared Function NewCommand(sql As String, connection As OleDbConnection, table As DataTable) As OleDbCommand
            Dim command As New OleDbCommand(sql, connection)
            Dim names As New List(Of String)
            If sql.StartsWith("INSERT") Then
                names.AddRange(sql.Substring(sql.IndexOf("(") + 1, sql.IndexOf(")") - sql.IndexOf("(") - 1).Split(","c))
            Else
                For Each m As Match In Regex.Matches(sql, "(\w+) = \?")
                    names.Add(m.Groups(1).Value)
                Next
            End If
            Dim whereCount As Integer = Regex.Matches(sql.Substring(Math.Max(0, sql.IndexOf(" WHERE "))), "\?").Count
            For i As Integer = 0 To names.Count - 1
                Dim name As String = names(i).Trim()
                Dim version As DataRowVersion = If(sql.Contains(" WHERE ") AndAlso i >= names.Count - whereCount, DataRowVersion.Original, DataRowVersion.Current)
                command.Parameters.Add(New OleDbParameter(name, OleDbTypeOf(table.Columns(name).DataType), 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), name, version, False, Nothing))
            Next
            Return command
        End Function

        Private Shared Function OleDbTypeOf(type As Type) As OleDbType
            If type Is GetType(Integer) Then Return OleDbType.Integer
            If type Is GetType(Boolean) Then Return OleDbType.Boolean
            If type Is GetType(Short) Then Return OleDbType.SmallInt
            If type Is GetType(Date) Then Return OleDbType.Date
            Return OleDbType.VarWChar
        End Function

        Public Overridable Function Fill(ByVal dataTable As TTable) As Integer
            If ClearBeforeFill Then dataTable.Clear()
            Return Adapter.Fill(dataTable)
        End Function

        ''' <summary>Fills the table with the rows that the given SELECT (its WHERE with "?") returns for the values.</summary>
        Protected Function FillWhere(ByVal dataTable As TTable, sql As String, ParamArray values() As Object) As Integer
            Dim selectCommand As OleDbCommand = Adapter.SelectCommand
            Adapter.SelectCommand = NewCommand(sql, selectCommand.Connection, dataTable)
            For i As Integer = 0 To values.Length - 1
                Adapter.SelectCommand.Parameters(i).Value = values(i)
            Next
            Try
                Return Fill(dataTable)
            Finally
                Adapter.SelectCommand = selectCommand
            End Try
        End Function

        ''' <summary>Writes the changes of the table; an adapter with an INSERT alone only appends the rows added to it.</summary>
        Public Overridable Function Update(ByVal dataTable As TTable) As Integer
            If _sql.Length = 2 Then Return Adapter.Update(dataTable.Select("", "", DataViewRowState.Added))
            Return Adapter.Update(dataTable)
        End Function

        ''' <summary>Writes the changes of the dataset's table of this adapter.</summary>
        Public Function Update(ByVal dataSet As DataSet) As Integer
            Return Update(DirectCast(dataSet.Tables(Adapter.TableMappings(0).DataSetTable), TTable))
        End Function

        ''' <summary>Deletes every row of the table that the SELECT reads.</summary>
        Public Function DeleteAll() As Integer
            Dim command As New OleDbCommand("DELETE FROM " & Regex.Match(_sql(0), " FROM (\w+)").Groups(1).Value, Adapter.SelectCommand.Connection)
            command.Connection.Open()
            Try
                Return command.ExecuteNonQuery()
            Finally
                command.Connection.Close()
            End Try
        End Function
    End Class

    ''' <summary>
    ''' Common part of the TableAdapterManagers of the typed datasets: the settings the forms give them, and the writing
    ''' of the tables whose adapters are set.
    ''' </summary>
    Public MustInherit Class TableAdapterManagerBase
        Inherits Global.System.ComponentModel.Component

        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum

        Public Property UpdateOrder As UpdateOrderOption
        Public Property BackupDataSetBeforeUpdate As Boolean

        ''' <summary>Each adapter that is set (an OleDbTableAdapter) writes its table of the dataset, in the order given.</summary>
        Protected Shared Function UpdateEach(ByVal dataSet As DataSet, ParamArray adapters() As Object) As Integer
            Dim result As Integer = 0
            For Each adapter As Object In adapters
                If adapter IsNot Nothing Then result += adapter.Update(dataSet)
            Next
            Return result
        End Function
    End Class

End Namespace
