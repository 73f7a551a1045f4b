' Runs a database upgrade on a BackgroundWorker behind a modal progress dialog. The constructor
' sets the UI culture from the saved language before the controls are built. OK starts the worker.
' DoWork backs up the database file, connects, creates and validates tables, inserts and updates
' entries, and closes the connection, reporting fixed percentages that ProgressChanged turns into
' status texts. RunWorkerCompleted closes the form, and FormClosing keeps the form open while the
' worker is busy.
Imports System.Threading

Namespace AccServerManagerV4
Public Class Dialog_DBUpdate_4200
    Private TCounter As Integer
    Public Sub New()

        Dim Lang_Save As String

        GlobPfad = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\AccManager"
        iniLangLoad()
        Lang_Save = GlobLanguage

        ' The culture is set before InitializeComponent so that localized resources load in the
        ' chosen language; any other code keeps the current UI culture.
        Select Case Lang_Save
            Case "DE"
                System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo("de")
            Case "EN"
                System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo("en")
        End Select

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

        ' DoWork checks CancellationPending only on entry, so a running update is not stopped:
        ' this loop pumps messages until the update finishes and then starts it again.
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
        ' A running worker finishes its steps; RunWorkerCompleted then closes the connection and the form.
        If BackgroundWorker1.IsBusy Then Exit Sub

        'db close 
        DBConnectClose()
        ' This is reached only when no worker is running, so nothing else closes the form.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
        Me.Dispose(True)
    End Sub

    Private Sub Dialog_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Cancel_Button has DialogResult Cancel, so its click (and Esc) closes the modal dialog even
        ' when Cancel_Button_Click returns early; while the update runs the form stays open and
        ' RunWorkerCompleted closes it.
        If BackgroundWorker1.IsBusy Then e.Cancel = True
    End Sub
    Private Sub BackgroundWorker1_ProgressChanged(sender As Object, e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorker1.ProgressChanged

        Dim c As Integer = e.ProgressPercentage
        ProgressBar1.Value = c

        ' The cases must match the ReportProgress values in DoWork exactly; any other value moves
        ' only the bar. Note that 85 shows DBUpdate7 and 100 shows DBUpdate6.
        Select Case c
            Case 17
                Lab_Status2.Text = My.Resources.Resources_Lang.DBUpdate2
            Case 34
                Lab_Status2.Text = My.Resources.Resources_Lang.DBUpdate3
            Case 51
                Lab_Status2.Text = My.Resources.Resources_Lang.DBUpdate4
            Case 68
                Lab_Status2.Text = My.Resources.Resources_Lang.DBUpdate5
            Case 85
                Lab_Status2.Text = My.Resources.Resources_Lang.DBUpdate7
            Case 100
                Lab_Status2.Text = My.Resources.Resources_Lang.DBUpdate6
        End Select
    End Sub

    ''' <summary>
    ''' This runs on the UI thread after DoWork returns, whether it was cancelled or not. DoWork has
    ''' usually already called DBConnectClose once.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted

        'db close 
        DBConnectClose()

        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork

        ' A cancel is honoured only before any work starts; once past this check, every stage
        ' runs.
        If BackgroundWorker1.CancellationPending = True Then  'Abbruch ?? 
            e.Cancel = True
            Application.DoEvents()
        Else
            'no cancel
            Dim i As Integer, count As Integer = 4
            ' With count = 4 this array has five slots, 0 to 4, one per stage. All slots start
            ' True, and a stage's failure sets its slot to False without stopping later stages.
            Dim Result(count) As Boolean
            Dim Sicherung As String
            Dim Mistakes As String
            Dim MistakerFound As Boolean

            For i = 0 To count
                Result(i) = True
            Next

            'file copy
            BackgroundWorker1.ReportProgress(17) '1.Schritt
            ' Stage 0 copies the database file. If it fails, later stages still run, but no
            ' restore is possible afterwards.
            If DBFileSave() = False Then
                MessageBox.Show(My.Resources.Resources_Lang.backupdberror)
                Result(0) = False
            End If
            ' Each stage is followed by a one-second pause, which adds about five seconds in
            ' total.
            Thread.Sleep(1000)
            'db update
            DBConnect()
            BackgroundWorker1.ReportProgress(34)
            If New_TB_Version_4100() = False Then
                Result(1) = False
            End If
            Thread.Sleep(1000)
            BackgroundWorker1.ReportProgress(51)
            If FieldValid_TB_Version() = False Then
                Result(2) = False

            End If
            If FieldValid_TB_ACCTracks() = False Then
                Result(2) = False
            End If
            Thread.Sleep(1000)
            BackgroundWorker1.ReportProgress(68)
            ' Version entries are inserted only when GlobDBVersion is -1; the track and car
            ' inserts always run.
            If GlobDBVersion = -1 Then
                If InsertEntries_TB_Version_4100() = False Then Result(3) = False
            End If
            If InsertEntries_TB_ACCTracks_4200() = False Then Result(3) = False
            If InsertEntries_TB_DataCars_4200() = False Then Result(3) = False

            Thread.Sleep(1000)
            BackgroundWorker1.ReportProgress(85)
            If UpdateEntries_TB_Version_4200() = False Then Result(4) = False
            If UpdateEntries_TB_ACCTracks_4200() = False Then Result(4) = False

            BackgroundWorker1.ReportProgress(100)
            Thread.Sleep(1000)
            'db close 
            DBConnectClose()

            MistakerFound = False
            Sicherung = GlobDBBackupFile
            Mistakes = ""
            ' For example, if slots 1 and 3 failed, Mistakes becomes ",1,3" and the message lists
            ' those stages.
            For i = 0 To count
                If Result(i) = False Then
                    Mistakes = Mistakes & "," & i
                    MistakerFound = True
                End If
            Next

            If MistakerFound Then
                MessageBox.Show("Error on Databaseupdate by step " & Mistakes & " ", "ACC-ServerManager")
                'Datensicherung
                'db before file save
                If Result(0) Then
                    DBFileResave(Sicherung)
                    MessageBox.Show(My.Resources.Resources_Lang.backupread, "ACC-ServerManager")
                End If
            End If
            'version in datatable
            GlobDBVersion = DBVersionRead()
            BackgroundWorker1.CancelAsync()
            Application.DoEvents()

        End If
    End Sub

End Class
End Namespace
