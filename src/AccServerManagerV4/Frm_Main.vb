' Main MDI window of the server manager. The constructor reads the saved language and sets the UI
' culture before the designer builds the controls. The Load handler then fills the shared Glob*
' path and license variables, derives the edition limits and menu visibility from the edition
' string, prepares folders, checks for updates and the database, and opens a start child form.
' Each menu handler closes every open child and shows one form maximized inside this window.
' Closing is blocked while shared edit flags report unsaved work, and two timers show a support
' dialog and blink a status label.
Imports System.ComponentModel
Imports System.IO
Imports System.Threading
Imports System.Globalization
Namespace AccServerManagerV4
Public Class Frm_Main
    ''' <summary>
    ''' The culture is set before InitializeComponent because the designer code reads localized
    ''' resources while it creates the controls. Setting it afterwards would leave the control texts
    ''' in the default language. GlobPfad is assigned before iniLangLoad runs, so the value is
    ''' already present during that call.
    ''' </summary>
    Sub New()

        GlobPfad = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\AccManager"

        iniLangLoad()
        ' Any value other than DE or EN leaves the thread's UI culture unchanged.
        Select Case GlobLanguage
            Case Is = "DE"
                'Sprache im Programm die deutsche sprache festlegen
                Thread.CurrentThread.CurrentUICulture = New CultureInfo("de")
            Case Is = "EN"
                'Sprache im Programm die englische sprache festlegen
                Thread.CurrentThread.CurrentUICulture = New CultureInfo("en")
        End Select

        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()

    End Sub


    Private Sub Frm_Main_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The start size is 1300x800, and Frm_Main_SizeChanged keeps the window at least 955x635
        ' from then on.
        Me.Height = 800
        Me.Width = 1300
        ' This is the target database version. A stored version below it opens the database form
        ' further down.
        GlobDBVersionNew = 5000
        GlobPfadExport = ""

        GlobPfad = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\AccManager"
        GlobCommonData = Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & "\ACC-ServerManager_V4"
        GlobAppPfad = Path.GetDirectoryName(Application.ExecutablePath)
        GlobCarLiverySettings = GlobPfad & "\Team_Autos"
        GlobMyAccServer = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\AccServer"
        GlobMyCustomAccServer = GlobMyAccServer & "\My_Server"
        ' These are free-edition defaults, set before CheckDatum, KeyRead and the license checks
        ' below that read GlobLizenzSerial.
        GlobLizenzName = "ACC-Spieler    --   Freeware "
        GlobLizenzSerial = "ACCSM-00000-00000-00000-FREE"
        GlobVersionbeta = " - Standard"


        CheckDatum()

        ' SupportAktiv runs only when KeyRead returns exactly OK.
        If KeyRead() = "OK" Then
            SupportAktiv()
        End If

        ' An expired trial forces the Standard edition string.
        If GlobTrialStatus = "OUT" And GlobVersionTrial = True Then
            GlobVersionbeta = " - Standard"
        End If

        Dim ingame As String

        ingame = VersionSupport()
        Dim blackstatus As String
        blackstatus = BlackLizenz(GlobLizenzSerial)


        ' When both support checks return OUT, TimerVS is turned on, and its ticks show
        ' Dialog_VSupport. This branch is tested first, so BLACK from BlackLizenz only applies
        ' otherwise; it drops to Standard and appends a marker to the serial. Any other case
        ' disables the timer.
        If GlobSupportStatus = "OUT" And ingame = "OUT" Then
            TimerVS.Enabled = True
            GlobVersionbeta = " - Standard"
        ElseIf blackstatus = "BLACK" Then
            GlobVersionbeta = " - Standard"
            GlobLizenzSerial += "- (Black)"
        Else
            TimerVS.Enabled = False
        End If
        Dim blacklisted As String

        ' Limits per edition are 5 teams, 10 drivers and 1 entry list for Standard; 150, 1500 and
        ' 25 for Professional; and 999999999, 999999999 and 999 for Premium. For the two paid
        ' editions Blacklist is asked again, and BLACK drops to Standard limits and shows a status
        ' message. A result other than OK or BLACK leaves the counts as they were before.
        If GlobVersionbeta = " - Standard" Then
            GlobTeamCount = 5
            GlobDriverCount = 10
            GlobElisteCount = 1

        ElseIf GlobVersionbeta = " - Professional" Then
            blacklisted = Blacklist(GlobLizenzSerial, GlobVersionbeta)
            If blacklisted = "OK" Then
                GlobTeamCount = 150
                GlobDriverCount = 1500
                GlobElisteCount = 25
            ElseIf blacklisted = "BLACK" Then
                GlobDriverCount = 10
                GlobElisteCount = 1
                GlobVersionbeta = " - Standard"
                GlobLizenzSerial += "- (Black)"
                StatusLabel1.Text = My.Resources.Resources_Lang.serialblacklist
            End If
        ElseIf GlobVersionbeta = " - Premium" Then
            blacklisted = Blacklist(GlobLizenzSerial, GlobVersionbeta)
            If blacklisted = "OK" Then
                GlobTeamCount = 999999999
                GlobDriverCount = 999999999
                GlobElisteCount = 999
            ElseIf blacklisted = "BLACK" Then
                GlobDriverCount = 10
                GlobElisteCount = 1
                GlobVersionbeta = " - Standard"
                GlobLizenzSerial += "- (Blacklistet)"
                StatusLabel1.Text = My.Resources.Resources_Lang.serialblacklist
            End If
        End If

        ' The edition string, after any downgrade above, decides the license text and which menu
        ' items show. Only Premium shows ALiga_Item and GridPos_Item. The Standard text uses a
        ' fixed name and serial instead of the globals.
        If GlobVersionbeta = " - Professional" Then
            GlobUserLizenzName = My.Resources.Resources_Lang.lizenzfor & ":  " & GlobLizenzName & vbLf &
                                 "Serial: " & GlobLizenzSerial
            ToolStrip_Eingangsliste.Visible = False
            ToolStrip_eSports.Enabled = True
            EListe2_Item.Visible = True
            ALiga_Item.Visible = False
            BoPListe_Item.Visible = True
            GridPos_Item.Visible = False
            Elist_Item.Visible = True
        ElseIf GlobVersionbeta = " - Premium" Then
            GlobUserLizenzName = My.Resources.Resources_Lang.lizenzfor & ":  " & GlobLizenzName & vbLf &
                                 "Serial: " & GlobLizenzSerial
            ToolStrip_Eingangsliste.Visible = False
            ToolStrip_eSports.Enabled = True
            EListe2_Item.Visible = True
            ALiga_Item.Visible = True
            BoPListe_Item.Visible = True
            GridPos_Item.Visible = True
            Elist_Item.Visible = True
        ElseIf GlobVersionbeta = " - Standard" Then
            GlobUserLizenzName = My.Resources.Resources_Lang.lizenzfor & ": ACC-Spieler" & vbLf &
                                 "Serial: ACCSM-Free"
            ToolStrip_Eingangsliste.Visible = False
            ToolStrip_eSports.Enabled = True
            EListe2_Item.Visible = True
            ALiga_Item.Visible = False
            ' In Standard, BoPListe_Item stays clickable, and its click handler rejects Standard
            ' with a message.
            BoPListe_Item.Enabled = True
            GridPos_Item.Visible = False
            Elist_Item.Visible = True

        End If

        Dim Titel As String

        Titel = "ACC ServerManager V4 " + GlobVersionbeta


        Me.Text = Titel

        Me.Icon = My.Resources.IconPH

        ' The options file is read only when the working folder already existed. For a fresh
        ' folder the folder is created and the option globals keep their prior values.
        If DirAction(GlobPfad, "exist") = 1 Then
            IniLoadOptionen()
        Else
            DirAction(GlobPfad, "create")
        End If
        If DirAction(GlobMyAccServer, "exist") = 0 Then
            DirAction(GlobMyAccServer, "create")
        End If

        If DirAction(GlobCarLiverySettings, "exist") = 0 Then
            DirAction(GlobCarLiverySettings, "create")
        End If
        ' Version1 runs only when GlobAutoUpdate is True. GlobIsUpdate then decides whether the
        ' status label turns red with white text.
        If GlobAutoUpdate = True Then

            Version1()

        End If


        If GlobIsUpdate = True Then
            StatusLabel2.Text = My.Resources.Resources_Lang.versionnew
            StatusLabel2.TextAlign = ContentAlignment.MiddleCenter
            StatusLabel2.BackColor = Color.Red
            StatusLabel2.ForeColor = Color.White
        Else
            StatusLabel2.Text = My.Resources.Resources_Lang.versionlatest
            StatusLabel2.TextAlign = ContentAlignment.MiddleCenter
            StatusLabel2.BackColor = Color.Transparent
            StatusLabel2.ForeColor = Color.Black
        End If

        ' There are three outcomes. Without an OleDB provider, the database, server, entry list,
        ' leaderboard and eSports items are disabled. With a provider but a failing connection,
        ' only the server button stays enabled. A working connection enables everything and reads
        ' GlobDBVersion. Both failures show Dialog_OleDB modally before the buttons change.
        If OleDBVorhanden() = "OK" Then
            GlobDBOleDBOK = True
            If DBConnectTest() = "FALSE" Then
                GlobDBConnOK = False
                Dialog_OleDB.ShowDialog()
                Datenbank_Item.Enabled = False
                ToolStrip_Server.Enabled = True
                ToolStrip_Eingangsliste.Enabled = False
                ToolStrip_Leaderboard.Enabled = False
                ToolStrip_eSports.Enabled = False
            Else
                GlobDBConnOK = True
                Datenbank_Item.Enabled = True
                ToolStrip_Server.Enabled = True
                ToolStrip_Eingangsliste.Enabled = True
                ToolStrip_Leaderboard.Enabled = True
                ToolStrip_eSports.Enabled = True
                GlobDBVersion = DBVersionRead()
            End If
        Else
            GlobDBOleDBOK = False
            GlobDBConnOK = False
            Dialog_OleDB.ShowDialog()
            Datenbank_Item.Enabled = False
            ToolStrip_Server.Enabled = False
            ToolStrip_Eingangsliste.Enabled = False
            ToolStrip_Leaderboard.Enabled = False
            ToolStrip_eSports.Enabled = False
        End If

        bgColor()

        GlobTxtChanged = False
        GlobEinstChanged = False

        ' This runs only when a database version was read. Any version from -1 up to 4999 opens
        ' the database form; for example, a stored 4200 is below 5000, so the first branch already
        ' takes it.
        If GlobDBVersion IsNot Nothing Then
            If GlobDBVersion >= -1 And GlobDBVersion < GlobDBVersionNew Then
                DBVersionAuswert()
            ElseIf GlobDBVersion = 4200 And
           GlobDBVersion < GlobDBVersionNew Then
                DBVersionAuswert()
            End If
        End If


        ' GlobABereich picks the start child: 2 Form_Server, 3 Form_ELVerwaltung, 4
        ' Form_Leaderboard, 5 Form_Optionen, 6 Form_Info. Any other value opens none, and no other
        ' children are closed first.
        Select Case GlobABereich
            Case Is = 2
                With Form_Server
                    .MdiParent = Me
                    .Show()
                    .WindowState = FormWindowState.Maximized
                End With
            Case Is = 3
                With Form_ELVerwaltung
                    .MdiParent = Me
                    .Show()
                    .WindowState = FormWindowState.Maximized
                End With
            Case Is = 4
                With Form_Leaderboard
                    .MdiParent = Me
                    .Show()
                    .WindowState = FormWindowState.Maximized
                End With
            Case Is = 5
                With Form_Optionen
                    .MdiParent = Me
                    .Show()
                    .WindowState = FormWindowState.Maximized
                End With
            Case Is = 6
                With Form_Info
                    .MdiParent = Me
                    .Show()
                    .WindowState = FormWindowState.Maximized
                End With
            Case Else
        End Select

    End Sub

    ''' <summary>
    ''' When GlobEventChange is True, closing is always cancelled after a message. Otherwise, with
    ''' unsaved entry list edits, Yes cancels and No lets the window close. The console line is
    ''' written on every attempt, including cancelled ones.
    ''' </summary>
    Private Sub Frm_Main_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        If GlobEventChange = True Then
            MessageBox.Show(My.Resources.Resources_Lang.eventsedited, "ACC ServerManager")
            e.Cancel = True
        Else

            If GlobEntrylistEdit = True Then
                Select Case MessageBox.Show(My.Resources.Resources_Lang.eventsnosave, "ACC ServerManager",
                                            MessageBoxButtons.YesNo)
                    Case System.Windows.Forms.DialogResult.Yes

                        e.Cancel = True
                    Case System.Windows.Forms.DialogResult.No

                End Select
            End If
        End If
        Console.WriteLine("Anwendung wird geschlossen")
    End Sub
    ''' <summary>
    ''' The MDI background is a separate MdiClient control inside the form, so the colour must be
    ''' set on that control rather than on the form. The loop stops at the first one found.
    ''' </summary>
    Private Sub bgColor()
        For Each c As Control In Controls
            If TypeOf c Is MdiClient Then
                c.BackColor = Color.FromArgb(7, 2, 37)
                Exit For
            End If
        Next
    End Sub
    ''' <summary>
    ''' Opens Form_Datenbank without closing the other children, so it can appear alongside the
    ''' start form chosen later in Load.
    ''' </summary>
    Private Sub DBVersionAuswert()

        With Form_Datenbank
            .MdiParent = Me
            .Show()
            .WindowState = FormWindowState.Maximized
        End With

    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs)

    End Sub


    Private Sub CheckBox1_CheckedChanged_1(sender As Object, e As EventArgs)

    End Sub

    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' The server view needs three things: the working folder, a True result from SettingStartUp,
    ''' and accmanager.ini in that folder. A False from SettingStartUp ends the click silently.
    ''' </summary>
    Private Sub ToolStrip_Server_Click(sender As Object, e As EventArgs) Handles ToolStrip_Server.Click
        If DirAction(GlobPfad, "exist") = 0 Then
            MessageBox.Show(My.Resources.Resources_Lang.globpfadnoexist, "ACC-ServerManager")
        Else
            Dim start_sets As Boolean
            start_sets = SettingStartUp()
            If start_sets = True Then
                If FileAction(GlobPfad & "\accmanager.ini", "exist") = 0 Then
                    MessageBox.Show(My.Resources.Resources_Lang.ininoexist, "ACC-ServerManager")
                Else
                    ' Every child is closed before the new one opens, so a menu switch leaves a
                    ' single child.
                    For Each F In MdiChildren
                        F.Close()
                    Next
                    With Form_Server
                        .MdiParent = Me
                        .Show()
                        .WindowState = FormWindowState.Maximized
                    End With
                End If
            End If
        End If
    End Sub

    Private Sub ToolStrip_Optionen_Click(sender As Object, e As EventArgs) Handles ToolStrip_Optionen.Click
        For Each F In MdiChildren
            F.Close()
        Next
        With Form_Optionen
            .MdiParent = Me
            .Show()
            .WindowState = FormWindowState.Maximized
        End With
    End Sub

    Private Sub ToolStrip_Info_Click(sender As Object, e As EventArgs) Handles ToolStrip_Info.Click
        For Each F In MdiChildren
            F.Close()
        Next
        With Form_Info
            .MdiParent = Me
            .Show()
            .WindowState = FormWindowState.Maximized
        End With
    End Sub

    ''' <summary>
    ''' Application.Exit still raises FormClosing, so the unsaved-change checks there can stop the
    ''' exit.
    ''' </summary>
    Private Sub ToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles Beenden_Item.Click
        Application.Exit()
    End Sub

    ''' <summary>
    ''' Uses the same folder check as the server button, but without the ini check.
    ''' </summary>
    Private Sub ToolStripMenuItem3_Click(sender As Object, e As EventArgs) Handles Elist_Item.Click
        If DirAction(GlobPfad, "exist") = 0 Then
            MessageBox.Show(My.Resources.Resources_Lang.globpfadnoexist, "ACC-ServerManager")

        Else
            For Each F In MdiChildren
                F.Close()
            Next
            With Form_ELVerwaltung
                .MdiParent = Me
                .Show()
                .WindowState = FormWindowState.Maximized
            End With
        End If
    End Sub

    Private Sub ToolStripMenuItem4_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem4.Click
        If DirAction(GlobPfad, "exist") = 0 Then
            MessageBox.Show(My.Resources.Resources_Lang.globpfadnoexist, "ACC-ServerManager")

        Else
            For Each F In MdiChildren
                F.Close()
            Next
            With Form_Car
                .MdiParent = Me
                .Show()
                .WindowState = FormWindowState.Maximized
            End With
        End If
    End Sub

    ''' <summary>
    ''' The window has a minimum size of 955x635. Dragging it to width 900 sets Width to 955, and
    ''' the nested SizeChanged event then assigns the same value again without change.
    ''' </summary>
    Private Sub Frm_Main_SizeChanged(sender As Object, e As EventArgs) Handles Me.SizeChanged
        If Height <= 635 Then
            Height = 635
        End If

        If Width <= 955 Then
            Width = 955
        End If
    End Sub


    Private Sub Leaderboard_Item_Click(sender As Object, e As EventArgs) Handles Leaderboard_Item.Click
        For Each F In MdiChildren
            F.Close()
        Next
        With Form_Leaderboard
            .MdiParent = Me
            .Show()
            .WindowState = FormWindowState.Maximized
        End With
    End Sub

    ''' <summary>
    ''' Only Premium may open Form_Auswertung; the check is repeated here even though the item is
    ''' hidden for other editions.
    ''' </summary>
    Private Sub ALiga_Item_Click(sender As Object, e As EventArgs) Handles ALiga_Item.Click
        If GlobVersionbeta <> " - Premium" Then
            MessageBox.Show(My.Resources.Resources_Lang.lizenzpremiumtext, "ACC-ServerManager")
        Else
            For Each F In MdiChildren
                F.Close()
            Next
            With Form_Auswertung
                .MdiParent = Me
                .Show()
                .WindowState = FormWindowState.Maximized
            End With
        End If
    End Sub

    Private Sub EListe2_Item_Click(sender As Object, e As EventArgs) Handles EListe2_Item.Click
        For Each F In MdiChildren
            F.Close()
        Next
        With Form_ELVerwaltung
            .MdiParent = Me
            .Show()
            .WindowState = FormWindowState.Maximized
        End With
    End Sub


    ''' <summary>
    ''' Any edition other than Standard may open Form_Bop.
    ''' </summary>
    Private Sub BoPListe_Item_Click(sender As Object, e As EventArgs) Handles BoPListe_Item.Click
        If GlobVersionbeta = " - Standard" Then
            MessageBox.Show(My.Resources.Resources_Lang.lizenzprotext, "ACC-ServerManager")
        Else
            For Each F In MdiChildren
                F.Close()
            Next
            With Form_Bop
                .MdiParent = Me
                .Show()
                .WindowState = FormWindowState.Maximized
            End With
        End If

    End Sub

    Private Sub ToolStrip_eSport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        'eSporte Menü
    End Sub

    Private Sub DatenbankToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Datenbank_Item.Click
        For Each F In MdiChildren
            F.Close()
        Next
        With Form_Datenbank
            .MdiParent = Me
            .Show()
            .WindowState = FormWindowState.Maximized
        End With
    End Sub

    Private Sub GridPos_Item_Click(sender As Object, e As EventArgs) Handles GridPos_Item.Click
        For Each F In MdiChildren
            F.Close()
        Next
        With Form_GridPos
            .MdiParent = Me
            .Show()
            .WindowState = FormWindowState.Maximized
        End With
    End Sub

    ''' <summary>
    ''' The timer is enabled only by the support branch in Load. Exceptions from the dialog are
    ''' ignored, so the timer stays enabled.
    ''' </summary>
    Private Sub TimerVS_Tick(sender As Object, e As EventArgs) Handles TimerVS.Tick
        Try

            Dialog_VSupport.ShowDialog()


        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Blinks the status text by toggling Tag between empty and A: empty shows the running text,
    ''' and A clears it. A Tag of Nothing compares equal to an empty string in VB, so the first tick
    ''' shows the text. Refresh repaints right away instead of waiting for the next paint.
    ''' </summary>
    Private Sub TimerDiag1_Tick(sender As Object, e As EventArgs) Handles TimerDiag1.Tick
        If StatusLabel1.Tag = "" Then
            StatusLabel1.Text = My.Resources.Resources_Lang.running
            Refresh()
            StatusLabel1.Tag = "A"
        Else
            StatusLabel1.Text = ""
            Refresh()
            StatusLabel1.Tag = ""
        End If
    End Sub


End Class
End Namespace
