' Stand-in for the maker's download server used by the update check (Web_update): serves the
' files of one folder (version.ini, versioninfo.rtf, and Update/ACCSM5_USetup.zip if placed
' there) over HTTP on 127.0.0.1. Any request is answered with the file of the same name from
' that folder, or 404.
' Start: mono UpdateServer.exe [port] [folder]   (defaults: 8086, the program's own folder)
' The program finds it through accmanager.ini: [Update] DownloadBase=http://127.0.0.1:<port>/accsm_V5
Imports System.IO
Imports System.Net
Imports System.Threading

Public Class UpdateServer

    Private ReadOnly listener As New HttpListener
    Private ReadOnly folder As String

    Public Sub New(port As Integer, folder As String)
        Me.folder = folder
        listener.Prefixes.Add("http://127.0.0.1:" & port & "/")
    End Sub

    Public Sub Start()
        listener.Start()
        Dim t As New Thread(AddressOf Serve) With {.IsBackground = True}
        t.Start()
    End Sub

    Public Sub [Stop]()
        listener.Close()
    End Sub

    Private Sub Serve()
        While listener.IsListening
            Dim ctx As HttpListenerContext
            Try
                ctx = listener.GetContext()
            Catch ex As Exception
                Exit While
            End Try
            Dim datei = Path.Combine(folder, Path.GetFileName(ctx.Request.Url.AbsolutePath))
            If File.Exists(datei) Then
                Dim daten = File.ReadAllBytes(datei)
                ctx.Response.ContentLength64 = daten.Length
                ctx.Response.OutputStream.Write(daten, 0, daten.Length)
            Else
                ctx.Response.StatusCode = 404
            End If
            ctx.Response.Close()
        End While
    End Sub

    Public Shared Sub Main(args As String())
        Dim port = If(args.Length > 0, CInt(args(0)), 8086)
        Dim folder = If(args.Length > 1, args(1), AppDomain.CurrentDomain.BaseDirectory)
        Dim server As New UpdateServer(port, folder)
        server.Start()
        Console.WriteLine("UpdateServer: http://127.0.0.1:" & port & "/ serves " & folder)
        Thread.Sleep(Timeout.Infinite)
    End Sub
End Class
