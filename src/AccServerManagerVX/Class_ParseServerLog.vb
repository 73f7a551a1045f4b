' Reads a server log file and takes the client count from the latest line containing "client(s)
' online". Reading ServerClients drives the whole chain: ReadLogfile loads the full text, Logparse
' splits it into lines, and slogCLients filters those lines and slices the number out of the last
' match. Each step records a Boolean and a message in fields that the Status and MsgStatus
' properties expose, so those reflect only the most recent ServerClients read. PfadLogFile must be
' set before ServerClients is read.
Imports System.IO

Namespace AccServerManagerVX
Public Class Class_ParseServerLog
    ''' <summary>
    ''' Lines of the last successful read, filled by Logparse and consumed by slogCLients.
    ''' </summary>
    Private SplitArry() As String
    Private LogPfad As String
    Private LogReadString As String
    Private LogArry() As String
    Private SClients As Integer
    Private ServerName As String

    Private StrStatusParse As String
    Private StrStatusClient As String
    Private StrStatusReadLogfile As String

    Private LogReadStatus As Boolean
    Private LogParseStatus As Boolean
    Private LogClientStatus As Boolean
    Private Sub ReadLogfile()
        'Datei lesen

        If LogPfad = "" Then
            LogReadStatus = False
            StrStatusReadLogfile = "No Logfile found"
            Exit Sub
        End If

        Try

            ' FileShare.ReadWrite allows the open while another process holds write access; other
            ' IOExceptions land in the general catch.
            Using fileStream As New FileStream(LogPfad, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
                Using binReader As New StreamReader(fileStream)
                    LogReadString = binReader.ReadToEnd

                    binReader.Close()
                End Using
            End Using

            StrStatusReadLogfile = "Logfile read ok"
            LogReadStatus = True

        Catch ex As UnauthorizedAccessException
            StrStatusReadLogfile = "Read no access"
            LogReadStatus = False

        Catch ex As Exception
            StrStatusReadLogfile = "Read error Logfile"
            LogReadStatus = False
        End Try

    End Sub

    Private Sub Logparse()

        Dim StringTrenner As String
        ' The separator is CR LF, so a log whose lines end in LF alone is not split and comes back
        ' as one element.
        StringTrenner = ControlChars.NewLine
        'Datein lesen

        ReadLogfile()


        ' StrStatusParse is left untouched here, so MsgStatusParse keeps the message from the
        ' previous call.
        If LogReadStatus = False Then
            LogParseStatus = False
            Exit Sub
        End If

        'String parsen

        SplitArry = Split(LogReadString, StringTrenner)
        Dim iMax As Integer

        iMax = SplitArry.Length

        LogParseStatus = True
        If iMax <= 0 Then
            StrStatusParse = "No Items found"
            Exit Sub
        End If

        StrStatusParse = CStr(iMax) + " Items found"
    End Sub

    Private Sub slogCLients()
        'calulation to cliebt online
        If LogParseStatus = False Then
            StrStatusClient = "LogParse fail"
            LogClientStatus = False
            SClients = 0
            Exit Sub
        End If

        If SplitArry.Length <= 0 Then
            StrStatusClient = "No Split Items found"
            LogClientStatus = False
            SClients = 0
            Exit Sub
        End If

        Dim sArry() As String
        Dim FindeText As String
        Dim iMax As Integer
        Dim i As Integer

        Dim WLen As Integer
        Dim wFind As Integer
        Dim wFindLen As Integer

        Dim LenCalc As Integer

        FindeText = "client(s) online"

        ' Filter keeps every line containing the text, compared case-sensitively, in file order,
        ' so the last element is the newest matching line.
        sArry = Filter(SplitArry, FindeText)

        iMax = sArry.Length

        If iMax <= 0 Then
            StrStatusClient = "No Items found"
            LogClientStatus = False
            SClients = 0
            Exit Sub
        End If
        i = iMax - 1

        Dim WReturn As Integer

        If sArry(i) <> "" Then

            Dim wString As String
            wString = CStr(sArry(i))

            WLen = Len(wString)

            ' InStr returns 0 when there is no colon, so wFind becomes 1 and the slice starts at
            ' the first character.
            wFind = InStr(wString, ":") + 1

            wFindLen = Len(FindeText)

            ' Example "x: 3 client(s) online": WLen 21, wFind 3, wFindLen 16, so LenCalc = 21 - 19
            ' = 2 and Mid gives " 3"; without a colon, "3 client(s) online" gives 18 - 17 = 1 and
            ' Mid gives "3".
            LenCalc = WLen - (wFind + wFindLen)

            ' The trimmed text is converted implicitly to Integer; text that is not a number
            ' raises an exception out of the ServerClients getter.
            WReturn = Trim(Mid(wString, wFind, LenCalc))


        End If

        ' iMax counts matching log lines, not clients.
        StrStatusClient = CStr(iMax) & " Items found"
        LogClientStatus = True
        SClients = WReturn

    End Sub

    Public Property PfadLogFile() As String
        Get
            Return LogPfad
        End Get
        Set(ByVal value As String)
            LogPfad = value
        End Set
    End Property

    ''' <summary>
    ''' Every read reopens and reparses the whole file and resets all status fields.
    ''' </summary>
    Public ReadOnly Property ServerClients() As Integer
        Get
            Logparse()

            slogCLients()

            Return SClients
        End Get
    End Property

    Public ReadOnly Property MsgStatusLogfileread() As String
        Get
            Return StrStatusReadLogfile
        End Get

    End Property

    Public ReadOnly Property MsgStatusParse() As String
        Get
            Return StrStatusParse
        End Get
    End Property

    Public ReadOnly Property MsgStatusClients() As String
        Get
            Return StrStatusClient
        End Get
    End Property

    Public ReadOnly Property StatusLogParsing() As Boolean
        Get
            Return LogParseStatus
        End Get
    End Property

    Public ReadOnly Property StatusLogfileread() As Boolean
        Get
            Return LogReadStatus
        End Get
    End Property

    Public ReadOnly Property StatusClients() As Boolean
        Get
            Return LogClientStatus
        End Get
    End Property

End Class
End Namespace
