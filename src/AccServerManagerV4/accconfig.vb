' Moves the server's network options between configuration.json in a named setting folder and the
' controls of Form_Server. Jsonconfigload reads the file into the shared objconf and fills the
' port, LAN, lobby and client-limit controls. Jsonconfigsave copies those controls back into the
' same objconf and writes it out, so a load must run before a save.
Imports Newtonsoft.Json
Namespace AccServerManagerV4
Module accconfig
    ''' <summary>
    ''' Shared by load and save; fields with no control keep the values last read from the file.
    ''' </summary>
    Public objconf As Module_JSONKlassen.accConf

    Sub Jsonconfigload(ByVal LoadSettingName As String)
        Try
            Dim JsonSettingConfDir1 As String
            JsonSettingConfDir1 = GlobSettingPfad + "\" + LoadSettingName + "\cfg\configuration.json"

            If FileAction(JsonSettingConfDir1, "exist") = 1 Then
                Dim jsonString As String = ReadJson(JsonSettingConfDir1)
                ' ReadJson returns "Fail" when the file cannot be read; the controls then keep
                ' their current values.
                If jsonString = "Fail" Then
                    MessageBox.Show(My.Resources.Resources_Lang.errorcodepage + vbLf + "Datei: configuration.json", "Prozedur Jsonconfigload()")
                    Exit Sub
                End If
                objconf = JsonConvert.DeserializeObject(Of Module_JSONKlassen.accConf)(jsonString)

                Dim lobby1 As Boolean
                ' Only a stored 1 ticks the box; 0 or any other number leaves it unticked.
                If objconf.registerToLobby = 1 = True Then
                    lobby1 = True
                Else
                    lobby1 = False
                End If

                Dim lanDisy1 As Boolean
                If objconf.lanDiscovery = 1 = True Then
                    lanDisy1 = True
                Else
                    lanDisy1 = False
                End If

                Form_Server.txt_udp.Text = objconf.udpPort
                Form_Server.txt_tcp.Text = objconf.tcpPort
                Form_Server.Chb_LANErk.Checked = lanDisy1
                Form_Server.Num_Maxclients.Value = objconf.maxConnections
                Form_Server.Chb_ServerLobby.Checked = lobby1
                Form_Server.txt_settings.Text = LoadSettingName
            Else
                MsgBox(My.Resources.Resources_Lang.settingnofind)
            End If
        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.errors + ": " & ex.Message, "Prozedur jsonconfigload()")
        End Try
    End Sub
    'Speichern der configuration.json
    Sub Jsonconfigsave(ByVal JsonSettingDirCfg As String)
        Try
            Dim JsonSettingCfg As String
            JsonSettingCfg = JsonSettingDirCfg + "\configuration.json"

            ' The new content goes to a temporary file first and replaces the old file only once written.
            Dim JsonTmpCfg As String = JsonSettingCfg + ".tmp"
            ' Clears a leftover temporary file so the write starts from nothing.
            FileAction(JsonTmpCfg, "delete")

            Dim reg As Integer
            Dim LanDis As Integer

            If Form_Server.Chb_ServerLobby.Checked = True Then
                reg = 1
            Else
                reg = 0
            End If

            If Form_Server.Chb_LANErk.Checked = True Then
                LanDis = 1
            Else
                LanDis = 0
            End If

            ' Only these fields and configVersion are overwritten.
            objconf.udpPort = Form_Server.txt_udp.Text
            objconf.tcpPort = Form_Server.txt_tcp.Text
            objconf.maxConnections = Form_Server.Num_Maxclients.Value
            objconf.registerToLobby = reg
            objconf.lanDiscovery = LanDis
            objconf.configVersion = 1

            Dim json11 As String = JsonConvert.SerializeObject(objconf, Formatting.Indented)
            WriteJsonUTF16(JsonTmpCfg, json11)
            ' If writing the temporary file throws, this copy is never reached and the existing
            ' configuration.json stays as it was; True lets the copy overwrite it.
            System.IO.File.Copy(JsonTmpCfg, JsonSettingCfg, True)
            FileAction(JsonTmpCfg, "delete")
        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.errors + ": " & ex.Message, "Prozedur jsonconfigsave()")
        End Try
    End Sub
End Module
End Namespace
