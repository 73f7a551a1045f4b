' Upgrades the application database by one version step, from 4300 to 4.4.0 or from 4400 to 4.4.1,
' and shows the progress in this dialog. Load sets the title and info text from
' GlobalV.GlobDBVersion. The OK button then starts BackgroundWorker1, whose DoWork backs up the
' database file, opens the connection, runs the insert and version-update routines with paced
' progress reports, closes the connection, restores the backup if a step failed and rereads the
' version. ProgressChanged turns fixed percentages into status text, and RunWorkerCompleted closes
' the connection and the form with DialogResult OK.
Namespace AccServerManagerVX
Public Class Dialog_DBUpdate_4400

    Private Sub Dialog_DBUpdate_4400_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Text is set only while an update is pending. If neither version matches, the title and
        ' label keep their designer text. VB's And evaluates both operands.
        If GlobalV.GlobDBVersion = 4300 And GlobalV.GlobDBVersion < GlobalV.GlobDBVersionNew Then
            Me.Text = My.Resources.Resources_Lang.DBUpdate9 & " 4.4.0"
            Lab_Info.Text = My.Resources.Resources_Lang.DBUpdate10 & " 4.4.0 " & vbLf & " " & My.Resources.Resources_Lang.DBUpdate11
        ElseIf GlobalV.GlobDBVersion = 4400 And GlobalV.GlobDBVersion < GlobalV.GlobDBVersionNew Then
            Me.Text = My.Resources.Resources_Lang.DBUpdate9 & " 4.4.1"
            Lab_Info.Text = My.Resources.Resources_Lang.DBUpdate10 & " 4.4.1 " & vbLf & " " & My.Resources.Resources_Lang.DBUpdate11
        End If

        ' Both flags must be set before RunWorkerAsync, because ReportProgress and CancelAsync
        ' throw InvalidOperationException on a worker that does not support them.
        BackgroundWorker1.WorkerReportsProgress = True
        BackgroundWorker1.WorkerSupportsCancellation = True
        OK_Button.Visible = True
        ProgressBar1.Value = 0
        Lab_Status2.Text = ""

    End Sub

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click


        ' Hiding OK together with the IsBusy check keeps the update from starting twice.
        OK_Button.Visible = False
        Lab_Status.Text = My.Resources.Resources_Lang.DBUpdate1
        Cancel_Button.Enabled = True
        If BackgroundWorker1.IsBusy <> True Then
            ' Start the asynchronous operation.
            BackgroundWorker1.RunWorkerAsync()
        End If
    End Sub

    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        ' CancelAsync only sets CancellationPending, and DoWork checks it only before it starts
        ' working, so an update that is already running goes on to its end.
        BackgroundWorker1.CancelAsync()
        Cancel_Button.Enabled = False
        ' While the update runs, RunWorkerCompleted closes the connection and the form.
        If BackgroundWorker1.IsBusy Then Exit Sub
        ' This path is reached only while the worker is idle, such as before OK was pressed.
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

        Dim percent As Integer = e.ProgressPercentage
        ' DoWork reports only values from 14 to 100, and ProgressBar.Value throws if a value lies
        ' outside the bar's Minimum and Maximum.
        ProgressBar1.Value = percent
        ' Each case matches one ReportProgress call in DoWork, so a percentage changed on one side
        ' must also be changed on the other.
        Select Case percent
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

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted

        ' This runs on the UI thread after DoWork returns. That includes the early exit after a
        ' failed backup, where DBConnect was never called.
        DBConnectClose()
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
        ' Close alone does not dispose a modal dialog, so the form is released here and the caller
        ' must not use it afterwards.
        Me.Dispose(True)


    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork

        ' Cancellation is only checked here, before any step runs.
        If BackgroundWorker1.CancellationPending = True Then
            e.Cancel = True
            Application.DoEvents()
        Else
            Dim idx As Integer
            Dim k As Integer = 5
            ' With k = 5 the array holds indices 0 to 5. Every entry starts True, and a failing
            ' step sets its own index False.
            Dim StepDB(k) As Boolean

            For idx = 0 To k
                StepDB(idx) = True
            Next

            ' The two version blocks are separate Ifs. If neither version matches, no step runs,
            ' but the close, the step scan and the version reread still happen.
            If GlobalV.GlobDBVersion = 4300 Then

                ' Progress
                BackgroundWorker1.ReportProgress(14)


                ' When the backup fails, DoWork returns at once without opening the database,
                ' running the step scan or rereading the version.
                If DBFileSave() = False Then
                    MessageBox.Show(My.Resources.Resources_Lang.backupdberror)
                    StepDB(0) = False
                    Exit Sub
                Else

                    ' The sleeps only pace the progress display. Only the insert and the version
                    ' update change data.
                    System.Threading.Thread.Sleep(1000)

                    ' Open Database
                    DBConnect()

                    ' Progress
                    BackgroundWorker1.ReportProgress(28)
                    System.Threading.Thread.Sleep(1000)

                    BackgroundWorker1.ReportProgress(42)
                    System.Threading.Thread.Sleep(1000)

                    BackgroundWorker1.ReportProgress(56)
                    System.Threading.Thread.Sleep(1000)

                    ' Progress
                    BackgroundWorker1.ReportProgress(70)

                    ' Modify table
                    If InsertEntries_TB_ACCTracks_4400() = False Then
                        ' A failed insert does not stop the version update. Both outcomes are
                        ' gathered in StepDB and handled after the blocks.
                        StepDB(3) = False
                    End If

                    System.Threading.Thread.Sleep(1000)

                    BackgroundWorker1.ReportProgress(85)
                    If UpdateEntries_TB_Version_4400() = False Then
                        StepDB(4) = False
                    End If
                    BackgroundWorker1.ReportProgress(100)
                    System.Threading.Thread.Sleep(1000)
                End If

            End If

            If GlobalV.GlobDBVersion = 4400 Then

                ' Progress
                BackgroundWorker1.ReportProgress(14)

                If DBFileSave() = False Then
                    MessageBox.Show(My.Resources.Resources_Lang.backupdberror)
                    StepDB(0) = False
                    Exit Sub
                Else

                    System.Threading.Thread.Sleep(1000)

                    ' Open Database
                    DBConnect()

                    ' Progress
                    BackgroundWorker1.ReportProgress(28)
                    System.Threading.Thread.Sleep(1000)

                    BackgroundWorker1.ReportProgress(42)
                    System.Threading.Thread.Sleep(1000)

                    BackgroundWorker1.ReportProgress(56)
                    System.Threading.Thread.Sleep(1000)

                    ' Progress
                    BackgroundWorker1.ReportProgress(70)

                    ' Modify table
                    If InsertEntries_TB_ACCTracks_4410() = False Then
                        StepDB(3) = False
                    End If

                    System.Threading.Thread.Sleep(1000)

                    BackgroundWorker1.ReportProgress(85)
                    ' This block mirrors the 4300 block but calls the 4410 routines.
                    If UpdateEntries_TB_Version_4410() = False Then
                        StepDB(4) = False
                    End If
                    BackgroundWorker1.ReportProgress(100)
                    System.Threading.Thread.Sleep(1000)

                End If

            End If

            ' Close DB
            DBConnectClose()

            Dim TempBackupFile As String
            Dim TempBackupFileRead As Boolean
            TempBackupFileRead = False
            ' The backup path is read after DBFileSave has run, and DBFileResave restores from it.
            TempBackupFile = GlobDBBackupFile
            Dim TempStringStep As String
            TempStringStep = ""
            For idx = 0 To k
                If StepDB(idx) = False Then
                    ' If steps 3 and 4 fail, TempStringStep becomes ",3,4" and the message reads
                    ' "by step ,3,4 ".
                    TempStringStep = TempStringStep & "," & idx
                    TempBackupFileRead = True
                End If

            Next

            If TempBackupFileRead = True Then
                MessageBox.Show("Error on Databaseupdate by step " & TempStringStep & " ", "ACC-ServerManager")
                DBFileResave(TempBackupFile)
                MessageBox.Show(My.Resources.Resources_Lang.backupread, "ACC-ServerManager")
            End If
            ' The version is reread from the database, so it reflects either the new version or
            ' the state of the restored backup.
            GlobDBVersion = DBVersionRead()
            ' Calling this at the end only sets CancellationPending. e.Cancel stays False, so
            ' RunWorkerCompleted still gets a result that is not marked as cancelled.
            BackgroundWorker1.CancelAsync()
            Application.DoEvents()


        End If
    End Sub

End Class
End Namespace
