' Manages entry lists, drivers and teams on one form, all held in the DataSet DSet_EList and
' edited through the binding sources DFahrer, DEntrylist and DEntryTeam. Load fills every table
' first, then filters the team view to the entry list chosen in comb_EntryList, and RefreshDB
' repeats that refill-then-filter step whenever the selection changes or a file is imported.
' Drivers (Button5–Button9) and entry lists (Button14–Button18) follow the same cycle: a New or
' Edit button unlocks the fields, then Save writes through the table adapter and reloads, while
' Cancel or Delete restores the locked state. Txt_SteamID.Tag carries the "Edit" flag that turns
' on the duplicate Steam ID check. Entry-list JSON files are saved, imported, exported or deleted
' in the Eingangslisten folder under GlobalV.GlobPfad.
Imports AccServerManagerVX
Imports System.ComponentModel
Imports System.Windows.Forms


Namespace AccServerManagerVX
Partial Public Class Form_ELVerwaltung
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Every table is filled before anything reads SelectedValue or builds a filter, so the
    ''' entry-list combo already has rows to select from and the team filter applies to loaded data.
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

        ' SELId is read after DEntrylist is filled, so it holds the first bound entry list's ID
        ' rather than an empty selection.
        SELId = comb_EntryList.SelectedValue

        DEntryTeamTA.Fill(DSet_EList.DEntryTeam)
        ' The filter is built by concatenation, so an SELId of 7 gives "ID_EntryList =7". Only
        ' teams of that entry list remain in the view, and the counts and ButtonTest below see
        ' only those.
        DEntryTeam.Filter = "ID_EntryList =" & SELId
        DEntryTeam.Sort = "Teamname ASC"

        ' The team label counts the filtered view, but the driver label counts the whole DFahrer
        ' table, because drivers are not tied to one entry list here.
        Lab_TeamAnzahl.Text = DEntryTeam.Count & " " & My.Resources.Resources_Lang.regteams
        Lab_FahrerAnzahl.Text = DSet_EList.DFahrer.Count & " " & My.Resources.Resources_Lang.regdriver


        ' The grid columns are taken by position (indexes 2 to 9, the third to tenth columns).
        ' Reordering the grid's columns changes which fields the licence rules below lock.
        Dim Spalte3 As DataGridViewColumn = DEntryTeamDataGridView.Columns.Item(2)
        Dim Spalte4 As DataGridViewColumn = DEntryTeamDataGridView.Columns.Item(3)
        Dim Spalte5 As DataGridViewColumn = DEntryTeamDataGridView.Columns.Item(4)
        Dim Spalte6 As DataGridViewColumn = DEntryTeamDataGridView.Columns.Item(5)
        Dim Spalte7 As DataGridViewColumn = DEntryTeamDataGridView.Columns.Item(6)
        Dim Spalte8 As DataGridViewColumn = DEntryTeamDataGridView.Columns.Item(7)
        Dim Spalte9 As DataGridViewColumn = DEntryTeamDataGridView.Columns.Item(8)
        Dim Spalte10 As DataGridViewColumn = DEntryTeamDataGridView.Columns.Item(9)
        ' The licence string is matched exactly. "Professional" leaves the fourth and the eighth
        ' to tenth columns editable. "Premium" leaves all eight editable. Any other value,
        ' including an empty one, locks all eight and hides GroupBox4.
        Select Case GlobalV.GlobLizenzVersion
            Case "Professional"
                Spalte3.ReadOnly = True
                Spalte4.ReadOnly = False
                Spalte5.ReadOnly = True
                Spalte6.ReadOnly = True
                Spalte7.ReadOnly = True
                Spalte8.ReadOnly = False
                Spalte9.ReadOnly = False
                Spalte10.ReadOnly = False
                GroupBox4.Visible = True

            Case "Premium"
                Spalte3.ReadOnly = False
                Spalte4.ReadOnly = False
                Spalte5.ReadOnly = False
                Spalte6.ReadOnly = False
                Spalte7.ReadOnly = False
                Spalte8.ReadOnly = False
                Spalte9.ReadOnly = False
                Spalte10.ReadOnly = False
                GroupBox4.Visible = True
            Case Else
                Spalte3.ReadOnly = True
                Spalte4.ReadOnly = True
                Spalte5.ReadOnly = True
                Spalte6.ReadOnly = True
                Spalte7.ReadOnly = True
                Spalte8.ReadOnly = True
                Spalte9.ReadOnly = True
                Spalte10.ReadOnly = True
                GroupBox4.Visible = False
        End Select
        ' ButtonTest runs after the team filter is set, so the edit buttons depend on the teams of
        ' the selected entry list only.
        ButtonTest()
        DirListEntryListNew(ListBox3)

        DFahrerDataGridView.Select()
        ' Starting state of both edit cycles: Button5/Button6 and Button14/Button15 (new and edit)
        ' are enabled, while save, cancel and delete stay disabled until one of them is pressed.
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
        ' The grid DataError handlers turn this label orange, so it is cleared here and again on
        ' close and on driver save.
        Frm_Main.StatusLabel4.Text = ""
        Frm_Main.StatusLabel4.BackColor = Color.Transparent

        comb_EntryList.Text = "" 'steht hier und muss stehen
        Txt_SteamID.BackColor = Control.DefaultBackColor

        ' Tooltips follow the global setting each time the form loads; changing the setting while
        ' the form is open has no effect until the next load.
        If GlobalV.GlobToolTipSet = True Then
            ToolTip1.Active = True
        Else
            ToolTip1.Active = False
        End If


    End Sub

    ''' <summary>
    ''' Clears any grid error text this form left on the main form's status label, so it does not
    ''' outlive the form.
    ''' </summary>
    Private Sub Form_ELVerwaltung_Closing(sender As Object, e As CancelEventArgs) Handles Me.Closing

        Frm_Main.StatusLabel4.Text = ""
        Frm_Main.StatusLabel4.BackColor = Color.Transparent


    End Sub

    ''' <summary>
    ''' Enables the driver and force edit buttons, tinted, only when the filtered team view has
    ''' rows. The new-team button depends on DEntrylist having rows. Disabled buttons fall back to a
    ''' transparent background.
    ''' </summary>
    Private Sub ButtonTest()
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


    ''' <summary>
    ''' Validate pushes the focused control's pending value into its binding, EndEdit commits the
    ''' current row, and UpdateAll then writes changes of every DSet_EList table through the adapter
    ''' manager.
    ''' </summary>
    Private Sub DEntrylistBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs)
        Validate()
        DEntrylist.EndEdit()
        TableAdapterManager.UpdateAll(DSet_EList)
    End Sub

    Private Sub cmb_TeamNew_Click(sender As Object, e As EventArgs) Handles cmb_TeamNew.Click
        Dialog_NewTeam.ShowDialog()

    End Sub
    Private Sub Form_ELVerwaltung_Resize(sender As Object, e As EventArgs) Handles Me.Resize


    End Sub

    ''' <summary>
    ''' Refills the teams, then reapplies the filter for EListID; the "Teamname ASC" sort set on
    ''' load stays on the binding source. Drivers and ABF_ELFahrer are also reloaded, but DEntrylist
    ''' and the driver count label are not. ButtonTest runs last so button states match the new team
    ''' count.
    ''' </summary>
    Public Sub RefreshDB(EListID As Integer)
        DEntryTeamTA.Fill(DSet_EList.DEntryTeam)
        DEntryTeam.Filter = "ID_EntryList =" & EListID
        DFahrerTA.Fill(DSet_EList.DFahrer)

        ABF_ELFahrerTA.Fill(DSet_EList.ABF_ELFahrer)
        Lab_TeamAnzahl.Text = DEntryTeam.Count & " " & My.Resources.Resources_Lang.regteams

        ButtonTest()

    End Sub

    Private Sub comb_EntryList_SelectedIndexChanged(sender As Object, e As EventArgs) Handles comb_EntryList.SelectedIndexChanged
        Dim EListID As Integer
        ' SelectedValue is an Object, and an empty selection converts to 0, which gives the filter
        ' "ID_EntryList =0".
        EListID = comb_EntryList.SelectedValue
        RefreshDB(EListID)

    End Sub

    Private Sub Cmb_DriverEdit_Click(sender As Object, e As EventArgs) Handles Cmb_DriverEdit.Click
        Dialog_NewDriver.ShowDialog()
    End Sub

    ''' <summary>
    ''' A name or selection made only of spaces passes both checks below, because they compare
    ''' against "" only.
    ''' </summary>
    Private Sub Cmb_ELErstellen_Click(sender As Object, e As EventArgs) Handles Cmb_ELErstellen.Click
        ' Any exception is shown in a message. The file list, the name box and
        ' GlobEntrylistEdit are then left as they were.
        Try

            If Comb_ELErstellen.Text = "" Then
                MessageBox.Show(My.Resources.Resources_Lang.entrylistchoise, "Acc-ServerManager")
                Exit Sub
            End If
            If txt_NewEntryLIstName.Text = "" Then
                MessageBox.Show(My.Resources.Resources_Lang.entrylistname, "Acc-ServerManager")
                Exit Sub
            End If

            ' This save runs with GlobPfadExport as it stands; the export handler sets that field
            ' only around its own call and clears it afterwards.
            Json_EListeSave()

            DirListEntryListNew(ListBox3)
            txt_NewEntryLIstName.Text = ""
            GlobEntrylistEdit = False
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Acc-ServerManager")
        End Try
    End Sub

    ''' <summary>
    ''' With Yes the path is GlobPfad &amp; "\Eingangslisten\" &amp; item, so an item "race.json" is
    ''' deleted from that subfolder. IO.File.Delete does not throw when the file is already gone.
    ''' ListBox3 is reloaded only after Yes.
    ''' </summary>
    Private Sub Cmd_delElisteJson_Click(sender As Object, e As EventArgs) Handles Cmd_delElisteJson.Click
        If ListBox3.SelectedItems.Count = 0 Then
            MessageBox.Show(My.Resources.Resources_Lang.nomarkfordelete, "ACC-ServerManager")
            Exit Sub
        End If
        Dim delfilename As String = ListBox3.SelectedItem.ToString
        Select Case MessageBox.Show(My.Resources.Resources_Lang.deletefilemessage_1 & " " & delfilename & " " & My.Resources.Resources_Lang.deletefilemessage_2, "ACC-ServerManager", MessageBoxButtons.YesNo)
            Case DialogResult.Yes
                IO.File.Delete(GlobalV.GlobPfad & "\Eingangslisten\" & delfilename)
            Case DialogResult.No
                Exit Sub
        End Select

        DirListEntryListNew(ListBox3)

    End Sub

    Private Sub Cmd_ElistExport_Click(sender As Object, e As EventArgs) Handles Cmd_ElistExport.Click
        ' Only fills the export folder box; cancelling the dialog keeps the previous text.
        Dim FBD As New FolderBrowserDialog
        If FBD.ShowDialog = DialogResult.OK Then
            txt_ExportEntryList.Text = FBD.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' There is no Try block here, unlike Cmb_ELErstellen, so an exception from the save leaves
    ''' GlobPfadExport set and the folder box filled.
    ''' </summary>
    Private Sub Cmd_ExportELIste_Click(sender As Object, e As EventArgs) Handles Cmd_ExportELIste.Click


        If txt_NewEntryLIstName.Text = "" Then
            MessageBox.Show(My.Resources.Resources_Lang.entrylistname, "Acc-ServerManager")
            Exit Sub
        End If
        If txt_ExportEntryList.Text <> "" Then
            ' GlobPfadExport holds the chosen folder only for the duration of the save below and
            ' is cleared right after it.
            GlobPfadExport = txt_ExportEntryList.Text
        Else
            MessageBox.Show(My.Resources.Resources_Lang.settingnoexport, "ACC ServerManager")
            Exit Sub
        End If
        Json_EListeSave()
        GlobPfadExport = ""
        txt_ExportEntryList.Text = ""
    End Sub

    Private Sub Cmd_ImportEList_Click(sender As Object, e As EventArgs) Handles Cmd_ImportEList.Click
        If Txt_ImportEntryList.Text = "" Then
            MessageBox.Show(My.Resources.Resources_Lang.choiceimportfile, "ACC ServerManager")
            Exit Sub
        End If

        Dim fname As String = Txt_ImportEntryList.Text

        ' After loading the file, DEntrylist is refilled before SelectedValue is read, so
        ' RefreshDB uses the combo's selection over the refreshed entry lists.
        Json_EListeLoad(fname)
        DEntrylistTA.Fill(DSet_EList.DEntrylist)
        Dim EListID As Integer
        EListID = comb_EntryList.SelectedValue
        RefreshDB(EListID)

        Txt_ImportEntryList.Text = ""
    End Sub

    Private Sub Cmd_ElistImport_Click(sender As Object, e As EventArgs) Handles Cmd_ElistImport.Click
        Dim OFD As New OpenFileDialog
        ' Only the JSON filter is offered, so the dialog lists .json files.
        OFD.Filter = "JSON|*.json"

        If OFD.ShowDialog = DialogResult.OK Then
            Txt_ImportEntryList.Text = OFD.FileName
        End If
    End Sub


    ''' <summary>
    ''' Button13, Button12, Button11 and Button10 move the driver binding to the first, previous,
    ''' next and last row.
    ''' </summary>
    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        DFahrer.MoveFirst()
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        DFahrer.MovePrevious()
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        DFahrer.MoveNext()
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click

        DFahrer.MoveLast()
    End Sub

    ''' <summary>
    ''' Editing is blocked as well as adding once DFahrer.Count reaches GlobDriverCount. With a
    ''' limit of 20 and 20 drivers, the message shows "(20)", the fields stay read-only, and only
    ''' Cancel (Button8) and Delete (Button9) are enabled, so the user can delete a driver to get
    ''' below the limit.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click

        If DFahrer.Count >= GlobDriverCount Then
            MessageBox.Show(My.Resources.Resources_Lang.limitdriver & " (" & GlobDriverCount & ") " & My.Resources.Resources_Lang.lizenzdriver1, "ACC-ServerManager")
            Button8.Enabled = True
            Button9.Enabled = True
            Exit Sub
        Else

            Txt_FKurz.Select()
            ' Setting Tag to "Edit" turns on the duplicate Steam ID check in Txt_SteamID_Leave
            ' until Save, Cancel or Delete clears it.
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
            Button9.Enabled = True


        End If
    End Sub

    ''' <summary>
    ''' The new-driver path enables Save and Cancel but keeps Delete (Button9) disabled, because the
    ''' pending new row can only be saved or cancelled.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click

        If DFahrer.Count >= GlobDriverCount Then
            MessageBox.Show(My.Resources.Resources_Lang.limitdriver & " (" & GlobDriverCount & ") " & My.Resources.Resources_Lang.lizenzdriver1, "ACC-ServerManager")
            Exit Sub
        Else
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
            Button9.Enabled = False

            ' AddNew comes after the fields are unlocked, so the bound text boxes switch to the
            ' empty new row while already editable.
            DFahrer.AddNew()
            DFahrer.Position = DFahrer.Count - 1   ' Mono's AddNew leaves the position on the old row

        End If
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Dim rowI As Integer
        ' The position is saved as an index before the reload. After Fill the same index is
        ' restored, which points to the same record only if the reloaded row order matches; a new
        ' row at index 5 comes back as whatever row is fifth after the reload.
        rowI = DFahrer.Position
        Validate()
        DFahrer.EndEdit()
        ' Update writes the DFahrer table's pending inserts, edits and deletions, and Fill then
        ' reloads the rows from the database.
        DFahrerTA.Update(DSet_EList.DFahrer)
        DFahrerTA.Fill(DSet_EList.DFahrer)

        Lab_FahrerAnzahl.Text = DSet_EList.DFahrer.Count & " " & My.Resources.Resources_Lang.regdriver

        DFahrer.Position = rowI


        Txt_SteamID.Tag = ""
        Txt_SteamID.BackColor = Control.DefaultBackColor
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

        Frm_Main.StatusLabel4.Text = ""
        Frm_Main.StatusLabel4.BackColor = Color.Transparent

    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        ' CancelEdit throws away the current row's pending changes, and for a row started with
        ' AddNew it removes that row again.
        DFahrer.CancelEdit()
        Txt_SteamID.Tag = ""
        Txt_SteamID.BackColor = Control.DefaultBackColor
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

    ''' <summary>
    ''' Confirmation comes first. With Yes, the current driver's SteamID is checked with
    ''' FahrerImTeamVorhanden; a nonzero result is shown in the message and stops the deletion. With
    ''' No, the pending edit is cancelled like Button8.
    ''' </summary>
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click

        Select Case MessageBox.Show(My.Resources.Resources_Lang.deletedriver, "ACC ServerManager", MessageBoxButtons.YesNo)
            Case DialogResult.Yes

                Dim SteamID As String
                ' The row is reached through the current DataRowView and cast to the typed
                ' DFahrerRow to read its SteamID column.
                SteamID = DirectCast(DirectCast(DFahrer.Current, DataRowView).Row, DSet_EList.DFahrerRow).SteamID
                Dim TN As Integer
                TN = FahrerImTeamVorhanden(SteamID)
                If TN <> 0 Then
                    MessageBox.Show(My.Resources.Resources_Lang.deletedriver1 & " " & TN &
                                    " " & My.Resources.Resources_Lang.deletedriver2)
                    Txt_SteamID.Tag = ""
                    Txt_SteamID.BackColor = Control.DefaultBackColor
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
                End If

                ' EndEdit commits any pending edit before RemoveCurrent marks the row deleted;
                ' Update then sends that deletion to the database and Fill reloads.
                DFahrer.EndEdit()
                DFahrer.RemoveCurrent()
                DFahrerTA.Update(DSet_EList.DFahrer)
                DFahrerTA.Fill(DSet_EList.DFahrer)
            Case DialogResult.No
                DFahrer.CancelEdit()
                Txt_SteamID.Tag = ""
                Txt_SteamID.BackColor = Control.DefaultBackColor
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
        ' Reached only after a Yes without team links, so the count label reflects the reloaded
        ' table after the delete.
        Lab_FahrerAnzahl.Text = DSet_EList.DFahrer.Count & " " & My.Resources.Resources_Lang.regdriver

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

    '----------------
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' Button4, Button3, Button2 and Button1 move the entry-list binding to the first,
        ' previous, next and last row.
        DEntrylist.MoveFirst()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        DEntrylist.MovePrevious()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        DEntrylist.MoveNext()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        DEntrylist.MoveLast()
    End Sub


    ''' <summary>
    ''' Adding stops once DEntrylist.Count reaches GlobElisteCount. Below the limit a new row is
    ''' added, the name, description and force box unlock, and only Save (Button16) and Cancel
    ''' (Button17) are enabled.
    ''' </summary>
    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        If DEntrylist.Count >= GlobElisteCount Then

            MessageBox.Show(My.Resources.Resources_Lang.limitentrylist & " " & GlobElisteCount & "  " & My.Resources.Resources_Lang.lizenzentrylist)
            Exit Sub
        Else
            DEntrylist.AddNew()
            DEntrylist.Position = DEntrylist.Count - 1   ' Mono's AddNew leaves the position on the old row


            Txt_EName.ReadOnly = False
            Txt_EBeschreibung.ReadOnly = False
            Chb_ForceEL.Enabled = True


            Button14.Enabled = False
            Button15.Enabled = False
            Button16.Enabled = True
            Button17.Enabled = True
            Button18.Enabled = False
        End If
    End Sub

    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        Dim rowI As Integer
        ' Same save pattern as the driver save: remember the index, commit, write, reload, then
        ' restore the index.
        rowI = DEntrylist.Position
        Validate()
        DEntrylist.EndEdit()
        DEntrylistTA.Update(DSet_EList.DEntrylist)
        DEntrylistTA.Fill(DSet_EList.DEntrylist)
        DEntrylist.Position = rowI


        Txt_EName.ReadOnly = True
        Txt_EBeschreibung.ReadOnly = True
        Chb_ForceEL.Enabled = False

        Button14.Enabled = True
        Button15.Enabled = True
        Button16.Enabled = False
        Button17.Enabled = False
        Button18.Enabled = False
    End Sub

    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        ' Cancels the pending edit, or removes a row started by Button14, then relocks the fields.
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

    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click

        Dim ELID As Integer
        ' The ID is read before any deletion, because the current row is gone after RemoveCurrent.
        ELID = DirectCast(DirectCast(DEntrylist.Current, DataRowView).Row, DSet_EList.DEntrylistRow).ID

        ' A nonzero TestTeamVorhanden result selects the deletentrylist3 prompt, where Yes calls
        ' EListRekursivDelete(ELID) before the entry list row itself is removed and written.
        ' Otherwise the plain deletentrylist4 prompt removes only the row. Neither path calls
        ' RefreshDB, so the team view keeps its old rows until the selection changes.
        If TestTeamVorhanden(ELID) <> 0 Then
            Select Case MessageBox.Show(My.Resources.Resources_Lang.deletentrylist3, "ACC ServerManager", MessageBoxButtons.YesNo)
                Case DialogResult.Yes
                    EListRekursivDelete(ELID)
                    DEntrylist.EndEdit()
                    DEntrylist.RemoveCurrent()
                    DEntrylistTA.Update(DSet_EList.DEntrylist)
                    DEntrylistTA.Fill(DSet_EList.DEntrylist)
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
            Select Case MessageBox.Show(My.Resources.Resources_Lang.deletentrylist4, "ACC ServerManager", MessageBoxButtons.YesNo)
                Case DialogResult.Yes
                    DEntrylist.EndEdit()
                    DEntrylist.RemoveCurrent()
                    DEntrylistTA.Update(DSet_EList.DEntrylist)
                    DEntrylistTA.Fill(DSet_EList.DEntrylist)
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

        End If
        Txt_EName.ReadOnly = True
        Txt_EBeschreibung.ReadOnly = True
        Chb_ForceEL.Enabled = False

        Button14.Enabled = True
        Button15.Enabled = True
        Button16.Enabled = False
        Button17.Enabled = False
        Button18.Enabled = False

    End Sub

    ''' <summary>
    ''' Like Button6, editing is refused once the entry-list limit is reached; then only Cancel and
    ''' Delete are enabled, so deleting one brings the count below the limit. Below the limit,
    ''' Delete (Button18) is also offered.
    ''' </summary>
    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        If DEntrylist.Count >= GlobElisteCount Then
            MessageBox.Show(My.Resources.Resources_Lang.limitentrylist & " " & GlobElisteCount & "  " & My.Resources.Resources_Lang.lizenzentrylist)
            Button17.Enabled = True
            Button18.Enabled = True
            Exit Sub
        Else
            Txt_EName.ReadOnly = False
            Txt_EBeschreibung.ReadOnly = False
            Chb_ForceEL.Enabled = True

            Button14.Enabled = False
            Button15.Enabled = False
            Button16.Enabled = True
            Button17.Enabled = True
            Button18.Enabled = True
        End If


    End Sub

    Private Sub Txt_SteamID_Leave(sender As Object, e As EventArgs) Handles Txt_SteamID.Leave
        Dim SteamID As String
        SteamID = Txt_SteamID.Text
        ' Test2SteamID returns a tuple. A nonzero Item2 replaces the box text with Item1, and a
        ' nonzero Item3 shows the error and exits before the duplicate check, leaving the box
        ' orange.
        Dim Rueck As (String, Integer, Integer) = Test2SteamID(SteamID)

        If Rueck.Item2 <> 0 Then Txt_SteamID.Text = Rueck.Item1

        If Rueck.Item3 <> 0 Then
            MessageBox.Show(My.Resources.Resources_Lang.steamiderror2, "ACC ServerManager")
            Txt_SteamID.BackColor = Color.Orange
            Exit Sub
        End If

        ' The duplicate check uses the box text, including any corrected Item1 written back above.
        ' Because the operator is And rather than AndAlso, TestSteamID runs even when the Tag is
        ' not "Edit". Duplicates only block while Button5 or Button6 has set the Tag to "Edit".
        If TestSteamID(Txt_SteamID.Text) <> 0 And Txt_SteamID.Tag = "Edit" Then
            MessageBox.Show(My.Resources.Resources_Lang.steamidif, "ACC ServerManager")
            Txt_SteamID.BackColor = Color.Orange
            Exit Sub
        Else
            ' The Window color marks a value that passed, which also clears an orange mark left by
            ' an earlier failed check.
            Txt_SteamID.BackColor = SystemColors.Window
        End If
    End Sub


    '---------------
    Private Sub Comb_TeilnehmerEL_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Comb_TeilnehmerEL.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' ABF_Teilnehmer is loaded only on this button, with the combo's value as the query parameter;
    ''' changing the combo alone loads nothing.
    ''' </summary>
    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click
        Dim New_EListeID As Integer = Comb_TeilnehmerEL.SelectedValue

        ABF_TeilnehmerTA.Fill(DSet_EList.ABF_Teilnehmer, New_EListeID)
    End Sub

    Private Sub Comb_ELErstellen_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Comb_ELErstellen.SelectedIndexChanged

    End Sub

    Private Sub Cmb_TextCopie_Click(sender As Object, e As EventArgs) Handles Cmb_TextCopie.Click
        ' Setting Text in code does not raise KeyPress, so characters outside the name filter
        ' below can enter the box this way.
        txt_NewEntryLIstName.Text = Comb_ELErstellen.Text
    End Sub

    ''' <summary>
    ''' Handling DataError suppresses the grid's default error dialog. Instead, a table-specific
    ''' message shows in orange on the main form's status label, and the same pattern is used for
    ''' the other four grids below.
    ''' </summary>
    Private Sub DFahrerDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles DFahrerDataGridView.DataError
        Frm_Main.StatusLabel4.Text = My.Resources.Resources_Lang.errordrivertable
        Frm_Main.StatusLabel4.BackColor = Color.Orange
    End Sub

    Private Sub Cmb_ForceEdit_Click(sender As Object, e As EventArgs) Handles Cmb_ForceEdit.Click
        ' Commits the team grid's current edit, writes DEntryTeam and reloads it. The
        ' "ID_EntryList" filter stays on the binding source, but the team count label is not
        ' refreshed here.
        DEntryTeam.EndEdit()
        DEntryTeamTA.Update(DSet_EList.DEntryTeam)
        DEntryTeamTA.Fill(DSet_EList.DEntryTeam)
    End Sub

    Private Sub DEntrylistDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles DEntrylistDataGridView.DataError
        Frm_Main.StatusLabel4.Text = My.Resources.Resources_Lang.errorentrylistable
        Frm_Main.StatusLabel4.BackColor = Color.Orange
    End Sub

    Private Sub DEntryTeamDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles DEntryTeamDataGridView.DataError
        Frm_Main.StatusLabel4.Text = My.Resources.Resources_Lang.errorteamstable
        Frm_Main.StatusLabel4.BackColor = Color.Orange
    End Sub

    Private Sub ABF_FahrerDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles ABF_FahrerDataGridView.DataError
        Frm_Main.StatusLabel4.Text = My.Resources.Resources_Lang.errorteamsdrivertable
        Frm_Main.StatusLabel4.BackColor = Color.Orange
    End Sub

    Private Sub DataGridView1_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError
        Frm_Main.StatusLabel4.Text = My.Resources.Resources_Lang.errorteilnehmertabelle
        Frm_Main.StatusLabel4.BackColor = Color.Orange
    End Sub

    Private Sub txt_NewEntryLIstName_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_NewEntryLIstName.KeyPress

        ' Allowed keys are digits (48–57), A–Z, underscore, a–z, space and hyphen, plus DEL (127),
        ' Backspace (8) and the Ctrl+C/Ctrl+V control codes (3, 22); any other key is swallowed. A
        ' "." (46) is rejected, while "a" (97) passes.
        Select Case Asc(e.KeyChar)
            Case 48 To 57, 65 To 90, 95, 97 To 122, 127, 32, 45, 22, 8, 3

            Case Else
                e.Handled = True

        End Select
    End Sub

    Private Sub Txt_EName_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_EName.KeyPress

        Select Case Asc(e.KeyChar)
            ' Same key filter as the new entry-list name, applied to the name edited in the
            ' entry-list fields.
            Case 48 To 57, 65 To 90, 95, 97 To 122, 127, 32, 45, 22, 8, 3

            Case Else
                e.Handled = True

        End Select
    End Sub

    Private Sub cmb_ElistCopy_Click(sender As Object, e As EventArgs) Handles cmb_ElistCopy.Click
        ' Only fills the copy path box with the chosen .json file; cancelling leaves the previous
        ' text.
        Dim OFD As New OpenFileDialog
        OFD.Filter = "JSON|*.json"

        If OFD.ShowDialog = DialogResult.OK Then
            Txt_CopyEntrylist.Text = OFD.FileName
        End If
    End Sub
End Class
End Namespace
