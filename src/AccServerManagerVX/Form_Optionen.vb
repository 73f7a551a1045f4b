Imports System.Globalization
Imports System.Threading

Namespace AccServerManagerVX
''' <summary>
''' Options screen: paths, start area, language, update/logging switches, FTP access and the
''' weather key. Opens filled from the globals and accmanager.ini, saves through
''' Module_Datei.SaveOptionen (IniSaveOptionen + IniSaveFTP).
''' </summary>
Public Class Form_Optionen

    Public Sub New()

        Select Case (GlobalV.GlobLanguage)              'Get language
            Case "DE"
                Threading.Thread.CurrentThread.CurrentUICulture = New CultureInfo("de")
            Case "EN"
                Threading.Thread.CurrentThread.CurrentUICulture = New CultureInfo("en")
        End Select

        InitializeComponent()

    End Sub

    Private Sub Form_Optionen_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        txt_grundpfad.Text = GlobalV.GlobPfad
        txt_pfadsettings.Text = GlobalV.GlobSettingPfad
        txt_pfadaccserver.Text = GlobalV.GlobAccServerPfad

        Chb_FTP.Checked = GlobalV.GlobUseFTP
        ChB_lastSetting.Checked = GlobalV.GlobLoadLastSetting
        ChB_autoUpdateSuche.Checked = GlobalV.GlobAutoUpdate
        Chb_Tooltipp.Checked = GlobalV.GlobToolTipSet
        Chb_PUpdate.Checked = GlobalV.GlobPDBUpdate
        CB_AccsmLog.Checked = GlobalV.GlobAccsmLogging

        ' Start area 0/1 = none, 2..6 = Server, entry lists, leaderboard, options, info.
        Cmb_Bereich.SelectedIndex = Math.Max(0, GlobalV.GlobABereich - 1)
        Cmb_Sprache.SelectedItem = GlobalV.GlobLanguage
        Num_Waittime.Value = GlobalV.GlobWaitTimeServerStart

        Txt_OWApiKey.Text = GlobalV.GlobOpenWeatherApiKey
        Chb_WetterAktiv.Checked = GlobalV.GlobLiveWetterAktiv
        Chb_WetterPrivat.Checked = GlobalV.GlobLiveWetterPrivat

        iniLoadFTP()

    End Sub

    Private Sub Cmd_Speichern_Click(sender As Object, e As EventArgs) Handles Cmd_Speichern.Click

        If SaveOptionen() = False Then Exit Sub

        ' The next start finds the app folder (and with it accmanager.ini) and the language in
        ' the registry.
        Dim regapp = "HKEY_CURRENT_USER\SOFTWARE\Selbevio\ACCSMV5"
        My.Computer.Registry.SetValue(regapp, "PathApp", GlobalV.GlobPfad)
        My.Computer.Registry.SetValue(regapp, "PathSettings", GlobalV.GlobSettingPfad)
        My.Computer.Registry.SetValue(regapp, "PathACCServer", GlobalV.GlobAccServerPfad)
        My.Computer.Registry.SetValue(regapp, "AppLanguage", GlobalV.GlobLanguage)

        MessageBox.Show(My.Resources.Resources_Lang.saveok, "ACC ServerManager")

    End Sub
End Class
End Namespace
