' An about and licence dialog that shows program, database, update and support-licence data read
' from GlobalV, and lets the user start an update, import a licence file or open the licence shop.
' The constructor sets the UI culture before the designer builds the controls, so localized
' resources follow GlobLanguage. On load, the rich text and labels are filled, then the info
' routines run in a fixed order. Starting an update from the update button first backs up the
' database when GlobPDBUpdate is set. A licence import copies the chosen file into the application
' folder as "lizenz" with its own extension, unzips archives there, and asks for a restart.
Imports System.Globalization
Imports System.Threading

Namespace AccServerManagerVX
Public Class Form_Info


    ''' <summary>
    ''' The culture is switched before InitializeComponent so localized control texts load in that
    ''' language; any value other than "DE" or "EN" keeps the thread's current UI culture.
    ''' </summary>
    Public Sub New()

        Select Case (GlobalV.GlobLanguage)              'Get language
            Case "DE"
                Threading.Thread.CurrentThread.CurrentUICulture = New CultureInfo("de")
            Case "EN"
                Threading.Thread.CurrentThread.CurrentUICulture = New CultureInfo("en")
        End Select

        InitializeComponent()

    End Sub


    Private Sub Form_Info_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        RichTextBox1.Rtf = My.Resources.accsm2
        RichTextBox2.Rtf = My.Resources.accsm4
        Lab_Lizenz.Text = GlobalV.GlobLizenzName
        Lab_Serial.Text = GlobalV.GlobLizenzSerial

        VersionsInfo()
        UpdateInfo()
        SupportInfo()
        ' IsAutoUpdate must run after UpdateInfo, because it overwrites the update labels that
        ' UpdateInfo set whenever automatic update search is off.
        IsAutoUpdate()

    End Sub

    Private Sub Cmd_UpdateTest_Click(sender As Object, e As EventArgs) Handles Cmd_UpdateTest.Click
        Version2New()
    End Sub

    Private Sub Cmd_UpdateStart_Click(sender As Object, e As EventArgs) Handles Cmd_UpdateStart.Click

        ' With the database update flag set, the update starts only if DBFileSave reports a
        ' successful backup; on failure an error is shown and no update is started.
        If GlobalV.GlobPDBUpdate = True Then
            If DBFileSave() = True Then 'Backup File
                UpdateStartNew()
            Else
                MessageBox.Show(My.Resources.Resources_Lang.backuperror & " " & My.Resources.Resources_Lang.updateerror, "ACC-ServerManager")
            End If
        Else
            UpdateStartNew()
        End If


    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        ' The group box and the gift button are toggled together, so they always share the same
        ' visibility.
        If GroupBox1.Visible = False Then
            GroupBox1.Visible = True
            Cmb_Gift.Visible = True
        Else
            GroupBox1.Visible = False
            Cmb_Gift.Visible = False
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Cmb_Gift.Click
        Process.Start("https://license-shop.example/lizenz.html")
    End Sub

    ''' <summary>
    ''' Installed program version, database version, and the trial expiry for a Trial licence.
    ''' </summary>
    Private Sub VersionsInfo()

        Lab_AppVersion.Text = Application.ProductVersion & GlobalV.GlobVersionbeta
        Label_aktuelleVersion.Text = "ACC Servermanager - " & Application.ProductVersion & " " & GlobalV.GlobVersionbeta
        Label_DBVersion.Text = GlobalV.GlobDBVersion
        ' The expiry label becomes visible only when the licence version is exactly "Trial",
        ' though its text is filled for every licence.
        Lab_TrialExpire.Visible = GlobalV.GlobLizenzVersion = "Trial"
        Lab_TrialExpire.Text = My.Resources.Resources_Lang.TrialVersion & " - " & My.Resources.Resources_Lang.ExpireOn & " " & CStr(GlobalV.GlobProtLizenzAblauf.Date)

    End Sub

    ''' <summary>
    ''' Result of the update check made at start (Version1New); the update can be started when
    ''' a newer version is there and the server allows the download.
    ''' </summary>
    Private Sub UpdateInfo()

        If GlobalV.GlobIsUpdate = True Then
            Label_neueVarsion.Text = "ACC Servermanager - " & GlobalV.GlobUpdateVersion & " " & GlobalV.GlobVersionbeta
            Label_DatumUpdate.Text = My.Resources.Resources_Lang.newversion & " " & GlobalV.GlobUpdateDatum
        Else
            Label_neueVarsion.Text = My.Resources.Resources_Lang.useaktualversion
            Label_DatumUpdate.Text = " "
        End If
        ' The start button needs both a found update and a download flag of exactly "ON"; any
        ' other flag value leaves it disabled.
        Cmd_UpdateStart.Enabled = GlobalV.GlobIsUpdate AndAlso GlobalV.GlobUpdateDLoad = "ON"

    End Sub

    ''' <summary>
    ''' Without the automatic update search no check ran at start, so nothing is known yet.
    ''' </summary>
    Private Sub IsAutoUpdate()

        If GlobalV.GlobAutoUpdate = False Then
            Label_neueVarsion.Text = My.Resources.Resources_Lang.autoupdateout
            Label_DatumUpdate.Text = " "
        End If

    End Sub

    Private Sub SupportInfo()

        Lab_UpdateVersion.Text = GlobalV.GlobProtLizenzProgrammVersion
        Lab_Updatesaktiv.Text = GlobalV.GlobProtStatusLizenzAktiv
        Lab_UpdateStart.Text = CStr(GlobalV.GlobProtLizenzErstellt.Date)
        ' The day count is appended in parentheses, e.g. GlobProtLizenzDays of 30 gives the expiry
        ' date followed by "(30 Tage)".
        Lab_UpdateExpire.Text = (CStr(GlobalV.GlobProtLizenzAblauf.Date) & " " & "(" & GlobalV.GlobProtLizenzDays & " Tage)")

    End Sub

    Private Sub Cmb_LizenzImport_Click(sender As Object, e As EventArgs) Handles Cmb_LizenzImport.Click
        LizenzImport()
    End Sub

    Private Sub LizenzImport()
        Dim LizenzPfad, FilePath As String

        Dim OpenFileDialog1 As New OpenFileDialog With {
                .Filter = "Keyfile|*.key;*.zip"
            }


        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            LizenzPfad = OpenFileDialog1.FileName

            Try
                Dim MyPartss As New Pfadteile
                MyPartss = PfadZerlegen(LizenzPfad)

                ' A zip archive is copied in, extracted into the application folder, and the
                ' copied archive is then deleted, so only its extracted content stays.
                If MyPartss.Erweiterung = "zip" Then  'Prüft ob Zip-Datei
                    FilePath = GlobalV.GlobAppPfad & "\lizenz." & MyPartss.Erweiterung
                    ' Overwrite is true, so an existing licence file of the same name is replaced.
                    My.Computer.FileSystem.CopyFile(LizenzPfad, FilePath, True) 'Kopiert die Lizenz-Datei in das AppPfad

                    unzipfile(FilePath, GlobalV.GlobAppPfad) 'unzip Lizenz

                    My.Computer.FileSystem.DeleteFile(FilePath)

                Else
                    FilePath = GlobalV.GlobAppPfad & "\lizenz." & MyPartss.Erweiterung
                    My.Computer.FileSystem.CopyFile(LizenzPfad, FilePath, True) 'Kopiert die Lizenz-Datei in das AppPfad

                End If

                MessageBox.Show(My.Resources.Resources_Lang.restart, "ACC ManagerServer")
            Catch ex As UnauthorizedAccessException

                MessageBox.Show(My.Resources.Resources_Lang.filesecureon)
            Catch ex As Exception

                MessageBox.Show(My.Resources.Resources_Lang.erroexist & " im Modul LizenzImport: " & ex.Message)
            End Try
        End If

    End Sub


    Private Sub Button2_Click_1(sender As Object, e As EventArgs) Handles Button2.Click

        ' Unlike Cmd_UpdateStart, this starts the update without the database backup step.
        UpdateStartNew()

    End Sub
End Class
End Namespace
