Namespace AccServerManagerVX.DSet_LBErgebnisTableAdapters
    ''' <summary>
    ''' The DSet_LBErgebnis tables are read-only queries; the manager only carries its settings.
    ''' </summary>
    Public Class TableAdapterManager
        Inherits System.ComponentModel.Component

        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum

        Public Property UpdateOrder As UpdateOrderOption
        Public Property BackupDataSetBeforeUpdate As Boolean
        Public Property Connection As System.Data.OleDb.OleDbConnection
    End Class
End Namespace
