Imports AccServerManagerVX.DSet_EListTableAdapters

Namespace AccServerManagerVX.DSet_EntryListTableAdapters

    Public Class TB_DataCarsTA
        Inherits OleDbTableAdapter(Of DSet_EntryList.TB_DataCarsDataTable)
        Public Sub New()
            MyBase.New("SELECT ID, Fahrzeug FROM DataCars")
        End Sub
    End Class

    ''' <summary>Only TB_DataCarsTA exists; the other adapters the designer sets are always Nothing.</summary>
    Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component

        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum

        Public Property UpdateOrder As UpdateOrderOption
        Public Property BackupDataSetBeforeUpdate As Boolean
        Public Property TB_DataCarsTA As TB_DataCarsTA
        Public Property ABF_FahrerTA As Global.System.ComponentModel.Component
        Public Property TB_DataCatTA As Global.System.ComponentModel.Component
        Public Property TB_DataFahrerTA As Global.System.ComponentModel.Component
        Public Property TB_DataTeamTA As Global.System.ComponentModel.Component
    End Class

End Namespace
