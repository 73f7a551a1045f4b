Imports System.Data.OleDb

Namespace AccServerManagerVX.DSet_ServerTimerTableAdapters
''' <summary>
''' Reads and writes the table AutoRunServer for Tab_AutoRunServer. Rows are updated and deleted
''' by their ID; a new row gets its ID from the database on the next Fill.
''' </summary>
Public Class AutoRunServerTA
    Inherits System.ComponentModel.Component

    Private _adapter As OleDbDataAdapter
    Public Property ClearBeforeFill As Boolean = True

    Private ReadOnly Property Adapter As OleDbDataAdapter
        Get
            If _adapter Is Nothing Then
                Dim con As New OleDbConnection(My.MySettings.Default.ACCSM_DatenbankConnectionString)
                Dim cols As String() = {"Status", "PID", "Servername", "Lobbyname", "Start", "Stopp", "TCP", "UDP", "Queue"}
                _adapter = New OleDbDataAdapter("SELECT ID, Status, PID, Servername, Lobbyname, Start, Stopp, TCP, UDP, Queue FROM AutoRunServer", con)
                _adapter.TableMappings.Add("Table", "Tab_AutoRunServer")
                _adapter.InsertCommand = NewCommand("INSERT INTO AutoRunServer (Status, PID, Servername, Lobbyname, Start, Stopp, TCP, UDP, Queue) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?)", con, cols)
                _adapter.UpdateCommand = NewCommand("UPDATE AutoRunServer SET Status = ?, PID = ?, Servername = ?, Lobbyname = ?, Start = ?, Stopp = ?, TCP = ?, UDP = ?, Queue = ? WHERE ID = ?", con, cols.Concat({"ID"}).ToArray)
                _adapter.DeleteCommand = NewCommand("DELETE FROM AutoRunServer WHERE ID = ?", con, {"ID"})
            End If
            Return _adapter
        End Get
    End Property

    ' Each ? takes the value of its column; ID is matched by its original value.
    Private Shared Function NewCommand(Sql As String, con As OleDbConnection, Columns As String()) As OleDbCommand
        Dim cmd As New OleDbCommand(Sql, con)
        For Each c As String In Columns
            Dim typ As OleDbType = If(c = "Start" Or c = "Stopp", OleDbType.Date, If(c = "Queue", OleDbType.Boolean, If(c = "PID" Or c = "TCP" Or c = "UDP" Or c = "ID", OleDbType.Integer, OleDbType.VarWChar)))
            cmd.Parameters.Add(New OleDbParameter(c, typ, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), c, If(c = "ID", DataRowVersion.Original, DataRowVersion.Current), False, Nothing))
        Next
        Return cmd
    End Function

    Public Function Fill(dataTable As DSet_ServerTimer.Tab_AutoRunServerDataTable) As Integer
        If ClearBeforeFill Then dataTable.Clear()
        Return Adapter.Fill(dataTable)
    End Function

    Public Function Update(dataTable As DSet_ServerTimer.Tab_AutoRunServerDataTable) As Integer
        Return Adapter.Update(dataTable)
    End Function
End Class

Public Class TableAdapterManager
    Inherits System.ComponentModel.Component

    Public Enum UpdateOrderOption
        InsertUpdateDelete = 0
        UpdateInsertDelete = 1
    End Enum

    Public Property AutoRunServerTA As AutoRunServerTA
    Public Property BackupDataSetBeforeUpdate As Boolean
    Public Property UpdateOrder As UpdateOrderOption
End Class
End Namespace
