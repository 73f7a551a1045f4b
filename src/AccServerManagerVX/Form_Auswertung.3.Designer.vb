Namespace AccServerManagerVX
Partial Class Form_Auswertung
    Inherits System.Windows.Forms.Form

End Class
End Namespace
