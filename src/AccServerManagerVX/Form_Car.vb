' A Windows Forms screen for editing car livery settings, each stored as one JSON file in the
' folder GlobCarLiverySettings. On load it fills the choice lists and the file list;
' double-clicking a file or importing a chosen JSON fills the controls through CustomCarLoad, and
' saving turns the controls back into a customcarlivery object through CustomCarSave, then clears
' the screen. Nearly every control handler sets the shared flag GlobCarLiveryChange, and
' FormClosing reads it to warn about unsaved edits. Because programmatic loads and clears also
' fire those handlers, every path that fills the screen resets the flag to False only after it
' finishes.
Imports System.Globalization
Imports System.IO
Imports System.Threading
Namespace AccServerManagerVX
Public Class Form_Car

    Sub New()
        ' The UI culture must be set before InitializeComponent so that the designer's localized
        ' resources load in the chosen language; any GlobLanguage other than "DE" or "EN" leaves
        ' the thread's current culture unchanged.
        Select Case GlobLanguage
            Case "DE"
                Thread.CurrentThread.CurrentUICulture = New CultureInfo("de")
            Case "EN"
                Thread.CurrentThread.CurrentUICulture = New CultureInfo("en")
        End Select
        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()

        ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.

    End Sub

    Private Sub Form_Car_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Filling the combo boxes, especially assigning a DataSource, raises their
        ' SelectedIndexChanged handlers, which set GlobCarLiveryChange, so the flag is only reset
        ' at the end of Load.
        FillLBSponsor()
        FillCarLightIndex()
        FillCupCath()
        FillRacecar()
        Module_Datei.FillFilelist(GlobCarLiverySettings, ListB_CarOrdner)

        If GlobToolTipSet = True Then
            ToolTip_Car.Active = True
        Else
            ToolTip_Car.Active = False
        End If
        GlobCarLiveryChange = False
    End Sub

    ''' <summary>
    ''' With pending changes, answering No cancels the close and keeps the edits, while Yes drops
    ''' them and lets the form close; without changes the form closes silently.
    ''' </summary>
    Private Sub Form_Car_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Überprüfen, ob es ungespeicherte Änderungen gibt
        If GlobCarLiveryChange = True Then
            Dim result As DialogResult = MessageBox.Show(My.Resources.Resources_Lang.Datenchangednosave, "ACC-ServerManager", MessageBoxButtons.YesNo)
            If result = DialogResult.No Then
                e.Cancel = True ' Schließen des Formulars abbrechen
            ElseIf result = DialogResult.Yes Then
                GlobCarLiveryChange = False
            End If
        Else
            GlobCarLiveryChange = False
        End If
    End Sub


    ''' <summary>
    ''' Each TrackBar and its NumericUpDown mirror each other; the two handlers don't loop because
    ''' setting a control to the value it already has raises no ValueChanged.
    ''' </summary>
    Private Sub TrackBar_Hauptfarbe_ValueChanged(sender As Object, e As EventArgs) Handles TrackBar_Hauptfarbe.ValueChanged
        NUpD_HauptFarbe.Value = TrackBar_Hauptfarbe.Value
    End Sub

    Private Sub TrackBar_Sekundaerfarbe_ValueChanged(sender As Object, e As EventArgs) Handles TrackBar_Sekundaerfarbe.ValueChanged
        NUpD_SekFarbe.Value = TrackBar_Sekundaerfarbe.Value
    End Sub

    Private Sub TrackBar_Teritaerfarbe_ValueChanged(sender As Object, e As EventArgs) Handles TrackBar_Teritaerfarbe.ValueChanged
        NUpD_TeritFarbe.Value = TrackBar_Teritaerfarbe.Value
    End Sub

    Private Sub TrackBar_FelgenHFarbe_ValueChanged(sender As Object, e As EventArgs) Handles TrackBar_FelgenHFarbe.ValueChanged
        NUpD_FelgenHauptFarbe.Value = TrackBar_FelgenHFarbe.Value
    End Sub

    Private Sub TrackBar_FelgenSFarbe_ValueChanged(sender As Object, e As EventArgs) Handles TrackBar_FelgenSFarbe.ValueChanged
        NUpD_FelgenSekFarbe.Value = TrackBar_FelgenSFarbe.Value
    End Sub

    Private Sub TrackBar_LichtFarbe_ValueChanged(sender As Object, e As EventArgs) Handles TrackBar_LichtFarbe.ValueChanged
        NUpD_LichtFarbe.Value = TrackBar_LichtFarbe.Value
    End Sub

    ''' <summary>
    ''' The up-down is the master value: it syncs the trackbar, repaints the preview box through
    ''' CarColor and marks the livery as changed, so programmatic loads also end up here.
    ''' </summary>
    Private Sub NUpD_HauptFarbe_ValueChanged(sender As Object, e As EventArgs) Handles NUpD_HauptFarbe.ValueChanged
        TrackBar_Hauptfarbe.Value = NUpD_HauptFarbe.Value
        CarColor(PicB_HF, NUpD_HauptFarbe.Value)
        GlobCarLiveryChange = True
    End Sub

    Private Sub NUpD_SekFarbe_ValueChanged(sender As Object, e As EventArgs) Handles NUpD_SekFarbe.ValueChanged
        TrackBar_Sekundaerfarbe.Value = NUpD_SekFarbe.Value
        CarColor(PicB_SF, NUpD_SekFarbe.Value)
        GlobCarLiveryChange = True
    End Sub

    Private Sub NUpD_TeritFarbe_ValueChanged(sender As Object, e As EventArgs) Handles NUpD_TeritFarbe.ValueChanged
        TrackBar_Teritaerfarbe.Value = NUpD_TeritFarbe.Value
        CarColor(PicB_TF, NUpD_TeritFarbe.Value)
        GlobCarLiveryChange = True
    End Sub

    Private Sub NUpD_FelgenHauptFarbe_ValueChanged(sender As Object, e As EventArgs) Handles NUpD_FelgenHauptFarbe.ValueChanged
        TrackBar_FelgenHFarbe.Value = NUpD_FelgenHauptFarbe.Value
        CarColor(PicB_FHF, NUpD_FelgenHauptFarbe.Value)
        GlobCarLiveryChange = True
    End Sub

    Private Sub NUpD_FelgenSekFarbe_ValueChanged(sender As Object, e As EventArgs) Handles NUpD_FelgenSekFarbe.ValueChanged
        TrackBar_FelgenSFarbe.Value = NUpD_FelgenSekFarbe.Value
        CarColor(PicB_FSF, NUpD_FelgenSekFarbe.Value)
        GlobCarLiveryChange = True
    End Sub

    Private Sub NUpD_LichtFarbe_ValueChanged(sender As Object, e As EventArgs) Handles NUpD_LichtFarbe.ValueChanged
        TrackBar_LichtFarbe.Value = NUpD_LichtFarbe.Value
        CarColor(PicB_LEDF, NUpD_LichtFarbe.Value)
        GlobCarLiveryChange = True
    End Sub

    Private Sub RB_CarHF0_CheckedChanged(sender As Object, e As EventArgs) Handles RB_CarHF0.CheckedChanged
        GlobCarLiveryChange = True
    End Sub

    Private Sub RB_CarsSF0_CheckedChanged(sender As Object, e As EventArgs) Handles RB_CarsSF0.CheckedChanged
        GlobCarLiveryChange = True
    End Sub

    Private Sub RB_CarsTF0_CheckedChanged(sender As Object, e As EventArgs) Handles RB_CarsTF0.CheckedChanged
        GlobCarLiveryChange = True
    End Sub

    Private Sub RB_CarsHFF0_CheckedChanged(sender As Object, e As EventArgs) Handles RB_CarsHFF0.CheckedChanged
        GlobCarLiveryChange = True
    End Sub

    Private Sub RB_CarsSFF0_CheckedChanged(sender As Object, e As EventArgs) Handles RB_CarsSFF0.CheckedChanged
        GlobCarLiveryChange = True
    End Sub

    ''' <summary>
    ''' Templates 1 to 5 are fixed, so the custom template number field is disabled; only
    ''' RB_CarLivery6 enables it.
    ''' </summary>
    Private Sub RB_CarLivery1_CheckedChanged(sender As Object, e As EventArgs) Handles RB_CarLivery1.CheckedChanged
        GlobCarLiveryChange = True
        NUpD_CarLivery.Enabled = False
    End Sub

    Private Sub Cmd_CarSave_Click(sender As Object, e As EventArgs) Handles Cmd_CarSave.Click
        ' GlobTxtFail is reset first so that a failure left over from an earlier attempt doesn't
        ' block this save; only its value after CheckTextboxControl(Me, "car") decides.
        GlobTxtFail = False

        CheckTextboxControl(Me, "car")

        If GlobTxtFail = True Then
            MessageBox.Show(My.Resources.Resources_Lang.fieldsempty, "ACC-ServerManager")
        Else
            ' DirAction runs with "create" on the livery folder before CustomCarSave writes into
            ' it, and the file list is refilled afterwards so the new file appears.
            DirAction(GlobCarLiverySettings, "create")
            CustomCarSave()
            FillFilelist(GlobCarLiverySettings, ListB_CarOrdner)
            ' FormCarClear changes controls whose handlers set GlobCarLiveryChange, so the flag is
            ' cleared only after it.
            FormCarClear()
            GlobCarLiveryChange = False
            Exit Sub
        End If
    End Sub

    Private Sub ListB_CarOrdner_DoubleClick(sender As Object, e As EventArgs) Handles ListB_CarOrdner.DoubleClick
        If ListB_CarOrdner.SelectedItem IsNot Nothing Then
            Dim FileName As String = ListB_CarOrdner.SelectedItem.ToString()
            ' The list shows bare file names, so the folder path is prefixed again; the flag reset
            ' must follow the load because filling the controls marks the livery as changed.
            CustomCarLoad(GlobCarLiverySettings & "\" & FileName)
            GlobCarLiveryChange = False
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' This button only stores the chosen path in Txt_ImportCatLivery; the file is read when
    ''' Cmd_ImportEList is clicked.
    ''' </summary>
    Private Sub Cmd_ElistImport_Click(sender As Object, e As EventArgs) Handles Cmd_ElistImport.Click
        Dim openFileDialog As New OpenFileDialog()
        Dim importfile As String

        openFileDialog.Filter = "JSON|*.json"
        If openFileDialog.ShowDialog() = DialogResult.OK Then
            importfile = openFileDialog.FileName
            Txt_ImportCatLivery.Text = importfile
        Else
            Exit Sub
        End If
    End Sub

    Private Sub Cmd_ImportEList_Click(sender As Object, e As EventArgs) Handles Cmd_ImportEList.Click
        Dim Carlivery As String

        If Txt_ImportCatLivery.Text = "" Then
            MessageBox.Show(My.Resources.Resources_Lang.choiceimportfile, "ACC ServerManager")
            Exit Sub
        End If

        ' The import reuses CustomCarLoad, so the imported file name becomes the setting name, and
        ' the path box is emptied so the same file isn't loaded again by accident.
        Carlivery = Txt_ImportCatLivery.Text
        CustomCarLoad(Carlivery)
        Txt_ImportCatLivery.Text = ""
        GlobCarLiveryChange = False
    End Sub

    Private Sub Chb_CarEndurance_CheckedChanged(sender As Object, e As EventArgs) Handles Chb_CarEndurance.CheckedChanged
        GlobCarLiveryChange = True
    End Sub


    Private Sub NUpD_StartNummer_ValueChanged(sender As Object, e As EventArgs) Handles NUpD_StartNummer.ValueChanged
        GlobCarLiveryChange = True
    End Sub


    Private Sub Comb_CarCupKateg_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Comb_CarCupKateg.SelectedIndexChanged
        GlobCarLiveryChange = True
    End Sub

    Private Sub Comb_CarRacecar_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Comb_CarRacecar.SelectedIndexChanged
        GlobCarLiveryChange = True
    End Sub

    Private Sub RB_CarHF1_CheckedChanged(sender As Object, e As EventArgs) Handles RB_CarHF1.CheckedChanged
        GlobCarLiveryChange = True
    End Sub

    Private Sub RB_CarHF2_CheckedChanged(sender As Object, e As EventArgs) Handles RB_CarHF2.CheckedChanged
        GlobCarLiveryChange = True
    End Sub

    Private Sub RB_CarHF3_CheckedChanged(sender As Object, e As EventArgs) Handles RB_CarHF3.CheckedChanged
        GlobCarLiveryChange = True
    End Sub

    Private Sub RB_CarHF4_CheckedChanged(sender As Object, e As EventArgs) Handles RB_CarHF4.CheckedChanged
        GlobCarLiveryChange = True
    End Sub

    Private Sub RB_CarsSF1_CheckedChanged(sender As Object, e As EventArgs) Handles RB_CarsSF1.CheckedChanged
        GlobCarLiveryChange = True
    End Sub

    Private Sub RB_CarsSF2_CheckedChanged(sender As Object, e As EventArgs) Handles RB_CarsSF2.CheckedChanged
        GlobCarLiveryChange = True
    End Sub

    Private Sub RB_CarsSF3_CheckedChanged(sender As Object, e As EventArgs) Handles RB_CarsSF3.CheckedChanged
        GlobCarLiveryChange = True
    End Sub

    Private Sub RB_CarsSF4_CheckedChanged(sender As Object, e As EventArgs) Handles RB_CarsSF4.CheckedChanged
        GlobCarLiveryChange = True
    End Sub

    Private Sub RB_CarsTF1_CheckedChanged(sender As Object, e As EventArgs) Handles RB_CarsTF1.CheckedChanged
        GlobCarLiveryChange = True
    End Sub

    Private Sub RB_CarsTF2_CheckedChanged(sender As Object, e As EventArgs) Handles RB_CarsTF2.CheckedChanged
        GlobCarLiveryChange = True
    End Sub

    Private Sub RB_CarsTF3_CheckedChanged(sender As Object, e As EventArgs) Handles RB_CarsTF3.CheckedChanged
        GlobCarLiveryChange = True
    End Sub

    Private Sub RB_CarsTF4_CheckedChanged(sender As Object, e As EventArgs) Handles RB_CarsTF4.CheckedChanged
        GlobCarLiveryChange = True
    End Sub

    Private Sub RB_CarsHFF1_CheckedChanged(sender As Object, e As EventArgs) Handles RB_CarsHFF1.CheckedChanged
        GlobCarLiveryChange = True
    End Sub

    Private Sub RB_CarsHFF2_CheckedChanged(sender As Object, e As EventArgs) Handles RB_CarsHFF2.CheckedChanged
        GlobCarLiveryChange = True
    End Sub

    Private Sub RB_CarsHFF3_CheckedChanged(sender As Object, e As EventArgs) Handles RB_CarsHFF3.CheckedChanged
        GlobCarLiveryChange = True
    End Sub

    Private Sub RB_CarsHFF4_CheckedChanged(sender As Object, e As EventArgs) Handles RB_CarsHFF4.CheckedChanged
        GlobCarLiveryChange = True
    End Sub

    Private Sub RB_CarsSFF1_CheckedChanged(sender As Object, e As EventArgs) Handles RB_CarsSFF1.CheckedChanged
        GlobCarLiveryChange = True
    End Sub

    Private Sub RB_CarsSFF2_CheckedChanged(sender As Object, e As EventArgs) Handles RB_CarsSFF2.CheckedChanged
        GlobCarLiveryChange = True
    End Sub

    Private Sub RB_CarsSFF3_CheckedChanged(sender As Object, e As EventArgs) Handles RB_CarsSFF3.CheckedChanged
        GlobCarLiveryChange = True
    End Sub

    Private Sub RB_CarsSFF4_CheckedChanged(sender As Object, e As EventArgs) Handles RB_CarsSFF4.CheckedChanged
        GlobCarLiveryChange = True
    End Sub

    Private Sub RB_CarLivery2_CheckedChanged(sender As Object, e As EventArgs) Handles RB_CarLivery2.CheckedChanged
        GlobCarLiveryChange = True
        NUpD_CarLivery.Enabled = False
    End Sub

    Private Sub RB_CarLivery3_CheckedChanged(sender As Object, e As EventArgs) Handles RB_CarLivery3.CheckedChanged
        GlobCarLiveryChange = True
        NUpD_CarLivery.Enabled = False
    End Sub

    Private Sub RB_CarLivery4_CheckedChanged(sender As Object, e As EventArgs) Handles RB_CarLivery4.CheckedChanged
        GlobCarLiveryChange = True
        NUpD_CarLivery.Enabled = False
    End Sub

    Private Sub RB_CarLivery5_CheckedChanged(sender As Object, e As EventArgs) Handles RB_CarLivery5.CheckedChanged
        GlobCarLiveryChange = True
        NUpD_CarLivery.Enabled = False
    End Sub

    Private Sub Cmd_CarDelete_Click(sender As Object, e As EventArgs) Handles Cmd_CarDelete.Click
        Dim FileName As String
        Dim Answer As Integer

        If ListB_CarOrdner.SelectedItems.Count = 0 Then
            MessageBox.Show(My.Resources.Resources_Lang.nomarkfordelete, "ACC-ServerManager")
            Exit Sub
        End If

        FileName = ListB_CarOrdner.SelectedItem.ToString()

        ' MessageBox.Show returns a DialogResult whose Yes and No values equal vbYes and vbNo, so
        ' the Select Case works on the Integer; the file list is refilled only after a deletion.
        Answer = MessageBox.Show(My.Resources.Resources_Lang.deletefilemessage_1 & " " & FileName & " " & My.Resources.Resources_Lang.deletefilemessage_2, "ACC-ServerManager", MessageBoxButtons.YesNo)
        Select Case Answer
            Case vbYes
                File.Delete(GlobCarLiverySettings & "\" & FileName)
            Case vbNo
                Exit Sub
        End Select
        Module_Datei.FillFilelist(GlobCarLiverySettings, ListB_CarOrdner)

    End Sub

    Private Sub RB_CarLivery6_CheckedChanged(sender As Object, e As EventArgs) Handles RB_CarLivery6.CheckedChanged
        GlobCarLiveryChange = True
        NUpD_CarLivery.Enabled = True
    End Sub

    Private Sub Label17_Click(sender As Object, e As EventArgs) Handles Label17.Click

    End Sub

    ' Lists of the livery screen: sponsors and aux lights are plain numbers, cups and cars come from the database.
    Private Sub FillLBSponsor()
        Com_CarSponsor.Items.Clear()
        For i As Integer = 0 To 99
            Com_CarSponsor.Items.Add(i)
        Next
        Com_CarSponsor.SelectedIndex = 0
    End Sub

    Private Sub FillCarLightIndex()
        Combo_CarLightIndex.Items.Clear()
        ' Aux light keys are offered as Integer items 0 to 9 and stored unchanged as auxLightKey.
        For i As Integer = 0 To 9
            Combo_CarLightIndex.Items.Add(i)
        Next
        Combo_CarLightIndex.SelectedIndex = 0
    End Sub

    Private Sub FillCupCath()
        Dim table As New DSet_EList.DCupsDataTable
        Call New DSet_EListTableAdapters.DCupsTA().Fill(table)
        ' The combo shows the "CUp" column but its SelectedValue is the row's ID, which is what
        ' CustomCarSave writes as cupCategory and what CustomCarLoad selects by.
        Comb_CarCupKateg.DisplayMember = "CUp"
        Comb_CarCupKateg.ValueMember = "ID"
        Comb_CarCupKateg.DataSource = table
    End Sub

    Private Sub FillRacecar()
        Dim table As New DSet_EList.DCarsDataTable
        Call New DSet_EListTableAdapters.DCarsTA().Fill(table)
        ' As with the cups, the "Fahrzeug" text is displayed while the ID becomes carModelType in
        ' the file.
        Comb_CarRacecar.DisplayMember = "Fahrzeug"
        Comb_CarRacecar.ValueMember = "ID"
        Comb_CarRacecar.DataSource = table
    End Sub

    ''' <summary>Shows the colour of a colour id (0-359, read as a hue) in the preview box.</summary>
    Private Sub CarColor(Box As PictureBox, Value As Decimal)
        ' Hue to RGB at full saturation and brightness: h picks a 60-degree sector i and x is the
        ' rising or falling channel. For 90, h = 1.5, x = CInt(255 * 0.5) = 128, i = 1, giving
        ' (128, 255, 0); for 0 the result is (255, 0, 0).
        Dim h As Double = CDbl(Value) / 60
        Dim x As Integer = CInt(255 * (1 - Math.Abs(h Mod 2 - 1)))
        ' Mod 6 wraps a value of 360 back to sector 0, so the arrays are never indexed past 5.
        Dim i As Integer = CInt(Math.Floor(h)) Mod 6
        Dim r() As Integer = {255, x, 0, 0, x, 255}, g() As Integer = {x, 255, 255, x, 0, 0}, b() As Integer = {0, 0, x, 255, 255, x}
        Box.BackColor = Color.FromArgb(r(i), g(i), b(i))
    End Sub

    ''' <summary>
    ''' Returns the index of the first checked button, or 0 when none is checked because FindIndex
    ''' then gives -1; with RB_CarHF2 checked in the skin group the result is 2.
    ''' </summary>
    Private Function Checked(ParamArray Buttons() As RadioButton) As Integer
        Return Math.Max(0, Array.FindIndex(Buttons, Function(b) b.Checked))
    End Function

    ''' <summary>
    ''' The index is clamped into the button range, so with five buttons an index of -1 checks the
    ''' first and 7 checks the last instead of throwing.
    ''' </summary>
    Private Sub Check(Index As Integer, ParamArray Buttons() As RadioButton)
        Buttons(Math.Min(Math.Max(Index, 0), Buttons.Length - 1)).Checked = True
    End Sub

    ''' <summary>Writes the livery on the screen as Team_Autos\<name>.json (Module_JSONKlassen.customcarlivery).</summary>
    Friend Sub CustomCarSave()
        Dim car As New Module_JSONKlassen.customcarlivery
        car.teamName = Txt_CarTeamname.Text
        car.competitorName = Txt_CarWettbewerber.Text
        car.displayName = Txt_CarAnzeigeName.Text
        car.raceNumber = NUpD_StartNummer.Value
        ' If(x, 0) falls back to 0 when a combo has no selection and SelectedValue or SelectedItem
        ' is Nothing.
        car.carModelType = If(Comb_CarRacecar.SelectedValue, 0)
        car.cupCategory = If(Comb_CarCupKateg.SelectedValue, 0)
        car.sponsorId = If(Com_CarSponsor.SelectedItem, 0)
        ' Checked returns 0 to 5, so template becomes 1 to 6; with RB_CarLivery3 it is 3, while 6
        ' means the key comes from NUpD_CarLivery, e.g. 100.
        Dim template As Integer = Checked(RB_CarLivery1, RB_CarLivery2, RB_CarLivery3, RB_CarLivery4, RB_CarLivery5, RB_CarLivery6) + 1
        car.skinTemplateKey = If(template = 6, CInt(NUpD_CarLivery.Value), template)
        car.skinColor1Id = NUpD_HauptFarbe.Value
        car.skinColor2Id = NUpD_SekFarbe.Value
        car.skinColor3Id = NUpD_TeritFarbe.Value
        ' Material types are the position of the checked button in each group of five, 0 to 4,
        ' matching the order that CustomCarLoad uses with Check.
        car.skinMaterialType1 = Checked(RB_CarHF0, RB_CarHF1, RB_CarHF2, RB_CarHF3, RB_CarHF4)
        car.skinMaterialType2 = Checked(RB_CarsSF0, RB_CarsSF1, RB_CarsSF2, RB_CarsSF3, RB_CarsSF4)
        car.skinMaterialType3 = Checked(RB_CarsTF0, RB_CarsTF1, RB_CarsTF2, RB_CarsTF3, RB_CarsTF4)
        car.rimColor1Id = NUpD_FelgenHauptFarbe.Value
        car.rimColor2Id = NUpD_FelgenSekFarbe.Value
        car.rimMaterialType1 = Checked(RB_CarsHFF0, RB_CarsHFF1, RB_CarsHFF2, RB_CarsHFF3, RB_CarsHFF4)
        car.rimMaterialType2 = Checked(RB_CarsSFF0, RB_CarsSFF1, RB_CarsSFF2, RB_CarsSFF3, RB_CarsSFF4)
        car.auxLightKey = If(Combo_CarLightIndex.SelectedItem, 0)
        car.auxLightColor = NUpD_LichtFarbe.Value
        ' The endurance kit is stored as the integer 1 or 0, not as a boolean.
        car.useEnduranceKit = If(Chb_CarEndurance.Checked, 1, 0)
        ' The file name is the setting name plus ".json" in the livery folder, so saving under an
        ' existing name replaces that file.
        WriteJsonUTF16(GlobCarLiverySettings & "\" & Txt_CarLiverySettingName.Text & ".json", Newtonsoft.Json.JsonConvert.SerializeObject(car, Newtonsoft.Json.Formatting.Indented))
    End Sub

    Friend Sub FormCarClear()
        ' Setting fields to their control's minimum and checking the first button of every group
        ' resets the screen to the same defaults that Checked falls back to.
        For Each box As TextBox In {Txt_CarTeamname, Txt_CarWettbewerber, Txt_CarAnzeigeName, Txt_CarLiverySettingName}
            box.Text = ""
        Next
        For Each number As NumericUpDown In {NUpD_StartNummer, NUpD_CarLivery, NUpD_HauptFarbe, NUpD_SekFarbe, NUpD_TeritFarbe, NUpD_FelgenHauptFarbe, NUpD_FelgenSekFarbe, NUpD_LichtFarbe}
            number.Value = number.Minimum
        Next
        For Each button As RadioButton In {RB_CarLivery1, RB_CarHF0, RB_CarsSF0, RB_CarsTF0, RB_CarsHFF0, RB_CarsSFF0}
            button.Checked = True
        Next
        For Each combo As ComboBox In {Com_CarSponsor, Combo_CarLightIndex, Comb_CarCupKateg, Comb_CarRacecar}
            ' Combos are reset only when they have items, because SelectedIndex = 0 on an empty
            ' list would throw.
            If combo.Items.Count > 0 Then combo.SelectedIndex = 0
        Next
        Chb_CarEndurance.Checked = False
    End Sub

    ''' <summary>Shows a livery file (Module_JSONKlassen.customcarlivery) on the screen; its name becomes the setting name.</summary>
    Friend Sub CustomCarLoad(FileName As String)
        Dim json As String = ReadJson(FileName)
        ' ReadJson signals a read problem with the string "Fail"; the controls are then left
        ' untouched.
        If json = "Fail" Then
            MessageBox.Show(My.Resources.Resources_Lang.errorcodepage, "ACC-ServerManager")
            Exit Sub
        End If
        Dim car As Module_JSONKlassen.customcarlivery = Newtonsoft.Json.JsonConvert.DeserializeObject(Of Module_JSONKlassen.customcarlivery)(json)
        ' Backslashes become forward slashes before the name is taken; both act as separators
        ' here, so "C:\Liveries\Team1.json" gives "Team1".
        Txt_CarLiverySettingName.Text = Path.GetFileNameWithoutExtension(FileName.Replace("\", "/"))
        Txt_CarTeamname.Text = car.teamName
        Txt_CarWettbewerber.Text = car.competitorName
        Txt_CarAnzeigeName.Text = car.displayName
        ' The race number is clamped into the up-down's range, because assigning a Value outside
        ' Minimum and Maximum throws.
        NUpD_StartNummer.Value = Math.Min(Math.Max(car.raceNumber, NUpD_StartNummer.Minimum), NUpD_StartNummer.Maximum)
        ' Selecting by value only matches when the stored id exists in the loaded table.
        Comb_CarRacecar.SelectedValue = car.carModelType
        Comb_CarCupKateg.SelectedValue = car.cupCategory
        Com_CarSponsor.SelectedItem = car.sponsorId
        ' Keys of 97 or more are treated as custom templates shown in NUpD_CarLivery and capped at
        ' its maximum; smaller keys map to buttons 1 to 5 through Check, so key 0 selects the
        ' first and key 50 the fifth.
        If car.skinTemplateKey >= 97 Then
            NUpD_CarLivery.Value = Math.Min(car.skinTemplateKey, NUpD_CarLivery.Maximum)
            RB_CarLivery6.Checked = True
        Else
            Check(car.skinTemplateKey - 1, RB_CarLivery1, RB_CarLivery2, RB_CarLivery3, RB_CarLivery4, RB_CarLivery5)
        End If
        ' Mod 360 folds stored colour ids into the 0 to 359 hue range, so 400 is shown as 40.
        NUpD_HauptFarbe.Value = car.skinColor1Id Mod 360
        NUpD_SekFarbe.Value = car.skinColor2Id Mod 360
        NUpD_TeritFarbe.Value = car.skinColor3Id Mod 360
        Check(car.skinMaterialType1, RB_CarHF0, RB_CarHF1, RB_CarHF2, RB_CarHF3, RB_CarHF4)
        Check(car.skinMaterialType2, RB_CarsSF0, RB_CarsSF1, RB_CarsSF2, RB_CarsSF3, RB_CarsSF4)
        Check(car.skinMaterialType3, RB_CarsTF0, RB_CarsTF1, RB_CarsTF2, RB_CarsTF3, RB_CarsTF4)
        NUpD_FelgenHauptFarbe.Value = car.rimColor1Id Mod 360
        NUpD_FelgenSekFarbe.Value = car.rimColor2Id Mod 360
        Check(car.rimMaterialType1, RB_CarsHFF0, RB_CarsHFF1, RB_CarsHFF2, RB_CarsHFF3, RB_CarsHFF4)
        Check(car.rimMaterialType2, RB_CarsSFF0, RB_CarsSFF1, RB_CarsSFF2, RB_CarsSFF3, RB_CarsSFF4)
        Combo_CarLightIndex.SelectedItem = car.auxLightKey
        NUpD_LichtFarbe.Value = car.auxLightColor Mod 360
        ' Only the exact value 1 checks the endurance box; any other number clears it.
        Chb_CarEndurance.Checked = car.useEnduranceKit = 1
    End Sub
End Class
End Namespace
