Imports System.Globalization
Imports System.IO
Imports System.Threading
Namespace AccServerManagerVX
Public Class Form_Car

    ''' <summary>
    ''' The UI culture is set before InitializeComponent because the resource manager there picks
    ''' texts and tooltips by the current UI culture. Set later, the form would show the previous
    ''' language. Any language other than DE or EN leaves the thread's culture unchanged.
    ''' </summary>
    Sub New()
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

    ''' <summary>
    ''' The form fills its lists first and resets GlobCarLiveryChange last. Change handlers already
    ''' fire during InitializeComponent (the default radio buttons are checked there) and may fire
    ''' while the lists are filled, so the form would otherwise open marked as changed.
    ''' </summary>
    Private Sub Form_Car_Load(sender As Object, e As EventArgs) Handles MyBase.Load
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

    Private Sub Form_Car_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Überprüfen, ob es ungespeicherte Änderungen gibt
        If GlobCarLiveryChange = True Then
            ' Yes closes the form without saving. No keeps the form open so the user can still
            ' save.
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
    ''' Each track bar and its number box update each other. The loop stops because neither control
    ''' raises ValueChanged when it is given the value it already holds. Both use the range 0 to
    ''' 359, so the copy never goes out of range.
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
    ''' The preview and the change flag are handled only here. A track bar move reaches this code
    ''' through the number box, so it is not done twice.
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

    ''' <summary>
    ''' CheckedChanged fires for the button being cleared as well as the one being checked, so one
    ''' click sets the flag twice, which does no harm.
    ''' </summary>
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
    ''' Only livery option 6 enables the number box (97 to 104). Options 1 to 5 disable it. Option 1
    ''' is checked during InitializeComponent, so the box starts disabled.
    ''' </summary>
    Private Sub RB_CarLivery1_CheckedChanged(sender As Object, e As EventArgs) Handles RB_CarLivery1.CheckedChanged
        GlobCarLiveryChange = True
        NUpD_CarLivery.Enabled = False
    End Sub

    Private Sub Cmd_CarSave_Click(sender As Object, e As EventArgs) Handles Cmd_CarSave.Click
        ' The flag must be cleared before the check, because CheckTextboxControl only sets it.
        ' Without the reset, a failed earlier save would block every later one.
        GlobTxtChanged = False

        ' Only text boxes tagged "car" are checked. The import path box has an empty tag and is
        ' skipped.
        CheckTextboxControl(Me, "car")

        If GlobTxtChanged = True Then
            MessageBox.Show(My.Resources.Resources_Lang.fieldsempty, "ACC-ServerManager")
        Else
            ' The folder is created before saving so that the save has somewhere to write.
            DirAction(GlobCarLiverySettings, "create")
            CustomCarSave()
            FillFilelist(GlobCarLiverySettings, ListB_CarOrdner)
            ' The flag is reset after the form is cleared, because clearing the controls raises
            ' their change handlers.
            FormCarClear()
            GlobCarLiveryChange = False
            Exit Sub
        End If
    End Sub

    Private Sub ListB_CarOrdner_DoubleClick(sender As Object, e As EventArgs) Handles ListB_CarOrdner.DoubleClick
        If ListB_CarOrdner.SelectedItem IsNot Nothing Then
            Dim FileName As String = ListB_CarOrdner.SelectedItem.ToString()
            ' The file path is built from the settings folder and the list item text, so the list
            ' must hold bare file names.
            CustomCarLoad(GlobCarLiverySettings & "\" & FileName)
            ' The flag is reset after loading, because filling the controls raises their change
            ' handlers.
            GlobCarLiveryChange = False
        Else
            Exit Sub
        End If
    End Sub

    Private Sub Cmd_ElistImport_Click(sender As Object, e As EventArgs) Handles Cmd_ElistImport.Click
        Dim openFileDialog As New OpenFileDialog()
        Dim importfile As String

        openFileDialog.Filter = "JSON|*.json"
        ' If the dialog is cancelled, the previously chosen path stays in the text box.
        If openFileDialog.ShowDialog() = DialogResult.OK Then
            importfile = openFileDialog.FileName
            Txt_ImportCatLivery.Text = importfile
        Else
            Exit Sub
        End If
    End Sub

    Private Sub Cmd_ImportEList_Click(sender As Object, e As EventArgs) Handles Cmd_ImportEList.Click
        Dim Carlivery As String

        ' Only an empty box is rejected. The path itself is passed on unchecked.
        If Txt_ImportCatLivery.Text = "" Then
            MessageBox.Show(My.Resources.Resources_Lang.choiceimportfile, "ACC ServerManager")
            Exit Sub
        End If

        Carlivery = Txt_ImportCatLivery.Text
        CustomCarLoad(Carlivery)
        ' The path is cleared so that a second click cannot import the same file again by
        ' accident.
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

        ' This check also keeps SelectedItem from being Nothing on the next line.
        If ListB_CarOrdner.SelectedItems.Count = 0 Then
            MessageBox.Show(My.Resources.Resources_Lang.nomarkfordelete, "ACC-ServerManager")
            Exit Sub
        End If

        FileName = ListB_CarOrdner.SelectedItem.ToString()

        Answer = MessageBox.Show(My.Resources.Resources_Lang.deletefilemessage_1 & " " & FileName & " " & My.Resources.Resources_Lang.deletefilemessage_2, "ACC-ServerManager", MessageBoxButtons.YesNo)
        ' MessageBox returns a DialogResult, and its Yes and No values match vbYes and vbNo.
        Select Case Answer
            Case vbYes
                File.Delete(GlobCarLiverySettings & "\" & FileName)
            Case vbNo
                Exit Sub
        End Select
        ' The list is refreshed only after a delete, because No leaves the sub earlier.
        Module_Datei.FillFilelist(GlobCarLiverySettings, ListB_CarOrdner)

    End Sub

    Private Sub RB_CarLivery6_CheckedChanged(sender As Object, e As EventArgs) Handles RB_CarLivery6.CheckedChanged
        GlobCarLiveryChange = True
        NUpD_CarLivery.Enabled = True
    End Sub

    Private Sub Label17_Click(sender As Object, e As EventArgs) Handles Label17.Click

    End Sub
End Class
End Namespace
