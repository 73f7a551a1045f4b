' Stand-in for the COM class Scripting.FileSystemObject (CreateObject in Module_Datei.PfadZerlegen).
' Only the members PfadZerlegen calls. Like the COM object they work on the path string alone
' (the path need not exist) and take "\" and "/" as separators.
Namespace Scripting
    <System.Runtime.InteropServices.ProgId("Scripting.FileSystemObject")>
    Public Class FileSystemObject
        Private Shared ReadOnly Trenner As Char() = {"\"c, "/"c}

        Public Function GetDriveName(Pfad As String) As String
            If Pfad.Length >= 2 AndAlso Pfad(1) = ":"c Then Return Pfad.Substring(0, 2)
            If Pfad.StartsWith("\\") Then
                Dim teile = Pfad.Substring(2).Split(Trenner)
                If teile.Length >= 2 Then Return "\\" & teile(0) & "\" & teile(1)
            End If
            Return ""
        End Function

        Public Function GetParentFolderName(Pfad As String) As String
            Dim p = Pfad.TrimEnd(Trenner)
            Dim i = p.LastIndexOfAny(Trenner)
            If i < 0 Then Return ""
            Dim ordner = p.Substring(0, i)
            ' The root keeps its separator ("C:\a" gives "C:\").
            If ordner.TrimEnd(Trenner).EndsWith(":") OrElse ordner = "" Then Return p.Substring(0, i + 1)
            Return ordner.TrimEnd(Trenner)
        End Function

        Public Function GetFileName(Pfad As String) As String
            Dim p = Pfad.TrimEnd(Trenner)
            If p.EndsWith(":") Then Return ""
            Return p.Substring(p.LastIndexOfAny(Trenner) + 1)
        End Function

        Public Function GetBaseName(Pfad As String) As String
            Dim name = GetFileName(Pfad)
            Dim i = name.LastIndexOf("."c)
            Return If(i < 0, name, name.Substring(0, i))
        End Function

        Public Function GetExtensionName(Pfad As String) As String
            Dim name = GetFileName(Pfad)
            Dim i = name.LastIndexOf("."c)
            Return If(i < 0, "", name.Substring(i + 1))
        End Function
    End Class
End Namespace
