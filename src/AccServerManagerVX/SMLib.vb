' Sets the edition label the program shows: if ACCSMLib.dll sits beside the executable, it is
' loaded by reflection, its license name and serial are Base64-decoded into globals, and its
' license version picks the suffix stored in GlobVersionbeta.
Imports System.IO
Imports System.Reflection

Namespace AccServerManagerVX
Module smlib
    Sub dll_laden()
        Dim _instance
        Dim dllPath = Path.GetDirectoryName(Application.ExecutablePath) + "\ACCSMLib.dll"

        ' The DLL is used only when FileAction with "exist" returns 1; otherwise the Standard
        ' suffix is set.
        If FileAction(dllPath, "exist") = 1 Then
            Dim dllAssembly As Assembly = Assembly.LoadFile(dllPath)
            Dim inst As Object = dllAssembly.CreateInstance("ACCSMLib.ACCSMLib")

            ' If no ACCSMLib.ACCSMLib type is found, the globals are left unchanged.
            If ((inst IsNot Nothing)) Then
                _instance = inst
                ' Each property is read by invoking its getter method by reflection, and the
                ' string is passed to FromBase64 before use.
                Dim result = CStr(_instance.GetType().GetMethod("get_LizenzVersion").Invoke(_instance, Nothing))
                Dim LizenzVersion = FromBase64(result)
                Dim LizenzName = FromBase64(CStr(_instance.GetType().GetMethod("get_LizenzName").Invoke(_instance, Nothing)))
                Dim LizenzSerial = FromBase64(CStr(_instance.GetType().GetMethod("get_LizenzSerial").Invoke(_instance, Nothing)))

                GlobLizenzName = LizenzName
                GlobLizenzSerial = LizenzSerial

                If LizenzVersion = "V4-20200501-premium" Then
                    GlobVersionbeta = " - Premium"
                ElseIf LizenzVersion = "V4-20200501-pro" Then
                    GlobVersionbeta = " - Professional"
                Else
                    GlobVersionbeta = " - Standard"
                End If
            End If
        Else
            GlobVersionbeta = " - Standard"
        End If

    End Sub

End Module
End Namespace
