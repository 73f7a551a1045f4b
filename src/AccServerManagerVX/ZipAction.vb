Imports Ionic.Zip
Imports System
Imports System.IO
Imports System.Windows

Namespace AccServerManagerVX
Module ZipAction
    'Entpackt an einer ziel verzeichnis
    Public Sub unzipfile(ByVal ZipToUnpack As String, ByVal UnpackDirectory As String)
        System.Console.WriteLine("Extracting file {0} to {1}", ZipToUnpack, UnpackDirectory)
        Using zip As ZipFile = ZipFile.Read(ZipToUnpack)
            For Each e As ZipEntry In zip

                ' Entries keep their stored folder paths below UnpackDirectory, existing files are
                ' replaced without prompting, and an exception from any entry ends the loop,
                ' leaving earlier entries extracted.
                e.Extract(UnpackDirectory, ExtractExistingFileAction.OverwriteSilently)
            Next
        End Using
    End Sub
End Module
End Namespace
