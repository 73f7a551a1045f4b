' Maintains the local application database from one window: it shows the current and required
' schema version, manages backup files, applies reference-data update files, runs schema tests and
' hosts maintenance buttons. Load fills the backup file list, compares GlobDBVersion with
' GlobDBVersionNew and locks the main-window menus while an upgrade is pending. It then looks for
' update files under GlobPfad and then GlobCommonData, and stores the root it found in GlobDocAll,
' which the update buttons read later. Handlers that change the database re-read the version and
' call DBVPrüfen again, so the menu lock follows the new state.
Imports System.Globalization
Imports System.IO
Imports System.Threading
Imports AccServerManagerVX.DSet_LBErgebnis
Imports AccServerManagerVX.DSet_BackupTableAdapters


Namespace AccServerManagerVX
Public Class Form_Datenbank

    ''' <summary>
    ''' Sets the thread's UI culture from GlobLanguage before the designer code runs. Localized
    ''' control texts and later My.Resources.Resources_Lang lookups on this thread then come out in
    ''' that language. Any value other than "DE" or "EN" leaves the culture the thread already had.
    ''' </summary>
    Public Sub New()
        Select Case GlobalV.GlobLanguage
            Case "DE"
                Thread.CurrentThread.CurrentUICulture = New CultureInfo("de")
            Case "EN"
                Thread.CurrentThread.CurrentUICulture = New CultureInfo("en")
        End Select

        ' Must stay after the culture switch. Control texts load here, and moving this call up
        ' would build them in the previous culture.
        Me.InitializeComponent()
    End Sub

    Private Sub Form_Datenbank_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim NDSet_Backup As New DSet_Backup
        Dim DSet_Backup_ACCBopLawsTA As New DSet_BackupTableAdapters.ACCBopLawsTA

        ' The backup list fills first. DBVPrüfen then sets the version labels and locks or unlocks
        ' the Frm_Main toolstrips.
        Call DBBackupFilesList()
        Call DBVPrüfen()

        ' The form's tooltips follow the global setting, which is read once per load.
        If GlobalV.GlobToolTipSet = True Then
            ToolTip1.Active = True
        Else
            ToolTip1.Active = False
        End If

        ' GlobPfad\DBUpdate is checked first. GlobCommonData\DBUpdate is checked only when the
        ' first check reports no update file, and its button states then replace the first ones.
        ' GlobDocAll is set to whichever root had a file, and the Cmb_*UpD handlers build their
        ' paths from it. If neither root has a file, GlobDocAll keeps its previous value.
        If DBUpdateCheck1() Then
            GlobalV.GlobDocAll = GlobalV.GlobPfad
        Else

            If DBUpdateCheck2() Then
                GlobalV.GlobDocAll = GlobalV.GlobCommonData
            End If

        End If


    End Sub

#Region "DB Verwaltung Funktionen"

    ''' <summary>
    ''' Chooses between two UI states by comparing numbers. For example, current 5400 and required
    ''' 5530 shows the new-version labels and Cmb_DBRelease and disables the main menus. When the
    ''' values are equal, or the current one is higher, everything is hidden and the menus are
    ''' enabled again.
    ''' </summary>
    Private Sub DBVPrüfen()

        Lab_DBAktuell.Text = GlobalV.GlobDBVersion

        If GlobalV.GlobDBVersion < GlobalV.GlobDBVersionNew Then
            Lab_DBN.Visible = True
            Lab_DBNeu.Text = GlobalV.GlobDBVersionNew
            Lab_DBNeu.Visible = True
            Lab_DBNeuInfo.Visible = True
            Cmb_DBRelease.Visible = True
            Call ACCSMMenueSperren()
        Else
            Lab_DBN.Visible = False
            Lab_DBNeu.Visible = False
            Lab_DBNeuInfo.Visible = False
            Cmb_DBRelease.Visible = False
            Call ACCSMMenueEntSperren()
        End If


    End Sub

    ''' <summary>
    ''' Disables the Server, Eingangsliste, Leaderboard and eSports entries of Frm_Main's toolstrip
    ''' while the schema is older than required. Keep this list in step with ACCSMMenueEntSperren.
    ''' </summary>
    Private Sub ACCSMMenueSperren()

        Frm_Main.ToolStrip_Server.Enabled = False
        Frm_Main.ToolStrip_Eingangsliste.Enabled = False
        Frm_Main.ToolStrip_Leaderboard.Enabled = False
        Frm_Main.ToolStrip_eSports.Enabled = False

    End Sub

    ''' <summary>
    ''' Reverses ACCSMMenueSperren entry for entry. Any toolstrip item added to one method must be
    ''' added to the other, or it stays locked or unlocked after an upgrade.
    ''' </summary>
    Private Sub ACCSMMenueEntSperren()

        Frm_Main.ToolStrip_Server.Enabled = True
        Frm_Main.ToolStrip_Eingangsliste.Enabled = True
        Frm_Main.ToolStrip_Leaderboard.Enabled = True
        Frm_Main.ToolStrip_eSports.Enabled = True

    End Sub

    ''' <summary>
    ''' Public, so other forms can refresh this list after writing into GlobPfad\DBBackupFiles. The
    ''' list is cleared first so repeated calls do not append duplicates.
    ''' </summary>
    Public Sub DBBackupFilesList()
        Dim OrdnerPfad As String = GlobalV.GlobPfad & "\DBBackupFiles"

        List_DBBackupFiles.Items.Clear()
        Call FillFilelist(OrdnerPfad, List_DBBackupFiles)
    End Sub

    ''' <summary>
    ''' Deletes the selected backup file after a Yes/No confirmation. With nothing selected it shows
    ''' a hint and does nothing.
    ''' </summary>
    Private Sub Cmb_DBFileDelete_Click(sender As Object, e As EventArgs) Handles Cmb_DBFileDelete.Click
        Dim Dateiname As String
        Dim Datei As String

        If List_DBBackupFiles.SelectedItem Is Nothing Then
            MessageBox.Show(My.Resources.Resources_Lang.backupload3, "ACC ServerManager")
            Exit Sub

        End If

        ' The list holds bare file names, so the full path is rebuilt here against the same folder
        ' DBBackupFilesList scans.
        Dateiname = List_DBBackupFiles.SelectedItem.ToString()
        Datei = GlobalV.GlobPfad & "\DBBackupFiles\" & Dateiname

        ' The empty Yes case falls through to the deletion below, and only No leaves the handler.
        Select Case MessageBox.Show(My.Resources.Resources_Lang.backupload5 & vbLf & Dateiname, "ACC ServerManager", MessageBoxButtons.YesNo)
            Case DialogResult.Yes
            Case DialogResult.No
                Exit Sub
        End Select

        ' FileAction reports a successful delete as 3. Any other code shows the error text, and
        ' the list is re-read in both cases so it matches the folder.
        If FileAction(Datei, "delete") <> 3 Then
            MessageBox.Show(My.Resources.Resources_Lang.backupload7)
        End If

        Call DBBackupFilesList()

    End Sub

    ''' <summary>
    ''' Writes a backup of the current database. A False result only shows the error text, and the
    ''' list is refreshed either way so a new file appears.
    ''' </summary>
    Private Sub Cmb_DBFileSave_Click(sender As Object, e As EventArgs) Handles Cmb_DBFileSave.Click

        If Not (DBFileSave()) Then
            MessageBox.Show(My.Resources.Resources_Lang.backupdberror)
        End If

        Call DBBackupFilesList()


    End Sub

    ''' <summary>
    ''' Imports data from a version-4 database after confirmation and after the import options are
    ''' chosen. The current database is saved as a backup file before DBV4FileImport runs. A failed
    ''' save shows its message but does not stop the import.
    ''' </summary>
    Private Sub Cmb_DBimportV4_Click(sender As Object, e As EventArgs) Handles Cmb_DBimportV4.Click
        Dim ImportV4Check As DialogResult

        ImportV4Check = MessageBox.Show(My.Resources.Resources_Lang.importdbv4, "ACC ServerManager", MessageBoxButtons.YesNo)
        If ImportV4Check <> DialogResult.Yes Then
            Exit Sub
        Else
            ImportOptionenV4()
        End If

        If Not (DBFileSave()) Then
            MessageBox.Show(My.Resources.Resources_Lang.backupdberror)
        End If
        If Not (DBV4FileImport()) Then
            MessageBox.Show(My.Resources.Resources_Lang.backupdberror)
        End If

        Call DBBackupFilesList()
        ' The import can change the schema version, so it is read back from the database before
        ' DBVPrüfen decides whether to lock the menus.
        GlobalV.GlobDBVersion = DBVersionRead()

        Me.Refresh()

        Call DBVPrüfen()

    End Sub

    ''' <summary>
    ''' Restores the selected backup file after confirmation. DBFileResave receives only the bare
    ''' file name. The success message is shown right after the call without checking a result.
    ''' </summary>
    Private Sub Cmb_DBFileResave_Click(sender As Object, e As EventArgs) Handles Cmb_DBFileResave.Click
        Dim Dateiname As String

        If List_DBBackupFiles.SelectedItem Is Nothing Then
            MessageBox.Show(My.Resources.Resources_Lang.backupload3, "ACC ServerManager")
            Exit Sub

        End If

        Dateiname = List_DBBackupFiles.SelectedItem.ToString()

        Select Case MessageBox.Show(My.Resources.Resources_Lang.backupload4 & vbLf & Dateiname, "ACC ServerManager", MessageBoxButtons.YesNo)
            Case DialogResult.Yes
                Call DBFileResave(Dateiname)
                MessageBox.Show(My.Resources.Resources_Lang.backupread & vbLf & Dateiname, "ACC ServerManager")
            Case DialogResult.No
                Exit Sub
        End Select

        ' A restored file can carry a different schema version, so the stored value is re-read and
        ' the upgrade labels and menu lock are evaluated again.
        GlobalV.GlobDBVersion = DBVersionRead()

        Me.Refresh()

        Call DBVPrüfen()

    End Sub
