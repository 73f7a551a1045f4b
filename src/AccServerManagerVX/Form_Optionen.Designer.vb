Namespace AccServerManagerVX
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_Optionen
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_Optionen))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txt_grundpfad = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txt_pfadsettings = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txt_pfadaccserver = New System.Windows.Forms.TextBox()
        Me.Chb_FTP = New System.Windows.Forms.CheckBox()
        Me.ChB_lastSetting = New System.Windows.Forms.CheckBox()
        Me.ChB_autoUpdateSuche = New System.Windows.Forms.CheckBox()
        Me.Chb_Tooltipp = New System.Windows.Forms.CheckBox()
        Me.Chb_PUpdate = New System.Windows.Forms.CheckBox()
        Me.CB_AccsmLog = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Cmb_Bereich = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Cmb_Sprache = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Num_Waittime = New System.Windows.Forms.NumericUpDown()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Txt_FtpBenutzerName = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Txt_FtpPasswort = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Txt_FtpServerAdresse = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Txt_FtpServerPort = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Txt_FtpServerV_accs = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Txt_FtpServerV_cfg = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Txt_FtpServerV_result = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Txt_FtpServerV_car = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Txt_OWApiKey = New System.Windows.Forms.TextBox()
        Me.Chb_WetterAktiv = New System.Windows.Forms.CheckBox()
        Me.Chb_WetterPrivat = New System.Windows.Forms.CheckBox()
        Me.Cmd_Speichern = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.Num_Waittime, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.Window
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.txt_grundpfad)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.txt_pfadsettings)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.txt_pfadaccserver)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'txt_grundpfad
        '
        resources.ApplyResources(Me.txt_grundpfad, "txt_grundpfad")
        Me.txt_grundpfad.Name = "txt_grundpfad"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'txt_pfadsettings
        '
        resources.ApplyResources(Me.txt_pfadsettings, "txt_pfadsettings")
        Me.txt_pfadsettings.Name = "txt_pfadsettings"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'txt_pfadaccserver
        '
        resources.ApplyResources(Me.txt_pfadaccserver, "txt_pfadaccserver")
        Me.txt_pfadaccserver.Name = "txt_pfadaccserver"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.SystemColors.Window
        Me.GroupBox2.Controls.Add(Me.Chb_FTP)
        Me.GroupBox2.Controls.Add(Me.ChB_lastSetting)
        Me.GroupBox2.Controls.Add(Me.ChB_autoUpdateSuche)
        Me.GroupBox2.Controls.Add(Me.Chb_Tooltipp)
        Me.GroupBox2.Controls.Add(Me.Chb_PUpdate)
        Me.GroupBox2.Controls.Add(Me.CB_AccsmLog)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Cmb_Bereich)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Cmb_Sprache)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Num_Waittime)
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'Chb_FTP
        '
        resources.ApplyResources(Me.Chb_FTP, "Chb_FTP")
        Me.Chb_FTP.UseVisualStyleBackColor = True
        Me.Chb_FTP.Name = "Chb_FTP"
        '
        'ChB_lastSetting
        '
        resources.ApplyResources(Me.ChB_lastSetting, "ChB_lastSetting")
        Me.ChB_lastSetting.UseVisualStyleBackColor = True
        Me.ChB_lastSetting.Name = "ChB_lastSetting"
        '
        'ChB_autoUpdateSuche
        '
        resources.ApplyResources(Me.ChB_autoUpdateSuche, "ChB_autoUpdateSuche")
        Me.ChB_autoUpdateSuche.UseVisualStyleBackColor = True
        Me.ChB_autoUpdateSuche.Name = "ChB_autoUpdateSuche"
        '
        'Chb_Tooltipp
        '
        resources.ApplyResources(Me.Chb_Tooltipp, "Chb_Tooltipp")
        Me.Chb_Tooltipp.UseVisualStyleBackColor = True
        Me.Chb_Tooltipp.Name = "Chb_Tooltipp"
        '
        'Chb_PUpdate
        '
        resources.ApplyResources(Me.Chb_PUpdate, "Chb_PUpdate")
        Me.Chb_PUpdate.UseVisualStyleBackColor = True
        Me.Chb_PUpdate.Name = "Chb_PUpdate"
        '
        'CB_AccsmLog
        '
        resources.ApplyResources(Me.CB_AccsmLog, "CB_AccsmLog")
        Me.CB_AccsmLog.UseVisualStyleBackColor = True
        Me.CB_AccsmLog.Name = "CB_AccsmLog"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'Cmb_Bereich
        '
        resources.ApplyResources(Me.Cmb_Bereich, "Cmb_Bereich")
        Me.Cmb_Bereich.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_Bereich.FormattingEnabled = True
        Me.Cmb_Bereich.Items.AddRange(New Object() {resources.GetString("Cmb_Bereich.Items"), resources.GetString("Cmb_Bereich.Items1"), resources.GetString("Cmb_Bereich.Items2"), resources.GetString("Cmb_Bereich.Items3"), resources.GetString("Cmb_Bereich.Items4"), resources.GetString("Cmb_Bereich.Items5")})
        Me.Cmb_Bereich.Name = "Cmb_Bereich"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'Cmb_Sprache
        '
        resources.ApplyResources(Me.Cmb_Sprache, "Cmb_Sprache")
        Me.Cmb_Sprache.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_Sprache.FormattingEnabled = True
        Me.Cmb_Sprache.Items.AddRange(New Object() {resources.GetString("Cmb_Sprache.Items"), resources.GetString("Cmb_Sprache.Items1")})
        Me.Cmb_Sprache.Name = "Cmb_Sprache"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'Num_Waittime
        '
        resources.ApplyResources(Me.Num_Waittime, "Num_Waittime")
        Me.Num_Waittime.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Num_Waittime.Maximum = New Decimal(New Integer() {60000, 0, 0, 0})
        Me.Num_Waittime.Name = "Num_Waittime"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.SystemColors.Window
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.Txt_FtpBenutzerName)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.Txt_FtpPasswort)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.Txt_FtpServerAdresse)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.Txt_FtpServerPort)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.Txt_FtpServerV_accs)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.Txt_FtpServerV_cfg)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.Txt_FtpServerV_result)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.Txt_FtpServerV_car)
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'Txt_FtpBenutzerName
        '
        resources.ApplyResources(Me.Txt_FtpBenutzerName, "Txt_FtpBenutzerName")
        Me.Txt_FtpBenutzerName.Name = "Txt_FtpBenutzerName"
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        '
        'Txt_FtpPasswort
        '
        resources.ApplyResources(Me.Txt_FtpPasswort, "Txt_FtpPasswort")
        Me.Txt_FtpPasswort.UseSystemPasswordChar = True
        Me.Txt_FtpPasswort.Name = "Txt_FtpPasswort"
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        '
        'Txt_FtpServerAdresse
        '
        resources.ApplyResources(Me.Txt_FtpServerAdresse, "Txt_FtpServerAdresse")
        Me.Txt_FtpServerAdresse.Name = "Txt_FtpServerAdresse"
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Name = "Label10"
        '
        'Txt_FtpServerPort
        '
        resources.ApplyResources(Me.Txt_FtpServerPort, "Txt_FtpServerPort")
        Me.Txt_FtpServerPort.Name = "Txt_FtpServerPort"
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.Name = "Label11"
        '
        'Txt_FtpServerV_accs
        '
        resources.ApplyResources(Me.Txt_FtpServerV_accs, "Txt_FtpServerV_accs")
        Me.Txt_FtpServerV_accs.Name = "Txt_FtpServerV_accs"
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.Name = "Label12"
        '
        'Txt_FtpServerV_cfg
        '
        resources.ApplyResources(Me.Txt_FtpServerV_cfg, "Txt_FtpServerV_cfg")
        Me.Txt_FtpServerV_cfg.Name = "Txt_FtpServerV_cfg"
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.Name = "Label13"
        '
        'Txt_FtpServerV_result
        '
        resources.ApplyResources(Me.Txt_FtpServerV_result, "Txt_FtpServerV_result")
        Me.Txt_FtpServerV_result.Name = "Txt_FtpServerV_result"
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.Name = "Label14"
        '
        'Txt_FtpServerV_car
        '
        resources.ApplyResources(Me.Txt_FtpServerV_car, "Txt_FtpServerV_car")
        Me.Txt_FtpServerV_car.Name = "Txt_FtpServerV_car"
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.SystemColors.Window
        Me.GroupBox4.Controls.Add(Me.Label15)
        Me.GroupBox4.Controls.Add(Me.Txt_OWApiKey)
        Me.GroupBox4.Controls.Add(Me.Chb_WetterAktiv)
        Me.GroupBox4.Controls.Add(Me.Chb_WetterPrivat)
        resources.ApplyResources(Me.GroupBox4, "GroupBox4")
        Me.GroupBox4.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.TabStop = False
        '
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.Name = "Label15"
        '
        'Txt_OWApiKey
        '
        resources.ApplyResources(Me.Txt_OWApiKey, "Txt_OWApiKey")
        Me.Txt_OWApiKey.Name = "Txt_OWApiKey"
        '
        'Chb_WetterAktiv
        '
        resources.ApplyResources(Me.Chb_WetterAktiv, "Chb_WetterAktiv")
        Me.Chb_WetterAktiv.UseVisualStyleBackColor = True
        Me.Chb_WetterAktiv.Name = "Chb_WetterAktiv"
        '
        'Chb_WetterPrivat
        '
        resources.ApplyResources(Me.Chb_WetterPrivat, "Chb_WetterPrivat")
        Me.Chb_WetterPrivat.UseVisualStyleBackColor = True
        Me.Chb_WetterPrivat.Name = "Chb_WetterPrivat"
        '
        'Cmd_Speichern
        '
        resources.ApplyResources(Me.Cmd_Speichern, "Cmd_Speichern")
        Me.Cmd_Speichern.BackColor = System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.Cmd_Speichern.UseVisualStyleBackColor = False
        Me.Cmd_Speichern.Name = "Cmd_Speichern"
        '
        'Form_Optionen
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Cmd_Speichern)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_Optionen"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.Num_Waittime, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents Label1 As Label
    Friend WithEvents txt_grundpfad As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents txt_pfadsettings As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents txt_pfadaccserver As TextBox
    Friend WithEvents Chb_FTP As CheckBox
    Friend WithEvents ChB_lastSetting As CheckBox
    Friend WithEvents ChB_autoUpdateSuche As CheckBox
    Friend WithEvents Chb_Tooltipp As CheckBox
    Friend WithEvents Chb_PUpdate As CheckBox
    Friend WithEvents CB_AccsmLog As CheckBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Cmb_Bereich As ComboBox
    Friend WithEvents Label5 As Label
    Friend WithEvents Cmb_Sprache As ComboBox
    Friend WithEvents Label6 As Label
    Friend WithEvents Num_Waittime As NumericUpDown
    Friend WithEvents Label7 As Label
    Friend WithEvents Txt_FtpBenutzerName As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents Txt_FtpPasswort As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents Txt_FtpServerAdresse As TextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents Txt_FtpServerPort As TextBox
    Friend WithEvents Label11 As Label
    Friend WithEvents Txt_FtpServerV_accs As TextBox
    Friend WithEvents Label12 As Label
    Friend WithEvents Txt_FtpServerV_cfg As TextBox
    Friend WithEvents Label13 As Label
    Friend WithEvents Txt_FtpServerV_result As TextBox
    Friend WithEvents Label14 As Label
    Friend WithEvents Txt_FtpServerV_car As TextBox
    Friend WithEvents Label15 As Label
    Friend WithEvents Txt_OWApiKey As TextBox
    Friend WithEvents Chb_WetterAktiv As CheckBox
    Friend WithEvents Chb_WetterPrivat As CheckBox
    Friend WithEvents Cmd_Speichern As Button
End Class
End Namespace
