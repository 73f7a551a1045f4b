Namespace AccServerManagerVX
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dialog_NewTeam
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
        Dim TeamnameLabel As System.Windows.Forms.Label
        Dim ID_CarLabel As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Dialog_NewTeam))
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lab_Entryliste = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txt_DsatzID = New System.Windows.Forms.TextBox()
        Me.DEntryTeam = New System.Windows.Forms.BindingSource(Me.components)
        Me.DSet_EList = New AccServerManagerVX.DSet_EList()
        Me.DEntryTeamTA = New AccServerManagerVX.DSet_EListTableAdapters.DEntryTeamTA()
        Me.TableAdapterManager = New AccServerManagerVX.DSet_EListTableAdapters.TableAdapterManager()
        Me.GBox1 = New System.Windows.Forms.GroupBox()
        Me.Comb_ID_Nation = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Txt_TeamName = New System.Windows.Forms.TextBox()
        Me.Comb_ID_Car = New System.Windows.Forms.ComboBox()
        Me.DCars = New System.Windows.Forms.BindingSource(Me.components)
        Me.txt_CarID = New System.Windows.Forms.TextBox()
        Me.DCarsTA = New AccServerManagerVX.DSet_EListTableAdapters.DCarsTA()
        Me.GBox2 = New System.Windows.Forms.GroupBox()
        Me.Txt_GridPos = New System.Windows.Forms.TextBox()
        Me.Txt_Startnummer = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.GBox3 = New System.Windows.Forms.GroupBox()
        Me.Txt_Restrictor = New System.Windows.Forms.TextBox()
        Me.Txt_Balast = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GBox4 = New System.Windows.Forms.GroupBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Chb_Admin = New System.Windows.Forms.CheckBox()
        Me.Chb_CarOverride = New System.Windows.Forms.CheckBox()
        Me.Chb_FahrerOverride = New System.Windows.Forms.CheckBox()
        Me.TableLayoutPanel13 = New System.Windows.Forms.TableLayoutPanel()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.DTeamFahrer = New System.Windows.Forms.BindingSource(Me.components)
        Me.DTeamFahrerTA = New AccServerManagerVX.DSet_EListTableAdapters.DTeamFahrerTA()
        Me.ToolTip_NewTeam = New System.Windows.Forms.ToolTip(Me.components)
        TeamnameLabel = New System.Windows.Forms.Label()
        ID_CarLabel = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        Label9 = New System.Windows.Forms.Label()
        Label10 = New System.Windows.Forms.Label()
        Label11 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DEntryTeam, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSet_EList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GBox1.SuspendLayout()
        CType(Me.DCars, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GBox2.SuspendLayout()
        Me.GBox3.SuspendLayout()
        Me.GBox4.SuspendLayout()
        Me.TableLayoutPanel13.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.DTeamFahrer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TeamnameLabel
        '
        resources.ApplyResources(TeamnameLabel, "TeamnameLabel")
        TeamnameLabel.Name = "TeamnameLabel"
        '
        'ID_CarLabel
        '
        resources.ApplyResources(ID_CarLabel, "ID_CarLabel")
        ID_CarLabel.Name = "ID_CarLabel"
        '
        'Label3
        '
        resources.ApplyResources(Label3, "Label3")
        Label3.Name = "Label3"
        '
        'Label4
        '
        resources.ApplyResources(Label4, "Label4")
        Label4.Name = "Label4"
        '
        'Label7
        '
        resources.ApplyResources(Label7, "Label7")
        Label7.Name = "Label7"
        '
        'Label8
        '
        resources.ApplyResources(Label8, "Label8")
        Label8.Name = "Label8"
        '
        'Label9
        '
        resources.ApplyResources(Label9, "Label9")
        Label9.Name = "Label9"
        '
        'Label10
        '
        resources.ApplyResources(Label10, "Label10")
        Label10.Name = "Label10"
        '
        'Label11
        '
        resources.ApplyResources(Label11, "Label11")
        Label11.Name = "Label11"
        '
        'OK_Button
        '
        resources.ApplyResources(Me.OK_Button, "OK_Button")
        Me.OK_Button.Name = "OK_Button"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lab_Entryliste)
        Me.GroupBox1.Controls.Add(Me.Label1)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'lab_Entryliste
        '
        resources.ApplyResources(Me.lab_Entryliste, "lab_Entryliste")
        Me.lab_Entryliste.ForeColor = System.Drawing.Color.ForestGreen
        Me.lab_Entryliste.Name = "lab_Entryliste"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label1.Name = "Label1"
        '
        'txt_DsatzID
        '
        Me.txt_DsatzID.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DEntryTeam, "ID", True))
        resources.ApplyResources(Me.txt_DsatzID, "txt_DsatzID")
        Me.txt_DsatzID.Name = "txt_DsatzID"
        '
        'DEntryTeam
        '
        Me.DEntryTeam.DataMember = "DEntryTeam"
        Me.DEntryTeam.DataSource = Me.DSet_EList
        '
        'DSet_EList
        '
        Me.DSet_EList.DataSetName = "DSet_EList"
        Me.DSet_EList.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.TableAdapterManager.DCatTA = Nothing
        Me.TableAdapterManager.DCupsTA = Nothing
        Me.TableAdapterManager.DEntrylistTA = Nothing
        Me.TableAdapterManager.DEntryTeamTA = Me.DEntryTeamTA
        Me.TableAdapterManager.DFahrerTA = Nothing
        Me.TableAdapterManager.DNationTA = Nothing
        Me.TableAdapterManager.DTeamFahrerTA = Nothing
        Me.TableAdapterManager.LBoardTA = Nothing
        Me.TableAdapterManager.UpdateOrder = AccServerManagerVX.DSet_EListTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'GBox1
        '
        Me.GBox1.Controls.Add(Me.Comb_ID_Nation)
        Me.GBox1.Controls.Add(Label11)
        Me.GBox1.Controls.Add(Me.Label2)
        Me.GBox1.Controls.Add(Me.Txt_TeamName)
        Me.GBox1.Controls.Add(ID_CarLabel)
        Me.GBox1.Controls.Add(Me.Comb_ID_Car)
        Me.GBox1.Controls.Add(TeamnameLabel)
        resources.ApplyResources(Me.GBox1, "GBox1")
        Me.GBox1.Name = "GBox1"
        Me.GBox1.TabStop = False
        '
        'Comb_ID_Nation
        '
        Me.Comb_ID_Nation.FormattingEnabled = True
        resources.ApplyResources(Me.Comb_ID_Nation, "Comb_ID_Nation")
        Me.Comb_ID_Nation.Name = "Comb_ID_Nation"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label2.Name = "Label2"
        '
        'Txt_TeamName
        '
        Me.Txt_TeamName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DEntryTeam, "Teamname", True))
        resources.ApplyResources(Me.Txt_TeamName, "Txt_TeamName")
        Me.Txt_TeamName.Name = "Txt_TeamName"
        Me.Txt_TeamName.Tag = "save"
        '
        'Comb_ID_Car
        '
        Me.Comb_ID_Car.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.DEntryTeam, "ForcedCarmodel", True))
        Me.Comb_ID_Car.DataSource = Me.DSet_EList
        Me.Comb_ID_Car.DisplayMember = "DCars.Fahrzeug"
        Me.Comb_ID_Car.FormattingEnabled = True
        resources.ApplyResources(Me.Comb_ID_Car, "Comb_ID_Car")
        Me.Comb_ID_Car.Name = "Comb_ID_Car"
        Me.Comb_ID_Car.Tag = "check"
        Me.Comb_ID_Car.ValueMember = "DCars.ID"
        '
        'DCars
        '
        Me.DCars.DataMember = "DCars"
        Me.DCars.DataSource = Me.DSet_EList
        '
        'txt_CarID
        '
        Me.txt_CarID.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DEntryTeam, "ID_EntryList", True))
        resources.ApplyResources(Me.txt_CarID, "txt_CarID")
        Me.txt_CarID.Name = "txt_CarID"
        '
        'DCarsTA
        '
        Me.DCarsTA.ClearBeforeFill = True
        '
        'GBox2
        '
        Me.GBox2.Controls.Add(Me.Txt_GridPos)
        Me.GBox2.Controls.Add(Me.Txt_Startnummer)
        Me.GBox2.Controls.Add(Me.Label5)
        Me.GBox2.Controls.Add(Label3)
        Me.GBox2.Controls.Add(Label4)
        resources.ApplyResources(Me.GBox2, "GBox2")
        Me.GBox2.Name = "GBox2"
        Me.GBox2.TabStop = False
        '
        'Txt_GridPos
        '
        Me.Txt_GridPos.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DEntryTeam, "GridPos", True))
        resources.ApplyResources(Me.Txt_GridPos, "Txt_GridPos")
        Me.Txt_GridPos.Name = "Txt_GridPos"
        '
        'Txt_Startnummer
        '
        Me.Txt_Startnummer.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DEntryTeam, "Startnummer", True))
        resources.ApplyResources(Me.Txt_Startnummer, "Txt_Startnummer")
        Me.Txt_Startnummer.Name = "Txt_Startnummer"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label5.Name = "Label5"
        '
        'GBox3
        '
        Me.GBox3.Controls.Add(Me.Txt_Restrictor)
        Me.GBox3.Controls.Add(Me.Txt_Balast)
        Me.GBox3.Controls.Add(Label10)
        Me.GBox3.Controls.Add(Label9)
        Me.GBox3.Controls.Add(Label7)
        Me.GBox3.Controls.Add(Label8)
        Me.GBox3.Controls.Add(Me.Label6)
        resources.ApplyResources(Me.GBox3, "GBox3")
        Me.GBox3.Name = "GBox3"
        Me.GBox3.TabStop = False
        '
        'Txt_Restrictor
        '
        Me.Txt_Restrictor.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DEntryTeam, "BoP_Restrictor", True))
        resources.ApplyResources(Me.Txt_Restrictor, "Txt_Restrictor")
        Me.Txt_Restrictor.Name = "Txt_Restrictor"
        '
        'Txt_Balast
        '
        Me.Txt_Balast.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DEntryTeam, "BoP_Balast", True))
        resources.ApplyResources(Me.Txt_Balast, "Txt_Balast")
        Me.Txt_Balast.Name = "Txt_Balast"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label6.Name = "Label6"
        '
        'GBox4
        '
        Me.GBox4.Controls.Add(Me.Label12)
        Me.GBox4.Controls.Add(Me.Chb_Admin)
        Me.GBox4.Controls.Add(Me.Chb_CarOverride)
        Me.GBox4.Controls.Add(Me.Chb_FahrerOverride)
        resources.ApplyResources(Me.GBox4, "GBox4")
        Me.GBox4.Name = "GBox4"
        Me.GBox4.TabStop = False
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label12.Name = "Label12"
        '
        'Chb_Admin
        '
        resources.ApplyResources(Me.Chb_Admin, "Chb_Admin")
        Me.Chb_Admin.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DEntryTeam, "OverrideAdmin", True))
        Me.Chb_Admin.Name = "Chb_Admin"
        Me.Chb_Admin.UseVisualStyleBackColor = True
        '
        'Chb_CarOverride
        '
        resources.ApplyResources(Me.Chb_CarOverride, "Chb_CarOverride")
        Me.Chb_CarOverride.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DEntryTeam, "OverrideCar", True))
        Me.Chb_CarOverride.Name = "Chb_CarOverride"
        Me.ToolTip_NewTeam.SetToolTip(Me.Chb_CarOverride, resources.GetString("Chb_CarOverride.ToolTip"))
        Me.Chb_CarOverride.UseVisualStyleBackColor = True
        '
        'Chb_FahrerOverride
        '
        resources.ApplyResources(Me.Chb_FahrerOverride, "Chb_FahrerOverride")
        Me.Chb_FahrerOverride.Checked = True
        Me.Chb_FahrerOverride.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Chb_FahrerOverride.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DEntryTeam, "OverrideDriver", True))
        Me.Chb_FahrerOverride.Name = "Chb_FahrerOverride"
        Me.Chb_FahrerOverride.UseVisualStyleBackColor = True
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
        'DTeamFahrer
        '
        Me.DTeamFahrer.DataMember = "DTeamFahrer"
        Me.DTeamFahrer.DataSource = Me.DSet_EList
        '
        'DTeamFahrerTA
        '
        Me.DTeamFahrerTA.ClearBeforeFill = True
        '
        'ToolTip_NewTeam
        '
        Me.ToolTip_NewTeam.AutomaticDelay = 100
        Me.ToolTip_NewTeam.AutoPopDelay = 5000
        Me.ToolTip_NewTeam.InitialDelay = 100
        Me.ToolTip_NewTeam.ReshowDelay = 20
        '
        'Dialog_NewTeam
        '
        Me.AcceptButton = Me.OK_Button
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.OK_Button)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Controls.Add(Me.TableLayoutPanel13)
        Me.Controls.Add(Me.GBox4)
        Me.Controls.Add(Me.GBox3)
        Me.Controls.Add(Me.txt_DsatzID)
        Me.Controls.Add(Me.GBox2)
        Me.Controls.Add(Me.txt_CarID)
        Me.Controls.Add(Me.GBox1)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Dialog_NewTeam"
        Me.ShowInTaskbar = False
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.DEntryTeam, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSet_EList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GBox1.ResumeLayout(False)
        Me.GBox1.PerformLayout()
        CType(Me.DCars, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GBox2.ResumeLayout(False)
        Me.GBox2.PerformLayout()
        Me.GBox3.ResumeLayout(False)
        Me.GBox3.PerformLayout()
        Me.GBox4.ResumeLayout(False)
        Me.GBox4.PerformLayout()
        Me.TableLayoutPanel13.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        CType(Me.DTeamFahrer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents DSet_EList As AccServerManagerVX.DSet_EList
    Friend WithEvents DEntryTeam As System.Windows.Forms.BindingSource
    Friend WithEvents DEntryTeamTA As AccServerManagerVX.DSet_EListTableAdapters.DEntryTeamTA
    Friend WithEvents TableAdapterManager As AccServerManagerVX.DSet_EListTableAdapters.TableAdapterManager
    Friend WithEvents GBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Comb_ID_Car As System.Windows.Forms.ComboBox
    Friend WithEvents DCars As System.Windows.Forms.BindingSource
    Friend WithEvents DCarsTA As AccServerManagerVX.DSet_EListTableAdapters.DCarsTA
    Friend WithEvents txt_DsatzID As System.Windows.Forms.TextBox
    Friend WithEvents txt_CarID As System.Windows.Forms.TextBox
    Friend WithEvents Txt_TeamName As System.Windows.Forms.TextBox
    Friend WithEvents lab_Entryliste As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Chb_CarOverride As System.Windows.Forms.CheckBox
    Friend WithEvents Chb_FahrerOverride As System.Windows.Forms.CheckBox
    Friend WithEvents Chb_Admin As System.Windows.Forms.CheckBox
    Friend WithEvents Comb_ID_Nation As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel13 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents DTeamFahrer As System.Windows.Forms.BindingSource
    Friend WithEvents DTeamFahrerTA As AccServerManagerVX.DSet_EListTableAdapters.DTeamFahrerTA
    Friend WithEvents DCat As System.Windows.Forms.BindingSource
    Friend WithEvents DCatTA As AccServerManagerVX.DSet_EListTableAdapters.DCatTA
    Friend WithEvents DFahrer As System.Windows.Forms.BindingSource
    Friend WithEvents DFahrerTA As AccServerManagerVX.DSet_EListTableAdapters.DFahrerTA
    Friend WithEvents ABF_ACCFahrer As System.Windows.Forms.BindingSource
    Friend WithEvents ABF_ACCFahrerTA As AccServerManagerVX.DSet_EListTableAdapters.ABF_ACCFahrerTA
    Friend WithEvents DCups As System.Windows.Forms.BindingSource
    Friend WithEvents DCupsTA As AccServerManagerVX.DSet_EListTableAdapters.DCupsTA
    Friend WithEvents DNation As System.Windows.Forms.BindingSource
    Friend WithEvents DNationTA As AccServerManagerVX.DSet_EListTableAdapters.DNationTA
    Friend WithEvents Txt_GridPos As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Startnummer As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Restrictor As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Balast As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip_NewTeam As System.Windows.Forms.ToolTip
End Class
End Namespace
