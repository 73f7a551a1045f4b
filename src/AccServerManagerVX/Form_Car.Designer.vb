Namespace AccServerManagerVX
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form_Car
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_Car))
        Me.Cmd_CarSave = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.NUpD_StartNummer = New System.Windows.Forms.NumericUpDown()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Comb_CarCupKateg = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Comb_CarRacecar = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Txt_CarTeamname = New System.Windows.Forms.TextBox()
        Me.Txt_CarWettbewerber = New System.Windows.Forms.TextBox()
        Me.Txt_CarAnzeigeName = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.Com_CarSponsor = New System.Windows.Forms.ComboBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.PicB_SF = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.RB_CarsSF4 = New System.Windows.Forms.RadioButton()
        Me.RB_CarsSF3 = New System.Windows.Forms.RadioButton()
        Me.RB_CarsSF2 = New System.Windows.Forms.RadioButton()
        Me.RB_CarsSF1 = New System.Windows.Forms.RadioButton()
        Me.RB_CarsSF0 = New System.Windows.Forms.RadioButton()
        Me.NUpD_SekFarbe = New System.Windows.Forms.NumericUpDown()
        Me.TrackBar_Sekundaerfarbe = New System.Windows.Forms.TrackBar()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.PicB_TF = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.RB_CarsTF4 = New System.Windows.Forms.RadioButton()
        Me.RB_CarsTF3 = New System.Windows.Forms.RadioButton()
        Me.RB_CarsTF2 = New System.Windows.Forms.RadioButton()
        Me.RB_CarsTF1 = New System.Windows.Forms.RadioButton()
        Me.RB_CarsTF0 = New System.Windows.Forms.RadioButton()
        Me.NUpD_TeritFarbe = New System.Windows.Forms.NumericUpDown()
        Me.TrackBar_Teritaerfarbe = New System.Windows.Forms.TrackBar()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.PicB_HF = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.RB_CarHF4 = New System.Windows.Forms.RadioButton()
        Me.RB_CarHF3 = New System.Windows.Forms.RadioButton()
        Me.RB_CarHF2 = New System.Windows.Forms.RadioButton()
        Me.RB_CarHF1 = New System.Windows.Forms.RadioButton()
        Me.RB_CarHF0 = New System.Windows.Forms.RadioButton()
        Me.NUpD_HauptFarbe = New System.Windows.Forms.NumericUpDown()
        Me.TrackBar_Hauptfarbe = New System.Windows.Forms.TrackBar()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.RB_CarLivery6 = New System.Windows.Forms.RadioButton()
        Me.NUpD_CarLivery = New System.Windows.Forms.NumericUpDown()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.RB_CarLivery5 = New System.Windows.Forms.RadioButton()
        Me.RB_CarLivery4 = New System.Windows.Forms.RadioButton()
        Me.RB_CarLivery3 = New System.Windows.Forms.RadioButton()
        Me.RB_CarLivery2 = New System.Windows.Forms.RadioButton()
        Me.RB_CarLivery1 = New System.Windows.Forms.RadioButton()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.PicB_FSF = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.RB_CarsSFF4 = New System.Windows.Forms.RadioButton()
        Me.RB_CarsSFF3 = New System.Windows.Forms.RadioButton()
        Me.RB_CarsSFF2 = New System.Windows.Forms.RadioButton()
        Me.RB_CarsSFF1 = New System.Windows.Forms.RadioButton()
        Me.RB_CarsSFF0 = New System.Windows.Forms.RadioButton()
        Me.NUpD_FelgenSekFarbe = New System.Windows.Forms.NumericUpDown()
        Me.TrackBar_FelgenSFarbe = New System.Windows.Forms.TrackBar()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.PicB_FHF = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.RB_CarsHFF4 = New System.Windows.Forms.RadioButton()
        Me.RB_CarsHFF3 = New System.Windows.Forms.RadioButton()
        Me.RB_CarsHFF2 = New System.Windows.Forms.RadioButton()
        Me.RB_CarsHFF1 = New System.Windows.Forms.RadioButton()
        Me.RB_CarsHFF0 = New System.Windows.Forms.RadioButton()
        Me.NUpD_FelgenHauptFarbe = New System.Windows.Forms.NumericUpDown()
        Me.TrackBar_FelgenHFarbe = New System.Windows.Forms.TrackBar()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Combo_CarLightIndex = New System.Windows.Forms.ComboBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.PicB_LEDF = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.NUpD_LichtFarbe = New System.Windows.Forms.NumericUpDown()
        Me.TrackBar_LichtFarbe = New System.Windows.Forms.TrackBar()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Chb_CarEndurance = New System.Windows.Forms.CheckBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Cmd_ElistImport = New System.Windows.Forms.Button()
        Me.Cmd_ImportEList = New System.Windows.Forms.Button()
        Me.Cmd_CarDelete = New System.Windows.Forms.Button()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Txt_ImportCatLivery = New System.Windows.Forms.TextBox()
        Me.ListB_CarOrdner = New System.Windows.Forms.ListBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Txt_CarLiverySettingName = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.ToolTip_Car = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label17 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        CType(Me.NUpD_StartNummer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.PicB_SF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUpD_SekFarbe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_Sekundaerfarbe, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.PicB_TF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUpD_TeritFarbe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_Teritaerfarbe, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.PicB_HF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUpD_HauptFarbe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_Hauptfarbe, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.NUpD_CarLivery, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        CType(Me.PicB_FSF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUpD_FelgenSekFarbe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_FelgenSFarbe, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox12.SuspendLayout()
        CType(Me.PicB_FHF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUpD_FelgenHauptFarbe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_FelgenHFarbe, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.PicB_LEDF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUpD_LichtFarbe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_LichtFarbe, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.SuspendLayout()
        '
        'Cmd_CarSave
        '
        resources.ApplyResources(Me.Cmd_CarSave, "Cmd_CarSave")
        Me.Cmd_CarSave.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Cmd_CarSave.Name = "Cmd_CarSave"
        Me.ToolTip_Car.SetToolTip(Me.Cmd_CarSave, resources.GetString("Cmd_CarSave.ToolTip"))
        Me.Cmd_CarSave.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Controls.Add(Me.NUpD_StartNummer)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Comb_CarCupKateg)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Comb_CarRacecar)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Txt_CarTeamname)
        Me.GroupBox1.Controls.Add(Me.Txt_CarWettbewerber)
        Me.GroupBox1.Controls.Add(Me.Txt_CarAnzeigeName)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        Me.ToolTip_Car.SetToolTip(Me.GroupBox1, resources.GetString("GroupBox1.ToolTip"))
        '
        'NUpD_StartNummer
        '
        resources.ApplyResources(Me.NUpD_StartNummer, "NUpD_StartNummer")
        Me.NUpD_StartNummer.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.NUpD_StartNummer.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUpD_StartNummer.Name = "NUpD_StartNummer"
        Me.ToolTip_Car.SetToolTip(Me.NUpD_StartNummer, resources.GetString("NUpD_StartNummer.ToolTip"))
        Me.NUpD_StartNummer.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label7.Name = "Label7"
        Me.ToolTip_Car.SetToolTip(Me.Label7, resources.GetString("Label7.ToolTip"))
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        Me.ToolTip_Car.SetToolTip(Me.Label6, resources.GetString("Label6.ToolTip"))
        '
        'Comb_CarCupKateg
        '
        resources.ApplyResources(Me.Comb_CarCupKateg, "Comb_CarCupKateg")
        Me.Comb_CarCupKateg.FormattingEnabled = True
        Me.Comb_CarCupKateg.Name = "Comb_CarCupKateg"
        Me.ToolTip_Car.SetToolTip(Me.Comb_CarCupKateg, resources.GetString("Comb_CarCupKateg.ToolTip"))
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        Me.ToolTip_Car.SetToolTip(Me.Label5, resources.GetString("Label5.ToolTip"))
        '
        'Comb_CarRacecar
        '
        resources.ApplyResources(Me.Comb_CarRacecar, "Comb_CarRacecar")
        Me.Comb_CarRacecar.FormattingEnabled = True
        Me.Comb_CarRacecar.Name = "Comb_CarRacecar"
        Me.ToolTip_Car.SetToolTip(Me.Comb_CarRacecar, resources.GetString("Comb_CarRacecar.ToolTip"))
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        Me.ToolTip_Car.SetToolTip(Me.Label4, resources.GetString("Label4.ToolTip"))
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        Me.ToolTip_Car.SetToolTip(Me.Label3, resources.GetString("Label3.ToolTip"))
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        Me.ToolTip_Car.SetToolTip(Me.Label2, resources.GetString("Label2.ToolTip"))
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        Me.ToolTip_Car.SetToolTip(Me.Label1, resources.GetString("Label1.ToolTip"))
        '
        'Txt_CarTeamname
        '
        resources.ApplyResources(Me.Txt_CarTeamname, "Txt_CarTeamname")
        Me.Txt_CarTeamname.Name = "Txt_CarTeamname"
        Me.Txt_CarTeamname.Tag = "car"
        Me.ToolTip_Car.SetToolTip(Me.Txt_CarTeamname, resources.GetString("Txt_CarTeamname.ToolTip"))
        '
        'Txt_CarWettbewerber
        '
        resources.ApplyResources(Me.Txt_CarWettbewerber, "Txt_CarWettbewerber")
        Me.Txt_CarWettbewerber.Name = "Txt_CarWettbewerber"
        Me.Txt_CarWettbewerber.Tag = "car"
        Me.ToolTip_Car.SetToolTip(Me.Txt_CarWettbewerber, resources.GetString("Txt_CarWettbewerber.ToolTip"))
        '
        'Txt_CarAnzeigeName
        '
        resources.ApplyResources(Me.Txt_CarAnzeigeName, "Txt_CarAnzeigeName")
        Me.Txt_CarAnzeigeName.Name = "Txt_CarAnzeigeName"
        Me.Txt_CarAnzeigeName.Tag = "car"
        Me.ToolTip_Car.SetToolTip(Me.Txt_CarAnzeigeName, resources.GetString("Txt_CarAnzeigeName.ToolTip"))
        '
        'GroupBox2
        '
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Controls.Add(Me.GroupBox11)
        Me.GroupBox2.Controls.Add(Me.GroupBox5)
        Me.GroupBox2.Controls.Add(Me.GroupBox6)
        Me.GroupBox2.Controls.Add(Me.GroupBox4)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.GroupBox3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        Me.ToolTip_Car.SetToolTip(Me.GroupBox2, resources.GetString("GroupBox2.ToolTip"))
        '
        'GroupBox11
        '
        resources.ApplyResources(Me.GroupBox11, "GroupBox11")
        Me.GroupBox11.Controls.Add(Me.Com_CarSponsor)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.TabStop = False
        Me.ToolTip_Car.SetToolTip(Me.GroupBox11, resources.GetString("GroupBox11.ToolTip"))
        '
        'Com_CarSponsor
        '
        resources.ApplyResources(Me.Com_CarSponsor, "Com_CarSponsor")
        Me.Com_CarSponsor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Com_CarSponsor.FormattingEnabled = True
        Me.Com_CarSponsor.Name = "Com_CarSponsor"
        Me.ToolTip_Car.SetToolTip(Me.Com_CarSponsor, resources.GetString("Com_CarSponsor.ToolTip"))
        '
        'GroupBox5
        '
        resources.ApplyResources(Me.GroupBox5, "GroupBox5")
        Me.GroupBox5.Controls.Add(Me.PicB_SF)
        Me.GroupBox5.Controls.Add(Me.PictureBox2)
        Me.GroupBox5.Controls.Add(Me.RB_CarsSF4)
        Me.GroupBox5.Controls.Add(Me.RB_CarsSF3)
        Me.GroupBox5.Controls.Add(Me.RB_CarsSF2)
        Me.GroupBox5.Controls.Add(Me.RB_CarsSF1)
        Me.GroupBox5.Controls.Add(Me.RB_CarsSF0)
        Me.GroupBox5.Controls.Add(Me.NUpD_SekFarbe)
        Me.GroupBox5.Controls.Add(Me.TrackBar_Sekundaerfarbe)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.TabStop = False
        Me.ToolTip_Car.SetToolTip(Me.GroupBox5, resources.GetString("GroupBox5.ToolTip"))
        '
        'PicB_SF
        '
        resources.ApplyResources(Me.PicB_SF, "PicB_SF")
        Me.PicB_SF.BackColor = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.PicB_SF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicB_SF.Name = "PicB_SF"
        Me.PicB_SF.TabStop = False
        Me.ToolTip_Car.SetToolTip(Me.PicB_SF, resources.GetString("PicB_SF.ToolTip"))
        '
        'PictureBox2
        '
        resources.ApplyResources(Me.PictureBox2, "PictureBox2")
        Me.PictureBox2.Image = My.Resources.Resources.Farbbalken2
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.TabStop = False
        Me.ToolTip_Car.SetToolTip(Me.PictureBox2, resources.GetString("PictureBox2.ToolTip"))
        '
        'RB_CarsSF4
        '
        resources.ApplyResources(Me.RB_CarsSF4, "RB_CarsSF4")
        Me.RB_CarsSF4.Name = "RB_CarsSF4"
        Me.ToolTip_Car.SetToolTip(Me.RB_CarsSF4, resources.GetString("RB_CarsSF4.ToolTip"))
        Me.RB_CarsSF4.UseVisualStyleBackColor = True
        '
        'RB_CarsSF3
        '
        resources.ApplyResources(Me.RB_CarsSF3, "RB_CarsSF3")
        Me.RB_CarsSF3.Name = "RB_CarsSF3"
        Me.ToolTip_Car.SetToolTip(Me.RB_CarsSF3, resources.GetString("RB_CarsSF3.ToolTip"))
        Me.RB_CarsSF3.UseVisualStyleBackColor = True
        '
        'RB_CarsSF2
        '
        resources.ApplyResources(Me.RB_CarsSF2, "RB_CarsSF2")
        Me.RB_CarsSF2.Name = "RB_CarsSF2"
        Me.ToolTip_Car.SetToolTip(Me.RB_CarsSF2, resources.GetString("RB_CarsSF2.ToolTip"))
        Me.RB_CarsSF2.UseVisualStyleBackColor = True
        '
        'RB_CarsSF1
        '
        resources.ApplyResources(Me.RB_CarsSF1, "RB_CarsSF1")
        Me.RB_CarsSF1.Name = "RB_CarsSF1"
        Me.ToolTip_Car.SetToolTip(Me.RB_CarsSF1, resources.GetString("RB_CarsSF1.ToolTip"))
        Me.RB_CarsSF1.UseVisualStyleBackColor = True
        '
        'RB_CarsSF0
        '
        resources.ApplyResources(Me.RB_CarsSF0, "RB_CarsSF0")
        Me.RB_CarsSF0.Checked = True
        Me.RB_CarsSF0.Name = "RB_CarsSF0"
        Me.RB_CarsSF0.TabStop = True
        Me.ToolTip_Car.SetToolTip(Me.RB_CarsSF0, resources.GetString("RB_CarsSF0.ToolTip"))
        Me.RB_CarsSF0.UseVisualStyleBackColor = True
        '
        'NUpD_SekFarbe
        '
        resources.ApplyResources(Me.NUpD_SekFarbe, "NUpD_SekFarbe")
        Me.NUpD_SekFarbe.Maximum = New Decimal(New Integer() {359, 0, 0, 0})
        Me.NUpD_SekFarbe.Name = "NUpD_SekFarbe"
        Me.ToolTip_Car.SetToolTip(Me.NUpD_SekFarbe, resources.GetString("NUpD_SekFarbe.ToolTip"))
        '
        'TrackBar_Sekundaerfarbe
        '
        resources.ApplyResources(Me.TrackBar_Sekundaerfarbe, "TrackBar_Sekundaerfarbe")
        Me.TrackBar_Sekundaerfarbe.Maximum = 359
        Me.TrackBar_Sekundaerfarbe.Name = "TrackBar_Sekundaerfarbe"
        Me.TrackBar_Sekundaerfarbe.TickFrequency = 10
        Me.ToolTip_Car.SetToolTip(Me.TrackBar_Sekundaerfarbe, resources.GetString("TrackBar_Sekundaerfarbe.ToolTip"))
        '
        'GroupBox6
        '
        resources.ApplyResources(Me.GroupBox6, "GroupBox6")
        Me.GroupBox6.Controls.Add(Me.PicB_TF)
        Me.GroupBox6.Controls.Add(Me.PictureBox3)
        Me.GroupBox6.Controls.Add(Me.RB_CarsTF4)
        Me.GroupBox6.Controls.Add(Me.RB_CarsTF3)
        Me.GroupBox6.Controls.Add(Me.RB_CarsTF2)
        Me.GroupBox6.Controls.Add(Me.RB_CarsTF1)
        Me.GroupBox6.Controls.Add(Me.RB_CarsTF0)
        Me.GroupBox6.Controls.Add(Me.NUpD_TeritFarbe)
        Me.GroupBox6.Controls.Add(Me.TrackBar_Teritaerfarbe)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.TabStop = False
        Me.ToolTip_Car.SetToolTip(Me.GroupBox6, resources.GetString("GroupBox6.ToolTip"))
        '
        'PicB_TF
        '
        resources.ApplyResources(Me.PicB_TF, "PicB_TF")
        Me.PicB_TF.BackColor = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.PicB_TF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicB_TF.Name = "PicB_TF"
        Me.PicB_TF.TabStop = False
        Me.ToolTip_Car.SetToolTip(Me.PicB_TF, resources.GetString("PicB_TF.ToolTip"))
        '
        'PictureBox3
        '
        resources.ApplyResources(Me.PictureBox3, "PictureBox3")
        Me.PictureBox3.Image = My.Resources.Resources.Farbbalken2
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.TabStop = False
        Me.ToolTip_Car.SetToolTip(Me.PictureBox3, resources.GetString("PictureBox3.ToolTip"))
        '
        'RB_CarsTF4
        '
        resources.ApplyResources(Me.RB_CarsTF4, "RB_CarsTF4")
        Me.RB_CarsTF4.Name = "RB_CarsTF4"
        Me.ToolTip_Car.SetToolTip(Me.RB_CarsTF4, resources.GetString("RB_CarsTF4.ToolTip"))
        Me.RB_CarsTF4.UseVisualStyleBackColor = True
        '
        'RB_CarsTF3
        '
        resources.ApplyResources(Me.RB_CarsTF3, "RB_CarsTF3")
        Me.RB_CarsTF3.Name = "RB_CarsTF3"
        Me.ToolTip_Car.SetToolTip(Me.RB_CarsTF3, resources.GetString("RB_CarsTF3.ToolTip"))
        Me.RB_CarsTF3.UseVisualStyleBackColor = True
        '
        'RB_CarsTF2
        '
        resources.ApplyResources(Me.RB_CarsTF2, "RB_CarsTF2")
        Me.RB_CarsTF2.Name = "RB_CarsTF2"
        Me.ToolTip_Car.SetToolTip(Me.RB_CarsTF2, resources.GetString("RB_CarsTF2.ToolTip"))
        Me.RB_CarsTF2.UseVisualStyleBackColor = True
        '
        'RB_CarsTF1
        '
        resources.ApplyResources(Me.RB_CarsTF1, "RB_CarsTF1")
        Me.RB_CarsTF1.Name = "RB_CarsTF1"
        Me.ToolTip_Car.SetToolTip(Me.RB_CarsTF1, resources.GetString("RB_CarsTF1.ToolTip"))
        Me.RB_CarsTF1.UseVisualStyleBackColor = True
        '
        'RB_CarsTF0
        '
        resources.ApplyResources(Me.RB_CarsTF0, "RB_CarsTF0")
        Me.RB_CarsTF0.Checked = True
        Me.RB_CarsTF0.Name = "RB_CarsTF0"
        Me.RB_CarsTF0.TabStop = True
        Me.ToolTip_Car.SetToolTip(Me.RB_CarsTF0, resources.GetString("RB_CarsTF0.ToolTip"))
        Me.RB_CarsTF0.UseVisualStyleBackColor = True
        '
        'NUpD_TeritFarbe
        '
        resources.ApplyResources(Me.NUpD_TeritFarbe, "NUpD_TeritFarbe")
        Me.NUpD_TeritFarbe.Maximum = New Decimal(New Integer() {359, 0, 0, 0})
        Me.NUpD_TeritFarbe.Name = "NUpD_TeritFarbe"
        Me.ToolTip_Car.SetToolTip(Me.NUpD_TeritFarbe, resources.GetString("NUpD_TeritFarbe.ToolTip"))
        '
        'TrackBar_Teritaerfarbe
        '
        resources.ApplyResources(Me.TrackBar_Teritaerfarbe, "TrackBar_Teritaerfarbe")
        Me.TrackBar_Teritaerfarbe.Maximum = 359
        Me.TrackBar_Teritaerfarbe.Name = "TrackBar_Teritaerfarbe"
        Me.TrackBar_Teritaerfarbe.TickFrequency = 10
        Me.ToolTip_Car.SetToolTip(Me.TrackBar_Teritaerfarbe, resources.GetString("TrackBar_Teritaerfarbe.ToolTip"))
        '
        'GroupBox4
        '
        resources.ApplyResources(Me.GroupBox4, "GroupBox4")
        Me.GroupBox4.Controls.Add(Me.PicB_HF)
        Me.GroupBox4.Controls.Add(Me.PictureBox1)
        Me.GroupBox4.Controls.Add(Me.RB_CarHF4)
        Me.GroupBox4.Controls.Add(Me.RB_CarHF3)
        Me.GroupBox4.Controls.Add(Me.RB_CarHF2)
        Me.GroupBox4.Controls.Add(Me.RB_CarHF1)
        Me.GroupBox4.Controls.Add(Me.RB_CarHF0)
        Me.GroupBox4.Controls.Add(Me.NUpD_HauptFarbe)
        Me.GroupBox4.Controls.Add(Me.TrackBar_Hauptfarbe)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.TabStop = False
        Me.ToolTip_Car.SetToolTip(Me.GroupBox4, resources.GetString("GroupBox4.ToolTip"))
        '
        'PicB_HF
        '
        resources.ApplyResources(Me.PicB_HF, "PicB_HF")
        Me.PicB_HF.BackColor = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.PicB_HF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicB_HF.Name = "PicB_HF"
        Me.PicB_HF.TabStop = False
        Me.ToolTip_Car.SetToolTip(Me.PicB_HF, resources.GetString("PicB_HF.ToolTip"))
        '
        'PictureBox1
        '
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.Image = My.Resources.Resources.Farbbalken2
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        Me.ToolTip_Car.SetToolTip(Me.PictureBox1, resources.GetString("PictureBox1.ToolTip"))
        '
        'RB_CarHF4
        '
        resources.ApplyResources(Me.RB_CarHF4, "RB_CarHF4")
        Me.RB_CarHF4.Name = "RB_CarHF4"
        Me.ToolTip_Car.SetToolTip(Me.RB_CarHF4, resources.GetString("RB_CarHF4.ToolTip"))
        Me.RB_CarHF4.UseVisualStyleBackColor = True
        '
        'RB_CarHF3
        '
        resources.ApplyResources(Me.RB_CarHF3, "RB_CarHF3")
        Me.RB_CarHF3.Name = "RB_CarHF3"
        Me.ToolTip_Car.SetToolTip(Me.RB_CarHF3, resources.GetString("RB_CarHF3.ToolTip"))
        Me.RB_CarHF3.UseVisualStyleBackColor = True
        '
        'RB_CarHF2
        '
        resources.ApplyResources(Me.RB_CarHF2, "RB_CarHF2")
        Me.RB_CarHF2.Name = "RB_CarHF2"
        Me.ToolTip_Car.SetToolTip(Me.RB_CarHF2, resources.GetString("RB_CarHF2.ToolTip"))
        Me.RB_CarHF2.UseVisualStyleBackColor = True
        '
        'RB_CarHF1
        '
        resources.ApplyResources(Me.RB_CarHF1, "RB_CarHF1")
        Me.RB_CarHF1.Name = "RB_CarHF1"
        Me.ToolTip_Car.SetToolTip(Me.RB_CarHF1, resources.GetString("RB_CarHF1.ToolTip"))
        Me.RB_CarHF1.UseVisualStyleBackColor = True
        '
        'RB_CarHF0
        '
        resources.ApplyResources(Me.RB_CarHF0, "RB_CarHF0")
        Me.RB_CarHF0.Checked = True
        Me.RB_CarHF0.Name = "RB_CarHF0"
        Me.RB_CarHF0.TabStop = True
        Me.ToolTip_Car.SetToolTip(Me.RB_CarHF0, resources.GetString("RB_CarHF0.ToolTip"))
        Me.RB_CarHF0.UseVisualStyleBackColor = True
        '
        'NUpD_HauptFarbe
        '
        resources.ApplyResources(Me.NUpD_HauptFarbe, "NUpD_HauptFarbe")
        Me.NUpD_HauptFarbe.Maximum = New Decimal(New Integer() {359, 0, 0, 0})
        Me.NUpD_HauptFarbe.Name = "NUpD_HauptFarbe"
        Me.ToolTip_Car.SetToolTip(Me.NUpD_HauptFarbe, resources.GetString("NUpD_HauptFarbe.ToolTip"))
        '
        'TrackBar_Hauptfarbe
        '
        resources.ApplyResources(Me.TrackBar_Hauptfarbe, "TrackBar_Hauptfarbe")
        Me.TrackBar_Hauptfarbe.Maximum = 359
        Me.TrackBar_Hauptfarbe.Name = "TrackBar_Hauptfarbe"
        Me.TrackBar_Hauptfarbe.TickFrequency = 10
        Me.ToolTip_Car.SetToolTip(Me.TrackBar_Hauptfarbe, resources.GetString("TrackBar_Hauptfarbe.ToolTip"))
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label9.Name = "Label9"
        Me.ToolTip_Car.SetToolTip(Me.Label9, resources.GetString("Label9.ToolTip"))
        '
        'GroupBox3
        '
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.Controls.Add(Me.RB_CarLivery6)
        Me.GroupBox3.Controls.Add(Me.NUpD_CarLivery)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.RB_CarLivery5)
        Me.GroupBox3.Controls.Add(Me.RB_CarLivery4)
        Me.GroupBox3.Controls.Add(Me.RB_CarLivery3)
        Me.GroupBox3.Controls.Add(Me.RB_CarLivery2)
        Me.GroupBox3.Controls.Add(Me.RB_CarLivery1)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        Me.ToolTip_Car.SetToolTip(Me.GroupBox3, resources.GetString("GroupBox3.ToolTip"))
        '
        'RB_CarLivery6
        '
        resources.ApplyResources(Me.RB_CarLivery6, "RB_CarLivery6")
        Me.RB_CarLivery6.ForeColor = System.Drawing.Color.Gray
        Me.RB_CarLivery6.Name = "RB_CarLivery6"
        Me.RB_CarLivery6.TabStop = True
        Me.ToolTip_Car.SetToolTip(Me.RB_CarLivery6, resources.GetString("RB_CarLivery6.ToolTip"))
        Me.RB_CarLivery6.UseVisualStyleBackColor = True
        '
        'NUpD_CarLivery
        '
        resources.ApplyResources(Me.NUpD_CarLivery, "NUpD_CarLivery")
        Me.NUpD_CarLivery.Maximum = New Decimal(New Integer() {104, 0, 0, 0})
        Me.NUpD_CarLivery.Minimum = New Decimal(New Integer() {97, 0, 0, 0})
        Me.NUpD_CarLivery.Name = "NUpD_CarLivery"
        Me.ToolTip_Car.SetToolTip(Me.NUpD_CarLivery, resources.GetString("NUpD_CarLivery.ToolTip"))
        Me.NUpD_CarLivery.Value = New Decimal(New Integer() {97, 0, 0, 0})
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        Me.ToolTip_Car.SetToolTip(Me.Label8, resources.GetString("Label8.ToolTip"))
        '
        'RB_CarLivery5
        '
        resources.ApplyResources(Me.RB_CarLivery5, "RB_CarLivery5")
        Me.RB_CarLivery5.ForeColor = System.Drawing.Color.Gray
        Me.RB_CarLivery5.Name = "RB_CarLivery5"
        Me.RB_CarLivery5.TabStop = True
        Me.ToolTip_Car.SetToolTip(Me.RB_CarLivery5, resources.GetString("RB_CarLivery5.ToolTip"))
        Me.RB_CarLivery5.UseVisualStyleBackColor = True
        '
        'RB_CarLivery4
        '
        resources.ApplyResources(Me.RB_CarLivery4, "RB_CarLivery4")
        Me.RB_CarLivery4.ForeColor = System.Drawing.Color.Gray
        Me.RB_CarLivery4.Name = "RB_CarLivery4"
        Me.RB_CarLivery4.TabStop = True
        Me.ToolTip_Car.SetToolTip(Me.RB_CarLivery4, resources.GetString("RB_CarLivery4.ToolTip"))
        Me.RB_CarLivery4.UseVisualStyleBackColor = True
        '
        'RB_CarLivery3
        '
        resources.ApplyResources(Me.RB_CarLivery3, "RB_CarLivery3")
        Me.RB_CarLivery3.Name = "RB_CarLivery3"
        Me.RB_CarLivery3.TabStop = True
        Me.ToolTip_Car.SetToolTip(Me.RB_CarLivery3, resources.GetString("RB_CarLivery3.ToolTip"))
        Me.RB_CarLivery3.UseVisualStyleBackColor = True
        '
        'RB_CarLivery2
        '
        resources.ApplyResources(Me.RB_CarLivery2, "RB_CarLivery2")
        Me.RB_CarLivery2.Name = "RB_CarLivery2"
        Me.RB_CarLivery2.TabStop = True
        Me.ToolTip_Car.SetToolTip(Me.RB_CarLivery2, resources.GetString("RB_CarLivery2.ToolTip"))
        Me.RB_CarLivery2.UseVisualStyleBackColor = True
        '
        'RB_CarLivery1
        '
        resources.ApplyResources(Me.RB_CarLivery1, "RB_CarLivery1")
        Me.RB_CarLivery1.Checked = True
        Me.RB_CarLivery1.Name = "RB_CarLivery1"
        Me.RB_CarLivery1.TabStop = True
        Me.ToolTip_Car.SetToolTip(Me.RB_CarLivery1, resources.GetString("RB_CarLivery1.ToolTip"))
        Me.RB_CarLivery1.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        resources.ApplyResources(Me.GroupBox10, "GroupBox10")
        Me.GroupBox10.Controls.Add(Me.GroupBox13)
        Me.GroupBox10.Controls.Add(Me.GroupBox12)
        Me.GroupBox10.Controls.Add(Me.Label10)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.TabStop = False
        Me.ToolTip_Car.SetToolTip(Me.GroupBox10, resources.GetString("GroupBox10.ToolTip"))
        '
        'GroupBox13
        '
        resources.ApplyResources(Me.GroupBox13, "GroupBox13")
        Me.GroupBox13.Controls.Add(Me.PicB_FSF)
        Me.GroupBox13.Controls.Add(Me.PictureBox5)
        Me.GroupBox13.Controls.Add(Me.RB_CarsSFF4)
        Me.GroupBox13.Controls.Add(Me.RB_CarsSFF3)
        Me.GroupBox13.Controls.Add(Me.RB_CarsSFF2)
        Me.GroupBox13.Controls.Add(Me.RB_CarsSFF1)
        Me.GroupBox13.Controls.Add(Me.RB_CarsSFF0)
        Me.GroupBox13.Controls.Add(Me.NUpD_FelgenSekFarbe)
        Me.GroupBox13.Controls.Add(Me.TrackBar_FelgenSFarbe)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.TabStop = False
        Me.ToolTip_Car.SetToolTip(Me.GroupBox13, resources.GetString("GroupBox13.ToolTip"))
        '
        'PicB_FSF
        '
        resources.ApplyResources(Me.PicB_FSF, "PicB_FSF")
        Me.PicB_FSF.BackColor = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.PicB_FSF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicB_FSF.Name = "PicB_FSF"
        Me.PicB_FSF.TabStop = False
        Me.ToolTip_Car.SetToolTip(Me.PicB_FSF, resources.GetString("PicB_FSF.ToolTip"))
        '
        'PictureBox5
        '
        resources.ApplyResources(Me.PictureBox5, "PictureBox5")
        Me.PictureBox5.Image = My.Resources.Resources.Farbbalken2
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.TabStop = False
        Me.ToolTip_Car.SetToolTip(Me.PictureBox5, resources.GetString("PictureBox5.ToolTip"))
        '
        'RB_CarsSFF4
        '
        resources.ApplyResources(Me.RB_CarsSFF4, "RB_CarsSFF4")
        Me.RB_CarsSFF4.Name = "RB_CarsSFF4"
        Me.ToolTip_Car.SetToolTip(Me.RB_CarsSFF4, resources.GetString("RB_CarsSFF4.ToolTip"))
        Me.RB_CarsSFF4.UseVisualStyleBackColor = True
        '
        'RB_CarsSFF3
        '
        resources.ApplyResources(Me.RB_CarsSFF3, "RB_CarsSFF3")
        Me.RB_CarsSFF3.Name = "RB_CarsSFF3"
        Me.ToolTip_Car.SetToolTip(Me.RB_CarsSFF3, resources.GetString("RB_CarsSFF3.ToolTip"))
        Me.RB_CarsSFF3.UseVisualStyleBackColor = True
        '
        'RB_CarsSFF2
        '
        resources.ApplyResources(Me.RB_CarsSFF2, "RB_CarsSFF2")
        Me.RB_CarsSFF2.Name = "RB_CarsSFF2"
        Me.ToolTip_Car.SetToolTip(Me.RB_CarsSFF2, resources.GetString("RB_CarsSFF2.ToolTip"))
        Me.RB_CarsSFF2.UseVisualStyleBackColor = True
        '
        'RB_CarsSFF1
        '
        resources.ApplyResources(Me.RB_CarsSFF1, "RB_CarsSFF1")
        Me.RB_CarsSFF1.Name = "RB_CarsSFF1"
        Me.ToolTip_Car.SetToolTip(Me.RB_CarsSFF1, resources.GetString("RB_CarsSFF1.ToolTip"))
        Me.RB_CarsSFF1.UseVisualStyleBackColor = True
        '
        'RB_CarsSFF0
        '
        resources.ApplyResources(Me.RB_CarsSFF0, "RB_CarsSFF0")
        Me.RB_CarsSFF0.Checked = True
        Me.RB_CarsSFF0.Name = "RB_CarsSFF0"
        Me.RB_CarsSFF0.TabStop = True
        Me.ToolTip_Car.SetToolTip(Me.RB_CarsSFF0, resources.GetString("RB_CarsSFF0.ToolTip"))
        Me.RB_CarsSFF0.UseVisualStyleBackColor = True
        '
        'NUpD_FelgenSekFarbe
        '
        resources.ApplyResources(Me.NUpD_FelgenSekFarbe, "NUpD_FelgenSekFarbe")
        Me.NUpD_FelgenSekFarbe.Maximum = New Decimal(New Integer() {359, 0, 0, 0})
        Me.NUpD_FelgenSekFarbe.Name = "NUpD_FelgenSekFarbe"
        Me.ToolTip_Car.SetToolTip(Me.NUpD_FelgenSekFarbe, resources.GetString("NUpD_FelgenSekFarbe.ToolTip"))
        '
        'TrackBar_FelgenSFarbe
        '
        resources.ApplyResources(Me.TrackBar_FelgenSFarbe, "TrackBar_FelgenSFarbe")
        Me.TrackBar_FelgenSFarbe.Maximum = 359
        Me.TrackBar_FelgenSFarbe.Name = "TrackBar_FelgenSFarbe"
        Me.TrackBar_FelgenSFarbe.TickFrequency = 10
        Me.ToolTip_Car.SetToolTip(Me.TrackBar_FelgenSFarbe, resources.GetString("TrackBar_FelgenSFarbe.ToolTip"))
        '
        'GroupBox12
        '
        resources.ApplyResources(Me.GroupBox12, "GroupBox12")
        Me.GroupBox12.Controls.Add(Me.PicB_FHF)
        Me.GroupBox12.Controls.Add(Me.PictureBox4)
        Me.GroupBox12.Controls.Add(Me.RB_CarsHFF4)
        Me.GroupBox12.Controls.Add(Me.RB_CarsHFF3)
        Me.GroupBox12.Controls.Add(Me.RB_CarsHFF2)
        Me.GroupBox12.Controls.Add(Me.RB_CarsHFF1)
        Me.GroupBox12.Controls.Add(Me.RB_CarsHFF0)
        Me.GroupBox12.Controls.Add(Me.NUpD_FelgenHauptFarbe)
        Me.GroupBox12.Controls.Add(Me.TrackBar_FelgenHFarbe)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.TabStop = False
        Me.ToolTip_Car.SetToolTip(Me.GroupBox12, resources.GetString("GroupBox12.ToolTip"))
        '
        'PicB_FHF
        '
        resources.ApplyResources(Me.PicB_FHF, "PicB_FHF")
        Me.PicB_FHF.BackColor = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.PicB_FHF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicB_FHF.Name = "PicB_FHF"
        Me.PicB_FHF.TabStop = False
        Me.ToolTip_Car.SetToolTip(Me.PicB_FHF, resources.GetString("PicB_FHF.ToolTip"))
        '
        'PictureBox4
        '
        resources.ApplyResources(Me.PictureBox4, "PictureBox4")
        Me.PictureBox4.Image = My.Resources.Resources.Farbbalken2
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.TabStop = False
        Me.ToolTip_Car.SetToolTip(Me.PictureBox4, resources.GetString("PictureBox4.ToolTip"))
        '
        'RB_CarsHFF4
        '
        resources.ApplyResources(Me.RB_CarsHFF4, "RB_CarsHFF4")
        Me.RB_CarsHFF4.Name = "RB_CarsHFF4"
        Me.ToolTip_Car.SetToolTip(Me.RB_CarsHFF4, resources.GetString("RB_CarsHFF4.ToolTip"))
        Me.RB_CarsHFF4.UseVisualStyleBackColor = True
        '
        'RB_CarsHFF3
        '
        resources.ApplyResources(Me.RB_CarsHFF3, "RB_CarsHFF3")
        Me.RB_CarsHFF3.Name = "RB_CarsHFF3"
        Me.ToolTip_Car.SetToolTip(Me.RB_CarsHFF3, resources.GetString("RB_CarsHFF3.ToolTip"))
        Me.RB_CarsHFF3.UseVisualStyleBackColor = True
        '
        'RB_CarsHFF2
        '
        resources.ApplyResources(Me.RB_CarsHFF2, "RB_CarsHFF2")
        Me.RB_CarsHFF2.Name = "RB_CarsHFF2"
        Me.ToolTip_Car.SetToolTip(Me.RB_CarsHFF2, resources.GetString("RB_CarsHFF2.ToolTip"))
        Me.RB_CarsHFF2.UseVisualStyleBackColor = True
        '
        'RB_CarsHFF1
        '
        resources.ApplyResources(Me.RB_CarsHFF1, "RB_CarsHFF1")
        Me.RB_CarsHFF1.Name = "RB_CarsHFF1"
        Me.ToolTip_Car.SetToolTip(Me.RB_CarsHFF1, resources.GetString("RB_CarsHFF1.ToolTip"))
        Me.RB_CarsHFF1.UseVisualStyleBackColor = True
        '
        'RB_CarsHFF0
        '
        resources.ApplyResources(Me.RB_CarsHFF0, "RB_CarsHFF0")
        Me.RB_CarsHFF0.Checked = True
        Me.RB_CarsHFF0.Name = "RB_CarsHFF0"
        Me.RB_CarsHFF0.TabStop = True
        Me.ToolTip_Car.SetToolTip(Me.RB_CarsHFF0, resources.GetString("RB_CarsHFF0.ToolTip"))
        Me.RB_CarsHFF0.UseVisualStyleBackColor = True
        '
        'NUpD_FelgenHauptFarbe
        '
        resources.ApplyResources(Me.NUpD_FelgenHauptFarbe, "NUpD_FelgenHauptFarbe")
        Me.NUpD_FelgenHauptFarbe.Maximum = New Decimal(New Integer() {359, 0, 0, 0})
        Me.NUpD_FelgenHauptFarbe.Name = "NUpD_FelgenHauptFarbe"
        Me.ToolTip_Car.SetToolTip(Me.NUpD_FelgenHauptFarbe, resources.GetString("NUpD_FelgenHauptFarbe.ToolTip"))
        '
        'TrackBar_FelgenHFarbe
        '
        resources.ApplyResources(Me.TrackBar_FelgenHFarbe, "TrackBar_FelgenHFarbe")
        Me.TrackBar_FelgenHFarbe.Maximum = 359
        Me.TrackBar_FelgenHFarbe.Name = "TrackBar_FelgenHFarbe"
        Me.TrackBar_FelgenHFarbe.TickFrequency = 10
        Me.ToolTip_Car.SetToolTip(Me.TrackBar_FelgenHFarbe, resources.GetString("TrackBar_FelgenHFarbe.ToolTip"))
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label10.Name = "Label10"
        Me.ToolTip_Car.SetToolTip(Me.Label10, resources.GetString("Label10.ToolTip"))
        '
        'GroupBox16
        '
        resources.ApplyResources(Me.GroupBox16, "GroupBox16")
        Me.GroupBox16.Controls.Add(Me.Label12)
        Me.GroupBox16.Controls.Add(Me.Combo_CarLightIndex)
        Me.GroupBox16.Controls.Add(Me.GroupBox7)
        Me.GroupBox16.Controls.Add(Me.Label11)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.TabStop = False
        Me.ToolTip_Car.SetToolTip(Me.GroupBox16, resources.GetString("GroupBox16.ToolTip"))
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.Name = "Label12"
        Me.ToolTip_Car.SetToolTip(Me.Label12, resources.GetString("Label12.ToolTip"))
        '
        'Combo_CarLightIndex
        '
        resources.ApplyResources(Me.Combo_CarLightIndex, "Combo_CarLightIndex")
        Me.Combo_CarLightIndex.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo_CarLightIndex.FormattingEnabled = True
        Me.Combo_CarLightIndex.Name = "Combo_CarLightIndex"
        Me.ToolTip_Car.SetToolTip(Me.Combo_CarLightIndex, resources.GetString("Combo_CarLightIndex.ToolTip"))
        '
        'GroupBox7
        '
        resources.ApplyResources(Me.GroupBox7, "GroupBox7")
        Me.GroupBox7.Controls.Add(Me.PicB_LEDF)
        Me.GroupBox7.Controls.Add(Me.PictureBox6)
        Me.GroupBox7.Controls.Add(Me.NUpD_LichtFarbe)
        Me.GroupBox7.Controls.Add(Me.TrackBar_LichtFarbe)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.TabStop = False
        Me.ToolTip_Car.SetToolTip(Me.GroupBox7, resources.GetString("GroupBox7.ToolTip"))
        '
        'PicB_LEDF
        '
        resources.ApplyResources(Me.PicB_LEDF, "PicB_LEDF")
        Me.PicB_LEDF.BackColor = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.PicB_LEDF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicB_LEDF.Name = "PicB_LEDF"
        Me.PicB_LEDF.TabStop = False
        Me.ToolTip_Car.SetToolTip(Me.PicB_LEDF, resources.GetString("PicB_LEDF.ToolTip"))
        '
        'PictureBox6
        '
        resources.ApplyResources(Me.PictureBox6, "PictureBox6")
        Me.PictureBox6.Image = My.Resources.Resources.Farbbalken2
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.TabStop = False
        Me.ToolTip_Car.SetToolTip(Me.PictureBox6, resources.GetString("PictureBox6.ToolTip"))
        '
        'NUpD_LichtFarbe
        '
        resources.ApplyResources(Me.NUpD_LichtFarbe, "NUpD_LichtFarbe")
        Me.NUpD_LichtFarbe.Maximum = New Decimal(New Integer() {359, 0, 0, 0})
        Me.NUpD_LichtFarbe.Name = "NUpD_LichtFarbe"
        Me.ToolTip_Car.SetToolTip(Me.NUpD_LichtFarbe, resources.GetString("NUpD_LichtFarbe.ToolTip"))
        '
        'TrackBar_LichtFarbe
        '
        resources.ApplyResources(Me.TrackBar_LichtFarbe, "TrackBar_LichtFarbe")
        Me.TrackBar_LichtFarbe.Maximum = 359
        Me.TrackBar_LichtFarbe.Name = "TrackBar_LichtFarbe"
        Me.TrackBar_LichtFarbe.TickFrequency = 10
        Me.ToolTip_Car.SetToolTip(Me.TrackBar_LichtFarbe, resources.GetString("TrackBar_LichtFarbe.ToolTip"))
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label11.Name = "Label11"
        Me.ToolTip_Car.SetToolTip(Me.Label11, resources.GetString("Label11.ToolTip"))
        '
        'Chb_CarEndurance
        '
        resources.ApplyResources(Me.Chb_CarEndurance, "Chb_CarEndurance")
        Me.Chb_CarEndurance.Name = "Chb_CarEndurance"
        Me.ToolTip_Car.SetToolTip(Me.Chb_CarEndurance, resources.GetString("Chb_CarEndurance.ToolTip"))
        Me.Chb_CarEndurance.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        resources.ApplyResources(Me.GroupBox8, "GroupBox8")
        Me.GroupBox8.Controls.Add(Me.Cmd_ElistImport)
        Me.GroupBox8.Controls.Add(Me.Cmd_ImportEList)
        Me.GroupBox8.Controls.Add(Me.Cmd_CarDelete)
        Me.GroupBox8.Controls.Add(Me.Label16)
        Me.GroupBox8.Controls.Add(Me.Txt_ImportCatLivery)
        Me.GroupBox8.Controls.Add(Me.ListB_CarOrdner)
        Me.GroupBox8.Controls.Add(Me.Label14)
        Me.GroupBox8.Controls.Add(Me.Txt_CarLiverySettingName)
        Me.GroupBox8.Controls.Add(Me.Label13)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.TabStop = False
        Me.ToolTip_Car.SetToolTip(Me.GroupBox8, resources.GetString("GroupBox8.ToolTip"))
        '
        'Cmd_ElistImport
        '
        resources.ApplyResources(Me.Cmd_ElistImport, "Cmd_ElistImport")
        Me.Cmd_ElistImport.Name = "Cmd_ElistImport"
        Me.ToolTip_Car.SetToolTip(Me.Cmd_ElistImport, resources.GetString("Cmd_ElistImport.ToolTip"))
        Me.Cmd_ElistImport.UseVisualStyleBackColor = True
        '
        'Cmd_ImportEList
        '
        resources.ApplyResources(Me.Cmd_ImportEList, "Cmd_ImportEList")
        Me.Cmd_ImportEList.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Cmd_ImportEList.Name = "Cmd_ImportEList"
        Me.ToolTip_Car.SetToolTip(Me.Cmd_ImportEList, resources.GetString("Cmd_ImportEList.ToolTip"))
        Me.Cmd_ImportEList.UseVisualStyleBackColor = True
        '
        'Cmd_CarDelete
        '
        resources.ApplyResources(Me.Cmd_CarDelete, "Cmd_CarDelete")
        Me.Cmd_CarDelete.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Cmd_CarDelete.Name = "Cmd_CarDelete"
        Me.ToolTip_Car.SetToolTip(Me.Cmd_CarDelete, resources.GetString("Cmd_CarDelete.ToolTip"))
        Me.Cmd_CarDelete.UseVisualStyleBackColor = True
        '
        'Label16
        '
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.Name = "Label16"
        Me.ToolTip_Car.SetToolTip(Me.Label16, resources.GetString("Label16.ToolTip"))
        '
        'Txt_ImportCatLivery
        '
        resources.ApplyResources(Me.Txt_ImportCatLivery, "Txt_ImportCatLivery")
        Me.Txt_ImportCatLivery.Name = "Txt_ImportCatLivery"
        Me.Txt_ImportCatLivery.Tag = ""
        Me.ToolTip_Car.SetToolTip(Me.Txt_ImportCatLivery, resources.GetString("Txt_ImportCatLivery.ToolTip"))
        '
        'ListB_CarOrdner
        '
        resources.ApplyResources(Me.ListB_CarOrdner, "ListB_CarOrdner")
        Me.ListB_CarOrdner.FormattingEnabled = True
        Me.ListB_CarOrdner.Name = "ListB_CarOrdner"
        Me.ToolTip_Car.SetToolTip(Me.ListB_CarOrdner, resources.GetString("ListB_CarOrdner.ToolTip"))
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.Name = "Label14"
        Me.ToolTip_Car.SetToolTip(Me.Label14, resources.GetString("Label14.ToolTip"))
        '
        'Txt_CarLiverySettingName
        '
        resources.ApplyResources(Me.Txt_CarLiverySettingName, "Txt_CarLiverySettingName")
        Me.Txt_CarLiverySettingName.Name = "Txt_CarLiverySettingName"
        Me.Txt_CarLiverySettingName.Tag = "car"
        Me.ToolTip_Car.SetToolTip(Me.Txt_CarLiverySettingName, resources.GetString("Txt_CarLiverySettingName.ToolTip"))
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label13.Name = "Label13"
        Me.ToolTip_Car.SetToolTip(Me.Label13, resources.GetString("Label13.ToolTip"))
        '
        'GroupBox9
        '
        resources.ApplyResources(Me.GroupBox9, "GroupBox9")
        Me.GroupBox9.Controls.Add(Me.Label15)
        Me.GroupBox9.Controls.Add(Me.Chb_CarEndurance)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.TabStop = False
        Me.ToolTip_Car.SetToolTip(Me.GroupBox9, resources.GetString("GroupBox9.ToolTip"))
        '
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label15.Name = "Label15"
        Me.ToolTip_Car.SetToolTip(Me.Label15, resources.GetString("Label15.ToolTip"))
        '
        'ToolTip_Car
        '
        Me.ToolTip_Car.AutomaticDelay = 100
        Me.ToolTip_Car.AutoPopDelay = 5000
        Me.ToolTip_Car.InitialDelay = 100
        Me.ToolTip_Car.ReshowDelay = 20
        '
        'Label17
        '
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.Name = "Label17"
        Me.ToolTip_Car.SetToolTip(Me.Label17, resources.GetString("Label17.ToolTip"))
        '
        'Form_Car
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox16)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Cmd_CarSave)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_Car"
        Me.ToolTip_Car.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.NUpD_StartNummer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.PicB_SF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUpD_SekFarbe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_Sekundaerfarbe, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.PicB_TF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUpD_TeritFarbe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_Teritaerfarbe, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.PicB_HF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUpD_HauptFarbe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_Hauptfarbe, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.NUpD_CarLivery, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        CType(Me.PicB_FSF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUpD_FelgenSekFarbe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_FelgenSFarbe, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        CType(Me.PicB_FHF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUpD_FelgenHauptFarbe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_FelgenHFarbe, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.PicB_LEDF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUpD_LichtFarbe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_LichtFarbe, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Cmd_CarSave As Button
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Txt_CarTeamname As TextBox
    Friend WithEvents Txt_CarWettbewerber As TextBox
    Friend WithEvents Txt_CarAnzeigeName As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents Comb_CarCupKateg As ComboBox
    Friend WithEvents Label5 As Label
    Friend WithEvents Comb_CarRacecar As ComboBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents GroupBox6 As GroupBox
    Friend WithEvents NUpD_TeritFarbe As NumericUpDown
    Friend WithEvents TrackBar_Teritaerfarbe As TrackBar
    Friend WithEvents GroupBox5 As GroupBox
    Friend WithEvents NUpD_SekFarbe As NumericUpDown
    Friend WithEvents TrackBar_Sekundaerfarbe As TrackBar
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents NUpD_HauptFarbe As NumericUpDown
    Friend WithEvents TrackBar_Hauptfarbe As TrackBar
    Friend WithEvents Label9 As Label
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents Label8 As Label
    Friend WithEvents RB_CarLivery5 As RadioButton
    Friend WithEvents RB_CarLivery4 As RadioButton
    Friend WithEvents RB_CarLivery3 As RadioButton
    Friend WithEvents RB_CarLivery2 As RadioButton
    Friend WithEvents RB_CarLivery1 As RadioButton
    Friend WithEvents GroupBox11 As GroupBox
    Friend WithEvents Com_CarSponsor As ComboBox
    Friend WithEvents GroupBox10 As GroupBox
    Friend WithEvents GroupBox13 As GroupBox
    Friend WithEvents NUpD_FelgenSekFarbe As NumericUpDown
    Friend WithEvents TrackBar_FelgenSFarbe As TrackBar
    Friend WithEvents GroupBox12 As GroupBox
    Friend WithEvents NUpD_FelgenHauptFarbe As NumericUpDown
    Friend WithEvents TrackBar_FelgenHFarbe As TrackBar
    Friend WithEvents Label10 As Label
    Friend WithEvents RB_CarsSF4 As RadioButton
    Friend WithEvents RB_CarsSF3 As RadioButton
    Friend WithEvents RB_CarsSF2 As RadioButton
    Friend WithEvents RB_CarsSF1 As RadioButton
    Friend WithEvents RB_CarsSF0 As RadioButton
    Friend WithEvents RB_CarsTF4 As RadioButton
    Friend WithEvents RB_CarsTF3 As RadioButton
    Friend WithEvents RB_CarsTF2 As RadioButton
    Friend WithEvents RB_CarsTF1 As RadioButton
    Friend WithEvents RB_CarsTF0 As RadioButton
    Friend WithEvents RB_CarHF4 As RadioButton
    Friend WithEvents RB_CarHF3 As RadioButton
    Friend WithEvents RB_CarHF2 As RadioButton
    Friend WithEvents RB_CarHF1 As RadioButton
    Friend WithEvents RB_CarHF0 As RadioButton
    Friend WithEvents RB_CarsSFF4 As RadioButton
    Friend WithEvents RB_CarsSFF3 As RadioButton
    Friend WithEvents RB_CarsSFF2 As RadioButton
    Friend WithEvents RB_CarsSFF1 As RadioButton
    Friend WithEvents RB_CarsSFF0 As RadioButton
    Friend WithEvents RB_CarsHFF4 As RadioButton
    Friend WithEvents RB_CarsHFF3 As RadioButton
    Friend WithEvents RB_CarsHFF2 As RadioButton
    Friend WithEvents RB_CarsHFF1 As RadioButton
    Friend WithEvents RB_CarsHFF0 As RadioButton
    Friend WithEvents GroupBox16 As GroupBox
    Friend WithEvents Label11 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Combo_CarLightIndex As ComboBox
    Friend WithEvents Chb_CarEndurance As CheckBox
    Friend WithEvents GroupBox7 As GroupBox
    Friend WithEvents NUpD_LichtFarbe As NumericUpDown
    Friend WithEvents TrackBar_LichtFarbe As TrackBar
    Friend WithEvents GroupBox8 As GroupBox
    Friend WithEvents ListB_CarOrdner As ListBox
    Friend WithEvents Label14 As Label
    Friend WithEvents Txt_CarLiverySettingName As TextBox
    Friend WithEvents Label13 As Label
    Friend WithEvents Cmd_CarDelete As Button
    Friend WithEvents NUpD_StartNummer As NumericUpDown
    Friend WithEvents GroupBox9 As GroupBox
    Friend WithEvents Label15 As Label
    Friend WithEvents ToolTip_Car As ToolTip
    Friend WithEvents Label16 As Label
    Friend WithEvents Txt_ImportCatLivery As TextBox
    Friend WithEvents Cmd_ElistImport As Button
    Friend WithEvents Cmd_ImportEList As Button
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents PictureBox5 As PictureBox
    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents PictureBox6 As PictureBox
    Friend WithEvents PicB_HF As PictureBox
    Friend WithEvents PicB_SF As PictureBox
    Friend WithEvents PicB_TF As PictureBox
    Friend WithEvents PicB_FSF As PictureBox
    Friend WithEvents PicB_FHF As PictureBox
    Friend WithEvents PicB_LEDF As PictureBox
    Friend WithEvents NUpD_CarLivery As NumericUpDown
    Friend WithEvents RB_CarLivery6 As RadioButton
    Friend WithEvents Label17 As Label
End Class
End Namespace
