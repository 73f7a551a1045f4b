' Maintains the application's database from one Windows Forms page. It lists, saves, deletes and
' restores backup files, imports reference-data update files, checks the table structure and opens
' the schema upgrade dialogs. Every path is built from the shared globals GlobPfad, GlobCommonData
' and GlobDocAll. The current and expected schema versions come from GlobDBVersion and
' GlobDBVersionNew. On load the form fills the backup list, compares the two versions and picks
' the folder whose DBUpdate files the import buttons read. Each import needs a matching support
' key, and a successful import deletes its file and disables its button so the same update is not
' offered again.
Imports AccServerManagerV4.InI
Imports AccServerManagerV4.Module_Datei
Imports AccServerManagerV4.Module_Datenbank
Imports System.Globalization
Imports System.Threading
Imports System.IO
Imports System.Security.Cryptography
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Data.SqlClient
Namespace AccServerManagerV4
Public Class Form_Datenbank

    Sub New()
        Dim Language As String
        ' GlobPfad is assigned before anything else because every file and folder path on this
        ' form, including the backup lists and the test protocol, is built from it.
        GlobPfad = My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\AccManager"
        iniLangLoad()
        Language = GlobLanguage
        ' The UI culture is switched before InitializeComponent so the designer's localized
        ' resources load in the chosen language. A GlobLanguage other than DE or EN leaves the
        ' thread's current culture unchanged.
        Select Case Language
            Case Is = "DE"
                System.Threading.Thread.CurrentThread.CurrentUICulture = New CultureInfo("de")
            Case Is = "EN"
                System.Threading.Thread.CurrentThread.CurrentUICulture = New CultureInfo("en")
        End Select
        InitializeComponent()
    End Sub

    Private Sub Form_Datenbank_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim DSet_Backup As New DSet_Backup
        Dim App_ACCBopLawsBackup As New AccServerManagerV4.DSet_BackupTableAdapters.ACCBopLawsTA


        ' The backup list and the version check run first, so the upgrade controls and the
        ' main-menu lock are already set before the update folders are examined.
        DBBackupFilesList()
        DBVPrüfen()


        If GlobToolTipSet = True Then
            ToolTip1.Active = True
        Else
            ToolTip1.Active = False
        End If

        ' DBUpdateCheck1 looks in GlobPfad\DBUpdate, and DBUpdateCheck2 runs only when the first
        ' found no update file. GlobDocAll is pointed at whichever folder had a file, and the
        ' import handlers read from there. When neither check returns True, GlobDocAll keeps its
        ' earlier value and the button states are those left by DBUpdateCheck2, which resets
        ' whatever the first check set.
        If DBUpdateCheck1() = True Then
            GlobDocAll = GlobPfad
        Else
            If DBUpdateCheck2() = True Then
                GlobDocAll = GlobCommonData
            End If
        End If


    End Sub
    ''' <summary>
    ''' Compares the version read from the database with the version this build expects. While the
    ''' stored one is lower, for example 4300 against a higher expected value, the upgrade labels
    ''' and Cmb_DBRelease are shown and four main-window menu items are disabled, so those pages
    ''' cannot be opened until the upgrade is done. Otherwise the labels and button are hidden and
    ''' the items are enabled again.
    ''' </summary>
    Private Sub DBVPrüfen()

        Lab_DBAktuell.Text = GlobDBVersion
        If GlobDBVersion < GlobDBVersionNew Then
            Lab_DBN.Visible = True
            Lab_DBNeu.Text = GlobDBVersionNew
            Lab_DBNeu.Visible = True
            Lab_DBNeuInfo.Visible = True
            Cmb_DBRelease.Visible = True
            ACCSMMenueSperren()
        Else

            Lab_DBN.Visible = False
            Lab_DBNeu.Visible = False
            Lab_DBNeuInfo.Visible = False
            Cmb_DBRelease.Visible = False
            ACCSMMenueEntSperren()
        End If

    End Sub
    ''' <summary>
    ''' Counterpart of ACCSMMenueEntSperren; both toggle the same four toolstrip items on Frm_Main,
    ''' so an item added to one must also be added to the other or it will stay locked or unlocked.
    ''' </summary>
    Private Sub ACCSMMenueSperren()

        Frm_Main.ToolStrip_Server.Enabled = False
        Frm_Main.ToolStrip_Eingangsliste.Enabled = False
        Frm_Main.ToolStrip_Leaderboard.Enabled = False
        Frm_Main.ToolStrip_eSports.Enabled = False

    End Sub
    Private Sub ACCSMMenueEntSperren()

        Frm_Main.ToolStrip_Server.Enabled = True
        Frm_Main.ToolStrip_Eingangsliste.Enabled = True
        Frm_Main.ToolStrip_Leaderboard.Enabled = True
        Frm_Main.ToolStrip_eSports.Enabled = True

    End Sub
    ''' <summary>
    ''' Rebuilds List_DBBackupFiles from GlobPfad\DBBackupFiles. The list is cleared here before
    ''' FillFilelist adds the entries. It is called again after saving, deleting and the upgrade
    ''' dialogs so the list follows the folder.
    ''' </summary>
    Public Sub DBBackupFilesList()
        Dim Pfad As String

        Pfad = GlobPfad + "\DBBackupFiles"
        List_DBBackupFiles.Items.Clear()
        FillFilelist(Pfad, List_DBBackupFiles)

    End Sub
    ''' <summary>
    ''' Needs a selected entry, otherwise it only shows a hint. The full path is rebuilt from
    ''' GlobPfad and the entry text, so list entries must be bare file names in the DBBackupFiles
    ''' folder.
    ''' </summary>
    Private Sub Cmb_DBFileDelete_Click(sender As Object, e As EventArgs) Handles Cmb_DBFileDelete.Click
        Dim filename As String
        Dim fPfad As String
        Dim result As Integer
        If List_DBBackupFiles.SelectedItem Is Nothing Then
            MessageBox.Show(My.Resources.Resources_Lang.backupload3, "ACC ServerManager")
            Exit Sub
        End If
        filename = List_DBBackupFiles.SelectedItem.ToString
        fPfad = GlobPfad + "\DBBackupFiles\" + filename
        Select Case MessageBox.Show(My.Resources.Resources_Lang.backupload5 + vbLf + filename, "ACC ServerManager", MessageBoxButtons.YesNo)

            Case Windows.Forms.DialogResult.Yes

            Case Windows.Forms.DialogResult.No
                Exit Sub
        End Select
        result = FileAction(fPfad, "delete")
        ' Any FileAction result other than 3 shows the backupload7 message. The list is reread in
        ' every case, so an entry whose file is gone disappears.
        If result <> 3 Then
            MessageBox.Show(My.Resources.Resources_Lang.backupload7)

        End If
        DBBackupFilesList()
    End Sub

    ''' <summary>
    ''' DBFileSave reports failure as False. The list is refreshed whether or not the save
    ''' succeeded.
    ''' </summary>
    Private Sub Cmb_DBFileSave_Click(sender As Object, e As EventArgs) Handles Cmb_DBFileSave.Click

        If DBFileSave() = False Then
            MessageBox.Show(My.Resources.Resources_Lang.backupdberror)

        End If

        DBBackupFilesList()

    End Sub

    ''' <summary>
    ''' Restores the selected backup file through DBFileResave after a Yes. Choosing No leaves the
    ''' handler before the version is reread.
    ''' </summary>
    Private Sub Cmb_DBFileResave_Click(sender As Object, e As EventArgs) Handles Cmb_DBFileResave.Click
        Dim filename As String

        If List_DBBackupFiles.SelectedItem Is Nothing Then
            MessageBox.Show(My.Resources.Resources_Lang.backupload3, "ACC ServerManager")
            Exit Sub
        End If
        filename = List_DBBackupFiles.SelectedItem.ToString

        Select Case MessageBox.Show(My.Resources.Resources_Lang.backupload4 + vbLf + filename, "ACC ServerManager", MessageBoxButtons.YesNo)

            Case Windows.Forms.DialogResult.Yes
                DBFileResave(filename)
                MessageBox.Show(My.Resources.Resources_Lang.backupread + vbLf + filename, "ACC ServerManager")

            Case Windows.Forms.DialogResult.No
                Exit Sub
        End Select

        ' The version is read back from the database because the restored data can carry a
        ' different schema version. DBVPrüfen then sets the upgrade controls and the menu lock to
        ' match it.
        GlobDBVersion = DBVersionRead()
        Me.Refresh()
        DBVPrüfen()
    End Sub

    ''' <summary>
    ''' Lists only names matching DBBackup*.xml in GlobPfad\DBbackup, which is a different folder
    ''' from the DBBackupFiles list. If DirAction does not return 1 for the folder, the list stays
    ''' empty. FileInfo.Name keeps just the file name, which Button2_Click hands to DBLoad.
    ''' </summary>
    Private Sub BackupRead()
        Dim Pfad As String
        Dim strPfadFile As String

        Pfad = GlobPfad + "\DBbackup\"
        List_Backup.Items.Clear()
        If DirAction(Pfad, "exist") = 1 Then
            For Each foundFile As String In Directory.GetFiles(Pfad, "DBBackup*.xml")
                Dim myfile As New IO.FileInfo(foundFile)
                strPfadFile = myfile.Name
                List_Backup.Items.Add(strPfadFile)
            Next
        End If

    End Sub

    Private Sub Cmb_DatenBackup_Click(sender As Object, e As EventArgs) Handles Cmb_DatenBackup.Click
        Dim result As Integer

        ' BackupRead runs after DBSave so a file written by the save shows up in List_Backup.
        result = DBSave()
        BackupRead()
    End Sub

    ''' <summary>
    ''' Loads the fixed file name DBBackup.xml after confirmation, independent of any entry selected
    ''' in List_Backup.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Dim result As DialogResult

        result = MessageBox.Show(My.Resources.Resources_Lang.backupload1, "ACC ServerManager", MessageBoxButtons.YesNo)
        If result <> DialogResult.Yes Then
            Exit Sub
        End If

        DBLoad("DBBackup.xml")
    End Sub

    ''' <summary>
    ''' Cars import. Like the other four import handlers, it continues only when SupportKey returns
    ''' OK; any other answer shows a message and nothing is read or deleted.
    ''' </summary>
    Private Sub Cmb_CarUpD_Click(sender As Object, e As EventArgs) Handles Cmb_CarUpD.Click
        Dim result As String
        Dim strPfadFile As String
        Dim DTable As DataTable

        result = SupportKey()
        If result = "FAIL" Then
            MessageBox.Show("No valid Support ID", "ACC-ServerManager")
            Exit Sub
        End If
        Try
            ' The file is taken from GlobDocAll, not GlobPfad, so it follows whichever folder
            ' DBUpdateCheck1 or DBUpdateCheck2 found at load time.
            strPfadFile = GlobDocAll + "\DBUpdate\" + "DBCarsUpdate.xml"
            Dim DSet_CarUpdate As New DSet_Backup
            Dim AppTA_DataCarUpdate As New AccServerManagerV4.DSet_BackupTableAdapters.DataCarsTA
            DTable = DSet_CarUpdate.Tables("DataCars")
            ' The XML is read before the existing rows are removed. ReadXml marks every loaded row
            ' as Added, so Update inserts all of them, and without the delete the new rows would
            ' sit beside the old ones. Any exception skips the rest and is shown in a message. If
            ' it happens after DeleteAll, the table stays emptied and the file and
            ' button remain as they were.
            DSet_CarUpdate.ReadXml(strPfadFile)
            AppTA_DataCarUpdate.DeleteAll()
            AppTA_DataCarUpdate.Update(DTable)
            ' Deleting the update file and disabling the button keep the same update from being
            ' applied twice. On the next load the update checks no longer find the file, so the
            ' button stays off.
            FileAction(strPfadFile, "delete")
            Me.Cmb_CarUpD.BackColor = Color.Transparent
            Me.Cmb_CarUpD.Enabled = False
            MessageBox.Show(My.Resources.Resources_Lang.backupload2, "ACC-ServerManager")

        Catch ex As Exception
            MessageBox.Show(ex.Message, "ACC-ServerManager")

        End Try

    End Sub

    ''' <summary>
    ''' Same order as the cars import: key check, ReadXml, DeleteAll, Update, then file delete and
    ''' button off. Here DBNationenUpdate.xml goes into the DataNation table.
    ''' </summary>
    Private Sub Cmb_NationUpD_Click(sender As Object, e As EventArgs) Handles Cmb_NationUpD.Click
        Dim result As String
        Dim strPfadFile As String
        Dim DTable As DataTable

        result = SupportKey()
        If result = "FAIL" Then
            MessageBox.Show("No valid Support ID", "ACC-ServerManager")
            Exit Sub
        End If
        Try
            strPfadFile = GlobDocAll + "\DBUpdate\" + "DBNationenUpdate.xml"
            Dim DSet_NationUpdate As New DSet_Backup
            Dim AppTA_NationUpdate As New AccServerManagerV4.DSet_BackupTableAdapters.DataNationTA
            DTable = DSet_NationUpdate.Tables("DataNation")
            DSet_NationUpdate.ReadXml(strPfadFile)
            AppTA_NationUpdate.DeleteAll()
            AppTA_NationUpdate.Update(DTable)
            FileAction(strPfadFile, "delete")
            Me.Cmb_NationUpD.BackColor = Color.Transparent
            Me.Cmb_NationUpD.Enabled = False
            MessageBox.Show(My.Resources.Resources_Lang.backupload2, "ACC-ServerManager")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ACC-ServerManager")
        End Try
    End Sub

    ''' <summary>
    ''' Same order as the cars import, with DBKategorieUpdate.xml loaded into the DataCat table
    ''' through DataCatTA.
    ''' </summary>
    Private Sub Cmb_KategorieUpD_Click(sender As Object, e As EventArgs) Handles Cmb_KategorieUpD.Click
        Dim result As String
        Dim strPfadFile As String
        Dim DTable As DataTable

        result = SupportKey()
        If result = "FAIL" Then
            MessageBox.Show("No valid Support ID", "ACC-ServerManager")
            Exit Sub
        End If
        Try
            strPfadFile = GlobDocAll + "\DBUpdate\" + "DBKategorieUpdate.xml"
            Dim DSet_NationUpdate As New DSet_Backup
            Dim AppTA_NationUpdate As New AccServerManagerV4.DSet_BackupTableAdapters.DataCatTA
            DTable = DSet_NationUpdate.Tables("DataCat")
            DSet_NationUpdate.ReadXml(strPfadFile)
            AppTA_NationUpdate.DeleteAll()
            AppTA_NationUpdate.Update(DTable)
            FileAction(strPfadFile, "delete")
            Me.Cmb_KategorieUpD.BackColor = Color.Transparent
            Me.Cmb_KategorieUpD.Enabled = False
            MessageBox.Show(My.Resources.Resources_Lang.backupload2, "ACC-ServerManager")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ACC-ServerManager")
        End Try
    End Sub

    ''' <summary>
    ''' Same order as the cars import, with DBCupsUpdate.xml loaded into the DataCups table through
    ''' DataCupsTA.
    ''' </summary>
    Private Sub Cmb_CupsUpD_Click(sender As Object, e As EventArgs) Handles Cmb_CupsUpD.Click
        Dim result As String
        Dim strPfadFile As String
        Dim DTable As DataTable

        result = SupportKey()
        If result = "FAIL" Then
            MessageBox.Show("No valid Support ID", "ACC-ServerManager")
            Exit Sub
        End If
        Try
            strPfadFile = GlobDocAll + "\DBUpdate\" + "DBCupsUpdate.xml"
            Dim DSet_NationUpdate As New DSet_Backup
            Dim AppTA_NationUpdate As New AccServerManagerV4.DSet_BackupTableAdapters.DataCupsTA
            DTable = DSet_NationUpdate.Tables("DataCups")
            DSet_NationUpdate.ReadXml(strPfadFile)
            AppTA_NationUpdate.DeleteAll()
            AppTA_NationUpdate.Update(DTable)
            FileAction(strPfadFile, "delete")
            Me.Cmb_CupsUpD.BackColor = Color.Transparent
            Me.Cmb_CupsUpD.Enabled = False
            MessageBox.Show(My.Resources.Resources_Lang.backupload2, "ACC-ServerManager")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ACC-ServerManager")
        End Try
    End Sub

    ''' <summary>
    ''' Same order as the cars import, with DBTracksUpdate.xml loaded into the ACCTracks table
    ''' through ACCTracksTA.
    ''' </summary>
    Private Sub Cmb_TrackUpD_Click(sender As Object, e As EventArgs) Handles Cmb_TrackUpD.Click
        Dim result As String
        Dim strPfadFile As String
        Dim DTable As DataTable

        result = SupportKey()
        If result = "FAIL" Then
            MessageBox.Show("No valid Support ID", "ACC-ServerManager")
            Exit Sub
        End If
        Try
            strPfadFile = GlobDocAll + "\DBUpdate\" + "DBTracksUpdate.xml"
            Dim DSet_NationUpdate As New DSet_Backup
            Dim AppTA_NationUpdate As New AccServerManagerV4.DSet_BackupTableAdapters.ACCTracksTA
            DTable = DSet_NationUpdate.Tables("ACCTracks")
            DSet_NationUpdate.ReadXml(strPfadFile)
            AppTA_NationUpdate.DeleteAll()
            AppTA_NationUpdate.Update(DTable)
            FileAction(strPfadFile, "delete")
            Me.Cmb_TrackUpD.BackColor = Color.Transparent
            Me.Cmb_TrackUpD.Enabled = False
            MessageBox.Show(My.Resources.Resources_Lang.backupload2, "ACC-ServerManager")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ACC-ServerManager")
        End Try
    End Sub

    ''' <summary>
    ''' Looks for the five update files in GlobPfad\DBUpdate and, for each one, tints and enables
    ''' its import button when the file exists, or resets and disables it. The result is True as
    ''' soon as any one file is present. For example, with only DBTracksUpdate.xml present it
    ''' returns True and only Cmb_TrackUpD is enabled. When DirAction returns 0 for the folder, all
    ''' five buttons are disabled and the result is False. A caught exception ends the function with
    ''' the Boolean default, False.
    ''' </summary>
    Private Function DBUpdateCheck1() As Boolean
        Dim AcDBUF As String
        Dim CarsDBUpdate As String
        Dim KatDBUpdate As String
        Dim CupsDBUpdate As String
        Dim NatnDBUpdate As String
        Dim TracDBUpdate As String
        Dim PfadFile As String
        Dim PfadAcDBUf As String
        Dim result As Integer
        Dim UpdateOK As Boolean



        CarsDBUpdate = "DBCarsUpdate.xml"
        KatDBUpdate = "DBKategorieUpdate.xml"
        CupsDBUpdate = "DBCupsUpdate.xml"
        NatnDBUpdate = "DBNationenUpdate.xml"
        TracDBUpdate = "DBTracksUpdate.xml"

        Try
            AcDBUF = GlobPfad + "\DBUpdate\"
            result = DirAction(AcDBUF, "exist")
            If result = 0 Then
                'Verzeichnis AccManagerUpdate existiert nicht
                Me.Cmb_CarUpD.Enabled = False
                Me.Cmb_KategorieUpD.Enabled = False
                Me.Cmb_CupsUpD.Enabled = False
                Me.Cmb_NationUpD.Enabled = False
                Me.Cmb_TrackUpD.Enabled = False
                UpdateOK = False
                Return UpdateOK

            End If
            PfadAcDBUf = AcDBUF + "\"
            PfadFile = PfadAcDBUf + CarsDBUpdate
            Dim PfadFile1 As String = PfadAcDBUf + KatDBUpdate
            Dim PfadFile2 As String = PfadAcDBUf + CupsDBUpdate
            Dim PfadFile3 As String = PfadAcDBUf + NatnDBUpdate
            Dim PfadFile4 As String = PfadAcDBUf + TracDBUpdate
            result = FileAction(PfadFile, "exist")
            If result = 1 Then
                ' The light green back colour marks a button whose update file is waiting.
                ' Transparent, set in the else branch and after an import, marks one with nothing
                ' to apply.
                Me.Cmb_CarUpD.BackColor = Color.FromArgb(179, 210, 182)
                Me.Cmb_CarUpD.Enabled = True
                UpdateOK = True
            Else
                Me.Cmb_CarUpD.BackColor = Color.Transparent
                Me.Cmb_CarUpD.Enabled = False
            End If
            result = FileAction(PfadFile1, "exist")
            If result = 1 Then
                Me.Cmb_KategorieUpD.BackColor = Color.FromArgb(179, 210, 182)
                Me.Cmb_KategorieUpD.Enabled = True
                UpdateOK = True
            Else
                Me.Cmb_KategorieUpD.BackColor = Color.Transparent
                Me.Cmb_KategorieUpD.Enabled = False
            End If
            result = FileAction(PfadFile2, "exist")
            If result = 1 Then
                Me.Cmb_CupsUpD.BackColor = Color.FromArgb(179, 210, 182)
                Me.Cmb_CupsUpD.Enabled = True
                UpdateOK = True
            Else
                Me.Cmb_CupsUpD.BackColor = Color.Transparent
                Me.Cmb_CupsUpD.Enabled = False
            End If
            result = FileAction(PfadFile3, "exist")
            If result = 1 Then
                Me.Cmb_NationUpD.BackColor = Color.FromArgb(179, 210, 182)
                Me.Cmb_NationUpD.Enabled = True
                UpdateOK = True
            Else
                Me.Cmb_NationUpD.BackColor = Color.Transparent
                Me.Cmb_NationUpD.Enabled = False
            End If
            result = FileAction(PfadFile4, "exist")
            If result = 1 Then
                Me.Cmb_TrackUpD.BackColor = Color.FromArgb(179, 210, 182)
                Me.Cmb_TrackUpD.Enabled = True
                UpdateOK = True
            Else
                Me.Cmb_TrackUpD.BackColor = Color.Transparent
                Me.Cmb_TrackUpD.Enabled = False
            End If
            Return UpdateOK
        Catch ex As Exception

        End Try
    End Function
    ''' <summary>
    ''' Same per-file checks as DBUpdateCheck1, but against GlobCommonData\DBUpdate. It runs only
    ''' when the first check returned False.
    ''' </summary>
    Private Function DBUpdateCheck2() As Boolean
        Dim AcDBUF As String
        Dim CarsDBUpdate As String
        Dim KatDBUpdate As String
        Dim CupsDBUpdate As String
        Dim NatnDBUpdate As String
        Dim TracDBUpdate As String
        Dim PfadFile As String
        Dim PfadAcDBUf As String
        Dim result As Integer
        Dim UpdateOK As Boolean



        CarsDBUpdate = "DBCarsUpdate.xml"
        KatDBUpdate = "DBKategorieUpdate.xml"
        CupsDBUpdate = "DBCupsUpdate.xml"
        NatnDBUpdate = "DBNationenUpdate.xml"
        TracDBUpdate = "DBTracksUpdate.xml"

        Try
            AcDBUF = GlobCommonData + "\DBUpdate\"
            result = DirAction(AcDBUF, "exist")
            If result = 0 Then
                'Verzeichnis AccManagerUpdate existiert nicht
                Me.Cmb_CarUpD.Enabled = False
                Me.Cmb_KategorieUpD.Enabled = False
                Me.Cmb_CupsUpD.Enabled = False
                Me.Cmb_NationUpD.Enabled = False
                Me.Cmb_TrackUpD.Enabled = False
                UpdateOK = False
                Return UpdateOK

            End If
            PfadAcDBUf = AcDBUF + "\"
            PfadFile = PfadAcDBUf + CarsDBUpdate
            Dim PfadFile1 As String = PfadAcDBUf + KatDBUpdate
            Dim PfadFile2 As String = PfadAcDBUf + CupsDBUpdate
            Dim PfadFile3 As String = PfadAcDBUf + NatnDBUpdate
            Dim PfadFile4 As String = PfadAcDBUf + TracDBUpdate
            result = FileAction(PfadFile, "exist")
            If result = 1 Then
                Me.Cmb_CarUpD.BackColor = Color.FromArgb(179, 210, 182)
                Me.Cmb_CarUpD.Enabled = True
                UpdateOK = True
            Else
                Me.Cmb_CarUpD.BackColor = Color.Transparent
                Me.Cmb_CarUpD.Enabled = False
            End If
            result = FileAction(PfadFile1, "exist")
            If result = 1 Then
                Me.Cmb_KategorieUpD.BackColor = Color.FromArgb(179, 210, 182)
                Me.Cmb_KategorieUpD.Enabled = True
                UpdateOK = True
            Else
                Me.Cmb_KategorieUpD.BackColor = Color.Transparent
                Me.Cmb_KategorieUpD.Enabled = False
            End If
            result = FileAction(PfadFile2, "exist")
            If result = 1 Then
                Me.Cmb_CupsUpD.BackColor = Color.FromArgb(179, 210, 182)
                Me.Cmb_CupsUpD.Enabled = True
                UpdateOK = True
            Else
                Me.Cmb_CupsUpD.BackColor = Color.Transparent
                Me.Cmb_CupsUpD.Enabled = False
            End If
            result = FileAction(PfadFile3, "exist")
            If result = 1 Then
                Me.Cmb_NationUpD.BackColor = Color.FromArgb(179, 210, 182)
                Me.Cmb_NationUpD.Enabled = True
                UpdateOK = True
            Else
                Me.Cmb_NationUpD.BackColor = Color.Transparent
                Me.Cmb_NationUpD.Enabled = False
            End If
            result = FileAction(PfadFile4, "exist")
            If result = 1 Then
                Me.Cmb_TrackUpD.BackColor = Color.FromArgb(179, 210, 182)
                Me.Cmb_TrackUpD.Enabled = True
                UpdateOK = True
            Else
                Me.Cmb_TrackUpD.BackColor = Color.Transparent
                Me.Cmb_TrackUpD.Enabled = False
            End If
            Return UpdateOK
        Catch ex As Exception

        End Try
    End Function
    ''' <summary>
    ''' Passes the selected List_Backup entry name to DBLoad after a Yes. In this form's code,
    ''' List_Backup is filled only by BackupRead after Cmb_DatenBackup, so until then nothing can be
    ''' selected.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim result As DialogResult
        Dim filename As String

        If List_Backup.SelectedItem Is Nothing Then
            MessageBox.Show(My.Resources.Resources_Lang.backupload3, "ACC ServerManager")
            Exit Sub
        End If
        filename = List_Backup.SelectedItem

        result = MessageBox.Show(My.Resources.Resources_Lang.backupload4 + vbLf + filename, "ACC ServerManager", MessageBoxButtons.YesNo)
        If result <> DialogResult.Yes Then
            Exit Sub
        End If
        DBLoad(filename)


    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

    End Sub

    ''' <summary>
    ''' Opens the connection, adds the column Test to the Version table only when DBFieldExists
    ''' reports it missing, and closes again. Running it twice therefore does not try to add the
    ''' column a second time.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim xTabelle As String
        Dim xNewField As String

        xTabelle = "Version"
        xNewField = "Test"

        DBConnect()
        If DBFieldExists(xTabelle, xNewField) = False Then
            DBInsertColum("ALTER TABLE " + xTabelle + " ADD " + xNewField + " TEXT(20); ")
        End If
        DBConnectClose()

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click

        DBInsertDaten("Version")

    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click

        DBDatenUpdate("Version")

    End Sub

    ''' <summary>
    ''' Reads name.png from the fixed folder, converts it with ImageToBase64 and writes the text to
    ''' name.txt beside it, where Button8 and Button9 read it back. The Using block disposes the
    ''' image, which releases the file lock Image.FromFile holds.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Dim ImageName As String
        Dim ImagePfad As String
        Dim ImageType As String
        Dim Base64Code As String
        Dim DateiName As String

        'To Base64 image converter
        ImageType = ".png"
        ImagePfad = "d:\GrafikRennstrecken\"
        ImageName = txt_BName.Text
        DateiName = ImagePfad + ImageName + ".txt"
        Using SrcImage As Image = Image.FromFile(ImagePfad + ImageName + ImageType)
            Base64Code = ImageToBase64(SrcImage)
        End Using
        txt_B64Code.Text = Base64Code

        ' The final False overwrites, so converting the same image twice leaves one Base64 copy in
        ' the file.
        My.Computer.FileSystem.WriteAllText(DateiName, Base64Code, False)

    End Sub
    ''' <summary>
    ''' Reverse of Button6: reads name.txt from the same folder, decodes it with Base64ToImage and
    ''' shows the picture. The label shows the typed name so the picture can be matched to its
    ''' source file.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        Dim ImageName As String
        Dim ImagePfad As String
        Dim ImageType As String
        Dim Base64File As Image
        Dim DateiName As String

        ImageType = ".txt"
        ImagePfad = "D:\GrafikRennstrecken\"
        ImageName = txt_BName.Text
        DateiName = ImagePfad + ImageName + ImageType
        Lab_Image.Text = ImageName
        '
        'TextCode to bmp
        '
        Base64File = Base64ToImage(My.Computer.FileSystem.ReadAllText(DateiName))
        PictureBox1.Image = Base64File
        PictureBox1.Refresh()

    End Sub


    ''' <summary>
    ''' Packs the Base64 text of 19 fixed track names into TAB_ImageTrack and writes that table to
    ''' TBImage.xml. Each name needs a text file made by Button6. A missing one makes ReadAllText
    ''' throw, and the XML is then not written.
    ''' </summary>
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        Dim GBase64_TBImage As DSet_LBErgebnis.TAB_ImageTrackDataTable = Me.DSet_LBErgebnis.TAB_ImageTrack
        Dim ImagePfad As String
        Dim Base64Code As String
        Dim ImageName As String
        Dim i As Integer
        Dim strPfadFile As String
        Dim ImageType As String

        Dim arrImg() As String = _
                       {"Barcelona", "Brands_Hatch", "Hungaroring", "Imola", _
                        "Kyalami", "Laguna_Seca", "Misano", "Monza", "Mount_Panorama", _
                        "Nurburgring", "Paul_Ricard", "Silverstone", "Spa", "Suzuka", _
                        "Zandfoort", "Zolder", "Donington_Park", "Oulton_Park", "Snetterton"}
        '
        ' Create new DataRow objects and add to DataTable.
        '
        ImageType = ".txt"
        ImagePfad = "D:\GrafikRennstrecken\"
        ' Clearing the table first means repeated runs give one row per track instead of adding to
        ' rows from an earlier run.
        GBase64_TBImage.Clear()

        ' GetUpperBound(0) is 18 for the 19 names, so the loop visits every entry once, in array
        ' order, which is also the row order in the XML.
        For i = 0 To arrImg.GetUpperBound(0)
            ImageName = arrImg(i)
            strPfadFile = ImagePfad + ImageName + ImageType

            Base64Code = My.Computer.FileSystem.ReadAllText(strPfadFile)
            Dim Row As DataRow = GBase64_TBImage.NewRow()
            Row("ImageName") = arrImg(i)
            Row("B64Code") = Base64Code
            GBase64_TBImage.Rows.Add(Row)
        Next
        strPfadFile = "D:\GrafikRennstrecken\TBImage.xml"
        GBase64_TBImage.WriteXml(strPfadFile)

    End Sub

    Private Sub Cmb_DBService_Click(sender As Object, e As EventArgs) Handles Cmb_DBService.Click

        DBKompRep()
    End Sub

    ''' <summary>
    ''' Writes a test protocol into RTF_Box1 and saves it as GlobPfad\DBTestProtokoll.rtf. Only the
    ''' GlobDBVersion values -1, 4100, 4200, 4300, 4400 and 4410 are tested; for any other value the
    ''' protocol holds just the start and finish lines.
    ''' </summary>
    Private Sub Cmb_DBTest_Click(sender As Object, e As EventArgs) Handles Cmb_DBTest.Click
        ' Four flags, indices 0 to 3. Versions 4300, 4400 and 4410 share slot 3, and the second If
        ' chain reads the slot the first chain wrote for the same version.
        Dim DBTablesVaild(3) As Boolean
        Dim ProtokollText As String

        Me.RTF_Box1.Clear()
        Me.RTF_Box1.SelectAll()
        ' The tab stop is 200 pixels and is set before any text is appended.
        Me.RTF_Box1.SelectionTabs = New Integer() {200}
        ProtokollText = My.Resources.Resources_Lang.DBTestStart
        Me.RTF_Box1.AppendText(ProtokollText + Environment.NewLine)
        Me.RTF_Box1.AppendText(" " + Environment.NewLine)

        ProtokollText = My.Resources.Resources_Lang.DBTabletestStart
        Me.RTF_Box1.AppendText(ProtokollText + Environment.NewLine)
        'Test ob DB Tabellen Akuell
        If GlobDBVersion = -1 Then
            DBTablesVaild(0) = DBTablesValidStd()
            If DBTablesVaild(0) = True Then
                ProtokollText = My.Resources.Resources_Lang.DBTableTestOK + " Std"
                Me.RTF_Box1.AppendText(ProtokollText + Environment.NewLine)
            End If
        ElseIf GlobDBVersion = 4100 Then


            DBTablesVaild(1) = DBTablesValid4100()
            If DBTablesVaild(1) = True Then
                ProtokollText = My.Resources.Resources_Lang.DBTableTestOK + " 4100"
                Me.RTF_Box1.AppendText(ProtokollText + Environment.NewLine)
            End If
        ElseIf GlobDBVersion = 4200 Then


            DBTablesVaild(2) = DBTablesValid4100()
            If DBTablesVaild(2) = True Then
                ProtokollText = My.Resources.Resources_Lang.DBTableTestOK + " 4200"
                Me.RTF_Box1.AppendText(ProtokollText + Environment.NewLine)
            End If
        ElseIf GlobDBVersion = 4300 Then


            DBTablesVaild(3) = DBTablesValid4300()
            If DBTablesVaild(3) = True Then
                ProtokollText = My.Resources.Resources_Lang.DBTableTestOK + " 4300"
                Me.RTF_Box1.AppendText(ProtokollText + Environment.NewLine)
            End If
        ElseIf GlobDBVersion = 4400 Then


            DBTablesVaild(3) = DBTablesValid4300()
            If DBTablesVaild(3) = True Then
                ProtokollText = My.Resources.Resources_Lang.DBTableTestOK + " 4400"
                Me.RTF_Box1.AppendText(ProtokollText + Environment.NewLine)
            End If
        ElseIf GlobDBVersion = 4410 Then


            DBTablesVaild(3) = DBTablesValid4300()    'Repair Table 4410 changed nothing compare with 4400 DB Version
            If DBTablesVaild(3) = True Then
                ProtokollText = My.Resources.Resources_Lang.DBTableTestOK + " 4410"
                Me.RTF_Box1.AppendText(ProtokollText + Environment.NewLine)
            End If
        End If
        ' The column-count check runs only when the table check for the same version returned
        ' True. A failed table check therefore adds no OK line and no column check to the
        ' protocol.
        If GlobDBVersion = -1 Then


            If DBTablesVaild(0) = True Then
                Me.RTF_Box1.AppendText(" " + Environment.NewLine)
                ProtokollText = My.Resources.Resources_Lang.DBcolumCountTestStart
                Me.RTF_Box1.AppendText(ProtokollText + Environment.NewLine)
                TableColumCountValidStd()
            End If
        ElseIf GlobDBVersion = 4100 Then


            If DBTablesVaild(1) = True Then
                Me.RTF_Box1.AppendText(" " + Environment.NewLine)
                ProtokollText = My.Resources.Resources_Lang.DBcolumCountTestStart
                Me.RTF_Box1.AppendText(ProtokollText + Environment.NewLine)
                TableColumCountValid4100()
            End If
        ElseIf GlobDBVersion = 4200 Then


            If DBTablesVaild(2) = True Then
                Me.RTF_Box1.AppendText(" " + Environment.NewLine)
                ProtokollText = My.Resources.Resources_Lang.DBcolumCountTestStart
                Me.RTF_Box1.AppendText(ProtokollText + Environment.NewLine)
                TableColumCountValid4200()
            End If
        ElseIf GlobDBVersion = 4300 Then


            If DBTablesVaild(3) = True Then
                Me.RTF_Box1.AppendText(" " + Environment.NewLine)
                ProtokollText = My.Resources.Resources_Lang.DBcolumCountTestStart
                Me.RTF_Box1.AppendText(ProtokollText + Environment.NewLine)
                TableColumCountValid4300()
            End If
        ElseIf GlobDBVersion = 4400 Then


            If DBTablesVaild(3) = True Then
                Me.RTF_Box1.AppendText(" " + Environment.NewLine)
                ProtokollText = My.Resources.Resources_Lang.DBcolumCountTestStart
                Me.RTF_Box1.AppendText(ProtokollText + Environment.NewLine)
                TableColumCountValid4400()
            End If
        ElseIf GlobDBVersion = 4410 Then


            If DBTablesVaild(3) = True Then
                Me.RTF_Box1.AppendText(" " + Environment.NewLine)
                ProtokollText = My.Resources.Resources_Lang.DBcolumCountTestStart
                Me.RTF_Box1.AppendText(ProtokollText + Environment.NewLine)
                TableColumCountValid4410()
            End If
        End If

        ProtokollText = My.Resources.Resources_Lang.DBTestFinish
        Me.RTF_Box1.AppendText(" " + Environment.NewLine)
        Me.RTF_Box1.AppendText(ProtokollText + Environment.NewLine)
        ' SaveFile replaces an existing file, so only the latest run's protocol is kept on disk.
        Me.RTF_Box1.SaveFile(GlobPfad & "\DBTestProtokoll.rtf", RichTextBoxStreamType.RichText)
    End Sub

    Private Sub Cmb_TBFieldsValid_Click(sender As Object, e As EventArgs) Handles Cmb_TBFieldsValid.Click


    End Sub

    ''' <summary>
    ''' The checks are separate Ifs, each reading GlobDBVersion at that moment, so if a dialog
    ''' raises the version, a later check can open the next dialog in the same click. For example,
    ''' -1 passes the first test (-1 &gt;= -1 and -1 &lt; 4200). Afterwards DBVPrüfen re-evaluates
    ''' the lock and the backup list is reread.
    ''' </summary>
    Private Sub Cmb_DBRelease_Click(sender As Object, e As EventArgs) Handles Cmb_DBRelease.Click


        If GlobDBVersion >= -1 And GlobDBVersion < 4200 Then
            Dialog_DBUpdate_4200.ShowDialog()
        End If
        If GlobDBVersion = 4200 And GlobDBVersion < GlobDBVersionNew Then
            Dialog_DBUpdate_4300.ShowDialog()
        End If
        If GlobDBVersion = 4300 And GlobDBVersion < GlobDBVersionNew Then
            Dialog_DBUpdate_4400.ShowDialog()
        End If
        If GlobDBVersion = 4400 And GlobDBVersion < GlobDBVersionNew Then
            Dialog_DBUpdate_4400.ShowDialog()
        End If
        If GlobDBVersion = 4410 And GlobDBVersion < GlobDBVersionNew Then
            Dialog_DBUpdate_5000.ShowDialog()
        End If
        Me.Refresh()
        DBVPrüfen()
        DBBackupFilesList()

    End Sub
    ''' <summary>
    ''' Builds the expected key from the fourth dash-separated part of GlobLizenzSerial, the current
    ''' day of the month and the suffix _PH, and compares it with the text in txt_SupportKey. For a
    ''' serial A-B-C-D-E on the 7th, the expected entry is D_7_PH. The day has no leading zero and
    ''' follows the local clock. GlobLizenzSerial needs at least five parts or the indexing throws.
    ''' The result is OK or FAIL.
    ''' </summary>
    Private Function SupportKey() As String
        Dim UserSupportKey As String
        Dim KeyPart As String()
        Dim PartSerial(4) As String
        Dim Int_UserKeyName As String
        Dim Int_ACCMKey As String
        Dim Int_Day As Integer

        Int_Day = Date.Now.Day
        UserSupportKey = txt_SupportKey.Text
        KeyPart = GlobLizenzSerial.Split("-"c)
        PartSerial(0) = KeyPart(0)
        PartSerial(1) = KeyPart(1)
        PartSerial(2) = KeyPart(2)
        Int_UserKeyName = KeyPart(3)
        PartSerial(4) = KeyPart(4)
        Int_ACCMKey = Int_UserKeyName & "_" & Int_Day & "_PH"
        If UserSupportKey = Int_ACCMKey Then
            SupportKey = "OK"
        Else
            SupportKey = "FAIL"
        End If
        Return SupportKey
    End Function

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click


        DBPwSet()
    End Sub


End Class
End Namespace
