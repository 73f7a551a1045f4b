Namespace AccServerManagerV4
Partial Class Form_ELVerwaltung
    Inherits System.Windows.Forms.Form

    Friend WithEvents ABF_FahrerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ABF_ELFahrerTA As DSet_EListTableAdapters.ABF_ELFahrerTA
    Friend WithEvents DEntryTeam As System.Windows.Forms.BindingSource
    Friend WithEvents Team_ABF_ELFahrer As System.Windows.Forms.BindingSource
    Friend WithEvents DCat As System.Windows.Forms.BindingSource
    Friend WithEvents DCatTA As DSet_EListTableAdapters.DCatTA
    Friend WithEvents DCups As System.Windows.Forms.BindingSource
    Friend WithEvents DCupsTA As DSet_EListTableAdapters.DCupsTA
    Friend WithEvents DNation As System.Windows.Forms.BindingSource
    Friend WithEvents DNationTA As DSet_EListTableAdapters.DNationTA
    Friend WithEvents IDNationDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Comb_ELErstellen As System.Windows.Forms.ComboBox
    Friend WithEvents Cmb_ELErstellen As System.Windows.Forms.Button
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Txt_EName As System.Windows.Forms.TextBox
    Friend WithEvents Chb_ForceEL As System.Windows.Forms.CheckBox
    Friend WithEvents Txt_EBeschreibung As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents TableLayoutPanel13 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents Comb_DNation As System.Windows.Forms.ComboBox
    Friend WithEvents Txt_SteamID As System.Windows.Forms.TextBox
    Friend WithEvents Txt_FKurz As System.Windows.Forms.TextBox
    Friend WithEvents Txt_FVornama As System.Windows.Forms.TextBox
    Friend WithEvents Txt_FNachnama As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Chb_NurFahrer As System.Windows.Forms.CheckBox
    Friend WithEvents ABF_LBoard As System.Windows.Forms.BindingSource
    Friend WithEvents ABF_LBoardTA As DSet_EListTableAdapters.ABF_LBoardTA
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents Comb_TeilnehmerEL As System.Windows.Forms.ComboBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents GroupBox19 As System.Windows.Forms.GroupBox
End Class
End Namespace