#End Region

#Region "Backup Funktionen"

    ''' <summary>
    ''' Lists only files matching DBBackup*.xml in GlobPfad\DBBackup. If the folder is missing, the
    ''' list stays empty.
    ''' </summary>
    Private Sub BackupRead()
        Dim Pfad As String = GlobalV.GlobPfad & "\DBBackup\"
        Dim Files As String()
        Dim Fileitem As String
        Dim fi As FileInfo
        Dim RetCode As Integer

        List_Backup.Items.Clear()

        RetCode = DirAction(Pfad, "exist")
        If RetCode = 1 Then
            Files = System.IO.Directory.GetFiles(Pfad, "DBBackup*.xml")
            For Each Fileitem In Files
                ' FileInfo is used only to strip the folder. List_Backup therefore holds bare
                ' names, which Button2 passes unchanged to DBLoad.
                fi = New FileInfo(Fileitem)
                List_Backup.Items.Add(fi.Name)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Saves the data and then re-reads List_Backup so it matches the DBBackup folder afterwards.
    ''' </summary>
    Private Sub Cmb_DatenBackup_Click(sender As Object, e As EventArgs) Handles Cmb_DatenBackup.Click

        DBSave()
        Call BackupRead()

    End Sub

    ''' <summary>
    ''' Loads the fixed file name "DBBackup.xml" through DBLoad. Only an explicit Yes reaches the
    ''' load, because No and every other result exit.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click

        Select Case MessageBox.Show(My.Resources.Resources_Lang.backupload1, "ACC ServerManager", MessageBoxButtons.YesNo)
            Case DialogResult.Yes
            Case DialogResult.No
                Exit Sub
            Case Else
                Exit Sub
        End Select

        DBLoad("DBBackup.xml")

    End Sub

#End Region

