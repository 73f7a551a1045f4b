' Provides a dialog for browsing, adding, editing and deleting the teams of one entry list,
' working on a filtered binding over the DEntryTeam table. Loading takes the entry list and the
' selected team from Form_ELVerwaltung. Every save or delete goes through DBUpdate, which writes
' changes, reloads the table, reapplies the filter and refreshes that form. The dialog switches
' between a read-only browse state (CloseForm) and two edit states (EnabledFormAdd,
' EnabledFormEdit), each enabling a different set of Button10 to Button18. Start numbers are
' checked against the other teams of the same list by StarNummerTest.
Imports System.Globalization
Namespace AccServerManagerVX
Public Class Dialog_NewTeam
    ''' <summary>
    ''' Id of the entry list selected in Form_ELVerwaltung when the dialog loads; it is used for the
    ''' row filter and is written into every new team row.
    ''' </summary>
    Dim ElisteID As Integer
    Public Sub New()


        '###########################################################################################
        ' Anpassung der Sprache der Form und der Resource für die gewünschte Sprache einlesen
        Dim GlobLanguage As String
        ' The UI culture is set before InitializeComponent so the localized form resources load in
        ' that language; any value other than DE or EN leaves the current culture unchanged.
        GlobLanguage = GlobalV.GlobLanguage
        Select Case GlobLanguage
            Case "DE"
                System.Threading.Thread.CurrentThread.CurrentUICulture = New CultureInfo("de")
            Case "EN"
                System.Threading.Thread.CurrentThread.CurrentUICulture = New CultureInfo("en")
        End Select

        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()
        ' Runs after InitializeComponent because Comb_ID_Car only exists once the designer code
        ' has created it.
        ListPathBinding(Comb_ID_Car)
        '###########################################################################################

        ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.

    End Sub
    Private Sub Dialog_NewTeam_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Resets the fields and then locks them, so the dialog always opens in browse mode with
        ' Add and Edit available.
        ClearForm()
        CloseForm()
        DCarsTA.Fill(Me.DSet_EList.DCars)
        DCars.Sort = "ID ASC"
        Me.DEntryTeamTA.Fill(Me.DSet_EList.DEntryTeam)
        ' The team list is narrowed to the entry list chosen in the main form; with ElisteID 3,
        ' for example, the filter becomes "ID_EntryList =3".
        ElisteID = Form_ELVerwaltung.comb_EntryList.SelectedValue
        DEntryTeam.Filter = "ID_EntryList =" & ElisteID
        lab_Entryliste.Text = Form_ELVerwaltung.comb_EntryList.Text

        If Form_ELVerwaltung.DEntryTeamDataGridView.Rows.Count > 0 Then
            Dim suchstring As String
            Dim returnindex As Integer
            ' Takes the team name from the first cell of the grid row selected in the main form
            ' and moves this dialog to the team with that name.
            suchstring = Form_ELVerwaltung.DEntryTeamDataGridView.SelectedRows(0).Cells(0).Value
            returnindex = DEntryTeam.Find("Teamname", suchstring)
            DEntryTeam.Position = returnindex
        End If

        ' Runs after CloseForm so that Edit stays enabled only when the filtered list holds at
        ' least one team.
        Buttontest()


        If GlobalV.GlobToolTipSet = True Then
            ToolTip_NewTeam.Active = True
        Else
            ToolTip_NewTeam.Active = False
        End If
    End Sub

    Private Sub ClearForm()
        Txt_TeamName.Text = ""
        ' Sets the default values for a blank team: no car selected, ballast, grid position and
        ' restrictor 0, and start number 1.
        Comb_ID_Car.SelectedValue = -1
        Txt_Balast.Text = 0
        Txt_GridPos.Text = 0
        Txt_Startnummer.Text = 1
        Txt_Restrictor.Text = 0
        Chb_FahrerOverride.Checked = False
        Chb_CarOverride.Checked = False
        Chb_Admin.Checked = False

    End Sub
    Private Sub CloseForm()
        ' Textboxen Readonly schalten
        Txt_TeamName.ReadOnly = True
        Comb_ID_Car.Enabled = False
        Txt_Balast.ReadOnly = True
        Txt_GridPos.ReadOnly = True
        Txt_Startnummer.ReadOnly = True
        Txt_Restrictor.ReadOnly = True
        ' Combobox Disable
        Comb_ID_Nation.Enabled = False
        ' CheckBox disable
        Chb_FahrerOverride.Enabled = False
        Chb_CarOverride.Enabled = False
        Chb_Admin.Enabled = False

        ' Browse state: navigation, Add and Edit are usable, while Save, Cancel and Delete stay
        ' off until an edit mode is entered.
        Button10.Enabled = True
        Button11.Enabled = True
        Button12.Enabled = True
        Button13.Enabled = True
        Button14.Enabled = True ' Add
        Button15.Enabled = True ' Edit
        Button16.Enabled = False ' Save
        Button17.Enabled = False ' Cancel
        Button18.Enabled = False ' Delete
    End Sub


    ''' <summary>
    ''' Add state: opens the fields for input and leaves only Save and Cancel enabled; unlike the
    ''' edit state, Delete stays off because the new row is not stored yet.
    ''' </summary>
    Private Sub EnabledFormAdd()
        ' Textboxen Readonly schalten
        Txt_TeamName.ReadOnly = False
        Comb_ID_Car.Enabled = True
        Txt_Balast.ReadOnly = False
        Txt_GridPos.ReadOnly = False
        Txt_Startnummer.ReadOnly = False
        Txt_Restrictor.ReadOnly = False
        ' CheckBox
        Chb_FahrerOverride.Enabled = True
        Chb_CarOverride.Enabled = True
        Chb_Admin.Enabled = True
        ' Buttons abschalten
        Button10.Enabled = False
        Button11.Enabled = False
        Button12.Enabled = False
        Button13.Enabled = False
        Button14.Enabled = False ' Add
        Button15.Enabled = False ' Edit
        Button16.Enabled = True ' Save
        Button17.Enabled = True ' Cancel
        Button18.Enabled = False ' Delete
    End Sub

    Private Sub EnabledFormEdit()
        ' Textboxen Readonly schalten
        Txt_TeamName.ReadOnly = False
        Comb_ID_Car.Enabled = True
        Txt_Balast.ReadOnly = False
        Txt_GridPos.ReadOnly = False
        Txt_Startnummer.ReadOnly = False
        Txt_Restrictor.ReadOnly = False
        ' CheckBox
        Chb_FahrerOverride.Enabled = True
        Chb_CarOverride.Enabled = True
        Chb_Admin.Enabled = True
        ' Buttons abschalten
        Button10.Enabled = False
        Button11.Enabled = False
        Button12.Enabled = False
        Button13.Enabled = False
        Button14.Enabled = False ' Add
        Button15.Enabled = False ' Edit
        Button16.Enabled = True ' Save
        Button17.Enabled = True ' Cancel
        Button18.Enabled = True ' Delete
    End Sub

    ''' <summary>
    ''' Writes pending row changes to the database, then refills the table; the refill drops the
    ''' filter and position, so the filter is reapplied here and callers restore the position
    ''' themselves.
    ''' </summary>
    Private Sub DBUpdate()
        Me.DEntryTeamTA.Update(Me.DSet_EList.DEntryTeam)
        Me.DEntryTeamTA.Fill(Me.DSet_EList.DEntryTeam)
        DEntryTeam.Filter = "ID_EntryList =" & ElisteID

        Dim ELString As Integer
        ELString = Form_ELVerwaltung.comb_EntryList.SelectedValue
        ' Refreshes the main form with its currently selected entry list so its grid shows the
        ' saved data.
        Form_ELVerwaltung.RefreshDB(ELString)
        Buttontest()
    End Sub

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        Dim ELString As Integer
        ' Closes with OK only when Check.CheckTextboxControl returns False; when it returns True,
        ' the message is shown and the dialog stays open.
        If Check.CheckTextboxControl(Me, "save") = True Then
            MessageBox.Show(My.Resources.Resources_Lang.fieldsempty & vbLf & My.Resources.Resources_Lang.savecancel, "ACC-ServerManager")
        Else
            ELString = Form_ELVerwaltung.comb_EntryList.SelectedValue
            Form_ELVerwaltung.RefreshDB(ELString)
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub DEntryTeamBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs)
        Me.Validate()
        Me.DEntryTeam.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DSet_EList)
    End Sub

    Private Sub comb_ID_Car_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Comb_ID_Car.SelectedIndexChanged
        ' Copies the selected car id into txt_CarID each time the car selection changes.
        txt_CarID.Text = Comb_ID_Car.SelectedValue
    End Sub

    ' Button Add
    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click

        ' Enforces the team limit: with GlobTeamCount 10 and 10 teams already in this entry list,
        ' no row is added and the limit message is shown.
        If DEntryTeam.Count >= GlobalV.GlobTeamCount Then
            MessageBox.Show(My.Resources.Resources_Lang.lizenzteams1 & " " & GlobalV.GlobTeamCount & " " & My.Resources.Resources_Lang.lizenzteams2 & " " & My.Resources.Resources_Lang.lizenzteams3, "ACC-ServerManager")
        Else
            EnabledFormAdd()
            DEntryTeam.AddNew()
            DEntryTeam.Position = DEntryTeam.Count - 1   ' Mono's AddNew leaves the position on the old row
            ' Clears the fields after the new row is current, so the defaults are shown for the
            ' new team.
            ClearForm()
            ' Links the new row to this entry list, so it passes the ID_EntryList filter and
            ' belongs to the right list when saved.
            CType(DEntryTeam.Current, DataRowView).Row("ID_EntryList") = ElisteID
        End If
    End Sub

    ' Button Edit
    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click

        ' Uses the same team-limit check as Add; when the list is at or over the limit, only
        ' Cancel and Delete are enabled and the fields stay read-only.
        If DEntryTeam.Count >= GlobalV.GlobTeamCount Then
            MessageBox.Show(My.Resources.Resources_Lang.lizenzteams1 & " " & GlobalV.GlobTeamCount & " " & My.Resources.Resources_Lang.lizenzteams2 & " " & My.Resources.Resources_Lang.lizenzteams3, "ACC-ServerManager")
            Button17.Enabled = True ' Cancel
            Button18.Enabled = True ' Delete
        Else
            EnabledFormEdit()
        End If
    End Sub

    ' Button Save
    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        ' PEingabe requires a team name and a car; otherwise the message is shown and nothing is
        ' written.
        If PEingabe() = False Then
            MessageBox.Show("Bitte füllen Sie alle Felder aus!", "ACC ServerManager")
        Else
            Dim StNumber As Integer
            Dim StNummer As Integer
            ' The start number text must be a whole number; otherwise nothing is saved.
            If Not Integer.TryParse(Txt_Startnummer.Text, StNumber) Then
                MessageBox.Show(My.Resources.Resources_Lang.errorstartnumber, "ACC ServerManager")
                Exit Sub
            End If
            ' Shows the start-number message and colours the field orange when another team in
            ' this list already uses the number.
            StNummer = StarNummerTest(StNumber)
            Dim Datapos As Integer
            Dim TeamnameString As String


            ' The position is saved before DBUpdate because the reload resets it; it is restored
            ' afterwards so the saved team stays current.
            Datapos = DEntryTeam.Position
            DEntryTeam.EndEdit()
            Call DBUpdate()
            DEntryTeam.Position = Datapos

            TeamnameString = Txt_TeamName.Text
            Dim Fundstelle As Integer

            ' Moves the main form's binding to the row with the same team name, so its grid
            ' follows the team just saved.
            Fundstelle = Form_ELVerwaltung.DEntryTeam.Find("Teamname", TeamnameString)
            Form_ELVerwaltung.DEntryTeam.Position = Fundstelle
            CloseForm()
        End If
    End Sub

    ' Button Delete
    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        Dim LIndex As Integer
        Dim Result As DialogResult
        Dim TeamfahrerTest As Integer

        ' Reads the database id of the current team row, which is needed to check for and delete
        ' its drivers.
        LIndex = CType(CType(DEntryTeam.Current, System.Data.DataRowView).Row, AccServerManagerVX.DSet_EList.DEntryTeamRow).ID

        ' Abfrage ob noch Fahrer in der Datenbank vorhanden sind
        TeamfahrerTest = TestTeamFahrerVorhanden(LIndex)
        If TeamfahrerTest <> 0 Then
            ' Dialogbox ausgeben
            Result = MessageBox.Show(My.Resources.Resources_Lang.deleteTeam1, "ACC ServerManager", System.Windows.Forms.MessageBoxButtons.YesNo)
            Select Case Result
                Case Windows.Forms.DialogResult.Yes
                    ' When the team still has drivers, they are removed first through
                    ' FahrerrekursivDelete, then the team row is removed and saved.
                    Call FahrerrekursivDelete(LIndex)
                    DEntryTeam.EndEdit()
                    DEntryTeam.RemoveCurrent()
                    Call DBUpdate()
                    CloseForm()
                    Exit Sub
                Case Windows.Forms.DialogResult.No
                    ' Answering No removes nothing, but still writes any pending changes, reloads
                    ' and returns to browse mode.
                    Call DBUpdate()
                    CloseForm()
                    Exit Sub
            End Select
        Else
            ' Dialogbox ausgeben
            Result = MessageBox.Show(My.Resources.Resources_Lang.deleteTeam1, "ACC ServerManager", System.Windows.Forms.MessageBoxButtons.YesNo)

            Select Case Result
                Case Windows.Forms.DialogResult.Yes
                    DEntryTeam.EndEdit()
                    DEntryTeam.RemoveCurrent()
                    Call DBUpdate()
                    CloseForm()
                Case Windows.Forms.DialogResult.No
                    Call DBUpdate()
                    CloseForm()
                    Exit Sub
            End Select
        End If
        Buttontest()


    End Sub

    ' Button Cancel
    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        ' Discards the uncommitted edit or the row added by Add, then returns to browse mode.
        DEntryTeam.CancelEdit()
        CloseForm()
    End Sub

    ' Schaltet alle Button auf enable
    Private Sub ControlEnableSwitch()
        Call Check.AllButtonEnable(Me, "check")
    End Sub


    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        ' Each navigation button commits the current row's edits with EndEdit before moving.
        DEntryTeam.EndEdit()
        DEntryTeam.MoveFirst()
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        DEntryTeam.EndEdit()
        DEntryTeam.MovePrevious()
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        DEntryTeam.EndEdit()
        DEntryTeam.MoveNext()
    End Sub

    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        DEntryTeam.EndEdit()
        DEntryTeam.MoveLast()
    End Sub

    ''' <summary>
    ''' Returns False when the team name or the car text is empty; other fields are not checked
    ''' here.
    ''' </summary>
    Private Function PEingabe() As Boolean

        If Txt_TeamName.Text = "" Then
            Return False
        ElseIf Comb_ID_Car.Text = "" Then
            Return False
        Else
            Return True
        End If
    End Function

    Private Sub Txt_Startnummer_Leave(sender As Object, e As EventArgs) Handles Txt_Startnummer.Leave
        Dim StNummer As Integer
        Dim StNumber As Integer
        ' Checks the start number when the field loses focus; text that does not parse as a whole
        ' number is skipped without a message.
        If Integer.TryParse(Txt_Startnummer.Text, StNumber) Then
            StNummer = StarNummerTest(StNumber)
        End If
    End Sub

    Public Function StarNummerTest(STNummer As Integer) As Boolean
        Dim Currentpos As Integer
        Dim STPos As Integer

        Currentpos = DEntryTeam.Position
        STPos = -1

        ' The lookup only runs when the main form's grid has rows; otherwise STPos stays -1 and
        ' the number counts as free.
        If Form_ELVerwaltung.DEntryTeamDataGridView.Rows.Count > 0 Then
            STPos = DEntryTeam.Find("Startnummer", STNummer)
        End If


        If STPos = -1 Then
            Return False

        Else
            ' wenn es bereits einen anderen Team mit S . vorhanden ist
            If Currentpos <> STPos Then
                MessageBox.Show(My.Resources.Resources_Lang.errorstartnumber, "ACC ServerManager")
                Txt_Startnummer.BackColor = System.Drawing.Color.Orange
                Return True

                ' Bei der aktuellen Team, Hintergrund Standartfarbe
            Else
                Txt_Startnummer.BackColor = System.Drawing.SystemColors.Window
                Return False
            End If

        End If
    End Function

    Private Sub Buttontest()
        ' Edit is enabled only when the filtered team list is not empty.
        If DEntryTeam.Count > 0 Then
            Button15.Enabled = True
        Else
            Button15.Enabled = False
        End If
    End Sub
    ' Mono's Validate does nothing; see WriteBindings.
    Public Shadows Function Validate() As Boolean
        ' Because it shadows Form.Validate, calls such as Me.Validate() in this form run
        ' WriteBindings on the dialog instead of the base validation.
        Return WriteBindings(Me)
    End Function
End Class
End Namespace
