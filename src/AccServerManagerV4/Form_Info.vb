' Shows two RTF texts from resources, the stored license name and serial, and runs the version,
' update and auto-update checks when the window loads. The constructor sets the UI culture from
' the global language before InitializeComponent, so localized resources load in German or
' English. Starting an update first backs up the database when a database update is pending, and
' it stops if that backup fails.
Imports System.Threading
Imports System.Globalization

Namespace AccServerManagerV4
Public Class Form_Info

    Sub New()

        ' A language value other than "DE" or "EN" leaves the thread's current UI culture as it
        ' was.
        Select Case GlobalV.GlobLanguage
            Case "DE"
                Thread.CurrentThread.CurrentUICulture = New CultureInfo("de")
            Case "EN"
                Thread.CurrentThread.CurrentUICulture = New CultureInfo("en")
        End Select

        InitializeComponent()

    End Sub

    Private Sub Form_Info_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        'Texte in Richtectboxen einfügen
        RichTextBox1.Rtf = My.Resources.accsm2
        RichTextBox2.Rtf = My.Resources.accsm4

        'Lizenz
        Lab_Lizenz.Text = GlobalV.GlobLizenzName
        Lab_Serial.Text = GlobalV.GlobLizenzSerial

        'Version Check
        Call Version.VersionsInfo()

        'Update  Check
        Call Version.UpdateInfo()

        'AutoUpdate
        Call Version.IsAutoUpdate()

    End Sub

#Region "Button Datei--------------------------------------------------------------------------------------------"

    Private Sub Cmd_UpdateTest_Click(sender As Object, e As EventArgs) Handles Cmd_UpdateTest.Click
        Web_update.Version2()
    End Sub

    Private Sub Cmd_UpdateStart_Click(sender As Object, e As EventArgs) Handles Cmd_UpdateStart.Click

        'Database Update
        If GlobalV.GlobPDBUpdate = True Then
            'Datenbank - Update   Backup !!! bevor Update aktiv wird, bei Fehler im Backup nicht updaten
            If Module_Datenbank.DBFileSave = True Then
                'OK    nach backup wird update ausgeführt
            Else
                MessageBox.Show(My.Resources.Resources_Lang.backuperror & " " & My.Resources.Resources_Lang.updateerror, "ACC-ServerManager")
                Exit Sub
            End If
        End If

        'Web Update
        Web_update.UpdateStart()

    End Sub

#End Region

#Region "AccSM 4.5 - Geschenk"
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        ' Shows or hides GroupBox1 and Cmb_Gift together, so the pair always has the same
        ' visibility.
        If GroupBox1.Visible = False Then
            GroupBox1.Visible = True
            Cmb_Gift.Visible = True
        Else
            GroupBox1.Visible = False
            Cmb_Gift.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' This handles Cmb_Gift's click, not Button2's, and opens the publisher page through
    ''' Process.Start.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Cmb_Gift.Click
        Process.Start("https://publisher.example/accsm")
    End Sub
#End Region


End Class
End Namespace
