Namespace AccServerManagerVX
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Main
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Main))
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.TimerDiag1 = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ToolStrip_Datei = New System.Windows.Forms.ToolStripMenuItem()
        Me.Datenbank_Item = New System.Windows.Forms.ToolStripMenuItem()
        Me.Beenden_Item = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip_Server = New System.Windows.Forms.ToolStripMenuItem()
        Me.ServerVerwaltungToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ServerZeitautomatikToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ServerStatusToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip_Eingangsliste = New System.Windows.Forms.ToolStripMenuItem()
        Me.Elist_Item = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip_Leaderboard = New System.Windows.Forms.ToolStripMenuItem()
        Me.Leaderboard_Item = New System.Windows.Forms.ToolStripMenuItem()
        Me.FahrerauswertungToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip_eSports = New System.Windows.Forms.ToolStripMenuItem()
        Me.EListe2_Item = New System.Windows.Forms.ToolStripMenuItem()
        Me.BoPListe_Item = New System.Windows.Forms.ToolStripMenuItem()
        Me.ALiga_Item = New System.Windows.Forms.ToolStripMenuItem()
        Me.GridPos_Item = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip_Optionen = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip_Info = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.StatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusLabel4 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusLabel5 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusLabel6 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.TeamnameDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StartnummerDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TimerVS = New System.Windows.Forms.Timer(Me.components)
        Me.TimerAStartServer = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_ServerTimerstart = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_Allgem = New System.Windows.Forms.Timer(Me.components)
        Me.BackWork_Serverstart = New System.ComponentModel.BackgroundWorker()
        Me.Timer_StoppTime = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'TimerDiag1
        '
        Me.TimerDiag1.Interval = 700
        '
        'ToolTip1
        '
        Me.ToolTip1.ShowAlways = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStrip_Datei, Me.ToolStrip_Server, Me.ToolStrip_Eingangsliste, Me.ToolStrip_Leaderboard, Me.ToolStrip_eSports, Me.ToolStrip_Optionen, Me.ToolStrip_Info})
        resources.ApplyResources(Me.MenuStrip1, "MenuStrip1")
        Me.MenuStrip1.Name = "MenuStrip1"
        '
        'ToolStrip_Datei
        '
        Me.ToolStrip_Datei.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Datenbank_Item, Me.Beenden_Item})
        Me.ToolStrip_Datei.Name = "ToolStrip_Datei"
        resources.ApplyResources(Me.ToolStrip_Datei, "ToolStrip_Datei")
        '
        'Datenbank_Item
        '
        Me.Datenbank_Item.Name = "Datenbank_Item"
        resources.ApplyResources(Me.Datenbank_Item, "Datenbank_Item")
        '
        'Beenden_Item
        '
        Me.Beenden_Item.Name = "Beenden_Item"
        resources.ApplyResources(Me.Beenden_Item, "Beenden_Item")
        '
        'ToolStrip_Server
        '
        Me.ToolStrip_Server.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ServerVerwaltungToolStripMenuItem, Me.ServerZeitautomatikToolStripMenuItem, Me.ServerStatusToolStripMenuItem})
        Me.ToolStrip_Server.Name = "ToolStrip_Server"
        resources.ApplyResources(Me.ToolStrip_Server, "ToolStrip_Server")
        '
        'ServerVerwaltungToolStripMenuItem
        '
        Me.ServerVerwaltungToolStripMenuItem.Name = "ServerVerwaltungToolStripMenuItem"
        resources.ApplyResources(Me.ServerVerwaltungToolStripMenuItem, "ServerVerwaltungToolStripMenuItem")
        '
        'ServerZeitautomatikToolStripMenuItem
        '
        Me.ServerZeitautomatikToolStripMenuItem.Name = "ServerZeitautomatikToolStripMenuItem"
        resources.ApplyResources(Me.ServerZeitautomatikToolStripMenuItem, "ServerZeitautomatikToolStripMenuItem")
        '
        'ServerStatusToolStripMenuItem
        '
        Me.ServerStatusToolStripMenuItem.Name = "ServerStatusToolStripMenuItem"
        resources.ApplyResources(Me.ServerStatusToolStripMenuItem, "ServerStatusToolStripMenuItem")
        '
        'ToolStrip_Eingangsliste
        '
        Me.ToolStrip_Eingangsliste.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Elist_Item, Me.ToolStripMenuItem4})
        Me.ToolStrip_Eingangsliste.Name = "ToolStrip_Eingangsliste"
        resources.ApplyResources(Me.ToolStrip_Eingangsliste, "ToolStrip_Eingangsliste")
        '
        'Elist_Item
        '
        Me.Elist_Item.Name = "Elist_Item"
        resources.ApplyResources(Me.Elist_Item, "Elist_Item")
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        resources.ApplyResources(Me.ToolStripMenuItem4, "ToolStripMenuItem4")
        '
        'ToolStrip_Leaderboard
        '
        Me.ToolStrip_Leaderboard.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Leaderboard_Item, Me.FahrerauswertungToolStripMenuItem})
        Me.ToolStrip_Leaderboard.Name = "ToolStrip_Leaderboard"
        resources.ApplyResources(Me.ToolStrip_Leaderboard, "ToolStrip_Leaderboard")
        '
        'Leaderboard_Item
        '
        Me.Leaderboard_Item.Name = "Leaderboard_Item"
        resources.ApplyResources(Me.Leaderboard_Item, "Leaderboard_Item")
        '
        'FahrerauswertungToolStripMenuItem
        '
        Me.FahrerauswertungToolStripMenuItem.Name = "FahrerauswertungToolStripMenuItem"
        resources.ApplyResources(Me.FahrerauswertungToolStripMenuItem, "FahrerauswertungToolStripMenuItem")
        '
        'ToolStrip_eSports
        '
        Me.ToolStrip_eSports.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EListe2_Item, Me.BoPListe_Item, Me.ALiga_Item, Me.GridPos_Item})
        Me.ToolStrip_eSports.Name = "ToolStrip_eSports"
        resources.ApplyResources(Me.ToolStrip_eSports, "ToolStrip_eSports")
        '
        'EListe2_Item
        '
        Me.EListe2_Item.Name = "EListe2_Item"
        resources.ApplyResources(Me.EListe2_Item, "EListe2_Item")
        '
        'BoPListe_Item
        '
        Me.BoPListe_Item.Name = "BoPListe_Item"
        resources.ApplyResources(Me.BoPListe_Item, "BoPListe_Item")
        '
        'ALiga_Item
        '
        Me.ALiga_Item.Name = "ALiga_Item"
        resources.ApplyResources(Me.ALiga_Item, "ALiga_Item")
        '
        'GridPos_Item
        '
        Me.GridPos_Item.Name = "GridPos_Item"
        resources.ApplyResources(Me.GridPos_Item, "GridPos_Item")
        '
        'ToolStrip_Optionen
        '
        Me.ToolStrip_Optionen.Name = "ToolStrip_Optionen"
        resources.ApplyResources(Me.ToolStrip_Optionen, "ToolStrip_Optionen")
        '
        'ToolStrip_Info
        '
        Me.ToolStrip_Info.Name = "ToolStrip_Info"
        resources.ApplyResources(Me.ToolStrip_Info, "ToolStrip_Info")
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.SystemColors.Control
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StatusLabel1, Me.StatusLabel2, Me.StatusLabel3, Me.StatusLabel4, Me.StatusLabel5, Me.StatusLabel6})
        resources.ApplyResources(Me.StatusStrip1, "StatusStrip1")
        Me.StatusStrip1.Name = "StatusStrip1"
        '
        'StatusLabel1
        '
        resources.ApplyResources(Me.StatusLabel1, "StatusLabel1")
        Me.StatusLabel1.Name = "StatusLabel1"
        '
        'StatusLabel2
        '
        resources.ApplyResources(Me.StatusLabel2, "StatusLabel2")
        Me.StatusLabel2.Name = "StatusLabel2"
        '
        'StatusLabel3
        '
        resources.ApplyResources(Me.StatusLabel3, "StatusLabel3")
        Me.StatusLabel3.BackColor = System.Drawing.SystemColors.Control
        Me.StatusLabel3.Name = "StatusLabel3"
        '
        'StatusLabel4
        '
        resources.ApplyResources(Me.StatusLabel4, "StatusLabel4")
        Me.StatusLabel4.Name = "StatusLabel4"
        '
        'StatusLabel5
        '
        resources.ApplyResources(Me.StatusLabel5, "StatusLabel5")
        Me.StatusLabel5.Margin = New System.Windows.Forms.Padding(3, 3, 0, 2)
        Me.StatusLabel5.Name = "StatusLabel5"
        '
        'StatusLabel6
        '
        resources.ApplyResources(Me.StatusLabel6, "StatusLabel6")
        Me.StatusLabel6.Margin = New System.Windows.Forms.Padding(3, 3, 0, 2)
        Me.StatusLabel6.Name = "StatusLabel6"
        '
        'TeamnameDataGridViewTextBoxColumn1
        '
        Me.TeamnameDataGridViewTextBoxColumn1.DataPropertyName = "Teamname"
        resources.ApplyResources(Me.TeamnameDataGridViewTextBoxColumn1, "TeamnameDataGridViewTextBoxColumn1")
        Me.TeamnameDataGridViewTextBoxColumn1.Name = "TeamnameDataGridViewTextBoxColumn1"
        Me.TeamnameDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'StartnummerDataGridViewTextBoxColumn1
        '
        Me.StartnummerDataGridViewTextBoxColumn1.DataPropertyName = "Startnummer"
        resources.ApplyResources(Me.StartnummerDataGridViewTextBoxColumn1, "StartnummerDataGridViewTextBoxColumn1")
        Me.StartnummerDataGridViewTextBoxColumn1.Name = "StartnummerDataGridViewTextBoxColumn1"
        Me.StartnummerDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'TimerVS
        '
        Me.TimerVS.Interval = 15000
        '
        'TimerAStartServer
        '
        Me.TimerAStartServer.Interval = 10000
        '
        'Timer_ServerTimerstart
        '
        Me.Timer_ServerTimerstart.Interval = 5000
        '
        'Timer_Allgem
        '
        Me.Timer_Allgem.Enabled = True
        Me.Timer_Allgem.Interval = 5000
        '
        'BackWork_Serverstart
        '
        '
        'Timer_StoppTime
        '
        Me.Timer_StoppTime.Enabled = True
        Me.Timer_StoppTime.Interval = 5000
        '
        'Frm_Main
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.DoubleBuffered = True
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Frm_Main"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents FolderBrowserDialog1 As FolderBrowserDialog
    Friend WithEvents TimerDiag1 As Timer
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents IDDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents TeamnameDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents StartnummerDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents SteamIDDataGridViewTextBoxColumn As DataGridViewComboBoxColumn
    Friend WithEvents FahrerIDDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents TotalTimeDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents ToolStrip_Datei As ToolStripMenuItem
    Friend WithEvents Beenden_Item As ToolStripMenuItem
    Friend WithEvents ToolStrip_Server As ToolStripMenuItem
    Friend WithEvents ToolStrip_Eingangsliste As ToolStripMenuItem
    Friend WithEvents ToolStrip_Leaderboard As ToolStripMenuItem
    Friend WithEvents ToolStrip_Optionen As ToolStripMenuItem
    Friend WithEvents ToolStrip_Info As ToolStripMenuItem
    Friend WithEvents StatusLabel1 As ToolStripStatusLabel
    Friend WithEvents StatusLabel2 As ToolStripStatusLabel
    Friend WithEvents StatusLabel3 As ToolStripStatusLabel
    Friend WithEvents Elist_Item As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As ToolStripMenuItem
    Friend WithEvents ToolStrip_eSports As ToolStripMenuItem
    Friend WithEvents BoPListe_Item As ToolStripMenuItem
    Friend WithEvents Leaderboard_Item As ToolStripMenuItem
    Friend WithEvents ALiga_Item As ToolStripMenuItem
    Friend WithEvents EListe2_Item As ToolStripMenuItem
    Friend WithEvents Datenbank_Item As ToolStripMenuItem
    Friend WithEvents GridPos_Item As ToolStripMenuItem
    Friend WithEvents StatusLabel4 As ToolStripStatusLabel
    Friend WithEvents TimerVS As Timer
    Friend WithEvents TimerAStartServer As Timer
    Friend WithEvents Timer_ServerTimerstart As Timer
    Friend WithEvents StatusLabel5 As ToolStripStatusLabel
    Friend WithEvents Timer_Allgem As Timer
    Friend WithEvents StatusLabel6 As ToolStripStatusLabel
    Friend WithEvents ServerVerwaltungToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ServerZeitautomatikToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ServerStatusToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FahrerauswertungToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents BackWork_Serverstart As System.ComponentModel.BackgroundWorker
    Friend WithEvents Timer_StoppTime As Timer
End Class
End Namespace
