Imports System.Security.Cryptography
Imports System.Text


Namespace AccServerManagerVX
''' <summary>
''' Runs an interactive Simple3Des round trip. TestEncoding encrypts typed text with a typed
''' password, shows the result and saves it to cipherText.txt in My Documents. TestDecoding reads
''' that file back and decrypts it with a newly typed password.
''' </summary>
Module Module_Coding

    Sub TestEncoding()

        ' Test function for encoding.

        Dim Pswd As String = InputBox("Enter the plain text:")
        ' This answer is the key given to Simple3Des; the first prompt's answer is what gets
        ' encrypted.
        Dim txt As String = InputBox("Enter the password:")

        Dim des As New Simple3Des(txt)
        Dim CipherText As String = des.EncryptData(Pswd)
        MsgBox("The cipher text is: " & CipherText)
        ' False overwrites any earlier cipherText.txt, so TestDecoding reads the latest run.
        My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\cipherText.txt", CipherText, False)

    End Sub

    Sub TestDecoding()

        ' Test function for decoding

        Dim CipherText As String = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\cipherText.txt")
        Dim txt As String = InputBox("Enter the password:")

        Dim CipherTextPassword As New Simple3Des(txt)
        ' Only a wrong-password CryptographicException is handled; ReadAllText above runs outside
        ' the Try.
        Try
            Dim PlainText As String = CipherTextPassword.DecryptData(CipherText)
            MsgBox("The plain text is: " & PlainText)
        Catch ex As CryptographicException
            MsgBox("The data could not be decrypted with the password.")
        End Try

    End Sub

End Module
End Namespace
