' Moves a server's event rules between the Form_Server controls and eventRules.json in the cfg
' folder under GlobSettingPfad for the named setting. EventRulesSave reads the controls, turns a
' zero in the three time fields into -1, fills an eventrules object and writes it as indented JSON
' through WriteJsonUTF16. EventRulesLoad reads that file back and reverses the mapping, so a -1 in
' the file shows as 0 in the form. Both routines report any exception in a message box instead of
' passing it on.
Imports AccServerManagerVX.GlobalV
Imports Newtonsoft.Json
Namespace AccServerManagerVX
Module ERules

    Public Sub EventRulesSave(ByVal Settingname As String)
            Try
            ' The folder path is built without checking that it exists, so a missing setting
            ' folder surfaces as an exception in the Catch block.
            Dim pfad As String = GlobSettingPfad & "\" & Settingname & "\cfg"
                'JSON save
            Dim pfadEventrules As String = pfad & "\eventRules.json"
            ' Every value is first copied from the form into locals inside one With block, and
            ' only then assigned to the object that gets serialized.
            Dim neueSave As New eventrules
            Dim pflStpp As Integer
            Dim minLapsPS As Integer
            Dim Qualyart As Integer
            Dim maxfahrer As Integer
            Dim stintlaenge As Integer
        Dim maxEinzelFahrzeit As Integer
        Dim tireSetCount As Integer

            Dim chkBoxFuelFix As Boolean
            Dim chkBoxPsFp As Boolean
        Dim chkBoxPsRace As Boolean
        Dim chkBoxMandBSReifenW As Boolean
        Dim chkBoxMandBSTanken As Boolean
            Dim chkBoxMandBSFahrerW As Boolean


        With Form_Server
            pflStpp = CInt(.Num_PflBStopp.Value)
                maxfahrer = CInt(.Num_MaxAnzFahrer.Value)

            ' A zero in the form is written as -1; for example, 0 is saved as -1, while 45 is
            ' saved as 45.
            If .Num_BStopplaenge.Value = 0 Then
                minLapsPS = -1
            Else
                minLapsPS = CInt(.Num_BStopplaenge.Value)
            End If

            If .Num_MaxFahrzeit.Value = 0 Then
                stintlaenge = -1
            Else
                stintlaenge = CInt(.Num_MaxFahrzeit.Value)
            End If

            If .Num_MaxFahrzeitEinzeln.Value = 0 Then
                maxEinzelFahrzeit = -1
            Else
                maxEinzelFahrzeit = CInt(.Num_MaxFahrzeitEinzeln.Value)
            End If

            ' Select Case True takes the first checked radio button; if neither is checked,
            ' Qualyart keeps its default of 0 and 0 is saved.
            Select Case True
                Case .RButton1.Checked
                    Qualyart = 1
                Case .RButton2.Checked
                    Qualyart = 2
            End Select

            chkBoxFuelFix = .Chb_TankZeitFix.Checked
            chkBoxPsFp = .ChB_TrainingBStopp.Checked
            chkBoxPsRace = .Chb_TankenRennen.Checked
            chkBoxMandBSTanken = .Chb_PflichtBStopp.Checked
            chkBoxMandBSReifenW = .Chb_PflichtReifenW.Checked
            chkBoxMandBSFahrerW = .Chb_PflichtFahrerW.Checked
            tireSetCount = CInt(.Num_TyreSet.Value)
        End With

        'define JSON fileparameters
        neueSave.mandatoryPitstopCount = pflStpp
            ' The value saved under pitWindowLengthSec comes from the Num_BStopplaenge control,
            ' already mapped so that 0 becomes -1.
            neueSave.pitWindowLengthSec = minLapsPS
            neueSave.tyreSetCount = tireSetCount
            neueSave.maxDriversCount = maxfahrer
            neueSave.driverStintTimeSec = stintlaenge
            neueSave.qualifyStandingType = Qualyart
            neueSave.isPitstopAllowedInPractice = chkBoxPsFp
            neueSave.isRefuellingAllowedInRace = chkBoxPsRace
            neueSave.isRefuellingTimeFixed = chkBoxFuelFix
            neueSave.isMandatoryPitstopRefuellingRequired = chkBoxMandBSTanken
            neueSave.isMandatoryPitstopTyreChangeRequired = chkBoxMandBSReifenW
            neueSave.isMandatoryPitstopSwapDriverRequired = chkBoxMandBSFahrerW
            neueSave.maxTotalDrivingTime = maxEinzelFahrzeit

            'serialize JSON au File

        Dim filename As String = "\entryRules.json"
            ' This looks in the same cfg folder for a file named entryRules.json, which is a
            ' different file from the eventRules.json written below.
            Dim pfadalt As String = pfad & filename

            If FileAction(pfadalt, "exist") <> 0 Then FileAction(pfadalt, "delete") 'altes File löschen (nicht gemerged)

        ' Serialization writes every property of eventrules, so the whole file is replaced with
        ' the current form state.
        Dim write As String = JsonConvert.SerializeObject(neueSave, Formatting.Indented)

        WriteJsonUTF16(pfadEventrules, write)


            Exit Sub
        Catch ex As Exception
            ' Any failure, from reading the controls to writing the file, ends the routine here
            ' with only a message box, so the caller cannot tell whether the save succeeded.
            MessageBox.Show(My.Resources.Resources_Lang.errors & ": " & ex.Message, "Fehler in Prozedur EventRulesSave()")
            Exit Sub
        End Try
    End Sub

    Public Sub EventRulesLoad(ByVal Settingname As String)
            Try
                ' The path must match the one EventRulesSave writes, or a saved file will not be
                ' found on load.
                Dim pfad As String = GlobSettingPfad & "\" & Settingname & "\cfg" & "\eventRules.json"

                Dim itemlist As New eventrules


            ' The routine returns without changing any control unless FileAction reports 1, so a
            ' setting with no saved file keeps the values already in the form.
            If FileAction(pfad, "exist") <> 1 Then Exit Sub

            Dim json As String = ReadJson(pfad)
            ' ReadJson signals a failed read with the string "Fail", which is reported as a code
            ' page error and leaves the form unchanged.
            If json = "Fail" Then
                MessageBox.Show(My.Resources.Resources_Lang.errorcodepage & vbLf & "Datei: eventRules.json", "Prozedur EventRulesLoad()")
                Exit Sub
            End If
            ' Fields that are absent from the JSON keep their default values in the eventrules
            ' object.
            itemlist = JsonConvert.DeserializeObject(Of eventrules)(json)

            Dim mandatoryPitstopCount = itemlist.mandatoryPitstopCount
            Dim pitWindowLengthSec = itemlist.pitWindowLengthSec
            Dim maxDriversCount = itemlist.maxDriversCount
            Dim driverStintTimeSec = itemlist.driverStintTimeSec
            Dim maxTotalDrivingTime = itemlist.maxTotalDrivingTime
            Dim qualifyStandingType = itemlist.qualifyStandingType
            Dim tireSetCount = itemlist.tyreSetCount
            Dim isPitstopAllowedInPractice = itemlist.isPitstopAllowedInPractice
            Dim isRefuellingAllowedInRace = itemlist.isRefuellingAllowedInRace
            Dim isRefuellingTimeFixed = itemlist.isRefuellingTimeFixed
            Dim isMandatoryPitstopRefuellingRequired = itemlist.isMandatoryPitstopRefuellingRequired
            Dim isMandatoryPitstopTyreChangeRequired = itemlist.isMandatoryPitstopTyreChangeRequired
            Dim isMandatoryPitstopSwapDriverRequired = itemlist.isMandatoryPitstopSwapDriverRequired

            With Form_Server

                .Num_PflBStopp.Value = mandatoryPitstopCount
                .Num_MaxAnzFahrer.Value = maxDriversCount

                ' This reverses the mapping used on save, so a stored -1 appears as 0; for
                ' example, -1 is shown as 0 and 60 as 60.
                If pitWindowLengthSec = -1 Then
                    .Num_BStopplaenge.Value = 0
                Else
                    .Num_BStopplaenge.Value = pitWindowLengthSec
                End If

                If driverStintTimeSec = -1 Then
                    .Num_MaxFahrzeit.Value = 0
                Else
                    .Num_MaxFahrzeit.Value = driverStintTimeSec
                End If

                If maxTotalDrivingTime = -1 Then
                    .Num_MaxFahrzeitEinzeln.Value = 0
                Else
                    .Num_MaxFahrzeitEinzeln.Value = maxTotalDrivingTime
                End If

                ' A stored value other than 1 or 2 leaves both radio buttons as they were.
                Select Case qualifyStandingType
                    Case 1
                        .RButton1.Checked = True
                    Case 2
                        .RButton2.Checked = True
                End Select

                .Chb_TankZeitFix.Checked = isRefuellingTimeFixed
                .ChB_TrainingBStopp.Checked = isPitstopAllowedInPractice
                .Chb_TankenRennen.Checked = isRefuellingAllowedInRace
                .Chb_PflichtBStopp.Checked = isMandatoryPitstopRefuellingRequired
                .Chb_PflichtReifenW.Checked = isMandatoryPitstopTyreChangeRequired
                .Chb_PflichtFahrerW.Checked = isMandatoryPitstopSwapDriverRequired
                ' The controls are set one at a time, so if one assignment throws, the controls
                ' set before it keep their new values and the rest keep their old ones.
                .Num_TyreSet.Value = tireSetCount

            End With


            Exit Sub
        Catch ex As Exception
            ' A value that a control rejects, or malformed JSON, ends up here and stops the load
            ' at that point.
            MessageBox.Show(My.Resources.Resources_Lang.errors & ": " & ex.Message, "Prozedur EventRulesLoad()")
            Exit Sub
        End Try
    End Sub


End Module
End Namespace
