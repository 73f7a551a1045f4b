Namespace AccServerManagerVX.DSet_ServerTimerTableAdapters
''' <summary>
''' Reads and writes the table AutoRunServer for Tab_AutoRunServer. Rows are updated and deleted
''' by their ID; a new row gets its ID from the database on the next Fill.
''' </summary>
Public Class AutoRunServerTA
    Inherits OleDbTableAdapter(Of DSet_ServerTimer.Tab_AutoRunServerDataTable)
    Public Sub New()
        MyBase.New("SELECT ID, Status, PID, Servername, Lobbyname, Start, Stopp, TCP, UDP, Queue FROM AutoRunServer",
                   "INSERT INTO AutoRunServer (Status, PID, Servername, Lobbyname, Start, Stopp, TCP, UDP, Queue) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?)",
                   "UPDATE AutoRunServer SET Status = ?, PID = ?, Servername = ?, Lobbyname = ?, Start = ?, Stopp = ?, TCP = ?, UDP = ?, Queue = ? WHERE ID = ?",
                   "DELETE FROM AutoRunServer WHERE ID = ?")
    End Sub
End Class

Public Class TableAdapterManager
    Inherits TableAdapterManagerBase

    Public Property AutoRunServerTA As AutoRunServerTA
End Class
End Namespace
