Imports System.ComponentModel
Imports System.Reflection
Imports AccServerManagerVX.DSet_BackupTableAdapters

' The database jobs of Form_Datenbank, on databases made from the shipped SQL file.
Public Class DatabaseTests

    ''' <summary>
    ''' CreateDirectory does nothing when the folder already exists, so a test may call this for a
    ''' folder it made earlier and still gets its full path back.
    ''' </summary>
    Private Shared Function NewFolder(dir As String, name As String) As String
        Dim p = Path.Combine(dir, name)
        Directory.CreateDirectory(p)
        Return p
    End Function

    ''' <summary>
    ''' ta is typed Object, so Fill is bound late and any generated table adapter with a Fill taking
    ''' a DataTable works here. The table comes from a fresh DSet_Backup, so its schema is the one
    ''' the adapter expects and it holds no rows of an earlier call.
    ''' </summary>
    Private Shared Function Rows(ta As Object, table As String) As DataTable
        Dim t = New DSet_Backup().Tables(table)
        ta.Fill(t)
        Return t
    End Function

    ''' <summary>Runs the update of one dialog as its BackgroundWorker would (without showing it).</summary>
    Private Shared Sub RunUpdate(dlg As Form)
        ' BackgroundWorker1 is not public and is fetched by reflection. Both flags are switched on
        ' because BackgroundWorker throws when ReportProgress is called without
        ' WorkerReportsProgress, so DoWork may report progress and poll for cancellation.
        Dim bw = CType(dlg.GetType().GetProperty("BackgroundWorker1", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dlg), BackgroundWorker)
        bw.WorkerReportsProgress = True
        bw.WorkerSupportsCancellation = True
        ' The dialogs 5000 ... 5530 run the DoWork of Dialog_DBUpdate_5400 that they inherit.
        Dim typ = If(TypeOf dlg Is Dialog_DBUpdate_5400, GetType(Dialog_DBUpdate_5400), dlg.GetType())
        ' DoWork runs synchronously on the test thread, so each update step is finished before the
        ' next dialog starts.
        typ.GetMethod("BackgroundWorker1_DoWork", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(dlg, {bw, New DoWorkEventArgs(Nothing)})
        dlg.Dispose()
    End Sub

    <Fact>
    Public Sub UpdateChainBringsAnOldDatabaseTo5530LikeTheShippedOne()
        ' A database built with all updates supplies the reference rows that the updated old
        ' database must match.
        TestDb.Create()
        Dim fresh = Rows(New ACCTracksTA(), "ACCTracks")
        Dim freshCars = Rows(New DataCarsTA(), "DataCars")
        ' The dialogs call DoEvents: a Frm_Main default instance left by another test would run its timers there.
        Dim forms = GetType(Frm_Main).Assembly.GetType("My.MyProject").GetProperty("Forms", BindingFlags.Static Or BindingFlags.NonPublic).GetValue(Nothing)
        ' Setting a My.Forms default instance to Nothing drops it, so DoEvents inside the dialogs
        ' finds no Frm_Main timers to run.
        forms.GetType().GetProperty("Frm_Main").SetValue(forms, Nothing)
        Dim dir = TestDb.Create(beforeUpdates:=True)
        GlobalV.GlobPfad = NewFolder(dir, "docs")
        GlobalV.GlobDBVersion = DBVersionRead()
        Assert.Equal(-1, CInt(GlobalV.GlobDBVersion))

        ' The order of Form_Datenbank.Cmb_DBRelease_Click
        For Each dlg As Form In New Form() {New Dialog_DBUpdate_4200(), New Dialog_DBUpdate_4300(), New Dialog_DBUpdate_4400(),
                New Dialog_DBUpdate_4400(), New Dialog_DBUpdate_5000(), New Dialog_DBUpdate_5100(), New Dialog_DBUpdate_5300(),
                New Dialog_DBUpdate_5400(), New Dialog_DBUpdate_5500(), New Dialog_DBUpdate_5530()}
            RunUpdate(dlg)
        Next

        Assert.Equal(5530, CInt(GlobalV.GlobDBVersion))
        Assert.True(DBTablesValid5500())
        Dim tracks = Rows(New ACCTracksTA(), "ACCTracks")
        ' Rows are compared one by one as ID, Pack, Saisson and Track joined together. The updated
        ' table must therefore hold the same tracks under the same keys in the same sequence, not
        ' just the same number of rows.
        Assert.Equal(fresh.AsEnumerable().Select(Function(r) r("ID") & r("Pack") & r("Saisson") & r("Track")),
                     tracks.AsEnumerable().Select(Function(r) r("ID") & r("Pack") & r("Saisson") & r("Track")))
        Assert.Equal(freshCars.Rows.Count, Rows(New DataCarsTA(), "DataCars").Rows.Count)
        ' One file backup per update step
        Assert.Equal(10, Directory.GetFiles(Path.Combine(GlobalV.GlobPfad, "DBBackupFiles")).Length)
    End Sub

    <Fact>
    Public Sub FileBackupIsWrittenAndCopiedBack()
        Dim dir = TestDb.Create()
        GlobalV.GlobPfad = NewFolder(dir, "docs")
        GlobalV.GlobDBVersion = DBVersionRead()

        ' DBFileSave copies the database file into DBBackupFiles below GlobPfad and stores the
        ' copy's name, which starts with the read version, in GlobDBBackupFile.
        Assert.True(DBFileSave())
        Assert.StartsWith("ACCSM_Datenbank_V5530_", GlobalV.GlobDBBackupFile)
        Assert.True(File.Exists(Path.Combine(GlobalV.GlobPfad, "DBBackupFiles", GlobalV.GlobDBBackupFile)))

        Dim cars As New DataCarsTA()
        ' DataCars is emptied and the copy is then put back, which brings back all 36 rows of the
        ' built database. This shows that the live file was replaced by the backup.
        cars.DeleteAll()
        Assert.Equal(0, Rows(cars, "DataCars").Rows.Count)
        Assert.True(DBFileResave(GlobalV.GlobDBBackupFile))
        Assert.Equal(36, Rows(cars, "DataCars").Rows.Count)
    End Sub

    <Fact>
    Public Sub XmlBackupOfTheTablesRestoresTheirRowsWithTheirKeys()
        ' The steps of DBSave and DBLoad (which end in a message box): Fill, WriteXml, ReadXml, DeleteAll, Update.
        Dim dir = TestDb.Create()
        Dim tracks As New ACCTracksTA(), fahrer As New ACCFahrerTA(), version As New VersionTA()
        Dim ds As New DSet_Backup()
        ' A driver is added and the first track deleted before the backup. The data then differs
        ' from a fresh database, and a first restored track ID of 2 shows that keys are kept, not
        ' renumbered.
        ds.Tables("ACCFahrer").Rows.Add("76561190000000001", "ABC", "Anna", "Berg", 2)
        fahrer.Update(ds.Tables("ACCFahrer"))
        Dim tracks0 = Rows(tracks, "ACCTracks")
        tracks0.Rows(0).Delete()
        tracks.Update(tracks0)

        ds = New DSet_Backup()
        tracks.Fill(ds.Tables("ACCTracks")) : fahrer.Fill(ds.Tables("ACCFahrer")) : version.Fill(ds.Tables("Version"))
        Dim xml = Path.Combine(dir, "DBBackup.xml")
        ds.WriteXml(xml)
        tracks.DeleteAll() : fahrer.DeleteAll() : version.DeleteAll()

        ds = New DSet_Backup()
        ds.ReadXml(xml)
        tracks.Update(ds.Tables("ACCTracks")) : fahrer.Update(ds.Tables("ACCFahrer")) : version.Update(ds.Tables("Version"))

        Dim t = Rows(tracks, "ACCTracks")
        Assert.Equal(70, t.Rows.Count)
        Assert.Equal(2, CInt(t.Rows(0)("ID")))
        Assert.Equal("Anna", Rows(fahrer, "ACCFahrer").Rows(0)("Vorname"))
        Assert.Equal(5530, DBVersionRead())

        ' DBLoad with a backup file that cannot be read leaves the tables as they were.
        GlobalV.GlobPfad = NewFolder(dir, "docs")
        File.WriteAllText(Path.Combine(NewFolder(GlobalV.GlobPfad, "DBBackup"), "kaputt.xml"), "<DSet_Backup><DataCars>")
        ' The file stops inside an element, so reading it fails. DBLoad returns False and the
        ' driver added above is still present.
        Assert.False(DBLoad("kaputt.xml"))
        Assert.Equal("Anna", Rows(fahrer, "ACCFahrer").Rows(0)("Vorname"))
    End Sub

    <Fact>
    Public Sub V4DatabaseReplacesTheCurrentOne()
        ' GlobCommonDataV4 points at a database from before the updates, while the current one is
        ' fully updated. Reading -1 after the import shows that the old file took its place.
        GlobalV.GlobCommonDataV4 = TestDb.Create(beforeUpdates:=True)
        TestDb.Create()
        Assert.Equal(5530, DBVersionRead())

        Assert.True(DBV4FileImport())
        Assert.Equal(-1, DBVersionRead())
    End Sub

End Class
