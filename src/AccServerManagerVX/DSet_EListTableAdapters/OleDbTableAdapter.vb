Imports System.Data.OleDb
Imports System.Text.RegularExpressions

Namespace AccServerManagerVX.DSet_EListTableAdapters

    ''' <summary>
    ''' Common part of the OLE DB table adapters of DSet_EList, DSet_Bop and DSet_EntryList. Each adapter gives its SELECT
    ''' and, when it writes, its INSERT, UPDATE and DELETE; the parameters ("?") are bound to the columns named before them,
    ''' in the WHERE part to the original value of the row.
    ''' </summary>
    Public MustInherit Class OleDbTableAdapter(Of TTable As {DataTable, New})
        Inherits Global.System.ComponentModel.Component

        Private ReadOnly _sql() As String
        Private _adapter As OleDbDataAdapter

        Public Property ClearBeforeFill As Boolean = True

        Protected Sub New(ParamArray sql() As String)
            _sql = sql
        End Sub

        Protected Friend ReadOnly Property Adapter() As OleDbDataAdapter
            Get
                If _adapter Is Nothing Then
                    Dim table As New TTable
                    Dim connection As New OleDbConnection(My.MySettings.Default.ACCSM_DatenbankConnectionString)
                    _adapter = New OleDbDataAdapter()
                    _adapter.TableMappings.Add("Table", table.TableName)
                    _adapter.SelectCommand = NewCommand(_sql(0), connection, table)
                    If _sql.Length = 4 Then
                        _adapter.InsertCommand = NewCommand(_sql(1), connection, table)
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

        Public Overridable Function Update(ByVal dataTable As TTable) As Integer
            Return Adapter.Update(dataTable)
        End Function
    End Class

End Namespace
