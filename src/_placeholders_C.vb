' TEMPORARY placeholders so the compiler reaches method bodies; part C deletes this file when its adapters exist. Never ships.
Namespace AccServerManagerVX.DSet_EventTableAdapters
    Partial Public Class ACCTracksTA
        Inherits System.ComponentModel.Component
    End Class
    Partial Public Class TableAdapterManager
        Inherits System.ComponentModel.Component
    End Class
End Namespace
