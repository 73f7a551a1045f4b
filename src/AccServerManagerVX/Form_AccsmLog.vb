Imports System.IO

Namespace AccServerManagerVX
''' <summary>
''' Shows the server log GlobACCLoggingPfad\ACCSM.log read-only (Form_ServerStatus, Button3).
''' </summary>
Public Class Form_AccsmLog
    Inherits Form

    ''' <summary>
    ''' Created once with the form; word wrap is off and both scroll bars show, so long log lines
    ''' stay on one line.
    ''' </summary>
    Private ReadOnly Txt_Log As New TextBox With {.Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Both, .WordWrap = False, .Dock = DockStyle.Fill}

    Public Sub New()
        Text = "ACCSM.log"
        ClientSize = New Size(900, 600)
        StartPosition = FormStartPosition.CenterParent
        Controls.Add(Txt_Log)
    End Sub

    Private Sub Form_AccsmLog_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim LogDatei As String = GlobACCLoggingPfad & "\ACCSM.log"
        ' A missing log gives an empty box instead of an error. The file is read when the form
        ' loads and is not refreshed while the form is open.
        Txt_Log.Text = If(File.Exists(LogDatei), File.ReadAllText(LogDatei), "")
    End Sub
End Class
End Namespace
