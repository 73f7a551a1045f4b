' Manages entry lists in a form. The constructor sets the thread's UI culture from a global
' language code before the controls are built. On load, the form fills the typed dataset tables
' and restricts the team view to the entry list selected in the combo box. It then shows team and
' driver counts and decides which team-grid columns are editable from a global edition string.
' Finally it sets the starting button states, and both load and closing reset the main form's
' status label.
Imports System.ComponentModel

Namespace AccServerManagerV4
Partial Public Class Form_ELVerwaltung
    Inherits System.Windows.Forms.Form

    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents ABF_Teilnehmer As BindingSource
    Friend WithEvents ABF_TeilnehmerTA As DSet_EListTableAdapters.ABF_TeilnehmerTA
    Friend WithEvents Button19 As Button
    Friend WithEvents Lab_TeamAnzahl As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents txt_NewEntryLIstName As TextBox
    Friend WithEvents Lab_FahrerAnzahl As Label
    Friend WithEvents Cmb_TextCopie As Button
    Friend WithEvents SteamIDDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents KurzDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents VornameDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents NachnameDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents NationDataGridViewTextBoxColumn As DataGridViewComboBoxColumn
    Friend WithEvents TPosDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents SteamIDDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents KurzDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents VornameDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents NachnameDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents IDKategorieDataGridViewTextBoxColumn As DataGridViewComboBoxColumn
    Friend WithEvents IDCupDataGridViewTextBoxColumn As DataGridViewComboBoxColumn
    Friend WithEvents IDTeamDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents StartnummerDataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents VornameDataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents NachnameDataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents TeamnameDataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents FahrzeugDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ENameDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents EBeschreibungDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ForceELDataGridViewCheckBoxColumn As DataGridViewCheckBoxColumn
    Friend WithEvents IDBoPDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents IDDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DTeamFahrer As BindingSource
    Friend WithEvents DTeamFahrerTA As DSet_EListTableAdapters.DTeamFahrerTA
    Friend WithEvents Cmb_ForceEdit As Button
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents TeamnameDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents StartnummerDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ForcedCarmodelDataGridViewTextBoxColumn As DataGridViewComboBoxColumn
    Friend WithEvents CastomCarDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents GridPosDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents BoPRestrictorDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents BoPBalastDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents OverrideCarDataGridViewCheckBoxColumn As DataGridViewCheckBoxColumn
    Friend WithEvents OverrideDriverDataGridViewCheckBoxColumn As DataGridViewCheckBoxColumn
    Friend WithEvents OverrideAdminDataGridViewCheckBoxColumn As DataGridViewCheckBoxColumn
    Friend WithEvents IDEntryListDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents IDDataGridViewTextBoxColumn As DataGridViewTextBoxColumn

    ''' <summary>
    ''' The culture is switched before InitializeComponent, so localized control resources load in
    ''' that culture. Codes other than "DE" and "EN" leave the thread's current UI culture
    ''' unchanged.
    ''' </summary>
    Public Sub New()

        Dim thisLanguage As String = GlobalV.GlobLanguage

        Select Case thisLanguage
            Case "DE"
                System.Threading.Thread.CurrentThread.CurrentUICulture = New Globalization.CultureInfo("de")
            Case "EN"
                System.Threading.Thread.CurrentThread.CurrentUICulture = New Globalization.CultureInfo("en")
        End Select
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' The dataset tables are filled first, and only after that is the selected entry list read and
    ''' the team view filtered and counted.
    ''' </summary>
    Private Sub Form_ELVerwaltung_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DTeamFahrerTA.Fill(DSet_EList.DTeamFahrer)
        DEntrylistTA.Fill(DSet_EList.DEntrylist)
        DCarsTA.Fill(DSet_EList.DCars)
        DFahrerTA.Fill(DSet_EList.DFahrer)
        ABF_ELFahrerTA.Fill(DSet_EList.ABF_ELFahrer)
        DNationTA.Fill(DSet_EList.DNation)
        DCupsTA.Fill(DSet_EList.DCups)
        DCatTA.Fill(DSet_EList.DCat)


        ' CInt turns a Nothing SelectedValue into 0, so with no selection the team filter becomes
        ' "ID_EntryList =0". SELId keeps the id used for the filter.
        SELId = CInt(comb_EntryList.SelectedValue)
        DEntryTeamTA.Fill(DSet_EList.DEntryTeam)
        ' The filter text is built by concatenation, so an SELId of 3 gives "ID_EntryList =3".
        ' Teams are then ordered by name within that list.
        DEntryTeam.Filter = "ID_EntryList =" & SELId
        DEntryTeam.Sort = "Teamname ASC"
        ' The team count is taken after filtering, so it covers only the selected entry list. The
        ' driver count uses every row of the DFahrer table.
        Lab_TeamAnzahl.Text = DEntryTeam.Count & " " & My.Resources.Resources_Lang.regteams
        Lab_FahrerAnzahl.Text = DSet_EList.DFahrer.Count & " " & My.Resources.Resources_Lang.regdriver
        ' Columns are taken by position 2 to 9, so reordering the grid's columns changes which
        ' fields the edition rules below lock.
        Dim DGVStartnummer As DataGridViewColumn = DEntryTeamDataGridView.Columns(2)
        Dim DGVTeamame As DataGridViewColumn = DEntryTeamDataGridView.Columns(3)
        Dim DGVFahrzeug As DataGridViewColumn = DEntryTeamDataGridView.Columns(4)
        Dim DGVENAme As DataGridViewColumn = DEntryTeamDataGridView.Columns(5)
        Dim DGVEBeschreibung As DataGridViewColumn = DEntryTeamDataGridView.Columns(6)
        Dim DGVFcELC1 As DataGridViewColumn = DEntryTeamDataGridView.Columns(7)
        Dim DGVFcELC2 As DataGridViewColumn = DEntryTeamDataGridView.Columns(8)
        Dim DGVFcELC3 As DataGridViewColumn = DEntryTeamDataGridView.Columns(9)
        ' The edition strings are compared exactly, including the leading space and hyphen. " -
        ' Professional" allows editing only the team name and the three columns at positions 7 to
        ' 9, and shows GroupBox4. " - Premium" allows editing all eight columns. Any other value
        ' locks all eight and hides GroupBox4.
        If GlobalV.GlobVersionbeta = " - Professional" Then
            DGVStartnummer.ReadOnly = True
            DGVTeamame.ReadOnly = False
            DGVFahrzeug.ReadOnly = True
            DGVENAme.ReadOnly = True
            DGVEBeschreibung.ReadOnly = True
            DGVFcELC1.ReadOnly = False
            DGVFcELC2.ReadOnly = False
            DGVFcELC3.ReadOnly = False
            GroupBox4.Visible = True
        ElseIf GlobalV.GlobVersionbeta = " - Premium" Then
            DGVStartnummer.ReadOnly = False
            DGVTeamame.ReadOnly = False
            DGVFahrzeug.ReadOnly = False
            DGVENAme.ReadOnly = False
            DGVEBeschreibung.ReadOnly = False
            DGVFcELC1.ReadOnly = False
            DGVFcELC2.ReadOnly = False
            DGVFcELC3.ReadOnly = False
            GroupBox4.Visible = True
        Else
            DGVStartnummer.ReadOnly = True
            DGVTeamame.ReadOnly = True
            DGVFahrzeug.ReadOnly = True
            DGVENAme.ReadOnly = True
            DGVEBeschreibung.ReadOnly = True
            DGVFcELC1.ReadOnly = True
            DGVFcELC2.ReadOnly = True
            DGVFcELC3.ReadOnly = True
            GroupBox4.Visible = False
        End If

        ' Once the columns are set, the entry-list file list is loaded and the driver grid gets
        ' focus. Buttons 14, 15, 5 and 6 start enabled, while 16 to 18 and 7 to 9 start disabled.
        ButtonTest()
        DirListEntryListNew(ListBox3)
        DFahrerDataGridView.Select()
        Button14.Enabled = True
        Button15.Enabled = True
        Button16.Enabled = False
        Button17.Enabled = False
        Button18.Enabled = False
        Button5.Enabled = True
        Button6.Enabled = True
        Button7.Enabled = False
        Button8.Enabled = False
        Button9.Enabled = False

        ' The main form's status label is cleared when this form opens, so no message from earlier
        ' work stays visible.
        Frm_Main.StatusLabel4.Text = ""
        Frm_Main.StatusLabel4.BackColor = Color.Transparent

        ' The combo box text is emptied after SELId has been read, so the team filter still uses
        ' the earlier selection.
        comb_EntryList.Text = ""
        Txt_SteamID.BackColor = SystemColors.Control

    End Sub


    ''' <summary>
    ''' Closing clears the same main-form status label that loading cleared, so no message from this
    ''' form remains after it shuts.
    ''' </summary>
    Private Sub Form_ELVerwaltung_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

        Frm_Main.StatusLabel4.Text = ""
        Frm_Main.StatusLabel4.BackColor = Color.Transparent

    End Sub

End Class
End Namespace
