' Loads and saves the server's driver-assist rules between assistRules.json and the assist
' controls on Form_Server. Loading first resets every control to its default, then overwrites it
' from the file when the file exists and reads without error. Saving reads the same controls back
' and writes the file in UTF-16. The file stores each flag as 1 or 0; each checkbox is checked
' exactly when its flag is 1. Errors inside either procedure are reported in a message box rather
' than raised to the caller.
Imports Newtonsoft.Json

Namespace AccServerManagerV4
Module JsonAssistRules
    Public Sub Jsonassistrulesload(LoadSettingName As String)
        Dim ladeconfig As New Module_JSONKlassen.assistrules
        Dim StabiLevel As Integer

        Try
            ' The file sits in the cfg subfolder of the named setting folder under
            ' GlobSettingPfad, for example GlobSettingPfad\MySetting\cfg\assistRules.json.
            Dim dateipfad As String = GlobalV.GlobSettingPfad + "\" + LoadSettingName + "\cfg\assistRules.json"
            With Form_Server

                ' The controls are reset before the existence check, so a missing file leaves the
                ' form at 100 and all boxes unchecked rather than keeping values from a previously
                ' loaded setting.
                .Num_StabControl.Value = 100
                .Chb_Lenkhilfe.Checked = False
                .Chb_AutoLicht.Checked = False
                .Chb_AutoWischer.Checked = False
                .Chb_AutoMotor.Checked = False
                .Chb_AutoPitlimiter.Checked = False
                .Chb_AutoSchaltung.Checked = False
                .Chb_AutoKupplung.Checked = False
                .Chb_Ideallinie.Checked = False

            End With

            ' FileAction returns 1 when the file exists; any other result skips loading and keeps
            ' the defaults set above.
            If Module_Datei.FileAction(dateipfad, "exist") = 1 Then

                Dim Asciistr As String

                Asciistr = Module_Datei.ReadJson(dateipfad)

                ' ReadJson signals a read failure with the text "Fail"; the procedure stops here
                ' with the controls still at their defaults.
                If Asciistr = "Fail" Then
                    MessageBox.Show(My.Resources.Resources_Lang.errorcodepage + vbLf + "Datei: assistRules.json", "Prozedur Jsonassistrulesload()")
                    Exit Sub
                End If

                ladeconfig = JsonConvert.DeserializeObject(Of Module_JSONKlassen.assistrules)(Asciistr)

                StabiLevel = ladeconfig.stabilityControlLevelMax
                ' If the stored level lies outside the control's Minimum and Maximum, the
                ' NumericUpDown setter throws, and the Catch below reports it.
                Form_Server.Num_StabControl.Value = StabiLevel

                ' Only the value 1 checks a box; 0 or any other number leaves it unchecked.
                If ladeconfig.disableAutosteer = 1 Then Form_Server.Chb_Lenkhilfe.Checked = True Else Form_Server.Chb_Lenkhilfe.Checked = False
                If ladeconfig.disableAutoLights = 1 Then Form_Server.Chb_AutoLicht.Checked = True Else Form_Server.Chb_AutoLicht.Checked = False
                If ladeconfig.disableAutoWiper = 1 Then Form_Server.Chb_AutoWischer.Checked = True Else Form_Server.Chb_AutoWischer.Checked = False
                If ladeconfig.disableAutoEngineStart = 1 Then Form_Server.Chb_AutoMotor.Checked = True Else Form_Server.Chb_AutoMotor.Checked = False
                If ladeconfig.disableAutoPitLimiter = 1 Then Form_Server.Chb_AutoPitlimiter.Checked = True Else Form_Server.Chb_AutoPitlimiter.Checked = False
                If ladeconfig.disableAutoGear = 1 Then Form_Server.Chb_AutoSchaltung.Checked = True Else Form_Server.Chb_AutoSchaltung.Checked = False
                If ladeconfig.disableAutoClutch = 1 Then Form_Server.Chb_AutoKupplung.Checked = True Else Form_Server.Chb_AutoKupplung.Checked = False
                If ladeconfig.disableIdealLine = 1 Then Form_Server.Chb_Ideallinie.Checked = True Else Form_Server.Chb_Ideallinie.Checked = False

            End If
        Catch es As Exception
            MessageBox.Show(My.Resources.Resources_Lang.errors + ": " + es.Message, "Prozedur jsonconfigload()")
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' The argument is the cfg directory itself, so the file name is appended directly, unlike the
    ''' load path, which is built from a setting name.
    ''' </summary>
    Public Sub Jsonassistrulessave(JsonSettingDirCfg As String)

        Dim speichern As New Module_JSONKlassen.assistrules
        Dim Wertekonvertierung As Integer
        Dim Dateiname As String
        Dim ZielDatei As String

        Try
            Dateiname = "assistRules.json"

            ZielDatei = JsonSettingDirCfg + "\" + Dateiname

            With Form_Server

                ' The old file is removed before the new content is built, so a later failure in
                ' serializing or writing leaves no file at all.
                Module_Datei.FileAction(ZielDatei, "delete")

                ' Convert.ToInt32 rounds a decimal to the nearest even integer, so 2.5 becomes 2
                ' and 3.5 becomes 4.
                Wertekonvertierung = Convert.ToInt32(.Num_StabControl.Value)
                speichern.stabilityControlLevelMax = Wertekonvertierung

                ' A checked box is written as 1 and an unchecked one as 0, the same mapping the
                ' load procedure reads back.
                If .Chb_Lenkhilfe.Checked Then speichern.disableAutosteer = 1 Else speichern.disableAutosteer = 0
                If .Chb_AutoLicht.Checked Then speichern.disableAutoLights = 1 Else speichern.disableAutoLights = 0
                If .Chb_AutoWischer.Checked Then speichern.disableAutoWiper = 1 Else speichern.disableAutoWiper = 0
                If .Chb_AutoMotor.Checked Then speichern.disableAutoEngineStart = 1 Else speichern.disableAutoEngineStart = 0
                If .Chb_AutoPitlimiter.Checked Then speichern.disableAutoPitLimiter = 1 Else speichern.disableAutoPitLimiter = 0
                If .Chb_AutoSchaltung.Checked Then speichern.disableAutoGear = 1 Else speichern.disableAutoGear = 0
                If .Chb_AutoKupplung.Checked Then speichern.disableAutoClutch = 1 Else speichern.disableAutoClutch = 0
                If .Chb_Ideallinie.Checked Then speichern.disableIdealLine = 1 Else speichern.disableIdealLine = 0

            End With

            Dim objWriter As String = JsonConvert.SerializeObject(speichern, Formatting.Indented)
            Module_Datei.WriteJsonUTF16(ZielDatei, objWriter)

        Catch es As Exception
            MessageBox.Show(My.Resources.Resources_Lang.errors + ": " + es.Message, "Prozedur Jsonassistrulessave()")
            Exit Sub

        End Try

    End Sub
End Module
End Namespace
