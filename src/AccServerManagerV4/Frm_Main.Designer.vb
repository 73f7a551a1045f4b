Namespace AccServerManagerV4
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Frm_Main
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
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
        Me.ToolStrip_Eingangsliste = New System.Windows.Forms.ToolStripMenuItem()
        Me.Elist_Item = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip_Leaderboard = New System.Windows.Forms.ToolStripMenuItem()
        Me.Leaderboard_Item = New System.Windows.Forms.ToolStripMenuItem()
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
        Me.TeamnameDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StartnummerDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TimerVS = New System.Windows.Forms.Timer(Me.components)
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
        Me.ToolStrip_Server.Name = "ToolStrip_Server"
        resources.ApplyResources(Me.ToolStrip_Server, "ToolStrip_Server")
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
        Me.ToolStrip_Leaderboard.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Leaderboard_Item})
        Me.ToolStrip_Leaderboard.Name = "ToolStrip_Leaderboard"
        resources.ApplyResources(Me.ToolStrip_Leaderboard, "ToolStrip_Leaderboard")
        '
        'Leaderboard_Item
        '
        Me.Leaderboard_Item.Name = "Leaderboard_Item"
        resources.ApplyResources(Me.Leaderboard_Item, "Leaderboard_Item")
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
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StatusLabel1, Me.StatusLabel2, Me.StatusLabel3, Me.StatusLabel4})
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
        Me.TimerVS.Interval = 7000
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
End Class
End Namespace
