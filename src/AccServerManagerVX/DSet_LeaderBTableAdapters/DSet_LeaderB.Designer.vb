Imports System.Data.OleDb

Namespace AccServerManagerVX
    ''' <summary>
    ''' Common part of the table adapters of DSet_LeaderB and DSet_AusW: each reads, empties or
    ''' appends to one database table. The columns are those of the DataTable handed in.
    ''' </summary>
    Public MustInherit Class DBTableTA
        Inherits System.ComponentModel.Component

        Private ReadOnly DBTable As String
        Private ReadOnly DSTable As String
        Public Property ClearBeforeFill As Boolean = True

        Protected Sub New(DBTableName As String, Optional DSTableName As String = Nothing)
            DBTable = DBTableName
            DSTable = If(DSTableName, DBTableName)
        End Sub

        Protected Overridable Function SelectSql(dataTable As DataTable) As String
            Return "SELECT " & String.Join(", ", Spalten(dataTable, True)) & " FROM " & DBTable
        End Function

        ' AutoIncrement columns are numbered by the database, so an INSERT leaves them out.
        Private Shared Function Spalten(dataTable As DataTable, MitAuto As Boolean) As String()
            Return (From c As DataColumn In dataTable.Columns Where MitAuto OrElse Not c.AutoIncrement Select c.ColumnName).ToArray()
        End Function

        Private Shared Function NeueVerbindung() As OleDbConnection
            Return New OleDbConnection(My.MySettings.Default.ACCSM_DatenbankConnectionString)
        End Function

        Public Function Fill(dataTable As DataTable) As Integer
            If ClearBeforeFill Then dataTable.Clear()
            Using conn = NeueVerbindung(), da As New OleDbDataAdapter()
                da.SelectCommand = New OleDbCommand(SelectSql(dataTable), conn)
                Return da.Fill(dataTable)
            End Using
        End Function

        Public Function DeleteAll() As Integer
            Using conn = NeueVerbindung(), cmd As New OleDbCommand("DELETE FROM " & DBTable, conn)
                conn.Open()
                Return cmd.ExecuteNonQuery()
            End Using
        End Function

        ''' <summary>
        ''' Inserts the rows added to the table, one parameterised INSERT each, and accepts them.
        ''' </summary>
        Public Function Update(dataTable As DataTable) As Integer
            Dim Felder = Spalten(dataTable, False)
            Dim Sql = "INSERT INTO " & DBTable & " (" & String.Join(", ", Felder) & ") VALUES (" &
                String.Join(", ", Felder.Select(Function(f) "?")) & ")"
            Dim Anzahl As Integer = 0
            Using conn = NeueVerbindung()
                conn.Open()
                For Each Zeile As DataRow In dataTable.Select("", "", DataViewRowState.Added)
                    Using cmd As New OleDbCommand(Sql, conn)
                        For Each Feld In Felder
                            cmd.Parameters.AddWithValue("@" & Feld, Zeile(Feld))
                        Next
                        Anzahl += cmd.ExecuteNonQuery()
                    End Using
                    Zeile.AcceptChanges()
                Next
            End Using
            Return Anzahl
        End Function

        Public Function Update(dataSet As DataSet) As Integer
            Return Update(dataSet.Tables(DSTable))
        End Function
    End Class
End Namespace

Namespace AccServerManagerVX.DSet_LeaderBTableAdapters
    Public Class ACCLBoardTA
        Inherits DBTableTA
        Public Sub New()
            MyBase.New("ACCLBoard")
        End Sub
    End Class
    Public Class ACCLBoardLinesTA
        Inherits DBTableTA
        Public Sub New()
            MyBase.New("ACCLBoardLines")
        End Sub
    End Class
    Public Class ACCLBDriverTA
        Inherits DBTableTA
        Public Sub New()
            MyBase.New("ACCLBDriver")
        End Sub
    End Class
    Public Class ACCLBLastSplitsTA
        Inherits DBTableTA
        Public Sub New()
            MyBase.New("ACCLBLastSplits")
        End Sub
    End Class
    Public Class ACCLBBestSplitTA
        Inherits DBTableTA
        Public Sub New()
            MyBase.New("ACCLBBestSplit")
        End Sub
    End Class
    Public Class ACCLBLapsTA
        Inherits DBTableTA
        Public Sub New()
            MyBase.New("ACCLBLaps")
        End Sub
    End Class
    Public Class ACCLBLapSplitTA
        Inherits DBTableTA
        Public Sub New()
            MyBase.New("ACCLBLapSplit")
        End Sub
    End Class
    Public Class ACCLBPenaltiesTA
        Inherits DBTableTA
        Public Sub New()
            MyBase.New("ACCLBPenalties")
        End Sub
    End Class
    Public Class ACCLBPostPenaltiesTA
        Inherits DBTableTA
        Public Sub New()
            MyBase.New("ACCLBPostPenalties")
        End Sub
    End Class
    Public Class ACCLBDriverTotalTimeTA
        Inherits DBTableTA
        Public Sub New()
            MyBase.New("ACCLBDriverTotalTime")
        End Sub
    End Class
End Namespace
