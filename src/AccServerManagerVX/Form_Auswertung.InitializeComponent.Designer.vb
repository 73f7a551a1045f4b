Namespace AccServerManagerVX
Partial Class Form_Auswertung
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Comb_Settings = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Bt_GMitelwert = New System.Windows.Forms.Button()
        Me.Bt_Mittelwert = New System.Windows.Forms.Button()
        Me.Bt_TBDelete = New System.Windows.Forms.Button()
        Me.Bt_Auswerten = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.LBox_Files = New System.Windows.Forms.ListBox()
        Me.RBut_Filter3 = New System.Windows.Forms.RadioButton()
        Me.RBut_Filter2 = New System.Windows.Forms.RadioButton()
        Me.RBut_Filter1 = New System.Windows.Forms.RadioButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Rbtn_Mittel1 = New System.Windows.Forms.RadioButton()
        Me.Rbtn_Mittel3 = New System.Windows.Forms.RadioButton()
        Me.Rbtn_Mittel2 = New System.Windows.Forms.RadioButton()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Num_TimeNational = New System.Windows.Forms.NumericUpDown()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Num_TimeSilver = New System.Windows.Forms.NumericUpDown()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Num_TimeAM = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Num_TimeProAM = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Num_TimePRO = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Num_Lap = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Rbtn_QResult5 = New System.Windows.Forms.RadioButton()
        Me.Rbtn_QResult4 = New System.Windows.Forms.RadioButton()
        Me.Rbtn_QResult3 = New System.Windows.Forms.RadioButton()
        Me.Rbtn_QResult2 = New System.Windows.Forms.RadioButton()
        Me.Rbtn_QResult1 = New System.Windows.Forms.RadioButton()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.DGV_QErgebnisse = New System.Windows.Forms.DataGridView()
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SettingDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DDatumDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SteamIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VornameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RundenzeitDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GesamtzeitDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RundenDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BestSektor1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BestSektor2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BestSektor3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LastSektor1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LastSektor2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LastSektor3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TB_QErgebnis = New System.Windows.Forms.BindingSource(Me.components)
        Me.DSet_AusW = New AccServerManagerVX.DSet_AusW()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.DGV_Filter = New System.Windows.Forms.DataGridView()
        Me.IDDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SettingDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DDatumDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SteamIDDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NameDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VornameDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MittelzeitDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mittelzeit2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QRennenDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RAnzahlDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UngewDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TB_QMittelwert = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.IDDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SteamIDDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NameDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VornameDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TeamDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MittelzeitDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mittelzeit2DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AnzQRennenDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TB_QGesamtMittel = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TB_Cup_5DataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TB_Cup_5 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TB_Cup_4DataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TB_Cup_4 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TB_Cup_3DataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TB_Cup_3 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TB_Cup_2DataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TB_Cup_2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TB_Cup_1DataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TB_Cup_1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button5 = New System.Windows.Forms.Button()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Lab_Zeit5 = New System.Windows.Forms.Label()
        Me.Lab_Zeit4 = New System.Windows.Forms.Label()
        Me.Lab_Zeit3 = New System.Windows.Forms.Label()
        Me.Lab_Zeit2 = New System.Windows.Forms.Label()
        Me.Lab_Zeit1 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txt_National = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txt_Silver = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txt_AM = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txt_TimeProAM = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txt_TimePro = New System.Windows.Forms.TextBox()
        Me.ABF_EindFahrer = New System.Windows.Forms.BindingSource(Me.components)
        Me.QErgebnisTA = New AccServerManagerVX.DSet_AusWTableAdapters.QErgebnisTA()
        Me.TableAdapterManager = New AccServerManagerVX.DSet_AusWTableAdapters.TableAdapterManager()
        Me.EindFahrerTA = New AccServerManagerVX.DSet_AusWTableAdapters.EindFahrerTA()
        Me.TB_QGesamtMittelTA = New AccServerManagerVX.DSet_AusWTableAdapters.TB_QGesamtMittelTA()
        Me.TB_QMittelwertTA = New AccServerManagerVX.DSet_AusWTableAdapters.TB_QMittelwertTA()
        Me.TB_Cup_1TA = New AccServerManagerVX.DSet_AusWTableAdapters.TB_Cup_1TA()
        Me.TB_Cup_2TA = New AccServerManagerVX.DSet_AusWTableAdapters.TB_Cup_2TA()
        Me.TB_Cup_3TA = New AccServerManagerVX.DSet_AusWTableAdapters.TB_Cup_3TA()
        Me.TB_Cup_4TA = New AccServerManagerVX.DSet_AusWTableAdapters.TB_Cup_4TA()
        Me.TB_Cup_5TA = New AccServerManagerVX.DSet_AusWTableAdapters.TB_Cup_5TA()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.Num_TimeNational, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Num_TimeSilver, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Num_TimeAM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Num_TimeProAM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Num_TimePRO, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.Num_Lap, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        CType(Me.DGV_QErgebnisse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TB_QErgebnis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSet_AusW, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.DGV_Filter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TB_QMittelwert, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TB_QGesamtMittel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        CType(Me.TB_Cup_5DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TB_Cup_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TB_Cup_4DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TB_Cup_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TB_Cup_3DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TB_Cup_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TB_Cup_2DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TB_Cup_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TB_Cup_1DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TB_Cup_1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.ABF_EindFahrer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Comb_Settings
        '
        Me.Comb_Settings.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Comb_Settings.FormattingEnabled = True
        Me.Comb_Settings.Location = New System.Drawing.Point(6, 27)
        Me.Comb_Settings.Name = "Comb_Settings"
        Me.Comb_Settings.Size = New System.Drawing.Size(265, 21)
        Me.Comb_Settings.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Bt_GMitelwert)
        Me.GroupBox1.Controls.Add(Me.Bt_Mittelwert)
        Me.GroupBox1.Controls.Add(Me.Bt_TBDelete)
        Me.GroupBox1.Controls.Add(Me.Bt_Auswerten)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Comb_Settings)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(277, 162)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'Bt_GMitelwert
        '
        Me.Bt_GMitelwert.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Bt_GMitelwert.Location = New System.Drawing.Point(146, 112)
        Me.Bt_GMitelwert.Name = "Bt_GMitelwert"
        Me.Bt_GMitelwert.Size = New System.Drawing.Size(125, 34)
        Me.Bt_GMitelwert.TabIndex = 6
        Me.Bt_GMitelwert.Text = "Gesamtmittelwert"
        Me.Bt_GMitelwert.UseVisualStyleBackColor = True
        '
        'Bt_Mittelwert
        '
        Me.Bt_Mittelwert.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Bt_Mittelwert.Location = New System.Drawing.Point(6, 112)
        Me.Bt_Mittelwert.Name = "Bt_Mittelwert"
        Me.Bt_Mittelwert.Size = New System.Drawing.Size(125, 34)
        Me.Bt_Mittelwert.TabIndex = 5
        Me.Bt_Mittelwert.Text = "Mittelwert"
        Me.Bt_Mittelwert.UseVisualStyleBackColor = True
        '
        'Bt_TBDelete
        '
        Me.Bt_TBDelete.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Bt_TBDelete.Location = New System.Drawing.Point(146, 69)
        Me.Bt_TBDelete.Name = "Bt_TBDelete"
        Me.Bt_TBDelete.Size = New System.Drawing.Size(125, 34)
        Me.Bt_TBDelete.TabIndex = 4
        Me.Bt_TBDelete.Text = "Tabellen löschen"
        Me.Bt_TBDelete.UseVisualStyleBackColor = True
        '
        'Bt_Auswerten
        '
        Me.Bt_Auswerten.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Bt_Auswerten.Location = New System.Drawing.Point(6, 69)
        Me.Bt_Auswerten.Name = "Bt_Auswerten"
        Me.Bt_Auswerten.Size = New System.Drawing.Size(125, 34)
        Me.Bt_Auswerten.TabIndex = 3
        Me.Bt_Auswerten.Text = "Auswerten"
        Me.Bt_Auswerten.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.Window
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label1.Location = New System.Drawing.Point(6, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Server-Setting"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(65, 106)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(105, 23)
        Me.Button2.TabIndex = 7
        Me.Button2.Text = "Einst. Speichern"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.LBox_Files)
        Me.GroupBox2.Controls.Add(Me.RBut_Filter3)
        Me.GroupBox2.Controls.Add(Me.RBut_Filter2)
        Me.GroupBox2.Controls.Add(Me.RBut_Filter1)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Location = New System.Drawing.Point(299, 6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(1236, 503)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        '
        'LBox_Files
        '
        Me.LBox_Files.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                        Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LBox_Files.FormattingEnabled = True
        Me.LBox_Files.Location = New System.Drawing.Point(86, 19)
        Me.LBox_Files.Name = "LBox_Files"
        Me.LBox_Files.ScrollAlwaysVisible = True
        Me.LBox_Files.Size = New System.Drawing.Size(1144, 472)
        Me.LBox_Files.TabIndex = 7
        '
        'RBut_Filter3
        '
        Me.RBut_Filter3.AutoSize = True
        Me.RBut_Filter3.Checked = True
        Me.RBut_Filter3.Location = New System.Drawing.Point(9, 80)
        Me.RBut_Filter3.Name = "RBut_Filter3"
        Me.RBut_Filter3.Size = New System.Drawing.Size(63, 17)
        Me.RBut_Filter3.TabIndex = 6
        Me.RBut_Filter3.TabStop = True
        Me.RBut_Filter3.Text = "Rennen"
        Me.RBut_Filter3.UseVisualStyleBackColor = True
        '
        'RBut_Filter2
        '
        Me.RBut_Filter2.AutoSize = True
        Me.RBut_Filter2.Location = New System.Drawing.Point(9, 58)
        Me.RBut_Filter2.Name = "RBut_Filter2"
        Me.RBut_Filter2.Size = New System.Drawing.Size(71, 17)
        Me.RBut_Filter2.TabIndex = 5
        Me.RBut_Filter2.Text = "Qualifying"
        Me.RBut_Filter2.UseVisualStyleBackColor = True
        '
        'RBut_Filter1
        '
        Me.RBut_Filter1.AutoSize = True
        Me.RBut_Filter1.Location = New System.Drawing.Point(9, 34)
        Me.RBut_Filter1.Name = "RBut_Filter1"
        Me.RBut_Filter1.Size = New System.Drawing.Size(63, 17)
        Me.RBut_Filter1.TabIndex = 4
        Me.RBut_Filter1.Text = "Training"
        Me.RBut_Filter1.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.Window
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label2.Location = New System.Drawing.Point(6, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(103, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Filter Resultdatei"
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                        Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Location = New System.Drawing.Point(9, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1549, 541)
        Me.TabControl1.TabIndex = 5
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox5)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.GroupBox4)
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1541, 515)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Einstellungen"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Rbtn_Mittel1)
        Me.GroupBox5.Controls.Add(Me.Rbtn_Mittel3)
        Me.GroupBox5.Controls.Add(Me.Rbtn_Mittel2)
        Me.GroupBox5.Controls.Add(Me.Label10)
        Me.GroupBox5.Location = New System.Drawing.Point(6, 275)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(277, 93)
        Me.GroupBox5.TabIndex = 7
        Me.GroupBox5.TabStop = False
        '
        'Rbtn_Mittel1
        '
        Me.Rbtn_Mittel1.AutoSize = True
        Me.Rbtn_Mittel1.Checked = True
        Me.Rbtn_Mittel1.Location = New System.Drawing.Point(24, 22)
        Me.Rbtn_Mittel1.Name = "Rbtn_Mittel1"
        Me.Rbtn_Mittel1.Size = New System.Drawing.Size(122, 17)
        Me.Rbtn_Mittel1.TabIndex = 11
        Me.Rbtn_Mittel1.TabStop = True
        Me.Rbtn_Mittel1.Text = "Mittel Gesamtrunden"
        Me.Rbtn_Mittel1.UseVisualStyleBackColor = True
        '
        'Rbtn_Mittel3
        '
        Me.Rbtn_Mittel3.AutoSize = True
        Me.Rbtn_Mittel3.Location = New System.Drawing.Point(24, 64)
        Me.Rbtn_Mittel3.Name = "Rbtn_Mittel3"
        Me.Rbtn_Mittel3.Size = New System.Drawing.Size(146, 17)
        Me.Rbtn_Mittel3.TabIndex = 10
        Me.Rbtn_Mittel3.Text = "Mittel schnellste Sectoren"
        Me.Rbtn_Mittel3.UseVisualStyleBackColor = True
        '
        'Rbtn_Mittel2
        '
        Me.Rbtn_Mittel2.AutoSize = True
        Me.Rbtn_Mittel2.Location = New System.Drawing.Point(24, 43)
        Me.Rbtn_Mittel2.Name = "Rbtn_Mittel2"
        Me.Rbtn_Mittel2.Size = New System.Drawing.Size(156, 17)
        Me.Rbtn_Mittel2.TabIndex = 9
        Me.Rbtn_Mittel2.Text = "Mittel schnellste Rennrunde"
        Me.Rbtn_Mittel2.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.SystemColors.Window
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label10.Location = New System.Drawing.Point(6, -1)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(127, 13)
        Me.Label10.TabIndex = 8
        Me.Label10.Text = "Auswertungverfahren"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Button2)
        Me.GroupBox4.Controls.Add(Me.Label9)
        Me.GroupBox4.Controls.Add(Me.Num_TimeNational)
        Me.GroupBox4.Controls.Add(Me.Label8)
        Me.GroupBox4.Controls.Add(Me.Num_TimeSilver)
        Me.GroupBox4.Controls.Add(Me.Label7)
        Me.GroupBox4.Controls.Add(Me.Num_TimeAM)
        Me.GroupBox4.Controls.Add(Me.Label6)
        Me.GroupBox4.Controls.Add(Me.Num_TimeProAM)
        Me.GroupBox4.Controls.Add(Me.Label5)
        Me.GroupBox4.Controls.Add(Me.Num_TimePRO)
        Me.GroupBox4.Controls.Add(Me.Label4)
        Me.GroupBox4.Location = New System.Drawing.Point(6, 374)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(277, 135)
        Me.GroupBox4.TabIndex = 6
        Me.GroupBox4.TabStop = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(143, 47)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(46, 13)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "National"
        '
        'Num_TimeNational
        '
        Me.Num_TimeNational.Location = New System.Drawing.Point(195, 43)
        Me.Num_TimeNational.Maximum = New Decimal(New Integer() {90000, 0, 0, 0})
        Me.Num_TimeNational.Name = "Num_TimeNational"
        Me.Num_TimeNational.Size = New System.Drawing.Size(54, 20)
        Me.Num_TimeNational.TabIndex = 16
        Me.Num_TimeNational.ThousandsSeparator = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(143, 22)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(33, 13)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "Silver"
        '
        'Num_TimeSilver
        '
        Me.Num_TimeSilver.Location = New System.Drawing.Point(195, 18)
        Me.Num_TimeSilver.Maximum = New Decimal(New Integer() {30000, 0, 0, 0})
        Me.Num_TimeSilver.Name = "Num_TimeSilver"
        Me.Num_TimeSilver.Size = New System.Drawing.Size(54, 20)
        Me.Num_TimeSilver.TabIndex = 14
        Me.Num_TimeSilver.ThousandsSeparator = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(9, 71)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(23, 13)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "AM"
        '
        'Num_TimeAM
        '
        Me.Num_TimeAM.Location = New System.Drawing.Point(78, 68)
        Me.Num_TimeAM.Maximum = New Decimal(New Integer() {30000, 0, 0, 0})
        Me.Num_TimeAM.Name = "Num_TimeAM"
        Me.Num_TimeAM.Size = New System.Drawing.Size(55, 20)
        Me.Num_TimeAM.TabIndex = 12
        Me.Num_TimeAM.ThousandsSeparator = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(9, 47)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(42, 13)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Pro-AM"
        '
        'Num_TimeProAM
        '
        Me.Num_TimeProAM.Location = New System.Drawing.Point(78, 45)
        Me.Num_TimeProAM.Maximum = New Decimal(New Integer() {30000, 0, 0, 0})
        Me.Num_TimeProAM.Name = "Num_TimeProAM"
        Me.Num_TimeProAM.Size = New System.Drawing.Size(55, 20)
        Me.Num_TimeProAM.TabIndex = 10
        Me.Num_TimeProAM.ThousandsSeparator = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(9, 24)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(65, 13)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Overall (Pro)"
        '
        'Num_TimePRO
        '
        Me.Num_TimePRO.Location = New System.Drawing.Point(78, 21)
        Me.Num_TimePRO.Maximum = New Decimal(New Integer() {30000, 0, 0, 0})
        Me.Num_TimePRO.Name = "Num_TimePRO"
        Me.Num_TimePRO.Size = New System.Drawing.Size(55, 20)
        Me.Num_TimePRO.TabIndex = 8
        Me.Num_TimePRO.ThousandsSeparator = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.SystemColors.Window
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label4.Location = New System.Drawing.Point(6, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(171, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Einteilung Cups  (1000/Sek.)"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Num_Lap)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.Rbtn_QResult5)
        Me.GroupBox3.Controls.Add(Me.Rbtn_QResult4)
        Me.GroupBox3.Controls.Add(Me.Rbtn_QResult3)
        Me.GroupBox3.Controls.Add(Me.Rbtn_QResult2)
        Me.GroupBox3.Controls.Add(Me.Rbtn_QResult1)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 174)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(277, 95)
        Me.GroupBox3.TabIndex = 5
        Me.GroupBox3.TabStop = False
        '
        'Num_Lap
        '
        Me.Num_Lap.Location = New System.Drawing.Point(155, 64)
        Me.Num_Lap.Name = "Num_Lap"
        Me.Num_Lap.Size = New System.Drawing.Size(84, 20)
        Me.Num_Lap.TabIndex = 7
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.SystemColors.Window
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label3.Location = New System.Drawing.Point(6, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(134, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Auswertung Q-Rennen"
        '
        'Rbtn_QResult5
        '
        Me.Rbtn_QResult5.AutoSize = True
        Me.Rbtn_QResult5.Location = New System.Drawing.Point(157, 42)
        Me.Rbtn_QResult5.Name = "Rbtn_QResult5"
        Me.Rbtn_QResult5.Size = New System.Drawing.Size(83, 17)
        Me.Rbtn_QResult5.TabIndex = 4
        Me.Rbtn_QResult5.Text = "Q-Rennen 5"
        Me.Rbtn_QResult5.UseVisualStyleBackColor = True
        '
        'Rbtn_QResult4
        '
        Me.Rbtn_QResult4.AutoSize = True
        Me.Rbtn_QResult4.Location = New System.Drawing.Point(157, 19)
        Me.Rbtn_QResult4.Name = "Rbtn_QResult4"
        Me.Rbtn_QResult4.Size = New System.Drawing.Size(83, 17)
        Me.Rbtn_QResult4.TabIndex = 3
        Me.Rbtn_QResult4.Text = "Q-Rennen 4"
        Me.Rbtn_QResult4.UseVisualStyleBackColor = True
        '
        'Rbtn_QResult3
        '
        Me.Rbtn_QResult3.AutoSize = True
        Me.Rbtn_QResult3.Location = New System.Drawing.Point(21, 65)
        Me.Rbtn_QResult3.Name = "Rbtn_QResult3"
        Me.Rbtn_QResult3.Size = New System.Drawing.Size(83, 17)
        Me.Rbtn_QResult3.TabIndex = 2
        Me.Rbtn_QResult3.Text = "Q-Rennen 3"
        Me.Rbtn_QResult3.UseVisualStyleBackColor = True
        '
        'Rbtn_QResult2
        '
        Me.Rbtn_QResult2.AutoSize = True
        Me.Rbtn_QResult2.Location = New System.Drawing.Point(21, 42)
        Me.Rbtn_QResult2.Name = "Rbtn_QResult2"
        Me.Rbtn_QResult2.Size = New System.Drawing.Size(83, 17)
        Me.Rbtn_QResult2.TabIndex = 1
        Me.Rbtn_QResult2.Text = "Q-Rennen 2"
        Me.Rbtn_QResult2.UseVisualStyleBackColor = True
        '
        'Rbtn_QResult1
        '
        Me.Rbtn_QResult1.AutoSize = True
        Me.Rbtn_QResult1.Checked = True
        Me.Rbtn_QResult1.Location = New System.Drawing.Point(21, 19)
        Me.Rbtn_QResult1.Name = "Rbtn_QResult1"
        Me.Rbtn_QResult1.Size = New System.Drawing.Size(83, 17)
        Me.Rbtn_QResult1.TabIndex = 0
        Me.Rbtn_QResult1.TabStop = True
        Me.Rbtn_QResult1.Text = "Q-Rennen 1"
        Me.Rbtn_QResult1.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.DGV_QErgebnisse)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(1541, 515)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Q-Einzeln"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'DGV_QErgebnisse
        '
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Beige
        Me.DGV_QErgebnisse.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DGV_QErgebnisse.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                        Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGV_QErgebnisse.AutoGenerateColumns = False
        Me.DGV_QErgebnisse.BackgroundColor = System.Drawing.Color.PapayaWhip
        Me.DGV_QErgebnisse.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_QErgebnisse.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn, Me.SettingDataGridViewTextBoxColumn, Me.DDatumDataGridViewTextBoxColumn, Me.SteamIDDataGridViewTextBoxColumn, Me.NameDataGridViewTextBoxColumn, Me.VornameDataGridViewTextBoxColumn, Me.RundenzeitDataGridViewTextBoxColumn, Me.GesamtzeitDataGridViewTextBoxColumn, Me.RundenDataGridViewTextBoxColumn, Me.BestSektor1DataGridViewTextBoxColumn, Me.BestSektor2DataGridViewTextBoxColumn, Me.BestSektor3DataGridViewTextBoxColumn, Me.LastSektor1DataGridViewTextBoxColumn, Me.LastSektor2DataGridViewTextBoxColumn, Me.LastSektor3DataGridViewTextBoxColumn})
        Me.DGV_QErgebnisse.DataSource = Me.TB_QErgebnis
        Me.DGV_QErgebnisse.Location = New System.Drawing.Point(6, 6)
        Me.DGV_QErgebnisse.Name = "DGV_QErgebnisse"
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.Bisque
        Me.DGV_QErgebnisse.RowsDefaultCellStyle = DataGridViewCellStyle2
        Me.DGV_QErgebnisse.Size = New System.Drawing.Size(1529, 460)
        Me.DGV_QErgebnisse.TabIndex = 5
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        Me.IDDataGridViewTextBoxColumn.Width = 50
        '
        'SettingDataGridViewTextBoxColumn
        '
        Me.SettingDataGridViewTextBoxColumn.DataPropertyName = "Setting"
        Me.SettingDataGridViewTextBoxColumn.HeaderText = "Setting"
        Me.SettingDataGridViewTextBoxColumn.Name = "SettingDataGridViewTextBoxColumn"
        '
        'DDatumDataGridViewTextBoxColumn
        '
        Me.DDatumDataGridViewTextBoxColumn.DataPropertyName = "DDatum"
        Me.DDatumDataGridViewTextBoxColumn.HeaderText = "Datum"
        Me.DDatumDataGridViewTextBoxColumn.Name = "DDatumDataGridViewTextBoxColumn"
        '
        'SteamIDDataGridViewTextBoxColumn
        '
        Me.SteamIDDataGridViewTextBoxColumn.DataPropertyName = "SteamID"
        Me.SteamIDDataGridViewTextBoxColumn.HeaderText = "SteamID"
        Me.SteamIDDataGridViewTextBoxColumn.Name = "SteamIDDataGridViewTextBoxColumn"
        '
        'NameDataGridViewTextBoxColumn
        '
        Me.NameDataGridViewTextBoxColumn.DataPropertyName = "Name"
        Me.NameDataGridViewTextBoxColumn.HeaderText = "Name"
        Me.NameDataGridViewTextBoxColumn.Name = "NameDataGridViewTextBoxColumn"
        '
        'VornameDataGridViewTextBoxColumn
        '
        Me.VornameDataGridViewTextBoxColumn.DataPropertyName = "Vorname"
        Me.VornameDataGridViewTextBoxColumn.HeaderText = "Vorname"
        Me.VornameDataGridViewTextBoxColumn.Name = "VornameDataGridViewTextBoxColumn"
        '
        'RundenzeitDataGridViewTextBoxColumn
        '
        Me.RundenzeitDataGridViewTextBoxColumn.DataPropertyName = "Rundenzeit"
        Me.RundenzeitDataGridViewTextBoxColumn.HeaderText = "Rundenzeit"
        Me.RundenzeitDataGridViewTextBoxColumn.Name = "RundenzeitDataGridViewTextBoxColumn"
        Me.RundenzeitDataGridViewTextBoxColumn.Width = 70
        '
        'GesamtzeitDataGridViewTextBoxColumn
        '
        Me.GesamtzeitDataGridViewTextBoxColumn.DataPropertyName = "Gesamtzeit"
        Me.GesamtzeitDataGridViewTextBoxColumn.HeaderText = "Gesamtzeit"
        Me.GesamtzeitDataGridViewTextBoxColumn.Name = "GesamtzeitDataGridViewTextBoxColumn"
        Me.GesamtzeitDataGridViewTextBoxColumn.Width = 70
        '
        'RundenDataGridViewTextBoxColumn
        '
        Me.RundenDataGridViewTextBoxColumn.DataPropertyName = "Runden"
        Me.RundenDataGridViewTextBoxColumn.HeaderText = "Runden"
        Me.RundenDataGridViewTextBoxColumn.Name = "RundenDataGridViewTextBoxColumn"
        Me.RundenDataGridViewTextBoxColumn.Width = 50
        '
        'BestSektor1DataGridViewTextBoxColumn
        '
        Me.BestSektor1DataGridViewTextBoxColumn.DataPropertyName = "BestSektor1"
        Me.BestSektor1DataGridViewTextBoxColumn.HeaderText = "BestSektor1"
        Me.BestSektor1DataGridViewTextBoxColumn.Name = "BestSektor1DataGridViewTextBoxColumn"
        '
        'BestSektor2DataGridViewTextBoxColumn
        '
        Me.BestSektor2DataGridViewTextBoxColumn.DataPropertyName = "BestSektor2"
        Me.BestSektor2DataGridViewTextBoxColumn.HeaderText = "BestSektor2"
        Me.BestSektor2DataGridViewTextBoxColumn.Name = "BestSektor2DataGridViewTextBoxColumn"
        '
        'BestSektor3DataGridViewTextBoxColumn
        '
        Me.BestSektor3DataGridViewTextBoxColumn.DataPropertyName = "BestSektor3"
        Me.BestSektor3DataGridViewTextBoxColumn.HeaderText = "BestSektor3"
        Me.BestSektor3DataGridViewTextBoxColumn.Name = "BestSektor3DataGridViewTextBoxColumn"
        '
        'LastSektor1DataGridViewTextBoxColumn
        '
        Me.LastSektor1DataGridViewTextBoxColumn.DataPropertyName = "LastSektor1"
        Me.LastSektor1DataGridViewTextBoxColumn.HeaderText = "LastSektor1"
        Me.LastSektor1DataGridViewTextBoxColumn.Name = "LastSektor1DataGridViewTextBoxColumn"
        '
        'LastSektor2DataGridViewTextBoxColumn
        '
        Me.LastSektor2DataGridViewTextBoxColumn.DataPropertyName = "LastSektor2"
        Me.LastSektor2DataGridViewTextBoxColumn.HeaderText = "LastSektor2"
        Me.LastSektor2DataGridViewTextBoxColumn.Name = "LastSektor2DataGridViewTextBoxColumn"
        '
        'LastSektor3DataGridViewTextBoxColumn
        '
        Me.LastSektor3DataGridViewTextBoxColumn.DataPropertyName = "LastSektor3"
        Me.LastSektor3DataGridViewTextBoxColumn.HeaderText = "LastSektor3"
        Me.LastSektor3DataGridViewTextBoxColumn.Name = "LastSektor3DataGridViewTextBoxColumn"
        '
        'TB_QErgebnis
        '
        Me.TB_QErgebnis.DataMember = "TB_QErgebnis"
        Me.TB_QErgebnis.DataSource = Me.DSet_AusW
        '
        'DSet_AusW
        '
        Me.DSet_AusW.DataSetName = "DSet_AusW"
        Me.DSet_AusW.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Button1)
        Me.TabPage2.Controls.Add(Me.DGV_Filter)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1541, 515)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Q-Mittelwert"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button1.Location = New System.Drawing.Point(388, 460)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(120, 31)
        Me.Button1.TabIndex = 7
        Me.Button1.Text = "Auswerten"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'DGV_Filter
        '
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.Beige
        Me.DGV_Filter.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle3
        Me.DGV_Filter.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                        Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGV_Filter.AutoGenerateColumns = False
        Me.DGV_Filter.BackgroundColor = System.Drawing.Color.PapayaWhip
        Me.DGV_Filter.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_Filter.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn1, Me.SettingDataGridViewTextBoxColumn1, Me.DDatumDataGridViewTextBoxColumn1, Me.SteamIDDataGridViewTextBoxColumn1, Me.NameDataGridViewTextBoxColumn1, Me.VornameDataGridViewTextBoxColumn1, Me.MittelzeitDataGridViewTextBoxColumn, Me.Mittelzeit2DataGridViewTextBoxColumn, Me.QRennenDataGridViewTextBoxColumn, Me.RAnzahlDataGridViewTextBoxColumn, Me.UngewDataGridViewTextBoxColumn})
        Me.DGV_Filter.DataSource = Me.TB_QMittelwert
        Me.DGV_Filter.Location = New System.Drawing.Point(6, 6)
        Me.DGV_Filter.Name = "DGV_Filter"
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.Bisque
        Me.DGV_Filter.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.DGV_Filter.Size = New System.Drawing.Size(1529, 437)
        Me.DGV_Filter.TabIndex = 6
        '
        'IDDataGridViewTextBoxColumn1
        '
        Me.IDDataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn1.Name = "IDDataGridViewTextBoxColumn1"
        Me.IDDataGridViewTextBoxColumn1.Width = 30
        '
        'SettingDataGridViewTextBoxColumn1
        '
        Me.SettingDataGridViewTextBoxColumn1.DataPropertyName = "Setting"
        Me.SettingDataGridViewTextBoxColumn1.HeaderText = "Setting"
        Me.SettingDataGridViewTextBoxColumn1.Name = "SettingDataGridViewTextBoxColumn1"
        '
        'DDatumDataGridViewTextBoxColumn1
        '
        Me.DDatumDataGridViewTextBoxColumn1.DataPropertyName = "DDatum"
        Me.DDatumDataGridViewTextBoxColumn1.HeaderText = "DDatum"
        Me.DDatumDataGridViewTextBoxColumn1.Name = "DDatumDataGridViewTextBoxColumn1"
        '
        'SteamIDDataGridViewTextBoxColumn1
        '
        Me.SteamIDDataGridViewTextBoxColumn1.DataPropertyName = "SteamID"
        Me.SteamIDDataGridViewTextBoxColumn1.HeaderText = "SteamID"
        Me.SteamIDDataGridViewTextBoxColumn1.Name = "SteamIDDataGridViewTextBoxColumn1"
        '
        'NameDataGridViewTextBoxColumn1
        '
        Me.NameDataGridViewTextBoxColumn1.DataPropertyName = "Name"
        Me.NameDataGridViewTextBoxColumn1.HeaderText = "Name"
        Me.NameDataGridViewTextBoxColumn1.Name = "NameDataGridViewTextBoxColumn1"
        '
        'VornameDataGridViewTextBoxColumn1
        '
        Me.VornameDataGridViewTextBoxColumn1.DataPropertyName = "Vorname"
        Me.VornameDataGridViewTextBoxColumn1.HeaderText = "Vorname"
        Me.VornameDataGridViewTextBoxColumn1.Name = "VornameDataGridViewTextBoxColumn1"
        '
        'MittelzeitDataGridViewTextBoxColumn
        '
        Me.MittelzeitDataGridViewTextBoxColumn.DataPropertyName = "Mittelzeit"
        Me.MittelzeitDataGridViewTextBoxColumn.HeaderText = "Mittelzeit"
        Me.MittelzeitDataGridViewTextBoxColumn.Name = "MittelzeitDataGridViewTextBoxColumn"
        Me.MittelzeitDataGridViewTextBoxColumn.Width = 60
        '
        'Mittelzeit2DataGridViewTextBoxColumn
        '
        Me.Mittelzeit2DataGridViewTextBoxColumn.DataPropertyName = "Mittelzeit2"
        Me.Mittelzeit2DataGridViewTextBoxColumn.HeaderText = "Mittelzeit2"
        Me.Mittelzeit2DataGridViewTextBoxColumn.Name = "Mittelzeit2DataGridViewTextBoxColumn"
        Me.Mittelzeit2DataGridViewTextBoxColumn.Width = 70
        '
        'QRennenDataGridViewTextBoxColumn
        '
        Me.QRennenDataGridViewTextBoxColumn.DataPropertyName = "QRennen"
        Me.QRennenDataGridViewTextBoxColumn.HeaderText = "QRennen"
        Me.QRennenDataGridViewTextBoxColumn.Name = "QRennenDataGridViewTextBoxColumn"
        Me.QRennenDataGridViewTextBoxColumn.Width = 50
        '
        'RAnzahlDataGridViewTextBoxColumn
        '
        Me.RAnzahlDataGridViewTextBoxColumn.DataPropertyName = "RAnzahl"
        Me.RAnzahlDataGridViewTextBoxColumn.HeaderText = "Gew"
        Me.RAnzahlDataGridViewTextBoxColumn.Name = "RAnzahlDataGridViewTextBoxColumn"
        Me.RAnzahlDataGridViewTextBoxColumn.Width = 50
        '
        'UngewDataGridViewTextBoxColumn
        '
        Me.UngewDataGridViewTextBoxColumn.DataPropertyName = "Ungew"
        Me.UngewDataGridViewTextBoxColumn.HeaderText = "Ungew"
        Me.UngewDataGridViewTextBoxColumn.Name = "UngewDataGridViewTextBoxColumn"
        Me.UngewDataGridViewTextBoxColumn.Width = 50
        '
        'TB_QMittelwert
        '
        Me.TB_QMittelwert.DataMember = "TB_QMittelwert"
        Me.TB_QMittelwert.DataSource = Me.DSet_AusW
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Button4)
        Me.TabPage3.Controls.Add(Me.DataGridView1)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(1541, 515)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Q-GesMittel"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button4.Location = New System.Drawing.Point(382, 460)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(127, 31)
        Me.Button4.TabIndex = 8
        Me.Button4.Text = "Auswerten"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.Beige
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                        Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.PapayaWhip
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn2, Me.SteamIDDataGridViewTextBoxColumn2, Me.NameDataGridViewTextBoxColumn2, Me.VornameDataGridViewTextBoxColumn2, Me.TeamDataGridViewTextBoxColumn, Me.MittelzeitDataGridViewTextBoxColumn1, Me.Mittelzeit2DataGridViewTextBoxColumn1, Me.AnzQRennenDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.TB_QGesamtMittel
        Me.DataGridView1.Location = New System.Drawing.Point(6, 6)
        Me.DataGridView1.Name = "DataGridView1"
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.Bisque
        Me.DataGridView1.RowsDefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridView1.Size = New System.Drawing.Size(1529, 437)
        Me.DataGridView1.TabIndex = 7
        '
        'IDDataGridViewTextBoxColumn2
        '
        Me.IDDataGridViewTextBoxColumn2.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn2.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn2.Name = "IDDataGridViewTextBoxColumn2"
        '
        'SteamIDDataGridViewTextBoxColumn2
        '
        Me.SteamIDDataGridViewTextBoxColumn2.DataPropertyName = "SteamID"
        Me.SteamIDDataGridViewTextBoxColumn2.HeaderText = "SteamID"
        Me.SteamIDDataGridViewTextBoxColumn2.Name = "SteamIDDataGridViewTextBoxColumn2"
        '
        'NameDataGridViewTextBoxColumn2
        '
        Me.NameDataGridViewTextBoxColumn2.DataPropertyName = "Name"
        Me.NameDataGridViewTextBoxColumn2.HeaderText = "Name"
        Me.NameDataGridViewTextBoxColumn2.Name = "NameDataGridViewTextBoxColumn2"
        '
        'VornameDataGridViewTextBoxColumn2
        '
        Me.VornameDataGridViewTextBoxColumn2.DataPropertyName = "Vorname"
        Me.VornameDataGridViewTextBoxColumn2.HeaderText = "Vorname"
        Me.VornameDataGridViewTextBoxColumn2.Name = "VornameDataGridViewTextBoxColumn2"
        '
        'TeamDataGridViewTextBoxColumn
        '
        Me.TeamDataGridViewTextBoxColumn.DataPropertyName = "Team"
        Me.TeamDataGridViewTextBoxColumn.HeaderText = "Team"
        Me.TeamDataGridViewTextBoxColumn.Name = "TeamDataGridViewTextBoxColumn"
        '
        'MittelzeitDataGridViewTextBoxColumn1
        '
        Me.MittelzeitDataGridViewTextBoxColumn1.DataPropertyName = "Mittelzeit"
        Me.MittelzeitDataGridViewTextBoxColumn1.HeaderText = "Mittelzeit"
        Me.MittelzeitDataGridViewTextBoxColumn1.Name = "MittelzeitDataGridViewTextBoxColumn1"
        '
        'Mittelzeit2DataGridViewTextBoxColumn1
        '
        Me.Mittelzeit2DataGridViewTextBoxColumn1.DataPropertyName = "Mittelzeit2"
        Me.Mittelzeit2DataGridViewTextBoxColumn1.HeaderText = "Mittelzeit2"
        Me.Mittelzeit2DataGridViewTextBoxColumn1.Name = "Mittelzeit2DataGridViewTextBoxColumn1"
        '
        'AnzQRennenDataGridViewTextBoxColumn
        '
        Me.AnzQRennenDataGridViewTextBoxColumn.DataPropertyName = "AnzQRennen"
        Me.AnzQRennenDataGridViewTextBoxColumn.HeaderText = "AnzQRennen"
        Me.AnzQRennenDataGridViewTextBoxColumn.Name = "AnzQRennenDataGridViewTextBoxColumn"
        '
        'TB_QGesamtMittel
        '
        Me.TB_QGesamtMittel.DataMember = "TB_QGesamtMittel"
        Me.TB_QGesamtMittel.DataSource = Me.DSet_AusW
        '
        'TabPage5
        '
        Me.TabPage5.AutoScroll = True
        Me.TabPage5.Controls.Add(Me.Label20)
        Me.TabPage5.Controls.Add(Me.Label19)
        Me.TabPage5.Controls.Add(Me.Label18)
        Me.TabPage5.Controls.Add(Me.Label17)
        Me.TabPage5.Controls.Add(Me.Label16)
        Me.TabPage5.Controls.Add(Me.TB_Cup_5DataGridView)
        Me.TabPage5.Controls.Add(Me.TB_Cup_4DataGridView)
        Me.TabPage5.Controls.Add(Me.TB_Cup_3DataGridView)
        Me.TabPage5.Controls.Add(Me.TB_Cup_2DataGridView)
        Me.TabPage5.Controls.Add(Me.TB_Cup_1DataGridView)
        Me.TabPage5.Controls.Add(Me.Button5)
        Me.TabPage5.Controls.Add(Me.GroupBox6)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(1541, 515)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Cups"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label20.Location = New System.Drawing.Point(1217, 98)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(157, 13)
        Me.Label20.TabIndex = 11
        Me.Label20.Text = "Fahrer der Klasse National"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label19.Location = New System.Drawing.Point(945, 98)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(142, 13)
        Me.Label19.TabIndex = 10
        Me.Label19.Text = "Fahrer der Klasse Silver"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label18.Location = New System.Drawing.Point(654, 98)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(128, 13)
        Me.Label18.TabIndex = 9
        Me.Label18.Text = "Fahrer der Klasse AM"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label17.Location = New System.Drawing.Point(372, 98)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(151, 13)
        Me.Label17.TabIndex = 8
        Me.Label17.Text = "Fahrer der Klasse Pro-AM"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label16.Location = New System.Drawing.Point(78, 98)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(129, 13)
        Me.Label16.TabIndex = 7
        Me.Label16.Text = "Fahrer der Klasse Pro"
        '
        'TB_Cup_5DataGridView
        '
        Me.TB_Cup_5DataGridView.AllowUserToAddRows = False
        Me.TB_Cup_5DataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.Beige
        Me.TB_Cup_5DataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle7
        Me.TB_Cup_5DataGridView.AutoGenerateColumns = False
        Me.TB_Cup_5DataGridView.BackgroundColor = System.Drawing.Color.PapayaWhip
        Me.TB_Cup_5DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TB_Cup_5DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn30})
        Me.TB_Cup_5DataGridView.DataSource = Me.TB_Cup_5
        Me.TB_Cup_5DataGridView.Location = New System.Drawing.Point(1166, 115)
        Me.TB_Cup_5DataGridView.Name = "TB_Cup_5DataGridView"
        Me.TB_Cup_5DataGridView.ReadOnly = True
        Me.TB_Cup_5DataGridView.RowHeadersVisible = False
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.Bisque
        Me.TB_Cup_5DataGridView.RowsDefaultCellStyle = DataGridViewCellStyle8
        Me.TB_Cup_5DataGridView.Size = New System.Drawing.Size(284, 376)
        Me.TB_Cup_5DataGridView.TabIndex = 6
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "SName"
        Me.DataGridViewTextBoxColumn32.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.ReadOnly = True
        Me.DataGridViewTextBoxColumn32.Width = 80
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "SVorname"
        Me.DataGridViewTextBoxColumn33.HeaderText = "Vorname"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.ReadOnly = True
        Me.DataGridViewTextBoxColumn33.Width = 80
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "SGMittel1"
        Me.DataGridViewTextBoxColumn34.HeaderText = "MZeit1"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.ReadOnly = True
        Me.DataGridViewTextBoxColumn34.Width = 50
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "SGMittel2"
        Me.DataGridViewTextBoxColumn35.HeaderText = "MZeit2"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.ReadOnly = True
        Me.DataGridViewTextBoxColumn35.Width = 70
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn29.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.ReadOnly = True
        Me.DataGridViewTextBoxColumn29.Visible = False
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "SteamID"
        Me.DataGridViewTextBoxColumn31.HeaderText = "SteamID"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.ReadOnly = True
        Me.DataGridViewTextBoxColumn31.Visible = False
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "Cup"
        Me.DataGridViewTextBoxColumn30.HeaderText = "Cup"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.ReadOnly = True
        Me.DataGridViewTextBoxColumn30.Visible = False
        Me.DataGridViewTextBoxColumn30.Width = 35
        '
        'TB_Cup_5
        '
        Me.TB_Cup_5.DataMember = "TB_Cup_5"
        Me.TB_Cup_5.DataSource = Me.DSet_AusW
        '
        'TB_Cup_4DataGridView
        '
        Me.TB_Cup_4DataGridView.AllowUserToAddRows = False
        Me.TB_Cup_4DataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.Beige
        Me.TB_Cup_4DataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle9
        Me.TB_Cup_4DataGridView.AutoGenerateColumns = False
        Me.TB_Cup_4DataGridView.BackgroundColor = System.Drawing.Color.PapayaWhip
        Me.TB_Cup_4DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TB_Cup_4DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn23})
        Me.TB_Cup_4DataGridView.DataSource = Me.TB_Cup_4
        Me.TB_Cup_4DataGridView.Location = New System.Drawing.Point(876, 115)
        Me.TB_Cup_4DataGridView.Name = "TB_Cup_4DataGridView"
        Me.TB_Cup_4DataGridView.ReadOnly = True
        Me.TB_Cup_4DataGridView.RowHeadersVisible = False
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.Bisque
        Me.TB_Cup_4DataGridView.RowsDefaultCellStyle = DataGridViewCellStyle10
        Me.TB_Cup_4DataGridView.Size = New System.Drawing.Size(284, 376)
        Me.TB_Cup_4DataGridView.TabIndex = 5
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "SName"
        Me.DataGridViewTextBoxColumn25.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        Me.DataGridViewTextBoxColumn25.Width = 80
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "SVorname"
        Me.DataGridViewTextBoxColumn26.HeaderText = "Vorname"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.ReadOnly = True
        Me.DataGridViewTextBoxColumn26.Width = 80
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "SGMittel1"
        Me.DataGridViewTextBoxColumn27.HeaderText = "MZeit1"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.ReadOnly = True
        Me.DataGridViewTextBoxColumn27.Width = 50
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "SGMittel2"
        Me.DataGridViewTextBoxColumn28.HeaderText = "MZeit2"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.ReadOnly = True
        Me.DataGridViewTextBoxColumn28.Width = 70
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn22.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        Me.DataGridViewTextBoxColumn22.Visible = False
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "SteamID"
        Me.DataGridViewTextBoxColumn24.HeaderText = "SteamID"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        Me.DataGridViewTextBoxColumn24.Visible = False
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "Cup"
        Me.DataGridViewTextBoxColumn23.HeaderText = "Cup"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        Me.DataGridViewTextBoxColumn23.Visible = False
        Me.DataGridViewTextBoxColumn23.Width = 35
        '
        'TB_Cup_4
        '
        Me.TB_Cup_4.DataMember = "TB_Cup_4"
        Me.TB_Cup_4.DataSource = Me.DSet_AusW
        '
        'TB_Cup_3DataGridView
        '
        Me.TB_Cup_3DataGridView.AllowUserToAddRows = False
        Me.TB_Cup_3DataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.Beige
        Me.TB_Cup_3DataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle11
        Me.TB_Cup_3DataGridView.AutoGenerateColumns = False
        Me.TB_Cup_3DataGridView.BackgroundColor = System.Drawing.Color.PapayaWhip
        Me.TB_Cup_3DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TB_Cup_3DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn16})
        Me.TB_Cup_3DataGridView.DataSource = Me.TB_Cup_3
        Me.TB_Cup_3DataGridView.Location = New System.Drawing.Point(586, 115)
        Me.TB_Cup_3DataGridView.Name = "TB_Cup_3DataGridView"
        Me.TB_Cup_3DataGridView.ReadOnly = True
        Me.TB_Cup_3DataGridView.RowHeadersVisible = False
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.Bisque
        Me.TB_Cup_3DataGridView.RowsDefaultCellStyle = DataGridViewCellStyle12
        Me.TB_Cup_3DataGridView.Size = New System.Drawing.Size(284, 376)
        Me.TB_Cup_3DataGridView.TabIndex = 4
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "SName"
        Me.DataGridViewTextBoxColumn18.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        Me.DataGridViewTextBoxColumn18.Width = 80
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "SVorname"
        Me.DataGridViewTextBoxColumn19.HeaderText = "Vorname"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        Me.DataGridViewTextBoxColumn19.Width = 80
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "SGMittel1"
        Me.DataGridViewTextBoxColumn20.HeaderText = "MZeit1"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        Me.DataGridViewTextBoxColumn20.Width = 50
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "SGMittel2"
        Me.DataGridViewTextBoxColumn21.HeaderText = "MZeit2"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        Me.DataGridViewTextBoxColumn21.Width = 70
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn15.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn15.Visible = False
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "SteamID"
        Me.DataGridViewTextBoxColumn17.HeaderText = "SteamID"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        Me.DataGridViewTextBoxColumn17.Visible = False
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "Cup"
        Me.DataGridViewTextBoxColumn16.HeaderText = "Cup"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        Me.DataGridViewTextBoxColumn16.Visible = False
        Me.DataGridViewTextBoxColumn16.Width = 35
        '
        'TB_Cup_3
        '
        Me.TB_Cup_3.DataMember = "TB_Cup_3"
        Me.TB_Cup_3.DataSource = Me.DSet_AusW
        '
        'TB_Cup_2DataGridView
        '
        Me.TB_Cup_2DataGridView.AllowUserToAddRows = False
        Me.TB_Cup_2DataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.Beige
        Me.TB_Cup_2DataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle13
        Me.TB_Cup_2DataGridView.AutoGenerateColumns = False
        Me.TB_Cup_2DataGridView.BackgroundColor = System.Drawing.Color.PapayaWhip
        Me.TB_Cup_2DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TB_Cup_2DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn9})
        Me.TB_Cup_2DataGridView.DataSource = Me.TB_Cup_2
        Me.TB_Cup_2DataGridView.Location = New System.Drawing.Point(296, 115)
        Me.TB_Cup_2DataGridView.Name = "TB_Cup_2DataGridView"
        Me.TB_Cup_2DataGridView.ReadOnly = True
        Me.TB_Cup_2DataGridView.RowHeadersVisible = False
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.Bisque
        Me.TB_Cup_2DataGridView.RowsDefaultCellStyle = DataGridViewCellStyle14
        Me.TB_Cup_2DataGridView.Size = New System.Drawing.Size(284, 376)
        Me.TB_Cup_2DataGridView.TabIndex = 3
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "SName"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Width = 80
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "SVorname"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Vorname"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Width = 80
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "SGMittel1"
        Me.DataGridViewTextBoxColumn13.HeaderText = "MZeit1"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.Width = 50
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "SGMittel2"
        Me.DataGridViewTextBoxColumn14.HeaderText = "MZeit2"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Width = 70
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn8.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Visible = False
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "SteamID"
        Me.DataGridViewTextBoxColumn10.HeaderText = "SteamID"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Visible = False
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "Cup"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Cup"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Visible = False
        Me.DataGridViewTextBoxColumn9.Width = 35
        '
        'TB_Cup_2
        '
        Me.TB_Cup_2.DataMember = "TB_Cup_2"
        Me.TB_Cup_2.DataSource = Me.DSet_AusW
        '
        'TB_Cup_1DataGridView
        '
        Me.TB_Cup_1DataGridView.AllowUserToAddRows = False
        Me.TB_Cup_1DataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.Beige
        Me.TB_Cup_1DataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle15
        Me.TB_Cup_1DataGridView.AutoGenerateColumns = False
        Me.TB_Cup_1DataGridView.BackgroundColor = System.Drawing.Color.PapayaWhip
        Me.TB_Cup_1DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TB_Cup_1DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn2})
        Me.TB_Cup_1DataGridView.DataSource = Me.TB_Cup_1
        Me.TB_Cup_1DataGridView.Location = New System.Drawing.Point(6, 115)
        Me.TB_Cup_1DataGridView.Name = "TB_Cup_1DataGridView"
        Me.TB_Cup_1DataGridView.ReadOnly = True
        Me.TB_Cup_1DataGridView.RowHeadersVisible = False
        DataGridViewCellStyle16.BackColor = System.Drawing.Color.Bisque
        Me.TB_Cup_1DataGridView.RowsDefaultCellStyle = DataGridViewCellStyle16
        Me.TB_Cup_1DataGridView.Size = New System.Drawing.Size(284, 376)
        Me.TB_Cup_1DataGridView.TabIndex = 2
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "SName"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 80
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "SVorname"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Vorname"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 80
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "SGMittel1"
        Me.DataGridViewTextBoxColumn6.HeaderText = "MZeit1"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 50
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "SGMittel2"
        Me.DataGridViewTextBoxColumn7.HeaderText = "MZeit2"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 70
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "SteamID"
        Me.DataGridViewTextBoxColumn3.HeaderText = "SteamID"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Cup"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Cup"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Visible = False
        Me.DataGridViewTextBoxColumn2.Width = 30
        '
        'TB_Cup_1
        '
        Me.TB_Cup_1.DataMember = "TB_Cup_1"
        Me.TB_Cup_1.DataSource = Me.DSet_AusW
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(702, 23)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(145, 28)
        Me.Button5.TabIndex = 1
        Me.Button5.Text = "Cups einteilen"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Lab_Zeit5)
        Me.GroupBox6.Controls.Add(Me.Lab_Zeit4)
        Me.GroupBox6.Controls.Add(Me.Lab_Zeit3)
        Me.GroupBox6.Controls.Add(Me.Lab_Zeit2)
        Me.GroupBox6.Controls.Add(Me.Lab_Zeit1)
        Me.GroupBox6.Controls.Add(Me.Label15)
        Me.GroupBox6.Controls.Add(Me.txt_National)
        Me.GroupBox6.Controls.Add(Me.Label14)
        Me.GroupBox6.Controls.Add(Me.txt_Silver)
        Me.GroupBox6.Controls.Add(Me.Label13)
        Me.GroupBox6.Controls.Add(Me.txt_AM)
        Me.GroupBox6.Controls.Add(Me.Label12)
        Me.GroupBox6.Controls.Add(Me.txt_TimeProAM)
        Me.GroupBox6.Controls.Add(Me.Label11)
        Me.GroupBox6.Controls.Add(Me.txt_TimePro)
        Me.GroupBox6.Location = New System.Drawing.Point(20, 4)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(655, 81)
        Me.GroupBox6.TabIndex = 0
        Me.GroupBox6.TabStop = False
        '
        'Lab_Zeit5
        '
        Me.Lab_Zeit5.AutoSize = True
        Me.Lab_Zeit5.Location = New System.Drawing.Point(522, 50)
        Me.Lab_Zeit5.Name = "Lab_Zeit5"
        Me.Lab_Zeit5.Size = New System.Drawing.Size(45, 13)
        Me.Lab_Zeit5.TabIndex = 11
        Me.Lab_Zeit5.Text = "Label20"
        '
        'Lab_Zeit4
        '
        Me.Lab_Zeit4.AutoSize = True
        Me.Lab_Zeit4.Location = New System.Drawing.Point(393, 50)
        Me.Lab_Zeit4.Name = "Lab_Zeit4"
        Me.Lab_Zeit4.Size = New System.Drawing.Size(45, 13)
        Me.Lab_Zeit4.TabIndex = 13
        Me.Lab_Zeit4.Text = "Label19"
        '
        'Lab_Zeit3
        '
        Me.Lab_Zeit3.AutoSize = True
        Me.Lab_Zeit3.Location = New System.Drawing.Point(264, 50)
        Me.Lab_Zeit3.Name = "Lab_Zeit3"
        Me.Lab_Zeit3.Size = New System.Drawing.Size(45, 13)
        Me.Lab_Zeit3.TabIndex = 12
        Me.Lab_Zeit3.Text = "Label18"
        '
        'Lab_Zeit2
        '
        Me.Lab_Zeit2.AutoSize = True
        Me.Lab_Zeit2.Location = New System.Drawing.Point(135, 50)
        Me.Lab_Zeit2.Name = "Lab_Zeit2"
        Me.Lab_Zeit2.Size = New System.Drawing.Size(45, 13)
        Me.Lab_Zeit2.TabIndex = 11
        Me.Lab_Zeit2.Text = "Label17"
        '
        'Lab_Zeit1
        '
        Me.Lab_Zeit1.AutoSize = True
        Me.Lab_Zeit1.Location = New System.Drawing.Point(6, 50)
        Me.Lab_Zeit1.Name = "Lab_Zeit1"
        Me.Lab_Zeit1.Size = New System.Drawing.Size(45, 13)
        Me.Lab_Zeit1.TabIndex = 10
        Me.Lab_Zeit1.Text = "Label16"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(522, 11)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(61, 13)
        Me.Label15.TabIndex = 9
        Me.Label15.Text = "National ab"
        '
        'txt_National
        '
        Me.txt_National.Location = New System.Drawing.Point(525, 27)
        Me.txt_National.Name = "txt_National"
        Me.txt_National.Size = New System.Drawing.Size(92, 20)
        Me.txt_National.TabIndex = 8
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(393, 11)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(48, 13)
        Me.Label14.TabIndex = 7
        Me.Label14.Text = "Silver ab"
        '
        'txt_Silver
        '
        Me.txt_Silver.Location = New System.Drawing.Point(396, 27)
        Me.txt_Silver.Name = "txt_Silver"
        Me.txt_Silver.Size = New System.Drawing.Size(92, 20)
        Me.txt_Silver.TabIndex = 6
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(264, 11)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(38, 13)
        Me.Label13.TabIndex = 5
        Me.Label13.Text = "AM ab"
        '
        'txt_AM
        '
        Me.txt_AM.Location = New System.Drawing.Point(267, 27)
        Me.txt_AM.Name = "txt_AM"
        Me.txt_AM.Size = New System.Drawing.Size(92, 20)
        Me.txt_AM.TabIndex = 4
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(135, 11)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(57, 13)
        Me.Label12.TabIndex = 3
        Me.Label12.Text = "Pro-AM ab"
        '
        'txt_TimeProAM
        '
        Me.txt_TimeProAM.Location = New System.Drawing.Point(138, 27)
        Me.txt_TimeProAM.Name = "txt_TimeProAM"
        Me.txt_TimeProAM.Size = New System.Drawing.Size(92, 20)
        Me.txt_TimeProAM.TabIndex = 2
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(6, 11)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(77, 13)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "Schnellste Zeit"
        '
        'txt_TimePro
        '
        Me.txt_TimePro.Location = New System.Drawing.Point(9, 27)
        Me.txt_TimePro.Name = "txt_TimePro"
        Me.txt_TimePro.Size = New System.Drawing.Size(92, 20)
        Me.txt_TimePro.TabIndex = 0
        '
        'ABF_EindFahrer
        '
        Me.ABF_EindFahrer.DataMember = "ABF_EindFahrer"
        Me.ABF_EindFahrer.DataSource = Me.DSet_AusW
        '
        'QErgebnisTA
        '
        Me.QErgebnisTA.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.ABF_FMittelTA = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.QErgebnisTA = Me.QErgebnisTA
        Me.TableAdapterManager.TB_Cup_1TA = Nothing
        Me.TableAdapterManager.TB_Cup_2TA = Nothing
        Me.TableAdapterManager.TB_Cup_3TA = Nothing
        Me.TableAdapterManager.TB_Cup_4TA = Nothing
        Me.TableAdapterManager.TB_Cup_5TA = Nothing
        Me.TableAdapterManager.TB_Cup_6TA = Nothing
        Me.TableAdapterManager.TB_QGesamtMittelTA = Nothing
        Me.TableAdapterManager.TB_QMittelwertTA = Nothing
        Me.TableAdapterManager.UpdateOrder = AccServerManagerVX.DSet_AusWTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'EindFahrerTA
        '
        Me.EindFahrerTA.ClearBeforeFill = True
        '
        'TB_QGesamtMittelTA
        '
        Me.TB_QGesamtMittelTA.ClearBeforeFill = True
        '
        'TB_QMittelwertTA
        '
        Me.TB_QMittelwertTA.ClearBeforeFill = True
        '
        'TB_Cup_1TA
        '
        Me.TB_Cup_1TA.ClearBeforeFill = True
        '
        'TB_Cup_2TA
        '
        Me.TB_Cup_2TA.ClearBeforeFill = True
        '
        'TB_Cup_3TA
        '
        Me.TB_Cup_3TA.ClearBeforeFill = True
        '
        'TB_Cup_4TA
        '
        Me.TB_Cup_4TA.ClearBeforeFill = True
        '
        'TB_Cup_5TA
        '
        Me.TB_Cup_5TA.ClearBeforeFill = True
        '
        'Form_Auswertung
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1570, 559)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "Form_Auswertung"
        Me.Text = "Auswertung Cups"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(false)
        Me.GroupBox2.PerformLayout()
        Me.TabControl1.ResumeLayout(false)
        Me.TabPage1.ResumeLayout(false)
        Me.GroupBox5.ResumeLayout(false)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(false)
        Me.GroupBox4.PerformLayout()
        CType(Me.Num_TimeNational,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Num_TimeSilver,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Num_TimeAM,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Num_TimeProAM,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Num_TimePRO,System.ComponentModel.ISupportInitialize).EndInit
        Me.GroupBox3.ResumeLayout(false)
        Me.GroupBox3.PerformLayout()
        CType(Me.Num_Lap,System.ComponentModel.ISupportInitialize).EndInit
        Me.TabPage4.ResumeLayout(False)
        CType(Me.DGV_QErgebnisse,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TB_QErgebnis,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.DSet_AusW,System.ComponentModel.ISupportInitialize).EndInit
        Me.TabPage2.ResumeLayout(false)
        CType(Me.DGV_Filter,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TB_QMittelwert,System.ComponentModel.ISupportInitialize).EndInit
        Me.TabPage3.ResumeLayout(false)
        CType(Me.DataGridView1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TB_QGesamtMittel,System.ComponentModel.ISupportInitialize).EndInit
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout
        CType(Me.TB_Cup_5DataGridView,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TB_Cup_5,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TB_Cup_4DataGridView,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TB_Cup_4,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TB_Cup_3DataGridView,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TB_Cup_3,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TB_Cup_2DataGridView,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TB_Cup_2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TB_Cup_1DataGridView,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TB_Cup_1,System.ComponentModel.ISupportInitialize).EndInit
        Me.GroupBox6.ResumeLayout(false)
        Me.GroupBox6.PerformLayout
        CType(Me.ABF_EindFahrer,System.ComponentModel.ISupportInitialize).EndInit
        Me.ResumeLayout(false)

End Sub

End Class
End Namespace
