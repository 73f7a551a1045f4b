' Runs a database update in a BackgroundWorker once OK is pressed: back up the database file,
' connect, create the version table, validate tables, insert and update entries, then close the
' connection and reread the version. Each stage reports a fixed percentage, which drives both the
' progress bar and the status text. Failed update calls are collected per step and lead to writing
' the backup back through DBFileResave. An exception thrown by the worker is handled on completion
' instead, and the backup is written back only if it had been saved. The form will not close while
' the worker is busy, and the completion handler closes it.
Imports System.ComponentModel
Imports System.Threading


Namespace AccServerManagerVX
Public Class Dialog_DBUpdate_4200
    Dim TCounter As Integer
    ''' <summary>
    ''' Set to True by DoWork only after DBFileSave succeeds; RunWorkerCompleted reads it to decide
    ''' whether a backup exists to write back after an exception.
    ''' </summary>
    Dim DBBackupSaved As Boolean

    ''' <summary>
    ''' Sets the thread's UI culture before InitializeComponent so localized resources load in the
    ''' chosen language; any value other than "DE" or "EN" leaves the current culture unchanged.
    ''' </summary>
    Public Sub New()

        '************************************************************************************************
        Select Case GlobalV.GlobLanguage
            Case "DE"
                Thread.CurrentThread.CurrentUICulture = New Globalization.CultureInfo("de")
            Case "EN"
                Thread.CurrentThread.CurrentUICulture = New Globalization.CultureInfo("en")
        End Select
        '************************************************************************************************
        InitializeComponent()

    End Sub


    Private Sub Dialog_DBUpdate_4200_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BackgroundWorker1.WorkerReportsProgress = True
        BackgroundWorker1.WorkerSupportsCancellation = True
        OK_Button.Visible = True
        ProgressBar1.Value = 0
        Lab_Status2.Text = ""
    End Sub

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        OK_Button.Visible = False
        Lab_Status.Text = My.Resources.Resources_Lang.DBUpdate1
        Cancel_Button.Enabled = True
        ' RunWorkerAsync throws if the worker is still busy, so a running update is asked to
        ' cancel and messages are pumped until it stops. DoWork checks for cancellation only at
        ' its start, so in practice this waits for the whole run to finish.
        If BackgroundWorker1.IsBusy Then
            BackgroundWorker1.CancelAsync()
            While BackgroundWorker1.IsBusy
                Application.DoEvents()
            End While
            Console.WriteLine("Worker Finished. Going to restart")
            BackgroundWorker1.RunWorkerAsync()
        Else
            BackgroundWorker1.RunWorkerAsync()
        End If
    End Sub

    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        BackgroundWorker1.CancelAsync()
        Cancel_Button.Enabled = False
        ' While the update runs, the dialog stays open; the connection is closed only when no
        ' worker is active.
        If BackgroundWorker1.IsBusy Then Return
        DBConnectClose()
        Me.Dispose(True)
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Dialog_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Cancel_Button has DialogResult Cancel, so its click (and Esc) closes the modal dialog even
        ' when Cancel_Button_Click returns early; while the update runs the form stays open and
        ' RunWorkerCompleted closes it.
        If BackgroundWorker1.IsBusy Then e.Cancel = True
    End Sub
    Private Sub BackgroundWorker1_ProgressChanged(sender As Object, e As ProgressChangedEventArgs) Handles BackgroundWorker1.ProgressChanged

        ProgressBar1.Value = e.ProgressPercentage
        ' These values match the ReportProgress calls in DoWork: 17 backup, 34 connect and table
        ' creation, 51 validation, 68 inserts, 85 updates, 100 finished. Any other percentage
        ' updates only the bar.
        Select Case e.ProgressPercentage
            Case Is = 17
                Lab_Status2.Text = My.Resources.Resources_Lang.DBUpdate2
            Case Is = 34
                Lab_Status2.Text = My.Resources.Resources_Lang.DBUpdate3
            Case Is = 51
                Lab_Status2.Text = My.Resources.Resources_Lang.DBUpdate4
            Case Is = 68
                Lab_Status2.Text = My.Resources.Resources_Lang.DBUpdate5
            Case Is = 85
                Lab_Status2.Text = My.Resources.Resources_Lang.DBUpdate7
            Case Is = 100
                Lab_Status2.Text = My.Resources.Resources_Lang.DBUpdate6
        End Select
    End Sub
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted

        ' The dialog closes with OK whether the update succeeded, was restored or threw.
        DBConnectClose()
        ' e.Error is set only when DoWork threw. Step failures reported as False are handled
        ' inside DoWork and do not reach here.
        If e.Error IsNot Nothing Then
            MessageBox.Show("Error on Databaseupdate: " & e.Error.Message, "ACC-ServerManager")
            ' For example, an exception in DBConnect after a successful DBFileSave leads to the
            ' backup being written back; an exception during DBFileSave itself leaves the flag
            ' False, so nothing is written back.
            If DBBackupSaved Then
                DBFileResave(GlobDBBackupFile)
                MessageBox.Show(My.Resources.Resources_Lang.backupread, "ACC-ServerManager")
            End If
        End If
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        ' This is the only cancellation check, and it happens before any work starts; once the
        ' backup begins, the run continues to the end.
        If BackgroundWorker1.CancellationPending = True Then
            e.Cancel = True
            Application.DoEvents()
        Else
            Dim anzsteps As Integer = 4
            ' One flag per step, indexed 0 to 4: backup, table creation, validation, inserts and
            ' updates. A failed backup stops the update; any other failed call does not stop later steps.
            Dim resB(0 To anzsteps) As Boolean
            Dim stepnr As Integer
            For stepnr = 0 To anzsteps
                resB(stepnr) = True
            Next

            Dim dberrorstep As String
            Dim dbbackupfile As String
            Dim dberror As Boolean

            ' save the Database file
            '************************************************
            DBBackupSaved = False
            BackgroundWorker1.ReportProgress(17)
            ' A failed backup returns before connecting. resB(0) is then never examined, no resave
            ' happens, and GlobDBVersion is not reread.
            If Not DBFileSave() Then
                MessageBox.Show(My.Resources.Resources_Lang.backupdberror)
                resB(0) = False
                Return
            End If
            DBBackupSaved = True
            Thread.Sleep(1000)
            '************************************************
            ' connect the Database file
            '************************************************
            DBConnect()
            BackgroundWorker1.ReportProgress(34)

            If New_TB_Version_4100() = False Then
                resB(1) = False
            End If
            Thread.Sleep(1000)

            'Check Syntex of Tables and Fields
            '************************************************
            BackgroundWorker1.ReportProgress(51)

            If FieldValid_TB_Version() = False Then
                resB(2) = False
            End If
            If FieldValid_TB_ACCTracks() = False Then
                resB(2) = False
            End If
            Thread.Sleep(1000)

            ' new Entryes Insert
            '************************************************
            BackgroundWorker1.ReportProgress(68)

            ' Version entries are inserted only when GlobDBVersion is -1; track and car entries
            ' are inserted on every run.
            If GlobDBVersion = -1 Then
                If InsertEntries_TB_Version_4100() = False Then
                    resB(3) = False
                End If
            End If

            If InsertEntries_TB_ACCTracks_4200() = False Then
                resB(3) = False
            End If
            If InsertEntries_TB_DataCars_4200() = False Then
                resB(3) = False
            End If

            Thread.Sleep(1000)

            ' Update Entryes reformat/overwrite Entryes
            '************************************************
            BackgroundWorker1.ReportProgress(85)

            If UpdateEntries_TB_Version_4200() = False Then
                resB(4) = False
            End If
            If UpdateEntries_TB_ACCTracks_4200() = False Then
                resB(4) = False
            End If


            BackgroundWorker1.ReportProgress(100)
            Thread.Sleep(1000)

            ' The connection is closed before the failure check, so any resave below runs with no
            ' open connection from this dialog.
            DBConnectClose()
            'Check for DBupdateerror
            '************************************************
            dberror = False
            dbbackupfile = GlobDBBackupFile
            dberrorstep = ""
            ' This collects the failed step indexes. For example, if validation and updates fail,
            ' dberrorstep becomes ",2,4", including the leading comma, and the backup is written
            ' back once.
            For stepnr = 0 To anzsteps
                If Not resB(stepnr) Then
                    dberrorstep = dberrorstep & "," & stepnr
                    dberror = True
                End If
            Next
            If dberror Then
                MessageBox.Show("Error on Databaseupdate by step " & dberrorstep & " ", "ACC-ServerManager")
                DBFileResave(dbbackupfile)
                MessageBox.Show(My.Resources.Resources_Lang.backupread, "ACC-ServerManager")
            End If
            '************************************************
            GlobDBVersion = DBVersionRead()
        End If
        BackgroundWorker1.CancelAsync()
        Application.DoEvents()

    End Sub

End Class
End Namespace
