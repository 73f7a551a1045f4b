Imports System.Security.Cryptography

Namespace AccServerManagerV4
Module Module_Coding
   
    ''' <summary>
    ''' Encrypts the entered text with the entered password and saves the result to cipherText.txt
    ''' in My Documents, where TestDecoding reads it back.
    ''' </summary>
    Sub TestEncoding()
        ' Get cipher parameters.
Dim plain_text As String = InputBox("Enter the plain text:", _
"", "")
Dim password As String = InputBox("Enter the password:", _
"", "")

' Create a Simple3Des coder.
Dim coder As New Simple3Des(password)

' Encode.
Dim cipher_text As String = coder.EncryptData(plain_text)

MsgBox("The cipher text is: " & cipher_text)

My.Computer.FileSystem.WriteAllText( _
    My.Computer.FileSystem.SpecialDirectories.MyDocuments _
    & "\cipherText.txt", cipher_text, False)

    End Sub
    Sub TestDecoding()

Dim cipher_text As String = _
    My.Computer.FileSystem.ReadAllText( _
    My.Computer.FileSystem.SpecialDirectories.MyDocuments _
    & "\cipherText.txt")

Dim password As String = _
    InputBox("Enter the password:", "", "")

' Create a Simple3Des decoder.
Dim decoder As New Simple3Des(password)

' A wrong password raises CryptographicException, which shows a message instead of the plain text;
' other exceptions, such as a missing cipherText.txt during the read above, are not caught here.
Try
    ' Decode.
    Dim plain_text As String = _
        decoder.DecryptData(cipher_text)
    MsgBox("The plain text is: " & plain_text)
Catch ex As CryptographicException
    MsgBox("The data could not be decrypted with the password.")
End Try
    End Sub
End Module
End Namespace
