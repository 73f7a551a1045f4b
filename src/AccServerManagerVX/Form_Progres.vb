' Declares a class inside the namespace; it adds no members here.
Namespace AccServerManagerVX
Public Class Form_Progres

End Class
End Namespace
