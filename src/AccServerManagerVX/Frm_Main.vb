' Main MDI window of the server manager. The constructor reads the app folder and UI language from
' the registry before the controls are built. Load then resolves the path globals, sets up folders
' and autostart data, derives the licence tier and its limits, checks the database provider,
' connection and version, and opens a start area. Menu handlers close every MDI child and show one
' maximized child. Timers poll the autostart settings and launch a BackgroundWorker that starts
' each configured server. GlobServerAutostartIsRunning and GlobServerAllStoppsIsRunning keep the
' start loop and the stop-all run from overlapping.
Imports System.Globalization
Imports System.IO
Imports System.Threading

Namespace AccServerManagerVX
''' <summary>
''' Acts as the MDI container: every work area is opened as a maximized child by setting MdiParent
''' to Me before Show.
''' </summary>
Public Class Frm_Main

    ''' <summary>
    ''' The culture is set before InitializeComponent, so any localized strings read while the
    ''' controls are built use the chosen language.
    ''' </summary>
    Public Sub New()

        Dim regapp = "HKEY_CURRENT_USER\SOFTWARE\Selbevio\ACCSMV5"
        Dim regaPath = "PathApp"
        Dim regaLanguage = "AppLanguage"

        ' Registry.GetValue returns Nothing when the key or value is missing, so each value is
        ' read once to test it and again to assign it. A missing path falls back to a folder under
        ' My Documents.
        If My.Computer.Registry.GetValue(regapp, regaPath, Nothing) IsNot Nothing Then
            GlobalV.GlobPfad = My.Computer.Registry.GetValue(regapp, regaPath, Nothing)
        Else
            GlobalV.GlobPfad = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\AccManagerV5"
        End If
        If My.Computer.Registry.GetValue(regapp, regaLanguage, Nothing) IsNot Nothing Then
            GlobalV.GlobLanguage = My.Computer.Registry.GetValue(regapp, regaLanguage, Nothing)
        Else
            GlobalV.GlobLanguage = "DE"
        End If

        ' Any stored language other than exactly "DE" or "EN" matches no case, and the thread
        ' keeps its existing UI culture.
        Select Case GlobalV.GlobLanguage
            Case "DE"
                Thread.CurrentThread.CurrentUICulture = New CultureInfo("de")
            Case "EN"
                Thread.CurrentThread.CurrentUICulture = New CultureInfo("en")
        End Select
        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()

    End Sub
    '*********************************************************
    ' - Logic and Code with this AppProtection
    '*********************************************************
    Private Sub Frm_Main_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        'verändern der Programmgröße
        Me.Height = 860
        ' The start size of 860 by 1300 is just above the minimum that Frm_Main_SizeChanged
        ' enforces.
        Me.Width = 1300

        ToolTip1.Active = True
        ToolTip1.ShowAlways = True

        ' ReportProgress throws InvalidOperationException unless WorkerReportsProgress is True,
        ' and BackWork_Serverstart_DoWork reports each server start result.
        BackWork_Serverstart.WorkerReportsProgress = True
        BackWork_Serverstart.WorkerSupportsCancellation = True

        ' Target database version for the comparison after the connection test. A stored version
        ' from -1 up to 5529 opens the database form instead of enabling the server start timer.
        GlobalV.GlobDBVersionNew = 5530 'wird überschrieben - hier ein worst Case beschrieben

        '------------------------------------------------------------
        '    -  Path PC- Registry
        '    -  Path Setting PC- Registry
        '    -  Path ACC-Server PC- Registry
        '    -  Path APP
        '============================
        ' Path Registry
        Dim regapp = "HKEY_CURRENT_USER\SOFTWARE\Selbevio\ACCSMV5"
        ' Value names under the same key the constructor uses. Each one falls back to its own My
        ' Documents folder when absent.
        Dim regaPath = "PathApp"
        Dim regaSettingPath = "PathSettings"
        Dim regaPathACCServer = "PathACCServer"
        'Reg-Einträge auslesen

        If My.Computer.Registry.GetValue(regapp, regaPath, Nothing) IsNot Nothing Then
            ' Re-reads the app path with the same fallback as the constructor, so GlobPfad gets
            ' the same result here.
            GlobalV.GlobPfad = My.Computer.Registry.GetValue(regapp, regaPath, Nothing)
        Else
            GlobalV.GlobPfad = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\AccManagerV5"

        End If

        If My.Computer.Registry.GetValue(regapp, regaSettingPath, Nothing) IsNot Nothing Then
            GlobalV.GlobSettingPfad = My.Computer.Registry.GetValue(regapp, regaSettingPath, Nothing)
        Else
            GlobalV.GlobSettingPfad = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\AccSettingV5"
        End If

        If My.Computer.Registry.GetValue(regapp, regaPathACCServer, Nothing) IsNot Nothing Then
            GlobalV.GlobAccServerPfad = My.Computer.Registry.GetValue(regapp, regaPathACCServer, Nothing)
        Else
            GlobalV.GlobAccServerPfad = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\AccServerV5"
        End If
        ' The export path is cleared on every start.
        GlobalV.GlobPfadExport = ""

        '    -  Path APP
        GlobalV.GlobAppPfad = Path.GetDirectoryName(Application.ExecutablePath)

        'globale Pfade deklarieren
        GlobalV.GlobAutostartSettingPfad = GlobalV.GlobPfad & "\SettingAutostart"
        ' Subfolders derive from GlobPfad by appending a name. For example, GlobPfad "C:\M" gives
        ' "C:\M\Team_Autos" and "C:\M\Logs ACCSM".
        GlobalV.GlobCarLiverySettings = GlobalV.GlobPfad & "\Team_Autos"
        GlobalV.GlobACCLoggingPfad = GlobalV.GlobPfad & "\Logs ACCSM"
        ' Built from the server path, not from the app path.
        GlobalV.GlobMyCustomAccServer = GlobalV.GlobAccServerPfad & "\My_Server"

        ' Shared data folders under CommonApplicationData. The V4 entries here and the next two
        ' lines record the older locations next to the current ones.
        GlobalV.GlobCommonData = Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & "\ACC-ServerManager_V5"
        GlobalV.GlobCommonDataV4 = Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & "\ACC-ServerManager_V4"
        GlobalV.GlobPfadV4 = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\AccManager"
        '-------------------------------------------------------------
        '--- check and Create Folder
        TestDateipfade()
        ' These run only after every path global above has been assigned.
        RunningServer_init()
        AutoStartServerInit()
        AutoStartServerVorhanden()


        '========================================================================================
        ' Global Variable alle zuweisungen
        '========================================================================================
        IniSaveStart()


        ' Free-tier defaults. They remain in effect unless the protection check below reports
        ' "OK".
        GlobalV.GlobLizenzName = "ACC-Spieler    --   Freeware "
        GlobalV.GlobLizenzSerial = "ACCSM-00000-00000-00000-FREE"
        GlobalV.GlobVersionbeta = " - Community"
        GlobalV.GlobLizenzVersion = "Standard"

        '======================================================================================================
        '   Protect PROGRAMM - Lizenz check
        '======================================================================================================
        ProtectON()
        Dim versionU As String
        'Prüfung CheckTime
        versionU = GlobProtLizenzCheckDatum

        ' Licence data is copied only when the start status is exactly "OK". A "Trial" tier
        ' matches none of the suffix cases and keeps " - Community" until the tier table below
        ' sets " - Trial".
        If GlobalV.GlobProtStatusStart = "OK" Then
            SupportAktiv()
            GlobalV.GlobLizenzName = GlobalV.GlobProtLizenznehmer
            GlobalV.GlobLizenzSerial = GlobalV.GlobProtLizenzSerial
            GlobalV.GlobLizenzVersion = GlobalV.GlobProtLizenzProgrammVersion
            If GlobalV.GlobLizenzVersion = "Standard" Then
                GlobalV.GlobVersionbeta = " - Community"
            ElseIf GlobalV.GlobLizenzVersion = "Professional" Then
                GlobalV.GlobVersionbeta = " - Professional"
            ElseIf GlobalV.GlobLizenzVersion = "Premium" Then
                GlobalV.GlobVersionbeta = " - Premium"
            End If

            ' An inactive licence marks support as "OUT", which feeds the combined check that
            ' follows.
            If GlobalV.GlobProtLizenzAktiv = False Then
                GlobalV.GlobSupportStatus = "OUT"
            End If

        End If
        Dim VersionSupport1 As String
        VersionSupport1 = VersionSupport()

        ' Both support results are "OUT": TimerVS is armed so its first tick shows the support
        ' dialog, and the tier drops to Standard. An expired Trial drops to Standard without the
        ' dialog. Every other case disarms TimerVS.
        If GlobalV.GlobSupportStatus = "OUT" And VersionSupport1 = "OUT" Then
            TimerVS.Enabled = True
            GlobalV.GlobVersionbeta = " - Community"
            GlobalV.GlobLizenzVersion = "Standard"
        ElseIf GlobalV.GlobSupportStatus = "OUT" And GlobalV.GlobLizenzVersion = "Trial" Then
            GlobalV.GlobVersionbeta = " - Community"
            GlobalV.GlobLizenzVersion = "Standard"
        Else
            TimerVS.Enabled = False
        End If
        'Serial prüfen and Black versetzen

        Select Case GlobalV.GlobProtStatusBlacklistet
            ' A blacklisted serial is forced to Standard here, before the tier table. It therefore
            ' takes the Standard branch of the table, and the serial text gets a marker appended.
            Case "BLACK"
                GlobalV.GlobVersionbeta = " - Community"
                GlobalV.GlobLizenzVersion = "Standard"
                GlobalV.GlobLizenzSerial = GlobalV.GlobLizenzSerial & "- (Black)"
        End Select

        ' Limits per tier: Standard gets 10 teams, 25 drivers and 1 entry list. Trial gets
        ' 150/1500/25, Professional 2000/10000/50, and Premium 999999999/999999999/999. A tier
        ' string matching none of these leaves the counts unchanged.
        If GlobalV.GlobLizenzVersion = "Standard" Then
            GlobalV.GlobTeamCount = 10
            GlobalV.GlobDriverCount = 25
            GlobalV.GlobElisteCount = 1
            GlobalV.GlobVersionbeta = " - Community"

        ElseIf GlobalV.GlobLizenzVersion = "Trial" Then
            ' The Trial limits are applied only when the blacklist status is exactly "OK". Any
            ' other value leaves the counts untouched.
            Select Case GlobalV.GlobProtStatusBlacklistet
                Case "OK"
                    GlobalV.GlobTeamCount = 150
                    GlobalV.GlobDriverCount = 1500
                    GlobalV.GlobElisteCount = 25
                    GlobalV.GlobVersionbeta = " - Trial"
                Case "BLACK"
                    GlobalV.GlobDriverCount = 10
                    GlobalV.GlobElisteCount = 1
                    GlobalV.GlobVersionbeta = " - Community"
                    GlobalV.GlobLizenzVersion = "Standard"
                    GlobalV.GlobLizenzSerial = GlobalV.GlobLizenzSerial & "- (Black)"
                    StatusLabel1.Text = My.Resources.Resources_Lang.serialblacklist
            End Select
        ElseIf GlobalV.GlobLizenzVersion = "Professional" Then
            Select Case GlobalV.GlobProtStatusBlacklistet
                Case "OK"
                    GlobalV.GlobTeamCount = 2000
                    GlobalV.GlobDriverCount = 10000
                    GlobalV.GlobElisteCount = 50
                    GlobalV.GlobVersionbeta = " - Professional"

                Case "BLACK"
                    GlobalV.GlobDriverCount = 10
                    GlobalV.GlobElisteCount = 1
                    GlobalV.GlobVersionbeta = " - Community"
                    GlobalV.GlobLizenzVersion = "Standard"
                    GlobalV.GlobLizenzSerial = GlobalV.GlobLizenzSerial & "- (Black)"
                    StatusLabel1.Text = My.Resources.Resources_Lang.serialblacklist
            End Select

        ElseIf GlobalV.GlobLizenzVersion = "Premium" Then
            Select Case GlobalV.GlobProtStatusBlacklistet
                Case "OK"
                    GlobalV.GlobTeamCount = 999999999
                    GlobalV.GlobDriverCount = 999999999
                    GlobalV.GlobElisteCount = 999
                    GlobalV.GlobVersionbeta = " - Premium"
                Case "BLACK"
                    GlobalV.GlobDriverCount = 10
                    GlobalV.GlobElisteCount = 1
                    GlobalV.GlobVersionbeta = " - Community"
                    GlobalV.GlobLizenzVersion = "Standard"
                    GlobalV.GlobLizenzSerial = GlobalV.GlobLizenzSerial & "- (Blacklistet)"
                    StatusLabel1.Text = My.Resources.Resources_Lang.serialblacklist
            End Select
        End If

        'setting Lizenz oberfläche
        If GlobalV.GlobLizenzVersion = "Trial" Then
            ' Two-line licence text joined with vbLf: the licensee name, then the serial.
            GlobalV.GlobUserLizenzName = My.Resources.Resources_Lang.lizenzfor & ":  " & GlobalV.GlobLizenzName & vbLf & "Serial: " & GlobalV.GlobLizenzSerial

            ' Trial and Professional show the same menu items. Premium additionally shows
            ' ALiga_Item and GridPos_Item.
            ToolStrip_Eingangsliste.Visible = False
            ToolStrip_eSports.Enabled = True
            EListe2_Item.Visible = True
            ALiga_Item.Visible = False
            BoPListe_Item.Visible = True
            GridPos_Item.Visible = False
            Elist_Item.Visible = True

        ElseIf GlobalV.GlobLizenzVersion = "Professional" Then
            GlobalV.GlobUserLizenzName = My.Resources.Resources_Lang.lizenzfor & ":  " & GlobalV.GlobLizenzName & vbLf & "Serial: " & GlobalV.GlobLizenzSerial

            ToolStrip_Eingangsliste.Visible = False
            ToolStrip_eSports.Enabled = True
            EListe2_Item.Visible = True
            ALiga_Item.Visible = False
            BoPListe_Item.Visible = True
            GridPos_Item.Visible = False
            Elist_Item.Visible = True

        ElseIf GlobalV.GlobLizenzVersion = "Premium" Then
            GlobalV.GlobUserLizenzName = My.Resources.Resources_Lang.lizenzfor & ":  " & GlobalV.GlobLizenzName & vbLf & "Serial: " & GlobalV.GlobLizenzSerial

            ToolStrip_Eingangsliste.Visible = False
            ToolStrip_eSports.Enabled = True
            EListe2_Item.Visible = True
            ALiga_Item.Visible = True
            BoPListe_Item.Visible = True
            GridPos_Item.Visible = True
            Elist_Item.Visible = True
        ElseIf GlobalV.GlobLizenzVersion = "Standard" Then
            ' Standard shows fixed free-tier text instead of the stored licensee and serial. Its
            ' BoP item is only enabled here, and BoPListe_Item_Click refuses it.
            GlobalV.GlobUserLizenzName = My.Resources.Resources_Lang.lizenzfor & ": ACC-Spieler" & vbLf & "Serial: ACCSM-Free"

            ToolStrip_Eingangsliste.Visible = False
            ToolStrip_eSports.Enabled = True
            EListe2_Item.Visible = True
            ALiga_Item.Visible = False
            BoPListe_Item.Enabled = True
            GridPos_Item.Visible = False
            Elist_Item.Visible = True
        End If

        Dim Titel = String.Format("ACC ServerManager V{0}{1}", Application.ProductVersion, GlobVersionbeta)
        Me.Text = Titel
        Me.Icon = My.Resources.IconPH
        ' DirAction returns 1 when the folder exists. Only then are the options loaded from the
        ' INI file. Otherwise the folder is created and the in-memory defaults remain, including
        ' GlobAutoUpdate for the next check.
        If DirAction(GlobPfad, "exist") = 1 Then
            'GlobVAR übertragen aus INI
            IniLoadOptionen()

        Else
            DirAction(GlobPfad, "create")

        End If

        ' The update check runs only when auto-update is on. GlobIsUpdate then picks the colours
        ' for the status label.
        If GlobalV.GlobAutoUpdate Then
            Version1New()
        End If

        If GlobIsUpdate = True Then
            StatusLabel2.Text = My.Resources.Resources_Lang.versionnew
            StatusLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            StatusLabel2.BackColor = System.Drawing.Color.Red
            StatusLabel2.ForeColor = System.Drawing.Color.White
        Else
            StatusLabel2.Text = My.Resources.Resources_Lang.versionlatest
            StatusLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            StatusLabel2.BackColor = System.Drawing.Color.Transparent
            StatusLabel2.ForeColor = System.Drawing.Color.Black
        End If
        Dim ReturnValue As String
        '-----------------------------------------------------------------------------------------------------------------'
        '   OLEDB Vorhanden und Passend?  --- dann Datenbank Access connecten 
        '-----------------------------------------------------------------------------------------------------------------'
        ReturnValue = OleDBVorhanden()

        ' Any string other than "OK" counts as a missing provider: a dialog is shown, the
        ' database-dependent menus are disabled, and the server start timer is switched off.
        If ReturnValue = "OK" Then
            GlobalV.GlobDBOleDBOK = True
            '-----------------------------------------------------------------------------------------------------------------'
            '       DB connect 
            '-----------------------------------------------------------------------------------------------------------------' 

            If DBConnectTest() = "FALSE" Then
                ' A failed connection test gets the same treatment as a missing provider.
                GlobalV.GlobDBConnOK = False
                Dialog_OleDB.ShowDialog()
                Datenbank_Item.Enabled = False
                ToolStrip_Server.Enabled = False
                ToolStrip_Eingangsliste.Enabled = False
                ToolStrip_Leaderboard.Enabled = False
                ToolStrip_eSports.Enabled = False
                Timer_ServerTimerstart.Enabled = False
            Else
                GlobalV.GlobDBConnOK = True
                Datenbank_Item.Enabled = True
                ToolStrip_Server.Enabled = True
                ToolStrip_Eingangsliste.Enabled = True
                ToolStrip_Leaderboard.Enabled = True
                ToolStrip_eSports.Enabled = True

                ' The stored version is read only after a successful connection. Otherwise
                ' GlobDBVersion keeps whatever value it already had.
                GlobalV.GlobDBVersion = DBVersionRead()
            End If
        Else
            GlobalV.GlobDBOleDBOK = False
            GlobalV.GlobDBConnOK = False
            Dialog_OleDB.ShowDialog()
            Datenbank_Item.Enabled = False
            ToolStrip_Server.Enabled = False
            ToolStrip_Eingangsliste.Enabled = False
            ToolStrip_Leaderboard.Enabled = False
            ToolStrip_eSports.Enabled = False
            Timer_ServerTimerstart.Enabled = False
        End If

        ' Nothing switches the timer off. A value from -1 up to one below GlobDBVersionNew opens
        ' the database form and keeps the timer off: with 5530, a stored 5529 opens the form. 5530
        ' or higher, and values below -1, enable the server start timer.
        If GlobalV.GlobDBVersion Is Nothing Then
            Timer_ServerTimerstart.Enabled = False
        ElseIf GlobalV.GlobDBVersion >= -1 And GlobalV.GlobDBVersion < GlobalV.GlobDBVersionNew Then
            DBVersionAuswert()
            Timer_ServerTimerstart.Enabled = False
        ElseIf GlobalV.GlobDBVersion = 5500 And GlobalV.GlobDBVersion < GlobalV.GlobDBVersionNew Then
            DBVersionAuswert()
            Timer_ServerTimerstart.Enabled = False

        Else
            Timer_ServerTimerstart.Enabled = True

        End If

        ' Colours the MDI client area after the children have been decided.
        bgColor()

        GlobalV.GlobTxtChanged = False
        GlobalV.GlobEinstChanged = False
        ' The autostart flag and keep-alive setting read here decide whether TimerAStartServer is
        ' armed.
        IniReadServerAutostart()
        IniReadServerAutostartKeepAlive()

        If GlobalV.GlobServAutostart = True Then

            ' In the Standard tier, Exit Sub also skips GlobChangeServerAdd and the start-area
            ' selection below, so no child form opens on startup.
            If GlobalV.GlobLizenzVersion = "Standard" Then
                MessageBox.Show("Server autostart - " & My.Resources.Resources_Lang.lizenzprotext, "ACC-ServerManager")
                Exit Sub
            Else
                ' Arming the timer is all that happens here. Its tick starts the worker that
                ' launches the servers.
                TimerAStartServer.Enabled = True

            End If

        End If


        GlobalV.GlobChangeServerAdd = True

        ' GlobABereich picks the start area. A value of 1, or any value not listed, opens no
        ' child.
        Select Case GlobalV.GlobABereich
            Case 1

            Case 2
                ' My.Forms returns the default instance, and it creates a new instance when the
                ' previous one has been disposed by Close.
                Dim Form1 As Form_Server = My.Forms.Form_Server
                Form1.MdiParent = Me
                Form1.Show()
                Form1.WindowState = FormWindowState.Maximized
            Case 3
                Dim Form1 As Form_ELVerwaltung = My.Forms.Form_ELVerwaltung
                Form1.MdiParent = Me
                Form1.Show()
                Form1.WindowState = FormWindowState.Maximized
            Case 4
                Dim Form1 As Form_Leaderboard = My.Forms.Form_Leaderboard
                Form1.MdiParent = Me
                Form1.Show()
                Form1.WindowState = FormWindowState.Maximized
            Case 5
                Dim Form1 As Form_Optionen = My.Forms.Form_Optionen
                Form1.MdiParent = Me
                Form1.Show()
                Form1.WindowState = FormWindowState.Maximized
            Case 6
                Dim Form1 As Form_Info = My.Forms.Form_Info
                Form1.MdiParent = Me
                Form1.Show()
                Form1.WindowState = FormWindowState.Maximized
        End Select
    End Sub

    ''' <summary>
    ''' RunServerSave runs on every close attempt, including attempts that are cancelled afterwards.
    ''' </summary>
    Private Sub Frm_Main_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        '-------------------------------------------------------------------
        ' check Datensicherung - Wenn daten Geändert vor dem Schließen sichern
        '-------------------------------------------------------------------
        RunServerSave()

        ' Edited events always block closing. Pending entry-list edits ask first: Yes cancels the
        ' close, No lets the form close without saving here.
        If GlobalV.GlobEventChange = True Then
            MessageBox.Show(My.Resources.Resources_Lang.eventsedited, "ACC ServerManager")
            e.Cancel = True
            Exit Sub
        ElseIf GlobalV.GlobEntrylistEdit = True Then
            Select Case MessageBox.Show(My.Resources.Resources_Lang.eventsnosave, "ACC ServerManager", MessageBoxButtons.YesNo)
                Case Windows.Forms.DialogResult.Yes
                    e.Cancel = True
                Case Windows.Forms.DialogResult.No

            End Select

        End If
        ' Reached on every path except the edited-events cancel, including when Yes cancelled the
        ' close.
        Console.WriteLine("Anwendung wird geschlossen")
    End Sub

    ''' <summary>
    ''' MDI children are drawn inside the MdiClient control, so colouring that control (RGB 7, 2,
    ''' 37) colours the area behind them. The loop stops at the first match.
    ''' </summary>
    Private Sub bgColor()


        For Each ct As Control In Me.Controls
            If TypeOf ct Is MdiClient Then
                ct.BackColor = Color.FromArgb(7, 2, 37)
                Exit For
            End If
        Next ct

    End Sub

    ''' <summary>
    ''' Unlike the menu handlers, this opens the database form without closing the children that are
    ''' already open.
    ''' </summary>
    Private Sub DBVersionAuswert()

        Dim Form1 As Form_Datenbank = My.Forms.Form_Datenbank
        Form1.MdiParent = Me
        Form1.Show()
        Form1.WindowState = FormWindowState.Maximized

    End Sub


    ''' <summary>
    ''' Re-reads the autostart settings on every tick. With keep-alive on, TimerAStartServer is
    ''' re-armed with the computed poll interval even after its own tick switched it off. A Windows
    ''' Forms timer interval below 1 throws ArgumentOutOfRangeException.
    ''' </summary>
    Private Sub Timer_Allgem_Tick(sender As Object, e As EventArgs) Handles Timer_Allgem.Tick
        IniReadServerAutostart()

        Dim PollTimeCalc As Integer
        PollTimeCalc = AutoStartPollTimeCalc()

        If GlobalV.GlobServAutostartKeepAlive = True Then
            TimerAStartServer.Interval = PollTimeCalc
            TimerAStartServer.Enabled = True
        End If

        ' The status colours mirror the two timers: DeepSkyBlue while a timer is enabled, Orange
        ' while it is off.
        If Timer_ServerTimerstart.Enabled = True Then
            StatusLabel5.BackColor = Drawing.Color.DeepSkyBlue
        Else
            StatusLabel5.BackColor = Drawing.Color.Orange
        End If

        If TimerAStartServer.Enabled = True Then
            StatusLabel6.BackColor = Drawing.Color.DeepSkyBlue
        Else
            StatusLabel6.BackColor = Drawing.Color.Orange
        End If


    End Sub

    ''' <summary>
    ''' The timer is disabled only after the modal dialog closes. Ticks can still arrive in the
    ''' dialog's message loop, and a second ShowDialog on a form that is already visible throws,
    ''' which the empty Catch absorbs.
    ''' </summary>
    Private Sub TimerVS_Tick(sender As Object, e As EventArgs) Handles TimerVS.Tick
        Try
            Dialog_VSupport.ShowDialog()
            TimerVS.Enabled = False
        Catch ex As Exception
        End Try

    End Sub


    ''' <summary>
    ''' Uses Tag as a blink toggle. In VB, Nothing = "" is True, so an unset Tag shows the running
    ''' text first.
    ''' </summary>
    Private Sub TimerDiag1_Tick(sender As Object, e As EventArgs) Handles TimerDiag1.Tick
        If StatusLabel1.Tag = "" Then
            StatusLabel1.Text = My.Resources.Resources_Lang.running
            Me.Refresh()
            StatusLabel1.Tag = "A"
        Else
            StatusLabel1.Text = ""
            Me.Refresh()
            StatusLabel1.Tag = ""
        End If
    End Sub

    Private Sub Timer_AutostartServer(sender As Object, e As EventArgs) Handles TimerAStartServer.Tick

        ' Does nothing while a stop-all run or a previous autostart is in progress. The timer
        ' stays in its current state until a later tick.
        If GlobalV.GlobServerAllStoppsIsRunning = False And GlobalV.GlobServerAutostartIsRunning = False Then

            Log_AccSM(DateTime.Now.ToString("dd.MM.yyy HH:mm:ss ") & "Timertakt ")
            AutoStartServerVorhanden()

            If GlobalV.GlobLizenzVersion = "Standard" Then
                MessageBox.Show("Server überprüfen - " & My.Resources.Resources_Lang.lizenzprotext, "ACC-ServerManager")
            Else
                ' RunWorkerAsync throws InvalidOperationException while the worker is busy. The
                ' flag is set before starting so that Timer_StoppTime_Tick sees it immediately.
                If BackWork_Serverstart.IsBusy = False Then
                    GlobalV.GlobServerAutostartIsRunning = True
                    BackWork_Serverstart.RunWorkerAsync()
                Else
                    Log_AccSM(DateTime.Now.ToString("dd.MM.yyy HH:mm:ss ") & "BackWorker is busy ")
                End If

                ' With keep-alive on, the timer keeps polling. Without it, the autostart runs
                ' once.
                If GlobalV.GlobServAutostartKeepAlive = True Then
                    TimerAStartServer.Enabled = True
                Else
                    TimerAStartServer.Enabled = False
                End If

            End If
        End If 'Check AllStopp or Timer /BackWorker busy

        '-------------------------
    End Sub

    Private Sub Timer_ServerTimerstart_Tick(sender As Object, e As EventArgs) Handles Timer_ServerTimerstart.Tick

        ' Every tick hands off to ST_ServerStart. The timer is only enabled once the database
        ' checks in Load have passed.
        ST_ServerStart()

    End Sub

    Private Sub ToolStrip_Optionen_Click(sender As Object, e As EventArgs) Handles ToolStrip_Optionen.Click
        ' MdiChildren returns an array, so closing forms during the loop is fine. Every menu
        ' handler closes all children before showing its own form.
        For Each ct As Form In Me.MdiChildren
            ct.Close()
        Next

        Dim Form1 As Form_Optionen = My.Forms.Form_Optionen
        Form1.MdiParent = Me
        Form1.Show()
        Form1.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub ToolStrip_Info_Click(sender As Object, e As EventArgs) Handles ToolStrip_Info.Click
        For Each ct As Form In Me.MdiChildren
            ct.Close()
        Next

        Dim Form1 As Form_Info = My.Forms.Form_Info
        Form1.MdiParent = Me
        Form1.Show()
        Form1.WindowState = FormWindowState.Maximized

    End Sub

    Private Sub ToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles Beenden_Item.Click
        ' Application.Exit raises FormClosing, so the save and pending-edit checks in
        ' Frm_Main_FormClosing still run and can cancel the exit.
        Application.Exit()
    End Sub

    Private Sub ToolStripMenuItem3_Click(sender As Object, e As EventArgs) Handles Elist_Item.Click
        ' A value of 0 means the app folder is missing. The handler returns before closing any
        ' open child.
        If DirAction(GlobPfad, "exist") = 0 Then
            MessageBox.Show(My.Resources.Resources_Lang.globpfadnoexist, "ACC-ServerManager")
            Exit Sub
        End If
        For Each ct As Form In Me.MdiChildren
            ct.Close()
        Next

        Dim Form1 As Form_ELVerwaltung = My.Forms.Form_ELVerwaltung
        Form1.MdiParent = Me
        Form1.Show()
        Form1.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub ToolStripMenuItem4_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem4.Click
        If DirAction(GlobPfad, "exist") = 0 Then
            MessageBox.Show(My.Resources.Resources_Lang.globpfadnoexist, "ACC-ServerManager")
            Exit Sub
        End If
        For Each ct As Form In Me.MdiChildren
            ct.Close()
        Next

        Dim Form1 As Form_Car = My.Forms.Form_Car
        Form1.MdiParent = Me
        Form1.Show()
        Form1.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub Frm_Main_SizeChanged(sender As Object, e As EventArgs) Handles MyBase.SizeChanged
        ' Enforces a minimum window size of 850 by 1300 by snapping back whenever the window is
        ' resized smaller.
        If Me.Height <= 850 Then
            Me.Height = 850
        End If
        If Me.Width <= 1300 Then
            Me.Width = 1300
        End If
    End Sub

    Private Sub Leaderboard_Item_Click(sender As Object, e As EventArgs) Handles Leaderboard_Item.Click
        For Each ct As Form In Me.MdiChildren
            ct.Close()
        Next

        Dim Form1 As Form_Leaderboard = My.Forms.Form_Leaderboard
        Form1.MdiParent = Me
        Form1.Show()
        Form1.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub ALiga_Item_Click(sender As Object, e As EventArgs) Handles ALiga_Item.Click

        ' Checks the tier again at click time, independent of the item's visibility.
        If GlobalV.GlobLizenzVersion <> "Premium" Then
            MessageBox.Show(My.Resources.Resources_Lang.lizenzpremiumtext, "ACC-ServerManager")
            Exit Sub
        End If

        For Each ct As Form In Me.MdiChildren
            ct.Close()
        Next

        Dim Form1 As Form_Auswertung = My.Forms.Form_Auswertung
        Form1.MdiParent = Me
        Form1.Show()
        Form1.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub EListe2_Item_Click(sender As Object, e As EventArgs) Handles EListe2_Item.Click
        For Each ct As Form In Me.MdiChildren
            ct.Close()
        Next

        Dim Form1 As Form_ELVerwaltung = My.Forms.Form_ELVerwaltung
        Form1.MdiParent = Me
        Form1.Show()
        Form1.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub BoPListe_Item_Click(sender As Object, e As EventArgs) Handles BoPListe_Item.Click
        ' The item is enabled for Standard, but this click only shows the licence message.
        If GlobalV.GlobLizenzVersion = "Standard" Then
            MessageBox.Show(My.Resources.Resources_Lang.lizenzprotext, "ACC-ServerManager")
        Else
            For Each ct As Form In Me.MdiChildren
                ct.Close()
            Next

            Dim Form1 As Form_Bop = My.Forms.Form_Bop
            Form1.MdiParent = Me
            Form1.Show()
            Form1.WindowState = FormWindowState.Maximized
        End If
    End Sub

    Private Sub ToolStrip_eSport_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub DatenbankToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Datenbank_Item.Click
        For Each ct As Form In Me.MdiChildren
            ct.Close()
        Next

        Dim Form1 As Form_Datenbank = My.Forms.Form_Datenbank
        Form1.MdiParent = Me
        Form1.Show()
        Form1.WindowState = FormWindowState.Maximized

    End Sub

    Private Sub GridPos_Item_Click(sender As Object, e As EventArgs) Handles GridPos_Item.Click
        For Each ct As Form In Me.MdiChildren
            ct.Close()
        Next

        Dim Form1 As Form_GridPos = My.Forms.Form_GridPos
        Form1.MdiParent = Me
        Form1.Show()
        Form1.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub ServerZeitautomatikToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ServerZeitautomatikToolStripMenuItem.Click
        For Each ct As Form In Me.MdiChildren
            ct.Close()
        Next

        Dim Form1 As Form_ServerTimerStart = My.Forms.Form_ServerTimerStart
        Form1.MdiParent = Me
        Form1.Show()
        Form1.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub ServerVerwaltungToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ServerVerwaltungToolStripMenuItem.Click
        If DirAction(GlobPfad, "exist") = 0 Then
            MessageBox.Show(My.Resources.Resources_Lang.globpfadnoexist, "ACC-ServerManager")
            Exit Sub
        End If
        ' The server form also requires accmanager.ini in the app folder. Either check failing
        ' leaves the open children as they are.
        If FileAction(GlobPfad & "\accmanager.ini", "exist") = 0 Then
            MessageBox.Show(My.Resources.Resources_Lang.ininoexist, "ACC-ServerManager")
            Exit Sub
        End If
        For Each ct As Form In Me.MdiChildren
            ct.Close()
        Next


        Dim Form1 As Form_Server = My.Forms.Form_Server
        Form1.MdiParent = Me
        Form1.Show()
        Form1.WindowState = FormWindowState.Maximized

    End Sub

    Private Sub ServerStatusToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ServerStatusToolStripMenuItem.Click
        For Each ct As Form In Me.MdiChildren
            ct.Close()
        Next

        Dim Form1 As Form_ServerStatus = My.Forms.Form_ServerStatus

        Form1.MdiParent = Me
        Form1.Show()
        Form1.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub FahrerauswertungToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FahrerauswertungToolStripMenuItem.Click
        For Each ct As Form In Me.MdiChildren
            ct.Close()
        Next

        Dim Form1 As Form_Fahrerauswertung = My.Forms.Form_Fahrerauswertung

        Form1.MdiParent = Me
        Form1.Show()
        Form1.WindowState = FormWindowState.Maximized
    End Sub

    ''' <summary>
    ''' Runs on the worker thread. GlobServerAutostartIsRunning, set by the caller before
    ''' RunWorkerAsync and again below, makes Timer_StoppTime and the autostart timer skip their
    ''' work until the loop is finished; RunWorkerCompleted clears it on every exit.
    ''' </summary>
    Private Sub BackWork_Serverstart_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackWork_Serverstart.DoWork

        ' The timestamp strings use the same format as the other log entries in this class.
        Dim LoggingTime As DateTime = DateTime.Now
        Log_AccSM(LoggingTime.ToString("dd.MM.yyy HH:mm:ss ") & "Backworker Serverstart gestartet ")

        ' This exit leaves the flag set by the caller. RunWorkerCompleted clears it.
        If GlobalV.GlobLizenzVersion = "Standard" Then
            MessageBox.Show("Autostart - " & My.Resources.Resources_Lang.lizenzprotext, "ACC-ServerManager")
            Exit Sub
        End If

        GlobalV.GlobServerAutostartIsRunning = True
        ' Servers are processed in table row order. Only rows whose settings folder exists under
        ' GlobSettingPfad are handled.
        For Each dRow As DataRow In DSet_ListAutostartServer.Tables.Item("TAB_AutostartServer").Rows
            Dim ServerName As String = dRow.Item("ServerName").ToString

            If Directory.Exists(GlobalV.GlobSettingPfad & "\" & ServerName) Then
                ' Loads this server's saved values (process id, last entry list, BoP list and
                ' their flags) into shared globals. The lines below read those globals before the
                ' next row overwrites them.
                IniAutoServStRenameRead(ServerName)

                Try
                    Dim RunningAccServerEx As Boolean
                    ' If the stored process id still runs, the lists are still applied, but that
                    ' server is not started again.
                    If RunningAccServerExist(GlobalV.GlobAutoStServerPId) = True Then

                        RunningAccServerEx = True
                    Else
                        RunningAccServerEx = False

                    End If
                    ' An empty name means there is no list to apply for this server.
                    If GlobalV.GlobAutoStLastEListe <> "" Then
                        ElisteAnwenden(ServerName, GlobalV.GlobAutoStLastEListe, GlobalV.GlobAutoStLastEListeAktiv)
                    End If
                    If GlobalV.GlobAutoStBoPListe <> "" Then
                        BopAnwenden(ServerName, GlobalV.GlobAutoStBoPListe, GlobalV.GlobAutoStLastBoPListeAktiv)
                    End If

                    If RunningAccServerEx = False Then
                        ' Thread.Sleep takes milliseconds, so GlobWaitTimeServerStart is the pause
                        ' before each start that is actually performed.
                        System.Threading.Thread.Sleep(GlobalV.GlobWaitTimeServerStart)
                        GlobalV.GlobTxtChanged = False

                        ' ReportProgress sends the result text to ProgressChanged on the UI
                        ' thread. A failed start ends the whole loop, so the remaining servers are
                        ' not started.
                        If SettingServerAutoStart(ServerName) = True Then
                            BackWork_Serverstart.ReportProgress(0, My.Resources.Resources_Lang.serverstartok)
                            Dim LoggingTime2 As DateTime = DateTime.Now
                            Log_AccSM(LoggingTime2.ToString("dd.MM.yyy HH:mm:ss ") & "Server " & ServerName & " gestartet")
                        Else
                            BackWork_Serverstart.ReportProgress(0, My.Resources.Resources_Lang.serverstartcancel)
                            Dim LoggingTime2 As DateTime = DateTime.Now
                            Log_AccSM(LoggingTime2.ToString("dd.MM.yyy HH:mm:ss ") & "Serverstart " & ServerName & " abgebrochen")
                            Exit For
                        End If
                    End If

                Catch ex As Exception
                    ' An exception for one server is shown and logged, and the loop continues with
                    ' the next row.
                    MessageBox.Show(My.Resources.Resources_Lang.errorprozedur + " SettingAutostart Modul_Setting ", "ACC-ServerManager")
                    Dim LoggingTime2 As DateTime = DateTime.Now
                    Log_AccSM(LoggingTime2.ToString("dd.MM.yyy HH:mm:ss ") & My.Resources.Resources_Lang.errorprozedur + " SettingAutostart Modul_Setting ")
                End Try

            Else
                ' A missing settings folder is written to the server log rather than the app log,
                ' and the loop continues.
                Log_AccServer("Auto-Serverstart Setting: " & ServerName & " " & My.Resources.Resources_Lang.Foldernotexist & " " & My.Resources.Resources_Lang.serverstartcancel)
            End If
        Next
        ' Cleared as soon as the loop ends, so a stop-all timer tick can proceed. The run state is
        ' then saved.
        GlobalV.GlobServerAutostartIsRunning = False
        RunServerSave()

        Dim LoggingTime3 As DateTime = DateTime.Now
        Log_AccSM(LoggingTime3.ToString("dd.MM.yyy HH:mm:ss ") & "Backworker Serverstart stopp ")
        '--------------------------------------------------------------------------------------

    End Sub

    Private Sub BackWork_Serverstart_ProgressChanged(sender As Object, e As System.ComponentModel.ProgressChangedEventArgs) Handles BackWork_Serverstart.ProgressChanged
        ' UserState carries the message string. The percentage is always 0 and is not used.
        StatusLabel3.Text = CStr(e.UserState)
    End Sub

    Private Sub BackWork_Serverstart_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackWork_Serverstart.RunWorkerCompleted
        GlobalV.GlobServerAutostartIsRunning = False
    End Sub

    Private Sub Timer_StoppTime_Tick(sender As Object, e As EventArgs) Handles Timer_StoppTime.Tick
        Try
            ' The flag is set for the whole tick so the autostart timer skips its work. A stop
            ' that collides with a running autostart is skipped for this tick, not queued.
            GlobalV.GlobServerAllStoppsIsRunning = True
            If GlobalV.GlobServerAutostartIsRunning = False Then
                AllServerStopps()
            Else
                Log_AccSM(DateTime.Now.ToString("dd.MM.yyy HH:mm:ss ") & "StoppTime block - Autostart is running ")
            End If
            GlobalV.GlobServerAllStoppsIsRunning = False


        Catch ex As Exception

            MessageBox.Show(My.Resources.Resources_Lang.errorprozedur + " Timer_StoppTime_Tick " & vbLf & ex.Message, "ACC-ServerManager")
            ' Also reset on failure, otherwise the autostart timer would skip every later tick.
            GlobalV.GlobServerAllStoppsIsRunning = False
        End Try

    End Sub



End Class
End Namespace
