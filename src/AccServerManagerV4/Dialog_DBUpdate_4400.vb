' Upgrades the database from version 4300 or 4400 on a background thread while a modal dialog
' shows progress. Load labels the dialog for the target version, and the OK click starts the
' worker. DoWork backs up the database file, applies the track insert and version update that
' match GlobDBVersion, and restores the backup if any step reports failure. ProgressChanged turns
' fixed percentages into status texts. RunWorkerCompleted closes the connection, restores the
' backup if DoWork threw, and closes the dialog.
Namespace AccServerManagerV4
Public Class Dialog_DBUpdate_4400
#Region "DB Update"

  Private Sub Dialog_DBUpdate_4400_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

    ' Only versions 4300 and 4400 that are below GlobDBVersionNew relabel the dialog; any other
    ' version keeps the designer title and text.
    If GlobDBVersion = 4300 And GlobDBVersion < GlobDBVersionNew Then
      Me.Text = My.Resources.Resources_Lang.DBUpdate9 & " 4.4.0"
      Lab_Info.Text = My.Resources.Resources_Lang.DBUpdate10 & " 4.4.0 " & vbLf & " " & My.Resources.Resources_Lang.DBUpdate11
    ElseIf GlobDBVersion = 4400 And GlobDBVersion < GlobDBVersionNew Then
      Me.Text = My.Resources.Resources_Lang.DBUpdate9 & " 4.4.1"
      Lab_Info.Text = My.Resources.Resources_Lang.DBUpdate10 & " 4.4.1 " & vbLf & " " & My.Resources.Resources_Lang.DBUpdate11
    End If
    ' Progress reporting drives ProgressChanged, and cancellation support is needed because
    ' Cancel_Button_Click calls CancelAsync.
    BackgroundWorker1.WorkerReportsProgress = True
    BackgroundWorker1.WorkerSupportsCancellation = True
    OK_Button.Visible = True
    ProgressBar1.Value = 0
    Lab_Status2.Text = ""
  End Sub

  '---------- B1 Click ----------------------------------
  Private Sub OK_Button_Click(ByVal sender As Object, ByVal e As EventArgs) Handles OK_Button.Click

    ' Hiding OK stops a second start from the UI, and the IsBusy check below also guards against
    ' starting twice.
    OK_Button.Visible = False
    Lab_Status.Text = My.Resources.Resources_Lang.DBUpdate1
    Cancel_Button.Enabled = True

    If Not BackgroundWorker1.IsBusy Then
      BackgroundWorker1.RunWorkerAsync()
    End If

  End Sub

  '----- Cancel Button ------------------------------------------------
  Private Sub Cancel_Button_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Cancel_Button.Click

    ' CancelAsync only sets CancellationPending, which DoWork reads once before it starts. A
    ' running update therefore keeps going, and this handler returns without closing.
    BackgroundWorker1.CancelAsync()
    Cancel_Button.Enabled = False
    If BackgroundWorker1.IsBusy Then Return
    DBConnectClose()
    Me.DialogResult = System.Windows.Forms.DialogResult.OK
    Me.Close()
  End Sub

  Private Sub Dialog_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles MyBase.FormClosing
    ' Cancel_Button has DialogResult Cancel, so its click (and Esc) closes the modal dialog even
    ' when Cancel_Button_Click returns early; while the update runs the form stays open and
    ' RunWorkerCompleted closes it.
    If BackgroundWorker1.IsBusy Then e.Cancel = True
  End Sub

  Private Sub BackgroundWorker1_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorker1.ProgressChanged

    Dim ProgPercent As Integer

    ProgPercent = e.ProgressPercentage
    ' The values arrive only from DoWork's ReportProgress calls; a value not listed below would
    ' move the bar but leave the status text as it was.
    ProgressBar1.Value = ProgPercent

    Select Case ProgPercent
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

  Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted

    ' This runs on the UI thread after DoWork ends, whether it returned early, finished or threw.
    ' e.Error is set only when DoWork throws, so step failures that return False are restored
    ' inside DoWork instead.
    DBConnectClose()
    If e.Error IsNot Nothing Then
      MessageBox.Show(Me, "Error on Databaseupdate: " & e.Error.Message, "ACC-ServerManager")
      DBFileResave(GlobDBBackupFile)
      MessageBox.Show(Me, My.Resources.Resources_Lang.backupread, "ACC-ServerManager")
    End If
    Me.DialogResult = System.Windows.Forms.DialogResult.OK
    Me.Close()
    Me.Dispose(True)

  End Sub

  Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork

    ' The check runs once before any backup or connection, so only a cancel requested before the
    ' worker started stops the work.
    If BackgroundWorker1.CancellationPending Then
      e.Cancel = True
      Application.DoEvents()
      Return
    End If

    Dim jj, AnzStep As Integer
    Dim FileName, ErrStep As String
    Dim DBUpdateError As Boolean
    ' With AnzStep = 5 the array holds six flags, indexes 0 to 5. They all start True, and the
    ' code below sets only steps 0, 3 and 4 to False.
    AnzStep = 5 '  0....n
    Dim DBUpdateStep(AnzStep) As Boolean

    For jj = 0 To AnzStep
      DBUpdateStep(jj) = True
    Next

    '------------------ Version 4300 ------------------------
    If GlobDBVersion = 4300 Then

      BackgroundWorker1.ReportProgress(14)
      ' The backup must exist before anything is changed. On failure the method returns at once,
      ' so no connection is opened and no restore runs, because nothing has been modified.
      If Not DBFileSave() Then
        MessageBox.Show(My.Resources.Resources_Lang.backupdberror)
        DBUpdateStep(0) = False
        Return
      End If
      ' These pauses keep each progress stage on screen for a second; the 28, 42 and 56 stages do
      ' nothing else.
      System.Threading.Thread.Sleep(1000)
      DBConnect()

      BackgroundWorker1.ReportProgress(28)
      System.Threading.Thread.Sleep(1000)

      BackgroundWorker1.ReportProgress(42)
      System.Threading.Thread.Sleep(1000)

      BackgroundWorker1.ReportProgress(56)
      System.Threading.Thread.Sleep(1000)

      '----- Change ------------------ ACC tracks --------------------
      BackgroundWorker1.ReportProgress(70)
      ' A False result marks step 3 but does not stop the version update; the restore is decided
      ' afterwards from all the flags.
      If InsertEntries_TB_ACCTracks_4400() = False Then
        DBUpdateStep(3) = False
      End If
      System.Threading.Thread.Sleep(1000)
      '--------------------------------------------------------------


      '----- Change --------------------- Version --------------------
      BackgroundWorker1.ReportProgress(85)
      If UpdateEntries_TB_Version_4400() = False Then
        DBUpdateStep(4) = False
      End If
      ' The bar reaches 100 right after the version update, whatever that update returned.
      BackgroundWorker1.ReportProgress(100)
      System.Threading.Thread.Sleep(1000)
      '--------------------------------------------------------------

    End If

    '------------------ Version 4400 ------------------------
    If GlobDBVersion = 4400 Then

      ' This block follows the same steps as the 4300 block but calls the 4410 routines.
      BackgroundWorker1.ReportProgress(14)
      If Not DBFileSave() Then
        MessageBox.Show(My.Resources.Resources_Lang.backupdberror)
        DBUpdateStep(0) = False
        Return
      End If
      System.Threading.Thread.Sleep(1000)
      DBConnect()

      BackgroundWorker1.ReportProgress(28)
      System.Threading.Thread.Sleep(1000)

      BackgroundWorker1.ReportProgress(42)
      System.Threading.Thread.Sleep(1000)

      BackgroundWorker1.ReportProgress(56)
      System.Threading.Thread.Sleep(1000)

      '----- Change ------------------ ACC tracks --------------------
      BackgroundWorker1.ReportProgress(70)
      If InsertEntries_TB_ACCTracks_4410() = False Then
        DBUpdateStep(3) = False
      End If
      System.Threading.Thread.Sleep(1000)
      '--------------------------------------------------------------


      '----- Change --------------------- Version --------------------
      BackgroundWorker1.ReportProgress(85)
      If UpdateEntries_TB_Version_4410() = False Then
        DBUpdateStep(4) = False
      End If
      BackgroundWorker1.ReportProgress(100)
      System.Threading.Thread.Sleep(1000)
      '--------------------------------------------------------------

    End If
    ' The connection is closed before any restore, so the database file can be replaced.
    Call DBConnectClose()

    '============ Error filter => Databse restore =====================
    DBUpdateError = False
    FileName = GlobDBBackupFile
    ErrStep = ""
    ' Every failed step is added to ErrStep with a leading comma. If steps 3 and 4 failed, the
    ' message reads "by step ,3,4".
    For jj = 0 To AnzStep
      If DBUpdateStep(jj) = False Then
        ErrStep = ErrStep & "," & jj
        DBUpdateError = True
      End If
    Next

    If DBUpdateError = True Then
      MessageBox.Show("Error on Databaseupdate by step " & ErrStep & " ", "ACC-ServerManager")
      ' Restores the file that DBFileSave created at the start of the run.
      DBFileResave(FileName)
      MessageBox.Show(My.Resources.Resources_Lang.backupread, "ACC-ServerManager")
    End If
    '==================================================================

    GlobDBVersion = DBVersionRead()
    BackgroundWorker1.CancelAsync()
    Application.DoEvents()

  End Sub
#End Region

End Class
End Namespace
