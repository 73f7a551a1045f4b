Namespace AccServerManagerVX
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dialog_NewDriver
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Label15 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Dialog_NewDriver))
        Dim Label14 As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim ID_SteamLabel As System.Windows.Forms.Label
        Dim TPosLabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.txt_TeamIndex = New System.Windows.Forms.TextBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Txt_TPos = New System.Windows.Forms.TextBox()
        Me.DTeamFahrer = New System.Windows.Forms.BindingSource(Me.components)
        Me.DSet_EList = New AccServerManagerVX.DSet_EList()
        Me.TableLayoutPanel13 = New System.Windows.Forms.TableLayoutPanel()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Txt_StamID = New System.Windows.Forms.TextBox()
        Me.Comb_Cup = New System.Windows.Forms.ComboBox()
        Me.DCups = New System.Windows.Forms.BindingSource(Me.components)
        Me.Comb_Kategorie = New System.Windows.Forms.ComboBox()
        Me.DCat = New System.Windows.Forms.BindingSource(Me.components)
        Me.Comb_Driver = New System.Windows.Forms.ComboBox()
        Me.DNation = New System.Windows.Forms.BindingSource(Me.components)
        Me.DTeamFahrerDataGridView = New System.Windows.Forms.DataGridView()
        Me.TPosDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IDSteamDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.IDKategorieDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.IDCupDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IDTeamDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DEntryTeam = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.TeamnameTextBox = New System.Windows.Forms.TextBox()
        Me.DEntryTeamTA = New AccServerManagerVX.DSet_EListTableAdapters.DEntryTeamTA()
        Me.TableAdapterManager = New AccServerManagerVX.DSet_EListTableAdapters.TableAdapterManager()
        Me.DCatTA = New AccServerManagerVX.DSet_EListTableAdapters.DCatTA()
        Me.DCupsTA = New AccServerManagerVX.DSet_EListTableAdapters.DCupsTA()
        Me.DNationTA = New AccServerManagerVX.DSet_EListTableAdapters.DNationTA()
        Me.DTeamFahrerTA = New AccServerManagerVX.DSet_EListTableAdapters.DTeamFahrerTA()
        Me.ABF_ACCFahrer = New System.Windows.Forms.BindingSource(Me.components)
        Me.ABF_ACCFahrerTA = New AccServerManagerVX.DSet_EListTableAdapters.ABF_ACCFahrerTA()
        Label15 = New System.Windows.Forms.Label()
        Label14 = New System.Windows.Forms.Label()
        Label13 = New System.Windows.Forms.Label()
        ID_SteamLabel = New System.Windows.Forms.Label()
        TPosLabel = New System.Windows.Forms.Label()
        Me.GroupBox2.SuspendLayout()
        CType(Me.DTeamFahrer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSet_EList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel13.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        CType(Me.DCups, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DCat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DNation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DTeamFahrerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DEntryTeam, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.ABF_ACCFahrer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label15
        '
        resources.ApplyResources(Label15, "Label15")
        Label15.Name = "Label15"
        '
        'Label14
        '
        resources.ApplyResources(Label14, "Label14")
        Label14.Name = "Label14"
        '
        'Label13
        '
        resources.ApplyResources(Label13, "Label13")
        Label13.Name = "Label13"
        '
        'ID_SteamLabel
        '
        resources.ApplyResources(ID_SteamLabel, "ID_SteamLabel")
        ID_SteamLabel.Name = "ID_SteamLabel"
        '
        'TPosLabel
        '
        resources.ApplyResources(TPosLabel, "TPosLabel")
        TPosLabel.Name = "TPosLabel"
        '
        'OK_Button
        '
        resources.ApplyResources(Me.OK_Button, "OK_Button")
        Me.OK_Button.Name = "OK_Button"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Button19)
        Me.GroupBox2.Controls.Add(Me.Button9)
        Me.GroupBox2.Controls.Add(Me.txt_TeamIndex)
        Me.GroupBox2.Controls.Add(Me.Button8)
        Me.GroupBox2.Controls.Add(Me.Button7)
        Me.GroupBox2.Controls.Add(Me.Button6)
        Me.GroupBox2.Controls.Add(Me.Button5)
        Me.GroupBox2.Controls.Add(Me.Txt_TPos)
        Me.GroupBox2.Controls.Add(Me.TableLayoutPanel13)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.TableLayoutPanel3)
        Me.GroupBox2.Controls.Add(TPosLabel)
        Me.GroupBox2.Controls.Add(Label15)
        Me.GroupBox2.Controls.Add(Label14)
        Me.GroupBox2.Controls.Add(Label13)
        Me.GroupBox2.Controls.Add(Me.Txt_StamID)
        Me.GroupBox2.Controls.Add(Me.Comb_Cup)
        Me.GroupBox2.Controls.Add(Me.Comb_Kategorie)
        Me.GroupBox2.Controls.Add(Me.Comb_Driver)
        Me.GroupBox2.Controls.Add(ID_SteamLabel)
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'Button19
        '
        resources.ApplyResources(Me.Button19, "Button19")
        Me.Button19.Name = "Button19"
        Me.Button19.UseVisualStyleBackColor = True
        '
        'Button9
        '
        resources.ApplyResources(Me.Button9, "Button9")
        Me.Button9.Name = "Button9"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'txt_TeamIndex
        '
        resources.ApplyResources(Me.txt_TeamIndex, "txt_TeamIndex")
        Me.txt_TeamIndex.Name = "txt_TeamIndex"
        '
        'Button8
        '
        resources.ApplyResources(Me.Button8, "Button8")
        Me.Button8.Name = "Button8"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button7
        '
        resources.ApplyResources(Me.Button7, "Button7")
        Me.Button7.Name = "Button7"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button6
        '
        resources.ApplyResources(Me.Button6, "Button6")
        Me.Button6.Name = "Button6"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button5
        '
        resources.ApplyResources(Me.Button5, "Button5")
        Me.Button5.Name = "Button5"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Txt_TPos
        '
        Me.Txt_TPos.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DTeamFahrer, "TPos", True))
        resources.ApplyResources(Me.Txt_TPos, "Txt_TPos")
        Me.Txt_TPos.Name = "Txt_TPos"
        '
        'DTeamFahrer
        '
        Me.DTeamFahrer.DataMember = "DTeamFahrer"
        Me.DTeamFahrer.DataSource = Me.DSet_EList
        '
        'DSet_EList
        '
        Me.DSet_EList.DataSetName = "DSet_EList"
        Me.DSet_EList.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label2.Name = "Label2"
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
        'Txt_StamID
        '
        resources.ApplyResources(Me.Txt_StamID, "Txt_StamID")
        Me.Txt_StamID.Name = "Txt_StamID"
        Me.Txt_StamID.ReadOnly = True
        '
        'Comb_Cup
        '
        Me.Comb_Cup.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.DTeamFahrer, "ID_Cup", True))
        Me.Comb_Cup.DataSource = Me.DCups
        Me.Comb_Cup.DisplayMember = "CUp"
        Me.Comb_Cup.FormattingEnabled = True
        resources.ApplyResources(Me.Comb_Cup, "Comb_Cup")
        Me.Comb_Cup.Name = "Comb_Cup"
        Me.Comb_Cup.ValueMember = "ID"
        '
        'DCups
        '
        Me.DCups.DataMember = "DCups"
        Me.DCups.DataSource = Me.DSet_EList
        '
        'Comb_Kategorie
        '
        Me.Comb_Kategorie.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.DTeamFahrer, "ID_Kategorie", True))
        Me.Comb_Kategorie.DataSource = Me.DCat
        Me.Comb_Kategorie.DisplayMember = "Kategorie"
        Me.Comb_Kategorie.FormattingEnabled = True
        resources.ApplyResources(Me.Comb_Kategorie, "Comb_Kategorie")
        Me.Comb_Kategorie.Name = "Comb_Kategorie"
        Me.Comb_Kategorie.ValueMember = "ID"
        '
        'DCat
        '
        Me.DCat.DataMember = "DCat"
        Me.DCat.DataSource = Me.DSet_EList
        '
        'Comb_Driver
        '
        Me.Comb_Driver.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.DTeamFahrer, "ID_Steam", True))
        Me.Comb_Driver.DataSource = Me.DSet_EList
        Me.Comb_Driver.DisplayMember = "ABF_ACCFahrer.Name"
        Me.Comb_Driver.FormattingEnabled = True
        resources.ApplyResources(Me.Comb_Driver, "Comb_Driver")
        Me.Comb_Driver.Name = "Comb_Driver"
        Me.Comb_Driver.ValueMember = "ABF_ACCFahrer.SteamID"
        '
        'DNation
        '
        Me.DNation.DataMember = "DNation"
        Me.DNation.DataSource = Me.DSet_EList
        '
        'DTeamFahrerDataGridView
        '
        Me.DTeamFahrerDataGridView.AllowUserToAddRows = False
        Me.DTeamFahrerDataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Beige
        Me.DTeamFahrerDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DTeamFahrerDataGridView.AutoGenerateColumns = False
        Me.DTeamFahrerDataGridView.BackgroundColor = System.Drawing.Color.PapayaWhip
        Me.DTeamFahrerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DTeamFahrerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TPosDataGridViewTextBoxColumn, Me.IDSteamDataGridViewTextBoxColumn, Me.IDKategorieDataGridViewTextBoxColumn, Me.IDCupDataGridViewTextBoxColumn, Me.IDDataGridViewTextBoxColumn, Me.IDTeamDataGridViewTextBoxColumn})
        Me.DTeamFahrerDataGridView.DataSource = Me.DTeamFahrer
        resources.ApplyResources(Me.DTeamFahrerDataGridView, "DTeamFahrerDataGridView")
        Me.DTeamFahrerDataGridView.Name = "DTeamFahrerDataGridView"
        Me.DTeamFahrerDataGridView.ReadOnly = True
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.Bisque
        Me.DTeamFahrerDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle2
        '
        'TPosDataGridViewTextBoxColumn
        '
        Me.TPosDataGridViewTextBoxColumn.DataPropertyName = "TPos"
        resources.ApplyResources(Me.TPosDataGridViewTextBoxColumn, "TPosDataGridViewTextBoxColumn")
        Me.TPosDataGridViewTextBoxColumn.Name = "TPosDataGridViewTextBoxColumn"
        Me.TPosDataGridViewTextBoxColumn.ReadOnly = True
        '
        'IDSteamDataGridViewTextBoxColumn
        '
        Me.IDSteamDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.IDSteamDataGridViewTextBoxColumn.DataPropertyName = "ID_Steam"
        Me.IDSteamDataGridViewTextBoxColumn.DataSource = Me.DSet_EList
        Me.IDSteamDataGridViewTextBoxColumn.DisplayMember = "ABF_ACCFahrer.Name"
        Me.IDSteamDataGridViewTextBoxColumn.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.ComboBox
        Me.IDSteamDataGridViewTextBoxColumn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        resources.ApplyResources(Me.IDSteamDataGridViewTextBoxColumn, "IDSteamDataGridViewTextBoxColumn")
        Me.IDSteamDataGridViewTextBoxColumn.Name = "IDSteamDataGridViewTextBoxColumn"
        Me.IDSteamDataGridViewTextBoxColumn.ReadOnly = True
        Me.IDSteamDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.IDSteamDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.IDSteamDataGridViewTextBoxColumn.ValueMember = "ABF_ACCFahrer.SteamID"
        '
        'IDKategorieDataGridViewTextBoxColumn
        '
        Me.IDKategorieDataGridViewTextBoxColumn.DataPropertyName = "ID_Kategorie"
        Me.IDKategorieDataGridViewTextBoxColumn.DataSource = Me.DCat
        Me.IDKategorieDataGridViewTextBoxColumn.DisplayMember = "Kategorie"
        Me.IDKategorieDataGridViewTextBoxColumn.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.ComboBox
        Me.IDKategorieDataGridViewTextBoxColumn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        resources.ApplyResources(Me.IDKategorieDataGridViewTextBoxColumn, "IDKategorieDataGridViewTextBoxColumn")
        Me.IDKategorieDataGridViewTextBoxColumn.Name = "IDKategorieDataGridViewTextBoxColumn"
        Me.IDKategorieDataGridViewTextBoxColumn.ReadOnly = True
        Me.IDKategorieDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.IDKategorieDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.IDKategorieDataGridViewTextBoxColumn.ValueMember = "ID"
        '
        'IDCupDataGridViewTextBoxColumn
        '
        Me.IDCupDataGridViewTextBoxColumn.DataPropertyName = "ID_Cup"
        Me.IDCupDataGridViewTextBoxColumn.DataSource = Me.DCups
        Me.IDCupDataGridViewTextBoxColumn.DisplayMember = "CUp"
        Me.IDCupDataGridViewTextBoxColumn.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.ComboBox
        Me.IDCupDataGridViewTextBoxColumn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        resources.ApplyResources(Me.IDCupDataGridViewTextBoxColumn, "IDCupDataGridViewTextBoxColumn")
        Me.IDCupDataGridViewTextBoxColumn.Name = "IDCupDataGridViewTextBoxColumn"
        Me.IDCupDataGridViewTextBoxColumn.ReadOnly = True
        Me.IDCupDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.IDCupDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.IDCupDataGridViewTextBoxColumn.ValueMember = "ID"
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        resources.ApplyResources(Me.IDDataGridViewTextBoxColumn, "IDDataGridViewTextBoxColumn")
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        Me.IDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'IDTeamDataGridViewTextBoxColumn
        '
        Me.IDTeamDataGridViewTextBoxColumn.DataPropertyName = "ID_Team"
        resources.ApplyResources(Me.IDTeamDataGridViewTextBoxColumn, "IDTeamDataGridViewTextBoxColumn")
        Me.IDTeamDataGridViewTextBoxColumn.Name = "IDTeamDataGridViewTextBoxColumn"
        Me.IDTeamDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DEntryTeam
        '
        Me.DEntryTeam.DataMember = "DEntryTeam"
        Me.DEntryTeam.DataSource = Me.DSet_EList
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.TableLayoutPanel2)
        Me.GroupBox1.Controls.Add(Me.TeamnameTextBox)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label1.Name = "Label1"
        '
        'TableLayoutPanel2
        '
        resources.ApplyResources(Me.TableLayoutPanel2, "TableLayoutPanel2")
        Me.TableLayoutPanel2.Controls.Add(Me.Button13, 3, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Button12, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Button11, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Button10, 0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        '
        'Button13
        '
        resources.ApplyResources(Me.Button13, "Button13")
        Me.Button13.Name = "Button13"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button12
        '
        resources.ApplyResources(Me.Button12, "Button12")
        Me.Button12.Name = "Button12"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button11
        '
        resources.ApplyResources(Me.Button11, "Button11")
        Me.Button11.Name = "Button11"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button10
        '
        resources.ApplyResources(Me.Button10, "Button10")
        Me.Button10.Name = "Button10"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'TeamnameTextBox
        '
        Me.TeamnameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DEntryTeam, "Teamname", True))
        resources.ApplyResources(Me.TeamnameTextBox, "TeamnameTextBox")
        Me.TeamnameTextBox.Name = "TeamnameTextBox"
        '
        'DEntryTeamTA
        '
        Me.DEntryTeamTA.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.ABF_ACCFahrerTA = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.DCarsTA = Nothing
        Me.TableAdapterManager.DCatTA = Me.DCatTA
        Me.TableAdapterManager.DCupsTA = Me.DCupsTA
        Me.TableAdapterManager.DEntrylistTA = Nothing
        Me.TableAdapterManager.DEntryTeamTA = Me.DEntryTeamTA
        Me.TableAdapterManager.DFahrerTA = Nothing
        Me.TableAdapterManager.DNationTA = Me.DNationTA
        Me.TableAdapterManager.DTeamFahrerTA = Me.DTeamFahrerTA
        Me.TableAdapterManager.LBoardTA = Nothing
        Me.TableAdapterManager.UpdateOrder = AccServerManagerVX.DSet_EListTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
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
        'DTeamFahrerTA
        '
        Me.DTeamFahrerTA.ClearBeforeFill = True
        '
        'ABF_ACCFahrer
        '
        Me.ABF_ACCFahrer.DataMember = "ABF_ACCFahrer"
        Me.ABF_ACCFahrer.DataSource = Me.DSet_EList
        '
        'ABF_ACCFahrerTA
        '
        Me.ABF_ACCFahrerTA.ClearBeforeFill = True
        '
        'Dialog_NewDriver
        '
        Me.AcceptButton = Me.OK_Button
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.OK_Button)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.DTeamFahrerDataGridView)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Dialog_NewDriver"
        Me.ShowInTaskbar = False
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.DTeamFahrer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSet_EList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel13.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        CType(Me.DCups, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DCat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DNation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DTeamFahrerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DEntryTeam, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        CType(Me.ABF_ACCFahrer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Txt_StamID As System.Windows.Forms.TextBox
    Friend WithEvents Comb_Cup As System.Windows.Forms.ComboBox
    Friend WithEvents Comb_Kategorie As System.Windows.Forms.ComboBox
    Friend WithEvents Comb_Driver As System.Windows.Forms.ComboBox
    Friend WithEvents DTeamFahrerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents DSet_EList As AccServerManagerVX.DSet_EList
    Friend WithEvents DEntryTeam As System.Windows.Forms.BindingSource
    Friend WithEvents DEntryTeamTA As AccServerManagerVX.DSet_EListTableAdapters.DEntryTeamTA
    Friend WithEvents TableAdapterManager As AccServerManagerVX.DSet_EListTableAdapters.TableAdapterManager
    Friend WithEvents TeamnameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DTeamFahrerTA As AccServerManagerVX.DSet_EListTableAdapters.DTeamFahrerTA
    Friend WithEvents DTeamFahrer As System.Windows.Forms.BindingSource
    Friend WithEvents DCatTA As AccServerManagerVX.DSet_EListTableAdapters.DCatTA
    Friend WithEvents DCat As System.Windows.Forms.BindingSource
    Friend WithEvents DCupsTA As AccServerManagerVX.DSet_EListTableAdapters.DCupsTA
    Friend WithEvents DCups As System.Windows.Forms.BindingSource
    Friend WithEvents DNationTA As AccServerManagerVX.DSet_EListTableAdapters.DNationTA
    Friend WithEvents DNation As System.Windows.Forms.BindingSource
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel13 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents txt_TeamIndex As System.Windows.Forms.TextBox
    Friend WithEvents IDNationDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Txt_TPos As System.Windows.Forms.TextBox
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents ABF_ACCFahrer As System.Windows.Forms.BindingSource
    Friend WithEvents ABF_ACCFahrerTA As AccServerManagerVX.DSet_EListTableAdapters.ABF_ACCFahrerTA
    Friend WithEvents TPosDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IDSteamDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents IDKategorieDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents IDCupDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IDTeamDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
End Namespace
