' Windows Forms screen for maintaining entry lists, their teams and drivers, held in the typed
' DataSet DSet_EList and shown through binding sources. Each table is written back by its table
' adapter's Update and then reloaded by Fill. Choosing an entry list in comb_EntryList runs
' RefreshDB, which reloads teams and drivers, filters the team view to that list, updates the
' count label and calls ButtonTest to enable the buttons. Driver and entry-list records each use
' an edit mode: add or edit unlocks the fields and enables save, cancel and delete, and save or
' cancel locks them again. Separate handlers create, export, import and delete JSON entry-list
' files through Json_EListeSave, Json_EListeLoad and DirListEntryListNew. The global limits
' GlobDriverCount and GlobElisteCount are checked before adding or editing records.
Namespace AccServerManagerV4
Partial Public Class Form_ELVerwaltung
    Inherits System.Windows.Forms.Form

    Friend WithEvents DSet_EList As DSet_EList
    ''' <summary>
    ''' Binding source over the DEntrylist table; its Position marks the entry list that the
    ''' navigation, save and delete handlers work on.
    ''' </summary>
    Friend WithEvents DEntrylist As System.Windows.Forms.BindingSource
    Friend WithEvents DEntrylistTA As AccServerManagerV4.DSet_EListTableAdapters.DEntrylistTA
    ''' <summary>
    ''' Used only by the save-item handler, which writes every changed table in one UpdateAll call.
    ''' </summary>
    Friend WithEvents TableAdapterManager As AccServerManagerV4.DSet_EListTableAdapters.TableAdapterManager
    Friend WithEvents txt_ExportEntryList As System.Windows.Forms.TextBox
    Friend WithEvents Txt_ImportEntryList As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Lists the entry-list files; the create and delete handlers rebuild it through
    ''' DirListEntryListNew, and the delete handler takes the file name from its selected item.
    ''' </summary>
    Friend WithEvents ListBox3 As System.Windows.Forms.ListBox
    Friend WithEvents DFahrer As System.Windows.Forms.BindingSource
    Friend WithEvents DFahrerTA As AccServerManagerV4.DSet_EListTableAdapters.DFahrerTA
    Friend WithEvents comb_EntryList As System.Windows.Forms.ComboBox
    Friend WithEvents cmb_TeamNew As System.Windows.Forms.Button
    Friend WithEvents DEntryTeamTA As AccServerManagerV4.DSet_EListTableAdapters.DEntryTeamTA
    Friend WithEvents Cmb_DriverEdit As System.Windows.Forms.Button
    ''' <summary>
    ''' Binding source over the ABF_ELFahrer table, which RefreshDB reloads together with the team
    ''' and driver tables.
    ''' </summary>
    Friend WithEvents ABF_ELFahrer As System.Windows.Forms.BindingSource

    '-----------------------------------------------------------------------------------------------------------------
    Private Sub ButtonTest()
        ' The team edit buttons depend on the filtered team view, so they turn on only when the
        ' chosen entry list has at least one team. The new-team button depends on any entry list
        ' existing. If the filter leaves 0 teams, both edit buttons are disabled and lose their
        ' highlight color.
        If DEntryTeam.Count > 0 Then
            Cmb_DriverEdit.Enabled = True
            Cmb_DriverEdit.BackColor = Color.FromArgb(179, 210, 182)
            Cmb_ForceEdit.Enabled = True
            Cmb_ForceEdit.BackColor = Color.FromArgb(179, 210, 182)
        Else
            Cmb_DriverEdit.Enabled = False
            Cmb_DriverEdit.BackColor = Color.Transparent
            Cmb_ForceEdit.Enabled = False
            Cmb_ForceEdit.BackColor = Color.Transparent

        End If
        If DEntrylist.Count > 0 Then
            cmb_TeamNew.Enabled = True
            cmb_TeamNew.BackColor = Color.FromArgb(179, 210, 182)
        Else
            cmb_TeamNew.Enabled = False
            cmb_TeamNew.BackColor = Color.Transparent
        End If

    End Sub
    '-----------------------------------------------------------------------------------------------------------------
    Private Sub DEntrylistBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs)
        ' Validate commits the value still pending in the focused control, and EndEdit moves the
        ' current row into the DataSet. Without these two steps UpdateAll would not see the last
        ' typed change.
        Me.Validate()
        Me.DEntrylist.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DSet_EList)
    End Sub
    '-----------------------------------------------------------------------------------------------------------------
    Private Sub cmb_TeamNew_Click(sender As Object, e As EventArgs) Handles cmb_TeamNew.Click
        ' Opened modally, so this handler returns only after the dialog closes.
        Dialog_NewTeam.ShowDialog()
    End Sub
    '-----------------------------------------------------------------------------------------------------------------
    Private Sub Form_ELVerwaltung_Resize(sender As Object, e As EventArgs) Handles Me.Resize

    End Sub
    '-----------------------------------------------------------------------------------------------------------------
    Sub RefreshDB(EListID As Integer)

        ' The full team table is reloaded and then narrowed by the binding-source filter, so the
        ' DataTable still holds all teams and only the view is limited. For example, EListID 7
        ' gives the filter "ID_EntryList =7".
        Me.DEntryTeamTA.Fill(Me.DSet_EList.DEntryTeam)
        DEntryTeam.Filter = "ID_EntryList =" & CStr(EListID)

        Me.DFahrerTA.Fill(Me.DSet_EList.DFahrer)
        Me.ABF_ELFahrerTA.Fill(Me.DSet_EList.ABF_ELFahrer)

        ' The label counts the filtered view, so it shows the teams of the chosen list, not the
        ' whole table.
        Lab_TeamAnzahl.Text = CStr(DEntryTeam.Count) & " " & My.Resources.Resources_Lang.regteams

        ' Runs last so the button states match the counts after the reload and filter.
        ButtonTest()
    End Sub
    '-----------------------------------------------------------------------------------------------------------------
    Private Sub comb_EntryList_SelectedIndexChanged(sender As Object, e As EventArgs) Handles comb_EntryList.SelectedIndexChanged
        ' CInt of an empty selection (Nothing) gives 0, so RefreshDB then filters for ID_EntryList
        ' 0.
        Dim EListID As Integer = CInt(comb_EntryList.SelectedValue)
        RefreshDB(EListID)
    End Sub
    '-----------------------------------------------------------------------------------------------------------------
    Private Sub Cmb_DriverEdit_Click(sender As Object, e As EventArgs) Handles Cmb_DriverEdit.Click
        Dialog_NewDriver.ShowDialog()
    End Sub
    '-----------------------------------------------------------------------------------------------------------------
    Private Sub Cmb_ELErstellen_Click(sender As Object, e As EventArgs) Handles Cmb_ELErstellen.Click

        ' The source selection is checked first, then the new name. Either empty shows a message
        ' and returns before anything is saved.
        If Comb_ELErstellen.Text = "" Then
            MessageBox.Show(My.Resources.Resources_Lang.entrylistchoise, "Acc-ServerManager")
            Exit Sub
        ElseIf txt_NewEntryLIstName.Text = "" Then
            MessageBox.Show(My.Resources.Resources_Lang.entrylistname, "Acc-ServerManager")
            Exit Sub
        End If

        ' Json_EListeSave runs only after both checks pass. The file list is rebuilt next, and the
        ' name box and the GlobalV.GlobEntrylistEdit flag are reset.
        Call Json_EListeSave()

        Call DirListEntryListNew(ListBox3)

        txt_NewEntryLIstName.Text = ""

        GlobalV.GlobEntrylistEdit = False


    End Sub
    '-----------------------------------------------------------------------------------------------------------------
    Private Sub Cmd_delElisteJson_Click(sender As Object, e As EventArgs) Handles Cmd_delElisteJson.Click

        ' With no selected item there is no file name to build a path from, so the handler stops
        ' here.
        If ListBox3.SelectedItems.Count = 0 Then
            MessageBox.Show(My.Resources.Resources_Lang.nomarkfordelete, "ACC-ServerManager")
            Exit Sub
        End If
        Dim textbox_text = ListBox3.SelectedItem.ToString


        ' Only Yes deletes. No returns at once, so the list is rebuilt only after a delete.
        Select Case MessageBox.Show(My.Resources.Resources_Lang.deletefilemessage_1 & " " & textbox_text & " " & My.Resources.Resources_Lang.deletefilemessage_2, "ACC-ServerManager", MessageBoxButtons.YesNo)
            Case DialogResult.Yes
                ' The path joins GlobalV.GlobPfad, the Eingangslisten folder and the list item
                ' text, e.g. item "race.json" gives GlobPfad\Eingangslisten\race.json. File.Delete
                ' does not throw if the file itself is missing.
                System.IO.File.Delete(GlobalV.GlobPfad & "\Eingangslisten\" & textbox_text)
            Case DialogResult.No
                Exit Sub
        End Select

        Call DirListEntryListNew(ListBox3)

    End Sub
    '-----------------------------------------------------------------------------------------------------------------
    Private Sub Cmd_ElistExport_Click(sender As Object, e As EventArgs) Handles Cmd_ElistExport.Click
        Dim fd As FolderBrowserDialog = New FolderBrowserDialog()

        ' This only records the chosen folder in the text box. The export itself happens in
        ' Cmd_ExportELIste_Click.
        If fd.ShowDialog = DialogResult.OK Then
            txt_ExportEntryList.Text = fd.SelectedPath
        End If

    End Sub
    '-----------------------------------------------------------------------------------------------------------------
    Private Sub Cmd_ExportELIste_Click(sender As Object, e As EventArgs) Handles Cmd_ExportELIste.Click

        ' Export needs both a list name and a target folder, checked in that order.
        If txt_NewEntryLIstName.Text = "" Then
            MessageBox.Show(My.Resources.Resources_Lang.entrylistname, "Acc-ServerManager")
            Exit Sub
        End If

        If txt_ExportEntryList.Text <> "" Then
            ' GlobPfadExport is set from the text box before Json_EListeSave is called.
            GlobPfadExport = txt_ExportEntryList.Text
        Else
            MessageBox.Show(My.Resources.Resources_Lang.settingnoexport, "ACC ServerManager")
            Exit Sub
        End If

        Call Json_EListeSave()

        ' Clearing the box means the next export needs a folder chosen again.
        txt_ExportEntryList.Text = ""

    End Sub
    '-----------------------------------------------------------------------------------------------------------------
    Private Sub Cmd_ImportEList_Click(sender As Object, e As EventArgs) Handles Cmd_ImportEList.Click

        ' The path comes from the text box that Cmd_ElistImport_Click fills.
        If Txt_ImportEntryList.Text = "" Then
            MessageBox.Show(My.Resources.Resources_Lang.choiceimportfile, "ACC ServerManager")
            Exit Sub
        End If

        Dim Datei = Txt_ImportEntryList.Text

        Call Json_EListeLoad(Datei)


        ' After loading, the entry-list table is refilled and RefreshDB reruns for the current
        ' combo selection, so team counts and buttons follow the new data.
        Me.DEntrylistTA.Fill(Me.DSet_EList.DEntrylist)

        Dim EListID As Integer = CInt(comb_EntryList.SelectedValue)
        RefreshDB(EListID)

        Txt_ImportEntryList.Text = ""

    End Sub
    '-----------------------------------------------------------------------------------------------------------------
    Private Sub Cmd_ElistImport_Click(sender As Object, e As EventArgs) Handles Cmd_ElistImport.Click
        Dim fd As OpenFileDialog = New OpenFileDialog()
        ' Filter string format is display text, then pipe, then pattern, so only *.json files are
        ' offered.
        fd.Filter = "JSON|*.json"
        If fd.ShowDialog = DialogResult.OK Then
            Txt_ImportEntryList.Text = fd.FileName
        End If
    End Sub
    '-----------------------------------------------------------------------------------------------------------------
    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        ' The four driver navigation handlers only move DFahrer.Position. MovePrevious at the
        ' first row and MoveNext at the last row leave it unchanged.
        DFahrer.MoveFirst()
    End Sub
    '-----------------------------------------------------------------------------------------------------------------
    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        DFahrer.MovePrevious()
    End Sub
    '-----------------------------------------------------------------------------------------------------------------
    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        DFahrer.MoveNext()
    End Sub
    '-----------------------------------------------------------------------------------------------------------------
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        DFahrer.MoveLast()
    End Sub
    '-----------------------------------------------------------------------------------------------------------------
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click

        ' The limit is checked for editing as well. At the limit the handler still enables cancel
        ' (Button8) and delete (Button9), so a driver can be removed to get below the limit.
        If DFahrer.Count >= GlobDriverCount Then
            MessageBox.Show(My.Resources.Resources_Lang.limitdriver & " (" & CStr(GlobDriverCount) & ") " & My.Resources.Resources_Lang.lizenzdriver1, "ACC-ServerManager")
            Button8.Enabled = True
            Button9.Enabled = True
            Exit Sub
        End If

        Txt_FKurz.Select()
        ' Tag "Edit" makes Txt_SteamID_Leave also run the duplicate Steam ID check while in this
        ' mode.
        Txt_SteamID.Tag = "Edit"
        Txt_SteamID.ReadOnly = False

        Txt_FKurz.ReadOnly = False
        Txt_FVornama.ReadOnly = False
        Txt_FNachnama.ReadOnly = False
        Comb_DNation.Enabled = True

        Button5.Enabled = False
        Button6.Enabled = False
        Button7.Enabled = True
        Button8.Enabled = True
        ' In edit mode delete stays enabled, unlike add mode, because the row already exists in
        ' the table.
        Button9.Enabled = True


    End Sub
    '-----------------------------------------------------------------------------------------------------------------
    ' Neuer Fahrer hinzufügen
    '-----------------------------------------------------------------------------------------------------------------
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click

        ' Example: with GlobDriverCount 20 and 20 rows in DFahrer, the message is shown and no row
        ' is added.
        If DFahrer.Count >= GlobDriverCount Then
            MessageBox.Show(My.Resources.Resources_Lang.limitdriver & " (" & CStr(GlobDriverCount) & ") " & My.Resources.Resources_Lang.lizenzdriver1, "ACC-ServerManager")
            Exit Sub
        End If

        Txt_SteamID.Select()
        Txt_SteamID.Tag = "Edit"
        Txt_SteamID.ReadOnly = False

        Txt_FKurz.ReadOnly = False
        Txt_FVornama.ReadOnly = False
        Txt_FNachnama.ReadOnly = False
        Comb_DNation.Enabled = True

        Button5.Enabled = False
        Button6.Enabled = False
        Button7.Enabled = True
        Button8.Enabled = True
        ' Delete is off in add mode because the pending new row is not stored yet; cancel removes
        ' it instead.
        Button9.Enabled = False

        ' AddNew comes after the fields are unlocked, and the new row becomes the current item
        ' that the bound text boxes edit.
        DFahrer.AddNew()

    End Sub
    '-----------------------------------------------------------------------------------------------------------------
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click

        ' Fill reloads the rows and resets the binding position, so the position is saved first
        ' and restored afterwards to keep the same driver selected.
        Dim position As Integer = DFahrer.Position

        Me.Validate()
        Me.DFahrer.EndEdit()
        Me.DFahrerTA.Update(Me.DSet_EList.DFahrer)
        Me.DFahrerTA.Fill(Me.DSet_EList.DFahrer)
        ' The count label uses the whole driver table, not a filtered view.
        Lab_FahrerAnzahl.Text = CStr(DSet_EList.DFahrer.Count) & " " & My.Resources.Resources_Lang.regdriver

        DFahrer.Position = position

        ' Clearing the tag turns off the duplicate check in Txt_SteamID_Leave until add or edit
        ' mode is entered again.
        Txt_SteamID.Tag = ""
        Txt_SteamID.BackColor = SystemColors.Control
        Txt_SteamID.ReadOnly = True

        Txt_FKurz.ReadOnly = True
        Txt_FVornama.ReadOnly = True
        Txt_FNachnama.ReadOnly = True
        Comb_DNation.Enabled = False

        Button5.Enabled = True
        Button6.Enabled = True
        Button7.Enabled = False
        Button8.Enabled = False
        Button9.Enabled = False

        ' Clears the status text and color that the grid DataError handlers may have set.
        Frm_Main.StatusLabel4.Text = ""
        Frm_Main.StatusLabel4.BackColor = Color.Transparent

    End Sub
    '-----------------------------------------------------------------------------------------------------------------
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click

        ' CancelEdit discards pending changes to the current row. A row just created by AddNew is
        ' removed.
        DFahrer.CancelEdit()

        Txt_SteamID.Tag = ""
        Txt_SteamID.BackColor = SystemColors.Control
        Txt_SteamID.ReadOnly = True

        Txt_FKurz.ReadOnly = True
        Txt_FVornama.ReadOnly = True
        Txt_FNachnama.ReadOnly = True
        Comb_DNation.Enabled = False

        Button5.Enabled = True
        Button6.Enabled = True
        Button7.Enabled = False
        Button8.Enabled = False
        Button9.Enabled = False
    End Sub
    '-----------------------------------------------------------------------------------------------------------------
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click

        ' Only Yes goes on to the team check. No cancels edits, locks the form and returns.
        Dim jnres = MessageBox.Show(My.Resources.Resources_Lang.deletedriver, "ACC ServerManager", MessageBoxButtons.YesNo)
        Select Case jnres

            Case DialogResult.Yes
                Dim rowdfahrer As DSet_EList.DFahrerRow = CType(CType(Me.DFahrer.Current, DataRowView).Row, DSet_EList.DFahrerRow)
                'test if driver in team  ( data will not be deleted )
                Dim dfahrerinteam = FahrerImTeamVorhanden(rowdfahrer.SteamID)
                ' A nonzero result from FahrerImTeamVorhanden blocks the delete; that number is
                ' put into the message and the row stays.
                If dfahrerinteam <> 0 Then
                    MessageBox.Show(My.Resources.Resources_Lang.deletedriver1 & " " & CStr(dfahrerinteam) & " " & My.Resources.Resources_Lang.deletedriver2)
                    Txt_SteamID.Tag = ""
                    Txt_SteamID.BackColor = SystemColors.Control
                    Txt_SteamID.ReadOnly = True

                    Txt_FKurz.ReadOnly = True
                    Txt_FVornama.ReadOnly = True
                    Txt_FNachnama.ReadOnly = True
                    Comb_DNation.Enabled = False

                    Button5.Enabled = True
                    Button6.Enabled = True
                    Button7.Enabled = False
                    Button8.Enabled = False
                    Button9.Enabled = False
                    Exit Sub
                Else
                    ' EndEdit is called before RemoveCurrent so no edit is left open on the row.
                    ' Update then sends the deletion, and Fill reloads the table.
                    Me.DFahrer.EndEdit()
                    Me.DFahrer.RemoveCurrent()
                    Me.DFahrerTA.Update(Me.DSet_EList.DFahrer)
                    Me.DFahrerTA.Fill(Me.DSet_EList.DFahrer)

                End If
            Case DialogResult.No
                Me.DFahrer.CancelEdit()
                Txt_SteamID.Tag = ""
                Txt_SteamID.BackColor = SystemColors.Control
                Txt_SteamID.ReadOnly = True

                Txt_FKurz.ReadOnly = True
                Txt_FVornama.ReadOnly = True
                Txt_FNachnama.ReadOnly = True
                Comb_DNation.Enabled = False

                Button5.Enabled = True
                Button6.Enabled = True
                Button7.Enabled = False
                Button8.Enabled = False
                Button9.Enabled = False
                Exit Sub
        End Select

        ' Reached only after a completed delete, because every other branch exits earlier.
        Lab_FahrerAnzahl.Text = CStr(DSet_EList.DFahrer.Count) & " " & My.Resources.Resources_Lang.regdriver

        Txt_SteamID.Tag = ""
        Txt_SteamID.ReadOnly = True

        Txt_FKurz.ReadOnly = True
        Txt_FVornama.ReadOnly = True
        Txt_FNachnama.ReadOnly = True
        Comb_DNation.Enabled = False

        Button5.Enabled = True
        Button6.Enabled = True
        Button7.Enabled = False
        Button8.Enabled = False
        Button9.Enabled = False

    End Sub
    '-----------------------------------------------------------------------------------------------------------------
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' Entry-list navigation works like the driver buttons, moving DEntrylist.Position without
        ' wrapping at either end.
        DEntrylist.MoveFirst()

    End Sub
    '-----------------------------------------------------------------------------------------------------------------
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        DEntrylist.MovePrevious()
    End Sub
    '-----------------------------------------------------------------------------------------------------------------
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        DEntrylist.MoveNext()
    End Sub
    '-----------------------------------------------------------------------------------------------------------------
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        DEntrylist.MoveLast()
    End Sub
    '-----------------------------------------------------------------------------------------------------------------
    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click

        '------License Limit EListen---------------------
        If DEntrylist.Count >= GlobElisteCount Then
            ' Example: with GlobElisteCount 3 and three entry lists loaded, the message is shown
            ' and no new row is created.
            MessageBox.Show(My.Resources.Resources_Lang.limitentrylist & " " & CStr(GlobElisteCount) & "  " & My.Resources.Resources_Lang.lizenzentrylist)
            Exit Sub
        End If

        DEntrylist.AddNew()
        Txt_EName.ReadOnly = False
        Txt_EBeschreibung.ReadOnly = False
        Chb_ForceEL.Enabled = True
        Button14.Enabled = False
        Button15.Enabled = False
        Button16.Enabled = True
        Button17.Enabled = True
        ' Delete is disabled while a new, unsaved entry list is pending.
        Button18.Enabled = False
    End Sub
    '-----------------------------------------------------------------------------------------------------------------
    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        'Neue Eingangslist speichern
        Dim position As Integer = DEntrylist.Position

        ' Same order as the driver save: commit the control value, end the row edit, write,
        ' reload, then restore the position that Fill reset.
        Me.Validate()
        Me.DEntrylist.EndEdit()
        Me.DEntrylistTA.Update(Me.DSet_EList.DEntrylist)
        Me.DEntrylistTA.Fill(Me.DSet_EList.DEntrylist)

        DEntrylist.Position = position

        Txt_EName.ReadOnly = True
        Txt_EBeschreibung.ReadOnly = True
        Chb_ForceEL.Enabled = False
        Button14.Enabled = True
        Button15.Enabled = True
        Button16.Enabled = False
        Button17.Enabled = False
        Button18.Enabled = False
    End Sub
    '-----------------------------------------------------------------------------------------------------------------
    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        ' Discards pending edits to the current entry list, or drops the row created by Button14.
        DEntrylist.CancelEdit()
        Txt_EName.ReadOnly = True
        Txt_EBeschreibung.ReadOnly = True
        Chb_ForceEL.Enabled = False
        Button14.Enabled = True
        Button15.Enabled = True
        Button16.Enabled = False
        Button17.Enabled = False
        Button18.Enabled = False
    End Sub
    '-----------------------------------------------------------------------------------------------------------------
    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click

        ' The ID is read from the current row before any removal, because RemoveCurrent moves the
        ' current item elsewhere.
        Dim rowEList As DSet_EList.DEntrylistRow = CType(CType(Me.DEntrylist.Current, DataRowView).Row, DSet_EList.DEntrylistRow)
        Dim EListid As Integer = rowEList.ID

        ' A nonzero TestTeamVorhanden result selects the confirmation text deletentrylist3 and the
        ' path through EListRekursivDelete. Zero selects deletentrylist4 and a plain row delete.
        If TestTeamVorhanden(EListid) <> 0 Then
            Dim jnres = MessageBox.Show(My.Resources.Resources_Lang.deletentrylist3, "ACC ServerManager", MessageBoxButtons.YesNo)
            Select Case jnres

                Case DialogResult.Yes
                    ' EListRekursivDelete runs with the saved ID before the entry-list row itself
                    ' is removed and written back.
                    EListRekursivDelete(EListid)
                    DEntrylist.EndEdit()
                    DEntrylist.RemoveCurrent()
                    DEntrylistTA.Update(Me.DSet_EList.DEntrylist)
                    DEntrylistTA.Fill(Me.DSet_EList.DEntrylist)

                    Txt_EName.ReadOnly = True
                    Txt_EBeschreibung.ReadOnly = True
                    Chb_ForceEL.Enabled = False
                    Button14.Enabled = True
                    Button15.Enabled = True
                    Button16.Enabled = False
                    Button17.Enabled = False
                    Button18.Enabled = False
                    Exit Sub
                Case DialogResult.No
                    Txt_EName.ReadOnly = True
                    Txt_EBeschreibung.ReadOnly = True
                    Chb_ForceEL.Enabled = False
                    Button14.Enabled = True
                    Button15.Enabled = True
                    Button16.Enabled = False
                    Button17.Enabled = False
                    Button18.Enabled = False
                    Exit Sub
            End Select
        Else
            ' No locks the form and returns. Yes deletes the row and falls through to the shared
            ' lock-up code at the end.
            Dim jnres = MessageBox.Show(My.Resources.Resources_Lang.deletentrylist4, "ACC ServerManager", MessageBoxButtons.YesNo)
            Select Case jnres

                Case DialogResult.No
                    Txt_EName.ReadOnly = True
                    Txt_EBeschreibung.ReadOnly = True
                    Chb_ForceEL.Enabled = False
                    Button14.Enabled = True
                    Button15.Enabled = True
                    Button16.Enabled = False
                    Button17.Enabled = False
                    Button18.Enabled = False
                    Exit Sub

                Case DialogResult.Yes
                    DEntrylist.EndEdit()
                    DEntrylist.RemoveCurrent()
                    DEntrylistTA.Update(Me.DSet_EList.DEntrylist)
                    DEntrylistTA.Fill(Me.DSet_EList.DEntrylist)
            End Select

        End If

        ' Reached only from the no-team Yes path; every other branch has already exited.
        Txt_EName.ReadOnly = True
        Txt_EBeschreibung.ReadOnly = True
        Chb_ForceEL.Enabled = False
        Button14.Enabled = True
        Button15.Enabled = True
        Button16.Enabled = False
        Button17.Enabled = False
        Button18.Enabled = False

    End Sub
    '-----------------------------------------------------------------------------------------------------------------
    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click

        '------License Limit EListen---------------------
        If DEntrylist.Count >= GlobElisteCount Then
            MessageBox.Show(My.Resources.Resources_Lang.limitentrylist & " " & CStr(GlobElisteCount) & "  " & My.Resources.Resources_Lang.lizenzentrylist)
            Button17.Enabled = True
            Button18.Enabled = True
            Exit Sub
        End If

        Txt_EName.ReadOnly = False
        Txt_EBeschreibung.ReadOnly = False
        Chb_ForceEL.Enabled = True
        Button14.Enabled = False
        Button15.Enabled = False
        Button16.Enabled = True
        Button17.Enabled = True
        ' Unlike add mode, delete stays enabled because the row already exists.
        Button18.Enabled = True
    End Sub
    '-----------------------------------------------------------------------------------------------------------------
    Private Sub Txt_SteamID_Leave(sender As Object, e As EventArgs) Handles Txt_SteamID.Leave
        Dim SteamID = Txt_SteamID.Text
        ' Test2SteamID returns a code: 1 and 2 each show their own message and mark the box
        ' orange. Any other value goes on to the duplicate check.
        Dim resSteam = Test2SteamID(SteamID)
        Select Case resSteam

            Case 1
                MessageBox.Show(My.Resources.Resources_Lang.steamiderror1, "ACC ServerManager")
                Txt_SteamID.BackColor = Color.Orange

                Exit Sub
            Case 2
                MessageBox.Show(My.Resources.Resources_Lang.steamiderror2, "ACC ServerManager")
                Txt_SteamID.BackColor = Color.Orange
                Exit Sub
            Case Else

        End Select


        ' VB's And evaluates both sides, so TestSteamID runs on every leave. Its result only
        ' counts while Tag is "Edit", the add or edit mode set by Button5 and Button6.
        If TestSteamID(SteamID) <> 0 And Txt_SteamID.Tag = "Edit" Then
            MessageBox.Show(My.Resources.Resources_Lang.steamidif, "ACC ServerManager")
            Txt_SteamID.BackColor = Color.Orange

            Exit Sub

        End If
        ' The normal color is restored only when every check passes; a failed check leaves the box
        ' orange.
        Txt_SteamID.BackColor = System.Drawing.SystemColors.Window

    End Sub
    '-----------------------------------------------------------------------------------------------------------------
    Private Sub Comb_TeilnehmerEL_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Comb_TeilnehmerEL.SelectedIndexChanged


    End Sub
    '-----------------------------------------------------------------------------------------------------------------
    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click

        ' The participant query takes the entry-list ID as a parameter and loads only when this
        ' button is pressed, not when the combo changes.
        Dim EListID As Integer = CInt(Comb_TeilnehmerEL.SelectedValue)
        Me.ABF_TeilnehmerTA.Fill(Me.DSet_EList.ABF_Teilnehmer, EListID)

    End Sub
    '-----------------------------------------------------------------------------------------------------------------
    Private Sub Comb_ELErstellen_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Comb_ELErstellen.SelectedIndexChanged

    End Sub

    Private Sub Cmb_TextCopie_Click(sender As Object, e As EventArgs) Handles Cmb_TextCopie.Click
        ' Copies the chosen list name into the name box, which satisfies the empty-name check of
        ' the create and export handlers.
        txt_NewEntryLIstName.Text = Comb_ELErstellen.Text
    End Sub

    Private Sub DFahrerDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles DFahrerDataGridView.DataError
        ' Handling DataError stops the grid from showing its default error dialog; the message
        ' goes to the main form's status label instead, which the driver save clears.
        Frm_Main.StatusLabel4.Text = My.Resources.Resources_Lang.errordrivertable
        Frm_Main.StatusLabel4.BackColor = Color.Orange
    End Sub

    Private Sub Cmb_ForceEdit_Click(sender As Object, e As EventArgs) Handles Cmb_ForceEdit.Click
        ' Commits team grid edits and writes them. The binding-source filter stays in place after
        ' Fill, so the view stays on the chosen entry list.
        DEntryTeam.EndEdit()
        DEntryTeamTA.Update(Me.DSet_EList.DEntryTeam)
        DEntryTeamTA.Fill(Me.DSet_EList.DEntryTeam)
    End Sub

    Private Sub DEntrylistDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles DEntrylistDataGridView.DataError
        ' Reports entry-list grid data errors through the same status label and orange color as
        ' the driver grid.
        Frm_Main.StatusLabel4.Text = My.Resources.Resources_Lang.errorentrylistable
        Frm_Main.StatusLabel4.BackColor = Color.Orange
    End Sub

    Private Sub DEntryTeamDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles DEntryTeamDataGridView.DataError
        ' Team grid data errors use the same status-label reporting.
        Frm_Main.StatusLabel4.Text = My.Resources.Resources_Lang.errorteamstable
        Frm_Main.StatusLabel4.BackColor = Color.Orange
    End Sub

    Private Sub ABF_FahrerDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles ABF_FahrerDataGridView.DataError
        ' Errors in the team-driver grid are shown in the same status label.
        Frm_Main.StatusLabel4.Text = My.Resources.Resources_Lang.errorteamsdrivertable
        Frm_Main.StatusLabel4.BackColor = Color.Orange
    End Sub

    Private Sub DataGridView1_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError
        ' Errors in the participant grid filled by Button19 are shown in the same status label.
        Frm_Main.StatusLabel4.Text = My.Resources.Resources_Lang.errorteilnehmertabelle
        Frm_Main.StatusLabel4.BackColor = Color.Orange
    End Sub
End Class
End Namespace
