Imports System.ComponentModel
Namespace AccServerManagerVX
Public Class Dialog_DBUpdate_5400

    ' The database version this dialog updates and the version it brings; the dialogs of the later
    ' versions (Dialog_DBUpdate_5000 ... 5530) set theirs and override UpdateSteps.
    Protected VonVersion As Integer = 5300
    Protected NeueVersion As String = "5.4.0.0"

    Private Sub DialogDBUpdate_5400_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        'Update vorbereiten
        If GlobDBVersion = VonVersion And GlobDBVersion < GlobDBVersionNew Then
            ' Title and info text are replaced only for a VonVersion database below the new version.
            Me.Text = My.Resources.Resources_Lang.DBUpdate9 & " " & NeueVersion
            Lab_Info.Text = My.Resources.Resources_Lang.DBUpdate10 & " " & NeueVersion & " " & vbLf & " " & My.Resources.Resources_Lang.DBUpdate11
        End If

        ' ReportProgress and CancelAsync throw unless these are enabled first.
        BackgroundWorker1.WorkerReportsProgress = True
        BackgroundWorker1.WorkerSupportsCancellation = True
        OK_Button.Visible = True
        ProgressBar1.Value = 0
        Lab_Status2.Text = ""

    End Sub

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click

        'Update starten
        OK_Button.Visible = False
        Lab_Status.Text = My.Resources.Resources_Lang.DBUpdate1
        Cancel_Button.Enabled = True
        ' Prevents a second start while the worker is still running.
        If Not BackgroundWorker1.IsBusy = True Then
            BackgroundWorker1.RunWorkerAsync()
        End If

    End Sub

    ''' <summary>
    ''' Closes the connection and dialog, or lets a running update finish and close them itself.
    ''' </summary>
    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click

        'Update abbrechen
        BackgroundWorker1.CancelAsync()
        Cancel_Button.Enabled = False
        If BackgroundWorker1.IsBusy Then Exit Sub

        'Datenbank schliessen
        DBConnectClose()

        'Dialog schliessen
        Me.DialogResult = DialogResult.OK
        Me.Close()

    End Sub

    Private Sub Dialog_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Cancel_Button has DialogResult Cancel, so its click (and Esc) closes the modal dialog even
        ' when Cancel_Button_Click returns early; while the update runs the form stays open and
        ' RunWorkerCompleted closes it.
        If BackgroundWorker1.IsBusy Then e.Cancel = True
    End Sub

    Private Sub BackgroundWorker1_ProgressChanged(sender As Object, e As ProgressChangedEventArgs) Handles BackgroundWorker1.ProgressChanged

        Dim ProgressPercentage = e.ProgressPercentage
        ProgressBar1.Value = ProgressPercentage

        ' These values must match the ReportProgress calls in DoWork; any other value moves the
        ' bar but keeps the old text.
        Select Case ProgressPercentage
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

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted

        'Disconnect DB
        DBConnectClose()
        Dispose(True)
        'End
        Me.DialogResult = DialogResult.OK
        Me.Close()

    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As DoWorkEventArgs) Handles BackgroundWorker1.DoWork

        ' Cancellation is checked only here, before any step runs; once the update has started,
        ' CancelAsync no longer stops it.
        If BackgroundWorker1.CancellationPending Then
            e.Cancel = True
            Application.DoEvents()
        Else

            'Berechnung Datenbank updaten

            Dim stepnr As Integer
            Dim stepcount = 5
            ' The upper bound is inclusive, so stepcount 5 gives six flags, indices 0 to 5; all
            ' start True and only failing steps clear theirs.
            Dim stepOK(stepcount) As Boolean
            'Achung: Len 1 bedeutet 0,1 und 2 usw
            For stepnr = 0 To stepcount
                stepOK(stepnr) = True
            Next

            ' Only a VonVersion database is updated; for any other version every flag stays True, no
            ' restore happens and the version is just read again.
            If GlobDBVersion = VonVersion Then
                BackgroundWorker1.ReportProgress(14)
                If DBFileSave() = False Then
                    MessageBox.Show(My.Resources.Resources_Lang.backupdberror)
                    stepOK(0) = False
                    ' Backup failure returns at once, so no restore, close or version read
                    ' follows.
                    Exit Sub
                End If
                'Delay 1.0s
                System.Threading.Thread.Sleep(1000)

                DBConnect()
                BackgroundWorker1.ReportProgress(28)
                System.Threading.Thread.Sleep(1000)
                BackgroundWorker1.ReportProgress(42)
                System.Threading.Thread.Sleep(1000)
                BackgroundWorker1.ReportProgress(56)
                UpdateSteps(stepOK)

                BackgroundWorker1.ReportProgress(100)
                'Delay 1.0s
                System.Threading.Thread.Sleep(1000)

            End If

            DBConnectClose()

            Dim error_oc As Boolean = 0
            Dim backuptmp = GlobDBBackupFile
            Dim steperror As String = ""
            For stepnr = 0 To stepcount
                If stepOK(stepnr) = False Then
                    ' Failed steps 3 and 4 give ",3,4".
                    steperror = steperror & "," & stepnr
                    error_oc = True
                End If
            Next

            If error_oc = True Then
                MessageBox.Show("Error on Databaseupdate by step " & steperror & " ", "ACC-ServerManager")
                'DB restauration
                DBFileResave(backuptmp)
                MessageBox.Show(My.Resources.Resources_Lang.backupread, "ACC-ServerManager")
            End If

            'Globale Version lesen
            GlobDBVersion = DBVersionRead()

            BackgroundWorker1.CancelAsync()
            Application.DoEvents()

        End If

    End Sub

    ''' <summary>
    ''' The table steps of this version, from progress 56 to 85; a failing step clears its flag.
    ''' </summary>
    Protected Overridable Sub UpdateSteps(stepOK() As Boolean)
        System.Threading.Thread.Sleep(1000)
        BackgroundWorker1.ReportProgress(70)

        'Tabelle ACCTracks Einträge einfügen
        If Not InsertEntries_TB_ACCTracks_5400() Then stepOK(3) = False
        'Delay 1.0s
        System.Threading.Thread.Sleep(1000)

        BackgroundWorker1.ReportProgress(85)
        'Tabelle Version updaten
        If Not UpdateEntries_TB_Version_5400() Then stepOK(4) = False
        'Delay 1.0s
        System.Threading.Thread.Sleep(1000)
    End Sub

End Class
End Namespace
