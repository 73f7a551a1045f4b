Namespace AccServerManagerVX
Partial Class Form_ELVerwaltung
    Inherits System.Windows.Forms.Form

End Class
End Namespace
