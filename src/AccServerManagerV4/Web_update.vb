Imports System.Net
Imports System.IO

Namespace AccServerManagerV4
Module Web_update
    Dim version As String
    Public Sub Version1()
        Dim myWebClient As New WebClient
        Dim dateipfad As String = GlobalV.GlobPfad & "\versioninfo.rtf"
        Dim versioninfotext As String = ""
        ' The edition string in GlobalV.GlobVersionbeta picks the download folder: Standard has
        ' its own, while Professional and Premium share the pro folder. Any other value leaves
        ' both addresses empty.
        Dim webpfad As String = ""

        'rtf-file download
        If GlobalV.GlobVersionbeta = " - Standard" Then
            versioninfotext = "https://downloads.vendor.example/40_accservermanager/versioninfo.rtf"
        ElseIf GlobalV.GlobVersionbeta = " - Professional" Then
            versioninfotext = "https://downloads.vendor.example/40_accservermanager_pro/versioninfo.rtf"
        ElseIf GlobalV.GlobVersionbeta = " - Premium" Then
            versioninfotext = "https://downloads.vendor.example/40_accservermanager_pro/versioninfo.rtf"
        End If
        If GlobalV.GlobVersionbeta = " - Standard" Then
            webpfad = "https://downloads.vendor.example/40_accservermanager/version.ini"
        ElseIf GlobalV.GlobVersionbeta = " - Professional" Then
            webpfad = "https://downloads.vendor.example/40_accservermanager_pro/version.ini"
        ElseIf GlobalV.GlobVersionbeta = " - Premium" Then
            webpfad = "https://downloads.vendor.example/40_accservermanager_pro/version.ini"
        End If
        Dim pfad As String = GlobalV.GlobPfad & "\version.ini"
        Dim GlobPfadUpdate As String = GlobalV.GlobPfad & "\Update"
        ' Both files are fetched before any INI value is read. If either download fails, the read
        ' is skipped, the error text goes to the main form's status label, and the sub exits
        ' before the cleanup at its end.
        Try
            myWebClient.DownloadFile(webpfad, pfad)
            myWebClient.DownloadFile(versioninfotext, dateipfad)

            ' Reads the keys Version, Datum and DLoad from section Update; a missing key yields
            ' the empty default.
            GlobalV.GlobUpdateVersion = INI_ReadValueFromFile("Update", "Version", "", pfad)
            GlobalV.GlobUpdateDatum = INI_ReadValueFromFile("Update", "Datum", "", pfad)
            GlobalV.GlobUpdateDLoad = INI_ReadValueFromFile("Update", "DLoad", "", pfad)

        Catch ex As Exception
            Frm_Main.StatusLabel3.Text = My.Resources.Resources_Lang.errorfindappversion
            Exit Sub
        End Try

        Try
            Dim UpdVersion As Integer = CInt(GlobalV.GlobUpdateVersion.Replace(".", ""))
            Dim Version_VM As Integer = CInt(System.Windows.Forms.Application.ProductVersion.Replace(".", ""))

            If UpdVersion > Version_VM Then
                GlobalV.GlobIsUpdate = True
                ' The Update folder is removed on every outcome, the catch included, so an archive
                ' from an earlier UpdateStart download does not stay behind.
                DirAction(GlobPfadUpdate, "delete")
            ElseIf UpdVersion <= Version_VM Then
                GlobalV.GlobIsUpdate = False
                DirAction(GlobPfadUpdate, "delete")
            End If

        Catch ex As Exception
            DirAction(GlobPfadUpdate, "delete")
        End Try

        ' Reached only after both downloads succeeded; removes the temporary files and clears the
        ' status text.
        FileAction(pfad, "delete")
        FileAction(dateipfad, "delete")
        Frm_Main.StatusLabel3.Text = ""
    End Sub
    ''' <summary>
    ''' Runs the same download and comparison as Version1, but writes the result into Form_Info: the
    ''' version label, the date label, the release notes and the state of the start-update button.
    ''' </summary>
    Public Sub Version2()
        Dim myWebClient As New WebClient
        Dim dateipfad As String = GlobalV.GlobPfad & "\versioninfo.rtf"
        Dim versioninfotext As String = ""
        Dim webpfad As String = ""

        'rtf-file download
        If GlobalV.GlobVersionbeta = " - Standard" Then
            versioninfotext = "https://downloads.vendor.example/40_accservermanager/versioninfo.rtf"
        ElseIf GlobalV.GlobVersionbeta = " - Professional" Then
            versioninfotext = "https://downloads.vendor.example/40_accservermanager_pro/versioninfo.rtf"
        ElseIf GlobalV.GlobVersionbeta = " - Premium" Then
            versioninfotext = "https://downloads.vendor.example/40_accservermanager_pro/versioninfo.rtf"
        End If
        If GlobalV.GlobVersionbeta = " - Standard" Then
            webpfad = "https://downloads.vendor.example/40_accservermanager/version.ini"
        ElseIf GlobalV.GlobVersionbeta = " - Professional" Then
            webpfad = "https://downloads.vendor.example/40_accservermanager_pro/version.ini"
        ElseIf GlobalV.GlobVersionbeta = " - Premium" Then
            webpfad = "https://downloads.vendor.example/40_accservermanager_pro/version.ini"
        End If
        Dim pfad As String = GlobalV.GlobPfad & "\version.ini"
        Dim GlobPfadUpdate As String = GlobalV.GlobPfad & "\Update"

        Try
            myWebClient.DownloadFile(webpfad, pfad)
            myWebClient.DownloadFile(versioninfotext, dateipfad)

            GlobalV.GlobUpdateVersion = INI_ReadValueFromFile("Update", "Version", "", pfad)
            GlobalV.GlobUpdateDatum = INI_ReadValueFromFile("Update", "Datum", "", pfad)
            GlobalV.GlobUpdateDLoad = INI_ReadValueFromFile("Update", "DLoad", "", pfad)

        Catch ex As Exception
            ' On download failure the labels are blanked with a single space, and the sub exits
            ' before the temporary files are deleted.
            Form_Info.Label_neueVarsion.Text = My.Resources.Resources_Lang.errorfindappversion
            Form_Info.Label_DatumUpdate.Text = " "
            Form_Info.RichTB_Version.Text = " "
            Exit Sub
        End Try

        Try
            Dim UpdVersion As Integer = CInt(GlobalV.GlobUpdateVersion.Replace(".", ""))
            Dim Version_VM As Integer = CInt(System.Windows.Forms.Application.ProductVersion.Replace(".", ""))

            If UpdVersion > Version_VM Then
                Form_Info.Label_neueVarsion.Text = "ACC Servermanager - " & GlobalV.GlobUpdateVersion & " " & GlobalV.GlobVersionbeta
                Form_Info.Label_DatumUpdate.Text = My.Resources.Resources_Lang.newversion & " " & GlobalV.GlobUpdateDatum
                ' The RTF release notes are shown in both comparison branches. They are loaded
                ' from the file downloaded above before that file is deleted at the end.
                Form_Info.RichTB_Version.LoadFile(dateipfad, RichTextBoxStreamType.RichText)
                GlobalV.GlobIsUpdate = True

                ' DLoad from version.ini gates the start button: "ON" enables it, "OFF" disables
                ' it, and any other value leaves the button as it was.
                If GlobalV.GlobUpdateDLoad = "ON" Then
                    Form_Info.Cmd_UpdateStart.Enabled = True
                    Form_Info.Cmd_UpdateStart.BackColor = System.Drawing.Color.FromArgb(179, 210, 182)
                ElseIf GlobalV.GlobUpdateDLoad = "OFF" Then
                    Form_Info.Cmd_UpdateStart.Enabled = False
                    Form_Info.Cmd_UpdateStart.BackColor = Color.Transparent
                End If
                DirAction(GlobPfadUpdate, "delete")

            ElseIf UpdVersion <= Version_VM Then
                Form_Info.Label_neueVarsion.Text = My.Resources.Resources_Lang.useaktualversion
                Form_Info.Label_DatumUpdate.Text = " "
                Form_Info.RichTB_Version.LoadFile(dateipfad, RichTextBoxStreamType.RichText)
                Form_Info.Cmd_UpdateStart.Enabled = False
                Form_Info.Cmd_UpdateStart.BackColor = Color.Transparent
                GlobalV.GlobIsUpdate = False
                DirAction(GlobPfadUpdate, "delete")
            End If

        Catch ex As Exception
            ' Reached when the version text is not a number or when loading the RTF fails; the
            ' start button is disabled here as well.
            Form_Info.Label_neueVarsion.Text = My.Resources.Resources_Lang.errorversionread
            Form_Info.Label_DatumUpdate.Text = " "
            Form_Info.RichTB_Version.Text = " "
            Form_Info.Cmd_UpdateStart.Enabled = False
            Form_Info.Cmd_UpdateStart.BackColor = Color.Transparent
            DirAction(GlobPfadUpdate, "delete")
        End Try

        FileAction(pfad, "delete")
        FileAction(dateipfad, "delete")
    End Sub
    ''' <summary>
    ''' Downloads the edition's setup archive into the Update folder, unpacks it, runs the installer
    ''' and then closes the application. A support status of "OUT" stops it before any download and
    ''' opens Dialog_Support instead.
    ''' </summary>
    Public Sub UpdateStart()
        If GlobalV.GlobSupportStatus = "OUT" Then
            Frm_Main.StatusLabel2.Text = My.Resources.Resources_Lang.mysuppotexpired
            Dialog_Support.ShowDialog()
            Exit Sub
        End If

        Dim zipserverpfad As String = ""
        If GlobalV.GlobVersionbeta = " - Standard" Then
            zipserverpfad = "https://downloads.vendor.example/40_accservermanager/Update/ACCSM4_USetup.zip"
        ElseIf GlobalV.GlobVersionbeta = " - Professional" Then
            zipserverpfad = "https://downloads.vendor.example/40_accservermanager_pro/Update/ACCSM4_USetup.zip"
        ElseIf GlobalV.GlobVersionbeta = " - Premium" Then
            zipserverpfad = "https://downloads.vendor.example/40_accservermanager_pro/Update/ACCSM4_USetup.zip"
        End If
        Dim GlobPfadUpdate As String = GlobalV.GlobPfad & "\Update"
        Dim zipname As String

        ' The archive name carries today's date in the current culture's short date format, so
        ' downloads made on the same day reuse one file name.
        zipname = "\" + "Program_update_" + DateTime.Today.ToShortDateString().ToString + ".zip"
        Dim zipdateistorepfad As String = GlobPfadUpdate + zipname
        Dim exepfad As String = ""

        ' All three editions run the same ACCSM4_USetup.exe from the Update folder; an unknown
        ' edition leaves exepfad empty.
        If GlobalV.GlobVersionbeta = " - Standard" Then
            exepfad = GlobPfadUpdate & "\ACCSM4_USetup.exe"
        ElseIf GlobalV.GlobVersionbeta = " - Professional" Then
            exepfad = GlobPfadUpdate & "\ACCSM4_USetup.exe"
        ElseIf GlobalV.GlobVersionbeta = " - Premium" Then
            exepfad = GlobPfadUpdate & "\ACCSM4_USetup.exe"
        End If

        Try
            'Datein bereitstellen
            Dim updown As New WebClient

            ' The folder is created before DownloadFile, which writes into it and needs it to
            ' exist.
            DirAction(GlobPfadUpdate, "create")

            updown.Headers.Add("user-agent", "Mozilla/4.0 (compatible; MSIE 6.0; Windows NT 5.2; .NET CLR 1.0.3705;)")
            ' A download error is shown with the exception message and ends the sub before
            ' anything is unpacked.
            updown.DownloadFile(zipserverpfad, zipdateistorepfad)
        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.noupdatefile + vbLf + My.Resources.Resources_Lang.errocode + ": " + ex.Message, "ACC-ServerManager")
            Exit Sub
        End Try

        'Und jetzt entrücken
        unzipfile(zipdateistorepfad, GlobPfadUpdate)

        ' The installer started here is the file at exepfad, so the unzip call above must have
        ' extracted it directly into the Update folder.
        Try
            Dim exepfadstart As Process
            exepfadstart = New Process
            exepfadstart.StartInfo.WindowStyle = ProcessWindowStyle.Normal
            exepfadstart.StartInfo.Arguments = "/SILENT /RESTARTAPPLICATIONS"
            exepfadstart.StartInfo.FileName = exepfad
            exepfadstart.Start()
            ' Application.Exit runs only after Start returned without throwing. If the installer
            ' cannot be started, the application stays open and shows the error below.
            System.Windows.Forms.Application.Exit()

        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.errornewupdate + vbLf + My.Resources.Resources_Lang.errocode + ": " + ex.Message, "ACC-ServerManager")
        End Try

    End Sub
End Module
End Namespace
