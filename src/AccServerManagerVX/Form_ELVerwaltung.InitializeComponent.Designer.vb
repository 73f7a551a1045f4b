Namespace AccServerManagerVX
Partial Class Form_ELVerwaltung
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ENameLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_ELVerwaltung))
        Dim EBeschreibungLabel As System.Windows.Forms.Label
        Dim SteamIDLabel As System.Windows.Forms.Label
        Dim KurzLabel As System.Windows.Forms.Label
        Dim VornameLabel As System.Windows.Forms.Label
        Dim NachnameLabel As System.Windows.Forms.Label
        Dim NationLabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel13 = New System.Windows.Forms.TableLayoutPanel()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Txt_EName = New System.Windows.Forms.TextBox()
        Me.DEntrylist = New System.Windows.Forms.BindingSource(Me.components)
        Me.DSet_EList = New AccServerManagerVX.DSet_EList()
        Me.Chb_ForceEL = New System.Windows.Forms.CheckBox()
        Me.Txt_EBeschreibung = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DEntrylistDataGridView = New System.Windows.Forms.DataGridView()
        Me.ENameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EBeschreibungDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ForceELDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.IDBoPDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IDDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Lab_FahrerAnzahl = New System.Windows.Forms.Label()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Comb_DNation = New System.Windows.Forms.ComboBox()
        Me.DFahrer = New System.Windows.Forms.BindingSource(Me.components)
        Me.DNation = New System.Windows.Forms.BindingSource(Me.components)
        Me.Txt_SteamID = New System.Windows.Forms.TextBox()
        Me.Txt_FKurz = New System.Windows.Forms.TextBox()
        Me.Txt_FVornama = New System.Windows.Forms.TextBox()
        Me.Txt_FNachnama = New System.Windows.Forms.TextBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.DFahrerDataGridView = New System.Windows.Forms.DataGridView()
        Me.SteamIDDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KurzDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VornameDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NachnameDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NationDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Cmb_ForceEdit = New System.Windows.Forms.Button()
        Me.Lab_TeamAnzahl = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.cmb_TeamNew = New System.Windows.Forms.Button()
        Me.Cmb_DriverEdit = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.DEntryTeamDataGridView = New System.Windows.Forms.DataGridView()
        Me.TeamnameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StartnummerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ForcedCarmodelDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.DCars = New System.Windows.Forms.BindingSource(Me.components)
        Me.CastomCarDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridPosDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BoPRestrictorDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BoPBalastDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OverrideCarDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.OverrideDriverDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.OverrideAdminDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.IDEntryListDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DEntryTeam = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.ABF_FahrerDataGridView = New System.Windows.Forms.DataGridView()
        Me.TPosDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SteamIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KurzDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VornameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NachnameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IDKategorieDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.DCat = New System.Windows.Forms.BindingSource(Me.components)
        Me.IDCupDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.DCups = New System.Windows.Forms.BindingSource(Me.components)
        Me.IDTeamDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Team_ABF_ELFahrer = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label5 = New System.Windows.Forms.Label()
        Me.comb_EntryList = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Comb_TeilnehmerEL = New System.Windows.Forms.ComboBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.StartnummerDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VornameDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NachnameDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TeamnameDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FahrzeugDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ABF_Teilnehmer = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Txt_CopyEntrylist = New System.Windows.Forms.TextBox()
        Me.cmb_CopyEntrylist = New System.Windows.Forms.Button()
        Me.cmb_ElistCopy = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Cmb_TextCopie = New System.Windows.Forms.Button()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txt_NewEntryLIstName = New System.Windows.Forms.TextBox()
        Me.Cmb_ELErstellen = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Comb_ELErstellen = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Chb_NurFahrer = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txt_ExportEntryList = New System.Windows.Forms.TextBox()
        Me.Cmd_ElistExport = New System.Windows.Forms.Button()
        Me.Cmd_ExportELIste = New System.Windows.Forms.Button()
        Me.Txt_ImportEntryList = New System.Windows.Forms.TextBox()
        Me.Cmd_ImportEList = New System.Windows.Forms.Button()
        Me.Cmd_ElistImport = New System.Windows.Forms.Button()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.GroupBox21 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Cmd_delElisteJson = New System.Windows.Forms.Button()
        Me.ListBox3 = New System.Windows.Forms.ListBox()
        Me.ABF_LBoard = New System.Windows.Forms.BindingSource(Me.components)
        Me.ABF_ELFahrer = New System.Windows.Forms.BindingSource(Me.components)
        Me.DEntrylistTA = New AccServerManagerVX.DSet_EListTableAdapters.DEntrylistTA()
        Me.TableAdapterManager = New AccServerManagerVX.DSet_EListTableAdapters.TableAdapterManager()
        Me.DFahrerTA = New AccServerManagerVX.DSet_EListTableAdapters.DFahrerTA()
        Me.DCarsTA = New AccServerManagerVX.DSet_EListTableAdapters.DCarsTA()
        Me.DEntryTeamTA = New AccServerManagerVX.DSet_EListTableAdapters.DEntryTeamTA()
        Me.ABF_ELFahrerTA = New AccServerManagerVX.DSet_EListTableAdapters.ABF_ELFahrerTA()
        Me.DCatTA = New AccServerManagerVX.DSet_EListTableAdapters.DCatTA()
        Me.DCupsTA = New AccServerManagerVX.DSet_EListTableAdapters.DCupsTA()
        Me.DNationTA = New AccServerManagerVX.DSet_EListTableAdapters.DNationTA()
        Me.ABF_LBoardTA = New AccServerManagerVX.DSet_EListTableAdapters.ABF_LBoardTA()
        Me.ABF_TeilnehmerTA = New AccServerManagerVX.DSet_EListTableAdapters.ABF_TeilnehmerTA()
        Me.DTeamFahrer = New System.Windows.Forms.BindingSource(Me.components)
        Me.DTeamFahrerTA = New AccServerManagerVX.DSet_EListTableAdapters.DTeamFahrerTA()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        ENameLabel = New System.Windows.Forms.Label()
        EBeschreibungLabel = New System.Windows.Forms.Label()
        SteamIDLabel = New System.Windows.Forms.Label()
        KurzLabel = New System.Windows.Forms.Label()
        VornameLabel = New System.Windows.Forms.Label()
        NachnameLabel = New System.Windows.Forms.Label()
        NationLabel = New System.Windows.Forms.Label()
        Me.TabControl1.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.TableLayoutPanel13.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.DEntrylist, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSet_EList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.DEntrylistDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        CType(Me.DFahrer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DNation, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox10.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        CType(Me.DFahrerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.DEntryTeamDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DCars, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DEntryTeam, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.ABF_FahrerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DCat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DCups, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Team_ABF_ELFahrer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ABF_Teilnehmer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        CType(Me.ABF_LBoard, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ABF_ELFahrer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DTeamFahrer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ENameLabel
        '
        resources.ApplyResources(ENameLabel, "ENameLabel")
        ENameLabel.Name = "ENameLabel"
        Me.ToolTip1.SetToolTip(ENameLabel, resources.GetString("ENameLabel.ToolTip"))
        '
        'EBeschreibungLabel
        '
        resources.ApplyResources(EBeschreibungLabel, "EBeschreibungLabel")
        EBeschreibungLabel.Name = "EBeschreibungLabel"
        Me.ToolTip1.SetToolTip(EBeschreibungLabel, resources.GetString("EBeschreibungLabel.ToolTip"))
        '
        'SteamIDLabel
        '
        resources.ApplyResources(SteamIDLabel, "SteamIDLabel")
        SteamIDLabel.Name = "SteamIDLabel"
        Me.ToolTip1.SetToolTip(SteamIDLabel, resources.GetString("SteamIDLabel.ToolTip"))
        '
        'KurzLabel
        '
        resources.ApplyResources(KurzLabel, "KurzLabel")
        KurzLabel.Name = "KurzLabel"
        Me.ToolTip1.SetToolTip(KurzLabel, resources.GetString("KurzLabel.ToolTip"))
        '
        'VornameLabel
        '
        resources.ApplyResources(VornameLabel, "VornameLabel")
        VornameLabel.Name = "VornameLabel"
        Me.ToolTip1.SetToolTip(VornameLabel, resources.GetString("VornameLabel.ToolTip"))
        '
        'NachnameLabel
        '
        resources.ApplyResources(NachnameLabel, "NachnameLabel")
        NachnameLabel.Name = "NachnameLabel"
        Me.ToolTip1.SetToolTip(NachnameLabel, resources.GetString("NachnameLabel.ToolTip"))
        '
        'NationLabel
        '
        resources.ApplyResources(NationLabel, "NationLabel")
        NationLabel.Name = "NationLabel"
        Me.ToolTip1.SetToolTip(NationLabel, resources.GetString("NationLabel.ToolTip"))
        '
        'TabControl1
        '
        resources.ApplyResources(Me.TabControl1, "TabControl1")
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.ToolTip1.SetToolTip(Me.TabControl1, resources.GetString("TabControl1.ToolTip"))
        '
        'TabPage4
        '
        resources.ApplyResources(Me.TabPage4, "TabPage4")
        Me.TabPage4.Controls.Add(Me.GroupBox9)
        Me.TabPage4.Controls.Add(Me.GroupBox8)
        Me.TabPage4.Controls.Add(Me.GroupBox3)
        Me.TabPage4.Name = "TabPage4"
        Me.ToolTip1.SetToolTip(Me.TabPage4, resources.GetString("TabPage4.ToolTip"))
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        resources.ApplyResources(Me.GroupBox9, "GroupBox9")
        Me.GroupBox9.Controls.Add(Me.TableLayoutPanel13)
        Me.GroupBox9.Controls.Add(Me.TableLayoutPanel3)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox9, resources.GetString("GroupBox9.ToolTip"))
        '
        'TableLayoutPanel13
        '
        resources.ApplyResources(Me.TableLayoutPanel13, "TableLayoutPanel13")
        Me.TableLayoutPanel13.Controls.Add(Me.Button14, 0, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.Button15, 1, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.Button16, 2, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.Button17, 3, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.Button18, 4, 0)
        Me.TableLayoutPanel13.Name = "TableLayoutPanel13"
        Me.ToolTip1.SetToolTip(Me.TableLayoutPanel13, resources.GetString("TableLayoutPanel13.ToolTip"))
        '
        'Button14
        '
        resources.ApplyResources(Me.Button14, "Button14")
        Me.Button14.Name = "Button14"
        Me.Button14.Tag = "check"
        Me.ToolTip1.SetToolTip(Me.Button14, resources.GetString("Button14.ToolTip"))
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button15
        '
        resources.ApplyResources(Me.Button15, "Button15")
        Me.Button15.Name = "Button15"
        Me.Button15.Tag = "check"
        Me.ToolTip1.SetToolTip(Me.Button15, resources.GetString("Button15.ToolTip"))
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button16
        '
        resources.ApplyResources(Me.Button16, "Button16")
        Me.Button16.Name = "Button16"
        Me.Button16.Tag = "check"
        Me.ToolTip1.SetToolTip(Me.Button16, resources.GetString("Button16.ToolTip"))
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Button17
        '
        resources.ApplyResources(Me.Button17, "Button17")
        Me.Button17.Name = "Button17"
        Me.Button17.Tag = "check"
        Me.ToolTip1.SetToolTip(Me.Button17, resources.GetString("Button17.ToolTip"))
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Button18
        '
        resources.ApplyResources(Me.Button18, "Button18")
        Me.Button18.Name = "Button18"
        Me.Button18.Tag = "check"
        Me.ToolTip1.SetToolTip(Me.Button18, resources.GetString("Button18.ToolTip"))
        Me.Button18.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel3
        '
        resources.ApplyResources(Me.TableLayoutPanel3, "TableLayoutPanel3")
        Me.TableLayoutPanel3.Controls.Add(Me.Button1, 3, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Button2, 2, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Button3, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Button4, 0, 0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.ToolTip1.SetToolTip(Me.TableLayoutPanel3, resources.GetString("TableLayoutPanel3.ToolTip"))
        '
        'Button1
        '
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Name = "Button1"
        Me.ToolTip1.SetToolTip(Me.Button1, resources.GetString("Button1.ToolTip"))
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        resources.ApplyResources(Me.Button2, "Button2")
        Me.Button2.Name = "Button2"
        Me.ToolTip1.SetToolTip(Me.Button2, resources.GetString("Button2.ToolTip"))
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        resources.ApplyResources(Me.Button3, "Button3")
        Me.Button3.Name = "Button3"
        Me.ToolTip1.SetToolTip(Me.Button3, resources.GetString("Button3.ToolTip"))
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        resources.ApplyResources(Me.Button4, "Button4")
        Me.Button4.Name = "Button4"
        Me.ToolTip1.SetToolTip(Me.Button4, resources.GetString("Button4.ToolTip"))
        Me.Button4.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        resources.ApplyResources(Me.GroupBox8, "GroupBox8")
        Me.GroupBox8.Controls.Add(Me.Txt_EName)
        Me.GroupBox8.Controls.Add(Me.Chb_ForceEL)
        Me.GroupBox8.Controls.Add(ENameLabel)
        Me.GroupBox8.Controls.Add(Me.Txt_EBeschreibung)
        Me.GroupBox8.Controls.Add(EBeschreibungLabel)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox8, resources.GetString("GroupBox8.ToolTip"))
        '
        'Txt_EName
        '
        resources.ApplyResources(Me.Txt_EName, "Txt_EName")
        Me.Txt_EName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DEntrylist, "EName", True))
        Me.Txt_EName.Name = "Txt_EName"
        Me.Txt_EName.ReadOnly = True
        Me.ToolTip1.SetToolTip(Me.Txt_EName, resources.GetString("Txt_EName.ToolTip"))
        '
        'DEntrylist
        '
        Me.DEntrylist.DataMember = "DEntrylist"
        Me.DEntrylist.DataSource = Me.DSet_EList
        '
        'DSet_EList
        '
        Me.DSet_EList.DataSetName = "DSet_EList"
        Me.DSet_EList.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Chb_ForceEL
        '
        resources.ApplyResources(Me.Chb_ForceEL, "Chb_ForceEL")
        Me.Chb_ForceEL.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.DEntrylist, "ForceEL", True))
        Me.Chb_ForceEL.Name = "Chb_ForceEL"
        Me.ToolTip1.SetToolTip(Me.Chb_ForceEL, resources.GetString("Chb_ForceEL.ToolTip"))
        Me.Chb_ForceEL.UseVisualStyleBackColor = True
        '
        'Txt_EBeschreibung
        '
        resources.ApplyResources(Me.Txt_EBeschreibung, "Txt_EBeschreibung")
        Me.Txt_EBeschreibung.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DEntrylist, "EBeschreibung", True))
        Me.Txt_EBeschreibung.Name = "Txt_EBeschreibung"
        Me.Txt_EBeschreibung.ReadOnly = True
        Me.ToolTip1.SetToolTip(Me.Txt_EBeschreibung, resources.GetString("Txt_EBeschreibung.ToolTip"))
        '
        'GroupBox3
        '
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.DEntrylistDataGridView)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox3, resources.GetString("GroupBox3.ToolTip"))
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.BackColor = System.Drawing.SystemColors.Window
        Me.Label1.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label1.Name = "Label1"
        Me.ToolTip1.SetToolTip(Me.Label1, resources.GetString("Label1.ToolTip"))
        '
        'DEntrylistDataGridView
        '
        resources.ApplyResources(Me.DEntrylistDataGridView, "DEntrylistDataGridView")
        Me.DEntrylistDataGridView.AllowUserToAddRows = False
        Me.DEntrylistDataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.Beige
        Me.DEntrylistDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle17
        Me.DEntrylistDataGridView.AutoGenerateColumns = False
        Me.DEntrylistDataGridView.BackgroundColor = System.Drawing.Color.PapayaWhip
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle18.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DEntrylistDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle18
        Me.DEntrylistDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DEntrylistDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ENameDataGridViewTextBoxColumn, Me.EBeschreibungDataGridViewTextBoxColumn, Me.ForceELDataGridViewCheckBoxColumn, Me.IDBoPDataGridViewTextBoxColumn, Me.IDDataGridViewTextBoxColumn1})
        Me.DEntrylistDataGridView.DataSource = Me.DEntrylist
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle19.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DEntrylistDataGridView.DefaultCellStyle = DataGridViewCellStyle19
        Me.DEntrylistDataGridView.Name = "DEntrylistDataGridView"
        Me.DEntrylistDataGridView.ReadOnly = True
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle20.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DEntrylistDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle20
        DataGridViewCellStyle21.BackColor = System.Drawing.Color.Bisque
        Me.DEntrylistDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle21
        Me.DEntrylistDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ToolTip1.SetToolTip(Me.DEntrylistDataGridView, resources.GetString("DEntrylistDataGridView.ToolTip"))
        '
        'ENameDataGridViewTextBoxColumn
        '
        Me.ENameDataGridViewTextBoxColumn.DataPropertyName = "EName"
        resources.ApplyResources(Me.ENameDataGridViewTextBoxColumn, "ENameDataGridViewTextBoxColumn")
        Me.ENameDataGridViewTextBoxColumn.Name = "ENameDataGridViewTextBoxColumn"
        Me.ENameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'EBeschreibungDataGridViewTextBoxColumn
        '
        Me.EBeschreibungDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.EBeschreibungDataGridViewTextBoxColumn.DataPropertyName = "EBeschreibung"
        resources.ApplyResources(Me.EBeschreibungDataGridViewTextBoxColumn, "EBeschreibungDataGridViewTextBoxColumn")
        Me.EBeschreibungDataGridViewTextBoxColumn.Name = "EBeschreibungDataGridViewTextBoxColumn"
        Me.EBeschreibungDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ForceELDataGridViewCheckBoxColumn
        '
        Me.ForceELDataGridViewCheckBoxColumn.DataPropertyName = "ForceEL"
        resources.ApplyResources(Me.ForceELDataGridViewCheckBoxColumn, "ForceELDataGridViewCheckBoxColumn")
        Me.ForceELDataGridViewCheckBoxColumn.Name = "ForceELDataGridViewCheckBoxColumn"
        Me.ForceELDataGridViewCheckBoxColumn.ReadOnly = True
        '
        'IDBoPDataGridViewTextBoxColumn
        '
        Me.IDBoPDataGridViewTextBoxColumn.DataPropertyName = "ID_BoP"
        resources.ApplyResources(Me.IDBoPDataGridViewTextBoxColumn, "IDBoPDataGridViewTextBoxColumn")
        Me.IDBoPDataGridViewTextBoxColumn.Name = "IDBoPDataGridViewTextBoxColumn"
        Me.IDBoPDataGridViewTextBoxColumn.ReadOnly = True
        '
        'IDDataGridViewTextBoxColumn1
        '
        Me.IDDataGridViewTextBoxColumn1.DataPropertyName = "ID"
        resources.ApplyResources(Me.IDDataGridViewTextBoxColumn1, "IDDataGridViewTextBoxColumn1")
        Me.IDDataGridViewTextBoxColumn1.Name = "IDDataGridViewTextBoxColumn1"
        Me.IDDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'TabPage3
        '
        resources.ApplyResources(Me.TabPage3, "TabPage3")
        Me.TabPage3.Controls.Add(Me.Lab_FahrerAnzahl)
        Me.TabPage3.Controls.Add(Me.GroupBox11)
        Me.TabPage3.Controls.Add(Me.GroupBox10)
        Me.TabPage3.Controls.Add(Me.DFahrerDataGridView)
        Me.TabPage3.Name = "TabPage3"
        Me.ToolTip1.SetToolTip(Me.TabPage3, resources.GetString("TabPage3.ToolTip"))
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Lab_FahrerAnzahl
        '
        resources.ApplyResources(Me.Lab_FahrerAnzahl, "Lab_FahrerAnzahl")
        Me.Lab_FahrerAnzahl.Name = "Lab_FahrerAnzahl"
        Me.ToolTip1.SetToolTip(Me.Lab_FahrerAnzahl, resources.GetString("Lab_FahrerAnzahl.ToolTip"))
        '
        'GroupBox11
        '
        resources.ApplyResources(Me.GroupBox11, "GroupBox11")
        Me.GroupBox11.Controls.Add(Me.Label7)
        Me.GroupBox11.Controls.Add(Me.Comb_DNation)
        Me.GroupBox11.Controls.Add(SteamIDLabel)
        Me.GroupBox11.Controls.Add(Me.Txt_SteamID)
        Me.GroupBox11.Controls.Add(KurzLabel)
        Me.GroupBox11.Controls.Add(Me.Txt_FKurz)
        Me.GroupBox11.Controls.Add(VornameLabel)
        Me.GroupBox11.Controls.Add(Me.Txt_FVornama)
        Me.GroupBox11.Controls.Add(NachnameLabel)
        Me.GroupBox11.Controls.Add(Me.Txt_FNachnama)
        Me.GroupBox11.Controls.Add(NationLabel)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox11, resources.GetString("GroupBox11.ToolTip"))
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.BackColor = System.Drawing.SystemColors.Window
        Me.Label7.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label7.Name = "Label7"
        Me.ToolTip1.SetToolTip(Me.Label7, resources.GetString("Label7.ToolTip"))
        '
        'Comb_DNation
        '
        resources.ApplyResources(Me.Comb_DNation, "Comb_DNation")
        Me.Comb_DNation.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.DFahrer, "Nation", True))
        Me.Comb_DNation.DataSource = Me.DNation
        Me.Comb_DNation.DisplayMember = "Nation"
        Me.Comb_DNation.FormattingEnabled = True
        Me.Comb_DNation.Name = "Comb_DNation"
        Me.ToolTip1.SetToolTip(Me.Comb_DNation, resources.GetString("Comb_DNation.ToolTip"))
        Me.Comb_DNation.ValueMember = "ID"
        '
        'DFahrer
        '
        Me.DFahrer.DataMember = "DFahrer"
        Me.DFahrer.DataSource = Me.DSet_EList
        '
        'DNation
        '
        Me.DNation.DataMember = "DNation"
        Me.DNation.DataSource = Me.DSet_EList
        '
        'Txt_SteamID
        '
        resources.ApplyResources(Me.Txt_SteamID, "Txt_SteamID")
        Me.Txt_SteamID.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DFahrer, "SteamID", True))
        Me.Txt_SteamID.Name = "Txt_SteamID"
        Me.Txt_SteamID.ReadOnly = True
        Me.ToolTip1.SetToolTip(Me.Txt_SteamID, resources.GetString("Txt_SteamID.ToolTip"))
        '
        'Txt_FKurz
        '
        resources.ApplyResources(Me.Txt_FKurz, "Txt_FKurz")
        Me.Txt_FKurz.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DFahrer, "Kurz", True))
        Me.Txt_FKurz.Name = "Txt_FKurz"
        Me.Txt_FKurz.ReadOnly = True
        Me.ToolTip1.SetToolTip(Me.Txt_FKurz, resources.GetString("Txt_FKurz.ToolTip"))
        '
        'Txt_FVornama
        '
        resources.ApplyResources(Me.Txt_FVornama, "Txt_FVornama")
        Me.Txt_FVornama.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DFahrer, "Vorname", True))
        Me.Txt_FVornama.Name = "Txt_FVornama"
        Me.Txt_FVornama.ReadOnly = True
        Me.ToolTip1.SetToolTip(Me.Txt_FVornama, resources.GetString("Txt_FVornama.ToolTip"))
        '
        'Txt_FNachnama
        '
        resources.ApplyResources(Me.Txt_FNachnama, "Txt_FNachnama")
        Me.Txt_FNachnama.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DFahrer, "Nachname", True))
        Me.Txt_FNachnama.Name = "Txt_FNachnama"
        Me.Txt_FNachnama.ReadOnly = True
        Me.ToolTip1.SetToolTip(Me.Txt_FNachnama, resources.GetString("Txt_FNachnama.ToolTip"))
        '
        'GroupBox10
        '
        resources.ApplyResources(Me.GroupBox10, "GroupBox10")
        Me.GroupBox10.Controls.Add(Me.TableLayoutPanel2)
        Me.GroupBox10.Controls.Add(Me.TableLayoutPanel4)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox10, resources.GetString("GroupBox10.ToolTip"))
        '
        'TableLayoutPanel2
        '
        resources.ApplyResources(Me.TableLayoutPanel2, "TableLayoutPanel2")
        Me.TableLayoutPanel2.Controls.Add(Me.Button5, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Button6, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Button7, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Button8, 3, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Button9, 4, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.ToolTip1.SetToolTip(Me.TableLayoutPanel2, resources.GetString("TableLayoutPanel2.ToolTip"))
        '
        'Button5
        '
        resources.ApplyResources(Me.Button5, "Button5")
        Me.Button5.Name = "Button5"
        Me.Button5.Tag = "check"
        Me.ToolTip1.SetToolTip(Me.Button5, resources.GetString("Button5.ToolTip"))
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        resources.ApplyResources(Me.Button6, "Button6")
        Me.Button6.Name = "Button6"
        Me.Button6.Tag = "check"
        Me.ToolTip1.SetToolTip(Me.Button6, resources.GetString("Button6.ToolTip"))
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        resources.ApplyResources(Me.Button7, "Button7")
        Me.Button7.Name = "Button7"
        Me.Button7.Tag = "check"
        Me.ToolTip1.SetToolTip(Me.Button7, resources.GetString("Button7.ToolTip"))
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        resources.ApplyResources(Me.Button8, "Button8")
        Me.Button8.Name = "Button8"
        Me.Button8.Tag = "check"
        Me.ToolTip1.SetToolTip(Me.Button8, resources.GetString("Button8.ToolTip"))
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        resources.ApplyResources(Me.Button9, "Button9")
        Me.Button9.Name = "Button9"
        Me.Button9.Tag = "check"
        Me.ToolTip1.SetToolTip(Me.Button9, resources.GetString("Button9.ToolTip"))
        Me.Button9.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel4
        '
        resources.ApplyResources(Me.TableLayoutPanel4, "TableLayoutPanel4")
        Me.TableLayoutPanel4.Controls.Add(Me.Button10, 3, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Button11, 2, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Button12, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Button13, 0, 0)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.ToolTip1.SetToolTip(Me.TableLayoutPanel4, resources.GetString("TableLayoutPanel4.ToolTip"))
        '
        'Button10
        '
        resources.ApplyResources(Me.Button10, "Button10")
        Me.Button10.Name = "Button10"
        Me.ToolTip1.SetToolTip(Me.Button10, resources.GetString("Button10.ToolTip"))
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button11
        '
        resources.ApplyResources(Me.Button11, "Button11")
        Me.Button11.Name = "Button11"
        Me.ToolTip1.SetToolTip(Me.Button11, resources.GetString("Button11.ToolTip"))
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button12
        '
        resources.ApplyResources(Me.Button12, "Button12")
        Me.Button12.Name = "Button12"
        Me.ToolTip1.SetToolTip(Me.Button12, resources.GetString("Button12.ToolTip"))
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button13
        '
        resources.ApplyResources(Me.Button13, "Button13")
        Me.Button13.Name = "Button13"
        Me.ToolTip1.SetToolTip(Me.Button13, resources.GetString("Button13.ToolTip"))
        Me.Button13.UseVisualStyleBackColor = True
        '
        'DFahrerDataGridView
        '
        resources.ApplyResources(Me.DFahrerDataGridView, "DFahrerDataGridView")
        Me.DFahrerDataGridView.AllowUserToAddRows = False
        Me.DFahrerDataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle22.BackColor = System.Drawing.Color.Beige
        Me.DFahrerDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle22
        Me.DFahrerDataGridView.AutoGenerateColumns = False
        Me.DFahrerDataGridView.BackgroundColor = System.Drawing.Color.PapayaWhip
        Me.DFahrerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DFahrerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SteamIDDataGridViewTextBoxColumn1, Me.KurzDataGridViewTextBoxColumn1, Me.VornameDataGridViewTextBoxColumn1, Me.NachnameDataGridViewTextBoxColumn1, Me.NationDataGridViewTextBoxColumn})
        Me.DFahrerDataGridView.DataSource = Me.DFahrer
        Me.DFahrerDataGridView.Name = "DFahrerDataGridView"
        Me.DFahrerDataGridView.ReadOnly = True
        DataGridViewCellStyle23.BackColor = System.Drawing.Color.Bisque
        Me.DFahrerDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle23
        Me.DFahrerDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ToolTip1.SetToolTip(Me.DFahrerDataGridView, resources.GetString("DFahrerDataGridView.ToolTip"))
        '
        'SteamIDDataGridViewTextBoxColumn1
        '
        Me.SteamIDDataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.SteamIDDataGridViewTextBoxColumn1.DataPropertyName = "SteamID"
        resources.ApplyResources(Me.SteamIDDataGridViewTextBoxColumn1, "SteamIDDataGridViewTextBoxColumn1")
        Me.SteamIDDataGridViewTextBoxColumn1.Name = "SteamIDDataGridViewTextBoxColumn1"
        Me.SteamIDDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'KurzDataGridViewTextBoxColumn1
        '
        Me.KurzDataGridViewTextBoxColumn1.DataPropertyName = "Kurz"
        resources.ApplyResources(Me.KurzDataGridViewTextBoxColumn1, "KurzDataGridViewTextBoxColumn1")
        Me.KurzDataGridViewTextBoxColumn1.Name = "KurzDataGridViewTextBoxColumn1"
        Me.KurzDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'VornameDataGridViewTextBoxColumn1
        '
        Me.VornameDataGridViewTextBoxColumn1.DataPropertyName = "Vorname"
        resources.ApplyResources(Me.VornameDataGridViewTextBoxColumn1, "VornameDataGridViewTextBoxColumn1")
        Me.VornameDataGridViewTextBoxColumn1.Name = "VornameDataGridViewTextBoxColumn1"
        Me.VornameDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'NachnameDataGridViewTextBoxColumn1
        '
        Me.NachnameDataGridViewTextBoxColumn1.DataPropertyName = "Nachname"
        resources.ApplyResources(Me.NachnameDataGridViewTextBoxColumn1, "NachnameDataGridViewTextBoxColumn1")
        Me.NachnameDataGridViewTextBoxColumn1.Name = "NachnameDataGridViewTextBoxColumn1"
        Me.NachnameDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'NationDataGridViewTextBoxColumn
        '
        Me.NationDataGridViewTextBoxColumn.DataPropertyName = "Nation"
        Me.NationDataGridViewTextBoxColumn.DataSource = Me.DNation
        Me.NationDataGridViewTextBoxColumn.DisplayMember = "Nation"
        Me.NationDataGridViewTextBoxColumn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        resources.ApplyResources(Me.NationDataGridViewTextBoxColumn, "NationDataGridViewTextBoxColumn")
        Me.NationDataGridViewTextBoxColumn.Name = "NationDataGridViewTextBoxColumn"
        Me.NationDataGridViewTextBoxColumn.ReadOnly = True
        Me.NationDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.NationDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.NationDataGridViewTextBoxColumn.ValueMember = "ID"
        '
        'TabPage5
        '
        resources.ApplyResources(Me.TabPage5, "TabPage5")
        Me.TabPage5.Controls.Add(Me.GroupBox4)
        Me.TabPage5.Controls.Add(Me.Lab_TeamAnzahl)
        Me.TabPage5.Controls.Add(Me.GroupBox6)
        Me.TabPage5.Controls.Add(Me.TableLayoutPanel1)
        Me.TabPage5.Controls.Add(Me.comb_EntryList)
        Me.TabPage5.Controls.Add(Me.Label3)
        Me.TabPage5.Name = "TabPage5"
        Me.ToolTip1.SetToolTip(Me.TabPage5, resources.GetString("TabPage5.ToolTip"))
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        resources.ApplyResources(Me.GroupBox4, "GroupBox4")
        Me.GroupBox4.Controls.Add(Me.Cmb_ForceEdit)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox4, resources.GetString("GroupBox4.ToolTip"))
        '
        'Cmb_ForceEdit
        '
        resources.ApplyResources(Me.Cmb_ForceEdit, "Cmb_ForceEdit")
        Me.Cmb_ForceEdit.BackColor = System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.Cmb_ForceEdit.Name = "Cmb_ForceEdit"
        Me.ToolTip1.SetToolTip(Me.Cmb_ForceEdit, resources.GetString("Cmb_ForceEdit.ToolTip"))
        Me.Cmb_ForceEdit.UseVisualStyleBackColor = False
        '
        'Lab_TeamAnzahl
        '
        resources.ApplyResources(Me.Lab_TeamAnzahl, "Lab_TeamAnzahl")
        Me.Lab_TeamAnzahl.Name = "Lab_TeamAnzahl"
        Me.ToolTip1.SetToolTip(Me.Lab_TeamAnzahl, resources.GetString("Lab_TeamAnzahl.ToolTip"))
        '
        'GroupBox6
        '
        resources.ApplyResources(Me.GroupBox6, "GroupBox6")
        Me.GroupBox6.Controls.Add(Me.cmb_TeamNew)
        Me.GroupBox6.Controls.Add(Me.Cmb_DriverEdit)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox6, resources.GetString("GroupBox6.ToolTip"))
        '
        'cmb_TeamNew
        '
        resources.ApplyResources(Me.cmb_TeamNew, "cmb_TeamNew")
        Me.cmb_TeamNew.BackColor = System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.cmb_TeamNew.Name = "cmb_TeamNew"
        Me.ToolTip1.SetToolTip(Me.cmb_TeamNew, resources.GetString("cmb_TeamNew.ToolTip"))
        Me.cmb_TeamNew.UseVisualStyleBackColor = False
        '
        'Cmb_DriverEdit
        '
        resources.ApplyResources(Me.Cmb_DriverEdit, "Cmb_DriverEdit")
        Me.Cmb_DriverEdit.Name = "Cmb_DriverEdit"
        Me.ToolTip1.SetToolTip(Me.Cmb_DriverEdit, resources.GetString("Cmb_DriverEdit.ToolTip"))
        Me.Cmb_DriverEdit.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.Controls.Add(Me.GroupBox2, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.GroupBox5, 0, 1)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.ToolTip1.SetToolTip(Me.TableLayoutPanel1, resources.GetString("TableLayoutPanel1.ToolTip"))
        '
        'GroupBox2
        '
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.DEntryTeamDataGridView)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox2, resources.GetString("GroupBox2.ToolTip"))
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.BackColor = System.Drawing.SystemColors.Window
        Me.Label6.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label6.Name = "Label6"
        Me.ToolTip1.SetToolTip(Me.Label6, resources.GetString("Label6.ToolTip"))
        '
        'DEntryTeamDataGridView
        '
        resources.ApplyResources(Me.DEntryTeamDataGridView, "DEntryTeamDataGridView")
        Me.DEntryTeamDataGridView.AllowUserToAddRows = False
        Me.DEntryTeamDataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle24.BackColor = System.Drawing.Color.Beige
        Me.DEntryTeamDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle24
        Me.DEntryTeamDataGridView.AutoGenerateColumns = False
        Me.DEntryTeamDataGridView.BackgroundColor = System.Drawing.Color.PapayaWhip
        Me.DEntryTeamDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DEntryTeamDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TeamnameDataGridViewTextBoxColumn, Me.StartnummerDataGridViewTextBoxColumn, Me.ForcedCarmodelDataGridViewTextBoxColumn, Me.CastomCarDataGridViewTextBoxColumn, Me.GridPosDataGridViewTextBoxColumn, Me.BoPRestrictorDataGridViewTextBoxColumn, Me.BoPBalastDataGridViewTextBoxColumn, Me.OverrideCarDataGridViewCheckBoxColumn, Me.OverrideDriverDataGridViewCheckBoxColumn, Me.OverrideAdminDataGridViewCheckBoxColumn, Me.IDEntryListDataGridViewTextBoxColumn, Me.IDDataGridViewTextBoxColumn})
        Me.DEntryTeamDataGridView.DataSource = Me.DEntryTeam
        Me.DEntryTeamDataGridView.MultiSelect = False
        Me.DEntryTeamDataGridView.Name = "DEntryTeamDataGridView"
        DataGridViewCellStyle25.BackColor = System.Drawing.Color.Bisque
        Me.DEntryTeamDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle25
        Me.DEntryTeamDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ToolTip1.SetToolTip(Me.DEntryTeamDataGridView, resources.GetString("DEntryTeamDataGridView.ToolTip"))
        '
        'TeamnameDataGridViewTextBoxColumn
        '
        Me.TeamnameDataGridViewTextBoxColumn.DataPropertyName = "Teamname"
        resources.ApplyResources(Me.TeamnameDataGridViewTextBoxColumn, "TeamnameDataGridViewTextBoxColumn")
        Me.TeamnameDataGridViewTextBoxColumn.Name = "TeamnameDataGridViewTextBoxColumn"
        Me.TeamnameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'StartnummerDataGridViewTextBoxColumn
        '
        Me.StartnummerDataGridViewTextBoxColumn.DataPropertyName = "Startnummer"
        resources.ApplyResources(Me.StartnummerDataGridViewTextBoxColumn, "StartnummerDataGridViewTextBoxColumn")
        Me.StartnummerDataGridViewTextBoxColumn.Name = "StartnummerDataGridViewTextBoxColumn"
        Me.StartnummerDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ForcedCarmodelDataGridViewTextBoxColumn
        '
        Me.ForcedCarmodelDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ForcedCarmodelDataGridViewTextBoxColumn.DataPropertyName = "ForcedCarmodel"
        Me.ForcedCarmodelDataGridViewTextBoxColumn.DataSource = Me.DCars
        Me.ForcedCarmodelDataGridViewTextBoxColumn.DisplayMember = "Fahrzeug"
        Me.ForcedCarmodelDataGridViewTextBoxColumn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        resources.ApplyResources(Me.ForcedCarmodelDataGridViewTextBoxColumn, "ForcedCarmodelDataGridViewTextBoxColumn")
        Me.ForcedCarmodelDataGridViewTextBoxColumn.Name = "ForcedCarmodelDataGridViewTextBoxColumn"
        Me.ForcedCarmodelDataGridViewTextBoxColumn.ReadOnly = True
        Me.ForcedCarmodelDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ForcedCarmodelDataGridViewTextBoxColumn.ValueMember = "ID"
        '
        'DCars
        '
        Me.DCars.DataMember = "DCars"
        Me.DCars.DataSource = Me.DSet_EList
        '
        'CastomCarDataGridViewTextBoxColumn
        '
        Me.CastomCarDataGridViewTextBoxColumn.DataPropertyName = "CastomCar"
        resources.ApplyResources(Me.CastomCarDataGridViewTextBoxColumn, "CastomCarDataGridViewTextBoxColumn")
        Me.CastomCarDataGridViewTextBoxColumn.Name = "CastomCarDataGridViewTextBoxColumn"
        Me.CastomCarDataGridViewTextBoxColumn.ReadOnly = True
        Me.CastomCarDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'GridPosDataGridViewTextBoxColumn
        '
        Me.GridPosDataGridViewTextBoxColumn.DataPropertyName = "GridPos"
        resources.ApplyResources(Me.GridPosDataGridViewTextBoxColumn, "GridPosDataGridViewTextBoxColumn")
        Me.GridPosDataGridViewTextBoxColumn.Name = "GridPosDataGridViewTextBoxColumn"
        Me.GridPosDataGridViewTextBoxColumn.ReadOnly = True
        '
        'BoPRestrictorDataGridViewTextBoxColumn
        '
        Me.BoPRestrictorDataGridViewTextBoxColumn.DataPropertyName = "BoP_Restrictor"
        resources.ApplyResources(Me.BoPRestrictorDataGridViewTextBoxColumn, "BoPRestrictorDataGridViewTextBoxColumn")
        Me.BoPRestrictorDataGridViewTextBoxColumn.Name = "BoPRestrictorDataGridViewTextBoxColumn"
        Me.BoPRestrictorDataGridViewTextBoxColumn.ReadOnly = True
        Me.BoPRestrictorDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'BoPBalastDataGridViewTextBoxColumn
        '
        Me.BoPBalastDataGridViewTextBoxColumn.DataPropertyName = "BoP_Balast"
        resources.ApplyResources(Me.BoPBalastDataGridViewTextBoxColumn, "BoPBalastDataGridViewTextBoxColumn")
        Me.BoPBalastDataGridViewTextBoxColumn.Name = "BoPBalastDataGridViewTextBoxColumn"
        Me.BoPBalastDataGridViewTextBoxColumn.ReadOnly = True
        Me.BoPBalastDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'OverrideCarDataGridViewCheckBoxColumn
        '
        Me.OverrideCarDataGridViewCheckBoxColumn.DataPropertyName = "OverrideCar"
        resources.ApplyResources(Me.OverrideCarDataGridViewCheckBoxColumn, "OverrideCarDataGridViewCheckBoxColumn")
        Me.OverrideCarDataGridViewCheckBoxColumn.Name = "OverrideCarDataGridViewCheckBoxColumn"
        Me.OverrideCarDataGridViewCheckBoxColumn.ReadOnly = True
        '
        'OverrideDriverDataGridViewCheckBoxColumn
        '
        Me.OverrideDriverDataGridViewCheckBoxColumn.DataPropertyName = "OverrideDriver"
        resources.ApplyResources(Me.OverrideDriverDataGridViewCheckBoxColumn, "OverrideDriverDataGridViewCheckBoxColumn")
        Me.OverrideDriverDataGridViewCheckBoxColumn.Name = "OverrideDriverDataGridViewCheckBoxColumn"
        Me.OverrideDriverDataGridViewCheckBoxColumn.ReadOnly = True
        '
        'OverrideAdminDataGridViewCheckBoxColumn
        '
        Me.OverrideAdminDataGridViewCheckBoxColumn.DataPropertyName = "OverrideAdmin"
        resources.ApplyResources(Me.OverrideAdminDataGridViewCheckBoxColumn, "OverrideAdminDataGridViewCheckBoxColumn")
        Me.OverrideAdminDataGridViewCheckBoxColumn.Name = "OverrideAdminDataGridViewCheckBoxColumn"
        Me.OverrideAdminDataGridViewCheckBoxColumn.ReadOnly = True
        '
        'IDEntryListDataGridViewTextBoxColumn
        '
        Me.IDEntryListDataGridViewTextBoxColumn.DataPropertyName = "ID_EntryList"
        resources.ApplyResources(Me.IDEntryListDataGridViewTextBoxColumn, "IDEntryListDataGridViewTextBoxColumn")
        Me.IDEntryListDataGridViewTextBoxColumn.Name = "IDEntryListDataGridViewTextBoxColumn"
        Me.IDEntryListDataGridViewTextBoxColumn.ReadOnly = True
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        resources.ApplyResources(Me.IDDataGridViewTextBoxColumn, "IDDataGridViewTextBoxColumn")
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        Me.IDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DEntryTeam
        '
        Me.DEntryTeam.DataMember = "DEntryTeam"
        Me.DEntryTeam.DataSource = Me.DSet_EList
        '
        'GroupBox5
        '
        resources.ApplyResources(Me.GroupBox5, "GroupBox5")
        Me.GroupBox5.Controls.Add(Me.ABF_FahrerDataGridView)
        Me.GroupBox5.Controls.Add(Me.Label5)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox5, resources.GetString("GroupBox5.ToolTip"))
        '
        'ABF_FahrerDataGridView
        '
        resources.ApplyResources(Me.ABF_FahrerDataGridView, "ABF_FahrerDataGridView")
        Me.ABF_FahrerDataGridView.AllowUserToAddRows = False
        Me.ABF_FahrerDataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle26.BackColor = System.Drawing.Color.Beige
        Me.ABF_FahrerDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle26
        Me.ABF_FahrerDataGridView.AutoGenerateColumns = False
        Me.ABF_FahrerDataGridView.BackgroundColor = System.Drawing.Color.PapayaWhip
        Me.ABF_FahrerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ABF_FahrerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TPosDataGridViewTextBoxColumn, Me.SteamIDDataGridViewTextBoxColumn, Me.KurzDataGridViewTextBoxColumn, Me.VornameDataGridViewTextBoxColumn, Me.NachnameDataGridViewTextBoxColumn, Me.IDKategorieDataGridViewTextBoxColumn, Me.IDCupDataGridViewTextBoxColumn, Me.IDTeamDataGridViewTextBoxColumn})
        Me.ABF_FahrerDataGridView.DataSource = Me.Team_ABF_ELFahrer
        Me.ABF_FahrerDataGridView.Name = "ABF_FahrerDataGridView"
        Me.ABF_FahrerDataGridView.ReadOnly = True
        DataGridViewCellStyle27.BackColor = System.Drawing.Color.Bisque
        Me.ABF_FahrerDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle27
        Me.ABF_FahrerDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ToolTip1.SetToolTip(Me.ABF_FahrerDataGridView, resources.GetString("ABF_FahrerDataGridView.ToolTip"))
        '
        'TPosDataGridViewTextBoxColumn
        '
        Me.TPosDataGridViewTextBoxColumn.DataPropertyName = "TPos"
        resources.ApplyResources(Me.TPosDataGridViewTextBoxColumn, "TPosDataGridViewTextBoxColumn")
        Me.TPosDataGridViewTextBoxColumn.Name = "TPosDataGridViewTextBoxColumn"
        Me.TPosDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SteamIDDataGridViewTextBoxColumn
        '
        Me.SteamIDDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.SteamIDDataGridViewTextBoxColumn.DataPropertyName = "SteamID"
        resources.ApplyResources(Me.SteamIDDataGridViewTextBoxColumn, "SteamIDDataGridViewTextBoxColumn")
        Me.SteamIDDataGridViewTextBoxColumn.Name = "SteamIDDataGridViewTextBoxColumn"
        Me.SteamIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.SteamIDDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'KurzDataGridViewTextBoxColumn
        '
        Me.KurzDataGridViewTextBoxColumn.DataPropertyName = "Kurz"
        resources.ApplyResources(Me.KurzDataGridViewTextBoxColumn, "KurzDataGridViewTextBoxColumn")
        Me.KurzDataGridViewTextBoxColumn.Name = "KurzDataGridViewTextBoxColumn"
        Me.KurzDataGridViewTextBoxColumn.ReadOnly = True
        '
        'VornameDataGridViewTextBoxColumn
        '
        Me.VornameDataGridViewTextBoxColumn.DataPropertyName = "Vorname"
        resources.ApplyResources(Me.VornameDataGridViewTextBoxColumn, "VornameDataGridViewTextBoxColumn")
        Me.VornameDataGridViewTextBoxColumn.Name = "VornameDataGridViewTextBoxColumn"
        Me.VornameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NachnameDataGridViewTextBoxColumn
        '
        Me.NachnameDataGridViewTextBoxColumn.DataPropertyName = "Nachname"
        resources.ApplyResources(Me.NachnameDataGridViewTextBoxColumn, "NachnameDataGridViewTextBoxColumn")
        Me.NachnameDataGridViewTextBoxColumn.Name = "NachnameDataGridViewTextBoxColumn"
        Me.NachnameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'IDKategorieDataGridViewTextBoxColumn
        '
        Me.IDKategorieDataGridViewTextBoxColumn.DataPropertyName = "ID_Kategorie"
        Me.IDKategorieDataGridViewTextBoxColumn.DataSource = Me.DCat
        Me.IDKategorieDataGridViewTextBoxColumn.DisplayMember = "Kategorie"
        Me.IDKategorieDataGridViewTextBoxColumn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        resources.ApplyResources(Me.IDKategorieDataGridViewTextBoxColumn, "IDKategorieDataGridViewTextBoxColumn")
        Me.IDKategorieDataGridViewTextBoxColumn.Name = "IDKategorieDataGridViewTextBoxColumn"
        Me.IDKategorieDataGridViewTextBoxColumn.ReadOnly = True
        Me.IDKategorieDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.IDKategorieDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.IDKategorieDataGridViewTextBoxColumn.ValueMember = "ID"
        '
        'DCat
        '
        Me.DCat.DataMember = "DCat"
        Me.DCat.DataSource = Me.DSet_EList
        '
        'IDCupDataGridViewTextBoxColumn
        '
        Me.IDCupDataGridViewTextBoxColumn.DataPropertyName = "ID_Cup"
        Me.IDCupDataGridViewTextBoxColumn.DataSource = Me.DCups
        Me.IDCupDataGridViewTextBoxColumn.DisplayMember = "CUp"
        Me.IDCupDataGridViewTextBoxColumn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        resources.ApplyResources(Me.IDCupDataGridViewTextBoxColumn, "IDCupDataGridViewTextBoxColumn")
        Me.IDCupDataGridViewTextBoxColumn.Name = "IDCupDataGridViewTextBoxColumn"
        Me.IDCupDataGridViewTextBoxColumn.ReadOnly = True
        Me.IDCupDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.IDCupDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.IDCupDataGridViewTextBoxColumn.ValueMember = "ID"
        '
        'DCups
        '
        Me.DCups.DataMember = "DCups"
        Me.DCups.DataSource = Me.DSet_EList
        '
        'IDTeamDataGridViewTextBoxColumn
        '
        Me.IDTeamDataGridViewTextBoxColumn.DataPropertyName = "ID_Team"
        resources.ApplyResources(Me.IDTeamDataGridViewTextBoxColumn, "IDTeamDataGridViewTextBoxColumn")
        Me.IDTeamDataGridViewTextBoxColumn.Name = "IDTeamDataGridViewTextBoxColumn"
        Me.IDTeamDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Team_ABF_ELFahrer
        '
        Me.Team_ABF_ELFahrer.DataMember = "Team_ABF_ELFahrer"
        Me.Team_ABF_ELFahrer.DataSource = Me.DEntryTeam
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.BackColor = System.Drawing.SystemColors.Window
        Me.Label5.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label5.Name = "Label5"
        Me.ToolTip1.SetToolTip(Me.Label5, resources.GetString("Label5.ToolTip"))
        '
        'comb_EntryList
        '
        resources.ApplyResources(Me.comb_EntryList, "comb_EntryList")
        Me.comb_EntryList.DataSource = Me.DSet_EList
        Me.comb_EntryList.DisplayMember = "DEntrylist.EName"
        Me.comb_EntryList.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comb_EntryList.FormattingEnabled = True
        Me.comb_EntryList.Name = "comb_EntryList"
        Me.ToolTip1.SetToolTip(Me.comb_EntryList, resources.GetString("comb_EntryList.ToolTip"))
        Me.comb_EntryList.ValueMember = "DEntrylist.ID"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.BackColor = System.Drawing.SystemColors.Window
        Me.Label3.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label3.Name = "Label3"
        Me.ToolTip1.SetToolTip(Me.Label3, resources.GetString("Label3.ToolTip"))
        '
        'TabPage6
        '
        resources.ApplyResources(Me.TabPage6, "TabPage6")
        Me.TabPage6.Controls.Add(Me.Button19)
        Me.TabPage6.Controls.Add(Me.Comb_TeilnehmerEL)
        Me.TabPage6.Controls.Add(Me.Label17)
        Me.TabPage6.Controls.Add(Me.GroupBox19)
        Me.TabPage6.Name = "TabPage6"
        Me.ToolTip1.SetToolTip(Me.TabPage6, resources.GetString("TabPage6.ToolTip"))
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'Button19
        '
        resources.ApplyResources(Me.Button19, "Button19")
        Me.Button19.Name = "Button19"
        Me.ToolTip1.SetToolTip(Me.Button19, resources.GetString("Button19.ToolTip"))
        Me.Button19.UseVisualStyleBackColor = True
        '
        'Comb_TeilnehmerEL
        '
        resources.ApplyResources(Me.Comb_TeilnehmerEL, "Comb_TeilnehmerEL")
        Me.Comb_TeilnehmerEL.DataSource = Me.DSet_EList
        Me.Comb_TeilnehmerEL.DisplayMember = "DEntrylist.EName"
        Me.Comb_TeilnehmerEL.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Comb_TeilnehmerEL.FormattingEnabled = True
        Me.Comb_TeilnehmerEL.Name = "Comb_TeilnehmerEL"
        Me.ToolTip1.SetToolTip(Me.Comb_TeilnehmerEL, resources.GetString("Comb_TeilnehmerEL.ToolTip"))
        Me.Comb_TeilnehmerEL.ValueMember = "DEntrylist.ID"
        '
        'Label17
        '
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.BackColor = System.Drawing.SystemColors.Window
        Me.Label17.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label17.Name = "Label17"
        Me.ToolTip1.SetToolTip(Me.Label17, resources.GetString("Label17.ToolTip"))
        '
        'GroupBox19
        '
        resources.ApplyResources(Me.GroupBox19, "GroupBox19")
        Me.GroupBox19.Controls.Add(Me.DataGridView1)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox19, resources.GetString("GroupBox19.ToolTip"))
        '
        'DataGridView1
        '
        resources.ApplyResources(Me.DataGridView1, "DataGridView1")
        DataGridViewCellStyle28.BackColor = System.Drawing.Color.Beige
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle28
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.PapayaWhip
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.StartnummerDataGridViewTextBoxColumn2, Me.VornameDataGridViewTextBoxColumn3, Me.NachnameDataGridViewTextBoxColumn3, Me.TeamnameDataGridViewTextBoxColumn2, Me.FahrzeugDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.ABF_Teilnehmer
        Me.DataGridView1.Name = "DataGridView1"
        DataGridViewCellStyle29.BackColor = System.Drawing.Color.Bisque
        Me.DataGridView1.RowsDefaultCellStyle = DataGridViewCellStyle29
        Me.ToolTip1.SetToolTip(Me.DataGridView1, resources.GetString("DataGridView1.ToolTip"))
        '
        'StartnummerDataGridViewTextBoxColumn2
        '
        Me.StartnummerDataGridViewTextBoxColumn2.DataPropertyName = "Startnummer"
        resources.ApplyResources(Me.StartnummerDataGridViewTextBoxColumn2, "StartnummerDataGridViewTextBoxColumn2")
        Me.StartnummerDataGridViewTextBoxColumn2.Name = "StartnummerDataGridViewTextBoxColumn2"
        '
        'VornameDataGridViewTextBoxColumn3
        '
        Me.VornameDataGridViewTextBoxColumn3.DataPropertyName = "Vorname"
        resources.ApplyResources(Me.VornameDataGridViewTextBoxColumn3, "VornameDataGridViewTextBoxColumn3")
        Me.VornameDataGridViewTextBoxColumn3.Name = "VornameDataGridViewTextBoxColumn3"
        '
        'NachnameDataGridViewTextBoxColumn3
        '
        Me.NachnameDataGridViewTextBoxColumn3.DataPropertyName = "Nachname"
        resources.ApplyResources(Me.NachnameDataGridViewTextBoxColumn3, "NachnameDataGridViewTextBoxColumn3")
        Me.NachnameDataGridViewTextBoxColumn3.Name = "NachnameDataGridViewTextBoxColumn3"
        '
        'TeamnameDataGridViewTextBoxColumn2
        '
        Me.TeamnameDataGridViewTextBoxColumn2.DataPropertyName = "Teamname"
        resources.ApplyResources(Me.TeamnameDataGridViewTextBoxColumn2, "TeamnameDataGridViewTextBoxColumn2")
        Me.TeamnameDataGridViewTextBoxColumn2.Name = "TeamnameDataGridViewTextBoxColumn2"
        '
        'FahrzeugDataGridViewTextBoxColumn
        '
        Me.FahrzeugDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.FahrzeugDataGridViewTextBoxColumn.DataPropertyName = "Fahrzeug"
        resources.ApplyResources(Me.FahrzeugDataGridViewTextBoxColumn, "FahrzeugDataGridViewTextBoxColumn")
        Me.FahrzeugDataGridViewTextBoxColumn.Name = "FahrzeugDataGridViewTextBoxColumn"
        '
        'ABF_Teilnehmer
        '
        Me.ABF_Teilnehmer.DataMember = "ABF_Teilnehmer"
        Me.ABF_Teilnehmer.DataSource = Me.DSet_EList
        '
        'TabPage1
        '
        resources.ApplyResources(Me.TabPage1, "TabPage1")
        Me.TabPage1.Controls.Add(Me.GroupBox12)
        Me.TabPage1.Controls.Add(Me.GroupBox7)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.GroupBox21)
        Me.TabPage1.Name = "TabPage1"
        Me.ToolTip1.SetToolTip(Me.TabPage1, resources.GetString("TabPage1.ToolTip"))
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox12
        '
        resources.ApplyResources(Me.GroupBox12, "GroupBox12")
        Me.GroupBox12.Controls.Add(Me.Label10)
        Me.GroupBox12.Controls.Add(Me.Txt_CopyEntrylist)
        Me.GroupBox12.Controls.Add(Me.cmb_CopyEntrylist)
        Me.GroupBox12.Controls.Add(Me.cmb_ElistCopy)
        Me.GroupBox12.Controls.Add(Me.Label12)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox12, resources.GetString("GroupBox12.ToolTip"))
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.BackColor = System.Drawing.SystemColors.Window
        Me.Label10.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label10.Name = "Label10"
        Me.ToolTip1.SetToolTip(Me.Label10, resources.GetString("Label10.ToolTip"))
        '
        'Txt_CopyEntrylist
        '
        resources.ApplyResources(Me.Txt_CopyEntrylist, "Txt_CopyEntrylist")
        Me.Txt_CopyEntrylist.Name = "Txt_CopyEntrylist"
        Me.ToolTip1.SetToolTip(Me.Txt_CopyEntrylist, resources.GetString("Txt_CopyEntrylist.ToolTip"))
        '
        'cmb_CopyEntrylist
        '
        resources.ApplyResources(Me.cmb_CopyEntrylist, "cmb_CopyEntrylist")
        Me.cmb_CopyEntrylist.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmb_CopyEntrylist.Name = "cmb_CopyEntrylist"
        Me.ToolTip1.SetToolTip(Me.cmb_CopyEntrylist, resources.GetString("cmb_CopyEntrylist.ToolTip"))
        Me.cmb_CopyEntrylist.UseVisualStyleBackColor = True
        '
        'cmb_ElistCopy
        '
        resources.ApplyResources(Me.cmb_ElistCopy, "cmb_ElistCopy")
        Me.cmb_ElistCopy.Image = My.Resources.Resources._049_folder_open
        Me.cmb_ElistCopy.Name = "cmb_ElistCopy"
        Me.ToolTip1.SetToolTip(Me.cmb_ElistCopy, resources.GetString("cmb_ElistCopy.ToolTip"))
        Me.cmb_ElistCopy.UseVisualStyleBackColor = True
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Name = "Label12"
        Me.ToolTip1.SetToolTip(Me.Label12, resources.GetString("Label12.ToolTip"))
        '
        'GroupBox7
        '
        resources.ApplyResources(Me.GroupBox7, "GroupBox7")
        Me.GroupBox7.Controls.Add(Me.Cmb_TextCopie)
        Me.GroupBox7.Controls.Add(Me.Label18)
        Me.GroupBox7.Controls.Add(Me.txt_NewEntryLIstName)
        Me.GroupBox7.Controls.Add(Me.Cmb_ELErstellen)
        Me.GroupBox7.Controls.Add(Me.Label8)
        Me.GroupBox7.Controls.Add(Me.Comb_ELErstellen)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox7, resources.GetString("GroupBox7.ToolTip"))
        '
        'Cmb_TextCopie
        '
        resources.ApplyResources(Me.Cmb_TextCopie, "Cmb_TextCopie")
        Me.Cmb_TextCopie.Name = "Cmb_TextCopie"
        Me.ToolTip1.SetToolTip(Me.Cmb_TextCopie, resources.GetString("Cmb_TextCopie.ToolTip"))
        Me.Cmb_TextCopie.UseVisualStyleBackColor = True
        '
        'Label18
        '
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.Name = "Label18"
        Me.ToolTip1.SetToolTip(Me.Label18, resources.GetString("Label18.ToolTip"))
        '
        'txt_NewEntryLIstName
        '
        resources.ApplyResources(Me.txt_NewEntryLIstName, "txt_NewEntryLIstName")
        Me.txt_NewEntryLIstName.Name = "txt_NewEntryLIstName"
        Me.ToolTip1.SetToolTip(Me.txt_NewEntryLIstName, resources.GetString("txt_NewEntryLIstName.ToolTip"))
        '
        'Cmb_ELErstellen
        '
        resources.ApplyResources(Me.Cmb_ELErstellen, "Cmb_ELErstellen")
        Me.Cmb_ELErstellen.Name = "Cmb_ELErstellen"
        Me.ToolTip1.SetToolTip(Me.Cmb_ELErstellen, resources.GetString("Cmb_ELErstellen.ToolTip"))
        Me.Cmb_ELErstellen.UseVisualStyleBackColor = True
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.BackColor = System.Drawing.SystemColors.Window
        Me.Label8.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label8.Name = "Label8"
        Me.ToolTip1.SetToolTip(Me.Label8, resources.GetString("Label8.ToolTip"))
        '
        'Comb_ELErstellen
        '
        resources.ApplyResources(Me.Comb_ELErstellen, "Comb_ELErstellen")
        Me.Comb_ELErstellen.BackColor = System.Drawing.SystemColors.Window
        Me.Comb_ELErstellen.DataSource = Me.DSet_EList
        Me.Comb_ELErstellen.DisplayMember = "DEntrylist.EName"
        Me.Comb_ELErstellen.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Comb_ELErstellen.FormattingEnabled = True
        Me.Comb_ELErstellen.Name = "Comb_ELErstellen"
        Me.ToolTip1.SetToolTip(Me.Comb_ELErstellen, resources.GetString("Comb_ELErstellen.ToolTip"))
        Me.Comb_ELErstellen.ValueMember = "DEntrylist.ID"
        '
        'GroupBox1
        '
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Chb_NurFahrer)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.txt_ExportEntryList)
        Me.GroupBox1.Controls.Add(Me.Cmd_ElistExport)
        Me.GroupBox1.Controls.Add(Me.Cmd_ExportELIste)
        Me.GroupBox1.Controls.Add(Me.Txt_ImportEntryList)
        Me.GroupBox1.Controls.Add(Me.Cmd_ImportEList)
        Me.GroupBox1.Controls.Add(Me.Cmd_ElistImport)
        Me.GroupBox1.Controls.Add(Me.Label75)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox1, resources.GetString("GroupBox1.ToolTip"))
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.BackColor = System.Drawing.SystemColors.Window
        Me.Label9.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label9.Name = "Label9"
        Me.ToolTip1.SetToolTip(Me.Label9, resources.GetString("Label9.ToolTip"))
        '
        'Chb_NurFahrer
        '
        resources.ApplyResources(Me.Chb_NurFahrer, "Chb_NurFahrer")
        Me.Chb_NurFahrer.Name = "Chb_NurFahrer"
        Me.ToolTip1.SetToolTip(Me.Chb_NurFahrer, resources.GetString("Chb_NurFahrer.ToolTip"))
        Me.Chb_NurFahrer.UseVisualStyleBackColor = True
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Name = "Label4"
        Me.ToolTip1.SetToolTip(Me.Label4, resources.GetString("Label4.ToolTip"))
        '
        'txt_ExportEntryList
        '
        resources.ApplyResources(Me.txt_ExportEntryList, "txt_ExportEntryList")
        Me.txt_ExportEntryList.Name = "txt_ExportEntryList"
        Me.ToolTip1.SetToolTip(Me.txt_ExportEntryList, resources.GetString("txt_ExportEntryList.ToolTip"))
        '
        'Cmd_ElistExport
        '
        resources.ApplyResources(Me.Cmd_ElistExport, "Cmd_ElistExport")
        Me.Cmd_ElistExport.Image = My.Resources.Resources._049_folder_open
        Me.Cmd_ElistExport.Name = "Cmd_ElistExport"
        Me.ToolTip1.SetToolTip(Me.Cmd_ElistExport, resources.GetString("Cmd_ElistExport.ToolTip"))
        Me.Cmd_ElistExport.UseVisualStyleBackColor = True
        '
        'Cmd_ExportELIste
        '
        resources.ApplyResources(Me.Cmd_ExportELIste, "Cmd_ExportELIste")
        Me.Cmd_ExportELIste.Name = "Cmd_ExportELIste"
        Me.ToolTip1.SetToolTip(Me.Cmd_ExportELIste, resources.GetString("Cmd_ExportELIste.ToolTip"))
        Me.Cmd_ExportELIste.UseVisualStyleBackColor = True
        '
        'Txt_ImportEntryList
        '
        resources.ApplyResources(Me.Txt_ImportEntryList, "Txt_ImportEntryList")
        Me.Txt_ImportEntryList.Name = "Txt_ImportEntryList"
        Me.ToolTip1.SetToolTip(Me.Txt_ImportEntryList, resources.GetString("Txt_ImportEntryList.ToolTip"))
        '
        'Cmd_ImportEList
        '
        resources.ApplyResources(Me.Cmd_ImportEList, "Cmd_ImportEList")
        Me.Cmd_ImportEList.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Cmd_ImportEList.Name = "Cmd_ImportEList"
        Me.ToolTip1.SetToolTip(Me.Cmd_ImportEList, resources.GetString("Cmd_ImportEList.ToolTip"))
        Me.Cmd_ImportEList.UseVisualStyleBackColor = True
        '
        'Cmd_ElistImport
        '
        resources.ApplyResources(Me.Cmd_ElistImport, "Cmd_ElistImport")
        Me.Cmd_ElistImport.Image = My.Resources.Resources._049_folder_open
        Me.Cmd_ElistImport.Name = "Cmd_ElistImport"
        Me.ToolTip1.SetToolTip(Me.Cmd_ElistImport, resources.GetString("Cmd_ElistImport.ToolTip"))
        Me.Cmd_ElistImport.UseVisualStyleBackColor = True
        '
        'Label75
        '
        resources.ApplyResources(Me.Label75, "Label75")
        Me.Label75.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label75.Name = "Label75"
        Me.ToolTip1.SetToolTip(Me.Label75, resources.GetString("Label75.ToolTip"))
        '
        'GroupBox21
        '
        resources.ApplyResources(Me.GroupBox21, "GroupBox21")
        Me.GroupBox21.Controls.Add(Me.Label2)
        Me.GroupBox21.Controls.Add(Me.Cmd_delElisteJson)
        Me.GroupBox21.Controls.Add(Me.ListBox3)
        Me.GroupBox21.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox21, resources.GetString("GroupBox21.ToolTip"))
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.BackColor = System.Drawing.SystemColors.Window
        Me.Label2.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label2.Name = "Label2"
        Me.ToolTip1.SetToolTip(Me.Label2, resources.GetString("Label2.ToolTip"))
        '
        'Cmd_delElisteJson
        '
        resources.ApplyResources(Me.Cmd_delElisteJson, "Cmd_delElisteJson")
        Me.Cmd_delElisteJson.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Cmd_delElisteJson.Name = "Cmd_delElisteJson"
        Me.ToolTip1.SetToolTip(Me.Cmd_delElisteJson, resources.GetString("Cmd_delElisteJson.ToolTip"))
        Me.Cmd_delElisteJson.UseVisualStyleBackColor = True
        '
        'ListBox3
        '
        resources.ApplyResources(Me.ListBox3, "ListBox3")
        Me.ListBox3.FormattingEnabled = True
        Me.ListBox3.Name = "ListBox3"
        Me.ToolTip1.SetToolTip(Me.ListBox3, resources.GetString("ListBox3.ToolTip"))
        '
        'ABF_LBoard
        '
        Me.ABF_LBoard.DataMember = "ABF_LBoard"
        Me.ABF_LBoard.DataSource = Me.DSet_EList
        '
        'ABF_ELFahrer
        '
        Me.ABF_ELFahrer.DataMember = "ABF_ELFahrer"
        Me.ABF_ELFahrer.DataSource = Me.DSet_EList
        '
        'DEntrylistTA
        '
        Me.DEntrylistTA.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.ABF_ACCFahrerTA = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.DCarsTA = Nothing
        Me.TableAdapterManager.DCatTA = Nothing
        Me.TableAdapterManager.DCupsTA = Nothing
        Me.TableAdapterManager.DEntrylistTA = Me.DEntrylistTA
        Me.TableAdapterManager.DEntryTeamTA = Nothing
        Me.TableAdapterManager.DFahrerTA = Nothing
        Me.TableAdapterManager.DNationTA = Nothing
        Me.TableAdapterManager.DTeamFahrerTA = Nothing
        Me.TableAdapterManager.LBoardTA = Nothing
        Me.TableAdapterManager.UpdateOrder = AccServerManagerVX.DSet_EListTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'DFahrerTA
        '
        Me.DFahrerTA.ClearBeforeFill = True
        '
        'DCarsTA
        '
        Me.DCarsTA.ClearBeforeFill = True
        '
        'DEntryTeamTA
        '
        Me.DEntryTeamTA.ClearBeforeFill = True
        '
        'ABF_ELFahrerTA
        '
        Me.ABF_ELFahrerTA.ClearBeforeFill = True
        '
        'DCatTA
        '
        Me.DCatTA.ClearBeforeFill = True
        '
        'DCupsTA
        '
        Me.DCupsTA.ClearBeforeFill = True
        '
        'DNationTA
        '
        Me.DNationTA.ClearBeforeFill = True
        '
        'ABF_LBoardTA
        '
        Me.ABF_LBoardTA.ClearBeforeFill = True
        '
        'ABF_TeilnehmerTA
        '
        Me.ABF_TeilnehmerTA.ClearBeforeFill = True
        '
        'DTeamFahrer
        '
        Me.DTeamFahrer.DataMember = "DTeamFahrer"
        Me.DTeamFahrer.DataSource = Me.DSet_EList
        '
        'DTeamFahrerTA
        '
        Me.DTeamFahrerTA.ClearBeforeFill = True
        '
        'ToolTip1
        '
        Me.ToolTip1.AutomaticDelay = 100
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.InitialDelay = 100
        Me.ToolTip1.ReshowDelay = 20
        '
        'Form_ELVerwaltung
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "Form_ELVerwaltung"
        Me.ToolTip1.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.TableLayoutPanel13.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.DEntrylist, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSet_EList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.DEntrylistDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        CType(Me.DFahrer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DNation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox10.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        CType(Me.DFahrerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.DEntryTeamDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DCars, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DEntryTeam, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.ABF_FahrerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DCat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DCups, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Team_ABF_ELFahrer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ABF_Teilnehmer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        CType(Me.ABF_LBoard, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ABF_ELFahrer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DTeamFahrer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
