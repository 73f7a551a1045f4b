Namespace AccServerManagerVX
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_GridPos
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
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.ListBox4 = New System.Windows.Forms.ListBox()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.ListBox5 = New System.Windows.Forms.ListBox()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.RB_Sort2 = New System.Windows.Forms.RadioButton()
        Me.RB_Sort1 = New System.Windows.Forms.RadioButton()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Cmb_GPStart = New System.Windows.Forms.Button()
        Me.Cmb_GPEdit = New System.Windows.Forms.Button()
        Me.Cmb_GPEditEnd = New System.Windows.Forms.Button()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.Chb_Savetycar = New System.Windows.Forms.CheckBox()
        Me.Txt_Savetycar = New System.Windows.Forms.TextBox()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Txt_Session = New System.Windows.Forms.TextBox()
        Me.Txt_Rennstrecke = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Txt_Servername = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.DGV_Result = New System.Windows.Forms.DataGridView()
        Me.ABF_LBoard = New System.Windows.Forms.BindingSource(Me.components)
        Me.DSet_EList = New AccServerManagerVX.DSet_EList()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.DEntryTeamDGV2 = New System.Windows.Forms.DataGridView()
        Me.DEntryTeam = New System.Windows.Forms.BindingSource(Me.components)
        Me.comb_EntryList = New System.Windows.Forms.ComboBox()
        Me.DEntrylist = New System.Windows.Forms.BindingSource(Me.components)
        Me.DEntrylistTA = New AccServerManagerVX.DSet_EListTableAdapters.DEntrylistTA()
        Me.TableAdapterManager = New AccServerManagerVX.DSet_EListTableAdapters.TableAdapterManager()
        Me.DEntryTeamTA = New AccServerManagerVX.DSet_EListTableAdapters.DEntryTeamTA()
        Me.ABF_LBoardTA = New AccServerManagerVX.DSet_EListTableAdapters.ABF_LBoardTA()
        Me.PlatzDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TeamnameDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StartnummerDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NachnameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VornameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZeitDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridPosDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TeamnameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StartnummerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ForcedCarmodelDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CastomCarDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BoPRestrictorDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BoPBalastDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OverrideCarDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.OverrideDriverDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.OverrideAdminDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IDEntryListDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        CType(Me.DGV_Result, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ABF_LBoard, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSet_EList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.DEntryTeamDGV2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DEntryTeam, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DEntrylist, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.ListBox4)
        Me.GroupBox16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupBox16.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox16.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(253, 157)
        Me.GroupBox16.TabIndex = 31
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Settings"
        '
        'ListBox4
        '
        Me.ListBox4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ListBox4.FormattingEnabled = True
        Me.ListBox4.Location = New System.Drawing.Point(8, 19)
        Me.ListBox4.Name = "ListBox4"
        Me.ListBox4.Size = New System.Drawing.Size(238, 121)
        Me.ListBox4.TabIndex = 0
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.ListBox5)
        Me.GroupBox18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupBox18.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox18.Location = New System.Drawing.Point(12, 175)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(253, 237)
        Me.GroupBox18.TabIndex = 32
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "Results"
        '
        'ListBox5
        '
        Me.ListBox5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ListBox5.FormattingEnabled = True
        Me.ListBox5.Location = New System.Drawing.Point(8, 19)
        Me.ListBox5.Name = "ListBox5"
        Me.ListBox5.Size = New System.Drawing.Size(238, 212)
        Me.ListBox5.TabIndex = 0
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.RB_Sort2)
        Me.GroupBox14.Controls.Add(Me.RB_Sort1)
        Me.GroupBox14.Controls.Add(Me.Label15)
        Me.GroupBox14.Location = New System.Drawing.Point(12, 429)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(252, 54)
        Me.GroupBox14.TabIndex = 36
        Me.GroupBox14.TabStop = False
        '
        'RB_Sort2
        '
        Me.RB_Sort2.AutoSize = True
        Me.RB_Sort2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RB_Sort2.Location = New System.Drawing.Point(132, 23)
        Me.RB_Sort2.Name = "RB_Sort2"
        Me.RB_Sort2.Size = New System.Drawing.Size(63, 17)
        Me.RB_Sort2.TabIndex = 31
        Me.RB_Sort2.Text = "Abwärts"
        Me.RB_Sort2.UseVisualStyleBackColor = True
        '
        'RB_Sort1
        '
        Me.RB_Sort1.AutoSize = True
        Me.RB_Sort1.Checked = True
        Me.RB_Sort1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RB_Sort1.Location = New System.Drawing.Point(48, 23)
        Me.RB_Sort1.Name = "RB_Sort1"
        Me.RB_Sort1.Size = New System.Drawing.Size(66, 17)
        Me.RB_Sort1.TabIndex = 30
        Me.RB_Sort1.TabStop = True
        Me.RB_Sort1.Text = "Aufwärts"
        Me.RB_Sort1.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.SystemColors.Window
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label15.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label15.Location = New System.Drawing.Point(6, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(105, 13)
        Me.Label15.TabIndex = 29
        Me.Label15.Text = "Sortierung Result"
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.Label16)
        Me.GroupBox17.Controls.Add(Me.Cmb_GPStart)
        Me.GroupBox17.Controls.Add(Me.Cmb_GPEdit)
        Me.GroupBox17.Controls.Add(Me.Cmb_GPEditEnd)
        Me.GroupBox17.Location = New System.Drawing.Point(12, 499)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(252, 178)
        Me.GroupBox17.TabIndex = 39
        Me.GroupBox17.TabStop = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.SystemColors.Window
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label16.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label16.Location = New System.Drawing.Point(6, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(79, 13)
        Me.Label16.TabIndex = 37
        Me.Label16.Text = "Grid Position"
        '
        'Cmb_GPStart
        '
        Me.Cmb_GPStart.BackColor = System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.Cmb_GPStart.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Cmb_GPStart.Location = New System.Drawing.Point(39, 34)
        Me.Cmb_GPStart.Name = "Cmb_GPStart"
        Me.Cmb_GPStart.Size = New System.Drawing.Size(166, 32)
        Me.Cmb_GPStart.TabIndex = 32
        Me.Cmb_GPStart.Text = "Automatik"
        Me.Cmb_GPStart.UseVisualStyleBackColor = False
        '
        'Cmb_GPEdit
        '
        Me.Cmb_GPEdit.BackColor = System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.Cmb_GPEdit.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Cmb_GPEdit.Location = New System.Drawing.Point(39, 85)
        Me.Cmb_GPEdit.Name = "Cmb_GPEdit"
        Me.Cmb_GPEdit.Size = New System.Drawing.Size(166, 32)
        Me.Cmb_GPEdit.TabIndex = 33
        Me.Cmb_GPEdit.Text = "Bearbeiten"
        Me.Cmb_GPEdit.UseVisualStyleBackColor = False
        '
        'Cmb_GPEditEnd
        '
        Me.Cmb_GPEditEnd.Enabled = False
        Me.Cmb_GPEditEnd.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Cmb_GPEditEnd.Location = New System.Drawing.Point(39, 123)
        Me.Cmb_GPEditEnd.Name = "Cmb_GPEditEnd"
        Me.Cmb_GPEditEnd.Size = New System.Drawing.Size(166, 32)
        Me.Cmb_GPEditEnd.TabIndex = 36
        Me.Cmb_GPEditEnd.Text = "Fertig"
        Me.Cmb_GPEditEnd.UseVisualStyleBackColor = True
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.Chb_Savetycar)
        Me.GroupBox15.Controls.Add(Me.Txt_Savetycar)
        Me.GroupBox15.Location = New System.Drawing.Point(274, 67)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(560, 43)
        Me.GroupBox15.TabIndex = 40
        Me.GroupBox15.TabStop = False
        '
        'Chb_Savetycar
        '
        Me.Chb_Savetycar.AutoSize = True
        Me.Chb_Savetycar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Chb_Savetycar.Location = New System.Drawing.Point(6, 16)
        Me.Chb_Savetycar.Name = "Chb_Savetycar"
        Me.Chb_Savetycar.Size = New System.Drawing.Size(128, 17)
        Me.Chb_Savetycar.TabIndex = 9
        Me.Chb_Savetycar.Text = "Savetycar vorhanden"
        Me.Chb_Savetycar.UseVisualStyleBackColor = True
        '
        'Txt_Savetycar
        '
        Me.Txt_Savetycar.Location = New System.Drawing.Point(185, 14)
        Me.Txt_Savetycar.Name = "Txt_Savetycar"
        Me.Txt_Savetycar.Size = New System.Drawing.Size(369, 20)
        Me.Txt_Savetycar.TabIndex = 6
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.Label14)
        Me.GroupBox13.Controls.Add(Me.Label13)
        Me.GroupBox13.Controls.Add(Me.Txt_Session)
        Me.GroupBox13.Controls.Add(Me.Txt_Rennstrecke)
        Me.GroupBox13.Controls.Add(Me.Label12)
        Me.GroupBox13.Controls.Add(Me.Txt_Servername)
        Me.GroupBox13.Location = New System.Drawing.Point(840, 11)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(419, 99)
        Me.GroupBox13.TabIndex = 41
        Me.GroupBox13.TabStop = False
        '
        'Label14
        '
        Me.Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = True
        Me.Label14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label14.Location = New System.Drawing.Point(14, 66)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(44, 13)
        Me.Label14.TabIndex = 5
        Me.Label14.Text = "Session"
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = True
        Me.Label13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label13.Location = New System.Drawing.Point(12, 40)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(68, 13)
        Me.Label13.TabIndex = 4
        Me.Label13.Text = "Rennstrecke"
        '
        'Txt_Session
        '
        Me.Txt_Session.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Session.Location = New System.Drawing.Point(111, 63)
        Me.Txt_Session.Name = "Txt_Session"
        Me.Txt_Session.Size = New System.Drawing.Size(302, 20)
        Me.Txt_Session.TabIndex = 3
        '
        'Txt_Rennstrecke
        '
        Me.Txt_Rennstrecke.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Rennstrecke.Location = New System.Drawing.Point(111, 37)
        Me.Txt_Rennstrecke.Name = "Txt_Rennstrecke"
        Me.Txt_Rennstrecke.Size = New System.Drawing.Size(302, 20)
        Me.Txt_Rennstrecke.TabIndex = 2
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label12.Location = New System.Drawing.Point(12, 14)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(64, 13)
        Me.Label12.TabIndex = 1
        Me.Label12.Text = "Servername"
        '
        'Txt_Servername
        '
        Me.Txt_Servername.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Servername.Location = New System.Drawing.Point(111, 11)
        Me.Txt_Servername.Name = "Txt_Servername"
        Me.Txt_Servername.Size = New System.Drawing.Size(302, 20)
        Me.Txt_Servername.TabIndex = 0
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel5.ColumnCount = 2
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 52.28216!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 47.71784!))
        Me.TableLayoutPanel5.Controls.Add(Me.GroupBox12, 1, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.GroupBox4, 0, 0)
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(274, 117)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 1
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(1020, 563)
        Me.TableLayoutPanel5.TabIndex = 42
        '
        'GroupBox12
        '
        Me.GroupBox12.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox12.Controls.Add(Me.Label11)
        Me.GroupBox12.Controls.Add(Me.DGV_Result)
        Me.GroupBox12.Location = New System.Drawing.Point(536, 3)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(481, 557)
        Me.GroupBox12.TabIndex = 29
        Me.GroupBox12.TabStop = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.SystemColors.Window
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label11.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label11.Location = New System.Drawing.Point(6, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(49, 13)
        Me.Label11.TabIndex = 29
        Me.Label11.Text = "Results"
        '
        'DGV_Result
        '
        Me.DGV_Result.AllowUserToAddRows = False
        Me.DGV_Result.AllowUserToDeleteRows = False
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.Beige
        Me.DGV_Result.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle9
        Me.DGV_Result.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGV_Result.AutoGenerateColumns = False
        Me.DGV_Result.BackgroundColor = System.Drawing.Color.PapayaWhip
        Me.DGV_Result.ColumnHeadersHeight = 25
        Me.DGV_Result.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DGV_Result.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PlatzDataGridViewTextBoxColumn, Me.TeamnameDataGridViewTextBoxColumn1, Me.StartnummerDataGridViewTextBoxColumn1, Me.NachnameDataGridViewTextBoxColumn, Me.VornameDataGridViewTextBoxColumn, Me.ZeitDataGridViewTextBoxColumn})
        Me.DGV_Result.DataSource = Me.ABF_LBoard
        Me.DGV_Result.Location = New System.Drawing.Point(6, 15)
        Me.DGV_Result.MultiSelect = False
        Me.DGV_Result.Name = "DGV_Result"
        Me.DGV_Result.ReadOnly = True
        Me.DGV_Result.RowHeadersVisible = False
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.Bisque
        Me.DGV_Result.RowsDefaultCellStyle = DataGridViewCellStyle6
        Me.DGV_Result.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_Result.Size = New System.Drawing.Size(470, 536)
        Me.DGV_Result.TabIndex = 27
        '
        'ABF_LBoard
        '
        Me.ABF_LBoard.DataMember = "ABF_LBoard"
        Me.ABF_LBoard.DataSource = Me.DSet_EList
        '
        'DSet_EList
        '
        Me.DSet_EList.DataSetName = "DSet_EList"
        Me.DSet_EList.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.Controls.Add(Me.Label10)
        Me.GroupBox4.Controls.Add(Me.DEntryTeamDGV2)
        Me.GroupBox4.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(527, 557)
        Me.GroupBox4.TabIndex = 28
        Me.GroupBox4.TabStop = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.SystemColors.Window
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label10.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label10.Location = New System.Drawing.Point(6, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(44, 13)
        Me.Label10.TabIndex = 28
        Me.Label10.Text = "Teams"
        '
        'DEntryTeamDGV2
        '
        Me.DEntryTeamDGV2.AllowUserToAddRows = False
        Me.DEntryTeamDGV2.AllowUserToDeleteRows = False
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.Beige
        Me.DEntryTeamDGV2.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle7
        Me.DEntryTeamDGV2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DEntryTeamDGV2.AutoGenerateColumns = False
        Me.DEntryTeamDGV2.BackgroundColor = System.Drawing.Color.PapayaWhip
        Me.DEntryTeamDGV2.ColumnHeadersHeight = 25
        Me.DEntryTeamDGV2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DEntryTeamDGV2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.GridPosDataGridViewTextBoxColumn, Me.TeamnameDataGridViewTextBoxColumn, Me.StartnummerDataGridViewTextBoxColumn, Me.ForcedCarmodelDataGridViewTextBoxColumn, Me.CastomCarDataGridViewTextBoxColumn, Me.BoPRestrictorDataGridViewTextBoxColumn, Me.BoPBalastDataGridViewTextBoxColumn, Me.OverrideCarDataGridViewCheckBoxColumn, Me.OverrideDriverDataGridViewCheckBoxColumn, Me.OverrideAdminDataGridViewCheckBoxColumn, Me.IDDataGridViewTextBoxColumn, Me.IDEntryListDataGridViewTextBoxColumn})
        Me.DEntryTeamDGV2.DataSource = Me.DEntryTeam
        Me.DEntryTeamDGV2.Location = New System.Drawing.Point(5, 15)
        Me.DEntryTeamDGV2.MultiSelect = False
        Me.DEntryTeamDGV2.Name = "DEntryTeamDGV2"
        Me.DEntryTeamDGV2.ReadOnly = True
        Me.DEntryTeamDGV2.RowHeadersVisible = False
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.Bisque
        Me.DEntryTeamDGV2.RowsDefaultCellStyle = DataGridViewCellStyle8
        Me.DEntryTeamDGV2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DEntryTeamDGV2.Size = New System.Drawing.Size(515, 536)
        Me.DEntryTeamDGV2.TabIndex = 26
        '
        'DEntryTeam
        '
        Me.DEntryTeam.DataMember = "DEntryTeam"
        Me.DEntryTeam.DataSource = Me.DSet_EList
        '
        'comb_EntryList
        '
        Me.comb_EntryList.DataSource = Me.DSet_EList
        Me.comb_EntryList.DisplayMember = "DEntrylist.EName"
        Me.comb_EntryList.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.comb_EntryList.FormattingEnabled = True
        Me.comb_EntryList.Location = New System.Drawing.Point(16, 19)
        Me.comb_EntryList.Name = "comb_EntryList"
        Me.comb_EntryList.Size = New System.Drawing.Size(538, 24)
        Me.comb_EntryList.TabIndex = 43
        Me.comb_EntryList.ValueMember = "DEntrylist.ID"
        '
        'DEntrylist
        '
        Me.DEntrylist.DataMember = "DEntrylist"
        Me.DEntrylist.DataSource = Me.DSet_EList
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
        Me.TableAdapterManager.DEntryTeamTA = Me.DEntryTeamTA
        Me.TableAdapterManager.DFahrerTA = Nothing
        Me.TableAdapterManager.DNationTA = Nothing
        Me.TableAdapterManager.DTeamFahrerTA = Nothing
        Me.TableAdapterManager.LBoardTA = Nothing
        Me.TableAdapterManager.UpdateOrder = AccServerManagerVX.DSet_EListTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'DEntryTeamTA
        '
        Me.DEntryTeamTA.ClearBeforeFill = True
        '
        'ABF_LBoardTA
        '
        Me.ABF_LBoardTA.ClearBeforeFill = True
        '
        'PlatzDataGridViewTextBoxColumn
        '
        Me.PlatzDataGridViewTextBoxColumn.DataPropertyName = "Platz"
        Me.PlatzDataGridViewTextBoxColumn.HeaderText = "Platz"
        Me.PlatzDataGridViewTextBoxColumn.Name = "PlatzDataGridViewTextBoxColumn"
        Me.PlatzDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TeamnameDataGridViewTextBoxColumn1
        '
        Me.TeamnameDataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.TeamnameDataGridViewTextBoxColumn1.DataPropertyName = "Teamname"
        Me.TeamnameDataGridViewTextBoxColumn1.HeaderText = "Teamname"
        Me.TeamnameDataGridViewTextBoxColumn1.Name = "TeamnameDataGridViewTextBoxColumn1"
        Me.TeamnameDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'StartnummerDataGridViewTextBoxColumn1
        '
        Me.StartnummerDataGridViewTextBoxColumn1.DataPropertyName = "Startnummer"
        Me.StartnummerDataGridViewTextBoxColumn1.HeaderText = "Startnummer"
        Me.StartnummerDataGridViewTextBoxColumn1.Name = "StartnummerDataGridViewTextBoxColumn1"
        Me.StartnummerDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'NachnameDataGridViewTextBoxColumn
        '
        Me.NachnameDataGridViewTextBoxColumn.DataPropertyName = "Nachname"
        Me.NachnameDataGridViewTextBoxColumn.HeaderText = "Nachname"
        Me.NachnameDataGridViewTextBoxColumn.Name = "NachnameDataGridViewTextBoxColumn"
        Me.NachnameDataGridViewTextBoxColumn.ReadOnly = True
        Me.NachnameDataGridViewTextBoxColumn.Visible = False
        '
        'VornameDataGridViewTextBoxColumn
        '
        Me.VornameDataGridViewTextBoxColumn.DataPropertyName = "Vorname"
        Me.VornameDataGridViewTextBoxColumn.HeaderText = "Vorname"
        Me.VornameDataGridViewTextBoxColumn.Name = "VornameDataGridViewTextBoxColumn"
        Me.VornameDataGridViewTextBoxColumn.ReadOnly = True
        Me.VornameDataGridViewTextBoxColumn.Visible = False
        '
        'ZeitDataGridViewTextBoxColumn
        '
        Me.ZeitDataGridViewTextBoxColumn.DataPropertyName = "Zeit"
        Me.ZeitDataGridViewTextBoxColumn.HeaderText = "Zeit"
        Me.ZeitDataGridViewTextBoxColumn.Name = "ZeitDataGridViewTextBoxColumn"
        Me.ZeitDataGridViewTextBoxColumn.ReadOnly = True
        Me.ZeitDataGridViewTextBoxColumn.Visible = False
        '
        'GridPosDataGridViewTextBoxColumn
        '
        Me.GridPosDataGridViewTextBoxColumn.DataPropertyName = "GridPos"
        Me.GridPosDataGridViewTextBoxColumn.HeaderText = "GridPos"
        Me.GridPosDataGridViewTextBoxColumn.Name = "GridPosDataGridViewTextBoxColumn"
        Me.GridPosDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TeamnameDataGridViewTextBoxColumn
        '
        Me.TeamnameDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.TeamnameDataGridViewTextBoxColumn.DataPropertyName = "Teamname"
        Me.TeamnameDataGridViewTextBoxColumn.HeaderText = "Teamname"
        Me.TeamnameDataGridViewTextBoxColumn.Name = "TeamnameDataGridViewTextBoxColumn"
        Me.TeamnameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'StartnummerDataGridViewTextBoxColumn
        '
        Me.StartnummerDataGridViewTextBoxColumn.DataPropertyName = "Startnummer"
        Me.StartnummerDataGridViewTextBoxColumn.HeaderText = "Start #"
        Me.StartnummerDataGridViewTextBoxColumn.Name = "StartnummerDataGridViewTextBoxColumn"
        Me.StartnummerDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ForcedCarmodelDataGridViewTextBoxColumn
        '
        Me.ForcedCarmodelDataGridViewTextBoxColumn.DataPropertyName = "ForcedCarmodel"
        Me.ForcedCarmodelDataGridViewTextBoxColumn.HeaderText = "ForcedCarmodel"
        Me.ForcedCarmodelDataGridViewTextBoxColumn.Name = "ForcedCarmodelDataGridViewTextBoxColumn"
        Me.ForcedCarmodelDataGridViewTextBoxColumn.ReadOnly = True
        Me.ForcedCarmodelDataGridViewTextBoxColumn.Visible = False
        '
        'CastomCarDataGridViewTextBoxColumn
        '
        Me.CastomCarDataGridViewTextBoxColumn.DataPropertyName = "CastomCar"
        Me.CastomCarDataGridViewTextBoxColumn.HeaderText = "CastomCar"
        Me.CastomCarDataGridViewTextBoxColumn.Name = "CastomCarDataGridViewTextBoxColumn"
        Me.CastomCarDataGridViewTextBoxColumn.ReadOnly = True
        Me.CastomCarDataGridViewTextBoxColumn.Visible = False
        '
        'BoPRestrictorDataGridViewTextBoxColumn
        '
        Me.BoPRestrictorDataGridViewTextBoxColumn.DataPropertyName = "BoP_Restrictor"
        Me.BoPRestrictorDataGridViewTextBoxColumn.HeaderText = "BoP_Restrictor"
        Me.BoPRestrictorDataGridViewTextBoxColumn.Name = "BoPRestrictorDataGridViewTextBoxColumn"
        Me.BoPRestrictorDataGridViewTextBoxColumn.ReadOnly = True
        Me.BoPRestrictorDataGridViewTextBoxColumn.Visible = False
        '
        'BoPBalastDataGridViewTextBoxColumn
        '
        Me.BoPBalastDataGridViewTextBoxColumn.DataPropertyName = "BoP_Balast"
        Me.BoPBalastDataGridViewTextBoxColumn.HeaderText = "BoP_Balast"
        Me.BoPBalastDataGridViewTextBoxColumn.Name = "BoPBalastDataGridViewTextBoxColumn"
        Me.BoPBalastDataGridViewTextBoxColumn.ReadOnly = True
        Me.BoPBalastDataGridViewTextBoxColumn.Visible = False
        '
        'OverrideCarDataGridViewCheckBoxColumn
        '
        Me.OverrideCarDataGridViewCheckBoxColumn.DataPropertyName = "OverrideCar"
        Me.OverrideCarDataGridViewCheckBoxColumn.HeaderText = "OverrideCar"
        Me.OverrideCarDataGridViewCheckBoxColumn.Name = "OverrideCarDataGridViewCheckBoxColumn"
        Me.OverrideCarDataGridViewCheckBoxColumn.ReadOnly = True
        Me.OverrideCarDataGridViewCheckBoxColumn.Visible = False
        '
        'OverrideDriverDataGridViewCheckBoxColumn
        '
        Me.OverrideDriverDataGridViewCheckBoxColumn.DataPropertyName = "OverrideDriver"
        Me.OverrideDriverDataGridViewCheckBoxColumn.HeaderText = "OverrideDriver"
        Me.OverrideDriverDataGridViewCheckBoxColumn.Name = "OverrideDriverDataGridViewCheckBoxColumn"
        Me.OverrideDriverDataGridViewCheckBoxColumn.ReadOnly = True
        Me.OverrideDriverDataGridViewCheckBoxColumn.Visible = False
        '
        'OverrideAdminDataGridViewCheckBoxColumn
        '
        Me.OverrideAdminDataGridViewCheckBoxColumn.DataPropertyName = "OverrideAdmin"
        Me.OverrideAdminDataGridViewCheckBoxColumn.HeaderText = "OverrideAdmin"
        Me.OverrideAdminDataGridViewCheckBoxColumn.Name = "OverrideAdminDataGridViewCheckBoxColumn"
        Me.OverrideAdminDataGridViewCheckBoxColumn.ReadOnly = True
        Me.OverrideAdminDataGridViewCheckBoxColumn.Visible = False
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        Me.IDDataGridViewTextBoxColumn.ReadOnly = True
        Me.IDDataGridViewTextBoxColumn.Visible = False
        '
        'IDEntryListDataGridViewTextBoxColumn
        '
        Me.IDEntryListDataGridViewTextBoxColumn.DataPropertyName = "ID_EntryList"
        Me.IDEntryListDataGridViewTextBoxColumn.HeaderText = "ID_EntryList"
        Me.IDEntryListDataGridViewTextBoxColumn.Name = "IDEntryListDataGridViewTextBoxColumn"
        Me.IDEntryListDataGridViewTextBoxColumn.ReadOnly = True
        Me.IDEntryListDataGridViewTextBoxColumn.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label1.Location = New System.Drawing.Point(9, -1)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(193, 13)
        Me.Label1.TabIndex = 44
        Me.Label1.Text = "Entryliste zum bearbeiten wählen"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.comb_EntryList)
        Me.GroupBox1.Location = New System.Drawing.Point(274, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(560, 52)
        Me.GroupBox1.TabIndex = 44
        Me.GroupBox1.TabStop = False
        '
        'Form_GridPos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(1306, 711)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TableLayoutPanel5)
        Me.Controls.Add(Me.GroupBox13)
        Me.Controls.Add(Me.GroupBox15)
        Me.Controls.Add(Me.GroupBox17)
        Me.Controls.Add(Me.GroupBox14)
        Me.Controls.Add(Me.GroupBox18)
        Me.Controls.Add(Me.GroupBox16)
        Me.Name = "Form_GridPos"
        Me.Text = "Gridposition"
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        CType(Me.DGV_Result, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ABF_LBoard, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSet_EList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.DEntryTeamDGV2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DEntryTeam, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DEntrylist, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents ListBox4 As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox18 As System.Windows.Forms.GroupBox
    Friend WithEvents ListBox5 As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents RB_Sort2 As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Sort1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Cmb_GPStart As System.Windows.Forms.Button
    Friend WithEvents Cmb_GPEdit As System.Windows.Forms.Button
    Friend WithEvents Cmb_GPEditEnd As System.Windows.Forms.Button
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents Chb_Savetycar As System.Windows.Forms.CheckBox
    Friend WithEvents Txt_Savetycar As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Txt_Session As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Rennstrecke As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Txt_Servername As System.Windows.Forms.TextBox
    Friend WithEvents TableLayoutPanel5 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents DGV_Result As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents DEntryTeamDGV2 As System.Windows.Forms.DataGridView
    Friend WithEvents comb_EntryList As System.Windows.Forms.ComboBox
    Friend WithEvents DSet_EList As AccServerManagerVX.DSet_EList
    Friend WithEvents DEntrylist As System.Windows.Forms.BindingSource
    Friend WithEvents DEntrylistTA As AccServerManagerVX.DSet_EListTableAdapters.DEntrylistTA
    Friend WithEvents TableAdapterManager As AccServerManagerVX.DSet_EListTableAdapters.TableAdapterManager
    Friend WithEvents DEntryTeamTA As AccServerManagerVX.DSet_EListTableAdapters.DEntryTeamTA
    Friend WithEvents DEntryTeam As System.Windows.Forms.BindingSource
    Friend WithEvents ABF_LBoard As System.Windows.Forms.BindingSource
    Friend WithEvents ABF_LBoardTA As AccServerManagerVX.DSet_EListTableAdapters.ABF_LBoardTA
    Friend WithEvents PlatzDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TeamnameDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StartnummerDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NachnameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VornameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ZeitDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridPosDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TeamnameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StartnummerDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ForcedCarmodelDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CastomCarDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BoPRestrictorDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BoPBalastDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OverrideCarDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents OverrideDriverDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents OverrideAdminDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IDEntryListDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
End Class
End Namespace
