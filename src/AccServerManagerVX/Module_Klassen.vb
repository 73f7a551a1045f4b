' Declares a class of five string auto-properties; each starts as Nothing, and setting one never
' updates the others.
Namespace AccServerManagerVX
Module Module_Klassen

    Class Pfadteile
        Property Laufwerksbuchstabe As String
        Property Ordnerpfad As String
        Property DateinameMitErweiterung As String
        Property DateinameOhneErweiterung As String
        Property Erweiterung As String

    End Class

End Module
End Namespace
