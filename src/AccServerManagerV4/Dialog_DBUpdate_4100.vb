' Runs a one-time database update inside a modal dialog. The constructor applies the language
' culture before the controls are built. OK starts a BackgroundWorker whose DoWork backs up the
' database, then creates tables, checks fields and inserts data in that order, reporting 20 to 100
' percent along the way. ProgressChanged turns each percentage into a status text, and
' RunWorkerCompleted closes the connection and ends the dialog with OK. GlobDBVersion becomes 4100
' on success and -1 if any step failed.
Imports System.ComponentModel
Imports System.Globalization


Namespace AccServerManagerV4
Public Class Dialog_DBUpdate_4100
  Private TCounter As Integer

  Sub New()
    GlobPfad = My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\AccManager"
    Call iniLangLoad() ' Load INI-File for Language pick

    ' The culture must be set before InitializeComponent so localized resources load in the chosen
    ' language; any other value keeps the thread's existing UI culture.
    Select Case GlobLanguage
      Case "DE"
        System.Threading.Thread.CurrentThread.CurrentUICulture = New CultureInfo("de")
      Case "EN"
        System.Threading.Thread.CurrentThread.CurrentUICulture = New CultureInfo("en")
    End Select


    ' Dieser Aufruf ist für den Designer erforderlich.
    InitializeComponent()
  End Sub

  Private Sub Dialog_DBUpdate_01_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
    BackgroundWorker1.WorkerReportsProgress = True
    BackgroundWorker1.WorkerSupportsCancellation = True

  End Sub

  Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
    ' Hiding OK keeps RunWorkerAsync from being called again while the worker is busy, which would
    ' throw.
    OK_Button.Visible = False
    Lab_Status.Text = My.Resources.Resources_Lang.DBUpdate1
    Cancel_Button.Enabled = True
    BackgroundWorker1.WorkerReportsProgress = True
    BackgroundWorker1.RunWorkerAsync()

  End Sub

  Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
    BackgroundWorker1.CancelAsync()
    Cancel_Button.Enabled = False
    ' While the worker runs, closing is left to RunWorkerCompleted; only an idle worker closes the
    ' connection and the dialog here.
    If BackgroundWorker1.IsBusy Then Exit Sub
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

  Private Sub BackgroundWorker1_ProgressChanged(ByVal sender As System.Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorker1.ProgressChanged

    Dim prog As Integer = e.ProgressPercentage
    ProgressBar1.Value = prog


    ' DoWork reports only these five values, so each step gets exactly one status text.
    Select Case prog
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

  Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
    ' This fires after a normal finish and after an early cancel, so the dialog always ends with
    ' OK.
    DBConnectClose()
    Me.DialogResult = System.Windows.Forms.DialogResult.OK
    Me.Close()
  End Sub

  Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
    Dim i As Integer
    Dim result As Boolean
    Dim allresult As Integer = 4
    ' Indices 0 to 3 hold one success flag per step, and every flag starts True.
    Dim allres() As Boolean = New Boolean(allresult) {}

    ' --- ERROR CANCEL
    If BackgroundWorker1.CancellationPending = True Then
      e.Cancel = True
      Exit Sub
    End If

    For i = 0 To allresult - 1
      allres(i) = True
    Next
    Dim dbversion As Integer = 4100

    BackgroundWorker1.ReportProgress(20)
    ' SYNTAX START ***************************************************************************
    result = DBFileSave()
    If result = False Then
      MessageBox.Show(My.Resources.Resources_Lang.backupdberror)
      allres(0) = False
    End If
    System.Threading.Thread.Sleep(1000)
    ' The connection opens only after the backup, and every later step uses it.
    DBConnect()

    BackgroundWorker1.ReportProgress(40)
    ' NEUE TABELLEN anlegen ***************************************************************************
    result = New_TB_Version_4100()
    If result = False Then allres(1) = False
    System.Threading.Thread.Sleep(1000)

    BackgroundWorker1.ReportProgress(60)
    ' NEUE fELDER anlegen ***************************************************************************
    result = FieldValid_TB_Version()
    If result = False Then allres(2) = False
    System.Threading.Thread.Sleep(1000)

    BackgroundWorker1.ReportProgress(80)
    ' DATA IN TABELLEN einpflegen
    result = InsertEntries_TB_Version_4100()
    If result = False Then allres(3) = False
    System.Threading.Thread.Sleep(1000)

    BackgroundWorker1.ReportProgress(100)
    System.Threading.Thread.Sleep(1000)


    DBConnectClose()


    ' If step 2 failed, for example, the message says "step 2" and the version ends at -1 instead
    ' of 4100.
    GlobDBVersion = dbversion
    For i = 0 To allresult - 1
      If allres(i) = False Then
        MessageBox.Show("Error on Databaseupdate by step " & i & " ", "ACC-ServerManager")
        GlobDBVersion = -1
      End If
    Next
  End Sub
End Class
End Namespace
