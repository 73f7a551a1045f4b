' TEMPORARY placeholders so the compiler reaches method bodies; part E deletes this file when its adapters exist. Never ships.
Namespace AccServerManagerVX.DSet_AusWTableAdapters
    Partial Public Class EindFahrerTA
        Inherits System.ComponentModel.Component
    End Class
    Partial Public Class QErgebnisTA
        Inherits System.ComponentModel.Component
    End Class
    Partial Public Class TB_Cup_1TA
        Inherits System.ComponentModel.Component
    End Class
    Partial Public Class TB_Cup_2TA
        Inherits System.ComponentModel.Component
    End Class
    Partial Public Class TB_Cup_3TA
        Inherits System.ComponentModel.Component
    End Class
    Partial Public Class TB_Cup_4TA
        Inherits System.ComponentModel.Component
    End Class
    Partial Public Class TB_Cup_5TA
        Inherits System.ComponentModel.Component
    End Class
    Partial Public Class TB_QGesamtMittelTA
        Inherits System.ComponentModel.Component
    End Class
    Partial Public Class TB_QMittelwertTA
        Inherits System.ComponentModel.Component
    End Class
    Partial Public Class TableAdapterManager
        Inherits System.ComponentModel.Component
    End Class
End Namespace
Namespace AccServerManagerVX.DSet_LBErgebnisTableAdapters
    Partial Public Class TableAdapterManager
        Inherits System.ComponentModel.Component
    End Class
End Namespace
