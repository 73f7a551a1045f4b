Namespace AccServerManagerVX
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form_Bop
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
        Dim ENameLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_Bop))
        Dim EBeschreibungLabel As System.Windows.Forms.Label
        Dim Rennstrecke As System.Windows.Forms.Label
        Dim KurzLabel As System.Windows.Forms.Label
        Dim VornameLabel As System.Windows.Forms.Label
        Dim NachnameLabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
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
        Me.Txt_BopName = New System.Windows.Forms.TextBox()
        Me.ACCBopListen = New System.Windows.Forms.BindingSource(Me.components)
        Me.DSet_Bop = New AccServerManagerVX.DSet_Bop()
        Me.Txt_BopBeschreibung = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DVBopDataGridView = New System.Windows.Forms.DataGridView()
        Me.BopNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BopBeschreibungDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Lab_DatenAnzahl = New System.Windows.Forms.Label()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.RButton_S0 = New System.Windows.Forms.RadioButton()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.RButton_S2 = New System.Windows.Forms.RadioButton()
        Me.RButton_S1 = New System.Windows.Forms.RadioButton()
        Me.Comb_BopCar = New System.Windows.Forms.ComboBox()
        Me.ACCBopLaws = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataCars = New System.Windows.Forms.BindingSource(Me.components)
        Me.Comb_BopTrack = New System.Windows.Forms.ComboBox()
        Me.ACCTracks = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Txt_BopBalast = New System.Windows.Forms.TextBox()
        Me.Txt_BopRestrictor = New System.Windows.Forms.TextBox()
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
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.DBOPLowaGridView = New System.Windows.Forms.DataGridView()
        Me.BopTrackDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.BopCarIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.BopBalastDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BopRestrictorDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IDDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IDBopListeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.comb_bopList = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Cmb_TextCopie = New System.Windows.Forms.Button()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txt_NewBopLIstName = New System.Windows.Forms.TextBox()
        Me.Cmb_ELErstellen = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Comb_BopErstellen = New System.Windows.Forms.ComboBox()
        Me.Cmd_delElisteJson = New System.Windows.Forms.Button()
        Me.GroupBox21 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ListBox3 = New System.Windows.Forms.ListBox()
        Me.ACCBopListenTA = New AccServerManagerVX.DSet_BopTableAdapters.ACCBopListenTA()
        Me.TableAdapterManager = New AccServerManagerVX.DSet_BopTableAdapters.TableAdapterManager()
        Me.ACCBopLawsTA = New AccServerManagerVX.DSet_BopTableAdapters.ACCBopLawsTA()
        Me.DataCarsTA = New AccServerManagerVX.DSet_BopTableAdapters.DataCarsTA()
        Me.ACCTracksTA = New AccServerManagerVX.DSet_BopTableAdapters.ACCTracksTA()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        ENameLabel = New System.Windows.Forms.Label()
        EBeschreibungLabel = New System.Windows.Forms.Label()
        Rennstrecke = New System.Windows.Forms.Label()
        KurzLabel = New System.Windows.Forms.Label()
        VornameLabel = New System.Windows.Forms.Label()
        NachnameLabel = New System.Windows.Forms.Label()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.TableLayoutPanel13.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.ACCBopListen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSet_Bop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.DVBopDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        CType(Me.ACCBopLaws, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataCars, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ACCTracks, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox10.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.DBOPLowaGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.SuspendLayout()
        '
        'ENameLabel
        '
        resources.ApplyResources(ENameLabel, "ENameLabel")
        ENameLabel.Name = "ENameLabel"
        '
        'EBeschreibungLabel
        '
        resources.ApplyResources(EBeschreibungLabel, "EBeschreibungLabel")
        EBeschreibungLabel.Name = "EBeschreibungLabel"
        '
        'Rennstrecke
        '
        resources.ApplyResources(Rennstrecke, "Rennstrecke")
        Rennstrecke.Name = "Rennstrecke"
        '
        'KurzLabel
        '
        resources.ApplyResources(KurzLabel, "KurzLabel")
        KurzLabel.Name = "KurzLabel"
        '
        'VornameLabel
        '
        resources.ApplyResources(VornameLabel, "VornameLabel")
        VornameLabel.Name = "VornameLabel"
        '
        'NachnameLabel
        '
        resources.ApplyResources(NachnameLabel, "NachnameLabel")
        NachnameLabel.Name = "NachnameLabel"
        '
        'TabControl1
        '
        resources.ApplyResources(Me.TabControl1, "TabControl1")
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox9)
        Me.TabPage1.Controls.Add(Me.GroupBox8)
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        resources.ApplyResources(Me.TabPage1, "TabPage1")
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.TableLayoutPanel13)
        Me.GroupBox9.Controls.Add(Me.TableLayoutPanel3)
        resources.ApplyResources(Me.GroupBox9, "GroupBox9")
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.TabStop = False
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
        '
        'Button14
        '
        resources.ApplyResources(Me.Button14, "Button14")
        Me.Button14.Name = "Button14"
        Me.Button14.Tag = "check"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button15
        '
        resources.ApplyResources(Me.Button15, "Button15")
        Me.Button15.Name = "Button15"
        Me.Button15.Tag = "check"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button16
        '
        resources.ApplyResources(Me.Button16, "Button16")
        Me.Button16.Name = "Button16"
        Me.Button16.Tag = "check"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Button17
        '
        resources.ApplyResources(Me.Button17, "Button17")
        Me.Button17.Name = "Button17"
        Me.Button17.Tag = "check"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Button18
        '
        resources.ApplyResources(Me.Button18, "Button18")
        Me.Button18.Name = "Button18"
        Me.Button18.Tag = "check"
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
        '
        'Button1
        '
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        resources.ApplyResources(Me.Button2, "Button2")
        Me.Button2.Name = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        resources.ApplyResources(Me.Button3, "Button3")
        Me.Button3.Name = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        resources.ApplyResources(Me.Button4, "Button4")
        Me.Button4.Name = "Button4"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Txt_BopName)
        Me.GroupBox8.Controls.Add(ENameLabel)
        Me.GroupBox8.Controls.Add(Me.Txt_BopBeschreibung)
        Me.GroupBox8.Controls.Add(EBeschreibungLabel)
        resources.ApplyResources(Me.GroupBox8, "GroupBox8")
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.TabStop = False
        '
        'Txt_BopName
        '
        Me.Txt_BopName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ACCBopListen, "BopName", True))
        resources.ApplyResources(Me.Txt_BopName, "Txt_BopName")
        Me.Txt_BopName.Name = "Txt_BopName"
        Me.Txt_BopName.ReadOnly = True
        Me.ToolTip1.SetToolTip(Me.Txt_BopName, resources.GetString("Txt_BopName.ToolTip"))
        '
        'ACCBopListen
        '
        Me.ACCBopListen.DataMember = "ACCBopListen"
        Me.ACCBopListen.DataSource = Me.DSet_Bop
        '
        'DSet_Bop
        '
        Me.DSet_Bop.DataSetName = "DSet_Bop"
        Me.DSet_Bop.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Txt_BopBeschreibung
        '
        Me.Txt_BopBeschreibung.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ACCBopListen, "BopBeschreibung", True))
        resources.ApplyResources(Me.Txt_BopBeschreibung, "Txt_BopBeschreibung")
        Me.Txt_BopBeschreibung.Name = "Txt_BopBeschreibung"
        Me.Txt_BopBeschreibung.ReadOnly = True
        Me.ToolTip1.SetToolTip(Me.Txt_BopBeschreibung, resources.GetString("Txt_BopBeschreibung.ToolTip"))
        '
        'GroupBox3
        '
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.DVBopDataGridView)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.BackColor = System.Drawing.SystemColors.Window
        Me.Label1.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label1.Name = "Label1"
        '
        'DVBopDataGridView
        '
        Me.DVBopDataGridView.AllowUserToAddRows = False
        Me.DVBopDataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Beige
        Me.DVBopDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        resources.ApplyResources(Me.DVBopDataGridView, "DVBopDataGridView")
        Me.DVBopDataGridView.AutoGenerateColumns = False
        Me.DVBopDataGridView.BackgroundColor = System.Drawing.Color.PapayaWhip
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DVBopDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DVBopDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DVBopDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.BopNameDataGridViewTextBoxColumn, Me.BopBeschreibungDataGridViewTextBoxColumn, Me.IDDataGridViewTextBoxColumn})
        Me.DVBopDataGridView.DataSource = Me.ACCBopListen
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DVBopDataGridView.DefaultCellStyle = DataGridViewCellStyle3
        Me.DVBopDataGridView.Name = "DVBopDataGridView"
        Me.DVBopDataGridView.ReadOnly = True
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DVBopDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.Bisque
        Me.DVBopDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle5
        Me.DVBopDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'BopNameDataGridViewTextBoxColumn
        '
        Me.BopNameDataGridViewTextBoxColumn.DataPropertyName = "BopName"
        resources.ApplyResources(Me.BopNameDataGridViewTextBoxColumn, "BopNameDataGridViewTextBoxColumn")
        Me.BopNameDataGridViewTextBoxColumn.Name = "BopNameDataGridViewTextBoxColumn"
        Me.BopNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'BopBeschreibungDataGridViewTextBoxColumn
        '
        Me.BopBeschreibungDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.BopBeschreibungDataGridViewTextBoxColumn.DataPropertyName = "BopBeschreibung"
        resources.ApplyResources(Me.BopBeschreibungDataGridViewTextBoxColumn, "BopBeschreibungDataGridViewTextBoxColumn")
        Me.BopBeschreibungDataGridViewTextBoxColumn.Name = "BopBeschreibungDataGridViewTextBoxColumn"
        Me.BopBeschreibungDataGridViewTextBoxColumn.ReadOnly = True
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        resources.ApplyResources(Me.IDDataGridViewTextBoxColumn, "IDDataGridViewTextBoxColumn")
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        Me.IDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TabPage2
        '
        resources.ApplyResources(Me.TabPage2, "TabPage2")
        Me.TabPage2.Controls.Add(Me.Lab_DatenAnzahl)
        Me.TabPage2.Controls.Add(Me.GroupBox11)
        Me.TabPage2.Controls.Add(Me.GroupBox10)
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Controls.Add(Me.comb_bopList)
        Me.TabPage2.Controls.Add(Me.Label3)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Lab_DatenAnzahl
        '
        resources.ApplyResources(Me.Lab_DatenAnzahl, "Lab_DatenAnzahl")
        Me.Lab_DatenAnzahl.Name = "Lab_DatenAnzahl"
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.RButton_S0)
        Me.GroupBox11.Controls.Add(Me.Label27)
        Me.GroupBox11.Controls.Add(Me.RButton_S2)
        Me.GroupBox11.Controls.Add(Me.RButton_S1)
        Me.GroupBox11.Controls.Add(Me.Comb_BopCar)
        Me.GroupBox11.Controls.Add(Me.Comb_BopTrack)
        Me.GroupBox11.Controls.Add(Me.Label7)
        Me.GroupBox11.Controls.Add(Rennstrecke)
        Me.GroupBox11.Controls.Add(KurzLabel)
        Me.GroupBox11.Controls.Add(VornameLabel)
        Me.GroupBox11.Controls.Add(Me.Txt_BopBalast)
        Me.GroupBox11.Controls.Add(NachnameLabel)
        Me.GroupBox11.Controls.Add(Me.Txt_BopRestrictor)
        resources.ApplyResources(Me.GroupBox11, "GroupBox11")
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.TabStop = False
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
        'Comb_BopCar
        '
        Me.Comb_BopCar.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ACCBopLaws, "BopCarID", True))
        Me.Comb_BopCar.DataSource = Me.DataCars
        Me.Comb_BopCar.DisplayMember = "Fahrzeug"
        Me.Comb_BopCar.FormattingEnabled = True
        resources.ApplyResources(Me.Comb_BopCar, "Comb_BopCar")
        Me.Comb_BopCar.Name = "Comb_BopCar"
        Me.Comb_BopCar.ValueMember = "ID"
        '
        'ACCBopLaws
        '
        Me.ACCBopLaws.DataMember = "ACCBopLaws"
        Me.ACCBopLaws.DataSource = Me.DSet_Bop
        '
        'DataCars
        '
        Me.DataCars.DataMember = "DataCars"
        Me.DataCars.DataSource = Me.DSet_Bop
        '
        'Comb_BopTrack
        '
        Me.Comb_BopTrack.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ACCBopLaws, "BopTrack", True))
        Me.Comb_BopTrack.DataSource = Me.ACCTracks
        Me.Comb_BopTrack.DisplayMember = "Trackname"
        Me.Comb_BopTrack.FormattingEnabled = True
        resources.ApplyResources(Me.Comb_BopTrack, "Comb_BopTrack")
        Me.Comb_BopTrack.Name = "Comb_BopTrack"
        Me.Comb_BopTrack.ValueMember = "Track"
        '
        'ACCTracks
        '
        Me.ACCTracks.DataMember = "ACCTracks"
        Me.ACCTracks.DataSource = Me.DSet_Bop
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.BackColor = System.Drawing.SystemColors.Window
        Me.Label7.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label7.Name = "Label7"
        '
        'Txt_BopBalast
        '
        Me.Txt_BopBalast.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ACCBopLaws, "BopBalast", True))
        resources.ApplyResources(Me.Txt_BopBalast, "Txt_BopBalast")
        Me.Txt_BopBalast.Name = "Txt_BopBalast"
        Me.Txt_BopBalast.ReadOnly = True
        '
        'Txt_BopRestrictor
        '
        Me.Txt_BopRestrictor.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ACCBopLaws, "BopRestrictor", True))
        resources.ApplyResources(Me.Txt_BopRestrictor, "Txt_BopRestrictor")
        Me.Txt_BopRestrictor.Name = "Txt_BopRestrictor"
        Me.Txt_BopRestrictor.ReadOnly = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.TableLayoutPanel2)
        Me.GroupBox10.Controls.Add(Me.TableLayoutPanel4)
        resources.ApplyResources(Me.GroupBox10, "GroupBox10")
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.TabStop = False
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
        '
        'Button5
        '
        resources.ApplyResources(Me.Button5, "Button5")
        Me.Button5.Name = "Button5"
        Me.Button5.Tag = "check"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        resources.ApplyResources(Me.Button6, "Button6")
        Me.Button6.Name = "Button6"
        Me.Button6.Tag = "check"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        resources.ApplyResources(Me.Button7, "Button7")
        Me.Button7.Name = "Button7"
        Me.Button7.Tag = "check"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        resources.ApplyResources(Me.Button8, "Button8")
        Me.Button8.Name = "Button8"
        Me.Button8.Tag = "check"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        resources.ApplyResources(Me.Button9, "Button9")
        Me.Button9.Name = "Button9"
        Me.Button9.Tag = "check"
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
        '
        'Button10
        '
        resources.ApplyResources(Me.Button10, "Button10")
        Me.Button10.Name = "Button10"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button11
        '
        resources.ApplyResources(Me.Button11, "Button11")
        Me.Button11.Name = "Button11"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button12
        '
        resources.ApplyResources(Me.Button12, "Button12")
        Me.Button12.Name = "Button12"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button13
        '
        resources.ApplyResources(Me.Button13, "Button13")
        Me.Button13.Name = "Button13"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.DBOPLowaGridView)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.BackColor = System.Drawing.SystemColors.Window
        Me.Label6.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label6.Name = "Label6"
        '
        'DBOPLowaGridView
        '
        Me.DBOPLowaGridView.AllowUserToAddRows = False
        Me.DBOPLowaGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.Beige
        Me.DBOPLowaGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle6
        resources.ApplyResources(Me.DBOPLowaGridView, "DBOPLowaGridView")
        Me.DBOPLowaGridView.AutoGenerateColumns = False
        Me.DBOPLowaGridView.BackgroundColor = System.Drawing.Color.PapayaWhip
        Me.DBOPLowaGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DBOPLowaGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.BopTrackDataGridViewTextBoxColumn, Me.BopCarIDDataGridViewTextBoxColumn, Me.BopBalastDataGridViewTextBoxColumn, Me.BopRestrictorDataGridViewTextBoxColumn, Me.IDDataGridViewTextBoxColumn1, Me.IDBopListeDataGridViewTextBoxColumn})
        Me.DBOPLowaGridView.DataSource = Me.ACCBopLaws
        Me.DBOPLowaGridView.MultiSelect = False
        Me.DBOPLowaGridView.Name = "DBOPLowaGridView"
        Me.DBOPLowaGridView.ReadOnly = True
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.Bisque
        Me.DBOPLowaGridView.RowsDefaultCellStyle = DataGridViewCellStyle7
        Me.DBOPLowaGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'BopTrackDataGridViewTextBoxColumn
        '
        Me.BopTrackDataGridViewTextBoxColumn.DataPropertyName = "BopTrack"
        Me.BopTrackDataGridViewTextBoxColumn.DataSource = Me.ACCTracks
        Me.BopTrackDataGridViewTextBoxColumn.DisplayMember = "Trackname"
        Me.BopTrackDataGridViewTextBoxColumn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        resources.ApplyResources(Me.BopTrackDataGridViewTextBoxColumn, "BopTrackDataGridViewTextBoxColumn")
        Me.BopTrackDataGridViewTextBoxColumn.Name = "BopTrackDataGridViewTextBoxColumn"
        Me.BopTrackDataGridViewTextBoxColumn.ReadOnly = True
        Me.BopTrackDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.BopTrackDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.BopTrackDataGridViewTextBoxColumn.ValueMember = "Track"
        '
        'BopCarIDDataGridViewTextBoxColumn
        '
        Me.BopCarIDDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.BopCarIDDataGridViewTextBoxColumn.DataPropertyName = "BopCarID"
        Me.BopCarIDDataGridViewTextBoxColumn.DataSource = Me.DataCars
        Me.BopCarIDDataGridViewTextBoxColumn.DisplayMember = "Fahrzeug"
        Me.BopCarIDDataGridViewTextBoxColumn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        resources.ApplyResources(Me.BopCarIDDataGridViewTextBoxColumn, "BopCarIDDataGridViewTextBoxColumn")
        Me.BopCarIDDataGridViewTextBoxColumn.Name = "BopCarIDDataGridViewTextBoxColumn"
        Me.BopCarIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.BopCarIDDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.BopCarIDDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.BopCarIDDataGridViewTextBoxColumn.ValueMember = "ID"
        '
        'BopBalastDataGridViewTextBoxColumn
        '
        Me.BopBalastDataGridViewTextBoxColumn.DataPropertyName = "BopBalast"
        resources.ApplyResources(Me.BopBalastDataGridViewTextBoxColumn, "BopBalastDataGridViewTextBoxColumn")
        Me.BopBalastDataGridViewTextBoxColumn.Name = "BopBalastDataGridViewTextBoxColumn"
        Me.BopBalastDataGridViewTextBoxColumn.ReadOnly = True
        '
        'BopRestrictorDataGridViewTextBoxColumn
        '
        Me.BopRestrictorDataGridViewTextBoxColumn.DataPropertyName = "BopRestrictor"
        resources.ApplyResources(Me.BopRestrictorDataGridViewTextBoxColumn, "BopRestrictorDataGridViewTextBoxColumn")
        Me.BopRestrictorDataGridViewTextBoxColumn.Name = "BopRestrictorDataGridViewTextBoxColumn"
        Me.BopRestrictorDataGridViewTextBoxColumn.ReadOnly = True
        '
        'IDDataGridViewTextBoxColumn1
        '
        Me.IDDataGridViewTextBoxColumn1.DataPropertyName = "ID"
        resources.ApplyResources(Me.IDDataGridViewTextBoxColumn1, "IDDataGridViewTextBoxColumn1")
        Me.IDDataGridViewTextBoxColumn1.Name = "IDDataGridViewTextBoxColumn1"
        Me.IDDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'IDBopListeDataGridViewTextBoxColumn
        '
        Me.IDBopListeDataGridViewTextBoxColumn.DataPropertyName = "ID_BopListe"
        resources.ApplyResources(Me.IDBopListeDataGridViewTextBoxColumn, "IDBopListeDataGridViewTextBoxColumn")
        Me.IDBopListeDataGridViewTextBoxColumn.Name = "IDBopListeDataGridViewTextBoxColumn"
        Me.IDBopListeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'comb_bopList
        '
        Me.comb_bopList.DataSource = Me.ACCBopListen
        Me.comb_bopList.DisplayMember = "BopName"
        resources.ApplyResources(Me.comb_bopList, "comb_bopList")
        Me.comb_bopList.FormattingEnabled = True
        Me.comb_bopList.Name = "comb_bopList"
        Me.comb_bopList.ValueMember = "ID"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.BackColor = System.Drawing.SystemColors.Window
        Me.Label3.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label3.Name = "Label3"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GroupBox7)
        Me.TabPage3.Controls.Add(Me.Cmd_delElisteJson)
        Me.TabPage3.Controls.Add(Me.GroupBox21)
        resources.ApplyResources(Me.TabPage3, "TabPage3")
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Cmb_TextCopie)
        Me.GroupBox7.Controls.Add(Me.Label18)
        Me.GroupBox7.Controls.Add(Me.txt_NewBopLIstName)
        Me.GroupBox7.Controls.Add(Me.Cmb_ELErstellen)
        Me.GroupBox7.Controls.Add(Me.Label8)
        Me.GroupBox7.Controls.Add(Me.Comb_BopErstellen)
        resources.ApplyResources(Me.GroupBox7, "GroupBox7")
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.TabStop = False
        '
        'Cmb_TextCopie
        '
        resources.ApplyResources(Me.Cmb_TextCopie, "Cmb_TextCopie")
        Me.Cmb_TextCopie.Name = "Cmb_TextCopie"
        Me.Cmb_TextCopie.UseVisualStyleBackColor = True
        '
        'Label18
        '
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.Name = "Label18"
        '
        'txt_NewBopLIstName
        '
        resources.ApplyResources(Me.txt_NewBopLIstName, "txt_NewBopLIstName")
        Me.txt_NewBopLIstName.Name = "txt_NewBopLIstName"
        Me.ToolTip1.SetToolTip(Me.txt_NewBopLIstName, resources.GetString("txt_NewBopLIstName.ToolTip"))
        '
        'Cmb_ELErstellen
        '
        resources.ApplyResources(Me.Cmb_ELErstellen, "Cmb_ELErstellen")
        Me.Cmb_ELErstellen.Name = "Cmb_ELErstellen"
        Me.Cmb_ELErstellen.UseVisualStyleBackColor = True
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.BackColor = System.Drawing.SystemColors.Window
        Me.Label8.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label8.Name = "Label8"
        '
        'Comb_BopErstellen
        '
        Me.Comb_BopErstellen.DataSource = Me.ACCBopListen
        Me.Comb_BopErstellen.DisplayMember = "BopName"
        resources.ApplyResources(Me.Comb_BopErstellen, "Comb_BopErstellen")
        Me.Comb_BopErstellen.FormattingEnabled = True
        Me.Comb_BopErstellen.Name = "Comb_BopErstellen"
        Me.Comb_BopErstellen.ValueMember = "ID"
        '
        'Cmd_delElisteJson
        '
        resources.ApplyResources(Me.Cmd_delElisteJson, "Cmd_delElisteJson")
        Me.Cmd_delElisteJson.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Cmd_delElisteJson.Name = "Cmd_delElisteJson"
        Me.Cmd_delElisteJson.UseVisualStyleBackColor = True
        '
        'GroupBox21
        '
        resources.ApplyResources(Me.GroupBox21, "GroupBox21")
        Me.GroupBox21.Controls.Add(Me.Label2)
        Me.GroupBox21.Controls.Add(Me.ListBox3)
        Me.GroupBox21.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.TabStop = False
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.BackColor = System.Drawing.SystemColors.Window
        Me.Label2.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label2.Name = "Label2"
        '
        'ListBox3
        '
        resources.ApplyResources(Me.ListBox3, "ListBox3")
        Me.ListBox3.FormattingEnabled = True
        Me.ListBox3.Name = "ListBox3"
        '
        'ACCBopListenTA
        '
        Me.ACCBopListenTA.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.ACCBopLawsTA = Me.ACCBopLawsTA
        Me.TableAdapterManager.ACCBopListenTA = Me.ACCBopListenTA
        Me.TableAdapterManager.ACCTracksTA = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.DataCarsTA = Nothing
        Me.TableAdapterManager.UpdateOrder = AccServerManagerVX.DSet_BopTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'ACCBopLawsTA
        '
        Me.ACCBopLawsTA.ClearBeforeFill = True
        '
        'DataCarsTA
        '
        Me.DataCarsTA.ClearBeforeFill = True
        '
        'ACCTracksTA
        '
        Me.ACCTracksTA.ClearBeforeFill = True
        '
        'ToolTip1
        '
        Me.ToolTip1.AutomaticDelay = 100
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.InitialDelay = 100
        Me.ToolTip1.ReshowDelay = 20
        '
        'Form_Bop
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "Form_Bop"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.TableLayoutPanel13.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.ACCBopListen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSet_Bop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.DVBopDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        CType(Me.ACCBopLaws, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataCars, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ACCTracks, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox10.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.DBOPLowaGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents GroupBox9 As GroupBox
    Friend WithEvents TableLayoutPanel13 As TableLayoutPanel
    Friend WithEvents Button14 As Button
    Friend WithEvents Button15 As Button
    Friend WithEvents Button16 As Button
    Friend WithEvents Button17 As Button
    Friend WithEvents Button18 As Button
    Friend WithEvents TableLayoutPanel3 As TableLayoutPanel
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents GroupBox8 As GroupBox
    Friend WithEvents Txt_BopName As TextBox
    Friend WithEvents Txt_BopBeschreibung As TextBox
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents Label1 As Label
    Friend WithEvents DVBopDataGridView As DataGridView
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents Label6 As Label
    Friend WithEvents DBOPLowaGridView As DataGridView
    Friend WithEvents comb_bopList As ComboBox
    Friend WithEvents Label3 As Label
    Friend WithEvents GroupBox11 As GroupBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Txt_BopBalast As TextBox
    Friend WithEvents Txt_BopRestrictor As TextBox
    Friend WithEvents GroupBox10 As GroupBox
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents Button5 As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents Button7 As Button
    Friend WithEvents Button8 As Button
    Friend WithEvents Button9 As Button
    Friend WithEvents TableLayoutPanel4 As TableLayoutPanel
    Friend WithEvents Button10 As Button
    Friend WithEvents Button11 As Button
    Friend WithEvents Button12 As Button
    Friend WithEvents Button13 As Button
    Friend WithEvents GroupBox7 As GroupBox
    Friend WithEvents Label18 As Label
    Friend WithEvents txt_NewBopLIstName As TextBox
    Friend WithEvents Cmb_ELErstellen As Button
    Friend WithEvents Label8 As Label
    Friend WithEvents Comb_BopErstellen As ComboBox
    Friend WithEvents GroupBox21 As GroupBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Cmd_delElisteJson As Button
    Friend WithEvents ListBox3 As ListBox
    Friend WithEvents Comb_BopCar As ComboBox
    Friend WithEvents Comb_BopTrack As ComboBox
    Friend WithEvents Label27 As Label
    Friend WithEvents RButton_S2 As RadioButton
    Friend WithEvents RButton_S1 As RadioButton
    Friend WithEvents DSet_Bop As DSet_Bop
    Friend WithEvents ACCBopListen As BindingSource
    Friend WithEvents ACCBopListenTA As DSet_BopTableAdapters.ACCBopListenTA
    Friend WithEvents TableAdapterManager As DSet_BopTableAdapters.TableAdapterManager
    Friend WithEvents ACCBopLawsTA As DSet_BopTableAdapters.ACCBopLawsTA
    Friend WithEvents ACCBopLaws As BindingSource
    Friend WithEvents DataCars As BindingSource
    Friend WithEvents DataCarsTA As DSet_BopTableAdapters.DataCarsTA
    Friend WithEvents Lab_DatenAnzahl As Label
    Friend WithEvents Cmb_TextCopie As Button
    Friend WithEvents ACCTracks As BindingSource
    Friend WithEvents ACCTracksTA As DSet_BopTableAdapters.ACCTracksTA
    Friend WithEvents RButton_S0 As RadioButton
    Friend WithEvents BopNameDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents BopBeschreibungDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents IDDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents BopTrackDataGridViewTextBoxColumn As DataGridViewComboBoxColumn
    Friend WithEvents BopCarIDDataGridViewTextBoxColumn As DataGridViewComboBoxColumn
    Friend WithEvents BopBalastDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents BopRestrictorDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents IDDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents IDBopListeDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ToolTip1 As ToolTip
End Class
End Namespace
