Namespace AccServerManagerVX
Partial Class Form_Server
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

    'HINWEIS: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New ComponentModel.Container()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(Form_Server))
        Dim CellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim CellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim CellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.GroupBox29 = New System.Windows.Forms.GroupBox()
        Me.ProgressBar4 = New System.Windows.Forms.ProgressBar()
        Me.Chb_AStartKeepAlive = New System.Windows.Forms.CheckBox()
        Me.Chb_AStartServer = New System.Windows.Forms.CheckBox()
        Me.Cmb_SettingDelAutostart = New System.Windows.Forms.Button()
        Me.Cmb_SettingAutostart = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Cmd_setdel = New System.Windows.Forms.Button()
        Me.GroupBox28 = New System.Windows.Forms.GroupBox()
        Me.ListBox4 = New System.Windows.Forms.ListBox()
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.cmb_GTWCP = New System.Windows.Forms.Button()
        Me.cmb_AmericaPack = New System.Windows.Forms.Button()
        Me.cmb_Grundsetting = New System.Windows.Forms.Button()
        Me.cmb_BRGTPack = New System.Windows.Forms.Button()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.cmb_WCGTPack = New System.Windows.Forms.Button()
        Me.cmb_IgtPack = New System.Windows.Forms.Button()
        Me.cmd_BasisPack = New System.Windows.Forms.Button()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.ListBox3 = New System.Windows.Forms.ListBox()
        Me.Rating = New System.Windows.Forms.GroupBox()
        Me.Chb_QualyLock = New System.Windows.Forms.CheckBox()
        Me.TrackBar_TrackM = New System.Windows.Forms.TrackBar()
        Me.TrackBar_Safety = New System.Windows.Forms.TrackBar()
        Me.TrackBar_RaceCraft = New System.Windows.Forms.TrackBar()
        Me.Chb_AutoDQ = New System.Windows.Forms.CheckBox()
        Me.Label_Savety = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Chb_ServerLock = New System.Windows.Forms.CheckBox()
        Me.Label_RaceCraft = New System.Windows.Forms.Label()
        Me.Label_TrackM = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.Chb_Ideallinie = New System.Windows.Forms.CheckBox()
        Me.Chb_AutoKupplung = New System.Windows.Forms.CheckBox()
        Me.Chb_AutoSchaltung = New System.Windows.Forms.CheckBox()
        Me.Chb_AutoPitlimiter = New System.Windows.Forms.CheckBox()
        Me.Chb_AutoMotor = New System.Windows.Forms.CheckBox()
        Me.Chb_AutoWischer = New System.Windows.Forms.CheckBox()
        Me.Chb_AutoLicht = New System.Windows.Forms.CheckBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Num_StabControl = New System.Windows.Forms.NumericUpDown()
        Me.Chb_Lenkhilfe = New System.Windows.Forms.CheckBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txt_settings = New System.Windows.Forms.TextBox()
        Me.Chb_VorzAbbruch = New System.Windows.Forms.CheckBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.ProgressBar3 = New System.Windows.Forms.ProgressBar()
        Me.Num_Maxclients = New System.Windows.Forms.NumericUpDown()
        Me.cmd_BoPDel = New System.Windows.Forms.Button()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Num_MaxCarSlots = New System.Windows.Forms.NumericUpDown()
        Me.cmd_ElisteDel = New System.Windows.Forms.Button()
        Me.txt_BoPListe = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Chb_BoPAktiv = New System.Windows.Forms.CheckBox()
        Me.ProgressBar2 = New System.Windows.Forms.ProgressBar()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Chb_Leaderboard = New System.Windows.Forms.CheckBox()
        Me.txt_Eingangsliste = New System.Windows.Forms.TextBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Chb_EListeaktiv = New System.Windows.Forms.CheckBox()
        Me.Chb_ServerLobby = New System.Windows.Forms.CheckBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txt_tcp = New System.Windows.Forms.TextBox()
        Me.txt_servername = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txt_udp = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox23 = New System.Windows.Forms.GroupBox()
        Me.Cmd_PasswortView = New System.Windows.Forms.Button()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.txtZuschauerPW = New System.Windows.Forms.TextBox()
        Me.txt_servadminpw = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txt_servpw = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Chb_PublicIP = New System.Windows.Forms.CheckBox()
        Me.txt_PublicIP = New System.Windows.Forms.TextBox()
        Me.Chb_EListeSave = New System.Windows.Forms.CheckBox()
        Me.Chb_LANErk = New System.Windows.Forms.CheckBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.Cmd_EventDel = New System.Windows.Forms.Button()
        Me.Cmd_EventOK = New System.Windows.Forms.Button()
        Me.Cmd_EventEdit = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Cmd_EventPQQRR = New System.Windows.Forms.Button()
        Me.Grid_Events = New System.Windows.Forms.DataGridView()
        Me.EventTypDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.EventTagDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.EventStundeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EventLaengeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EventMultiDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BindEvent = New System.Windows.Forms.BindingSource(Me.components)
        Me.DSet_Event = New AccServerManagerVX.DSet_Event()
        Me.Cmd_EventPQR = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Num_MaxFahrzeitEinzeln = New System.Windows.Forms.NumericUpDown()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Num_MaxFahrzeit = New System.Windows.Forms.NumericUpDown()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Num_MaxAnzFahrer = New System.Windows.Forms.NumericUpDown()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.RButton1 = New System.Windows.Forms.RadioButton()
        Me.RButton2 = New System.Windows.Forms.RadioButton()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.RadB_FLap5 = New System.Windows.Forms.RadioButton()
        Me.RadB_FLap4 = New System.Windows.Forms.RadioButton()
        Me.RadB_FLap2 = New System.Windows.Forms.RadioButton()
        Me.RadB_FLap1 = New System.Windows.Forms.RadioButton()
        Me.RadB_FLap3 = New System.Windows.Forms.RadioButton()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Num_WaitRennWE = New System.Windows.Forms.NumericUpDown()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Num_sstartuiz = New System.Windows.Forms.NumericUpDown()
        Me.Num_raceoverz = New System.Windows.Forms.NumericUpDown()
        Me.Num_QualifyTime = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Num_TyreSet = New System.Windows.Forms.NumericUpDown()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Chb_TankZeitFix = New System.Windows.Forms.CheckBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Chb_PflichtFahrerW = New System.Windows.Forms.CheckBox()
        Me.Chb_PflichtReifenW = New System.Windows.Forms.CheckBox()
        Me.Chb_PflichtBStopp = New System.Windows.Forms.CheckBox()
        Me.Chb_TankenRennen = New System.Windows.Forms.CheckBox()
        Me.ChB_TrainingBStopp = New System.Windows.Forms.CheckBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Num_BStopplaenge = New System.Windows.Forms.NumericUpDown()
        Me.Num_PflBStopp = New System.Windows.Forms.NumericUpDown()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.GroupBox20 = New System.Windows.Forms.GroupBox()
        Me.CarGroup5 = New System.Windows.Forms.RadioButton()
        Me.CarGroup4 = New System.Windows.Forms.RadioButton()
        Me.CarGroup3 = New System.Windows.Forms.RadioButton()
        Me.CarGroup2 = New System.Windows.Forms.RadioButton()
        Me.CarGroup1 = New System.Windows.Forms.RadioButton()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.RButton_S3 = New System.Windows.Forms.RadioButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Txt_Meta = New System.Windows.Forms.TextBox()
        Me.RButton_S0 = New System.Windows.Forms.RadioButton()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.RButton_S2 = New System.Windows.Forms.RadioButton()
        Me.RButton_S1 = New System.Windows.Forms.RadioButton()
        Me.Chb_ErundeKurz = New System.Windows.Forms.CheckBox()
        Me.Chb_RaceRandom = New System.Windows.Forms.CheckBox()
        Me.comb_track = New System.Windows.Forms.ComboBox()
        Me.ACCTracks = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Gruppe_Wetter = New System.Windows.Forms.GroupBox()
        Me.cmbWeathrTransit = New System.Windows.Forms.Button()
        Me.GroupBox24 = New System.Windows.Forms.GroupBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.vaccKlasse = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.vaccVariation = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.vaccRain = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.vaccClouds = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.vaccTemp = New System.Windows.Forms.Label()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.pbTrackImage = New System.Windows.Forms.PictureBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.viewShower = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.txtDateTime = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.viewNiederGesamt = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.cmbKarte = New System.Windows.Forms.Button()
        Me.viewRainProbability = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.viewPressure = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.lviewHumity = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.viewRain = New System.Windows.Forms.Label()
        Me.viewTrack = New System.Windows.Forms.Label()
        Me.viewWolken = New System.Windows.Forms.Label()
        Me.viewTemp = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.combRaceTime = New System.Windows.Forms.ComboBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.combTime = New System.Windows.Forms.ComboBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.combTag = New System.Windows.Forms.ComboBox()
        Me.cmbWetterAbruf = New System.Windows.Forms.Button()
        Me.cmbDatenAbruf = New System.Windows.Forms.Button()
        Me.CombTracksWeather = New System.Windows.Forms.ComboBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.GroupBox26 = New System.Windows.Forms.GroupBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.Label_Zufall = New System.Windows.Forms.Label()
        Me.TrackBar_Zufall = New System.Windows.Forms.TrackBar()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.GroupBox25 = New System.Windows.Forms.GroupBox()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.Label_Rain = New System.Windows.Forms.Label()
        Me.TrackBar_Rain = New System.Windows.Forms.TrackBar()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.GroupBox22 = New System.Windows.Forms.GroupBox()
        Me.Label_Wolken = New System.Windows.Forms.Label()
        Me.TrackBar_Clouds = New System.Windows.Forms.TrackBar()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.GroupBox21 = New System.Windows.Forms.GroupBox()
        Me.Label_Temp = New System.Windows.Forms.Label()
        Me.TrackBar_ATemp = New System.Windows.Forms.TrackBar()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Chb_GripStop = New System.Windows.Forms.CheckBox()
        Me.Chb_RainStop = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox31 = New System.Windows.Forms.GroupBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.RB_FTPdownload = New System.Windows.Forms.RadioButton()
        Me.RB_FTPupload = New System.Windows.Forms.RadioButton()
        Me.GroupBox30 = New System.Windows.Forms.GroupBox()
        Me.PB_FTPstatColor = New System.Windows.Forms.PictureBox()
        Me.Lab_FTPStatus = New System.Windows.Forms.Label()
        Me.pbar_FTPStatus = New System.Windows.Forms.ProgressBar()
        Me.Chb_FTPDownloadaktiv = New System.Windows.Forms.CheckBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Chb_AssistR = New System.Windows.Forms.CheckBox()
        Me.Chb_Cars = New System.Windows.Forms.CheckBox()
        Me.Chb_BopListe = New System.Windows.Forms.CheckBox()
        Me.Chb_EventRules = New System.Windows.Forms.CheckBox()
        Me.Chb_Entry = New System.Windows.Forms.CheckBox()
        Me.Chb_Events = New System.Windows.Forms.CheckBox()
        Me.Chb_Settings = New System.Windows.Forms.CheckBox()
        Me.Chb_Config = New System.Windows.Forms.CheckBox()
        Me.Chb_Accs = New System.Windows.Forms.CheckBox()
        Me.GroupBox27 = New System.Windows.Forms.GroupBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Chb_dl_AssistR = New System.Windows.Forms.CheckBox()
        Me.Chb_dl_Cars = New System.Windows.Forms.CheckBox()
        Me.Chb_dl_BopListe = New System.Windows.Forms.CheckBox()
        Me.Chb_dl_EventRules = New System.Windows.Forms.CheckBox()
        Me.Chb_dl_Entry = New System.Windows.Forms.CheckBox()
        Me.Chb_dl_Events = New System.Windows.Forms.CheckBox()
        Me.Chb_dl_Settings = New System.Windows.Forms.CheckBox()
        Me.Chb_dl_Config = New System.Windows.Forms.CheckBox()
        Me.Txt_FtpInfo = New System.Windows.Forms.TextBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.Chb_FtpDelLeaderboard = New System.Windows.Forms.CheckBox()
        Me.Chb_FtpLeaderBoard = New System.Windows.Forms.CheckBox()
        Me.Chb_FTPUploadaktiv = New System.Windows.Forms.CheckBox()
        Me.ListBox6 = New System.Windows.Forms.ListBox()
        Me.Cmd_setsave = New System.Windows.Forms.Button()
        Me.cmd_start = New System.Windows.Forms.Button()
        Me.Cmd_FtpStart = New System.Windows.Forms.Button()
        Me.ToolTip_Server = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmd_stopp = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ACCTracksTA = New AccServerManagerVX.DSet_EventTableAdapters.ACCTracksTA()
        Me.TableAdapterManager = New AccServerManagerVX.DSet_EventTableAdapters.TableAdapterManager()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.BGW_ServerMultiStart = New System.ComponentModel.BackgroundWorker()
        Me.TabControl1.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.GroupBox29.SuspendLayout()
        Me.GroupBox28.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.Rating.SuspendLayout()
        CType(Me.TrackBar_TrackM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_Safety, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_RaceCraft, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox19.SuspendLayout()
        CType(Me.Num_StabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Num_Maxclients, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Num_MaxCarSlots, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox23.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        CType(Me.Grid_Events, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindEvent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSet_Event, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.Num_MaxFahrzeitEinzeln, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Num_MaxFahrzeit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Num_MaxAnzFahrer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.Num_WaitRennWE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Num_sstartuiz, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Num_raceoverz, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Num_QualifyTime, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.Num_TyreSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Num_BStopplaenge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Num_PflBStopp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox20.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.ACCTracks, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.Gruppe_Wetter.SuspendLayout()
        Me.GroupBox24.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.pbTrackImage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox26.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_Zufall, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox25.SuspendLayout()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_Rain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox22.SuspendLayout()
        CType(Me.TrackBar_Clouds, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox21.SuspendLayout()
        CType(Me.TrackBar_ATemp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox31.SuspendLayout()
        Me.GroupBox30.SuspendLayout()
        CType(Me.PB_FTPstatColor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox27.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        resources.ApplyResources(Me.TabControl1, "TabControl1")
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.GroupBox29)
        Me.TabPage7.Controls.Add(Me.GroupBox28)
        Me.TabPage7.Controls.Add(Me.TabControl2)
        Me.TabPage7.Controls.Add(Me.GroupBox2)
        resources.ApplyResources(Me.TabPage7, "TabPage7")
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'GroupBox29
        '
        Me.GroupBox29.Controls.Add(Me.ProgressBar4)
        Me.GroupBox29.Controls.Add(Me.Chb_AStartKeepAlive)
        Me.GroupBox29.Controls.Add(Me.Chb_AStartServer)
        Me.GroupBox29.Controls.Add(Me.Cmb_SettingDelAutostart)
        Me.GroupBox29.Controls.Add(Me.Cmb_SettingAutostart)
        Me.GroupBox29.Controls.Add(Me.Button2)
        Me.GroupBox29.Controls.Add(Me.Cmd_setdel)
        resources.ApplyResources(Me.GroupBox29, "GroupBox29")
        Me.GroupBox29.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.TabStop = False
        '
        'ProgressBar4
        '
        Me.ProgressBar4.BackColor = System.Drawing.Color.Gray
        resources.ApplyResources(Me.ProgressBar4, "ProgressBar4")
        Me.ProgressBar4.Name = "ProgressBar4"
        '
        'Chb_AStartKeepAlive
        '
        resources.ApplyResources(Me.Chb_AStartKeepAlive, "Chb_AStartKeepAlive")
        Me.Chb_AStartKeepAlive.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chb_AStartKeepAlive.Name = "Chb_AStartKeepAlive"
        Me.ToolTip_Server.SetToolTip(Me.Chb_AStartKeepAlive, resources.GetString("Chb_AStartKeepAlive.ToolTip"))
        Me.Chb_AStartKeepAlive.UseVisualStyleBackColor = True
        '
        'Chb_AStartServer
        '
        resources.ApplyResources(Me.Chb_AStartServer, "Chb_AStartServer")
        Me.Chb_AStartServer.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chb_AStartServer.Name = "Chb_AStartServer"
        Me.ToolTip_Server.SetToolTip(Me.Chb_AStartServer, resources.GetString("Chb_AStartServer.ToolTip"))
        Me.Chb_AStartServer.UseVisualStyleBackColor = True
        '
        'Cmb_SettingDelAutostart
        '
        resources.ApplyResources(Me.Cmb_SettingDelAutostart, "Cmb_SettingDelAutostart")
        Me.Cmb_SettingDelAutostart.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Cmb_SettingDelAutostart.Name = "Cmb_SettingDelAutostart"
        Me.ToolTip_Server.SetToolTip(Me.Cmb_SettingDelAutostart, resources.GetString("Cmb_SettingDelAutostart.ToolTip"))
        Me.Cmb_SettingDelAutostart.UseVisualStyleBackColor = True
        '
        'Cmb_SettingAutostart
        '
        resources.ApplyResources(Me.Cmb_SettingAutostart, "Cmb_SettingAutostart")
        Me.Cmb_SettingAutostart.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Cmb_SettingAutostart.Name = "Cmb_SettingAutostart"
        Me.ToolTip_Server.SetToolTip(Me.Cmb_SettingAutostart, resources.GetString("Cmb_SettingAutostart.ToolTip"))
        Me.Cmb_SettingAutostart.UseVisualStyleBackColor = True
        '
        'Button2
        '
        resources.ApplyResources(Me.Button2, "Button2")
        Me.Button2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button2.Name = "Button2"
        Me.ToolTip_Server.SetToolTip(Me.Button2, resources.GetString("Button2.ToolTip"))
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Cmd_setdel
        '
        resources.ApplyResources(Me.Cmd_setdel, "Cmd_setdel")
        Me.Cmd_setdel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Cmd_setdel.Name = "Cmd_setdel"
        Me.ToolTip_Server.SetToolTip(Me.Cmd_setdel, resources.GetString("Cmd_setdel.ToolTip"))
        Me.Cmd_setdel.UseVisualStyleBackColor = True
        '
        'GroupBox28
        '
        resources.ApplyResources(Me.GroupBox28, "GroupBox28")
        Me.GroupBox28.Controls.Add(Me.ListBox4)
        Me.GroupBox28.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.TabStop = False
        '
        'ListBox4
        '
        resources.ApplyResources(Me.ListBox4, "ListBox4")
        Me.ListBox4.FormattingEnabled = True
        Me.ListBox4.Name = "ListBox4"
        Me.ListBox4.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.ToolTip_Server.SetToolTip(Me.ListBox4, resources.GetString("ListBox4.ToolTip"))
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage3)
        Me.TabControl2.Controls.Add(Me.TabPage4)
        Me.TabControl2.Controls.Add(Me.TabPage2)
        resources.ApplyResources(Me.TabControl2, "TabControl2")
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.SystemColors.Window
        Me.TabPage3.Controls.Add(Me.GroupBox13)
        Me.TabPage3.Controls.Add(Me.GroupBox15)
        Me.TabPage3.Controls.Add(Me.GroupBox5)
        Me.TabPage3.Controls.Add(Me.Rating)
        Me.TabPage3.Controls.Add(Me.GroupBox19)
        Me.TabPage3.Controls.Add(Me.GroupBox1)
        Me.TabPage3.Controls.Add(Me.GroupBox23)
        resources.ApplyResources(Me.TabPage3, "TabPage3")
        Me.TabPage3.Name = "TabPage3"
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.cmb_GTWCP)
        Me.GroupBox13.Controls.Add(Me.cmb_AmericaPack)
        Me.GroupBox13.Controls.Add(Me.cmb_Grundsetting)
        Me.GroupBox13.Controls.Add(Me.cmb_BRGTPack)
        Me.GroupBox13.Controls.Add(Me.Label31)
        Me.GroupBox13.Controls.Add(Me.cmb_WCGTPack)
        Me.GroupBox13.Controls.Add(Me.cmb_IgtPack)
        Me.GroupBox13.Controls.Add(Me.cmd_BasisPack)
        resources.ApplyResources(Me.GroupBox13, "GroupBox13")
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.TabStop = False
        '
        'cmb_GTWCP
        '
        resources.ApplyResources(Me.cmb_GTWCP, "cmb_GTWCP")
        Me.cmb_GTWCP.Name = "cmb_GTWCP"
        Me.ToolTip_Server.SetToolTip(Me.cmb_GTWCP, resources.GetString("cmb_GTWCP.ToolTip"))
        Me.cmb_GTWCP.UseVisualStyleBackColor = True
        '
        'cmb_AmericaPack
        '
        resources.ApplyResources(Me.cmb_AmericaPack, "cmb_AmericaPack")
        Me.cmb_AmericaPack.Name = "cmb_AmericaPack"
        Me.ToolTip_Server.SetToolTip(Me.cmb_AmericaPack, resources.GetString("cmb_AmericaPack.ToolTip"))
        Me.cmb_AmericaPack.UseVisualStyleBackColor = True
        '
        'cmb_Grundsetting
        '
        resources.ApplyResources(Me.cmb_Grundsetting, "cmb_Grundsetting")
        Me.cmb_Grundsetting.Name = "cmb_Grundsetting"
        Me.ToolTip_Server.SetToolTip(Me.cmb_Grundsetting, resources.GetString("cmb_Grundsetting.ToolTip"))
        Me.cmb_Grundsetting.UseVisualStyleBackColor = True
        '
        'cmb_BRGTPack
        '
        resources.ApplyResources(Me.cmb_BRGTPack, "cmb_BRGTPack")
        Me.cmb_BRGTPack.Name = "cmb_BRGTPack"
        Me.ToolTip_Server.SetToolTip(Me.cmb_BRGTPack, resources.GetString("cmb_BRGTPack.ToolTip"))
        Me.cmb_BRGTPack.UseVisualStyleBackColor = True
        '
        'Label31
        '
        resources.ApplyResources(Me.Label31, "Label31")
        Me.Label31.BackColor = System.Drawing.SystemColors.Window
        Me.Label31.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label31.Name = "Label31"
        '
        'cmb_WCGTPack
        '
        resources.ApplyResources(Me.cmb_WCGTPack, "cmb_WCGTPack")
        Me.cmb_WCGTPack.Name = "cmb_WCGTPack"
        Me.ToolTip_Server.SetToolTip(Me.cmb_WCGTPack, resources.GetString("cmb_WCGTPack.ToolTip"))
        Me.cmb_WCGTPack.UseVisualStyleBackColor = True
        '
        'cmb_IgtPack
        '
        resources.ApplyResources(Me.cmb_IgtPack, "cmb_IgtPack")
        Me.cmb_IgtPack.Name = "cmb_IgtPack"
        Me.ToolTip_Server.SetToolTip(Me.cmb_IgtPack, resources.GetString("cmb_IgtPack.ToolTip"))
        Me.cmb_IgtPack.UseVisualStyleBackColor = True
        '
        'cmd_BasisPack
        '
        resources.ApplyResources(Me.cmd_BasisPack, "cmd_BasisPack")
        Me.cmd_BasisPack.Name = "cmd_BasisPack"
        Me.ToolTip_Server.SetToolTip(Me.cmd_BasisPack, resources.GetString("cmd_BasisPack.ToolTip"))
        Me.cmd_BasisPack.UseVisualStyleBackColor = True
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.ListBox2)
        resources.ApplyResources(Me.GroupBox15, "GroupBox15")
        Me.GroupBox15.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.TabStop = False
        '
        'ListBox2
        '
        resources.ApplyResources(Me.ListBox2, "ListBox2")
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.Name = "ListBox2"
        Me.ToolTip_Server.SetToolTip(Me.ListBox2, resources.GetString("ListBox2.ToolTip"))
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.ListBox3)
        resources.ApplyResources(Me.GroupBox5, "GroupBox5")
        Me.GroupBox5.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.TabStop = False
        '
        'ListBox3
        '
        resources.ApplyResources(Me.ListBox3, "ListBox3")
        Me.ListBox3.FormattingEnabled = True
        Me.ListBox3.Name = "ListBox3"
        Me.ToolTip_Server.SetToolTip(Me.ListBox3, resources.GetString("ListBox3.ToolTip"))
        '
        'Rating
        '
        Me.Rating.Controls.Add(Me.Chb_QualyLock)
        Me.Rating.Controls.Add(Me.TrackBar_TrackM)
        Me.Rating.Controls.Add(Me.TrackBar_Safety)
        Me.Rating.Controls.Add(Me.TrackBar_RaceCraft)
        Me.Rating.Controls.Add(Me.Chb_AutoDQ)
        Me.Rating.Controls.Add(Me.Label_Savety)
        Me.Rating.Controls.Add(Me.Label18)
        Me.Rating.Controls.Add(Me.Chb_ServerLock)
        Me.Rating.Controls.Add(Me.Label_RaceCraft)
        Me.Rating.Controls.Add(Me.Label_TrackM)
        Me.Rating.Controls.Add(Me.Label59)
        Me.Rating.Controls.Add(Me.Label58)
        resources.ApplyResources(Me.Rating, "Rating")
        Me.Rating.ForeColor = System.Drawing.Color.MediumBlue
        Me.Rating.Name = "Rating"
        Me.Rating.TabStop = False
        '
        'Chb_QualyLock
        '
        resources.ApplyResources(Me.Chb_QualyLock, "Chb_QualyLock")
        Me.Chb_QualyLock.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chb_QualyLock.Name = "Chb_QualyLock"
        Me.ToolTip_Server.SetToolTip(Me.Chb_QualyLock, resources.GetString("Chb_QualyLock.ToolTip"))
        Me.Chb_QualyLock.UseVisualStyleBackColor = True
        '
        'TrackBar_TrackM
        '
        resources.ApplyResources(Me.TrackBar_TrackM, "TrackBar_TrackM")
        Me.TrackBar_TrackM.BackColor = System.Drawing.SystemColors.Window
        Me.TrackBar_TrackM.LargeChange = 1
        Me.TrackBar_TrackM.Maximum = 3
        Me.TrackBar_TrackM.Name = "TrackBar_TrackM"
        Me.ToolTip_Server.SetToolTip(Me.TrackBar_TrackM, resources.GetString("TrackBar_TrackM.ToolTip"))
        '
        'TrackBar_Safety
        '
        resources.ApplyResources(Me.TrackBar_Safety, "TrackBar_Safety")
        Me.TrackBar_Safety.BackColor = System.Drawing.SystemColors.Window
        Me.TrackBar_Safety.LargeChange = 1
        Me.TrackBar_Safety.Maximum = 99
        Me.TrackBar_Safety.Name = "TrackBar_Safety"
        Me.ToolTip_Server.SetToolTip(Me.TrackBar_Safety, resources.GetString("TrackBar_Safety.ToolTip"))
        '
        'TrackBar_RaceCraft
        '
        resources.ApplyResources(Me.TrackBar_RaceCraft, "TrackBar_RaceCraft")
        Me.TrackBar_RaceCraft.BackColor = System.Drawing.SystemColors.Window
        Me.TrackBar_RaceCraft.LargeChange = 1
        Me.TrackBar_RaceCraft.Maximum = 99
        Me.TrackBar_RaceCraft.Name = "TrackBar_RaceCraft"
        Me.ToolTip_Server.SetToolTip(Me.TrackBar_RaceCraft, resources.GetString("TrackBar_RaceCraft.ToolTip"))
        '
        'Chb_AutoDQ
        '
        resources.ApplyResources(Me.Chb_AutoDQ, "Chb_AutoDQ")
        Me.Chb_AutoDQ.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chb_AutoDQ.Name = "Chb_AutoDQ"
        Me.ToolTip_Server.SetToolTip(Me.Chb_AutoDQ, resources.GetString("Chb_AutoDQ.ToolTip"))
        Me.Chb_AutoDQ.UseVisualStyleBackColor = True
        '
        'Label_Savety
        '
        resources.ApplyResources(Me.Label_Savety, "Label_Savety")
        Me.Label_Savety.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_Savety.Name = "Label_Savety"
        '
        'Label18
        '
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Name = "Label18"
        '
        'Chb_ServerLock
        '
        resources.ApplyResources(Me.Chb_ServerLock, "Chb_ServerLock")
        Me.Chb_ServerLock.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chb_ServerLock.Name = "Chb_ServerLock"
        Me.ToolTip_Server.SetToolTip(Me.Chb_ServerLock, resources.GetString("Chb_ServerLock.ToolTip"))
        Me.Chb_ServerLock.UseVisualStyleBackColor = True
        '
        'Label_RaceCraft
        '
        resources.ApplyResources(Me.Label_RaceCraft, "Label_RaceCraft")
        Me.Label_RaceCraft.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_RaceCraft.Name = "Label_RaceCraft"
        '
        'Label_TrackM
        '
        resources.ApplyResources(Me.Label_TrackM, "Label_TrackM")
        Me.Label_TrackM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_TrackM.Name = "Label_TrackM"
        '
        'Label59
        '
        resources.ApplyResources(Me.Label59, "Label59")
        Me.Label59.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label59.Name = "Label59"
        '
        'Label58
        '
        resources.ApplyResources(Me.Label58, "Label58")
        Me.Label58.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label58.Name = "Label58"
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.Chb_Ideallinie)
        Me.GroupBox19.Controls.Add(Me.Chb_AutoKupplung)
        Me.GroupBox19.Controls.Add(Me.Chb_AutoSchaltung)
        Me.GroupBox19.Controls.Add(Me.Chb_AutoPitlimiter)
        Me.GroupBox19.Controls.Add(Me.Chb_AutoMotor)
        Me.GroupBox19.Controls.Add(Me.Chb_AutoWischer)
        Me.GroupBox19.Controls.Add(Me.Chb_AutoLicht)
        Me.GroupBox19.Controls.Add(Me.Label52)
        Me.GroupBox19.Controls.Add(Me.Label51)
        Me.GroupBox19.Controls.Add(Me.Num_StabControl)
        Me.GroupBox19.Controls.Add(Me.Chb_Lenkhilfe)
        Me.GroupBox19.Controls.Add(Me.Label48)
        resources.ApplyResources(Me.GroupBox19, "GroupBox19")
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.TabStop = False
        '
        'Chb_Ideallinie
        '
        resources.ApplyResources(Me.Chb_Ideallinie, "Chb_Ideallinie")
        Me.Chb_Ideallinie.Name = "Chb_Ideallinie"
        Me.Chb_Ideallinie.UseVisualStyleBackColor = True
        '
        'Chb_AutoKupplung
        '
        resources.ApplyResources(Me.Chb_AutoKupplung, "Chb_AutoKupplung")
        Me.Chb_AutoKupplung.Name = "Chb_AutoKupplung"
        Me.Chb_AutoKupplung.UseVisualStyleBackColor = True
        '
        'Chb_AutoSchaltung
        '
        resources.ApplyResources(Me.Chb_AutoSchaltung, "Chb_AutoSchaltung")
        Me.Chb_AutoSchaltung.Name = "Chb_AutoSchaltung"
        Me.Chb_AutoSchaltung.UseVisualStyleBackColor = True
        '
        'Chb_AutoPitlimiter
        '
        resources.ApplyResources(Me.Chb_AutoPitlimiter, "Chb_AutoPitlimiter")
        Me.Chb_AutoPitlimiter.Name = "Chb_AutoPitlimiter"
        Me.Chb_AutoPitlimiter.UseVisualStyleBackColor = True
        '
        'Chb_AutoMotor
        '
        resources.ApplyResources(Me.Chb_AutoMotor, "Chb_AutoMotor")
        Me.Chb_AutoMotor.Name = "Chb_AutoMotor"
        Me.Chb_AutoMotor.UseVisualStyleBackColor = True
        '
        'Chb_AutoWischer
        '
        resources.ApplyResources(Me.Chb_AutoWischer, "Chb_AutoWischer")
        Me.Chb_AutoWischer.Name = "Chb_AutoWischer"
        Me.Chb_AutoWischer.UseVisualStyleBackColor = True
        '
        'Chb_AutoLicht
        '
        resources.ApplyResources(Me.Chb_AutoLicht, "Chb_AutoLicht")
        Me.Chb_AutoLicht.Name = "Chb_AutoLicht"
        Me.Chb_AutoLicht.UseVisualStyleBackColor = True
        '
        'Label52
        '
        resources.ApplyResources(Me.Label52, "Label52")
        Me.Label52.Name = "Label52"
        '
        'Label51
        '
        resources.ApplyResources(Me.Label51, "Label51")
        Me.Label51.Name = "Label51"
        '
        'Num_StabControl
        '
        resources.ApplyResources(Me.Num_StabControl, "Num_StabControl")
        Me.Num_StabControl.Name = "Num_StabControl"
        Me.Num_StabControl.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Chb_Lenkhilfe
        '
        resources.ApplyResources(Me.Chb_Lenkhilfe, "Chb_Lenkhilfe")
        Me.Chb_Lenkhilfe.Name = "Chb_Lenkhilfe"
        Me.Chb_Lenkhilfe.UseVisualStyleBackColor = True
        '
        'Label48
        '
        resources.ApplyResources(Me.Label48, "Label48")
        Me.Label48.BackColor = System.Drawing.SystemColors.Window
        Me.Label48.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label48.Name = "Label48"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txt_settings)
        Me.GroupBox1.Controls.Add(Me.Chb_VorzAbbruch)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.ProgressBar3)
        Me.GroupBox1.Controls.Add(Me.Num_Maxclients)
        Me.GroupBox1.Controls.Add(Me.cmd_BoPDel)
        Me.GroupBox1.Controls.Add(Me.Label65)
        Me.GroupBox1.Controls.Add(Me.Num_MaxCarSlots)
        Me.GroupBox1.Controls.Add(Me.cmd_ElisteDel)
        Me.GroupBox1.Controls.Add(Me.txt_BoPListe)
        Me.GroupBox1.Controls.Add(Me.Label32)
        Me.GroupBox1.Controls.Add(Me.Chb_BoPAktiv)
        Me.GroupBox1.Controls.Add(Me.ProgressBar2)
        Me.GroupBox1.Controls.Add(Me.ProgressBar1)
        Me.GroupBox1.Controls.Add(Me.Chb_Leaderboard)
        Me.GroupBox1.Controls.Add(Me.txt_Eingangsliste)
        Me.GroupBox1.Controls.Add(Me.Label67)
        Me.GroupBox1.Controls.Add(Me.Chb_EListeaktiv)
        Me.GroupBox1.Controls.Add(Me.Chb_ServerLobby)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.txt_tcp)
        Me.GroupBox1.Controls.Add(Me.txt_servername)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.txt_udp)
        Me.GroupBox1.Controls.Add(Me.Label6)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'txt_settings
        '
        resources.ApplyResources(Me.txt_settings, "txt_settings")
        Me.txt_settings.Name = "txt_settings"
        Me.txt_settings.Tag = "save"
        Me.ToolTip_Server.SetToolTip(Me.txt_settings, resources.GetString("txt_settings.ToolTip"))
        '
        'Chb_VorzAbbruch
        '
        Me.Chb_VorzAbbruch.Checked = True
        Me.Chb_VorzAbbruch.CheckState = System.Windows.Forms.CheckState.Checked
        resources.ApplyResources(Me.Chb_VorzAbbruch, "Chb_VorzAbbruch")
        Me.Chb_VorzAbbruch.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chb_VorzAbbruch.Name = "Chb_VorzAbbruch"
        Me.ToolTip_Server.SetToolTip(Me.Chb_VorzAbbruch, resources.GetString("Chb_VorzAbbruch.ToolTip"))
        Me.Chb_VorzAbbruch.UseVisualStyleBackColor = True
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Name = "Label10"
        '
        'ProgressBar3
        '
        Me.ProgressBar3.BackColor = System.Drawing.Color.Gray
        resources.ApplyResources(Me.ProgressBar3, "ProgressBar3")
        Me.ProgressBar3.Name = "ProgressBar3"
        '
        'Num_Maxclients
        '
        resources.ApplyResources(Me.Num_Maxclients, "Num_Maxclients")
        Me.Num_Maxclients.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.Num_Maxclients.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Num_Maxclients.Name = "Num_Maxclients"
        Me.ToolTip_Server.SetToolTip(Me.Num_Maxclients, resources.GetString("Num_Maxclients.ToolTip"))
        Me.Num_Maxclients.Value = New Decimal(New Integer() {35, 0, 0, 0})
        '
        'cmd_BoPDel
        '
        resources.ApplyResources(Me.cmd_BoPDel, "cmd_BoPDel")
        Me.cmd_BoPDel.ForeColor = System.Drawing.Color.Red
        Me.cmd_BoPDel.Name = "cmd_BoPDel"
        Me.ToolTip_Server.SetToolTip(Me.cmd_BoPDel, resources.GetString("cmd_BoPDel.ToolTip"))
        Me.cmd_BoPDel.UseVisualStyleBackColor = True
        '
        'Label65
        '
        resources.ApplyResources(Me.Label65, "Label65")
        Me.Label65.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label65.Name = "Label65"
        '
        'Num_MaxCarSlots
        '
        resources.ApplyResources(Me.Num_MaxCarSlots, "Num_MaxCarSlots")
        Me.Num_MaxCarSlots.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.Num_MaxCarSlots.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Num_MaxCarSlots.Name = "Num_MaxCarSlots"
        Me.ToolTip_Server.SetToolTip(Me.Num_MaxCarSlots, resources.GetString("Num_MaxCarSlots.ToolTip"))
        Me.Num_MaxCarSlots.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'cmd_ElisteDel
        '
        resources.ApplyResources(Me.cmd_ElisteDel, "cmd_ElisteDel")
        Me.cmd_ElisteDel.ForeColor = System.Drawing.Color.Red
        Me.cmd_ElisteDel.Name = "cmd_ElisteDel"
        Me.ToolTip_Server.SetToolTip(Me.cmd_ElisteDel, resources.GetString("cmd_ElisteDel.ToolTip"))
        Me.cmd_ElisteDel.UseVisualStyleBackColor = True
        '
        'txt_BoPListe
        '
        resources.ApplyResources(Me.txt_BoPListe, "txt_BoPListe")
        Me.txt_BoPListe.Name = "txt_BoPListe"
        Me.txt_BoPListe.ReadOnly = True
        Me.txt_BoPListe.Tag = ""
        Me.ToolTip_Server.SetToolTip(Me.txt_BoPListe, resources.GetString("txt_BoPListe.ToolTip"))
        '
        'Label32
        '
        resources.ApplyResources(Me.Label32, "Label32")
        Me.Label32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label32.Name = "Label32"
        '
        'Chb_BoPAktiv
        '
        resources.ApplyResources(Me.Chb_BoPAktiv, "Chb_BoPAktiv")
        Me.Chb_BoPAktiv.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chb_BoPAktiv.Name = "Chb_BoPAktiv"
        Me.ToolTip_Server.SetToolTip(Me.Chb_BoPAktiv, resources.GetString("Chb_BoPAktiv.ToolTip"))
        Me.Chb_BoPAktiv.UseVisualStyleBackColor = True
        '
        'ProgressBar2
        '
        Me.ProgressBar2.BackColor = System.Drawing.Color.Gray
        resources.ApplyResources(Me.ProgressBar2, "ProgressBar2")
        Me.ProgressBar2.Name = "ProgressBar2"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.BackColor = System.Drawing.Color.Gray
        resources.ApplyResources(Me.ProgressBar1, "ProgressBar1")
        Me.ProgressBar1.Name = "ProgressBar1"
        '
        'Chb_Leaderboard
        '
        resources.ApplyResources(Me.Chb_Leaderboard, "Chb_Leaderboard")
        Me.Chb_Leaderboard.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chb_Leaderboard.Name = "Chb_Leaderboard"
        Me.ToolTip_Server.SetToolTip(Me.Chb_Leaderboard, resources.GetString("Chb_Leaderboard.ToolTip"))
        Me.Chb_Leaderboard.UseVisualStyleBackColor = True
        '
        'txt_Eingangsliste
        '
        resources.ApplyResources(Me.txt_Eingangsliste, "txt_Eingangsliste")
        Me.txt_Eingangsliste.Name = "txt_Eingangsliste"
        Me.txt_Eingangsliste.ReadOnly = True
        Me.txt_Eingangsliste.Tag = ""
        Me.ToolTip_Server.SetToolTip(Me.txt_Eingangsliste, resources.GetString("txt_Eingangsliste.ToolTip"))
        '
        'Label67
        '
        resources.ApplyResources(Me.Label67, "Label67")
        Me.Label67.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label67.Name = "Label67"
        '
        'Chb_EListeaktiv
        '
        resources.ApplyResources(Me.Chb_EListeaktiv, "Chb_EListeaktiv")
        Me.Chb_EListeaktiv.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chb_EListeaktiv.Name = "Chb_EListeaktiv"
        Me.ToolTip_Server.SetToolTip(Me.Chb_EListeaktiv, resources.GetString("Chb_EListeaktiv.ToolTip"))
        Me.Chb_EListeaktiv.UseVisualStyleBackColor = True
        '
        'Chb_ServerLobby
        '
        resources.ApplyResources(Me.Chb_ServerLobby, "Chb_ServerLobby")
        Me.Chb_ServerLobby.Checked = True
        Me.Chb_ServerLobby.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Chb_ServerLobby.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chb_ServerLobby.Name = "Chb_ServerLobby"
        Me.ToolTip_Server.SetToolTip(Me.Chb_ServerLobby, resources.GetString("Chb_ServerLobby.ToolTip"))
        Me.Chb_ServerLobby.UseVisualStyleBackColor = True
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Name = "Label8"
        '
        'txt_tcp
        '
        resources.ApplyResources(Me.txt_tcp, "txt_tcp")
        Me.txt_tcp.Name = "txt_tcp"
        Me.txt_tcp.Tag = "save"
        Me.ToolTip_Server.SetToolTip(Me.txt_tcp, resources.GetString("txt_tcp.ToolTip"))
        '
        'txt_servername
        '
        resources.ApplyResources(Me.txt_servername, "txt_servername")
        Me.txt_servername.Name = "txt_servername"
        Me.txt_servername.Tag = "save"
        Me.ToolTip_Server.SetToolTip(Me.txt_servername, resources.GetString("txt_servername.ToolTip"))
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Name = "Label7"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Name = "Label3"
        '
        'txt_udp
        '
        resources.ApplyResources(Me.txt_udp, "txt_udp")
        Me.txt_udp.Name = "txt_udp"
        Me.txt_udp.Tag = "save"
        Me.ToolTip_Server.SetToolTip(Me.txt_udp, resources.GetString("txt_udp.ToolTip"))
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Name = "Label6"
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.Cmd_PasswortView)
        Me.GroupBox23.Controls.Add(Me.Label57)
        Me.GroupBox23.Controls.Add(Me.txtZuschauerPW)
        Me.GroupBox23.Controls.Add(Me.txt_servadminpw)
        Me.GroupBox23.Controls.Add(Me.Label5)
        Me.GroupBox23.Controls.Add(Me.txt_servpw)
        Me.GroupBox23.Controls.Add(Me.Label4)
        resources.ApplyResources(Me.GroupBox23, "GroupBox23")
        Me.GroupBox23.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.TabStop = False
        '
        'Cmd_PasswortView
        '
        resources.ApplyResources(Me.Cmd_PasswortView, "Cmd_PasswortView")
        Me.Cmd_PasswortView.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Cmd_PasswortView.Name = "Cmd_PasswortView"
        Me.Cmd_PasswortView.UseVisualStyleBackColor = True
        '
        'Label57
        '
        resources.ApplyResources(Me.Label57, "Label57")
        Me.Label57.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label57.Name = "Label57"
        '
        'txtZuschauerPW
        '
        resources.ApplyResources(Me.txtZuschauerPW, "txtZuschauerPW")
        Me.txtZuschauerPW.Name = "txtZuschauerPW"
        Me.txtZuschauerPW.UseSystemPasswordChar = True
        '
        'txt_servadminpw
        '
        resources.ApplyResources(Me.txt_servadminpw, "txt_servadminpw")
        Me.txt_servadminpw.Name = "txt_servadminpw"
        Me.txt_servadminpw.Tag = ""
        Me.txt_servadminpw.UseSystemPasswordChar = True
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Name = "Label5"
        '
        'txt_servpw
        '
        resources.ApplyResources(Me.txt_servpw, "txt_servpw")
        Me.txt_servpw.Name = "txt_servpw"
        Me.txt_servpw.UseSystemPasswordChar = True
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Name = "Label4"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.GroupBox12)
        Me.TabPage4.Controls.Add(Me.GroupBox11)
        Me.TabPage4.Controls.Add(Me.GroupBox4)
        Me.TabPage4.Controls.Add(Me.GroupBox18)
        Me.TabPage4.Controls.Add(Me.GroupBox6)
        Me.TabPage4.Controls.Add(Me.GroupBox3)
        Me.TabPage4.Controls.Add(Me.GroupBox20)
        Me.TabPage4.Controls.Add(Me.GroupBox8)
        resources.ApplyResources(Me.TabPage4, "TabPage4")
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.Label61)
        Me.GroupBox12.Controls.Add(Me.Chb_PublicIP)
        Me.GroupBox12.Controls.Add(Me.txt_PublicIP)
        Me.GroupBox12.Controls.Add(Me.Chb_EListeSave)
        Me.GroupBox12.Controls.Add(Me.Chb_LANErk)
        Me.GroupBox12.Controls.Add(Me.Label33)
        resources.ApplyResources(Me.GroupBox12, "GroupBox12")
        Me.GroupBox12.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.TabStop = False
        '
        'Label61
        '
        resources.ApplyResources(Me.Label61, "Label61")
        Me.Label61.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label61.Name = "Label61"
        '
        'Chb_PublicIP
        '
        resources.ApplyResources(Me.Chb_PublicIP, "Chb_PublicIP")
        Me.Chb_PublicIP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chb_PublicIP.Name = "Chb_PublicIP"
        Me.ToolTip_Server.SetToolTip(Me.Chb_PublicIP, resources.GetString("Chb_PublicIP.ToolTip"))
        Me.Chb_PublicIP.UseVisualStyleBackColor = True
        '
        'txt_PublicIP
        '
        resources.ApplyResources(Me.txt_PublicIP, "txt_PublicIP")
        Me.txt_PublicIP.Name = "txt_PublicIP"
        Me.ToolTip_Server.SetToolTip(Me.txt_PublicIP, resources.GetString("txt_PublicIP.ToolTip"))
        '
        'Chb_EListeSave
        '
        resources.ApplyResources(Me.Chb_EListeSave, "Chb_EListeSave")
        Me.Chb_EListeSave.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chb_EListeSave.Name = "Chb_EListeSave"
        Me.ToolTip_Server.SetToolTip(Me.Chb_EListeSave, resources.GetString("Chb_EListeSave.ToolTip"))
        Me.Chb_EListeSave.UseVisualStyleBackColor = True
        '
        'Chb_LANErk
        '
        resources.ApplyResources(Me.Chb_LANErk, "Chb_LANErk")
        Me.Chb_LANErk.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chb_LANErk.Name = "Chb_LANErk"
        Me.ToolTip_Server.SetToolTip(Me.Chb_LANErk, resources.GetString("Chb_LANErk.ToolTip"))
        Me.Chb_LANErk.UseVisualStyleBackColor = True
        '
        'Label33
        '
        resources.ApplyResources(Me.Label33, "Label33")
        Me.Label33.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label33.Name = "Label33"
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.Cmd_EventDel)
        Me.GroupBox11.Controls.Add(Me.Cmd_EventOK)
        Me.GroupBox11.Controls.Add(Me.Cmd_EventEdit)
        Me.GroupBox11.Controls.Add(Me.Label12)
        Me.GroupBox11.Controls.Add(Me.Cmd_EventPQQRR)
        Me.GroupBox11.Controls.Add(Me.Grid_Events)
        Me.GroupBox11.Controls.Add(Me.Cmd_EventPQR)
        Me.GroupBox11.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.GroupBox11, "GroupBox11")
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.TabStop = False
        '
        'Cmd_EventDel
        '
        resources.ApplyResources(Me.Cmd_EventDel, "Cmd_EventDel")
        Me.Cmd_EventDel.Name = "Cmd_EventDel"
        Me.ToolTip_Server.SetToolTip(Me.Cmd_EventDel, resources.GetString("Cmd_EventDel.ToolTip"))
        Me.Cmd_EventDel.UseVisualStyleBackColor = True
        '
        'Cmd_EventOK
        '
        resources.ApplyResources(Me.Cmd_EventOK, "Cmd_EventOK")
        Me.Cmd_EventOK.Name = "Cmd_EventOK"
        Me.ToolTip_Server.SetToolTip(Me.Cmd_EventOK, resources.GetString("Cmd_EventOK.ToolTip"))
        Me.Cmd_EventOK.UseVisualStyleBackColor = True
        '
        'Cmd_EventEdit
        '
        resources.ApplyResources(Me.Cmd_EventEdit, "Cmd_EventEdit")
        Me.Cmd_EventEdit.Name = "Cmd_EventEdit"
        Me.ToolTip_Server.SetToolTip(Me.Cmd_EventEdit, resources.GetString("Cmd_EventEdit.ToolTip"))
        Me.Cmd_EventEdit.UseVisualStyleBackColor = True
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.BackColor = System.Drawing.Color.White
        Me.Label12.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label12.Name = "Label12"
        '
        'Cmd_EventPQQRR
        '
        resources.ApplyResources(Me.Cmd_EventPQQRR, "Cmd_EventPQQRR")
        Me.Cmd_EventPQQRR.Name = "Cmd_EventPQQRR"
        Me.ToolTip_Server.SetToolTip(Me.Cmd_EventPQQRR, resources.GetString("Cmd_EventPQQRR.ToolTip"))
        Me.Cmd_EventPQQRR.UseVisualStyleBackColor = True
        '
        'Grid_Events
        '
        Me.Grid_Events.AllowUserToAddRows = False
        CellStyle25.BackColor = System.Drawing.Color.Beige
        Me.Grid_Events.AlternatingRowsDefaultCellStyle = CellStyle25
        resources.ApplyResources(Me.Grid_Events, "Grid_Events")
        Me.Grid_Events.AutoGenerateColumns = False
        Me.Grid_Events.BackgroundColor = System.Drawing.Color.PapayaWhip
        Me.Grid_Events.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Grid_Events.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.EventTypDataGridViewTextBoxColumn, Me.EventTagDataGridViewTextBoxColumn, Me.EventStundeDataGridViewTextBoxColumn, Me.EventLaengeDataGridViewTextBoxColumn, Me.EventMultiDataGridViewTextBoxColumn, Me.IDDataGridViewTextBoxColumn})
        Me.Grid_Events.DataSource = Me.BindEvent
        CellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        CellStyle26.BackColor = System.Drawing.SystemColors.Window
        CellStyle26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CellStyle26.ForeColor = System.Drawing.SystemColors.ControlText
        CellStyle26.SelectionBackColor = System.Drawing.SystemColors.Highlight
        CellStyle26.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        CellStyle26.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Grid_Events.DefaultCellStyle = CellStyle26
        Me.Grid_Events.Name = "Grid_Events"
        Me.Grid_Events.ReadOnly = True
        CellStyle27.BackColor = System.Drawing.Color.Bisque
        Me.Grid_Events.RowsDefaultCellStyle = CellStyle27
        '
        'EventTypDataGridViewTextBoxColumn
        '
        Me.EventTypDataGridViewTextBoxColumn.DataPropertyName = "EventTyp"
        Me.EventTypDataGridViewTextBoxColumn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        resources.ApplyResources(Me.EventTypDataGridViewTextBoxColumn, "EventTypDataGridViewTextBoxColumn")
        Me.EventTypDataGridViewTextBoxColumn.Name = "EventTypDataGridViewTextBoxColumn"
        Me.EventTypDataGridViewTextBoxColumn.ReadOnly = True
        Me.EventTypDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.EventTypDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'EventTagDataGridViewTextBoxColumn
        '
        Me.EventTagDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.EventTagDataGridViewTextBoxColumn.DataPropertyName = "EventTag"
        Me.EventTagDataGridViewTextBoxColumn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        resources.ApplyResources(Me.EventTagDataGridViewTextBoxColumn, "EventTagDataGridViewTextBoxColumn")
        Me.EventTagDataGridViewTextBoxColumn.Name = "EventTagDataGridViewTextBoxColumn"
        Me.EventTagDataGridViewTextBoxColumn.ReadOnly = True
        Me.EventTagDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.EventTagDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'EventStundeDataGridViewTextBoxColumn
        '
        Me.EventStundeDataGridViewTextBoxColumn.DataPropertyName = "EventStunde"
        resources.ApplyResources(Me.EventStundeDataGridViewTextBoxColumn, "EventStundeDataGridViewTextBoxColumn")
        Me.EventStundeDataGridViewTextBoxColumn.Name = "EventStundeDataGridViewTextBoxColumn"
        Me.EventStundeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'EventLaengeDataGridViewTextBoxColumn
        '
        Me.EventLaengeDataGridViewTextBoxColumn.DataPropertyName = "EventLaenge"
        resources.ApplyResources(Me.EventLaengeDataGridViewTextBoxColumn, "EventLaengeDataGridViewTextBoxColumn")
        Me.EventLaengeDataGridViewTextBoxColumn.Name = "EventLaengeDataGridViewTextBoxColumn"
        Me.EventLaengeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'EventMultiDataGridViewTextBoxColumn
        '
        Me.EventMultiDataGridViewTextBoxColumn.DataPropertyName = "EventMulti"
        resources.ApplyResources(Me.EventMultiDataGridViewTextBoxColumn, "EventMultiDataGridViewTextBoxColumn")
        Me.EventMultiDataGridViewTextBoxColumn.Name = "EventMultiDataGridViewTextBoxColumn"
        Me.EventMultiDataGridViewTextBoxColumn.ReadOnly = True
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        resources.ApplyResources(Me.IDDataGridViewTextBoxColumn, "IDDataGridViewTextBoxColumn")
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        Me.IDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'BindEvent
        '
        Me.BindEvent.DataMember = "DataEvent"
        Me.BindEvent.DataSource = Me.DSet_Event
        '
        'DSet_Event
        '
        Me.DSet_Event.DataSetName = "DSet_Event"
        Me.DSet_Event.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Cmd_EventPQR
        '
        resources.ApplyResources(Me.Cmd_EventPQR, "Cmd_EventPQR")
        Me.Cmd_EventPQR.Name = "Cmd_EventPQR"
        Me.ToolTip_Server.SetToolTip(Me.Cmd_EventPQR, resources.GetString("Cmd_EventPQR.ToolTip"))
        Me.Cmd_EventPQR.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        resources.ApplyResources(Me.GroupBox4, "GroupBox4")
        Me.GroupBox4.Controls.Add(Me.Num_MaxFahrzeitEinzeln)
        Me.GroupBox4.Controls.Add(Me.Label29)
        Me.GroupBox4.Controls.Add(Me.Label30)
        Me.GroupBox4.Controls.Add(Me.Num_MaxFahrzeit)
        Me.GroupBox4.Controls.Add(Me.Label26)
        Me.GroupBox4.Controls.Add(Me.Label25)
        Me.GroupBox4.Controls.Add(Me.Num_MaxAnzFahrer)
        Me.GroupBox4.Controls.Add(Me.Label24)
        Me.GroupBox4.Controls.Add(Me.RButton1)
        Me.GroupBox4.Controls.Add(Me.RButton2)
        Me.GroupBox4.Controls.Add(Me.Label23)
        Me.GroupBox4.Controls.Add(Me.Label22)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.TabStop = False
        '
        'Num_MaxFahrzeitEinzeln
        '
        resources.ApplyResources(Me.Num_MaxFahrzeitEinzeln, "Num_MaxFahrzeitEinzeln")
        Me.Num_MaxFahrzeitEinzeln.Maximum = New Decimal(New Integer() {30000, 0, 0, 0})
        Me.Num_MaxFahrzeitEinzeln.Name = "Num_MaxFahrzeitEinzeln"
        Me.Num_MaxFahrzeitEinzeln.Tag = "save"
        '
        'Label29
        '
        resources.ApplyResources(Me.Label29, "Label29")
        Me.Label29.Name = "Label29"
        '
        'Label30
        '
        resources.ApplyResources(Me.Label30, "Label30")
        Me.Label30.Name = "Label30"
        '
        'Num_MaxFahrzeit
        '
        resources.ApplyResources(Me.Num_MaxFahrzeit, "Num_MaxFahrzeit")
        Me.Num_MaxFahrzeit.Maximum = New Decimal(New Integer() {7200, 0, 0, 0})
        Me.Num_MaxFahrzeit.Name = "Num_MaxFahrzeit"
        Me.Num_MaxFahrzeit.Tag = "save"
        '
        'Label26
        '
        resources.ApplyResources(Me.Label26, "Label26")
        Me.Label26.Name = "Label26"
        '
        'Label25
        '
        resources.ApplyResources(Me.Label25, "Label25")
        Me.Label25.Name = "Label25"
        '
        'Num_MaxAnzFahrer
        '
        resources.ApplyResources(Me.Num_MaxAnzFahrer, "Num_MaxAnzFahrer")
        Me.Num_MaxAnzFahrer.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.Num_MaxAnzFahrer.Name = "Num_MaxAnzFahrer"
        Me.Num_MaxAnzFahrer.Tag = "save"
        '
        'Label24
        '
        resources.ApplyResources(Me.Label24, "Label24")
        Me.Label24.Name = "Label24"
        '
        'RButton1
        '
        resources.ApplyResources(Me.RButton1, "RButton1")
        Me.RButton1.Checked = True
        Me.RButton1.Name = "RButton1"
        Me.RButton1.TabStop = True
        Me.RButton1.UseVisualStyleBackColor = True
        '
        'RButton2
        '
        resources.ApplyResources(Me.RButton2, "RButton2")
        Me.RButton2.Name = "RButton2"
        Me.RButton2.TabStop = True
        Me.RButton2.UseVisualStyleBackColor = True
        '
        'Label23
        '
        resources.ApplyResources(Me.Label23, "Label23")
        Me.Label23.Name = "Label23"
        '
        'Label22
        '
        resources.ApplyResources(Me.Label22, "Label22")
        Me.Label22.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label22.Name = "Label22"
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.RadB_FLap5)
        Me.GroupBox18.Controls.Add(Me.RadB_FLap4)
        Me.GroupBox18.Controls.Add(Me.RadB_FLap2)
        Me.GroupBox18.Controls.Add(Me.RadB_FLap1)
        Me.GroupBox18.Controls.Add(Me.RadB_FLap3)
        Me.GroupBox18.Controls.Add(Me.Label38)
        resources.ApplyResources(Me.GroupBox18, "GroupBox18")
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.TabStop = False
        '
        'RadB_FLap5
        '
        resources.ApplyResources(Me.RadB_FLap5, "RadB_FLap5")
        Me.RadB_FLap5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RadB_FLap5.Name = "RadB_FLap5"
        Me.ToolTip_Server.SetToolTip(Me.RadB_FLap5, resources.GetString("RadB_FLap5.ToolTip"))
        Me.RadB_FLap5.UseVisualStyleBackColor = True
        '
        'RadB_FLap4
        '
        resources.ApplyResources(Me.RadB_FLap4, "RadB_FLap4")
        Me.RadB_FLap4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RadB_FLap4.Name = "RadB_FLap4"
        Me.ToolTip_Server.SetToolTip(Me.RadB_FLap4, resources.GetString("RadB_FLap4.ToolTip"))
        Me.RadB_FLap4.UseVisualStyleBackColor = True
        '
        'RadB_FLap2
        '
        resources.ApplyResources(Me.RadB_FLap2, "RadB_FLap2")
        Me.RadB_FLap2.Name = "RadB_FLap2"
        Me.ToolTip_Server.SetToolTip(Me.RadB_FLap2, resources.GetString("RadB_FLap2.ToolTip"))
        Me.RadB_FLap2.UseVisualStyleBackColor = True
        '
        'RadB_FLap1
        '
        resources.ApplyResources(Me.RadB_FLap1, "RadB_FLap1")
        Me.RadB_FLap1.Name = "RadB_FLap1"
        Me.ToolTip_Server.SetToolTip(Me.RadB_FLap1, resources.GetString("RadB_FLap1.ToolTip"))
        Me.RadB_FLap1.UseVisualStyleBackColor = True
        '
        'RadB_FLap3
        '
        resources.ApplyResources(Me.RadB_FLap3, "RadB_FLap3")
        Me.RadB_FLap3.Checked = True
        Me.RadB_FLap3.Name = "RadB_FLap3"
        Me.RadB_FLap3.TabStop = True
        Me.ToolTip_Server.SetToolTip(Me.RadB_FLap3, resources.GetString("RadB_FLap3.ToolTip"))
        Me.RadB_FLap3.UseVisualStyleBackColor = True
        '
        'Label38
        '
        resources.ApplyResources(Me.Label38, "Label38")
        Me.Label38.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label38.Name = "Label38"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Num_WaitRennWE)
        Me.GroupBox6.Controls.Add(Me.Label11)
        Me.GroupBox6.Controls.Add(Me.Label13)
        Me.GroupBox6.Controls.Add(Me.Num_sstartuiz)
        Me.GroupBox6.Controls.Add(Me.Num_raceoverz)
        Me.GroupBox6.Controls.Add(Me.Num_QualifyTime)
        Me.GroupBox6.Controls.Add(Me.Label1)
        Me.GroupBox6.Controls.Add(Me.Label55)
        Me.GroupBox6.Controls.Add(Me.Label54)
        Me.GroupBox6.Controls.Add(Me.Label21)
        Me.GroupBox6.Controls.Add(Me.Label20)
        Me.GroupBox6.Controls.Add(Me.Label19)
        resources.ApplyResources(Me.GroupBox6, "GroupBox6")
        Me.GroupBox6.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.TabStop = False
        '
        'Num_WaitRennWE
        '
        Me.Num_WaitRennWE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Num_WaitRennWE, "Num_WaitRennWE")
        Me.Num_WaitRennWE.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.Num_WaitRennWE.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Num_WaitRennWE.Name = "Num_WaitRennWE"
        Me.Num_WaitRennWE.Tag = "save"
        Me.ToolTip_Server.SetToolTip(Me.Num_WaitRennWE, resources.GetString("Num_WaitRennWE.ToolTip"))
        Me.Num_WaitRennWE.Value = New Decimal(New Integer() {120, 0, 0, 0})
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Name = "Label11"
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Name = "Label13"
        '
        'Num_sstartuiz
        '
        Me.Num_sstartuiz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Num_sstartuiz, "Num_sstartuiz")
        Me.Num_sstartuiz.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.Num_sstartuiz.Minimum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.Num_sstartuiz.Name = "Num_sstartuiz"
        Me.Num_sstartuiz.Tag = "save"
        Me.ToolTip_Server.SetToolTip(Me.Num_sstartuiz, resources.GetString("Num_sstartuiz.ToolTip"))
        Me.Num_sstartuiz.Value = New Decimal(New Integer() {120, 0, 0, 0})
        '
        'Num_raceoverz
        '
        Me.Num_raceoverz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Num_raceoverz, "Num_raceoverz")
        Me.Num_raceoverz.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.Num_raceoverz.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Num_raceoverz.Name = "Num_raceoverz"
        Me.Num_raceoverz.Tag = "save"
        Me.ToolTip_Server.SetToolTip(Me.Num_raceoverz, resources.GetString("Num_raceoverz.ToolTip"))
        Me.Num_raceoverz.Value = New Decimal(New Integer() {120, 0, 0, 0})
        '
        'Num_QualifyTime
        '
        Me.Num_QualifyTime.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Num_QualifyTime, "Num_QualifyTime")
        Me.Num_QualifyTime.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.Num_QualifyTime.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Num_QualifyTime.Name = "Num_QualifyTime"
        Me.Num_QualifyTime.Tag = "save"
        Me.ToolTip_Server.SetToolTip(Me.Num_QualifyTime, resources.GetString("Num_QualifyTime.ToolTip"))
        Me.Num_QualifyTime.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Name = "Label1"
        '
        'Label55
        '
        resources.ApplyResources(Me.Label55, "Label55")
        Me.Label55.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label55.Name = "Label55"
        '
        'Label54
        '
        resources.ApplyResources(Me.Label54, "Label54")
        Me.Label54.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label54.Name = "Label54"
        '
        'Label21
        '
        resources.ApplyResources(Me.Label21, "Label21")
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Name = "Label21"
        '
        'Label20
        '
        resources.ApplyResources(Me.Label20, "Label20")
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Name = "Label20"
        '
        'Label19
        '
        resources.ApplyResources(Me.Label19, "Label19")
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Name = "Label19"
        '
        'GroupBox3
        '
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.Controls.Add(Me.Label56)
        Me.GroupBox3.Controls.Add(Me.Num_TyreSet)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.Label66)
        Me.GroupBox3.Controls.Add(Me.Chb_TankZeitFix)
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.Controls.Add(Me.Chb_PflichtFahrerW)
        Me.GroupBox3.Controls.Add(Me.Chb_PflichtReifenW)
        Me.GroupBox3.Controls.Add(Me.Chb_PflichtBStopp)
        Me.GroupBox3.Controls.Add(Me.Chb_TankenRennen)
        Me.GroupBox3.Controls.Add(Me.ChB_TrainingBStopp)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.Num_BStopplaenge)
        Me.GroupBox3.Controls.Add(Me.Num_PflBStopp)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        '
        'Label56
        '
        resources.ApplyResources(Me.Label56, "Label56")
        Me.Label56.Name = "Label56"
        '
        'Num_TyreSet
        '
        resources.ApplyResources(Me.Num_TyreSet, "Num_TyreSet")
        Me.Num_TyreSet.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Num_TyreSet.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Num_TyreSet.Name = "Num_TyreSet"
        Me.ToolTip_Server.SetToolTip(Me.Num_TyreSet, resources.GetString("Num_TyreSet.ToolTip"))
        Me.Num_TyreSet.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label9.Name = "Label9"
        '
        'Label66
        '
        resources.ApplyResources(Me.Label66, "Label66")
        Me.Label66.Name = "Label66"
        '
        'Chb_TankZeitFix
        '
        resources.ApplyResources(Me.Chb_TankZeitFix, "Chb_TankZeitFix")
        Me.Chb_TankZeitFix.Checked = True
        Me.Chb_TankZeitFix.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Chb_TankZeitFix.Name = "Chb_TankZeitFix"
        Me.Chb_TankZeitFix.UseVisualStyleBackColor = True
        '
        'Label17
        '
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label17.Name = "Label17"
        '
        'Chb_PflichtFahrerW
        '
        resources.ApplyResources(Me.Chb_PflichtFahrerW, "Chb_PflichtFahrerW")
        Me.Chb_PflichtFahrerW.Name = "Chb_PflichtFahrerW"
        Me.Chb_PflichtFahrerW.UseVisualStyleBackColor = True
        '
        'Chb_PflichtReifenW
        '
        resources.ApplyResources(Me.Chb_PflichtReifenW, "Chb_PflichtReifenW")
        Me.Chb_PflichtReifenW.Name = "Chb_PflichtReifenW"
        Me.Chb_PflichtReifenW.UseVisualStyleBackColor = True
        '
        'Chb_PflichtBStopp
        '
        resources.ApplyResources(Me.Chb_PflichtBStopp, "Chb_PflichtBStopp")
        Me.Chb_PflichtBStopp.Name = "Chb_PflichtBStopp"
        Me.Chb_PflichtBStopp.UseVisualStyleBackColor = True
        '
        'Chb_TankenRennen
        '
        resources.ApplyResources(Me.Chb_TankenRennen, "Chb_TankenRennen")
        Me.Chb_TankenRennen.Checked = True
        Me.Chb_TankenRennen.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Chb_TankenRennen.Name = "Chb_TankenRennen"
        Me.Chb_TankenRennen.UseVisualStyleBackColor = True
        '
        'ChB_TrainingBStopp
        '
        resources.ApplyResources(Me.ChB_TrainingBStopp, "ChB_TrainingBStopp")
        Me.ChB_TrainingBStopp.Checked = True
        Me.ChB_TrainingBStopp.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChB_TrainingBStopp.Name = "ChB_TrainingBStopp"
        Me.ChB_TrainingBStopp.UseVisualStyleBackColor = True
        '
        'Label16
        '
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.Name = "Label16"
        '
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.Name = "Label15"
        '
        'Num_BStopplaenge
        '
        resources.ApplyResources(Me.Num_BStopplaenge, "Num_BStopplaenge")
        Me.Num_BStopplaenge.Maximum = New Decimal(New Integer() {7200, 0, 0, 0})
        Me.Num_BStopplaenge.Name = "Num_BStopplaenge"
        Me.Num_BStopplaenge.Tag = "save"
        '
        'Num_PflBStopp
        '
        resources.ApplyResources(Me.Num_PflBStopp, "Num_PflBStopp")
        Me.Num_PflBStopp.Maximum = New Decimal(New Integer() {241, 0, 0, 0})
        Me.Num_PflBStopp.Name = "Num_PflBStopp"
        Me.Num_PflBStopp.Tag = "save"
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.Name = "Label14"
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.CarGroup5)
        Me.GroupBox20.Controls.Add(Me.CarGroup4)
        Me.GroupBox20.Controls.Add(Me.CarGroup3)
        Me.GroupBox20.Controls.Add(Me.CarGroup2)
        Me.GroupBox20.Controls.Add(Me.CarGroup1)
        Me.GroupBox20.Controls.Add(Me.Label53)
        resources.ApplyResources(Me.GroupBox20, "GroupBox20")
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.TabStop = False
        '
        'CarGroup5
        '
        resources.ApplyResources(Me.CarGroup5, "CarGroup5")
        Me.CarGroup5.Name = "CarGroup5"
        Me.CarGroup5.UseVisualStyleBackColor = True
        '
        'CarGroup4
        '
        resources.ApplyResources(Me.CarGroup4, "CarGroup4")
        Me.CarGroup4.Name = "CarGroup4"
        Me.CarGroup4.UseVisualStyleBackColor = True
        '
        'CarGroup3
        '
        resources.ApplyResources(Me.CarGroup3, "CarGroup3")
        Me.CarGroup3.Name = "CarGroup3"
        Me.CarGroup3.UseVisualStyleBackColor = True
        '
        'CarGroup2
        '
        resources.ApplyResources(Me.CarGroup2, "CarGroup2")
        Me.CarGroup2.Name = "CarGroup2"
        Me.CarGroup2.UseVisualStyleBackColor = True
        '
        'CarGroup1
        '
        resources.ApplyResources(Me.CarGroup1, "CarGroup1")
        Me.CarGroup1.Checked = True
        Me.CarGroup1.Name = "CarGroup1"
        Me.CarGroup1.TabStop = True
        Me.CarGroup1.UseVisualStyleBackColor = True
        '
        'Label53
        '
        resources.ApplyResources(Me.Label53, "Label53")
        Me.Label53.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label53.Name = "Label53"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.RButton_S3)
        Me.GroupBox8.Controls.Add(Me.Label2)
        Me.GroupBox8.Controls.Add(Me.Txt_Meta)
        Me.GroupBox8.Controls.Add(Me.RButton_S0)
        Me.GroupBox8.Controls.Add(Me.Label28)
        Me.GroupBox8.Controls.Add(Me.Label27)
        Me.GroupBox8.Controls.Add(Me.RButton_S2)
        Me.GroupBox8.Controls.Add(Me.RButton_S1)
        Me.GroupBox8.Controls.Add(Me.Chb_ErundeKurz)
        Me.GroupBox8.Controls.Add(Me.Chb_RaceRandom)
        Me.GroupBox8.Controls.Add(Me.comb_track)
        resources.ApplyResources(Me.GroupBox8, "GroupBox8")
        Me.GroupBox8.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.TabStop = False
        '
        'RButton_S3
        '
        resources.ApplyResources(Me.RButton_S3, "RButton_S3")
        Me.RButton_S3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RButton_S3.Name = "RButton_S3"
        Me.RButton_S3.UseVisualStyleBackColor = True
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Name = "Label2"
        '
        'Txt_Meta
        '
        resources.ApplyResources(Me.Txt_Meta, "Txt_Meta")
        Me.Txt_Meta.Name = "Txt_Meta"
        Me.ToolTip_Server.SetToolTip(Me.Txt_Meta, resources.GetString("Txt_Meta.ToolTip"))
        '
        'RButton_S0
        '
        resources.ApplyResources(Me.RButton_S0, "RButton_S0")
        Me.RButton_S0.Checked = True
        Me.RButton_S0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RButton_S0.Name = "RButton_S0"
        Me.RButton_S0.TabStop = True
        Me.RButton_S0.UseVisualStyleBackColor = True
        '
        'Label28
        '
        resources.ApplyResources(Me.Label28, "Label28")
        Me.Label28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label28.Name = "Label28"
        '
        'Label27
        '
        resources.ApplyResources(Me.Label27, "Label27")
        Me.Label27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label27.Name = "Label27"
        '
        'RButton_S2
        '
        resources.ApplyResources(Me.RButton_S2, "RButton_S2")
        Me.RButton_S2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RButton_S2.Name = "RButton_S2"
        Me.RButton_S2.UseVisualStyleBackColor = True
        '
        'RButton_S1
        '
        resources.ApplyResources(Me.RButton_S1, "RButton_S1")
        Me.RButton_S1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RButton_S1.Name = "RButton_S1"
        Me.RButton_S1.UseVisualStyleBackColor = True
        '
        'Chb_ErundeKurz
        '
        resources.ApplyResources(Me.Chb_ErundeKurz, "Chb_ErundeKurz")
        Me.Chb_ErundeKurz.Checked = True
        Me.Chb_ErundeKurz.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Chb_ErundeKurz.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chb_ErundeKurz.Name = "Chb_ErundeKurz"
        Me.ToolTip_Server.SetToolTip(Me.Chb_ErundeKurz, resources.GetString("Chb_ErundeKurz.ToolTip"))
        Me.Chb_ErundeKurz.UseVisualStyleBackColor = True
        '
        'Chb_RaceRandom
        '
        resources.ApplyResources(Me.Chb_RaceRandom, "Chb_RaceRandom")
        Me.Chb_RaceRandom.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chb_RaceRandom.Name = "Chb_RaceRandom"
        Me.ToolTip_Server.SetToolTip(Me.Chb_RaceRandom, resources.GetString("Chb_RaceRandom.ToolTip"))
        Me.Chb_RaceRandom.UseVisualStyleBackColor = True
        '
        'comb_track
        '
        Me.comb_track.DataSource = Me.ACCTracks
        Me.comb_track.DisplayMember = "Trackname"
        resources.ApplyResources(Me.comb_track, "comb_track")
        Me.comb_track.FormattingEnabled = True
        Me.comb_track.Name = "comb_track"
        Me.comb_track.Tag = ""
        Me.ToolTip_Server.SetToolTip(Me.comb_track, resources.GetString("comb_track.ToolTip"))
        Me.comb_track.ValueMember = "Track"
        '
        'ACCTracks
        '
        Me.ACCTracks.DataMember = "ACCTracks"
        Me.ACCTracks.DataSource = Me.DSet_Event
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Gruppe_Wetter)
        Me.TabPage2.Controls.Add(Me.GroupBox7)
        resources.ApplyResources(Me.TabPage2, "TabPage2")
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Gruppe_Wetter
        '
        Me.Gruppe_Wetter.Controls.Add(Me.cmbWeathrTransit)
        Me.Gruppe_Wetter.Controls.Add(Me.GroupBox24)
        Me.Gruppe_Wetter.Controls.Add(Me.GroupBox17)
        Me.Gruppe_Wetter.Controls.Add(Me.Label36)
        Me.Gruppe_Wetter.Controls.Add(Me.GroupBox16)
        Me.Gruppe_Wetter.Controls.Add(Me.CombTracksWeather)
        Me.Gruppe_Wetter.Controls.Add(Me.Label34)
        resources.ApplyResources(Me.Gruppe_Wetter, "Gruppe_Wetter")
        Me.Gruppe_Wetter.Name = "Gruppe_Wetter"
        Me.Gruppe_Wetter.TabStop = False
        '
        'cmbWeathrTransit
        '
        resources.ApplyResources(Me.cmbWeathrTransit, "cmbWeathrTransit")
        Me.cmbWeathrTransit.Name = "cmbWeathrTransit"
        Me.ToolTip_Server.SetToolTip(Me.cmbWeathrTransit, resources.GetString("cmbWeathrTransit.ToolTip"))
        Me.cmbWeathrTransit.UseVisualStyleBackColor = True
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(Me.Label73)
        Me.GroupBox24.Controls.Add(Me.vaccKlasse)
        Me.GroupBox24.Controls.Add(Me.Label74)
        Me.GroupBox24.Controls.Add(Me.vaccVariation)
        Me.GroupBox24.Controls.Add(Me.Label75)
        Me.GroupBox24.Controls.Add(Me.vaccRain)
        Me.GroupBox24.Controls.Add(Me.Label76)
        Me.GroupBox24.Controls.Add(Me.vaccClouds)
        Me.GroupBox24.Controls.Add(Me.Label77)
        Me.GroupBox24.Controls.Add(Me.vaccTemp)
        resources.ApplyResources(Me.GroupBox24, "GroupBox24")
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.TabStop = False
        Me.ToolTip_Server.SetToolTip(Me.GroupBox24, resources.GetString("GroupBox24.ToolTip"))
        '
        'Label73
        '
        resources.ApplyResources(Me.Label73, "Label73")
        Me.Label73.Name = "Label73"
        '
        'vaccKlasse
        '
        resources.ApplyResources(Me.vaccKlasse, "vaccKlasse")
        Me.vaccKlasse.ForeColor = System.Drawing.SystemColors.ControlText
        Me.vaccKlasse.Name = "vaccKlasse"
        '
        'Label74
        '
        resources.ApplyResources(Me.Label74, "Label74")
        Me.Label74.Name = "Label74"
        '
        'vaccVariation
        '
        resources.ApplyResources(Me.vaccVariation, "vaccVariation")
        Me.vaccVariation.Name = "vaccVariation"
        '
        'Label75
        '
        resources.ApplyResources(Me.Label75, "Label75")
        Me.Label75.Name = "Label75"
        '
        'vaccRain
        '
        resources.ApplyResources(Me.vaccRain, "vaccRain")
        Me.vaccRain.Name = "vaccRain"
        '
        'Label76
        '
        resources.ApplyResources(Me.Label76, "Label76")
        Me.Label76.Name = "Label76"
        '
        'vaccClouds
        '
        resources.ApplyResources(Me.vaccClouds, "vaccClouds")
        Me.vaccClouds.Name = "vaccClouds"
        '
        'Label77
        '
        resources.ApplyResources(Me.Label77, "Label77")
        Me.Label77.Name = "Label77"
        '
        'vaccTemp
        '
        resources.ApplyResources(Me.vaccTemp, "vaccTemp")
        Me.vaccTemp.Name = "vaccTemp"
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.Panel1)
        Me.GroupBox17.Controls.Add(Me.Label50)
        Me.GroupBox17.Controls.Add(Me.viewShower)
        Me.GroupBox17.Controls.Add(Me.Label64)
        Me.GroupBox17.Controls.Add(Me.txtDateTime)
        Me.GroupBox17.Controls.Add(Me.Label44)
        Me.GroupBox17.Controls.Add(Me.viewNiederGesamt)
        Me.GroupBox17.Controls.Add(Me.Label45)
        Me.GroupBox17.Controls.Add(Me.cmbKarte)
        Me.GroupBox17.Controls.Add(Me.viewRainProbability)
        Me.GroupBox17.Controls.Add(Me.Label62)
        Me.GroupBox17.Controls.Add(Me.viewPressure)
        Me.GroupBox17.Controls.Add(Me.Label63)
        Me.GroupBox17.Controls.Add(Me.lviewHumity)
        Me.GroupBox17.Controls.Add(Me.Label68)
        Me.GroupBox17.Controls.Add(Me.Label69)
        Me.GroupBox17.Controls.Add(Me.Label70)
        Me.GroupBox17.Controls.Add(Me.viewRain)
        Me.GroupBox17.Controls.Add(Me.viewTrack)
        Me.GroupBox17.Controls.Add(Me.viewWolken)
        Me.GroupBox17.Controls.Add(Me.viewTemp)
        resources.ApplyResources(Me.GroupBox17, "GroupBox17")
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.pbTrackImage)
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Name = "Panel1"
        '
        'pbTrackImage
        '
        Me.pbTrackImage.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.pbTrackImage, "pbTrackImage")
        Me.pbTrackImage.Name = "pbTrackImage"
        Me.pbTrackImage.TabStop = False
        '
        'Label50
        '
        resources.ApplyResources(Me.Label50, "Label50")
        Me.Label50.Name = "Label50"
        '
        'viewShower
        '
        resources.ApplyResources(Me.viewShower, "viewShower")
        Me.viewShower.Name = "viewShower"
        '
        'Label64
        '
        resources.ApplyResources(Me.Label64, "Label64")
        Me.Label64.Name = "Label64"
        '
        'txtDateTime
        '
        resources.ApplyResources(Me.txtDateTime, "txtDateTime")
        Me.txtDateTime.Name = "txtDateTime"
        Me.ToolTip_Server.SetToolTip(Me.txtDateTime, resources.GetString("txtDateTime.ToolTip"))
        '
        'Label44
        '
        resources.ApplyResources(Me.Label44, "Label44")
        Me.Label44.Name = "Label44"
        '
        'viewNiederGesamt
        '
        resources.ApplyResources(Me.viewNiederGesamt, "viewNiederGesamt")
        Me.viewNiederGesamt.Name = "viewNiederGesamt"
        '
        'Label45
        '
        resources.ApplyResources(Me.Label45, "Label45")
        Me.Label45.Name = "Label45"
        '
        'cmbKarte
        '
        resources.ApplyResources(Me.cmbKarte, "cmbKarte")
        Me.cmbKarte.Name = "cmbKarte"
        Me.ToolTip_Server.SetToolTip(Me.cmbKarte, resources.GetString("cmbKarte.ToolTip"))
        Me.cmbKarte.UseVisualStyleBackColor = True
        '
        'viewRainProbability
        '
        resources.ApplyResources(Me.viewRainProbability, "viewRainProbability")
        Me.viewRainProbability.Name = "viewRainProbability"
        '
        'Label62
        '
        resources.ApplyResources(Me.Label62, "Label62")
        Me.Label62.Name = "Label62"
        '
        'viewPressure
        '
        resources.ApplyResources(Me.viewPressure, "viewPressure")
        Me.viewPressure.Name = "viewPressure"
        '
        'Label63
        '
        resources.ApplyResources(Me.Label63, "Label63")
        Me.Label63.Name = "Label63"
        '
        'lviewHumity
        '
        resources.ApplyResources(Me.lviewHumity, "lviewHumity")
        Me.lviewHumity.Name = "lviewHumity"
        '
        'Label68
        '
        resources.ApplyResources(Me.Label68, "Label68")
        Me.Label68.Name = "Label68"
        '
        'Label69
        '
        resources.ApplyResources(Me.Label69, "Label69")
        Me.Label69.Name = "Label69"
        '
        'Label70
        '
        resources.ApplyResources(Me.Label70, "Label70")
        Me.Label70.Name = "Label70"
        '
        'viewRain
        '
        resources.ApplyResources(Me.viewRain, "viewRain")
        Me.viewRain.Name = "viewRain"
        '
        'viewTrack
        '
        resources.ApplyResources(Me.viewTrack, "viewTrack")
        Me.viewTrack.ForeColor = System.Drawing.Color.MediumBlue
        Me.viewTrack.Name = "viewTrack"
        '
        'viewWolken
        '
        resources.ApplyResources(Me.viewWolken, "viewWolken")
        Me.viewWolken.Name = "viewWolken"
        '
        'viewTemp
        '
        resources.ApplyResources(Me.viewTemp, "viewTemp")
        Me.viewTemp.Name = "viewTemp"
        '
        'Label36
        '
        resources.ApplyResources(Me.Label36, "Label36")
        Me.Label36.Name = "Label36"
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.combRaceTime)
        Me.GroupBox16.Controls.Add(Me.Label35)
        Me.GroupBox16.Controls.Add(Me.Label37)
        Me.GroupBox16.Controls.Add(Me.combTime)
        Me.GroupBox16.Controls.Add(Me.Label41)
        Me.GroupBox16.Controls.Add(Me.combTag)
        Me.GroupBox16.Controls.Add(Me.cmbWetterAbruf)
        Me.GroupBox16.Controls.Add(Me.cmbDatenAbruf)
        resources.ApplyResources(Me.GroupBox16, "GroupBox16")
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.TabStop = False
        '
        'combRaceTime
        '
        Me.combRaceTime.FormattingEnabled = True
        resources.ApplyResources(Me.combRaceTime, "combRaceTime")
        Me.combRaceTime.Name = "combRaceTime"
        Me.ToolTip_Server.SetToolTip(Me.combRaceTime, resources.GetString("combRaceTime.ToolTip"))
        '
        'Label35
        '
        resources.ApplyResources(Me.Label35, "Label35")
        Me.Label35.Name = "Label35"
        '
        'Label37
        '
        resources.ApplyResources(Me.Label37, "Label37")
        Me.Label37.Name = "Label37"
        '
        'combTime
        '
        Me.combTime.FormattingEnabled = True
        resources.ApplyResources(Me.combTime, "combTime")
        Me.combTime.Name = "combTime"
        Me.ToolTip_Server.SetToolTip(Me.combTime, resources.GetString("combTime.ToolTip"))
        '
        'Label41
        '
        resources.ApplyResources(Me.Label41, "Label41")
        Me.Label41.Name = "Label41"
        '
        'combTag
        '
        Me.combTag.FormattingEnabled = True
        resources.ApplyResources(Me.combTag, "combTag")
        Me.combTag.Name = "combTag"
        Me.ToolTip_Server.SetToolTip(Me.combTag, resources.GetString("combTag.ToolTip"))
        '
        'cmbWetterAbruf
        '
        resources.ApplyResources(Me.cmbWetterAbruf, "cmbWetterAbruf")
        Me.cmbWetterAbruf.Name = "cmbWetterAbruf"
        Me.ToolTip_Server.SetToolTip(Me.cmbWetterAbruf, resources.GetString("cmbWetterAbruf.ToolTip"))
        Me.cmbWetterAbruf.UseVisualStyleBackColor = True
        '
        'cmbDatenAbruf
        '
        resources.ApplyResources(Me.cmbDatenAbruf, "cmbDatenAbruf")
        Me.cmbDatenAbruf.Name = "cmbDatenAbruf"
        Me.ToolTip_Server.SetToolTip(Me.cmbDatenAbruf, resources.GetString("cmbDatenAbruf.ToolTip"))
        Me.cmbDatenAbruf.UseVisualStyleBackColor = True
        '
        'CombTracksWeather
        '
        Me.CombTracksWeather.FormattingEnabled = True
        resources.ApplyResources(Me.CombTracksWeather, "CombTracksWeather")
        Me.CombTracksWeather.Name = "CombTracksWeather"
        Me.ToolTip_Server.SetToolTip(Me.CombTracksWeather, resources.GetString("CombTracksWeather.ToolTip"))
        '
        'Label34
        '
        resources.ApplyResources(Me.Label34, "Label34")
        Me.Label34.BackColor = System.Drawing.SystemColors.Window
        Me.Label34.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label34.Name = "Label34"
        '
        'GroupBox7
        '
        resources.ApplyResources(Me.GroupBox7, "GroupBox7")
        Me.GroupBox7.Controls.Add(Me.GroupBox26)
        Me.GroupBox7.Controls.Add(Me.GroupBox25)
        Me.GroupBox7.Controls.Add(Me.GroupBox22)
        Me.GroupBox7.Controls.Add(Me.GroupBox21)
        Me.GroupBox7.Controls.Add(Me.Chb_GripStop)
        Me.GroupBox7.Controls.Add(Me.Chb_RainStop)
        Me.GroupBox7.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.TabStop = False
        '
        'GroupBox26
        '
        Me.GroupBox26.Controls.Add(Me.PictureBox8)
        Me.GroupBox26.Controls.Add(Me.PictureBox7)
        Me.GroupBox26.Controls.Add(Me.PictureBox6)
        Me.GroupBox26.Controls.Add(Me.Label_Zufall)
        Me.GroupBox26.Controls.Add(Me.TrackBar_Zufall)
        Me.GroupBox26.Controls.Add(Me.Label40)
        resources.ApplyResources(Me.GroupBox26, "GroupBox26")
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        resources.ApplyResources(Me.PictureBox8, "PictureBox8")
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.Yellow
        resources.ApplyResources(Me.PictureBox7, "PictureBox7")
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        resources.ApplyResources(Me.PictureBox6, "PictureBox6")
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.TabStop = False
        '
        'Label_Zufall
        '
        resources.ApplyResources(Me.Label_Zufall, "Label_Zufall")
        Me.Label_Zufall.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_Zufall.Name = "Label_Zufall"
        '
        'TrackBar_Zufall
        '
        resources.ApplyResources(Me.TrackBar_Zufall, "TrackBar_Zufall")
        Me.TrackBar_Zufall.BackColor = System.Drawing.SystemColors.Window
        Me.TrackBar_Zufall.LargeChange = 10
        Me.TrackBar_Zufall.Name = "TrackBar_Zufall"
        Me.ToolTip_Server.SetToolTip(Me.TrackBar_Zufall, resources.GetString("TrackBar_Zufall.ToolTip"))
        '
        'Label40
        '
        resources.ApplyResources(Me.Label40, "Label40")
        Me.Label40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label40.Name = "Label40"
        '
        'GroupBox25
        '
        Me.GroupBox25.Controls.Add(Me.PictureBox13)
        Me.GroupBox25.Controls.Add(Me.PictureBox12)
        Me.GroupBox25.Controls.Add(Me.PictureBox11)
        Me.GroupBox25.Controls.Add(Me.PictureBox10)
        Me.GroupBox25.Controls.Add(Me.PictureBox9)
        Me.GroupBox25.Controls.Add(Me.Label_Rain)
        Me.GroupBox25.Controls.Add(Me.TrackBar_Rain)
        Me.GroupBox25.Controls.Add(Me.Label42)
        resources.ApplyResources(Me.GroupBox25, "GroupBox25")
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.TabStop = False
        '
        'PictureBox13
        '
        resources.ApplyResources(Me.PictureBox13, "PictureBox13")
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.TabStop = False
        '
        'PictureBox12
        '
        resources.ApplyResources(Me.PictureBox12, "PictureBox12")
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.TabStop = False
        '
        'PictureBox11
        '
        resources.ApplyResources(Me.PictureBox11, "PictureBox11")
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.TabStop = False
        '
        'PictureBox10
        '
        resources.ApplyResources(Me.PictureBox10, "PictureBox10")
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.TabStop = False
        '
        'PictureBox9
        '
        resources.ApplyResources(Me.PictureBox9, "PictureBox9")
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.TabStop = False
        '
        'Label_Rain
        '
        resources.ApplyResources(Me.Label_Rain, "Label_Rain")
        Me.Label_Rain.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_Rain.Name = "Label_Rain"
        '
        'TrackBar_Rain
        '
        resources.ApplyResources(Me.TrackBar_Rain, "TrackBar_Rain")
        Me.TrackBar_Rain.BackColor = System.Drawing.SystemColors.Window
        Me.TrackBar_Rain.LargeChange = 10
        Me.TrackBar_Rain.Maximum = 1000
        Me.TrackBar_Rain.Name = "TrackBar_Rain"
        Me.TrackBar_Rain.TickFrequency = 10
        Me.ToolTip_Server.SetToolTip(Me.TrackBar_Rain, resources.GetString("TrackBar_Rain.ToolTip"))
        '
        'Label42
        '
        resources.ApplyResources(Me.Label42, "Label42")
        Me.Label42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label42.Name = "Label42"
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.Label_Wolken)
        Me.GroupBox22.Controls.Add(Me.TrackBar_Clouds)
        Me.GroupBox22.Controls.Add(Me.Label43)
        resources.ApplyResources(Me.GroupBox22, "GroupBox22")
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.TabStop = False
        '
        'Label_Wolken
        '
        resources.ApplyResources(Me.Label_Wolken, "Label_Wolken")
        Me.Label_Wolken.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_Wolken.Name = "Label_Wolken"
        '
        'TrackBar_Clouds
        '
        resources.ApplyResources(Me.TrackBar_Clouds, "TrackBar_Clouds")
        Me.TrackBar_Clouds.BackColor = System.Drawing.SystemColors.Window
        Me.TrackBar_Clouds.LargeChange = 10
        Me.TrackBar_Clouds.Maximum = 1000
        Me.TrackBar_Clouds.Name = "TrackBar_Clouds"
        Me.TrackBar_Clouds.TickFrequency = 10
        Me.ToolTip_Server.SetToolTip(Me.TrackBar_Clouds, resources.GetString("TrackBar_Clouds.ToolTip"))
        '
        'Label43
        '
        resources.ApplyResources(Me.Label43, "Label43")
        Me.Label43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label43.Name = "Label43"
        '
        'GroupBox21
        '
        Me.GroupBox21.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox21.Controls.Add(Me.Label_Temp)
        Me.GroupBox21.Controls.Add(Me.TrackBar_ATemp)
        Me.GroupBox21.Controls.Add(Me.Label39)
        resources.ApplyResources(Me.GroupBox21, "GroupBox21")
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.TabStop = False
        '
        'Label_Temp
        '
        resources.ApplyResources(Me.Label_Temp, "Label_Temp")
        Me.Label_Temp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_Temp.Name = "Label_Temp"
        '
        'TrackBar_ATemp
        '
        resources.ApplyResources(Me.TrackBar_ATemp, "TrackBar_ATemp")
        Me.TrackBar_ATemp.BackColor = System.Drawing.SystemColors.Window
        Me.TrackBar_ATemp.LargeChange = 10
        Me.TrackBar_ATemp.Maximum = 60
        Me.TrackBar_ATemp.Name = "TrackBar_ATemp"
        Me.ToolTip_Server.SetToolTip(Me.TrackBar_ATemp, resources.GetString("TrackBar_ATemp.ToolTip"))
        Me.TrackBar_ATemp.Value = 20
        '
        'Label39
        '
        resources.ApplyResources(Me.Label39, "Label39")
        Me.Label39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label39.Name = "Label39"
        '
        'Chb_GripStop
        '
        resources.ApplyResources(Me.Chb_GripStop, "Chb_GripStop")
        Me.Chb_GripStop.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Chb_GripStop.Name = "Chb_GripStop"
        Me.ToolTip_Server.SetToolTip(Me.Chb_GripStop, resources.GetString("Chb_GripStop.ToolTip"))
        Me.Chb_GripStop.UseVisualStyleBackColor = True
        '
        'Chb_RainStop
        '
        resources.ApplyResources(Me.Chb_RainStop, "Chb_RainStop")
        Me.Chb_RainStop.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Chb_RainStop.Name = "Chb_RainStop"
        Me.ToolTip_Server.SetToolTip(Me.Chb_RainStop, resources.GetString("Chb_RainStop.ToolTip"))
        Me.Chb_RainStop.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Controls.Add(Me.ListBox1)
        Me.GroupBox2.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'ListBox1
        '
        resources.ApplyResources(Me.ListBox1, "ListBox1")
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.ToolTip_Server.SetToolTip(Me.ListBox1, resources.GetString("ListBox1.ToolTip"))
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox31)
        Me.TabPage1.Controls.Add(Me.GroupBox30)
        Me.TabPage1.Controls.Add(Me.Chb_FTPDownloadaktiv)
        Me.TabPage1.Controls.Add(Me.GroupBox9)
        Me.TabPage1.Controls.Add(Me.GroupBox27)
        Me.TabPage1.Controls.Add(Me.Txt_FtpInfo)
        Me.TabPage1.Controls.Add(Me.GroupBox10)
        Me.TabPage1.Controls.Add(Me.Chb_FTPUploadaktiv)
        Me.TabPage1.Controls.Add(Me.ListBox6)
        resources.ApplyResources(Me.TabPage1, "TabPage1")
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox31
        '
        Me.GroupBox31.Controls.Add(Me.Label60)
        Me.GroupBox31.Controls.Add(Me.RB_FTPdownload)
        Me.GroupBox31.Controls.Add(Me.RB_FTPupload)
        resources.ApplyResources(Me.GroupBox31, "GroupBox31")
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.TabStop = False
        '
        'Label60
        '
        resources.ApplyResources(Me.Label60, "Label60")
        Me.Label60.BackColor = System.Drawing.SystemColors.Window
        Me.Label60.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label60.Name = "Label60"
        '
        'RB_FTPdownload
        '
        resources.ApplyResources(Me.RB_FTPdownload, "RB_FTPdownload")
        Me.RB_FTPdownload.Name = "RB_FTPdownload"
        Me.RB_FTPdownload.UseVisualStyleBackColor = True
        '
        'RB_FTPupload
        '
        resources.ApplyResources(Me.RB_FTPupload, "RB_FTPupload")
        Me.RB_FTPupload.Checked = True
        Me.RB_FTPupload.Name = "RB_FTPupload"
        Me.RB_FTPupload.TabStop = True
        Me.RB_FTPupload.UseVisualStyleBackColor = True
        '
        'GroupBox30
        '
        Me.GroupBox30.Controls.Add(Me.PB_FTPstatColor)
        Me.GroupBox30.Controls.Add(Me.Lab_FTPStatus)
        Me.GroupBox30.Controls.Add(Me.pbar_FTPStatus)
        resources.ApplyResources(Me.GroupBox30, "GroupBox30")
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.TabStop = False
        '
        'PB_FTPstatColor
        '
        resources.ApplyResources(Me.PB_FTPstatColor, "PB_FTPstatColor")
        Me.PB_FTPstatColor.Name = "PB_FTPstatColor"
        Me.PB_FTPstatColor.TabStop = False
        '
        'Lab_FTPStatus
        '
        resources.ApplyResources(Me.Lab_FTPStatus, "Lab_FTPStatus")
        Me.Lab_FTPStatus.Name = "Lab_FTPStatus"
        '
        'pbar_FTPStatus
        '
        resources.ApplyResources(Me.pbar_FTPStatus, "pbar_FTPStatus")
        Me.pbar_FTPStatus.Name = "pbar_FTPStatus"
        '
        'Chb_FTPDownloadaktiv
        '
        resources.ApplyResources(Me.Chb_FTPDownloadaktiv, "Chb_FTPDownloadaktiv")
        Me.Chb_FTPDownloadaktiv.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chb_FTPDownloadaktiv.Name = "Chb_FTPDownloadaktiv"
        Me.Chb_FTPDownloadaktiv.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label46)
        Me.GroupBox9.Controls.Add(Me.Chb_AssistR)
        Me.GroupBox9.Controls.Add(Me.Chb_Cars)
        Me.GroupBox9.Controls.Add(Me.Chb_BopListe)
        Me.GroupBox9.Controls.Add(Me.Chb_EventRules)
        Me.GroupBox9.Controls.Add(Me.Chb_Entry)
        Me.GroupBox9.Controls.Add(Me.Chb_Events)
        Me.GroupBox9.Controls.Add(Me.Chb_Settings)
        Me.GroupBox9.Controls.Add(Me.Chb_Config)
        Me.GroupBox9.Controls.Add(Me.Chb_Accs)
        resources.ApplyResources(Me.GroupBox9, "GroupBox9")
        Me.GroupBox9.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.TabStop = False
        '
        'Label46
        '
        resources.ApplyResources(Me.Label46, "Label46")
        Me.Label46.ForeColor = System.Drawing.Color.Black
        Me.Label46.Name = "Label46"
        '
        'Chb_AssistR
        '
        resources.ApplyResources(Me.Chb_AssistR, "Chb_AssistR")
        Me.Chb_AssistR.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Chb_AssistR.Name = "Chb_AssistR"
        Me.Chb_AssistR.UseVisualStyleBackColor = True
        '
        'Chb_Cars
        '
        resources.ApplyResources(Me.Chb_Cars, "Chb_Cars")
        Me.Chb_Cars.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chb_Cars.Name = "Chb_Cars"
        Me.Chb_Cars.UseVisualStyleBackColor = True
        '
        'Chb_BopListe
        '
        resources.ApplyResources(Me.Chb_BopListe, "Chb_BopListe")
        Me.Chb_BopListe.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chb_BopListe.Name = "Chb_BopListe"
        Me.Chb_BopListe.UseVisualStyleBackColor = True
        '
        'Chb_EventRules
        '
        resources.ApplyResources(Me.Chb_EventRules, "Chb_EventRules")
        Me.Chb_EventRules.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chb_EventRules.Name = "Chb_EventRules"
        Me.Chb_EventRules.UseVisualStyleBackColor = True
        '
        'Chb_Entry
        '
        resources.ApplyResources(Me.Chb_Entry, "Chb_Entry")
        Me.Chb_Entry.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chb_Entry.Name = "Chb_Entry"
        Me.Chb_Entry.UseVisualStyleBackColor = True
        '
        'Chb_Events
        '
        resources.ApplyResources(Me.Chb_Events, "Chb_Events")
        Me.Chb_Events.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chb_Events.Name = "Chb_Events"
        Me.Chb_Events.UseVisualStyleBackColor = True
        '
        'Chb_Settings
        '
        resources.ApplyResources(Me.Chb_Settings, "Chb_Settings")
        Me.Chb_Settings.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chb_Settings.Name = "Chb_Settings"
        Me.Chb_Settings.UseVisualStyleBackColor = True
        '
        'Chb_Config
        '
        resources.ApplyResources(Me.Chb_Config, "Chb_Config")
        Me.Chb_Config.ForeColor = System.Drawing.Color.Red
        Me.Chb_Config.Name = "Chb_Config"
        Me.Chb_Config.UseVisualStyleBackColor = True
        '
        'Chb_Accs
        '
        resources.ApplyResources(Me.Chb_Accs, "Chb_Accs")
        Me.Chb_Accs.ForeColor = System.Drawing.Color.Red
        Me.Chb_Accs.Name = "Chb_Accs"
        Me.Chb_Accs.UseVisualStyleBackColor = True
        '
        'GroupBox27
        '
        Me.GroupBox27.Controls.Add(Me.Label49)
        Me.GroupBox27.Controls.Add(Me.Label47)
        Me.GroupBox27.Controls.Add(Me.Chb_dl_AssistR)
        Me.GroupBox27.Controls.Add(Me.Chb_dl_Cars)
        Me.GroupBox27.Controls.Add(Me.Chb_dl_BopListe)
        Me.GroupBox27.Controls.Add(Me.Chb_dl_EventRules)
        Me.GroupBox27.Controls.Add(Me.Chb_dl_Entry)
        Me.GroupBox27.Controls.Add(Me.Chb_dl_Events)
        Me.GroupBox27.Controls.Add(Me.Chb_dl_Settings)
        Me.GroupBox27.Controls.Add(Me.Chb_dl_Config)
        resources.ApplyResources(Me.GroupBox27, "GroupBox27")
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.TabStop = False
        '
        'Label49
        '
        resources.ApplyResources(Me.Label49, "Label49")
        Me.Label49.Name = "Label49"
        '
        'Label47
        '
        resources.ApplyResources(Me.Label47, "Label47")
        Me.Label47.BackColor = System.Drawing.SystemColors.Window
        Me.Label47.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label47.Name = "Label47"
        '
        'Chb_dl_AssistR
        '
        resources.ApplyResources(Me.Chb_dl_AssistR, "Chb_dl_AssistR")
        Me.Chb_dl_AssistR.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Chb_dl_AssistR.Name = "Chb_dl_AssistR"
        Me.Chb_dl_AssistR.UseVisualStyleBackColor = True
        '
        'Chb_dl_Cars
        '
        resources.ApplyResources(Me.Chb_dl_Cars, "Chb_dl_Cars")
        Me.Chb_dl_Cars.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chb_dl_Cars.Name = "Chb_dl_Cars"
        Me.Chb_dl_Cars.UseVisualStyleBackColor = True
        '
        'Chb_dl_BopListe
        '
        resources.ApplyResources(Me.Chb_dl_BopListe, "Chb_dl_BopListe")
        Me.Chb_dl_BopListe.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chb_dl_BopListe.Name = "Chb_dl_BopListe"
        Me.Chb_dl_BopListe.UseVisualStyleBackColor = True
        '
        'Chb_dl_EventRules
        '
        resources.ApplyResources(Me.Chb_dl_EventRules, "Chb_dl_EventRules")
        Me.Chb_dl_EventRules.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chb_dl_EventRules.Name = "Chb_dl_EventRules"
        Me.Chb_dl_EventRules.UseVisualStyleBackColor = True
        '
        'Chb_dl_Entry
        '
        resources.ApplyResources(Me.Chb_dl_Entry, "Chb_dl_Entry")
        Me.Chb_dl_Entry.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chb_dl_Entry.Name = "Chb_dl_Entry"
        Me.Chb_dl_Entry.UseVisualStyleBackColor = True
        '
        'Chb_dl_Events
        '
        resources.ApplyResources(Me.Chb_dl_Events, "Chb_dl_Events")
        Me.Chb_dl_Events.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chb_dl_Events.Name = "Chb_dl_Events"
        Me.Chb_dl_Events.UseVisualStyleBackColor = True
        '
        'Chb_dl_Settings
        '
        resources.ApplyResources(Me.Chb_dl_Settings, "Chb_dl_Settings")
        Me.Chb_dl_Settings.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chb_dl_Settings.Name = "Chb_dl_Settings"
        Me.Chb_dl_Settings.UseVisualStyleBackColor = True
        '
        'Chb_dl_Config
        '
        resources.ApplyResources(Me.Chb_dl_Config, "Chb_dl_Config")
        Me.Chb_dl_Config.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chb_dl_Config.Name = "Chb_dl_Config"
        Me.Chb_dl_Config.UseVisualStyleBackColor = True
        '
        'Txt_FtpInfo
        '
        resources.ApplyResources(Me.Txt_FtpInfo, "Txt_FtpInfo")
        Me.Txt_FtpInfo.Name = "Txt_FtpInfo"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Chb_FtpDelLeaderboard)
        Me.GroupBox10.Controls.Add(Me.Chb_FtpLeaderBoard)
        resources.ApplyResources(Me.GroupBox10, "GroupBox10")
        Me.GroupBox10.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.TabStop = False
        '
        'Chb_FtpDelLeaderboard
        '
        resources.ApplyResources(Me.Chb_FtpDelLeaderboard, "Chb_FtpDelLeaderboard")
        Me.Chb_FtpDelLeaderboard.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chb_FtpDelLeaderboard.Name = "Chb_FtpDelLeaderboard"
        Me.ToolTip_Server.SetToolTip(Me.Chb_FtpDelLeaderboard, resources.GetString("Chb_FtpDelLeaderboard.ToolTip"))
        Me.Chb_FtpDelLeaderboard.UseVisualStyleBackColor = True
        '
        'Chb_FtpLeaderBoard
        '
        resources.ApplyResources(Me.Chb_FtpLeaderBoard, "Chb_FtpLeaderBoard")
        Me.Chb_FtpLeaderBoard.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chb_FtpLeaderBoard.Name = "Chb_FtpLeaderBoard"
        Me.Chb_FtpLeaderBoard.UseVisualStyleBackColor = True
        '
        'Chb_FTPUploadaktiv
        '
        resources.ApplyResources(Me.Chb_FTPUploadaktiv, "Chb_FTPUploadaktiv")
        Me.Chb_FTPUploadaktiv.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chb_FTPUploadaktiv.Name = "Chb_FTPUploadaktiv"
        Me.Chb_FTPUploadaktiv.UseVisualStyleBackColor = True
        '
        'ListBox6
        '
        Me.ListBox6.FormattingEnabled = True
        resources.ApplyResources(Me.ListBox6, "ListBox6")
        Me.ListBox6.Name = "ListBox6"
        '
        'Cmd_setsave
        '
        resources.ApplyResources(Me.Cmd_setsave, "Cmd_setsave")
        Me.Cmd_setsave.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Cmd_setsave.Name = "Cmd_setsave"
        Me.ToolTip_Server.SetToolTip(Me.Cmd_setsave, resources.GetString("Cmd_setsave.ToolTip"))
        Me.Cmd_setsave.UseVisualStyleBackColor = True
        '
        'cmd_start
        '
        Me.cmd_start.BackColor = System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(182, Byte), Integer))
        resources.ApplyResources(Me.cmd_start, "cmd_start")
        Me.cmd_start.Name = "cmd_start"
        Me.ToolTip_Server.SetToolTip(Me.cmd_start, resources.GetString("cmd_start.ToolTip"))
        Me.cmd_start.UseVisualStyleBackColor = False
        '
        'Cmd_FtpStart
        '
        Me.Cmd_FtpStart.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(186, Byte), Integer), CType(CType(224, Byte), Integer))
        resources.ApplyResources(Me.Cmd_FtpStart, "Cmd_FtpStart")
        Me.Cmd_FtpStart.Name = "Cmd_FtpStart"
        Me.ToolTip_Server.SetToolTip(Me.Cmd_FtpStart, resources.GetString("Cmd_FtpStart.ToolTip"))
        Me.Cmd_FtpStart.UseVisualStyleBackColor = False
        '
        'ToolTip_Server
        '
        Me.ToolTip_Server.AutomaticDelay = 100
        Me.ToolTip_Server.AutoPopDelay = 5000
        Me.ToolTip_Server.InitialDelay = 100
        Me.ToolTip_Server.ReshowDelay = 20
        '
        'cmd_stopp
        '
        Me.cmd_stopp.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.cmd_stopp, "cmd_stopp")
        Me.cmd_stopp.Name = "cmd_stopp"
        Me.ToolTip_Server.SetToolTip(Me.cmd_stopp, resources.GetString("cmd_stopp.ToolTip"))
        Me.cmd_stopp.UseVisualStyleBackColor = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'ACCTracksTA
        '
        Me.ACCTracksTA.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.ACCTracksTA = Me.ACCTracksTA
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.UpdateOrder = AccServerManagerVX.DSet_EventTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        Me.Timer2.Interval = 30000
        '
        'Form_Server
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.cmd_stopp)
        Me.Controls.Add(Me.Cmd_FtpStart)
        Me.Controls.Add(Me.cmd_start)
        Me.Controls.Add(Me.Cmd_setsave)
        Me.Controls.Add(Me.TabControl1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_Server"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        Me.GroupBox29.ResumeLayout(False)
        Me.GroupBox29.PerformLayout()
        Me.GroupBox28.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.Rating.ResumeLayout(False)
        Me.Rating.PerformLayout()
        CType(Me.TrackBar_TrackM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_Safety, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_RaceCraft, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        CType(Me.Num_StabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Num_Maxclients, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Num_MaxCarSlots, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        CType(Me.Grid_Events, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindEvent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSet_Event, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.Num_MaxFahrzeitEinzeln, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Num_MaxFahrzeit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Num_MaxAnzFahrer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.Num_WaitRennWE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Num_sstartuiz, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Num_raceoverz, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Num_QualifyTime, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.Num_TyreSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Num_BStopplaenge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Num_PflBStopp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.ACCTracks, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.Gruppe_Wetter.ResumeLayout(False)
        Me.Gruppe_Wetter.PerformLayout()
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox24.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        CType(Me.pbTrackImage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox26.ResumeLayout(False)
        Me.GroupBox26.PerformLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_Zufall, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox25.PerformLayout()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_Rain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        CType(Me.TrackBar_Clouds, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        CType(Me.TrackBar_ATemp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBox31.ResumeLayout(False)
        Me.GroupBox31.PerformLayout()
        Me.GroupBox30.ResumeLayout(False)
        Me.GroupBox30.PerformLayout()
        CType(Me.PB_FTPstatColor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox27.ResumeLayout(False)
        Me.GroupBox27.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
