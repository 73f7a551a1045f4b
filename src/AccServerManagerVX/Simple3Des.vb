Imports System.IO
Imports System.Text
Imports System.Security.Cryptography
Namespace AccServerManagerVX
''' <summary>
''' Implementiert den TripleDES-Verschlüsselungsalgorithmus.
''' </summary> 
Public NotInheritable Class Simple3Des

  Dim TripleDes As New TripleDESCryptoServiceProvider
  Private Function TruncateHash(
    ByVal key As String,
    ByVal length As Integer) As Byte()

    Dim sha1 As New SHA1CryptoServiceProvider

    ' Der Hash wird erzeugt und gekürzt.
    Dim keyBytes() As Byte = Encoding.Unicode.GetBytes(key)
    Dim Hash() As Byte = sha1.ComputeHash(keyBytes)
    ReDim Preserve Hash(length - 1)
    Return Hash

  End Function

  ''' <summary>
  ''' TripleDES-Schlüssel und -Initialisierungsvektor
  ''' generieren.
  ''' </summary> 
  Sub New(ByVal key As String)

    ' Schlüssel erzeugen. 
    TripleDes.Key = TruncateHash(key, TripleDes.KeySize \ 8)
    TripleDes.IV = TruncateHash("", TripleDes.BlockSize \ 8)

  End Sub

  ''' <summary>
  ''' Den Text unter Verwendung von TripleDES verschlüsseln.
  ''' </summary> 
  Public Function EncryptData(ByVal plaintext As String) As String

    ' Daten in ein Byte-Array konvertieren, um sie verarbeiten zu können.
    Dim plaintextBytes() As Byte = Encoding.Unicode.GetBytes(plaintext)

    ' Datenstrom, in den die verschlüsselten Daten geschrieben werden sollen.
    Dim ms As New MemoryStream

    ' Den TripleDES-Kryptografiedienstanbieter verwenden,
    ' um den Daten zu verschlüsseln.
    Dim encStream As New CryptoStream(ms,
      TripleDes.CreateEncryptor, CryptoStreamMode.Write)
    encStream.Write(plaintextBytes, 0, plaintextBytes.Length)
    encStream.FlushFinalBlock()

    ' Als Zeichenfolge zurückgeben.
    Return Convert.ToBase64String(ms.ToArray)

  End Function

  Public Function DecryptData(ByVal encryptedtext As String) _
    As String

    Try

      ' Daten in ein Byte-Array konvertieren, um sie verarbeiten zu
      ' können.
      Dim encryptedBytes() As Byte = Convert.FromBase64String(
        encryptedtext)

      ' Datenstrom, in den die entschlüsselten Daten
      ' geschrieben werden sollen.
      Dim ms As New MemoryStream

      ' Den TripleDES-Kryptografiedienstanbieter verwenden,
      ' um die Daten zu entziffern.
      Dim decStream As New CryptoStream(ms,
      TripleDes.CreateDecryptor, CryptoStreamMode.Write)
      decStream.Write(encryptedBytes, 0, encryptedBytes.Length)
      decStream.FlushFinalBlock()

      ' Als Zeichenfolge zurückgeben.
      Return Encoding.Unicode.GetString(ms.ToArray)

    Catch exc As Exception
      Return "Error"

    End Try

  End Function

End Class
End Namespace
