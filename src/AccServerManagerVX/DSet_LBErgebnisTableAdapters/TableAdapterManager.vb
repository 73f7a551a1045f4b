Namespace AccServerManagerVX.DSet_LBErgebnisTableAdapters
    ''' <summary>
    ''' The DSet_LBErgebnis tables are read-only queries; the manager only carries its settings.
    ''' </summary>
    Public Class TableAdapterManager
        Inherits TableAdapterManagerBase

        Public Property Connection As System.Data.OleDb.OleDbConnection
    End Class
End Namespace
