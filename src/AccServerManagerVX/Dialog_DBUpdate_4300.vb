' A modal dialog runs a database update on a background worker and reports each stage to the user.
' The OK button starts the worker, and DoWork then runs the stages in order: back up the database
' file, reopen the connection, drop two tables, create new tables, check the fields of existing
' tables, insert entries and update the version entry. Each stage reports a fixed percentage, and
' ProgressChanged turns that percentage into a status text. The BackupDone field is set by DoWork
' and read by RunWorkerCompleted, which closes the dialog with OK and restores the backup after a
' thrown error.
Namespace AccServerManagerVX
Public Class Dialog_DBUpdate_4300

    Private BackupDone As Boolean = False

    Private Sub Dialog_DBUpdate_4300_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' ReportProgress throws InvalidOperationException unless this is True, and CancelAsync
        ' needs the second flag.
        BackgroundWorker1.WorkerReportsProgress = True
        BackgroundWorker1.WorkerSupportsCancellation = True
        OK_Button.Visible = True
        ProgressBar1.Value = 0

        Lab_Status2.Text = ""
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        OK_Button.Visible = False
        Lab_Status.Text = My.Resources.Resources_Lang.DBUpdate1
        Cancel_Button.Enabled = True

        ' RunWorkerAsync throws if the worker is already running, so a repeated click does nothing
        ' while the update runs.
        If Not BackgroundWorker1.IsBusy Then
            BackgroundWorker1.RunWorkerAsync()
        End If
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' DoWork checks CancellationPending only on entry, so this stops the update only if it has
        ' not started yet; a running update goes on to the end.
        BackgroundWorker1.CancelAsync()
        Cancel_Button.Enabled = False
        ' While the worker runs, the dialog is left open and RunWorkerCompleted closes it. Before
        ' OK is pressed, the connection is closed here and the dialog still returns OK.
        If BackgroundWorker1.IsBusy Then
            Exit Sub
        End If
        DBConnectClose()

        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Dialog_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Cancel_Button has DialogResult Cancel, so its click (and Esc) closes the modal dialog even
        ' when Cancel_Button_Click returns early; while the update runs the form stays open and
        ' RunWorkerCompleted closes it.
        If BackgroundWorker1.IsBusy Then e.Cancel = True
    End Sub

    Private Sub BackgroundWorker1_ProgressChanged(sender As Object, e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorker1.ProgressChanged
        ' The values match the ReportProgress calls in DoWork, for example 56 shows DBUpdate4 as
        ' the field checks begin. Any other value only moves the bar.
        Dim Prog As Integer = e.ProgressPercentage
        ProgressBar1.Value = Prog
        Select Case Prog
            Case 14
                Lab_Status2.Text = My.Resources.Resources_Lang.DBUpdate8
            Case 28
                Lab_Status2.Text = My.Resources.Resources_Lang.DBUpdate2
            Case 42
                Lab_Status2.Text = My.Resources.Resources_Lang.DBUpdate3
            Case 56
                Lab_Status2.Text = My.Resources.Resources_Lang.DBUpdate4
            Case 70
                Lab_Status2.Text = My.Resources.Resources_Lang.DBUpdate5
            Case 85
                Lab_Status2.Text = My.Resources.Resources_Lang.DBUpdate7
            Case 100
                Lab_Status2.Text = My.Resources.Resources_Lang.DBUpdate6
        End Select
    End Sub

    ''' <summary>
    ''' Runs whether DoWork finished, left early or threw, so the dialog closes with OK in every
    ''' case; after a throw the backup, if written, is restored first.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' In a normal run DoWork has already closed the connection, so this close matters after an
        ' early exit or a throw.
        DBConnectClose()
        If e.Error IsNot Nothing Then
            MessageBox.Show("Error on Databaseupdate: " & e.Error.Message, "ACC-ServerManager")
            ' BackupDone stays False when DoWork left before DBFileSave succeeded, so no restore
            ' is tried from a file that was never written.
            If BackupDone Then
                DBFileResave(GlobalV.GlobDBBackupFile)
                MessageBox.Show(My.Resources.Resources_Lang.backupread, "ACC-ServerManager")
                GlobalV.GlobDBVersion = CStr(DBVersionRead())
            End If
        End If
        Me.Dispose(True)
        Me.DialogResult = System.Windows.Forms.DialogResult.OK

        Me.Close()
    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        ' This is only True when Cancel was clicked between RunWorkerAsync and the worker thread
        ' starting.
        If BackgroundWorker1.CancellationPending Then
            e.Cancel = True
            System.Windows.Forms.Application.DoEvents()
        Else
            ' With an upper bound of 5 the array has six flags, indexes 0 to 5. All start True,
            ' and each stage clears its own flag: 0 for the backup, 5 for the drops, 1 for new
            ' tables, 2 for field checks, 3 for inserts and 4 for the version entry.
            Dim Anzahl As Integer = 5
            Dim Zaehl As Integer
            Dim erfolg(Anzahl) As Boolean
            For Zaehl = 0 To Anzahl
                erfolg(Zaehl) = True
            Next
            Dim Backupfile As String
            Dim Erg As Boolean
            Dim Fehlermeldung As String

            BackgroundWorker1.ReportProgress(14)
            'Datenbank wegspeichern
            Erg = DBFileSave()
            ' If the backup fails, nothing is changed and the method returns. RunWorkerCompleted
            ' then closes the dialog without a restore.
            If Not Erg Then
                MessageBox.Show(My.Resources.Resources_Lang.backupdberror)
                erfolg(0) = False
                Exit Sub
            End If
            ' From here on, a throw anywhere in DoWork leads RunWorkerCompleted to restore
            ' GlobDBBackupFile.
            BackupDone = True

            System.Threading.Thread.Sleep(1000)

            'Datenbank wieder Öffnen
            DBConnect()

            BackgroundWorker1.ReportProgress(28)
            'Datenbankanpassungen
            Erg = Drop_TB_ACCLBoard_4300()
            If Erg = False Then
                erfolg(5) = False
            End If

            Erg = Drop_TB_ACCLBoardLines_4300()
            If Erg = False Then
                erfolg(5) = False
            End If

            System.Threading.Thread.Sleep(1000)

            BackgroundWorker1.ReportProgress(42)
            'Neue Tabellen Laden
            Erg = New_TB_ACCLBoard_4300()
            If Erg = False Then
                erfolg(1) = False
            End If
            Erg = New_TB_ACCLBoardLines_4300()
            If Erg = False Then
                erfolg(1) = False
            End If
            Erg = New_TB_ACCLBLaps_4300()
            If Erg = False Then
                erfolg(1) = False
            End If
            Erg = New_TB_ACCLBCar_4300()
            If Erg = False Then
                erfolg(1) = False
            End If
            Erg = New_TB_ACCLBDriver_4300()
            If Erg = False Then
                erfolg(1) = False
            End If
            Erg = New_TB_ACCLBCurDriver_4300()
            If Erg = False Then
                erfolg(1) = False
            End If
            Erg = New_TB_ACCLBDriverTotalTime_4300()
            If Erg = False Then
                erfolg(1) = False
            End If
            Erg = New_TB_ACCLBBestSplit_4300()
            If Erg = False Then
                erfolg(1) = False
            End If
            Erg = New_TB_ACCLBLapSplit_4300()
            If Erg = False Then
                erfolg(1) = False
            End If
            Erg = New_TB_ACCLBLastSplits_4300()
            If Erg = False Then
                erfolg(1) = False
            End If
            Erg = New_TB_ACCLBPenalties_4300()
            If Erg = False Then
                erfolg(1) = False
            End If
            Erg = New_TB_ACCLBPostPenalties_4300()
            If Erg = False Then
                erfolg(1) = False
            End If

            Erg = New_TB_ACCSession_4300()
            If Erg = False Then
                erfolg(1) = False
            End If
            Erg = New_TB_ACCWeekend_4300()
            If Erg = False Then
                erfolg(1) = False
            End If

            System.Threading.Thread.Sleep(1000)

            BackgroundWorker1.ReportProgress(56)
            'Exist Tabellen Feld anpassungen
            Erg = FieldValid_TB_ACCLBoard()
            If Erg = False Then
                erfolg(2) = False
            End If
            Erg = FieldValid_TB_ACCLBoardLines()
            If Erg = False Then
                erfolg(2) = False
            End If
            Erg = FieldValid_TB_ACCLBLaps()
            If Erg = False Then
                erfolg(2) = False
            End If
            Erg = FieldValid_TB_ACCLBCar()
            If Erg = False Then
                erfolg(2) = False
            End If
            Erg = FieldValid_TB_ACCLBDriver()
            If Erg = False Then
                erfolg(2) = False
            End If
            Erg = FieldValid_TB_ACCLBCurDriver()
            If Erg = False Then
                erfolg(2) = False
            End If
            Erg = FieldValid_TB_ACCLBDriverTotalTime()
            If Erg = False Then
                erfolg(2) = False
            End If
            Erg = FieldValid_TB_ACCLBBestSplit()
            If Erg = False Then
                erfolg(2) = False
            End If
            Erg = FieldValid_TB_ACCLBLapSplit()
            If Erg = False Then
                erfolg(2) = False
            End If
            Erg = FieldValid_TB_ACCLBLastSplits()
            If Erg = False Then
                erfolg(2) = False
            End If
            Erg = FieldValid_TB_ACCLBPenalties()
            If Erg = False Then
                erfolg(2) = False
            End If
            Erg = FieldValid_TB_ACCLBPostPenalties()
            If Erg = False Then
                erfolg(2) = False
            End If

            Erg = FieldValid_TB_ACCSession()
            If Erg = False Then
                erfolg(2) = False
            End If
            Erg = FieldValid_TB_ACCWeekend()
            If Erg = False Then
                erfolg(2) = False
            End If

            System.Threading.Thread.Sleep(1000)

            BackgroundWorker1.ReportProgress(70)
            'Insert Eintrag Starten
            Erg = InsertEntries_TB_ACCSession_4300()
            If Erg = False Then
                erfolg(3) = False
            End If
            Erg = InsertEntries_TB_ACCWeekend_4300()
            If Erg = False Then
                erfolg(3) = False
            End If

            System.Threading.Thread.Sleep(1000)


            BackgroundWorker1.ReportProgress(85)
            ' The version entry is written last among the changes, after every stage has been
            ' tried. Its failure clears flag 4.
            Erg = UpdateEntries_TB_Version_4300()
            If Erg = False Then
                erfolg(4) = False
            End If


            BackgroundWorker1.ReportProgress(100)

            System.Threading.Thread.Sleep(1000)

            ' The connection is closed before the restore below, because DBFileResave works on the
            ' database file itself.
            DBConnectClose()

            Dim Failed As Boolean = False
            Backupfile = GlobalV.GlobDBBackupFile
            Fehlermeldung = ""
            ' The failed indexes are joined with leading commas. For example, failures in stages 1
            ' and 3 give ",1,3" in the message.
            For Zaehl = 0 To Anzahl
                If erfolg(Zaehl) = False Then
                    Fehlermeldung &= "," & Zaehl
                    Failed = True
                End If
            Next
            If Failed Then
                MessageBox.Show("Error on Databaseupdate by step " & Fehlermeldung & " ", "ACC-ServerManager")
                'Datenbank zurrückspeichern
                DBFileResave(Backupfile)
                MessageBox.Show(My.Resources.Resources_Lang.backupread, "ACC-ServerManager")
            End If

            ' The version is read back in both cases: after a restore it reflects the old
            ' database, otherwise the updated one.
            GlobalV.GlobDBVersion = CStr(DBVersionRead())

            ' CancelAsync is called on a worker that is about to finish, so RunWorkerCompleted
            ' still runs and closes the dialog.
            BackgroundWorker1.CancelAsync()

            System.Windows.Forms.Application.DoEvents()
        End If
    End Sub


End Class
End Namespace