#Region "Update Funktionen"

    ''' <summary>
    ''' Steps, in order: support-key check, load the file, empty the table, insert its rows, delete
    ''' the file. Rows read by ReadXml are in the Added state, so Update inserts them all. Any
    ''' exception shows its message and exits; only one from Update leaves the table empty.
    ''' </summary>
    Private Sub Cmb_CarUpD_Click(sender As Object, e As EventArgs) Handles Cmb_CarUpD.Click
        Dim Pfad As String
        Dim ACCCarsUpDTable As DataTable

        ' Each update handler is gated by the support key entered on this form. Any result other
        ' than "FAIL" lets the update run.
        If SupportKey() = "FAIL" Then
            MessageBox.Show("No valid Support ID", "ACC-ServerManager")
            Exit Sub
        End If

        Try

            ' GlobDocAll was chosen in Form_Datenbank_Load as the root whose DBUpdate folder held
            ' update files.
            Pfad = GlobalV.GlobDocAll & "\DBUpdate\" & "DBCarsUpdate.xml"
            Dim NDSet_Backup As New DSet_Backup
            Dim DSet_Backup_CarsTA As New DSet_BackupTableAdapters.DataCarsTA
            ' The typed table object is taken before ReadXml. ReadXml fills the tables of this
            ' same dataset, so the reference holds the file's rows when Update runs.
            ACCCarsUpDTable = NDSet_Backup.Tables("DataCars")

            NDSet_Backup.ReadXml(Pfad)
            ' The stored rows are removed first, so the file replaces the table's contents instead
            ' of merging into them.
            DSet_Backup_CarsTA.DeleteAll()
            DSet_Backup_CarsTA.Update(CType(ACCCarsUpDTable, DSet_Backup.DataCarsDataTable))

            ' Removing the file keeps DBUpdateCheck1 and DBUpdateCheck2 from offering the same
            ' update again on the next load. The return code is not checked.
            FileAction(Pfad, "delete")

            ' Clears the highlight set by the update checks and disables the button, so the file
            ' cannot be applied twice during this session.
            Cmb_CarUpD.BackColor = Color.Transparent
            Cmb_CarUpD.Enabled = False

            MessageBox.Show(My.Resources.Resources_Lang.backupload2, "ACC-ServerManager")

        Catch ACCCarsUpcEx As Exception

            MessageBox.Show(ACCCarsUpcEx.Message, "ACC-ServerManager")
            Exit Sub

        End Try

    End Sub

    ''' <summary>
    ''' Same sequence as the car update, for DataNation and DBNationenUpdate.xml. With strings, +
    ''' concatenates like &amp;, so GlobDocAll "C:\Data" gives
    ''' "C:\Data\DBUpdate\DBNationenUpdate.xml".
    ''' </summary>
    Private Sub Cmb_NationUpD_Click(sender As Object, e As EventArgs) Handles Cmb_NationUpD.Click
        Dim Pfad As String
        Dim ACCNationUpDTable As DataTable

        If SupportKey() = "FAIL" Then
            MessageBox.Show("No valid Support ID", "ACC-ServerManager")
            Exit Sub
        End If

        Try
            Pfad = GlobalV.GlobDocAll + "\DBUpdate\" + "DBNationenUpdate.xml"
            Dim NDSet_Backup As New DSet_Backup
            Dim DSet_Backup_NationTA As New DSet_BackupTableAdapters.DataNationTA
            ACCNationUpDTable = NDSet_Backup.Tables("DataNation")

            NDSet_Backup.ReadXml(Pfad)
            DSet_Backup_NationTA.DeleteAll()
            DSet_Backup_NationTA.Update(CType(ACCNationUpDTable, DSet_Backup.DataNationDataTable))

            FileAction(Pfad, "delete")


            Cmb_NationUpD.BackColor = Color.Transparent
            Cmb_NationUpD.Enabled = False

            MessageBox.Show(My.Resources.Resources_Lang.backupload2, "ACC-ServerManager")

        Catch ACCNationUpDEx As Exception

            MessageBox.Show(ACCNationUpDEx.Message, "ACC-ServerManager")
            Exit Sub

        End Try
    End Sub

    ''' <summary>
    ''' Same sequence as the car update, for DataCat, read from DBKategorieUpdate.xml.
    ''' </summary>
    Private Sub Cmb_KategorieUpD_Click(sender As Object, e As EventArgs) Handles Cmb_KategorieUpD.Click
        Dim Pfad As String
        Dim ACCCatUpDTable As DataTable

        If SupportKey() = "FAIL" Then
            MessageBox.Show("No valid Support ID", "ACC-ServerManager")
            Exit Sub
        End If

        Try
            Pfad = GlobalV.GlobDocAll + "\DBUpdate\" + "DBKategorieUpdate.xml"
            Dim NDSet_Backup As New DSet_Backup
            Dim DSet_Backup_CatTA As New DSet_BackupTableAdapters.DataCatTA
            ACCCatUpDTable = NDSet_Backup.Tables("DataCat")

            NDSet_Backup.ReadXml(Pfad)
            DSet_Backup_CatTA.DeleteAll()
            DSet_Backup_CatTA.Update(CType(ACCCatUpDTable, DSet_Backup.DataCatDataTable))

            FileAction(Pfad, "delete")

            Cmb_KategorieUpD.BackColor = Color.Transparent
            Cmb_KategorieUpD.Enabled = False

            MessageBox.Show(My.Resources.Resources_Lang.backupload2, "ACC-ServerManager")

        Catch ACCCatUpDEx As Exception

            MessageBox.Show(ACCCatUpDEx.Message, "ACC-ServerManager")
            Exit Sub

        End Try
    End Sub

    ''' <summary>
    ''' Same sequence as the car update, for DataCups, read from DBCupsUpdate.xml.
    ''' </summary>
    Private Sub Cmb_CupsUpD_Click(sender As Object, e As EventArgs) Handles Cmb_CupsUpD.Click
        Dim Pfad As String
        Dim ACCCupsUpDTable As DataTable

        If SupportKey() = "FAIL" Then
            MessageBox.Show("No valid Support ID", "ACC-ServerManager")
            Exit Sub
        End If

        Try
            Pfad = GlobalV.GlobDocAll + "\DBUpdate\" + "DBCupsUpdate.xml"
            Dim NDSet_Backup As New DSet_Backup
            Dim DSet_Backup_CupsTA As New DSet_BackupTableAdapters.DataCupsTA
            ACCCupsUpDTable = NDSet_Backup.Tables("DataCups")

            NDSet_Backup.ReadXml(Pfad)
            DSet_Backup_CupsTA.DeleteAll()
            DSet_Backup_CupsTA.Update(CType(ACCCupsUpDTable, DSet_Backup.DataCupsDataTable))

            FileAction(Pfad, "delete")

            Cmb_CupsUpD.BackColor = Color.Transparent
            Cmb_CupsUpD.Enabled = False

            MessageBox.Show(My.Resources.Resources_Lang.backupload2, "ACC-ServerManager")

        Catch ACCCupsUpDEx As Exception

            MessageBox.Show(ACCCupsUpDEx.Message, "ACC-ServerManager")
            Exit Sub

        End Try
    End Sub

    ''' <summary>
    ''' Same sequence as the car update, except that the target is the ACCTracks table and the file
    ''' is DBTracksUpdate.xml.
    ''' </summary>
    Private Sub Cmb_TrackUpD_Click(sender As Object, e As EventArgs) Handles Cmb_TrackUpD.Click
        Dim Pfad As String
        Dim ACCTrackUpDTable As DataTable

        If SupportKey() = "FAIL" Then
            MessageBox.Show("No valid Support ID", "ACC-ServerManager")
            Exit Sub
        End If

        Try
            Pfad = GlobalV.GlobDocAll + "\DBUpdate\" + "DBTracksUpdate.xml"
            Dim NDSet_Backup As New DSet_Backup
            Dim DSet_Backup_TracksTA As New DSet_BackupTableAdapters.ACCTracksTA
            ACCTrackUpDTable = NDSet_Backup.Tables("ACCTracks")

            NDSet_Backup.ReadXml(Pfad)
            DSet_Backup_TracksTA.DeleteAll()
            DSet_Backup_TracksTA.Update(CType(ACCTrackUpDTable, DSet_Backup.ACCTracksDataTable))

            FileAction(Pfad, "delete")

            Cmb_TrackUpD.BackColor = Color.Transparent
            Cmb_TrackUpD.Enabled = False

            MessageBox.Show(My.Resources.Resources_Lang.backupload2, "ACC-ServerManager")

        Catch ACCTrackUpDEx As Exception

            MessageBox.Show(ACCTrackUpDEx.Message, "ACC-ServerManager")
            Exit Sub

        End Try
    End Sub

    ''' <summary>
    ''' Looks for the five update files under GlobPfad\DBUpdate and enables and highlights each
    ''' button whose file exists. It returns True when at least one file is present. RetValue starts
    ''' False, so a folder with none of the files returns False. If the folder is missing, all five
    ''' buttons are disabled but their colours are left as they were. An exception is swallowed, and
    ''' the function then reaches End Function and returns False.
    ''' </summary>
    Private Function DBUpdateCheck1() As Boolean

        Dim DBACCCarsUpDFile As String
        Dim DBACCCatUpDFile As String
        Dim DBACCCupsUpDFile As String
        Dim DBACCNationUpDFile As String
        Dim DBACCTrackUpDFile As String
        Dim Pfad As String
        Dim CarFile As String
        Dim CatFile As String
        Dim CupsFile As String
        Dim NatFile As String
        Dim TracksFile As String
        Dim RetCode As Integer
        Dim RetValue As Boolean

        DBACCCarsUpDFile = "DBCarsUpdate.xml"
        DBACCCatUpDFile = "DBKategorieUpdate.xml"
        DBACCCupsUpDFile = "DBCupsUpdate.xml"
        DBACCNationUpDFile = "DBNationenUpdate.xml"
        DBACCTrackUpDFile = "DBTracksUpdate.xml"

        Try
            Pfad = GlobalV.GlobPfad & "\DBUpdate\"

            ' DirAction returns 0 when the folder does not exist.
            RetCode = DirAction(Pfad, "exist")
            If RetCode = 0 Then
                Cmb_CarUpD.Enabled = False
                Cmb_KategorieUpD.Enabled = False
                Cmb_CupsUpD.Enabled = False
                Cmb_NationUpD.Enabled = False
                Cmb_TrackUpD.Enabled = False
                RetValue = False
                Return RetValue
            End If

            CarFile = Pfad & "\" & DBACCCarsUpDFile
            CatFile = Pfad & "\" & DBACCCatUpDFile
            CupsFile = Pfad & "\" & DBACCCupsUpDFile
            NatFile = Pfad & "\" & DBACCNationUpDFile
            TracksFile = Pfad & "\" & DBACCTrackUpDFile

            ' FileAction returns 1 for an existing file. Each of the five files is checked on its
            ' own, so any mix of buttons can end up enabled.
            RetCode = FileAction(CarFile, "exist")
            If RetCode = 1 Then
                ' The RGB tint (179, 210, 182) marks a button with a pending file, and
                ' Color.Transparent removes it again. The nested CType calls only turn the
                ' constants into Integer arguments.
                Cmb_CarUpD.BackColor = Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(182, Byte), Integer))
                Cmb_CarUpD.Enabled = True
                RetValue = True
            Else
                Cmb_CarUpD.BackColor = Color.Transparent
                Cmb_CarUpD.Enabled = False
            End If


            RetCode = FileAction(CatFile, "exist")
            If RetCode = 1 Then
                Cmb_KategorieUpD.BackColor = Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(182, Byte), Integer))
                Cmb_KategorieUpD.Enabled = True
                RetValue = True
            Else
                Cmb_KategorieUpD.BackColor = Color.Transparent
                Cmb_KategorieUpD.Enabled = False
            End If

            RetCode = FileAction(CupsFile, "exist")
            If RetCode = 1 Then
                Cmb_CupsUpD.BackColor = Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(182, Byte), Integer))
                Cmb_CupsUpD.Enabled = True
                RetValue = True
            Else
                Cmb_CupsUpD.BackColor = Color.Transparent
                Cmb_CupsUpD.Enabled = False
            End If

            RetCode = FileAction(NatFile, "exist")
            If RetCode = 1 Then
                Cmb_NationUpD.BackColor = Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(182, Byte), Integer))
                Cmb_NationUpD.Enabled = True
                RetValue = True
            Else
                Cmb_NationUpD.BackColor = Color.Transparent
                Cmb_NationUpD.Enabled = False
            End If

            RetCode = FileAction(TracksFile, "exist")
            If RetCode = 1 Then
                Cmb_TrackUpD.BackColor = Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(182, Byte), Integer))
                Cmb_TrackUpD.Enabled = True
                RetValue = True
            Else
                Cmb_TrackUpD.BackColor = Color.Transparent
                Cmb_TrackUpD.Enabled = False
            End If

            Return RetValue

        Catch DBUpdateCheckEx As Exception

        End Try

    End Function
    ''' <summary>
    ''' Same logic as DBUpdateCheck1, but for GlobCommonData\DBUpdate. Load calls it only after
    ''' DBUpdateCheck1 returns False, so its enabled states and colours overwrite the earlier ones.
    ''' </summary>
    Private Function DBUpdateCheck2() As Boolean

        Dim DBACCCarsUpDFile As String
        Dim DBACCCatUpDFile As String
        Dim DBACCCupsUpDFile As String
        Dim DBACCNationUpDFile As String
        Dim DBACCTrackUpDFile As String
        Dim Pfad As String
        Dim CarFile As String
        Dim CatFile As String
        Dim CupsFile As String
        Dim NatFile As String
        Dim TracksFile As String
        Dim RetCode As Integer
        Dim RetValue As Boolean

        DBACCCarsUpDFile = "DBCarsUpdate.xml"
        DBACCCatUpDFile = "DBKategorieUpdate.xml"
        DBACCCupsUpDFile = "DBCupsUpdate.xml"
        DBACCNationUpDFile = "DBNationenUpdate.xml"
        DBACCTrackUpDFile = "DBTracksUpdate.xml"

        Try
            Pfad = GlobalV.GlobCommonData & "\DBUpdate\"

            RetCode = DirAction(Pfad, "exist")
            If RetCode = 0 Then
                Cmb_CarUpD.Enabled = False
                Cmb_KategorieUpD.Enabled = False
                Cmb_CupsUpD.Enabled = False
                Cmb_NationUpD.Enabled = False
                Cmb_TrackUpD.Enabled = False
                RetValue = False
                Return RetValue
            End If

            CarFile = Pfad & "\" & DBACCCarsUpDFile
            CatFile = Pfad & "\" & DBACCCatUpDFile
            CupsFile = Pfad & "\" & DBACCCupsUpDFile
            NatFile = Pfad & "\" & DBACCNationUpDFile
            TracksFile = Pfad & "\" & DBACCTrackUpDFile

            RetCode = FileAction(CarFile, "exist")
            If RetCode = 1 Then
                Cmb_CarUpD.BackColor = Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(182, Byte), Integer))
                Cmb_CarUpD.Enabled = True
                RetValue = True
            Else
                Cmb_CarUpD.BackColor = Color.Transparent
                Cmb_CarUpD.Enabled = False
            End If


            RetCode = FileAction(CatFile, "exist")
            If RetCode = 1 Then
                Cmb_KategorieUpD.BackColor = Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(182, Byte), Integer))
                Cmb_KategorieUpD.Enabled = True
                RetValue = True
            Else
                Cmb_KategorieUpD.BackColor = Color.Transparent
                Cmb_KategorieUpD.Enabled = False
            End If

            RetCode = FileAction(CupsFile, "exist")
            If RetCode = 1 Then
                Cmb_CupsUpD.BackColor = Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(182, Byte), Integer))
                Cmb_CupsUpD.Enabled = True
                RetValue = True
            Else
                Cmb_CupsUpD.BackColor = Color.Transparent
                Cmb_CupsUpD.Enabled = False
            End If

            RetCode = FileAction(NatFile, "exist")
            If RetCode = 1 Then
                Cmb_NationUpD.BackColor = Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(182, Byte), Integer))
                Cmb_NationUpD.Enabled = True
                RetValue = True
            Else
                Cmb_NationUpD.BackColor = Color.Transparent
                Cmb_NationUpD.Enabled = False
            End If

            RetCode = FileAction(TracksFile, "exist")
            If RetCode = 1 Then
                Cmb_TrackUpD.BackColor = Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(182, Byte), Integer))
                Cmb_TrackUpD.Enabled = True
                RetValue = True
            Else
                Cmb_TrackUpD.BackColor = Color.Transparent
                Cmb_TrackUpD.Enabled = False
            End If

            Return RetValue

        Catch DBUpdateCheckEx As Exception

        End Try

    End Function

#End Region

    ''' <summary>
    ''' Restores the backup selected in List_Backup after a Yes answer; No and any other result
    ''' exit. The list entry is the bare name added by BackupRead, and DBLoad receives it as it is.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If List_Backup.SelectedItem Is Nothing Then
            MessageBox.Show(My.Resources.Resources_Lang.backupload3, "ACC ServerManager")
            Exit Sub
        End If

        Dim Backup As String = CType(List_Backup.SelectedItem, String)
        Select Case MessageBox.Show(My.Resources.Resources_Lang.backupload4 _
                                        & vbLf & Backup, "ACC ServerManager", MessageBoxButtons.YesNo)
            Case DialogResult.Yes

            Case DialogResult.No
                Exit Sub
            Case Else
                Exit Sub
        End Select
        DBLoad(Backup)

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click


    End Sub

