Namespace AccServerManagerV4
Partial Class Form_LBGAuswertung
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim TSessionLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_LBGAuswertung))
        Dim TWeekendLabel As System.Windows.Forms.Label
        Dim ServerNameLabel As System.Windows.Forms.Label
        Dim MetaDataLabel As System.Windows.Forms.Label
        Dim Label19 As System.Windows.Forms.Label
        Dim Label22 As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.txt_Rennzeit = New System.Windows.Forms.TextBox()
        Me.txt_Runden = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.MetaDataTextBox = New System.Windows.Forms.TextBox()
        Me.ABF_TrackinfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DSet_LBErgebnis = New AccServerManagerV4.DSet_LBErgebnis()
        Me.ServerNameTextBox = New System.Windows.Forms.TextBox()
        Me.txt_Regenrennen = New System.Windows.Forms.TextBox()
        Me.TSessionTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Lab_Track = New System.Windows.Forms.Label()
        Me.PictureBoxTrackImage = New System.Windows.Forms.PictureBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Lab_PLatz3 = New System.Windows.Forms.Label()
        Me.Lab_PLatz2 = New System.Windows.Forms.Label()
        Me.Lab_PLatz1 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.txt_NameFRunden = New System.Windows.Forms.TextBox()
        Me.txt_NameKonstant = New System.Windows.Forms.TextBox()
        Me.txt_NameSektor3 = New System.Windows.Forms.TextBox()
        Me.txt_NameSektor2 = New System.Windows.Forms.TextBox()
        Me.txt_NameSektor1 = New System.Windows.Forms.TextBox()
        Me.txt_NameBRunde = New System.Windows.Forms.TextBox()
        Me.txt_WertFRunden = New System.Windows.Forms.TextBox()
        Me.txt_WertKonstant = New System.Windows.Forms.TextBox()
        Me.txt_WertSektor3 = New System.Windows.Forms.TextBox()
        Me.txt_WertSektor2 = New System.Windows.Forms.TextBox()
        Me.txt_WertSektor1 = New System.Windows.Forms.TextBox()
        Me.txt_WertBesteRunde = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.ABF_LBLinesDataGridView = New System.Windows.Forms.DataGridView()
        Me.PlatzDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RaceNumberDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CurDriverKurzDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CurDriverFirstNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CurDriverLastNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FahrzeugDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TLastLapDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBestLapDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TTotalTimeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TGapDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FahrerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MissingMPitstopDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ABF_LBLinesBS = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TAB_Sektor1DataGridView = New System.Windows.Forms.DataGridView()
        Me.PosDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RaceNumberDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DriverDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBestSplitDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TGapDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GapDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BestSplitDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TAB_Sektor1BS = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TAB_Sektor2DataGridView = New System.Windows.Forms.DataGridView()
        Me.PosDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RaceNumberDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DriverDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBestSplitDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TGapDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GapDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BestSplitDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TAB_Sektor2BS = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TAB_Sektor3DataGridView = New System.Windows.Forms.DataGridView()
        Me.PosDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RaceNumberDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DriverDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBestSplitDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TGapDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GapDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BestSplitDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TAB_Sektor3BS = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ABF_KonsiDataGridView = New System.Windows.Forms.DataGridView()
        Me.PlatzDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RaceNumberDataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CurDriverKurzDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CurDriverFirstNameDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CurDriverLastNameDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KonsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ABF_KonsiBS = New System.Windows.Forms.BindingSource(Me.components)
        Me.ABF_LeadDataGridView = New System.Windows.Forms.DataGridView()
        Me.RundenDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RaceNumberDataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CurDriverKurzDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CurDriverFirstNameDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CurDriverLastNameDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FahrzeugDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ABF_LeadBS = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ABF_PenaltisDataGridView = New System.Windows.Forms.DataGridView()
        Me.RaceNumberDataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CurDriverKurzDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CurDriverFirstNameDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CurDriverLastNameDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ReasonDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PenaltyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ViolationInLapDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ClearedInLapDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PenaltyValueDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ABF_PenaltisBS = New System.Windows.Forms.BindingSource(Me.components)
        Me.ABF_PostPenaltisDataGridView = New System.Windows.Forms.DataGridView()
        Me.RaceNumberDataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CurDriverKurzDataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CurDriverFirstNameDataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CurDriverLastNameDataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ReasonDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PenaltyDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PenaltyValueDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ViolationInLapDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ClearedInLapDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ABF_PostPenaltisBS = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Cmb_PictureSave = New System.Windows.Forms.Button()
        Me.Cmb_Print = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Cmb_CRefrech = New System.Windows.Forms.Button()
        Me.RButton3_Legende = New System.Windows.Forms.RadioButton()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.RButton2_Legende = New System.Windows.Forms.RadioButton()
        Me.RButton1_Legende = New System.Windows.Forms.RadioButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Num_RundeMax = New System.Windows.Forms.NumericUpDown()
        Me.Num_RundeAnf = New System.Windows.Forms.NumericUpDown()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.ACCLBoardBS = New System.Windows.Forms.BindingSource(Me.components)
        Me.ABF_BestSektorBS = New System.Windows.Forms.BindingSource(Me.components)
        Me.ABF_BestSektorTA = New AccServerManagerV4.DSet_LBErgebnisTableAdapters.ABF_BestSektorTA()
        Me.TableAdapterManager = New AccServerManagerV4.DSet_LBErgebnisTableAdapters.TableAdapterManager()
        Me.ACCLBoardTA = New AccServerManagerV4.DSet_LBErgebnisTableAdapters.ACCLBoardTA()
        Me.ABF_LBLinesTA = New AccServerManagerV4.DSet_LBErgebnisTableAdapters.ABF_LBLinesTA()
        Me.ABF_LBELapsBS = New System.Windows.Forms.BindingSource(Me.components)
        Me.ABF_LBELapsTA = New AccServerManagerV4.DSet_LBErgebnisTableAdapters.ABF_LBELapsTA()
        Me.ABF_KonsiTA = New AccServerManagerV4.DSet_LBErgebnisTableAdapters.ABF_KonsiTA()
        Me.ABF_LeadTaA = New AccServerManagerV4.DSet_LBErgebnisTableAdapters.ABF_LeadTaA()
        Me.ABF_PenaltisTA = New AccServerManagerV4.DSet_LBErgebnisTableAdapters.ABF_PenaltisTA()
        Me.ABF_PostPenaltisTA = New AccServerManagerV4.DSet_LBErgebnisTableAdapters.ABF_PostPenaltisTA()
        Me.TAB_ImageTrackBS = New System.Windows.Forms.BindingSource(Me.components)
        Me.ABF_TrackinfoTA = New AccServerManagerV4.DSet_LBErgebnisTableAdapters.ABF_TrackinfoTA()
        TSessionLabel = New System.Windows.Forms.Label()
        TWeekendLabel = New System.Windows.Forms.Label()
        ServerNameLabel = New System.Windows.Forms.Label()
        MetaDataLabel = New System.Windows.Forms.Label()
        Label19 = New System.Windows.Forms.Label()
        Label22 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.ABF_TrackinfoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSet_LBErgebnis, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.PictureBoxTrackImage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.ABF_LBLinesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ABF_LBLinesBS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        CType(Me.TAB_Sektor1DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TAB_Sektor1BS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TAB_Sektor2DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TAB_Sektor2BS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TAB_Sektor3DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TAB_Sektor3BS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        CType(Me.ABF_KonsiDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ABF_KonsiBS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ABF_LeadDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ABF_LeadBS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        CType(Me.ABF_PenaltisDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ABF_PenaltisBS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ABF_PostPenaltisDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ABF_PostPenaltisBS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel7.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.Num_RundeMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Num_RundeAnf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ACCLBoardBS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ABF_BestSektorBS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ABF_LBELapsBS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TAB_ImageTrackBS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TSessionLabel
        '
        TSessionLabel.ForeColor = System.Drawing.Color.DimGray
        resources.ApplyResources(TSessionLabel, "TSessionLabel")
        TSessionLabel.Name = "TSessionLabel"
        '
        'TWeekendLabel
        '
        TWeekendLabel.ForeColor = System.Drawing.Color.DimGray
        resources.ApplyResources(TWeekendLabel, "TWeekendLabel")
        TWeekendLabel.Name = "TWeekendLabel"
        '
        'ServerNameLabel
        '
        ServerNameLabel.ForeColor = System.Drawing.Color.DimGray
        resources.ApplyResources(ServerNameLabel, "ServerNameLabel")
        ServerNameLabel.Name = "ServerNameLabel"
        '
        'MetaDataLabel
        '
        MetaDataLabel.ForeColor = System.Drawing.Color.DimGray
        resources.ApplyResources(MetaDataLabel, "MetaDataLabel")
        MetaDataLabel.Name = "MetaDataLabel"
        '
        'Label19
        '
        Label19.ForeColor = System.Drawing.Color.DimGray
        resources.ApplyResources(Label19, "Label19")
        Label19.Name = "Label19"
        '
        'Label22
        '
        Label22.ForeColor = System.Drawing.Color.DimGray
        resources.ApplyResources(Label22, "Label22")
        Label22.Name = "Label22"
        '
        'TableLayoutPanel1
        '
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.Controls.Add(Me.TabControl1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Button1, 0, 2)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        '
        'TabControl1
        '
        resources.ApplyResources(Me.TabControl1, "TabControl1")
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.Color.PapayaWhip
        Me.TabPage6.Controls.Add(Me.TableLayoutPanel2)
        resources.ApplyResources(Me.TabPage6, "TabPage6")
        Me.TabPage6.Name = "TabPage6"
        '
        'TableLayoutPanel2
        '
        resources.ApplyResources(Me.TableLayoutPanel2, "TableLayoutPanel2")
        Me.TableLayoutPanel2.Controls.Add(Me.GroupBox6, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.GroupBox4, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.GroupBox5, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.GroupBox7, 1, 1)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        '
        'GroupBox6
        '
        resources.ApplyResources(Me.GroupBox6, "GroupBox6")
        Me.GroupBox6.Controls.Add(Me.txt_Rennzeit)
        Me.GroupBox6.Controls.Add(Label22)
        Me.GroupBox6.Controls.Add(Label19)
        Me.GroupBox6.Controls.Add(Me.txt_Runden)
        Me.GroupBox6.Controls.Add(MetaDataLabel)
        Me.GroupBox6.Controls.Add(Me.Label16)
        Me.GroupBox6.Controls.Add(Me.MetaDataTextBox)
        Me.GroupBox6.Controls.Add(ServerNameLabel)
        Me.GroupBox6.Controls.Add(Me.ServerNameTextBox)
        Me.GroupBox6.Controls.Add(TWeekendLabel)
        Me.GroupBox6.Controls.Add(Me.txt_Regenrennen)
        Me.GroupBox6.Controls.Add(TSessionLabel)
        Me.GroupBox6.Controls.Add(Me.TSessionTextBox)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.TabStop = False
        '
        'txt_Rennzeit
        '
        Me.txt_Rennzeit.BackColor = System.Drawing.Color.Moccasin
        Me.txt_Rennzeit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.txt_Rennzeit, "txt_Rennzeit")
        Me.txt_Rennzeit.Name = "txt_Rennzeit"
        Me.txt_Rennzeit.ReadOnly = True
        '
        'txt_Runden
        '
        Me.txt_Runden.BackColor = System.Drawing.Color.Moccasin
        Me.txt_Runden.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.txt_Runden, "txt_Runden")
        Me.txt_Runden.Name = "txt_Runden"
        Me.txt_Runden.ReadOnly = True
        '
        'Label16
        '
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label16.Name = "Label16"
        '
        'MetaDataTextBox
        '
        Me.MetaDataTextBox.BackColor = System.Drawing.Color.Moccasin
        Me.MetaDataTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MetaDataTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ABF_TrackinfoBindingSource, "metaData", True))
        resources.ApplyResources(Me.MetaDataTextBox, "MetaDataTextBox")
        Me.MetaDataTextBox.Name = "MetaDataTextBox"
        Me.MetaDataTextBox.ReadOnly = True
        '
        'ABF_TrackinfoBindingSource
        '
        Me.ABF_TrackinfoBindingSource.DataMember = "ABF_Trackinfo"
        Me.ABF_TrackinfoBindingSource.DataSource = Me.DSet_LBErgebnis
        '
        'DSet_LBErgebnis
        '
        Me.DSet_LBErgebnis.DataSetName = "DSet_LBErgebnis"
        Me.DSet_LBErgebnis.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ServerNameTextBox
        '
        Me.ServerNameTextBox.BackColor = System.Drawing.Color.Moccasin
        Me.ServerNameTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ServerNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ABF_TrackinfoBindingSource, "serverName", True))
        resources.ApplyResources(Me.ServerNameTextBox, "ServerNameTextBox")
        Me.ServerNameTextBox.Name = "ServerNameTextBox"
        Me.ServerNameTextBox.ReadOnly = True
        '
        'txt_Regenrennen
        '
        Me.txt_Regenrennen.BackColor = System.Drawing.Color.Moccasin
        Me.txt_Regenrennen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.txt_Regenrennen, "txt_Regenrennen")
        Me.txt_Regenrennen.Name = "txt_Regenrennen"
        Me.txt_Regenrennen.ReadOnly = True
        '
        'TSessionTextBox
        '
        Me.TSessionTextBox.BackColor = System.Drawing.Color.Moccasin
        Me.TSessionTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.TSessionTextBox, "TSessionTextBox")
        Me.TSessionTextBox.Name = "TSessionTextBox"
        Me.TSessionTextBox.ReadOnly = True
        '
        'GroupBox4
        '
        resources.ApplyResources(Me.GroupBox4, "GroupBox4")
        Me.GroupBox4.Controls.Add(Me.Label17)
        Me.GroupBox4.Controls.Add(Me.Lab_Track)
        Me.GroupBox4.Controls.Add(Me.PictureBoxTrackImage)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.TabStop = False
        '
        'Label17
        '
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label17.Name = "Label17"
        '
        'Lab_Track
        '
        resources.ApplyResources(Me.Lab_Track, "Lab_Track")
        Me.Lab_Track.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lab_Track.Name = "Lab_Track"
        '
        'PictureBoxTrackImage
        '
        resources.ApplyResources(Me.PictureBoxTrackImage, "PictureBoxTrackImage")
        Me.PictureBoxTrackImage.Name = "PictureBoxTrackImage"
        Me.PictureBoxTrackImage.TabStop = False
        '
        'GroupBox5
        '
        resources.ApplyResources(Me.GroupBox5, "GroupBox5")
        Me.GroupBox5.Controls.Add(Me.Label18)
        Me.GroupBox5.Controls.Add(Me.Label15)
        Me.GroupBox5.Controls.Add(Me.Label14)
        Me.GroupBox5.Controls.Add(Me.Label13)
        Me.GroupBox5.Controls.Add(Me.Lab_PLatz3)
        Me.GroupBox5.Controls.Add(Me.Lab_PLatz2)
        Me.GroupBox5.Controls.Add(Me.Lab_PLatz1)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.TabStop = False
        '
        'Label18
        '
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label18.Name = "Label18"
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(29, Byte), Integer))
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Name = "Label15"
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Silver
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Name = "Label14"
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Gold
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Name = "Label13"
        '
        'Lab_PLatz3
        '
        resources.ApplyResources(Me.Lab_PLatz3, "Lab_PLatz3")
        Me.Lab_PLatz3.Name = "Lab_PLatz3"
        '
        'Lab_PLatz2
        '
        resources.ApplyResources(Me.Lab_PLatz2, "Lab_PLatz2")
        Me.Lab_PLatz2.Name = "Lab_PLatz2"
        '
        'Lab_PLatz1
        '
        resources.ApplyResources(Me.Lab_PLatz1, "Lab_PLatz1")
        Me.Lab_PLatz1.Name = "Lab_PLatz1"
        '
        'GroupBox7
        '
        resources.ApplyResources(Me.GroupBox7, "GroupBox7")
        Me.GroupBox7.Controls.Add(Me.Label31)
        Me.GroupBox7.Controls.Add(Me.Label30)
        Me.GroupBox7.Controls.Add(Me.Label29)
        Me.GroupBox7.Controls.Add(Me.Label28)
        Me.GroupBox7.Controls.Add(Me.Label27)
        Me.GroupBox7.Controls.Add(Me.txt_NameFRunden)
        Me.GroupBox7.Controls.Add(Me.txt_NameKonstant)
        Me.GroupBox7.Controls.Add(Me.txt_NameSektor3)
        Me.GroupBox7.Controls.Add(Me.txt_NameSektor2)
        Me.GroupBox7.Controls.Add(Me.txt_NameSektor1)
        Me.GroupBox7.Controls.Add(Me.txt_NameBRunde)
        Me.GroupBox7.Controls.Add(Me.txt_WertFRunden)
        Me.GroupBox7.Controls.Add(Me.txt_WertKonstant)
        Me.GroupBox7.Controls.Add(Me.txt_WertSektor3)
        Me.GroupBox7.Controls.Add(Me.txt_WertSektor2)
        Me.GroupBox7.Controls.Add(Me.txt_WertSektor1)
        Me.GroupBox7.Controls.Add(Me.txt_WertBesteRunde)
        Me.GroupBox7.Controls.Add(Me.Label26)
        Me.GroupBox7.Controls.Add(Me.Label25)
        Me.GroupBox7.Controls.Add(Me.Label24)
        Me.GroupBox7.Controls.Add(Me.Label23)
        Me.GroupBox7.Controls.Add(Me.Label21)
        Me.GroupBox7.Controls.Add(Me.Label20)
        Me.GroupBox7.Controls.Add(Me.Label12)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.TabStop = False
        '
        'Label31
        '
        resources.ApplyResources(Me.Label31, "Label31")
        Me.Label31.ForeColor = System.Drawing.Color.DimGray
        Me.Label31.Name = "Label31"
        '
        'Label30
        '
        resources.ApplyResources(Me.Label30, "Label30")
        Me.Label30.ForeColor = System.Drawing.Color.DimGray
        Me.Label30.Name = "Label30"
        '
        'Label29
        '
        resources.ApplyResources(Me.Label29, "Label29")
        Me.Label29.ForeColor = System.Drawing.Color.DimGray
        Me.Label29.Name = "Label29"
        '
        'Label28
        '
        resources.ApplyResources(Me.Label28, "Label28")
        Me.Label28.ForeColor = System.Drawing.Color.DimGray
        Me.Label28.Name = "Label28"
        '
        'Label27
        '
        resources.ApplyResources(Me.Label27, "Label27")
        Me.Label27.ForeColor = System.Drawing.Color.DimGray
        Me.Label27.Name = "Label27"
        '
        'txt_NameFRunden
        '
        Me.txt_NameFRunden.BackColor = System.Drawing.Color.Moccasin
        resources.ApplyResources(Me.txt_NameFRunden, "txt_NameFRunden")
        Me.txt_NameFRunden.Name = "txt_NameFRunden"
        Me.txt_NameFRunden.ReadOnly = True
        '
        'txt_NameKonstant
        '
        Me.txt_NameKonstant.BackColor = System.Drawing.Color.Moccasin
        resources.ApplyResources(Me.txt_NameKonstant, "txt_NameKonstant")
        Me.txt_NameKonstant.Name = "txt_NameKonstant"
        Me.txt_NameKonstant.ReadOnly = True
        '
        'txt_NameSektor3
        '
        Me.txt_NameSektor3.BackColor = System.Drawing.Color.Moccasin
        resources.ApplyResources(Me.txt_NameSektor3, "txt_NameSektor3")
        Me.txt_NameSektor3.Name = "txt_NameSektor3"
        Me.txt_NameSektor3.ReadOnly = True
        '
        'txt_NameSektor2
        '
        Me.txt_NameSektor2.BackColor = System.Drawing.Color.Moccasin
        resources.ApplyResources(Me.txt_NameSektor2, "txt_NameSektor2")
        Me.txt_NameSektor2.Name = "txt_NameSektor2"
        Me.txt_NameSektor2.ReadOnly = True
        '
        'txt_NameSektor1
        '
        Me.txt_NameSektor1.BackColor = System.Drawing.Color.Moccasin
        resources.ApplyResources(Me.txt_NameSektor1, "txt_NameSektor1")
        Me.txt_NameSektor1.Name = "txt_NameSektor1"
        Me.txt_NameSektor1.ReadOnly = True
        '
        'txt_NameBRunde
        '
        Me.txt_NameBRunde.BackColor = System.Drawing.Color.Moccasin
        resources.ApplyResources(Me.txt_NameBRunde, "txt_NameBRunde")
        Me.txt_NameBRunde.Name = "txt_NameBRunde"
        Me.txt_NameBRunde.ReadOnly = True
        '
        'txt_WertFRunden
        '
        Me.txt_WertFRunden.BackColor = System.Drawing.Color.Moccasin
        resources.ApplyResources(Me.txt_WertFRunden, "txt_WertFRunden")
        Me.txt_WertFRunden.Name = "txt_WertFRunden"
        Me.txt_WertFRunden.ReadOnly = True
        '
        'txt_WertKonstant
        '
        Me.txt_WertKonstant.BackColor = System.Drawing.Color.Moccasin
        resources.ApplyResources(Me.txt_WertKonstant, "txt_WertKonstant")
        Me.txt_WertKonstant.Name = "txt_WertKonstant"
        Me.txt_WertKonstant.ReadOnly = True
        '
        'txt_WertSektor3
        '
        Me.txt_WertSektor3.BackColor = System.Drawing.Color.Moccasin
        resources.ApplyResources(Me.txt_WertSektor3, "txt_WertSektor3")
        Me.txt_WertSektor3.Name = "txt_WertSektor3"
        Me.txt_WertSektor3.ReadOnly = True
        '
        'txt_WertSektor2
        '
        Me.txt_WertSektor2.BackColor = System.Drawing.Color.Moccasin
        resources.ApplyResources(Me.txt_WertSektor2, "txt_WertSektor2")
        Me.txt_WertSektor2.Name = "txt_WertSektor2"
        Me.txt_WertSektor2.ReadOnly = True
        '
        'txt_WertSektor1
        '
        Me.txt_WertSektor1.BackColor = System.Drawing.Color.Moccasin
        resources.ApplyResources(Me.txt_WertSektor1, "txt_WertSektor1")
        Me.txt_WertSektor1.Name = "txt_WertSektor1"
        Me.txt_WertSektor1.ReadOnly = True
        '
        'txt_WertBesteRunde
        '
        Me.txt_WertBesteRunde.BackColor = System.Drawing.Color.Moccasin
        resources.ApplyResources(Me.txt_WertBesteRunde, "txt_WertBesteRunde")
        Me.txt_WertBesteRunde.Name = "txt_WertBesteRunde"
        Me.txt_WertBesteRunde.ReadOnly = True
        '
        'Label26
        '
        resources.ApplyResources(Me.Label26, "Label26")
        Me.Label26.ForeColor = System.Drawing.Color.DimGray
        Me.Label26.Name = "Label26"
        '
        'Label25
        '
        resources.ApplyResources(Me.Label25, "Label25")
        Me.Label25.ForeColor = System.Drawing.Color.DimGray
        Me.Label25.Name = "Label25"
        '
        'Label24
        '
        resources.ApplyResources(Me.Label24, "Label24")
        Me.Label24.ForeColor = System.Drawing.Color.DimGray
        Me.Label24.Name = "Label24"
        '
        'Label23
        '
        resources.ApplyResources(Me.Label23, "Label23")
        Me.Label23.ForeColor = System.Drawing.Color.DimGray
        Me.Label23.Name = "Label23"
        '
        'Label21
        '
        resources.ApplyResources(Me.Label21, "Label21")
        Me.Label21.ForeColor = System.Drawing.Color.DimGray
        Me.Label21.Name = "Label21"
        '
        'Label20
        '
        resources.ApplyResources(Me.Label20, "Label20")
        Me.Label20.ForeColor = System.Drawing.Color.DimGray
        Me.Label20.Name = "Label20"
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label12.Name = "Label12"
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.ABF_LBLinesDataGridView)
        resources.ApplyResources(Me.TabPage1, "TabPage1")
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'ABF_LBLinesDataGridView
        '
        Me.ABF_LBLinesDataGridView.AllowUserToAddRows = False
        Me.ABF_LBLinesDataGridView.AllowUserToDeleteRows = False
        resources.ApplyResources(Me.ABF_LBLinesDataGridView, "ABF_LBLinesDataGridView")
        Me.ABF_LBLinesDataGridView.AutoGenerateColumns = False
        Me.ABF_LBLinesDataGridView.BackgroundColor = System.Drawing.Color.PapayaWhip
        Me.ABF_LBLinesDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ABF_LBLinesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PlatzDataGridViewTextBoxColumn, Me.RaceNumberDataGridViewTextBoxColumn, Me.CurDriverKurzDataGridViewTextBoxColumn, Me.CurDriverFirstNameDataGridViewTextBoxColumn, Me.CurDriverLastNameDataGridViewTextBoxColumn, Me.FahrzeugDataGridViewTextBoxColumn, Me.DataGridViewTextBoxColumn1, Me.TLastLapDataGridViewTextBoxColumn, Me.TBestLapDataGridViewTextBoxColumn, Me.TTotalTimeDataGridViewTextBoxColumn, Me.TGapDataGridViewTextBoxColumn, Me.IDDataGridViewTextBoxColumn, Me.FahrerDataGridViewTextBoxColumn, Me.MissingMPitstopDataGridViewTextBoxColumn})
        Me.ABF_LBLinesDataGridView.DataSource = Me.ABF_LBLinesBS
        Me.ABF_LBLinesDataGridView.Name = "ABF_LBLinesDataGridView"
        Me.ABF_LBLinesDataGridView.RowHeadersVisible = False
        '
        'PlatzDataGridViewTextBoxColumn
        '
        Me.PlatzDataGridViewTextBoxColumn.DataPropertyName = "Platz"
        resources.ApplyResources(Me.PlatzDataGridViewTextBoxColumn, "PlatzDataGridViewTextBoxColumn")
        Me.PlatzDataGridViewTextBoxColumn.Name = "PlatzDataGridViewTextBoxColumn"
        '
        'RaceNumberDataGridViewTextBoxColumn
        '
        Me.RaceNumberDataGridViewTextBoxColumn.DataPropertyName = "RaceNumber"
        resources.ApplyResources(Me.RaceNumberDataGridViewTextBoxColumn, "RaceNumberDataGridViewTextBoxColumn")
        Me.RaceNumberDataGridViewTextBoxColumn.Name = "RaceNumberDataGridViewTextBoxColumn"
        '
        'CurDriverKurzDataGridViewTextBoxColumn
        '
        Me.CurDriverKurzDataGridViewTextBoxColumn.DataPropertyName = "CurDriverKurz"
        resources.ApplyResources(Me.CurDriverKurzDataGridViewTextBoxColumn, "CurDriverKurzDataGridViewTextBoxColumn")
        Me.CurDriverKurzDataGridViewTextBoxColumn.Name = "CurDriverKurzDataGridViewTextBoxColumn"
        '
        'CurDriverFirstNameDataGridViewTextBoxColumn
        '
        Me.CurDriverFirstNameDataGridViewTextBoxColumn.DataPropertyName = "CurDriverFirstName"
        resources.ApplyResources(Me.CurDriverFirstNameDataGridViewTextBoxColumn, "CurDriverFirstNameDataGridViewTextBoxColumn")
        Me.CurDriverFirstNameDataGridViewTextBoxColumn.Name = "CurDriverFirstNameDataGridViewTextBoxColumn"
        '
        'CurDriverLastNameDataGridViewTextBoxColumn
        '
        Me.CurDriverLastNameDataGridViewTextBoxColumn.DataPropertyName = "CurDriverLastName"
        resources.ApplyResources(Me.CurDriverLastNameDataGridViewTextBoxColumn, "CurDriverLastNameDataGridViewTextBoxColumn")
        Me.CurDriverLastNameDataGridViewTextBoxColumn.Name = "CurDriverLastNameDataGridViewTextBoxColumn"
        '
        'FahrzeugDataGridViewTextBoxColumn
        '
        Me.FahrzeugDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.FahrzeugDataGridViewTextBoxColumn.DataPropertyName = "Fahrzeug"
        resources.ApplyResources(Me.FahrzeugDataGridViewTextBoxColumn, "FahrzeugDataGridViewTextBoxColumn")
        Me.FahrzeugDataGridViewTextBoxColumn.Name = "FahrzeugDataGridViewTextBoxColumn"
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "LapCount"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn1, "DataGridViewTextBoxColumn1")
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'TLastLapDataGridViewTextBoxColumn
        '
        Me.TLastLapDataGridViewTextBoxColumn.DataPropertyName = "TLastLap"
        resources.ApplyResources(Me.TLastLapDataGridViewTextBoxColumn, "TLastLapDataGridViewTextBoxColumn")
        Me.TLastLapDataGridViewTextBoxColumn.Name = "TLastLapDataGridViewTextBoxColumn"
        '
        'TBestLapDataGridViewTextBoxColumn
        '
        Me.TBestLapDataGridViewTextBoxColumn.DataPropertyName = "TBestLap"
        resources.ApplyResources(Me.TBestLapDataGridViewTextBoxColumn, "TBestLapDataGridViewTextBoxColumn")
        Me.TBestLapDataGridViewTextBoxColumn.Name = "TBestLapDataGridViewTextBoxColumn"
        '
        'TTotalTimeDataGridViewTextBoxColumn
        '
        Me.TTotalTimeDataGridViewTextBoxColumn.DataPropertyName = "TTotalTime"
        resources.ApplyResources(Me.TTotalTimeDataGridViewTextBoxColumn, "TTotalTimeDataGridViewTextBoxColumn")
        Me.TTotalTimeDataGridViewTextBoxColumn.Name = "TTotalTimeDataGridViewTextBoxColumn"
        '
        'TGapDataGridViewTextBoxColumn
        '
        Me.TGapDataGridViewTextBoxColumn.DataPropertyName = "TGap"
        resources.ApplyResources(Me.TGapDataGridViewTextBoxColumn, "TGapDataGridViewTextBoxColumn")
        Me.TGapDataGridViewTextBoxColumn.Name = "TGapDataGridViewTextBoxColumn"
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        resources.ApplyResources(Me.IDDataGridViewTextBoxColumn, "IDDataGridViewTextBoxColumn")
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        '
        'FahrerDataGridViewTextBoxColumn
        '
        Me.FahrerDataGridViewTextBoxColumn.DataPropertyName = "Fahrer"
        resources.ApplyResources(Me.FahrerDataGridViewTextBoxColumn, "FahrerDataGridViewTextBoxColumn")
        Me.FahrerDataGridViewTextBoxColumn.Name = "FahrerDataGridViewTextBoxColumn"
        Me.FahrerDataGridViewTextBoxColumn.ReadOnly = True
        '
        'MissingMPitstopDataGridViewTextBoxColumn
        '
        Me.MissingMPitstopDataGridViewTextBoxColumn.DataPropertyName = "MissingMPitstop"
        resources.ApplyResources(Me.MissingMPitstopDataGridViewTextBoxColumn, "MissingMPitstopDataGridViewTextBoxColumn")
        Me.MissingMPitstopDataGridViewTextBoxColumn.Name = "MissingMPitstopDataGridViewTextBoxColumn"
        '
        'ABF_LBLinesBS
        '
        Me.ABF_LBLinesBS.DataMember = "ABF_LBLines"
        Me.ABF_LBLinesBS.DataSource = Me.DSet_LBErgebnis
        '
        'TabPage3
        '
        resources.ApplyResources(Me.TabPage3, "TabPage3")
        Me.TabPage3.Controls.Add(Me.TableLayoutPanel3)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel3
        '
        resources.ApplyResources(Me.TableLayoutPanel3, "TableLayoutPanel3")
        Me.TableLayoutPanel3.Controls.Add(Me.Label3, 2, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.TAB_Sektor1DataGridView, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Label2, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.TAB_Sektor2DataGridView, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.TAB_Sektor3DataGridView, 2, 1)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label3.Name = "Label3"
        '
        'TAB_Sektor1DataGridView
        '
        Me.TAB_Sektor1DataGridView.AllowUserToAddRows = False
        Me.TAB_Sektor1DataGridView.AllowUserToDeleteRows = False
        resources.ApplyResources(Me.TAB_Sektor1DataGridView, "TAB_Sektor1DataGridView")
        Me.TAB_Sektor1DataGridView.AutoGenerateColumns = False
        Me.TAB_Sektor1DataGridView.BackgroundColor = System.Drawing.Color.PapayaWhip
        Me.TAB_Sektor1DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TAB_Sektor1DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PosDataGridViewTextBoxColumn, Me.RaceNumberDataGridViewTextBoxColumn1, Me.DriverDataGridViewTextBoxColumn, Me.TBestSplitDataGridViewTextBoxColumn, Me.TGapDataGridViewTextBoxColumn1, Me.GapDataGridViewTextBoxColumn, Me.BestSplitDataGridViewTextBoxColumn})
        Me.TAB_Sektor1DataGridView.DataSource = Me.TAB_Sektor1BS
        Me.TAB_Sektor1DataGridView.Name = "TAB_Sektor1DataGridView"
        Me.TAB_Sektor1DataGridView.RowHeadersVisible = False
        '
        'PosDataGridViewTextBoxColumn
        '
        Me.PosDataGridViewTextBoxColumn.DataPropertyName = "Pos"
        resources.ApplyResources(Me.PosDataGridViewTextBoxColumn, "PosDataGridViewTextBoxColumn")
        Me.PosDataGridViewTextBoxColumn.Name = "PosDataGridViewTextBoxColumn"
        '
        'RaceNumberDataGridViewTextBoxColumn1
        '
        Me.RaceNumberDataGridViewTextBoxColumn1.DataPropertyName = "RaceNumber"
        resources.ApplyResources(Me.RaceNumberDataGridViewTextBoxColumn1, "RaceNumberDataGridViewTextBoxColumn1")
        Me.RaceNumberDataGridViewTextBoxColumn1.Name = "RaceNumberDataGridViewTextBoxColumn1"
        '
        'DriverDataGridViewTextBoxColumn
        '
        Me.DriverDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DriverDataGridViewTextBoxColumn.DataPropertyName = "Driver"
        resources.ApplyResources(Me.DriverDataGridViewTextBoxColumn, "DriverDataGridViewTextBoxColumn")
        Me.DriverDataGridViewTextBoxColumn.Name = "DriverDataGridViewTextBoxColumn"
        '
        'TBestSplitDataGridViewTextBoxColumn
        '
        Me.TBestSplitDataGridViewTextBoxColumn.DataPropertyName = "TBestSplit"
        resources.ApplyResources(Me.TBestSplitDataGridViewTextBoxColumn, "TBestSplitDataGridViewTextBoxColumn")
        Me.TBestSplitDataGridViewTextBoxColumn.Name = "TBestSplitDataGridViewTextBoxColumn"
        '
        'TGapDataGridViewTextBoxColumn1
        '
        Me.TGapDataGridViewTextBoxColumn1.DataPropertyName = "TGap"
        resources.ApplyResources(Me.TGapDataGridViewTextBoxColumn1, "TGapDataGridViewTextBoxColumn1")
        Me.TGapDataGridViewTextBoxColumn1.Name = "TGapDataGridViewTextBoxColumn1"
        '
        'GapDataGridViewTextBoxColumn
        '
        Me.GapDataGridViewTextBoxColumn.DataPropertyName = "Gap"
        resources.ApplyResources(Me.GapDataGridViewTextBoxColumn, "GapDataGridViewTextBoxColumn")
        Me.GapDataGridViewTextBoxColumn.Name = "GapDataGridViewTextBoxColumn"
        '
        'BestSplitDataGridViewTextBoxColumn
        '
        Me.BestSplitDataGridViewTextBoxColumn.DataPropertyName = "BestSplit"
        resources.ApplyResources(Me.BestSplitDataGridViewTextBoxColumn, "BestSplitDataGridViewTextBoxColumn")
        Me.BestSplitDataGridViewTextBoxColumn.Name = "BestSplitDataGridViewTextBoxColumn"
        '
        'TAB_Sektor1BS
        '
        Me.TAB_Sektor1BS.DataMember = "TAB_Sektor1"
        Me.TAB_Sektor1BS.DataSource = Me.DSet_LBErgebnis
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label2.Name = "Label2"
        '
        'TAB_Sektor2DataGridView
        '
        Me.TAB_Sektor2DataGridView.AllowUserToAddRows = False
        Me.TAB_Sektor2DataGridView.AllowUserToDeleteRows = False
        resources.ApplyResources(Me.TAB_Sektor2DataGridView, "TAB_Sektor2DataGridView")
        Me.TAB_Sektor2DataGridView.AutoGenerateColumns = False
        Me.TAB_Sektor2DataGridView.BackgroundColor = System.Drawing.Color.PapayaWhip
        Me.TAB_Sektor2DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TAB_Sektor2DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PosDataGridViewTextBoxColumn1, Me.RaceNumberDataGridViewTextBoxColumn2, Me.DriverDataGridViewTextBoxColumn1, Me.TBestSplitDataGridViewTextBoxColumn1, Me.TGapDataGridViewTextBoxColumn2, Me.GapDataGridViewTextBoxColumn1, Me.BestSplitDataGridViewTextBoxColumn1})
        Me.TAB_Sektor2DataGridView.DataSource = Me.TAB_Sektor2BS
        Me.TAB_Sektor2DataGridView.Name = "TAB_Sektor2DataGridView"
        Me.TAB_Sektor2DataGridView.RowHeadersVisible = False
        '
        'PosDataGridViewTextBoxColumn1
        '
        Me.PosDataGridViewTextBoxColumn1.DataPropertyName = "Pos"
        resources.ApplyResources(Me.PosDataGridViewTextBoxColumn1, "PosDataGridViewTextBoxColumn1")
        Me.PosDataGridViewTextBoxColumn1.Name = "PosDataGridViewTextBoxColumn1"
        '
        'RaceNumberDataGridViewTextBoxColumn2
        '
        Me.RaceNumberDataGridViewTextBoxColumn2.DataPropertyName = "RaceNumber"
        resources.ApplyResources(Me.RaceNumberDataGridViewTextBoxColumn2, "RaceNumberDataGridViewTextBoxColumn2")
        Me.RaceNumberDataGridViewTextBoxColumn2.Name = "RaceNumberDataGridViewTextBoxColumn2"
        '
        'DriverDataGridViewTextBoxColumn1
        '
        Me.DriverDataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DriverDataGridViewTextBoxColumn1.DataPropertyName = "Driver"
        resources.ApplyResources(Me.DriverDataGridViewTextBoxColumn1, "DriverDataGridViewTextBoxColumn1")
        Me.DriverDataGridViewTextBoxColumn1.Name = "DriverDataGridViewTextBoxColumn1"
        '
        'TBestSplitDataGridViewTextBoxColumn1
        '
        Me.TBestSplitDataGridViewTextBoxColumn1.DataPropertyName = "TBestSplit"
        resources.ApplyResources(Me.TBestSplitDataGridViewTextBoxColumn1, "TBestSplitDataGridViewTextBoxColumn1")
        Me.TBestSplitDataGridViewTextBoxColumn1.Name = "TBestSplitDataGridViewTextBoxColumn1"
        '
        'TGapDataGridViewTextBoxColumn2
        '
        Me.TGapDataGridViewTextBoxColumn2.DataPropertyName = "TGap"
        resources.ApplyResources(Me.TGapDataGridViewTextBoxColumn2, "TGapDataGridViewTextBoxColumn2")
        Me.TGapDataGridViewTextBoxColumn2.Name = "TGapDataGridViewTextBoxColumn2"
        '
        'GapDataGridViewTextBoxColumn1
        '
        Me.GapDataGridViewTextBoxColumn1.DataPropertyName = "Gap"
        resources.ApplyResources(Me.GapDataGridViewTextBoxColumn1, "GapDataGridViewTextBoxColumn1")
        Me.GapDataGridViewTextBoxColumn1.Name = "GapDataGridViewTextBoxColumn1"
        '
        'BestSplitDataGridViewTextBoxColumn1
        '
        Me.BestSplitDataGridViewTextBoxColumn1.DataPropertyName = "BestSplit"
        resources.ApplyResources(Me.BestSplitDataGridViewTextBoxColumn1, "BestSplitDataGridViewTextBoxColumn1")
        Me.BestSplitDataGridViewTextBoxColumn1.Name = "BestSplitDataGridViewTextBoxColumn1"
        '
        'TAB_Sektor2BS
        '
        Me.TAB_Sektor2BS.DataMember = "TAB_Sektor2"
        Me.TAB_Sektor2BS.DataSource = Me.DSet_LBErgebnis
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label1.Name = "Label1"
        '
        'TAB_Sektor3DataGridView
        '
        Me.TAB_Sektor3DataGridView.AllowUserToAddRows = False
        Me.TAB_Sektor3DataGridView.AllowUserToDeleteRows = False
        resources.ApplyResources(Me.TAB_Sektor3DataGridView, "TAB_Sektor3DataGridView")
        Me.TAB_Sektor3DataGridView.AutoGenerateColumns = False
        Me.TAB_Sektor3DataGridView.BackgroundColor = System.Drawing.Color.PapayaWhip
        Me.TAB_Sektor3DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TAB_Sektor3DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PosDataGridViewTextBoxColumn2, Me.RaceNumberDataGridViewTextBoxColumn3, Me.DriverDataGridViewTextBoxColumn2, Me.TBestSplitDataGridViewTextBoxColumn2, Me.TGapDataGridViewTextBoxColumn3, Me.GapDataGridViewTextBoxColumn2, Me.BestSplitDataGridViewTextBoxColumn2})
        Me.TAB_Sektor3DataGridView.DataSource = Me.TAB_Sektor3BS
        Me.TAB_Sektor3DataGridView.Name = "TAB_Sektor3DataGridView"
        Me.TAB_Sektor3DataGridView.RowHeadersVisible = False
        '
        'PosDataGridViewTextBoxColumn2
        '
        Me.PosDataGridViewTextBoxColumn2.DataPropertyName = "Pos"
        resources.ApplyResources(Me.PosDataGridViewTextBoxColumn2, "PosDataGridViewTextBoxColumn2")
        Me.PosDataGridViewTextBoxColumn2.Name = "PosDataGridViewTextBoxColumn2"
        '
        'RaceNumberDataGridViewTextBoxColumn3
        '
        Me.RaceNumberDataGridViewTextBoxColumn3.DataPropertyName = "RaceNumber"
        resources.ApplyResources(Me.RaceNumberDataGridViewTextBoxColumn3, "RaceNumberDataGridViewTextBoxColumn3")
        Me.RaceNumberDataGridViewTextBoxColumn3.Name = "RaceNumberDataGridViewTextBoxColumn3"
        '
        'DriverDataGridViewTextBoxColumn2
        '
        Me.DriverDataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DriverDataGridViewTextBoxColumn2.DataPropertyName = "Driver"
        resources.ApplyResources(Me.DriverDataGridViewTextBoxColumn2, "DriverDataGridViewTextBoxColumn2")
        Me.DriverDataGridViewTextBoxColumn2.Name = "DriverDataGridViewTextBoxColumn2"
        '
        'TBestSplitDataGridViewTextBoxColumn2
        '
        Me.TBestSplitDataGridViewTextBoxColumn2.DataPropertyName = "TBestSplit"
        resources.ApplyResources(Me.TBestSplitDataGridViewTextBoxColumn2, "TBestSplitDataGridViewTextBoxColumn2")
        Me.TBestSplitDataGridViewTextBoxColumn2.Name = "TBestSplitDataGridViewTextBoxColumn2"
        '
        'TGapDataGridViewTextBoxColumn3
        '
        Me.TGapDataGridViewTextBoxColumn3.DataPropertyName = "TGap"
        resources.ApplyResources(Me.TGapDataGridViewTextBoxColumn3, "TGapDataGridViewTextBoxColumn3")
        Me.TGapDataGridViewTextBoxColumn3.Name = "TGapDataGridViewTextBoxColumn3"
        '
        'GapDataGridViewTextBoxColumn2
        '
        Me.GapDataGridViewTextBoxColumn2.DataPropertyName = "Gap"
        resources.ApplyResources(Me.GapDataGridViewTextBoxColumn2, "GapDataGridViewTextBoxColumn2")
        Me.GapDataGridViewTextBoxColumn2.Name = "GapDataGridViewTextBoxColumn2"
        '
        'BestSplitDataGridViewTextBoxColumn2
        '
        Me.BestSplitDataGridViewTextBoxColumn2.DataPropertyName = "BestSplit"
        resources.ApplyResources(Me.BestSplitDataGridViewTextBoxColumn2, "BestSplitDataGridViewTextBoxColumn2")
        Me.BestSplitDataGridViewTextBoxColumn2.Name = "BestSplitDataGridViewTextBoxColumn2"
        '
        'TAB_Sektor3BS
        '
        Me.TAB_Sektor3BS.DataMember = "TAB_Sektor3"
        Me.TAB_Sektor3BS.DataSource = Me.DSet_LBErgebnis
        '
        'TabPage4
        '
        resources.ApplyResources(Me.TabPage4, "TabPage4")
        Me.TabPage4.Controls.Add(Me.TableLayoutPanel4)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel4
        '
        resources.ApplyResources(Me.TableLayoutPanel4, "TableLayoutPanel4")
        Me.TableLayoutPanel4.Controls.Add(Me.Label5, 2, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label4, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.ABF_KonsiDataGridView, 0, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.ABF_LeadDataGridView, 2, 1)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label5.Name = "Label5"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label4.Name = "Label4"
        '
        'ABF_KonsiDataGridView
        '
        Me.ABF_KonsiDataGridView.AllowUserToAddRows = False
        Me.ABF_KonsiDataGridView.AllowUserToDeleteRows = False
        Me.ABF_KonsiDataGridView.AutoGenerateColumns = False
        Me.ABF_KonsiDataGridView.BackgroundColor = System.Drawing.Color.PapayaWhip
        Me.ABF_KonsiDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ABF_KonsiDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PlatzDataGridViewTextBoxColumn1, Me.RaceNumberDataGridViewTextBoxColumn4, Me.CurDriverKurzDataGridViewTextBoxColumn1, Me.CurDriverFirstNameDataGridViewTextBoxColumn1, Me.CurDriverLastNameDataGridViewTextBoxColumn1, Me.KonsDataGridViewTextBoxColumn})
        Me.ABF_KonsiDataGridView.DataSource = Me.ABF_KonsiBS
        resources.ApplyResources(Me.ABF_KonsiDataGridView, "ABF_KonsiDataGridView")
        Me.ABF_KonsiDataGridView.Name = "ABF_KonsiDataGridView"
        Me.ABF_KonsiDataGridView.RowHeadersVisible = False
        '
        'PlatzDataGridViewTextBoxColumn1
        '
        Me.PlatzDataGridViewTextBoxColumn1.DataPropertyName = "Platz"
        resources.ApplyResources(Me.PlatzDataGridViewTextBoxColumn1, "PlatzDataGridViewTextBoxColumn1")
        Me.PlatzDataGridViewTextBoxColumn1.Name = "PlatzDataGridViewTextBoxColumn1"
        '
        'RaceNumberDataGridViewTextBoxColumn4
        '
        Me.RaceNumberDataGridViewTextBoxColumn4.DataPropertyName = "RaceNumber"
        resources.ApplyResources(Me.RaceNumberDataGridViewTextBoxColumn4, "RaceNumberDataGridViewTextBoxColumn4")
        Me.RaceNumberDataGridViewTextBoxColumn4.Name = "RaceNumberDataGridViewTextBoxColumn4"
        '
        'CurDriverKurzDataGridViewTextBoxColumn1
        '
        Me.CurDriverKurzDataGridViewTextBoxColumn1.DataPropertyName = "CurDriverKurz"
        resources.ApplyResources(Me.CurDriverKurzDataGridViewTextBoxColumn1, "CurDriverKurzDataGridViewTextBoxColumn1")
        Me.CurDriverKurzDataGridViewTextBoxColumn1.Name = "CurDriverKurzDataGridViewTextBoxColumn1"
        '
        'CurDriverFirstNameDataGridViewTextBoxColumn1
        '
        Me.CurDriverFirstNameDataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.CurDriverFirstNameDataGridViewTextBoxColumn1.DataPropertyName = "CurDriverFirstName"
        resources.ApplyResources(Me.CurDriverFirstNameDataGridViewTextBoxColumn1, "CurDriverFirstNameDataGridViewTextBoxColumn1")
        Me.CurDriverFirstNameDataGridViewTextBoxColumn1.Name = "CurDriverFirstNameDataGridViewTextBoxColumn1"
        '
        'CurDriverLastNameDataGridViewTextBoxColumn1
        '
        Me.CurDriverLastNameDataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.CurDriverLastNameDataGridViewTextBoxColumn1.DataPropertyName = "CurDriverLastName"
        resources.ApplyResources(Me.CurDriverLastNameDataGridViewTextBoxColumn1, "CurDriverLastNameDataGridViewTextBoxColumn1")
        Me.CurDriverLastNameDataGridViewTextBoxColumn1.Name = "CurDriverLastNameDataGridViewTextBoxColumn1"
        '
        'KonsDataGridViewTextBoxColumn
        '
        Me.KonsDataGridViewTextBoxColumn.DataPropertyName = "Kons"
        DataGridViewCellStyle1.Format = "N3"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.KonsDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle1
        resources.ApplyResources(Me.KonsDataGridViewTextBoxColumn, "KonsDataGridViewTextBoxColumn")
        Me.KonsDataGridViewTextBoxColumn.Name = "KonsDataGridViewTextBoxColumn"
        Me.KonsDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ABF_KonsiBS
        '
        Me.ABF_KonsiBS.DataMember = "ABF_Konsi"
        Me.ABF_KonsiBS.DataSource = Me.DSet_LBErgebnis
        '
        'ABF_LeadDataGridView
        '
        Me.ABF_LeadDataGridView.AllowUserToAddRows = False
        Me.ABF_LeadDataGridView.AllowUserToDeleteRows = False
        Me.ABF_LeadDataGridView.AutoGenerateColumns = False
        Me.ABF_LeadDataGridView.BackgroundColor = System.Drawing.Color.PapayaWhip
        Me.ABF_LeadDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ABF_LeadDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.RundenDataGridViewTextBoxColumn, Me.RaceNumberDataGridViewTextBoxColumn5, Me.CurDriverKurzDataGridViewTextBoxColumn2, Me.CurDriverFirstNameDataGridViewTextBoxColumn2, Me.CurDriverLastNameDataGridViewTextBoxColumn2, Me.FahrzeugDataGridViewTextBoxColumn1})
        Me.ABF_LeadDataGridView.DataSource = Me.ABF_LeadBS
        resources.ApplyResources(Me.ABF_LeadDataGridView, "ABF_LeadDataGridView")
        Me.ABF_LeadDataGridView.Name = "ABF_LeadDataGridView"
        Me.ABF_LeadDataGridView.RowHeadersVisible = False
        '
        'RundenDataGridViewTextBoxColumn
        '
        Me.RundenDataGridViewTextBoxColumn.DataPropertyName = "Runden"
        resources.ApplyResources(Me.RundenDataGridViewTextBoxColumn, "RundenDataGridViewTextBoxColumn")
        Me.RundenDataGridViewTextBoxColumn.Name = "RundenDataGridViewTextBoxColumn"
        '
        'RaceNumberDataGridViewTextBoxColumn5
        '
        Me.RaceNumberDataGridViewTextBoxColumn5.DataPropertyName = "RaceNumber"
        resources.ApplyResources(Me.RaceNumberDataGridViewTextBoxColumn5, "RaceNumberDataGridViewTextBoxColumn5")
        Me.RaceNumberDataGridViewTextBoxColumn5.Name = "RaceNumberDataGridViewTextBoxColumn5"
        '
        'CurDriverKurzDataGridViewTextBoxColumn2
        '
        Me.CurDriverKurzDataGridViewTextBoxColumn2.DataPropertyName = "CurDriverKurz"
        resources.ApplyResources(Me.CurDriverKurzDataGridViewTextBoxColumn2, "CurDriverKurzDataGridViewTextBoxColumn2")
        Me.CurDriverKurzDataGridViewTextBoxColumn2.Name = "CurDriverKurzDataGridViewTextBoxColumn2"
        '
        'CurDriverFirstNameDataGridViewTextBoxColumn2
        '
        Me.CurDriverFirstNameDataGridViewTextBoxColumn2.DataPropertyName = "CurDriverFirstName"
        resources.ApplyResources(Me.CurDriverFirstNameDataGridViewTextBoxColumn2, "CurDriverFirstNameDataGridViewTextBoxColumn2")
        Me.CurDriverFirstNameDataGridViewTextBoxColumn2.Name = "CurDriverFirstNameDataGridViewTextBoxColumn2"
        '
        'CurDriverLastNameDataGridViewTextBoxColumn2
        '
        Me.CurDriverLastNameDataGridViewTextBoxColumn2.DataPropertyName = "CurDriverLastName"
        resources.ApplyResources(Me.CurDriverLastNameDataGridViewTextBoxColumn2, "CurDriverLastNameDataGridViewTextBoxColumn2")
        Me.CurDriverLastNameDataGridViewTextBoxColumn2.Name = "CurDriverLastNameDataGridViewTextBoxColumn2"
        '
        'FahrzeugDataGridViewTextBoxColumn1
        '
        Me.FahrzeugDataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.FahrzeugDataGridViewTextBoxColumn1.DataPropertyName = "Fahrzeug"
        resources.ApplyResources(Me.FahrzeugDataGridViewTextBoxColumn1, "FahrzeugDataGridViewTextBoxColumn1")
        Me.FahrzeugDataGridViewTextBoxColumn1.Name = "FahrzeugDataGridViewTextBoxColumn1"
        '
        'ABF_LeadBS
        '
        Me.ABF_LeadBS.DataMember = "ABF_Lead"
        Me.ABF_LeadBS.DataSource = Me.DSet_LBErgebnis
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.TableLayoutPanel5)
        resources.ApplyResources(Me.TabPage5, "TabPage5")
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel5
        '
        resources.ApplyResources(Me.TableLayoutPanel5, "TableLayoutPanel5")
        Me.TableLayoutPanel5.Controls.Add(Me.Label6, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.ABF_PenaltisDataGridView, 0, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.ABF_PostPenaltisDataGridView, 0, 4)
        Me.TableLayoutPanel5.Controls.Add(Me.Label7, 0, 3)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label6.Name = "Label6"
        '
        'ABF_PenaltisDataGridView
        '
        Me.ABF_PenaltisDataGridView.AllowUserToAddRows = False
        Me.ABF_PenaltisDataGridView.AllowUserToDeleteRows = False
        Me.ABF_PenaltisDataGridView.AutoGenerateColumns = False
        Me.ABF_PenaltisDataGridView.BackgroundColor = System.Drawing.Color.PapayaWhip
        Me.ABF_PenaltisDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ABF_PenaltisDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.RaceNumberDataGridViewTextBoxColumn6, Me.CurDriverKurzDataGridViewTextBoxColumn3, Me.CurDriverFirstNameDataGridViewTextBoxColumn3, Me.CurDriverLastNameDataGridViewTextBoxColumn3, Me.ReasonDataGridViewTextBoxColumn, Me.PenaltyDataGridViewTextBoxColumn, Me.ViolationInLapDataGridViewTextBoxColumn, Me.ClearedInLapDataGridViewTextBoxColumn, Me.PenaltyValueDataGridViewTextBoxColumn})
        Me.ABF_PenaltisDataGridView.DataSource = Me.ABF_PenaltisBS
        resources.ApplyResources(Me.ABF_PenaltisDataGridView, "ABF_PenaltisDataGridView")
        Me.ABF_PenaltisDataGridView.Name = "ABF_PenaltisDataGridView"
        Me.ABF_PenaltisDataGridView.RowHeadersVisible = False
        '
        'RaceNumberDataGridViewTextBoxColumn6
        '
        Me.RaceNumberDataGridViewTextBoxColumn6.DataPropertyName = "RaceNumber"
        resources.ApplyResources(Me.RaceNumberDataGridViewTextBoxColumn6, "RaceNumberDataGridViewTextBoxColumn6")
        Me.RaceNumberDataGridViewTextBoxColumn6.Name = "RaceNumberDataGridViewTextBoxColumn6"
        '
        'CurDriverKurzDataGridViewTextBoxColumn3
        '
        Me.CurDriverKurzDataGridViewTextBoxColumn3.DataPropertyName = "CurDriverKurz"
        resources.ApplyResources(Me.CurDriverKurzDataGridViewTextBoxColumn3, "CurDriverKurzDataGridViewTextBoxColumn3")
        Me.CurDriverKurzDataGridViewTextBoxColumn3.Name = "CurDriverKurzDataGridViewTextBoxColumn3"
        '
        'CurDriverFirstNameDataGridViewTextBoxColumn3
        '
        Me.CurDriverFirstNameDataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.CurDriverFirstNameDataGridViewTextBoxColumn3.DataPropertyName = "CurDriverFirstName"
        resources.ApplyResources(Me.CurDriverFirstNameDataGridViewTextBoxColumn3, "CurDriverFirstNameDataGridViewTextBoxColumn3")
        Me.CurDriverFirstNameDataGridViewTextBoxColumn3.Name = "CurDriverFirstNameDataGridViewTextBoxColumn3"
        '
        'CurDriverLastNameDataGridViewTextBoxColumn3
        '
        Me.CurDriverLastNameDataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.CurDriverLastNameDataGridViewTextBoxColumn3.DataPropertyName = "CurDriverLastName"
        resources.ApplyResources(Me.CurDriverLastNameDataGridViewTextBoxColumn3, "CurDriverLastNameDataGridViewTextBoxColumn3")
        Me.CurDriverLastNameDataGridViewTextBoxColumn3.Name = "CurDriverLastNameDataGridViewTextBoxColumn3"
        '
        'ReasonDataGridViewTextBoxColumn
        '
        Me.ReasonDataGridViewTextBoxColumn.DataPropertyName = "reason"
        resources.ApplyResources(Me.ReasonDataGridViewTextBoxColumn, "ReasonDataGridViewTextBoxColumn")
        Me.ReasonDataGridViewTextBoxColumn.Name = "ReasonDataGridViewTextBoxColumn"
        '
        'PenaltyDataGridViewTextBoxColumn
        '
        Me.PenaltyDataGridViewTextBoxColumn.DataPropertyName = "penalty"
        resources.ApplyResources(Me.PenaltyDataGridViewTextBoxColumn, "PenaltyDataGridViewTextBoxColumn")
        Me.PenaltyDataGridViewTextBoxColumn.Name = "PenaltyDataGridViewTextBoxColumn"
        '
        'ViolationInLapDataGridViewTextBoxColumn
        '
        Me.ViolationInLapDataGridViewTextBoxColumn.DataPropertyName = "violationInLap"
        resources.ApplyResources(Me.ViolationInLapDataGridViewTextBoxColumn, "ViolationInLapDataGridViewTextBoxColumn")
        Me.ViolationInLapDataGridViewTextBoxColumn.Name = "ViolationInLapDataGridViewTextBoxColumn"
        '
        'ClearedInLapDataGridViewTextBoxColumn
        '
        Me.ClearedInLapDataGridViewTextBoxColumn.DataPropertyName = "clearedInLap"
        resources.ApplyResources(Me.ClearedInLapDataGridViewTextBoxColumn, "ClearedInLapDataGridViewTextBoxColumn")
        Me.ClearedInLapDataGridViewTextBoxColumn.Name = "ClearedInLapDataGridViewTextBoxColumn"
        '
        'PenaltyValueDataGridViewTextBoxColumn
        '
        Me.PenaltyValueDataGridViewTextBoxColumn.DataPropertyName = "penaltyValue"
        resources.ApplyResources(Me.PenaltyValueDataGridViewTextBoxColumn, "PenaltyValueDataGridViewTextBoxColumn")
        Me.PenaltyValueDataGridViewTextBoxColumn.Name = "PenaltyValueDataGridViewTextBoxColumn"
        '
        'ABF_PenaltisBS
        '
        Me.ABF_PenaltisBS.DataMember = "ABF_Penaltis"
        Me.ABF_PenaltisBS.DataSource = Me.DSet_LBErgebnis
        '
        'ABF_PostPenaltisDataGridView
        '
        Me.ABF_PostPenaltisDataGridView.AllowUserToAddRows = False
        Me.ABF_PostPenaltisDataGridView.AllowUserToDeleteRows = False
        Me.ABF_PostPenaltisDataGridView.AutoGenerateColumns = False
        Me.ABF_PostPenaltisDataGridView.BackgroundColor = System.Drawing.Color.PapayaWhip
        Me.ABF_PostPenaltisDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ABF_PostPenaltisDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.RaceNumberDataGridViewTextBoxColumn7, Me.CurDriverKurzDataGridViewTextBoxColumn4, Me.CurDriverFirstNameDataGridViewTextBoxColumn4, Me.CurDriverLastNameDataGridViewTextBoxColumn4, Me.ReasonDataGridViewTextBoxColumn1, Me.PenaltyDataGridViewTextBoxColumn1, Me.PenaltyValueDataGridViewTextBoxColumn1, Me.ViolationInLapDataGridViewTextBoxColumn1, Me.ClearedInLapDataGridViewTextBoxColumn1})
        Me.ABF_PostPenaltisDataGridView.DataSource = Me.ABF_PostPenaltisBS
        resources.ApplyResources(Me.ABF_PostPenaltisDataGridView, "ABF_PostPenaltisDataGridView")
        Me.ABF_PostPenaltisDataGridView.Name = "ABF_PostPenaltisDataGridView"
        Me.ABF_PostPenaltisDataGridView.RowHeadersVisible = False
        '
        'RaceNumberDataGridViewTextBoxColumn7
        '
        Me.RaceNumberDataGridViewTextBoxColumn7.DataPropertyName = "RaceNumber"
        resources.ApplyResources(Me.RaceNumberDataGridViewTextBoxColumn7, "RaceNumberDataGridViewTextBoxColumn7")
        Me.RaceNumberDataGridViewTextBoxColumn7.Name = "RaceNumberDataGridViewTextBoxColumn7"
        '
        'CurDriverKurzDataGridViewTextBoxColumn4
        '
        Me.CurDriverKurzDataGridViewTextBoxColumn4.DataPropertyName = "CurDriverKurz"
        resources.ApplyResources(Me.CurDriverKurzDataGridViewTextBoxColumn4, "CurDriverKurzDataGridViewTextBoxColumn4")
        Me.CurDriverKurzDataGridViewTextBoxColumn4.Name = "CurDriverKurzDataGridViewTextBoxColumn4"
        '
        'CurDriverFirstNameDataGridViewTextBoxColumn4
        '
        Me.CurDriverFirstNameDataGridViewTextBoxColumn4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.CurDriverFirstNameDataGridViewTextBoxColumn4.DataPropertyName = "CurDriverFirstName"
        resources.ApplyResources(Me.CurDriverFirstNameDataGridViewTextBoxColumn4, "CurDriverFirstNameDataGridViewTextBoxColumn4")
        Me.CurDriverFirstNameDataGridViewTextBoxColumn4.Name = "CurDriverFirstNameDataGridViewTextBoxColumn4"
        '
        'CurDriverLastNameDataGridViewTextBoxColumn4
        '
        Me.CurDriverLastNameDataGridViewTextBoxColumn4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.CurDriverLastNameDataGridViewTextBoxColumn4.DataPropertyName = "CurDriverLastName"
        resources.ApplyResources(Me.CurDriverLastNameDataGridViewTextBoxColumn4, "CurDriverLastNameDataGridViewTextBoxColumn4")
        Me.CurDriverLastNameDataGridViewTextBoxColumn4.Name = "CurDriverLastNameDataGridViewTextBoxColumn4"
        '
        'ReasonDataGridViewTextBoxColumn1
        '
        Me.ReasonDataGridViewTextBoxColumn1.DataPropertyName = "reason"
        resources.ApplyResources(Me.ReasonDataGridViewTextBoxColumn1, "ReasonDataGridViewTextBoxColumn1")
        Me.ReasonDataGridViewTextBoxColumn1.Name = "ReasonDataGridViewTextBoxColumn1"
        '
        'PenaltyDataGridViewTextBoxColumn1
        '
        Me.PenaltyDataGridViewTextBoxColumn1.DataPropertyName = "penalty"
        resources.ApplyResources(Me.PenaltyDataGridViewTextBoxColumn1, "PenaltyDataGridViewTextBoxColumn1")
        Me.PenaltyDataGridViewTextBoxColumn1.Name = "PenaltyDataGridViewTextBoxColumn1"
        '
        'PenaltyValueDataGridViewTextBoxColumn1
        '
        Me.PenaltyValueDataGridViewTextBoxColumn1.DataPropertyName = "penaltyValue"
        resources.ApplyResources(Me.PenaltyValueDataGridViewTextBoxColumn1, "PenaltyValueDataGridViewTextBoxColumn1")
        Me.PenaltyValueDataGridViewTextBoxColumn1.Name = "PenaltyValueDataGridViewTextBoxColumn1"
        '
        'ViolationInLapDataGridViewTextBoxColumn1
        '
        Me.ViolationInLapDataGridViewTextBoxColumn1.DataPropertyName = "violationInLap"
        resources.ApplyResources(Me.ViolationInLapDataGridViewTextBoxColumn1, "ViolationInLapDataGridViewTextBoxColumn1")
        Me.ViolationInLapDataGridViewTextBoxColumn1.Name = "ViolationInLapDataGridViewTextBoxColumn1"
        '
        'ClearedInLapDataGridViewTextBoxColumn1
        '
        Me.ClearedInLapDataGridViewTextBoxColumn1.DataPropertyName = "clearedInLap"
        resources.ApplyResources(Me.ClearedInLapDataGridViewTextBoxColumn1, "ClearedInLapDataGridViewTextBoxColumn1")
        Me.ClearedInLapDataGridViewTextBoxColumn1.Name = "ClearedInLapDataGridViewTextBoxColumn1"
        '
        'ABF_PostPenaltisBS
        '
        Me.ABF_PostPenaltisBS.DataMember = "ABF_PostPenaltis"
        Me.ABF_PostPenaltisBS.DataSource = Me.DSet_LBErgebnis
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label7.Name = "Label7"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.TableLayoutPanel6)
        resources.ApplyResources(Me.TabPage2, "TabPage2")
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel6
        '
        resources.ApplyResources(Me.TableLayoutPanel6, "TableLayoutPanel6")
        Me.TableLayoutPanel6.Controls.Add(Me.Panel1, 0, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.TableLayoutPanel7, 0, 0)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        '
        'Panel1
        '
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Controls.Add(Me.Chart1)
        Me.Panel1.Name = "Panel1"
        '
        'Chart1
        '
        resources.ApplyResources(Me.Chart1, "Chart1")
        Me.Chart1.BackColor = System.Drawing.Color.PapayaWhip
        ChartArea1.AxisX.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.NotSet
        ChartArea1.AxisX.MajorGrid.LineColor = System.Drawing.Color.Gainsboro
        ChartArea1.AxisX.MajorTickMark.Enabled = False
        ChartArea1.AxisX.MajorTickMark.LineColor = System.Drawing.Color.Red
        ChartArea1.AxisX.MajorTickMark.TickMarkStyle = System.Windows.Forms.DataVisualization.Charting.TickMarkStyle.AcrossAxis
        ChartArea1.AxisX.Title = "Laps"
        ChartArea1.AxisX.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        ChartArea1.AxisX.TitleForeColor = System.Drawing.Color.Blue
        ChartArea1.AxisY.IsReversed = True
        ChartArea1.AxisY.IsStartedFromZero = False
        ChartArea1.AxisY.LabelStyle.IsEndLabelVisible = False
        ChartArea1.AxisY.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.NotSet
        ChartArea1.AxisY.MajorGrid.LineColor = System.Drawing.Color.Gainsboro
        ChartArea1.AxisY.MajorTickMark.Enabled = False
        ChartArea1.AxisY.Title = "Position"
        ChartArea1.AxisY.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        ChartArea1.AxisY.TitleForeColor = System.Drawing.Color.Blue
        ChartArea1.AxisY2.IsReversed = True
        ChartArea1.Name = "ChartArea1"
        Me.Chart1.ChartAreas.Add(ChartArea1)
        Legend1.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Left
        Legend1.Name = "Legend1"
        Me.Chart1.Legends.Add(Legend1)
        Me.Chart1.Name = "Chart1"
        Me.Chart1.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.Pastel
        Series1.ChartArea = "ChartArea1"
        Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series1.Legend = "Legend1"
        Series1.MarkerStyle = System.Windows.Forms.DataVisualization.Charting.MarkerStyle.Circle
        Series1.Name = "Series1"
        Series1.XValueMember = "Tab1"
        Me.Chart1.Series.Add(Series1)
        '
        'TableLayoutPanel7
        '
        resources.ApplyResources(Me.TableLayoutPanel7, "TableLayoutPanel7")
        Me.TableLayoutPanel7.Controls.Add(Me.GroupBox1, 0, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.GroupBox2, 1, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.GroupBox3, 2, 0)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        '
        'GroupBox1
        '
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Controls.Add(Me.Cmb_PictureSave)
        Me.GroupBox1.Controls.Add(Me.Cmb_Print)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'Cmb_PictureSave
        '
        resources.ApplyResources(Me.Cmb_PictureSave, "Cmb_PictureSave")
        Me.Cmb_PictureSave.Name = "Cmb_PictureSave"
        Me.Cmb_PictureSave.UseVisualStyleBackColor = True
        '
        'Cmb_Print
        '
        resources.ApplyResources(Me.Cmb_Print, "Cmb_Print")
        Me.Cmb_Print.Name = "Cmb_Print"
        Me.Cmb_Print.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Controls.Add(Me.Cmb_CRefrech)
        Me.GroupBox2.Controls.Add(Me.RButton3_Legende)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.RButton2_Legende)
        Me.GroupBox2.Controls.Add(Me.RButton1_Legende)
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'Cmb_CRefrech
        '
        resources.ApplyResources(Me.Cmb_CRefrech, "Cmb_CRefrech")
        Me.Cmb_CRefrech.Name = "Cmb_CRefrech"
        Me.Cmb_CRefrech.UseVisualStyleBackColor = True
        '
        'RButton3_Legende
        '
        resources.ApplyResources(Me.RButton3_Legende, "RButton3_Legende")
        Me.RButton3_Legende.Name = "RButton3_Legende"
        Me.RButton3_Legende.TabStop = True
        Me.RButton3_Legende.UseVisualStyleBackColor = True
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.BackColor = System.Drawing.SystemColors.Window
        Me.Label8.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label8.Name = "Label8"
        '
        'RButton2_Legende
        '
        resources.ApplyResources(Me.RButton2_Legende, "RButton2_Legende")
        Me.RButton2_Legende.Name = "RButton2_Legende"
        Me.RButton2_Legende.TabStop = True
        Me.RButton2_Legende.UseVisualStyleBackColor = True
        '
        'RButton1_Legende
        '
        resources.ApplyResources(Me.RButton1_Legende, "RButton1_Legende")
        Me.RButton1_Legende.Checked = True
        Me.RButton1_Legende.Name = "RButton1_Legende"
        Me.RButton1_Legende.TabStop = True
        Me.RButton1_Legende.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.Button5)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.Num_RundeMax)
        Me.GroupBox3.Controls.Add(Me.Num_RundeAnf)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.Name = "Label11"
        '
        'Button5
        '
        resources.ApplyResources(Me.Button5, "Button5")
        Me.Button5.Name = "Button5"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Name = "Label10"
        '
        'Num_RundeMax
        '
        Me.Num_RundeMax.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        resources.ApplyResources(Me.Num_RundeMax, "Num_RundeMax")
        Me.Num_RundeMax.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.Num_RundeMax.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.Num_RundeMax.Name = "Num_RundeMax"
        Me.Num_RundeMax.Value = New Decimal(New Integer() {40, 0, 0, 0})
        '
        'Num_RundeAnf
        '
        resources.ApplyResources(Me.Num_RundeAnf, "Num_RundeAnf")
        Me.Num_RundeAnf.Maximum = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.Num_RundeAnf.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Num_RundeAnf.Name = "Num_RundeAnf"
        Me.Num_RundeAnf.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.BackColor = System.Drawing.SystemColors.Window
        Me.Label9.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label9.Name = "Label9"
        '
        'Button1
        '
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'PrintPreviewDialog1
        '
        resources.ApplyResources(Me.PrintPreviewDialog1, "PrintPreviewDialog1")
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        '
        'ACCLBoardBS
        '
        Me.ACCLBoardBS.DataMember = "ACCLBoard"
        Me.ACCLBoardBS.DataSource = Me.DSet_LBErgebnis
        '
        'ABF_BestSektorBS
        '
        Me.ABF_BestSektorBS.DataMember = "ABF_BestSektor"
        Me.ABF_BestSektorBS.DataSource = Me.DSet_LBErgebnis
        '
        'ABF_BestSektorTA
        '
        Me.ABF_BestSektorTA.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.UpdateOrder = AccServerManagerV4.DSet_LBErgebnisTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'ACCLBoardTA
        '
        Me.ACCLBoardTA.ClearBeforeFill = True
        '
        'ABF_LBLinesTA
        '
        Me.ABF_LBLinesTA.ClearBeforeFill = True
        '
        'ABF_LBELapsBS
        '
        Me.ABF_LBELapsBS.DataMember = "ABF_LBELaps"
        Me.ABF_LBELapsBS.DataSource = Me.DSet_LBErgebnis
        '
        'ABF_LBELapsTA
        '
        Me.ABF_LBELapsTA.ClearBeforeFill = True
        '
        'ABF_KonsiTA
        '
        Me.ABF_KonsiTA.ClearBeforeFill = True
        '
        'ABF_LeadTaA
        '
        Me.ABF_LeadTaA.ClearBeforeFill = True
        '
        'ABF_PenaltisTA
        '
        Me.ABF_PenaltisTA.ClearBeforeFill = True
        '
        'ABF_PostPenaltisTA
        '
        Me.ABF_PostPenaltisTA.ClearBeforeFill = True
        '
        'TAB_ImageTrackBS
        '
        Me.TAB_ImageTrackBS.DataMember = "TAB_ImageTrack"
        Me.TAB_ImageTrackBS.DataSource = Me.DSet_LBErgebnis
        '
        'ABF_TrackinfoTA
        '
        Me.ABF_TrackinfoTA.ClearBeforeFill = True
        '
        'Form_LBGAuswertung
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "Form_LBGAuswertung"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.ABF_TrackinfoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSet_LBErgebnis, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.PictureBoxTrackImage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        CType(Me.ABF_LBLinesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ABF_LBLinesBS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        CType(Me.TAB_Sektor1DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TAB_Sektor1BS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TAB_Sektor2DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TAB_Sektor2BS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TAB_Sektor3DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TAB_Sektor3BS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        CType(Me.ABF_KonsiDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ABF_KonsiBS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ABF_LeadDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ABF_LeadBS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel5.PerformLayout()
        CType(Me.ABF_PenaltisDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ABF_PenaltisBS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ABF_PostPenaltisDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ABF_PostPenaltisBS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel7.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.Num_RundeMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Num_RundeAnf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ACCLBoardBS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ABF_BestSektorBS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ABF_LBELapsBS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TAB_ImageTrackBS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
