Imports System.Net

Namespace AccServerManagerVX
Module Web_update

    Dim version As String

    ''' <summary>
    ''' Base address of the update files; [Update] DownloadBase in accmanager.ini points it at
    ''' another server.
    ''' </summary>
    Private Function DownloadBase() As String
        ' The default is the standard-tier base. Each caller appends a slash and a file name, so a
        ' configured base should not end in a slash.
        Return InI.INI_ReadValueFromFile("Update", "DownloadBase", "http://downloads.selbevio.de/accsm_V5", GlobalV.GlobPfad & "\accmanager.ini")
    End Function

    ''' <summary>
    ''' Runs a silent update check for the main window. It downloads version.ini and versioninfo.rtf
    ''' from the configured base and copies the Update section into GlobalV. It then sets
    ''' GlobIsUpdate and shows only a download failure in StatusLabel3.
    ''' </summary>
    Public Sub Version1New()

        Dim updaterdatei As String = GlobalV.GlobPfad & "\versioninfo.rtf"
        Dim updaterWEB As String = ""
        Dim versionpfad As String = GlobalV.GlobPfad & "\version.ini"
        Dim versionWEB As String = ""
        Dim verzeichnis1 As String = GlobalV.GlobPfad & "\Update"
        ' Removes any Update folder left from an earlier installer download before the check
        ' starts.
        If (Module_Datei.DirAction(verzeichnis1, "exist")) = 1 Then Module_Datei.DirAction(verzeichnis1, "delete")

        versionWEB = DownloadBase() & "/version.ini"
        updaterWEB = DownloadBase() & "/versioninfo.rtf"

        'Versionsinformation lesen
        If (Module_Datei.FileAction(updaterdatei, "exist")) = 1 Then Module_Datei.FileAction(updaterdatei, "delete")
        If (Module_Datei.FileAction(versionpfad, "exist")) = 1 Then Module_Datei.FileAction(versionpfad, "delete")
        ' Both targets were deleted above because My.Computer.Network.DownloadFile, called without
        ' an overwrite argument, throws when the destination file already exists.
        Try
            My.Computer.Network.DownloadFile(versionWEB, versionpfad)
            My.Computer.Network.DownloadFile(updaterWEB, updaterdatei)
        Catch ex As Exception
            ' On failure, GlobIsUpdate and the GlobUpdate values keep whatever they held before.
            ' Any partial file is removed by the pre-delete at the start of the next call.
            Frm_Main.StatusLabel3.Text = My.Resources.Resources_Lang.errorfindappversion
            Exit Sub
        End Try
        ' Reads the Version, Datum and DLoad keys of the Update section, passing an empty default
        ' for each.
        GlobalV.GlobUpdateVersion = InI.INI_ReadValueFromFile("Update", "Version", "", versionpfad)
        GlobalV.GlobUpdateDatum = InI.INI_ReadValueFromFile("Update", "Datum", "", versionpfad)
        GlobalV.GlobUpdateDLoad = InI.INI_ReadValueFromFile("Update", "DLoad", "", versionpfad)

        Dim versionint As Integer = CInt(GlobalV.GlobUpdateVersion.Replace(".", ""))
        Dim versionactint As Integer = CInt(Application.ProductVersion.Replace(".", ""))
        ' An equal number counts as no update. The ElseIf covers every remaining case, so
        ' GlobIsUpdate is set whenever both strings parse.
        If versionint > versionactint Then
            GlobalV.GlobIsUpdate = True
        ElseIf versionint <= versionactint Then
            GlobalV.GlobIsUpdate = False
        End If

        ' The GlobalV values stay set after the temporary files are gone; only the status text is
        ' cleared.
        If (Module_Datei.FileAction(versionpfad, "exist")) = 1 Then Module_Datei.FileAction(versionpfad, "delete")
        If (Module_Datei.FileAction(updaterdatei, "exist")) = 1 Then Module_Datei.FileAction(updaterdatei, "delete")
        Frm_Main.StatusLabel3.Text = ""
    End Sub

    ''' <summary>
    ''' Does the same silent check as Version1New but picks URLs by licence tier. Standard uses the
    ''' standard folder, while Professional and Premium share the pro folder. Any other tier leaves
    ''' the URLs empty, so the download throws and the status error is shown.
    ''' </summary>
    Public Sub Version1()
        Dim client As New WebClient
        Dim updaterdatei As String = GlobalV.GlobPfad & "\versioninfo.rtf"
        Dim updaterWEB As String = ""

        If GlobalV.GlobLizenzVersion = "Standard" Then
            updaterWEB = "http://downloads.selbevio.de/accsm_V5/versioninfo.rtf"
        ElseIf GlobalV.GlobLizenzVersion = "Professional" Then
            updaterWEB = "http://downloads.selbevio.de/accsm_V5_pro/versioninfo.rtf"
        ElseIf GlobalV.GlobLizenzVersion = "Premium" Then
            updaterWEB = "http://downloads.selbevio.de/accsm_V5_pro/versioninfo.rtf"
        End If
        Dim versionpfad As String = GlobalV.GlobPfad & "\version.ini"
        Dim versionWEB As String = ""

        If GlobalV.GlobLizenzVersion = "Standard" Then
            versionWEB = "http://downloads.selbevio.de/accsm_V5/version.ini"
        ElseIf GlobalV.GlobLizenzVersion = "Professional" Then
            versionWEB = "http://downloads.selbevio.de/accsm_V5_pro/version.ini"
        ElseIf GlobalV.GlobLizenzVersion = "Premium" Then
            versionWEB = "http://downloads.selbevio.de/accsm_V5_pro/version.ini"
        End If

        Dim verzeichnis1 As String = GlobalV.GlobPfad & "\Update"

        'Versionsinformation lesen

        Try
            ' WebClient.DownloadFile overwrites existing files, so no pre-delete is needed. The
            ' ini reads sit in the same Try, so a read failure is reported like a download
            ' failure.
            client.DownloadFile(versionWEB, versionpfad)
            client.DownloadFile(updaterWEB, updaterdatei)
            GlobalV.GlobUpdateVersion = InI.INI_ReadValueFromFile("Update", "Version", "", versionpfad)
            GlobalV.GlobUpdateDatum = InI.INI_ReadValueFromFile("Update", "Datum", "", versionpfad)
            GlobalV.GlobUpdateDLoad = InI.INI_ReadValueFromFile("Update", "DLoad", "", versionpfad)
        Catch ex As Exception
            Frm_Main.StatusLabel3.Text = My.Resources.Resources_Lang.errorfindappversion
            Exit Sub
        End Try

        ' If a version string is empty or still not numeric after the dots are stripped, CInt
        ' throws. The catch then only removes the Update folder, and GlobIsUpdate keeps its
        ' previous value.
        Try

            Dim versionint As Integer = CInt(GlobalV.GlobUpdateVersion.Replace(".", ""))
            Dim versionactint As Integer = CInt(Application.ProductVersion.Replace(".", ""))
            If versionint > versionactint Then
                GlobalV.GlobIsUpdate = True
                ' The Update folder is deleted on every outcome of this Try, whichever branch or
                ' the catch runs.
                DirAction(verzeichnis1, "delete")
            ElseIf versionint <= versionactint Then
                GlobalV.GlobIsUpdate = False
                DirAction(verzeichnis1, "delete")
            End If
        Catch ex As Exception
            DirAction(verzeichnis1, "delete")
        End Try
        ' These deletes only run after both downloads succeeded, because the Exit Sub in the first
        ' catch skips them.
        FileAction(versionpfad, "delete")
        FileAction(updaterdatei, "delete")
        Frm_Main.StatusLabel3.Text = ""
    End Sub

    ''' <summary>
    ''' Runs the visible check for Form_Info. It uses the same base, downloads and integer
    ''' comparison as Version1New, but writes the result into the form's labels, rich-text box and
    ''' update button, and also sets GlobIsUpdate.
    ''' </summary>
    Public Sub Version2New()

        Dim updaterdatei As String = GlobalV.GlobPfad & "\versioninfo.rtf"
        Dim updaterWEB As String = ""
        Dim versionpfad As String = GlobalV.GlobPfad & "\version.ini"
        Dim versionWEB As String = ""
        Dim verzeichnis1 As String = GlobalV.GlobPfad & "\Update"

        updaterWEB = DownloadBase() & "/versioninfo.rtf"
        versionWEB = DownloadBase() & "/version.ini"

        'Versionsinformation lesen
        If (Module_Datei.FileAction(updaterdatei, "exist")) = 1 Then Module_Datei.FileAction(updaterdatei, "delete")
        If (Module_Datei.FileAction(versionpfad, "exist")) = 1 Then Module_Datei.FileAction(versionpfad, "delete")
        Try
            ' The release notes are fetched before version.ini. If either fails, the method ends
            ' with the error text in the form and both text fields blanked.
            My.Computer.Network.DownloadFile(updaterWEB, updaterdatei)
            My.Computer.Network.DownloadFile(versionWEB, versionpfad)
            GlobalV.GlobUpdateVersion = InI.INI_ReadValueFromFile("Update", "Version", "", versionpfad)
            GlobalV.GlobUpdateDatum = InI.INI_ReadValueFromFile("Update", "Datum", "", versionpfad)
            GlobalV.GlobUpdateDLoad = InI.INI_ReadValueFromFile("Update", "DLoad", "", versionpfad)
        Catch ex As Exception
            Form_Info.Label_neueVarsion.Text = My.Resources.Resources_Lang.errorfindappversion
            Form_Info.Label_DatumUpdate.Text = " "
            Form_Info.RichTB_Version.Text = " "
            Exit Sub
        End Try

        Try
            Dim versionint As Integer = CInt(GlobalV.GlobUpdateVersion.Replace(".", ""))
            Dim versionactint As Integer = CInt(Application.ProductVersion.Replace(".", ""))
            ' For a newer online version, the heading shows the new number followed by
            ' GlobVersionbeta. The date line shows Datum, and the notes file is loaded as RTF.
            If versionint > versionactint Then
                Form_Info.Label_neueVarsion.Text = "ACC Servermanager - " & GlobalV.GlobUpdateVersion & " " & GlobalV.GlobVersionbeta
                Form_Info.Label_DatumUpdate.Text = My.Resources.Resources_Lang.newversion & " " & GlobalV.GlobUpdateDatum
                Form_Info.RichTB_Version.LoadFile(updaterdatei, RichTextBoxStreamType.RichText)
                GlobalV.GlobIsUpdate = True
                ' The DLoad key gates the update button: ON enables it and tints it green, and OFF
                ' disables it. Any other value, including empty, leaves the button in its previous
                ' state.
                If GlobalV.GlobUpdateDLoad = "ON" Then
                    Form_Info.Cmd_UpdateStart.Enabled = True
                    Form_Info.Cmd_UpdateStart.BackColor = Color.FromArgb(179, 210, 182)
                ElseIf GlobalV.GlobUpdateDLoad = "OFF" Then
                    Form_Info.Cmd_UpdateStart.Enabled = False
                    Form_Info.Cmd_UpdateStart.BackColor = Color.Transparent
                End If
                DirAction(verzeichnis1, "delete")

            ElseIf versionint <= versionactint Then
                ' When the local build is equal or newer, the notes still load, but the button is
                ' disabled and its colour reset.
                Form_Info.Label_neueVarsion.Text = My.Resources.Resources_Lang.useaktualversion
                Form_Info.Label_DatumUpdate.Text = " "
                Form_Info.RichTB_Version.LoadFile(updaterdatei, RichTextBoxStreamType.RichText)
                Form_Info.Cmd_UpdateStart.Enabled = False
                Form_Info.Cmd_UpdateStart.BackColor = Color.Transparent
                GlobalV.GlobIsUpdate = False
                DirAction(verzeichnis1, "delete")
            End If
        Catch ex As Exception
            ' This runs when CInt cannot parse a version or the RTF file fails to load. The form
            ' shows a read error and the button is disabled.
            Form_Info.Label_neueVarsion.Text = My.Resources.Resources_Lang.errorversionread
            Form_Info.Label_DatumUpdate.Text = " "
            Form_Info.RichTB_Version.Text = " "
            Form_Info.Cmd_UpdateStart.Enabled = False
            Form_Info.Cmd_UpdateStart.BackColor = Color.Transparent
            DirAction(verzeichnis1, "delete")
        End Try
        ' Both the comparison path and its catch end here, so temporary files are removed after
        ' any completed download.
        FileAction(versionpfad, "delete")
        FileAction(updaterdatei, "delete")
    End Sub

    ''' <summary>
    ''' Uses the same display logic as Version2New, with URLs chosen by licence tier and a WebClient
    ''' download. There is no pre-delete, since WebClient overwrites, and an unknown tier leaves
    ''' empty URLs that fail in the first Try.
    ''' </summary>
    Public Sub Version2()
        Dim client As New WebClient
        Dim updaterdatei As String = GlobalV.GlobPfad & "\versioninfo.rtf"
        Dim updaterWEB As String = ""

        If GlobalV.GlobLizenzVersion = "Standard" Then
            updaterWEB = "http://downloads.selbevio.de/accsm_V5/versioninfo.rtf"
        ElseIf GlobalV.GlobLizenzVersion = "Professional" Then
            updaterWEB = "http://downloads.selbevio.de/accsm_V5_pro/versioninfo.rtf"
        ElseIf GlobalV.GlobLizenzVersion = "Premium" Then
            updaterWEB = "http://downloads.selbevio.de/accsm_V5_pro/versioninfo.rtf"
        End If

        Dim versionpfad As String = GlobalV.GlobPfad & "\version.ini"
        Dim versionWEB As String = ""

        If GlobalV.GlobLizenzVersion = "Standard" Then
            versionWEB = "http://downloads.selbevio.de/accsm_V5/version.ini"
        ElseIf GlobalV.GlobLizenzVersion = "Professional" Then
            versionWEB = "http://downloads.selbevio.de/accsm_V5_pro/version.ini"
        ElseIf GlobalV.GlobLizenzVersion = "Premium" Then
            versionWEB = "http://downloads.selbevio.de/accsm_V5_pro/version.ini"
        End If

        Dim verzeichnis1 As String = GlobalV.GlobPfad & "\Update"

        Try

            client.DownloadFile(versionWEB, versionpfad)
            client.DownloadFile(updaterWEB, updaterdatei)
            GlobalV.GlobUpdateVersion = InI.INI_ReadValueFromFile("Update", "Version", "", versionpfad)
            GlobalV.GlobUpdateDatum = InI.INI_ReadValueFromFile("Update", "Datum", "", versionpfad)
            GlobalV.GlobUpdateDLoad = InI.INI_ReadValueFromFile("Update", "DLoad", "", versionpfad)

        Catch ex As Exception
            Form_Info.Label_neueVarsion.Text = My.Resources.Resources_Lang.errorfindappversion
            Form_Info.Label_DatumUpdate.Text = " "
            Form_Info.RichTB_Version.Text = " "
            Exit Sub
        End Try

        Try
            Dim versionint As Integer = CInt(GlobalV.GlobUpdateVersion.Replace(".", ""))
            Dim versionactint As Integer = CInt(Application.ProductVersion.Replace(".", ""))
            If versionint > versionactint Then
                Form_Info.Label_neueVarsion.Text = "ACC Servermanager - " & GlobalV.GlobUpdateVersion & " " & GlobalV.GlobVersionbeta
                Form_Info.Label_DatumUpdate.Text = My.Resources.Resources_Lang.newversion & " " & GlobalV.GlobUpdateDatum
                Form_Info.RichTB_Version.LoadFile(updaterdatei, RichTextBoxStreamType.RichText)
                GlobalV.GlobIsUpdate = True
                ' ON enables and tints the button, OFF disables it, and any other DLoad value
                ' leaves it unchanged.
                If GlobalV.GlobUpdateDLoad = "ON" Then
                    Form_Info.Cmd_UpdateStart.Enabled = True
                    Form_Info.Cmd_UpdateStart.BackColor = Color.FromArgb(179, 210, 182)
                ElseIf GlobalV.GlobUpdateDLoad = "OFF" Then
                    Form_Info.Cmd_UpdateStart.Enabled = False
                    Form_Info.Cmd_UpdateStart.BackColor = Color.Transparent
                End If
                DirAction(verzeichnis1, "delete")

            ElseIf versionint <= versionactint Then
                Form_Info.Label_neueVarsion.Text = My.Resources.Resources_Lang.useaktualversion
                Form_Info.Label_DatumUpdate.Text = " "
                Form_Info.RichTB_Version.LoadFile(updaterdatei, RichTextBoxStreamType.RichText)
                Form_Info.Cmd_UpdateStart.Enabled = False
                Form_Info.Cmd_UpdateStart.BackColor = Color.Transparent
                GlobalV.GlobIsUpdate = False
                DirAction(verzeichnis1, "delete")
            End If
        Catch ex As Exception
            Form_Info.Label_neueVarsion.Text = My.Resources.Resources_Lang.errorversionread
            Form_Info.Label_DatumUpdate.Text = " "
            Form_Info.RichTB_Version.Text = " "
            Form_Info.Cmd_UpdateStart.Enabled = False
            Form_Info.Cmd_UpdateStart.BackColor = Color.Transparent
            DirAction(verzeichnis1, "delete")
        End Try
        ' The temporary files are removed after a completed download. The early Exit Sub on a
        ' failed download skips this.
        FileAction(versionpfad, "delete")
        FileAction(updaterdatei, "delete")
    End Sub

    ''' <summary>
    ''' Downloads the installer archive from the configured base into the Update folder and unpacks
    ''' it. It then starts the contained setup and exits the application. Nothing is downloaded
    ''' while the support status is OUT.
    ''' </summary>
    Public Sub UpdateStartNew()
        Dim verzeichnis As String = GlobalV.GlobPfad & "\Update"
        Dim dateiname As String = "\ProgramUpdatev5.zip"
        Dim download As String = verzeichnis & dateiname
        Dim dateinamecpr As String = ""
        Dim versioninfrefresh As String = ""

        ' The status is set before the support check. A blocked update replaces this text with the
        ' expiry message and opens the support dialog.
        Frm_Main.StatusLabel2.BackColor = Color.Yellow
        Frm_Main.StatusLabel2.Text = "Update gestartet!"

        dateinamecpr = verzeichnis & "\ACCSM5_USetup.exe"
        versioninfrefresh = DownloadBase() & "/Update/ACCSM5_USetup.zip"

        If GlobalV.GlobSupportStatus = "OUT" Then
            Frm_Main.StatusLabel2.Text = My.Resources.Resources_Lang.mysuppotexpired
            Dialog_Support.ShowDialog()
            Exit Sub
        End If

        ' In an existing folder, the previous archive is removed because DownloadFile would refuse
        ' an existing target. The old setup is removed so that only a freshly extracted one can be
        ' started.
        If (DirAction(verzeichnis, "exist")) = 1 Then
            'Sicherungsdatei löschen
            If (FileAction(download, "exist")) = 1 Then
                FileAction(download, "delete")
            End If
            If (FileAction(dateinamecpr, "exist")) = 1 Then
                FileAction(dateinamecpr, "delete")
            End If

        Else
            'Updateverzeichnis anlegen
            DirAction(verzeichnis, "create")
        End If

        Try
            ' The remote ACCSM5_USetup.zip is saved locally under the fixed name
            ' ProgramUpdatev5.zip.
            My.Computer.Network.DownloadFile(versioninfrefresh, download)

        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.noupdatefile & vbLf & My.Resources.Resources_Lang.errocode & ": " & ex.Message, "ACC-ServerManager")
            Exit Sub
        End Try
        ' unzipfile is expected to place ACCSM5_USetup.exe in the Update folder, which is the path
        ' started below.
        unzipfile(download, verzeichnis)
        Frm_Main.StatusLabel2.Text = ""
        Frm_Main.StatusLabel2.BackColor = SystemColors.Control
        Try
            Dim proc As New System.Diagnostics.Process
            proc.StartInfo.WindowStyle = ProcessWindowStyle.Normal
            ' The setup runs with these two switches in a normal window.
            proc.StartInfo.Arguments = "/SILENT /RESTARTAPPLICATIONS"
            proc.StartInfo.FileName = dateinamecpr
            proc.Start()
            ' The application exits right after the setup process starts. If Start throws, the
            ' application stays open and reports the error instead.
            Application.Exit()

        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.errornewupdate & vbLf & My.Resources.Resources_Lang.errocode & ": " & ex.Message, "ACC-ServerManager")
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Performs the same update sequence with URLs chosen by licence tier. The support check runs
    ''' first, then a WebClient download with a fixed browser-style user-agent, unzipping, and
    ''' launch of the setup.
    ''' </summary>
    Public Sub UpdateStart()


        If GlobalV.GlobSupportStatus = "OUT" Then
            Frm_Main.StatusLabel2.Text = My.Resources.Resources_Lang.mysuppotexpired
            Dialog_Support.ShowDialog()
            Exit Sub
        End If

        Dim versioninfrefresh As String = ""
        If GlobalV.GlobLizenzVersion = "Standard" Then
            versioninfrefresh = "http://downloads.selbevio.de/accsm_V5/Update/ACCSM5_USetup.zip"
        ElseIf GlobalV.GlobLizenzVersion = "Professional" Then
            versioninfrefresh = "http://downloads.selbevio.de/accsm_V5_pro/Update/ACCSM5_USetup.zip"
        ElseIf GlobalV.GlobLizenzVersion = "Premium" Then
            versioninfrefresh = "http://downloads.selbevio.de/accsm_V5_pro/Update/ACCSM5_USetup.zip"
        End If

        Dim verzeichnis As String = GlobalV.GlobPfad & "\Update"
        ' The archive name embeds today's short date string in the current culture, so downloads
        ' on different days get different file names.
        Dim dateiname As String = "\Program_update_" & DateTime.Today.ToShortDateString().ToString() & ".zip"
        Dim download As String = verzeichnis & dateiname
        Dim dateinamecpr As String = ""
        ' All three tiers use the same setup name. An unknown tier leaves it empty, but the empty
        ' URL already makes the download fail first.
        If GlobalV.GlobLizenzVersion = "Standard" Then
            dateinamecpr = verzeichnis & "\ACCSM5_USetup.exe"
        ElseIf GlobalV.GlobLizenzVersion = "Professional" Then
            dateinamecpr = verzeichnis & "\ACCSM5_USetup.exe"
        ElseIf GlobalV.GlobLizenzVersion = "Premium" Then
            dateinamecpr = verzeichnis & "\ACCSM5_USetup.exe"
        End If

        Try
            Dim client As New WebClient
            DirAction(verzeichnis, "create")
            ' Sends a fixed browser-style user-agent header with the download request. WebClient
            ' overwrites any archive with today's name.
            client.Headers.Add("user-agent", "Mozilla/4.0 (compatible; MSIE 6.0; Windows NT 5.2; .NET CLR 1.0.3705;)")
            client.DownloadFile(versioninfrefresh, download)
        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.noupdatefile & vbNewLine & My.Resources.Resources_Lang.errocode & ": " & ex.Message, "ACC-ServerManager")
            Exit Sub
        End Try
        unzipfile(download, verzeichnis)
        Try
            Dim proc As New System.Diagnostics.Process
            ' A fresh ProcessStartInfo is assigned before the window style, switches and file name
            ' are set.
            proc.StartInfo = New ProcessStartInfo
            proc.StartInfo.WindowStyle = ProcessWindowStyle.Normal
            proc.StartInfo.Arguments = "/SILENT /RESTARTAPPLICATIONS"
            proc.StartInfo.FileName = dateinamecpr
            proc.Start()
            ' As above, the application only exits once Start has returned without throwing.
            Application.Exit()

        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.errornewupdate & vbNewLine & My.Resources.Resources_Lang.errocode & ": " & ex.Message, "ACC-ServerManager")
            Exit Sub
        End Try
    End Sub

End Module
End Namespace
