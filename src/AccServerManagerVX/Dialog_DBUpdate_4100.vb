' Runs the database update to version 4100 in a modal dialog, with the work done on a
' BackgroundWorker so the form stays responsive. The OK button starts the worker. DoWork saves the
' database file, connects, creates and validates the version table and inserts its entries,
' reporting 20, 40, 60, 80 and 100 so ProgressChanged can move the bar and swap the status text.
' On completion, or on a cancel while idle, the connection is closed and the dialog returns OK.
Imports System.ComponentModel
Imports System.Globalization
Imports System.Threading

Namespace AccServerManagerVX
Public Class Dialog_DBUpdate_4100
    Dim TCounter As Integer
    Sub New()
        ' The UI culture is set before InitializeComponent so that the localized resources load in
        ' the chosen language; any other value keeps the thread's current culture.
        Select Case GlobLanguage
            Case = "DE"
                Thread.CurrentThread.CurrentUICulture = New CultureInfo("de")
            Case = "EN"
                Thread.CurrentThread.CurrentUICulture = New CultureInfo("en")
        End Select
        InitializeComponent()

    End Sub

    Private Sub Dialog_DBUpdate_01_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Cancellation support must be on, or CancelAsync throws InvalidOperationException.
        BackgroundWorker1.WorkerReportsProgress = True
        BackgroundWorker1.WorkerSupportsCancellation = True

    End Sub
    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        OK_Button.Visible = False
        Lab_Status.Text = My.Resources.Resources_Lang.DBUpdate1
        Cancel_Button.Enabled = True

        BackgroundWorker1.WorkerReportsProgress = True
        ' RunWorkerAsync throws if the worker is already busy; hiding OK above keeps it from being
        ' started twice.
        BackgroundWorker1.RunWorkerAsync()

    End Sub
    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        ' This only sets CancellationPending, and DoWork checks it once at start, so an update
        ' already under way runs to its end.
        BackgroundWorker1.CancelAsync()
        Cancel_Button.Enabled = False
        ' While busy, RunWorkerCompleted later closes the connection and the dialog instead.
        If BackgroundWorker1.IsBusy Then Return
        DBConnectClose()
        DialogResult = DialogResult.OK
        Close()
    End Sub

    Private Sub Dialog_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Cancel_Button has DialogResult Cancel, so its click (and Esc) closes the modal dialog even
        ' when Cancel_Button_Click returns early; while the update runs the form stays open and
        ' RunWorkerCompleted closes it.
        If BackgroundWorker1.IsBusy Then e.Cancel = True
    End Sub

    Private Sub BackgroundWorker1_ProgressChanged(sender As Object, e As ProgressChangedEventArgs) Handles BackgroundWorker1.ProgressChanged
        Dim T As Integer = e.ProgressPercentage
        ' Reported values are 20 to 100, so they must fit the bar's range.
        ProgressBar1.Value = T
        Select Case T
            Case 20
                Lab_Status2.Text = My.Resources.Resources_Lang.DBUpdate2
            Case 40
                Lab_Status2.Text = My.Resources.Resources_Lang.DBUpdate3
            Case 60
                Lab_Status2.Text = My.Resources.Resources_Lang.DBUpdate4
            Case 80
                Lab_Status2.Text = My.Resources.Resources_Lang.DBUpdate5
            Case 100
                Lab_Status2.Text = My.Resources.Resources_Lang.DBUpdate6
        End Select

    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        DBConnectClose()
        DialogResult = DialogResult.OK
        Close()

    End Sub
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        If BackgroundWorker1.CancellationPending = True Then
            e.Cancel = True
        Else

            Const FC = 4
            ' Declares indices 0 to 4, but only 0 to 3 are used, one flag per step.
            Dim Fstatus(FC) As Boolean
            Dim I As Integer
            Dim NV As Integer

            For I = 0 To FC - 1
                Fstatus(I) = True
            Next

            NV = 4100

            BackgroundWorker1.ReportProgress(20)
            If Not DBFileSave() Then
                MessageBox.Show(My.Resources.Resources_Lang.backupdberror)
                ' A failed save is recorded, but the update still goes on.
                Fstatus(0) = False
            End If
            ' Each pause keeps the current status text visible for about a second.
            Threading.Thread.Sleep(1000)

            DBConnect()
            BackgroundWorker1.ReportProgress(40)
            If Not New_TB_Version_4100() Then Fstatus(1) = False
            Threading.Thread.Sleep(1000)

            BackgroundWorker1.ReportProgress(60)
            If Not FieldValid_TB_Version() Then Fstatus(2) = False
            Threading.Thread.Sleep(1000)

            BackgroundWorker1.ReportProgress(80)
            If Not InsertEntries_TB_Version_4100() Then Fstatus(3) = False
            Threading.Thread.Sleep(1000)

            BackgroundWorker1.ReportProgress(100)

            Threading.Thread.Sleep(1000)
            DBConnectClose()
            ' Set to 4100 first, then forced to -1 if any step failed, with one message per failed
            ' step; for example, a failed table creation reports step 1.
            GlobDBVersion = NV
            For I = 0 To FC - 1
                If Fstatus(I) = False Then
                    MessageBox.Show("Error on Databaseupdate by step " & I & " ", "ACC-ServerManager")
                    GlobDBVersion = -1
                End If
            Next
        End If

    End Sub

End Class
End Namespace
