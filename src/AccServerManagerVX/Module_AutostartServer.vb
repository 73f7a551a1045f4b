Namespace AccServerManagerVX
Module Module_AutostartServer
    ''' <summary>
    ''' DSet_ListAutostartServer holds the TAB_AutostartServer table and is what AutostartServerRead
    ''' and AutostartServerSave load from and write to AutoStartServer.xml.
    ''' </summary>
    Public DSet_ListAutostartServer As New DataSet
    ''' <summary>
    ''' dtAS is the same table object that Tabelle_Init puts into the data set, so rows added
    ''' through dtAS and rows read through the data set by name are the same rows.
    ''' </summary>
    Private dtAS As New DataTable("TAB_AutostartServer") 'Datentabelle Autostart erstellen

    ''' <summary>
    ''' The table must have its columns and be in the data set before ReadXml runs, so ReadXml fills
    ''' TAB_AutostartServer; a second call would try to add the same columns and table again, which
    ''' DataTable and DataSet reject.
    ''' </summary>
    Public Sub AutoStartServerInit()
        Tabelle_Init()
        AutostartServerRead()
    End Sub

    Private Sub Tabelle_Init()
        dtAS.Columns.Add("ServerName", GetType(String))
        dtAS.Columns.Add("Aktiv", GetType(Boolean))
        DSet_ListAutostartServer.Tables.Add(dtAS)
    End Sub

    ''' <summary>
    ''' Compares names ignoring case, so "MyServer" matches a stored "myserver"; an empty table
    ''' gives False.
    ''' </summary>
    Public Function AutoStartEintragVorhanden(ByVal ServerName As String) As Boolean
        If dtAS IsNot Nothing Then
            For Each datenzeile As DataRow In DSet_ListAutostartServer.Tables("TAB_AutostartServer").Rows
                Dim str As String = Convert.ToString(datenzeile.Item("ServerName"))
                If str.Equals(ServerName, StringComparison.OrdinalIgnoreCase) Then
                    Return True
                End If
            Next
        End If
        Return False
    End Function

    ''' <summary>
    ''' Every added row gets Aktiv = True and duplicates are not rejected here; the change is only
    ''' in memory until AutostartServerSave writes it.
    ''' </summary>
    Public Sub AutoStartServerAdd(ByVal ServerName As String)
        Try
            Dim bTrue As Boolean = True
            Dim daten As DataRow = dtAS.NewRow
            daten.Item("ServerName") = ServerName
            daten.Item("Aktiv") = bTrue
            dtAS.Rows.Add(daten)
        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.errorprozedur + " AutoStartServerAdd ", "ACC-ServerManager")
        End Try
    End Sub

    Public Sub AutoStartServerDelete(ByVal ServerName As String)
        GlobalV.GlobAutoStartServerCount = dtAS.Rows.Count
        ' Only the first row whose ServerName equals the given name is removed; Exit For is needed
        ' because removing a row while For Each is still enumerating the same Rows collection
        ' would break the enumeration.
        For Each datenzeile As DataRow In dtAS.Rows
            If datenzeile.Item("ServerName") = ServerName Then
                dtAS.Rows.Remove(datenzeile)
                Exit For
            End If
        Next
        ' The global count is refreshed after the removal, so it always reflects the table's
        ' current row count.
        GlobalV.GlobAutoStartServerCount = dtAS.Rows.Count
    End Sub

    ''' <summary>
    ''' Keeps only entries whose folder still exists under GlobSettingPfad, logs each missing one,
    ''' then rebuilds the table from the survivors and saves it to XML.
    ''' </summary>
    Public Sub AutoStartServerVorhanden()
        'Überprüfung ob alle Server noch vorhanden sind 
        Dim ServerVorhanden As New List(Of Object)
        Dim strFullPathServerName As String
        Dim checkdate As Date
        For Each datenzeile As DataRow In DSet_ListAutostartServer.Tables("TAB_AutostartServer").Rows
            strFullPathServerName = datenzeile.Item("ServerName").ToString
            If IO.Directory.Exists(GlobalV.GlobSettingPfad + "\" + strFullPathServerName) Then
                ' Names are collected first and the rows are changed only after the loop, so the
                ' table is never modified while it is being enumerated.
                ServerVorhanden.Add(strFullPathServerName)
            Else
                checkdate = DateTime.Now

                Log_AccSM(checkdate.ToString("dd.MM.yyy HH:mm:ss ") + strFullPathServerName + "Ordner nicht gefunden - Servereintrag in der Autostart wird entfernt")
            End If
        Next

        DSet_ListAutostartServer.Tables("TAB_AutostartServer").Rows.Clear()
        For Each Server In ServerVorhanden
            ' Re-adding through AutoStartServerAdd sets Aktiv back to True for every kept server.
            Call AutoStartServerAdd(Server.ToString)
        Next
        Call AutostartServerSave()
    End Sub


    ''' <summary>
    ''' Poll time is the per-server wait multiplied by the number of rows, plus 5000; for example, a
    ''' wait of 3000 with 4 servers gives 3000 * 4 + 5000 = 17000.
    ''' </summary>
    Public Function AutoStartPollTimeCalc() As Integer
        Dim serverCount As Integer = DSet_ListAutostartServer.Tables("TAB_AutostartServer").Rows.Count
        Dim PollTime As Integer = GlobalV.GlobWaitTimeServerStart * serverCount + 5000
        Return PollTime
    End Function

#Region " Autostart Setting / AutoStartServer.xml "

    ''' <summary>
    ''' If the file does not exist, the table stays as it is. Errors are shown and logged but not
    ''' passed on.
    ''' </summary>
    Public Sub AutostartServerRead()
        Try
            Dim xmlfile As String = GlobalV.GlobAutostartSettingPfad + "\AutoStartServer.xml"
            If FileAction(xmlfile, "exist") = 1 Then
                DSet_ListAutostartServer.ReadXml(xmlfile)
            End If
        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.errorprozedur + " AutostartServerRead ", "ACC-ServerManager")
            Log_AccSM(DateTime.Now.ToString("dd.MM.yyy HH:mm:ss ") + "Fehler beim einlesen der AutoServerStart Liste!")
        End Try
    End Sub

    Public Sub AutostartServerSave()
        Try
            Dim xmlfile As String = GlobalV.GlobAutostartSettingPfad + "\AutoStartServer.xml"
            DSet_ListAutostartServer.WriteXml(xmlfile)
        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.errorprozedur + " AutostartServerSave ", "ACC-ServerManager")
            Log_AccSM(DateTime.Now.ToString("dd.MM.yyy HH:mm:ss ") + "Fehler beim schreiben der AutoServerStart Liste!")
        End Try
    End Sub

#End Region

#Region " Stutup Server "

    ''' <summary>
    ''' Replaces the ListBox4 items with one item per line of ListBoxData.txt; if the file does not
    ''' exist, the list box keeps its current items.
    ''' </summary>
    Public Sub loadListAutostart()
        Dim datei As String = GlobalV.GlobAutostartSettingPfad + "\ListBoxData.txt"
        Dim eintrag As String
        If FileAction(datei, "exist") = 1 Then
            Dim file As IO.StreamReader
            file = My.Computer.FileSystem.OpenTextFileReader(datei)
            Form_Server.ListBox4.Items.Clear()
            Do While Not file.EndOfStream
                eintrag = file.ReadLine
                Form_Server.ListBox4.Items.Add(eintrag)
            Loop
            file.Close()
            Log_AccSM(DateTime.Now.ToString("dd.MM.yyy HH:mm:ss ") + "Liste Autostart eingelesen ")
        End If
    End Sub

    Public Sub saveListAutostart()
        Dim file As IO.StreamWriter
        ' False means overwrite, so the file ends up with exactly one line per current ListBox4
        ' item, the format that loadListAutostart reads.
        file = My.Computer.FileSystem.OpenTextFileWriter(GlobalV.GlobAutostartSettingPfad + "\ListBoxData.txt", False)
        For Each item As Object In Form_Server.ListBox4.Items
            file.WriteLine(item.ToString)
        Next
        file.Close()
    End Sub

    ''' <summary>
    ''' Server names come from ListBoxData.txt. Each server whose folder exists is started unless a
    ''' running accServer process has the PID stored for it. A start that is refused ends the whole
    ''' run.
    ''' </summary>
    Public Sub serverAutostart()
        If GlobalV.GlobLizenzVersion = "Standard" Then
            MessageBox.Show("Autostart - " + My.Resources.Resources_Lang.lizenzprotext, "ACC-ServerManager")
        Else
            loadListAutostart()
            Dim ServerTempName As String
            Dim ServerTempPath As String
            Dim PID As String
            Dim bAccServer As Boolean
            Dim ServerList As List(Of String) = New List(Of String)()

            ' The file is read again here, apart from the list box, so ServerList matches the file
            ' as it is on disk.
            If FileAction(GlobalV.GlobAutostartSettingPfad + "\ListBoxData.txt", "exist") = 1 Then
                Using reader As IO.StreamReader = New IO.StreamReader(GlobalV.GlobAutostartSettingPfad + "\ListBoxData.txt")
                    While Not reader.EndOfStream
                        ServerList.Add(reader.ReadLine())
                    End While
                End Using
            End If

            For Each ServerTemp In ServerList
                ServerTempName = ServerTemp
                ServerTempPath = GlobalV.GlobSettingPfad + "\" + ServerTemp
                If IO.Directory.Exists(ServerTempPath) Then
                    Try
                        ' The stored PID is parsed only when an accServer process is running; a
                        ' value that cannot be parsed throws into the Catch, and the loop then
                        ' goes on with the next server.
                        PID = InI.PIDRead(ServerTempName)
                        Dim ServerProcess() As Process = Process.GetProcessesByName("accServer")
                        ' bAccServer is declared outside the loop and is only set here, so when no
                        ' accServer process is running it keeps the value left from the previous
                        ' server, which is False for the first one.
                        If ServerProcess.Length <> 0 Then
                            For Each aktRunningserver In ServerProcess

                                If aktRunningserver.Id = Integer.Parse(PID) Then
                                    bAccServer = True
                                    Exit For
                                Else
                                    bAccServer = False
                                End If
                            Next
                        End If
                        If bAccServer = False Then

                            GlobalV.GlobTxtChanged = False
                            If MySettingns.SettingServerAutoStart(ServerTempName) Then
                                Frm_Main.StatusLabel3.Text = My.Resources.Resources_Lang.serverstartok
                            Else
                                Frm_Main.StatusLabel3.Text = My.Resources.Resources_Lang.serverstartcancel
                                ' Exit Sub ends the whole autostart, so the servers after the
                                ' refused one are not started.
                                Exit Sub
                            End If

                        End If
                    Catch ex As Exception
                        MessageBox.Show(My.Resources.Resources_Lang.errorprozedur + " SettingAutostart Modul_Setting ", "ACC-ServerManager")
                    End Try
                    ' Every server with an existing folder is followed by a 1200 ms pause,
                    ' whatever the outcome.
                    Threading.Thread.Sleep(1200)
                Else
                    Log_AccServer("Auto-Serverstart Setting: " + ServerTempName + " " + My.Resources.Resources_Lang.Foldernotexist + " " + My.Resources.Resources_Lang.serverstartcancel)

                End If
            Next
        End If
    End Sub


    Public Sub AutoserverStart()
        ' Both INI values are read before GlobServAutostart is checked, so the check uses the
        ' current setting.
        InI.IniReadServerAutostart() 'Liest aus der INI-Datei den Wert in GlobServAutostart -  ob der Server gestartet werden soll (BOOL)
        InI.IniReadServerAutostartKeepAlive()
        If GlobalV.GlobServAutostart = True Then
            If GlobalV.GlobLizenzVersion = "Standard" Then
                MessageBox.Show("Server autostart - " + My.Resources.Resources_Lang.lizenzprotext, "ACC-ServerManager")
            Else
                serverAutostart()
            End If
        End If
    End Sub

#End Region
End Module
End Namespace