#Region "DBArbeitsbereich"
    ''' <summary>
    ''' Adds a TEXT(20) column named Test to the Version table, but only if DBFieldExists does not
    ''' find it, so a second click changes nothing. The connection is opened first because both
    ''' helpers use it, and it is closed at the end.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim Tabelle As String
        Dim Spalte As String
        Dim Cmd As String

        Tabelle = "Version"
        Spalte = "Test"

        Call DBConnect()

        If DBFieldExists(Tabelle, Spalte) = False Then
            Cmd = "ALTER TABLE " & Tabelle & " ADD " & Spalte & " TEXT(20); "
            DBInsertColum(Cmd)
        End If


        Call DBConnectClose()

    End Sub

    ''' <summary>
    ''' Passes the fixed table name "Version" to DBInsertDaten.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Dim Tabelle As String

        Tabelle = "Version"

        Call DBInsertDaten(Tabelle)

    End Sub

    ''' <summary>
    ''' Passes the fixed table name "Version" to DBDatenUpdate.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Dim Tabelle As String

        Tabelle = "Version"

        Call DBDatenUpdate(Tabelle)
    End Sub

    ''' <summary>
    ''' Encodes Pfad\&lt;name&gt;.png as Base64, shows the result and writes it to
    ''' Pfad\&lt;name&gt;.txt. The False argument overwrites, so a second click leaves one code in the
    ''' file.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Dim RSName As String
        Dim Pfad As String
        Dim PfadDst As String
        Dim Base64Img As String
        Dim Base64Code As String

        Base64Img = ".png"
        Pfad = "d:\GrafikRennstrecken\"

        RSName = txt_BName.Text

        PfadDst = Pfad & RSName & ".txt"
        ' Using disposes the image as soon as it is encoded. Image.FromFile keeps the source file
        ' locked until disposal.
        Using SrcImage As Image = Image.FromFile(Pfad & RSName & Base64Img)
            Base64Code = ImageToBase64(SrcImage)
        End Using

        txt_B64Code.Text = Base64Code

        My.Computer.FileSystem.WriteAllText(PfadDst, Base64Code, False)

    End Sub

    ''' <summary>
    ''' Reverses Button6: it reads the Base64 text for the name in txt_BName from the fixed folder,
    ''' decodes it with Base64ToImage and shows the result. A missing .txt file makes ReadAllText
    ''' throw, and nothing here catches it.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        Dim RSName As String
        Dim Pfad As String
        Dim PfadSrc As String
        Dim Base64Txt As String
        Dim Base64Code As String
        Dim NImage As Image

        Base64Txt = ".txt"

        Pfad = "D:\GrafikRennstrecken\"
        RSName = txt_BName.Text
        PfadSrc = Pfad & RSName & Base64Txt


        Lab_Image.Text = RSName
        Base64Code = My.Computer.FileSystem.ReadAllText(PfadSrc)
        NImage = Base64ToImage(Base64Code)
        ' Refresh repaints the picture box right away, before the handler returns.
        PictureBox1.Image = NImage
        PictureBox1.Refresh()


    End Sub

    ''' <summary>
    ''' Builds TAB_ImageTrack from one .txt file per track name and writes it to TBImage.xml. Every
    ''' one of the 23 names (indices 0 to 22) needs its file, or ReadAllText throws part way
    ''' through and the message is shown.
    ''' </summary>
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        Dim OTab_ImageTrack As DSet_LBErgebnis.TAB_ImageTrackDataTable = DSet_LBErgebnis.TAB_ImageTrack
        Dim Base64Img As String
        Dim Base64Code As String
        Dim RSName As String
        Dim TRowImage As DataRow
        Dim ImageItem As Integer
        Dim ImageTracks(22) As String
        Dim Pfad As String
        Dim PfadDst As String

        'Code Image Values
        Base64Img = ".txt"
        Pfad = "D:\GrafikRennstrecken\"

        ImageTracks(0) = "Barcelona"
        ImageTracks(1) = "Brands_Hatch"
        ImageTracks(2) = "Hungaroring"
        ImageTracks(3) = "Imola"
        ImageTracks(4) = "Kyalami"
        ImageTracks(5) = "Laguna_Seca"
        ImageTracks(6) = "Misano"
        ImageTracks(7) = "Monza"
        ImageTracks(8) = "Mount_Panorama"
        ImageTracks(9) = "Nurburgring"
        ImageTracks(10) = "Paul_Ricard"
        ImageTracks(11) = "Silverstone"
        ImageTracks(12) = "Spa"
        ImageTracks(13) = "Suzuka"
        ImageTracks(14) = "Zandvoort"
        ImageTracks(15) = "Zolder"
        ImageTracks(16) = "Donington"
        ImageTracks(17) = "Oulton_Park"
        ImageTracks(18) = "Snetterton"
        ImageTracks(19) = "COTA"
        ImageTracks(20) = "Indianapolis"
        ImageTracks(21) = "Watkins_Glen"
        ImageTracks(22) = "Valencia"

        ' Emptied first, so a second run does not add a second set of 23 rows.
        OTab_ImageTrack.Clear()
        Try

        ' GetUpperBound(0) is 22 for ImageTracks(22), so the loop covers every name. Each row
        ' stores the track name and the file's text unchanged.
        For ImageItem = 0 To ImageTracks.GetUpperBound(0)

            RSName = ImageTracks(ImageItem)
            PfadDst = Pfad & RSName & Base64Img
            Base64Code = My.Computer.FileSystem.ReadAllText(PfadDst)
            TRowImage = OTab_ImageTrack.NewRow()
            TRowImage("ImageName") = ImageTracks(ImageItem)
            TRowImage("B64Code") = Base64Code
            OTab_ImageTrack.Rows.Add(TRowImage)
        Next

        Dim DatTBImage As String

        DatTBImage = "D:\GrafikRennstrecken\TBImage.xml"

        ' WriteXml runs only when every file was read. An earlier exception skips it and leaves
        ' the rows read so far in the table.
        OTab_ImageTrack.WriteXml(DatTBImage)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ACC-ServerManager")
        End Try

    End Sub

    ''' <summary>
    ''' Passes the call to DBKompRep, and its outcome is not checked here.
    ''' </summary>
    Private Sub Cmb_DBService_Click(sender As Object, e As EventArgs) Handles Cmb_DBService.Click

        Call DBKompRep()

    End Sub

    ''' <summary>
    ''' Writes a test log into RTF_Box1 in two phases chosen by GlobDBVersion. The first phase
    ''' checks for the expected tables. The second counts columns and runs only if the first one
    ''' returned True. RetCode slot 0 holds the result for -1, slot 1 for 4100, slot 2 for 4200, and
    ''' slot 3 for 4300 and above. A version with no branch logs only the start and finish lines.
    ''' For example, 5400 runs DBTablesValid5400 and, if it returns True, TableColumCountValid5400.
    ''' </summary>
    Private Sub Cmb_DBTest_Click(sender As Object, e As EventArgs) Handles Cmb_DBTest.Click
        Dim RetCode(3) As Boolean
        Dim RetMsg As String

        RTF_Box1.Clear()
        ' The tab stop of 200 pixels is applied to the whole box after clearing it, so the lines
        ' appended later keep that alignment.
        RTF_Box1.SelectAll()
        RTF_Box1.SelectionTabs = New Integer() {200}

        RetMsg = My.Resources.Resources_Lang.DBTestStart
        RTF_Box1.AppendText(RetMsg & vbNewLine)

        RTF_Box1.AppendText(" " & vbNewLine)

        RetMsg = My.Resources.Resources_Lang.DBTabletestStart
        RTF_Box1.AppendText(RetMsg & vbNewLine)

        If GlobalV.GlobDBVersion = -1 Then

            RetCode(0) = DBTablesValidStd()
            If RetCode(0) = True Then
                RetMsg = My.Resources.Resources_Lang.DBTableTestOK & " " & "Std"
                RTF_Box1.AppendText(RetMsg & vbNewLine)
            End If

        ElseIf GlobalV.GlobDBVersion = 4100 Then

            RetCode(1) = DBTablesValid4100()
            If RetCode(1) = True Then
                RetMsg = My.Resources.Resources_Lang.DBTableTestOK & " " & "4100"
                RTF_Box1.AppendText(RetMsg & vbNewLine)
            End If

        ElseIf GlobalV.GlobDBVersion = 4200 Then

            RetCode(2) = DBTablesValid4100()
            If RetCode(2) = True Then
                RetMsg = My.Resources.Resources_Lang.DBTableTestOK & " " & "4200"
                RTF_Box1.AppendText(RetMsg & vbNewLine)
            End If

        ElseIf GlobalV.GlobDBVersion = 4300 Then

            RetCode(3) = DBTablesValid4300()
            If RetCode(3) = True Then

                RetMsg = My.Resources.Resources_Lang.DBTableTestOK & " " & "4300"
                RTF_Box1.AppendText(RetMsg & vbNewLine)
            End If

        ElseIf GlobalV.GlobDBVersion = 4400 Then

            RetCode(3) = DBTablesValid4300()
            If RetCode(3) = True Then

                RetMsg = My.Resources.Resources_Lang.DBTableTestOK & " " & "4400"
                RTF_Box1.AppendText(RetMsg & vbNewLine)
            End If

        ElseIf GlobalV.GlobDBVersion = 4410 Then

            RetCode(3) = DBTablesValid4300()
            If RetCode(3) = True Then

                RetMsg = My.Resources.Resources_Lang.DBTableTestOK & " " & "4410"
                RTF_Box1.AppendText(RetMsg & vbNewLine)
            End If

        ElseIf GlobalV.GlobDBVersion = 5000 Then

            RetCode(3) = DBTablesValid5000()
            If RetCode(3) = True Then
                RetMsg = My.Resources.Resources_Lang.DBTableTestOK & " " & "5000"
                RTF_Box1.AppendText(RetMsg & vbNewLine)
            End If

        ElseIf GlobalV.GlobDBVersion = 5100 Then

            RetCode(3) = DBTablesValid5100()
            If RetCode(3) = True Then
                RetMsg = My.Resources.Resources_Lang.DBTableTestOK & " " & "5100"
                RTF_Box1.AppendText(RetMsg & vbNewLine)
            End If

        ElseIf GlobalV.GlobDBVersion = 5300 Then

            RetCode(3) = DBTablesValid5300()
            If RetCode(3) = True Then
                RetMsg = My.Resources.Resources_Lang.DBTableTestOK & " " & "5300"
                RTF_Box1.AppendText(RetMsg & vbNewLine)
            End If

        ElseIf GlobalV.GlobDBVersion = 5400 Then

            RetCode(3) = DBTablesValid5400()
            If RetCode(3) = True Then
                RetMsg = My.Resources.Resources_Lang.DBTableTestOK & " " & "5400"
                RTF_Box1.AppendText(RetMsg & vbNewLine)
            End If

        ElseIf GlobalV.GlobDBVersion = 5500 Then

            RetCode(3) = DBTablesValid5500()
            If RetCode(3) = True Then
                RetMsg = My.Resources.Resources_Lang.DBTableTestOK & " " & "5500"
                RTF_Box1.AppendText(RetMsg & vbNewLine)
            End If

        ElseIf GlobalV.GlobDBVersion = 5530 Then

            RetCode(3) = DBTablesValid5500()
            If RetCode(3) = True Then
                RetMsg = My.Resources.Resources_Lang.DBTableTestOK & " " & "5530"
                RTF_Box1.AppendText(RetMsg & vbNewLine)
            End If

        End If

        ' This phase reuses the RetCode slot filled above for the same version, so a failed table
        ' test skips the column count.
        If GlobalV.GlobDBVersion = -1 Then
            If RetCode(0) = True Then

                RTF_Box1.AppendText(" " & vbNewLine)
                RetMsg = My.Resources.Resources_Lang.DBcolumCountTestStart
                RTF_Box1.AppendText(RetMsg & vbNewLine)
                Call TableColumCountValidStd()
            End If

        ElseIf GlobalV.GlobDBVersion = 4100 Then
            If RetCode(1) = True Then

                RTF_Box1.AppendText(" " & vbNewLine)
                RetMsg = My.Resources.Resources_Lang.DBcolumCountTestStart
                RTF_Box1.AppendText(RetMsg & vbNewLine)
                Call TableColumCountValid4100()

            End If

        ElseIf GlobalV.GlobDBVersion = 4200 Then

            If RetCode(2) = True Then

                RTF_Box1.AppendText(" " & vbNewLine)
                RetMsg = My.Resources.Resources_Lang.DBcolumCountTestStart
                RTF_Box1.AppendText(RetMsg & vbNewLine)
                Call TableColumCountValid4200()

            End If

        ElseIf GlobalV.GlobDBVersion = 4300 Then
            If RetCode(3) = True Then

                RTF_Box1.AppendText(" " & vbNewLine)
                RetMsg = My.Resources.Resources_Lang.DBcolumCountTestStart
                RTF_Box1.AppendText(RetMsg & vbNewLine)
                Call TableColumCountValid4300()
            End If

        ElseIf GlobalV.GlobDBVersion = 4400 Then
            If RetCode(3) = True Then

                RTF_Box1.AppendText(" " & vbNewLine)
                RetMsg = My.Resources.Resources_Lang.DBcolumCountTestStart
                RTF_Box1.AppendText(RetMsg & vbNewLine)
                Call TableColumCountValid4400()

            End If

        ElseIf GlobalV.GlobDBVersion = 4410 Then
            If RetCode(3) = True Then

                RTF_Box1.AppendText(" " & vbNewLine)
                RetMsg = My.Resources.Resources_Lang.DBcolumCountTestStart
                RTF_Box1.AppendText(RetMsg & vbNewLine)
                Call TableColumCountValid4410()

            End If

        ElseIf GlobalV.GlobDBVersion = 5000 Then
            If RetCode(3) = True Then

                RTF_Box1.AppendText(" " & vbNewLine)
                RetMsg = My.Resources.Resources_Lang.DBcolumCountTestStart
                RTF_Box1.AppendText(RetMsg & vbNewLine)
                Call TableColumCountValid5000()

            End If

        ElseIf GlobalV.GlobDBVersion = 5100 Then
            If RetCode(3) = True Then

                RTF_Box1.AppendText(" " & vbNewLine)
                RetMsg = My.Resources.Resources_Lang.DBcolumCountTestStart
                RTF_Box1.AppendText(RetMsg & vbNewLine)
                Call TableColumCountValid5100()

            End If

        ElseIf GlobalV.GlobDBVersion = 5300 Then
            If RetCode(3) = True Then

                RTF_Box1.AppendText(" " & vbNewLine)
                RetMsg = My.Resources.Resources_Lang.DBcolumCountTestStart
                RTF_Box1.AppendText(RetMsg & vbNewLine)
                Call TableColumCountValid5300()

            End If

        ElseIf GlobalV.GlobDBVersion = 5400 Then
            If RetCode(3) = True Then

                RTF_Box1.AppendText(" " & vbNewLine)
                RetMsg = My.Resources.Resources_Lang.DBcolumCountTestStart
                RTF_Box1.AppendText(RetMsg & vbNewLine)
                Call TableColumCountValid5400()

            End If

        ElseIf GlobalV.GlobDBVersion = 5500 Then
            If RetCode(3) = True Then

                RTF_Box1.AppendText(" " & vbNewLine)
                RetMsg = My.Resources.Resources_Lang.DBcolumCountTestStart
                RTF_Box1.AppendText(RetMsg & vbNewLine)
                Call TableColumCountValid5500()

            End If

        End If

        RetMsg = My.Resources.Resources_Lang.DBTestFinish
        RTF_Box1.AppendText(" " & vbNewLine)
        RTF_Box1.AppendText(RetMsg & vbNewLine)
        ' The finished log is written as rich text to GlobPfad\DBTestProtokoll.rtf, and each run
        ' overwrites the previous one.
        RTF_Box1.SaveFile(GlobalV.GlobPfad & "\DBTestProtokoll.rtf", RichTextBoxStreamType.RichText)

    End Sub

    Private Sub Cmb_TBFieldsValid_Click(sender As Object, e As EventArgs) Handles Cmb_TBFieldsValid.Click

    End Sub

    ''' <summary>
    ''' Opens the upgrade dialogs as a chain of separate If blocks in ascending order, each reading
    ''' GlobDBVersion afresh. If a dialog raises GlobDBVersion to the next step's value, the next
    ''' block opens the following dialog in the same click. For example, 5300 with a target of 5530
    ''' can pass through the 5400, 5500 and 5530 dialogs in turn. Any value from -1 up to 4199 opens
    ''' the 4200 dialog whatever the target is.
    ''' </summary>
    Private Sub Cmb_DBRelease_Click(sender As Object, e As EventArgs) Handles Cmb_DBRelease.Click

        If GlobalV.GlobDBVersion >= -1 And GlobalV.GlobDBVersion < 4200 Then

            ' Update DB Acc_ServerManger From .... to 4.2.0.0
            Dialog_DBUpdate_4200.ShowDialog()

        End If

        If GlobalV.GlobDBVersion = 4200 And GlobalV.GlobDBVersion < GlobalV.GlobDBVersionNew Then
            Dialog_DBUpdate_4300.ShowDialog()

        End If

        If GlobalV.GlobDBVersion = 4300 And GlobalV.GlobDBVersion < GlobalV.GlobDBVersionNew Then
            Dialog_DBUpdate_4400.ShowDialog()

        End If

        If GlobalV.GlobDBVersion = 4400 And GlobalV.GlobDBVersion < GlobalV.GlobDBVersionNew Then
            Dialog_DBUpdate_4400.ShowDialog()

        End If

        If GlobalV.GlobDBVersion = 4400 And GlobalV.GlobDBVersion < GlobalV.GlobDBVersionNew Then
            Dialog_DBUpdate_4400.ShowDialog()

        End If

        If GlobalV.GlobDBVersion = 4410 And GlobalV.GlobDBVersion < GlobalV.GlobDBVersionNew Then
            Dialog_DBUpdate_5000.ShowDialog()

        End If

        If GlobalV.GlobDBVersion = 5000 And GlobalV.GlobDBVersion < GlobalV.GlobDBVersionNew Then
            Dialog_DBUpdate_5100.ShowDialog()

        End If

        If GlobalV.GlobDBVersion = 5100 And GlobalV.GlobDBVersion < GlobalV.GlobDBVersionNew Then
            Dialog_DBUpdate_5300.ShowDialog()

        End If

        If GlobalV.GlobDBVersion = 5300 And GlobalV.GlobDBVersion < GlobalV.GlobDBVersionNew Then
            Dialog_DBUpdate_5400.ShowDialog()

        End If

        If GlobalV.GlobDBVersion = 5400 And GlobalV.GlobDBVersion < GlobalV.GlobDBVersionNew Then
            Dialog_DBUpdate_5500.ShowDialog()

        End If

        If GlobalV.GlobDBVersion = 5500 And GlobalV.GlobDBVersion < GlobalV.GlobDBVersionNew Then
            Dialog_DBUpdate_5530.ShowDialog()

        End If

        ' No DBVersionRead happens here. DBVPrüfen works with GlobDBVersion as the dialogs left
        ' it, then the backup list is re-read.
        Me.Refresh()

        Call DBVPrüfen()
        Call DBBackupFilesList()


    End Sub

    ''' <summary>
    ''' Returns "OK" when txt_SupportKey matches the fourth dash-separated field of
    ''' GlobLizenzSerial, then "_", the day of the month and "_PH". Otherwise it returns "FAIL". For
    ''' example, serial "AA-BB-CC-1234-DD" on the 7th expects "1234_7_PH", and the same key stops
    ''' matching the next day by the local clock. The code reads fields 0 to 4, so a serial with
    ''' fewer than five fields throws here. The update handlers call this before their Try, so that
    ''' exception is not caught there.
    ''' </summary>
    Private Function SupportKey() As String
        Dim RetMsg As String
        Dim Tag As Integer
        Dim Tagvgl As String
        Dim KeyVgl As String
        Dim Key0 As String
        Dim Key1 As String
        Dim Key2 As String
        Dim Id As String
        Dim Key4 As String
        Dim KeyStr() As String

        ' The day is a number from 1 to 31, joined without padding, so the 7th becomes "7", not
        ' "07".
        Tag = Date.Now.Day

        KeyVgl = txt_SupportKey.Text
        KeyStr = GlobalV.GlobLizenzSerial.Split("-"c)
        Key0 = KeyStr(0)
        Key1 = KeyStr(1)
        Key2 = KeyStr(2)
        Id = KeyStr(3)
        Key4 = KeyStr(4)

        Tagvgl = Id & "_" & Tag & "_" & "PH"

        If KeyVgl = Tagvgl Then
            RetMsg = "OK"
        Else
            RetMsg = "FAIL"
        End If

        Return RetMsg
    End Function
#End Region

    ''' <summary>
    ''' Passes the call to DBPwSet. The handler adds no checks or messages of its own.
    ''' </summary>
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click

        Call DBPwSet()

    End Sub

End Class
End Namespace
