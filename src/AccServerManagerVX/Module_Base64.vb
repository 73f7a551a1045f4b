Imports System.Drawing.Imaging
Imports System.IO
Imports System.Text

Namespace AccServerManagerVX
Module Module_Base64

    ''' <summary>
    ''' Text (UTF-8) to Base64, e.g. "5.0.0.0" gives "NS4wLjAuMA==".
    ''' </summary>
    Public Function ToBase64(Text As String) As String
        Return Convert.ToBase64String(Encoding.UTF8.GetBytes(Text))
    End Function

    ''' <summary>
    ''' Base64 back to text; anything that is not valid Base64 gives "Error".
    ''' </summary>
    Public Function FromBase64(Base64Text As String) As String
        Try
            Return Encoding.UTF8.GetString(Convert.FromBase64String(Base64Text))
        Catch ex As Exception
            Return "Error"
        End Try
    End Function

    ''' <summary>
    ''' Image to Base64 of its PNG bytes (the track images are kept this way).
    ''' </summary>
    Public Function ImageToBase64(Bild As Image) As String
        Using ms As New MemoryStream()
            Bild.Save(ms, ImageFormat.Png)
            Return Convert.ToBase64String(ms.ToArray())
        End Using
    End Function

    Public Function Base64ToImage(Base64Code As String) As Image
        ' The stream stays open: GDI+ reads the image data from it later.
        Return Image.FromStream(New MemoryStream(Convert.FromBase64String(Base64Code)))
    End Function

End Module
End Namespace
