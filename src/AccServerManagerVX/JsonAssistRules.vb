' Moves the server's driving-assist rules between assistRules.json and the assist controls on
' Form_Server. Loading first resets every control to a default, then, if the file exists, reads it
' through Module_Datei, deserializes it with Json.NET and checks each box whose flag is 1. Saving
' works the other way: it deletes the old file, builds a fresh object from the controls, with
' checked as 1 and unchecked as 0, and writes it as indented UTF-16 JSON, so a later load restores
' the same states.
Imports Newtonsoft.Json
Imports System.Windows.Forms

Namespace AccServerManagerVX
Module JsonAssistRules
    ''' <summary>
    ''' Fills the assist controls for the setting named LoadSettingName, reading
    ''' GlobSettingPfad\&lt;name&gt;\cfg\assistRules.json; every failure ends in a message box
    ''' rather than an exception to the caller.
    ''' </summary>
    Public Sub Jsonassistrulesload(ByVal LoadSettingName As String)

        Dim JSONKlassenassistrules As New Module_JSONKlassen.assistrules
        Try
            Dim FahrhilfseinlesenName As String
            Dim WertStabilityControl As Integer

            FahrhilfseinlesenName = GlobalV.GlobSettingPfad & "\" & LoadSettingName & "\cfg" & "\assistRules.json"

            ' Defaults are set before the file check, so a missing file or a failed read leaves
            ' the form at stability 100 with every box unchecked instead of showing the previously
            ' loaded setting.
            With Form_Server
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

            If Module_Datei.FileAction(FahrhilfseinlesenName, "exist") = 1 Then

                Dim textJSONImport As String

                textJSONImport = Module_Datei.ReadJson(FahrhilfseinlesenName)

                ' A result of "Fail" is treated as a read error, and the method stops here with
                ' the controls left at their defaults.
                If textJSONImport = "Fail" Then
                    MessageBox.Show(My.Resources.Resources_Lang.errorcodepage & vbLf & "Datei: assistRules.json", "Prozedur Jsonassistrulesload()")
                    Return
                End If

                Dim JSONOBJEKT As Module_JSONKlassen.assistrules = JsonConvert.DeserializeObject(Of Module_JSONKlassen.assistrules)(textJSONImport)
                WertStabilityControl = JSONOBJEKT.stabilityControlLevelMax
                ' A NumericUpDown throws if the value lies outside its Minimum and Maximum; the
                ' Catch below then reports it, and the boxes that follow keep their defaults.
                Form_Server.Num_StabControl.Value = WertStabilityControl

                ' Only the exact value 1 checks a box, and 0 or any other number leaves it
                ' unchecked; for example, disableAutoGear = 2 gives an unchecked
                ' Chb_AutoSchaltung.
                If JSONOBJEKT.disableAutosteer = 1 Then
                    Form_Server.Chb_Lenkhilfe.Checked = True
                Else
                    Form_Server.Chb_Lenkhilfe.Checked = False
                End If

                If JSONOBJEKT.disableAutoLights = 1 Then
                    Form_Server.Chb_AutoLicht.Checked = True
                Else
                    Form_Server.Chb_AutoLicht.Checked = False
                End If

                If JSONOBJEKT.disableAutoWiper = 1 Then
                    Form_Server.Chb_AutoWischer.Checked = True
                Else
                    Form_Server.Chb_AutoWischer.Checked = False
                End If

                If JSONOBJEKT.disableAutoEngineStart = 1 Then
                    Form_Server.Chb_AutoMotor.Checked = True
                Else
                    Form_Server.Chb_AutoMotor.Checked = False
                End If

                If JSONOBJEKT.disableAutoPitLimiter = 1 Then
                    Form_Server.Chb_AutoPitlimiter.Checked = True
                Else
                    Form_Server.Chb_AutoPitlimiter.Checked = False
                End If

                If JSONOBJEKT.disableAutoGear = 1 Then
                    Form_Server.Chb_AutoSchaltung.Checked = True
                Else
                    Form_Server.Chb_AutoSchaltung.Checked = False
                End If

                If JSONOBJEKT.disableAutoClutch = 1 Then
                    Form_Server.Chb_AutoKupplung.Checked = True
                Else
                    Form_Server.Chb_AutoKupplung.Checked = False
                End If

                If JSONOBJEKT.disableIdealLine = 1 Then
                    Form_Server.Chb_Ideallinie.Checked = True
                Else
                    Form_Server.Chb_Ideallinie.Checked = False
                End If
            End If

        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.errors & ": " & ex.Message, "Prozedur jsonconfigload()")
        End Try
    End Sub

    ''' <summary>
    ''' JsonSettingDirCfg must already be the cfg folder itself, unlike the load routine, which
    ''' takes a setting name and appends \cfg.
    ''' </summary>
    Public Sub Jsonassistrulessave(ByVal JsonSettingDirCfg As String)

        Dim JSONKlassenassistrulesSAVE As New Module_JSONKlassen.assistrules
        Try

            Dim FahrhilfeschreibenName As String = JsonSettingDirCfg & "\assistRules.json"
            Dim WertStab As Integer
            Dim text As String

            ' The old file is removed before the new content is built, so an exception from here
            ' on leaves the folder without assistRules.json.
            Module_Datei.FileAction(FahrhilfeschreibenName, "delete")

            ' The control's Decimal value is implicitly converted on assignment to an Integer, so
            ' any fraction is rounded away.
            WertStab = Form_Server.Num_StabControl.Value
            JSONKlassenassistrulesSAVE.stabilityControlLevelMax = WertStab

            ' Each checkbox becomes 1 when checked and 0 otherwise, which is the inverse of the
            ' mapping in the load routine.
            If Form_Server.Chb_Lenkhilfe.Checked = True Then
                JSONKlassenassistrulesSAVE.disableAutosteer = 1
            Else
                JSONKlassenassistrulesSAVE.disableAutosteer = 0
            End If

            If Form_Server.Chb_AutoLicht.Checked = True Then
                JSONKlassenassistrulesSAVE.disableAutoLights = 1
            Else
                JSONKlassenassistrulesSAVE.disableAutoLights = 0
            End If

            If Form_Server.Chb_AutoWischer.Checked = True Then
                JSONKlassenassistrulesSAVE.disableAutoWiper = 1
            Else
                JSONKlassenassistrulesSAVE.disableAutoWiper = 0
            End If

            If Form_Server.Chb_AutoMotor.Checked = True Then
                JSONKlassenassistrulesSAVE.disableAutoEngineStart = 1
            Else
                JSONKlassenassistrulesSAVE.disableAutoEngineStart = 0
            End If

            If Form_Server.Chb_AutoPitlimiter.Checked = True Then
                JSONKlassenassistrulesSAVE.disableAutoPitLimiter = 1
            Else
                JSONKlassenassistrulesSAVE.disableAutoPitLimiter = 0
            End If

            If Form_Server.Chb_AutoSchaltung.Checked = True Then
                JSONKlassenassistrulesSAVE.disableAutoGear = 1
            Else
                JSONKlassenassistrulesSAVE.disableAutoGear = 0
            End If

            If Form_Server.Chb_AutoKupplung.Checked = True Then
                JSONKlassenassistrulesSAVE.disableAutoClutch = 1
            Else
                JSONKlassenassistrulesSAVE.disableAutoClutch = 0
            End If

            If Form_Server.Chb_Ideallinie.Checked = True Then
                JSONKlassenassistrulesSAVE.disableIdealLine = 1
            Else
                JSONKlassenassistrulesSAVE.disableIdealLine = 0
            End If

            text = JsonConvert.SerializeObject(JSONKlassenassistrulesSAVE, Formatting.Indented)

            Module_Datei.WriteJsonUTF16(FahrhilfeschreibenName, text)

        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.errors & ": " & ex.Message, "Prozedur Jsonassistrulessave()")
        End Try
    End Sub
End Module
End Namespace
