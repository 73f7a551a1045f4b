' TEMPORARY placeholders so the compiler reaches method bodies; part D deletes this file when its adapters exist. Never ships.
Namespace AccServerManagerVX.DSet_EListTableAdapters
    Partial Public Class ABF_ACCFahrerTA
        Inherits System.ComponentModel.Component
    End Class
    Partial Public Class ABF_ELFahrerTA
        Inherits System.ComponentModel.Component
    End Class
    Partial Public Class DCarsTA
        Inherits System.ComponentModel.Component
    End Class
    Partial Public Class DCatTA
        Inherits System.ComponentModel.Component
    End Class
    Partial Public Class DCupsTA
        Inherits System.ComponentModel.Component
    End Class
    Partial Public Class DEntryTeamTA
        Inherits System.ComponentModel.Component
    End Class
    Partial Public Class DEntrylistTA
        Inherits System.ComponentModel.Component
    End Class
    Partial Public Class DFahrerTA
        Inherits System.ComponentModel.Component
    End Class
    Partial Public Class DNationTA
        Inherits System.ComponentModel.Component
    End Class
    Partial Public Class DTeamFahrerTA
        Inherits System.ComponentModel.Component
    End Class
    Partial Public Class TableAdapterManager
        Inherits System.ComponentModel.Component
    End Class
End Namespace
Namespace AccServerManagerVX.DSet_BopTableAdapters
    Partial Public Class ACCBopLawsTA
        Inherits System.ComponentModel.Component
    End Class
    Partial Public Class ACCBopListenTA
        Inherits System.ComponentModel.Component
    End Class
    Partial Public Class ACCTracksTA
        Inherits System.ComponentModel.Component
    End Class
    Partial Public Class DataCarsTA
        Inherits System.ComponentModel.Component
    End Class
    Partial Public Class TableAdapterManager
        Inherits System.ComponentModel.Component
    End Class
End Namespace
Namespace AccServerManagerVX.DSet_EntryListTableAdapters
    Partial Public Class TB_DataCarsTA
        Inherits System.ComponentModel.Component
    End Class
    Partial Public Class TableAdapterManager
        Inherits System.ComponentModel.Component
    End Class
End Namespace
