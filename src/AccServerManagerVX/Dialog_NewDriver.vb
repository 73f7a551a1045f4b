' Lets the user browse the teams of the entry list selected in Form_ELVerwaltung and add, edit or
' delete the driver rows of the current team. Load fills the dataset tables, filters teams to that
' entry list, moves to the team selected in the parent grid, and calls TeamFilter to load that
' team's drivers. Button14 (new) and Button15 (edit) unlock the driver fields and lock navigation.
' Button16 saves through DBUpdate, Button17 cancels, and CloseForm returns the dialog to view
' mode. TeamID, set by TeamFilter, is the shared state that ties new rows, refilters and saves to
' the current team.
Namespace AccServerManagerVX
Public Class Dialog_NewDriver
    Public Sub New()

        ' The UI culture is set before InitializeComponent so the localized resources load in the
        ' chosen language. Any other GlobLanguage value leaves the thread's culture as it is.
        Select Case GlobalV.GlobLanguage


            Case "DE"
                Threading.Thread.CurrentThread.CurrentUICulture = New Globalization.CultureInfo("de")
            Case "EN"
                Threading.Thread.CurrentThread.CurrentUICulture = New Globalization.CultureInfo("en")
        End Select

        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()
        ListPathBinding(Comb_Driver, IDSteamDataGridViewTextBoxColumn)

    End Sub
    ''' <summary>
    ''' The entry-list id is read from the parent form's combo on Load and is used for the team
    ''' filter and in Cmb_DriverAdd_Click.
    ''' </summary>
    Dim ElisteID As Integer
    ''' <summary>
    ''' Id of the current team, written only by TeamFilter. DBUpdate's refilter and Button14's new
    ''' rows use it, so TeamFilter has to run after every team move.
    ''' </summary>
    Dim TeamID As Integer
    Private Sub Dialog_NewDriver_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.ABF_ACCFahrerTA.Fill(Me.DSet_EList.ABF_ACCFahrer)
        Me.DEntryTeamTA.Fill(Me.DSet_EList.DEntryTeam)
        Me.DNationTA.Fill(Me.DSet_EList.DNation)
        Me.DCupsTA.Fill(Me.DSet_EList.DCups)
        Me.DCatTA.Fill(Me.DSet_EList.DCat)
        Me.DEntryTeamTA.Fill(Me.DSet_EList.DEntryTeam)
        ' Reads the default instance of Form_ELVerwaltung, so that form must be open with an entry
        ' list selected.
        ElisteID = CInt(Form_ELVerwaltung.comb_EntryList.SelectedValue)

        Me.DEntryTeamTA.Fill(Me.DSet_EList.DEntryTeam)
        ' The filter is built by concatenation. For example, ElisteID 7 gives "ID_EntryList =7".
        DEntryTeam.Filter = "ID_EntryList =" & ElisteID


        ' Takes the team name from the first cell of the parent grid's first selected row and
        ' moves the team binding onto the matching row, so the dialog opens on the team the user
        ' had selected.
        If Form_ELVerwaltung.DEntryTeamDataGridView.Rows.Count > 0 Then

            Dim Teamname As String = CStr(Form_ELVerwaltung.DEntryTeamDataGridView.SelectedRows.Item(0).Cells(0).Value)


            Dim search As Integer
            search = DEntryTeam.Find("Teamname", Teamname)
            DEntryTeam.Position = search
        End If
        ' Order matters here: TeamFilter loads the drivers of the team just positioned, CloseForm
        ' sets view mode, and Buttontest enables editing only if that team has drivers.
        TeamFilter()
        CloseForm()
        Buttontest()
        Txt_StamID.Text = CStr(Comb_Driver.SelectedValue)
    End Sub
    Private Sub ClearForm()


    End Sub
    ''' <summary>
    ''' Puts the dialog in view mode, with driver fields locked, team navigation plus new/edit on,
    ''' and save/cancel/delete off. Button14_Click and Button15_Click set the opposite state.
    ''' </summary>
    Private Sub CloseForm()

        Comb_Driver.Enabled = False
        Comb_Cup.Enabled = False
        Comb_Kategorie.Enabled = False
        Comb_Driver.Enabled = False

        Txt_TPos.ReadOnly = True


        Button10.Enabled = True
        Button11.Enabled = True
        Button12.Enabled = True
        Button13.Enabled = True

        Button14.Enabled = True
        Button15.Enabled = True
        Button16.Enabled = False
        Button17.Enabled = False
        Button18.Enabled = False


    End Sub
    ''' <summary>
    ''' Runs after each team navigation to keep TeamID, the index box and the driver list on the
    ''' team the binding now points to.
    ''' </summary>
    Private Sub TeamFilter()
        ' Needs a current team. With no team under the entry-list filter, Current is Nothing and
        ' there is nothing to load.
        If DEntryTeam.Current Is Nothing Then Return
        Dim t As DSet_EList.DEntryTeamRow = CType(CType(DEntryTeam.Current, DataRowView).Row, DSet_EList.DEntryTeamRow)
        TeamID = t.ID
        Me.txt_TeamIndex.Text = CStr(TeamID)

        ' The whole driver table is refilled and then narrowed on the client side to the current
        ' team.
        Me.DTeamFahrerTA.Fill(Me.DSet_EList.DTeamFahrer)
        DTeamFahrer.Filter = "ID_Team =" & TeamID
        Buttontest()


    End Sub

    ''' <summary>
    ''' Writes pending driver-table changes to the database, reloads, and reapplies the team filter.
    ''' It then refreshes the parent form for its selected entry list so both views show the saved
    ''' state.
    ''' </summary>
    Private Sub DBUpdate()
        Me.DTeamFahrerTA.Update(Me.DSet_EList.DTeamFahrer)
        Me.DTeamFahrerTA.Fill(Me.DSet_EList.DTeamFahrer)
        DTeamFahrer.Filter = "ID_Team =" & TeamID
        Me.DTeamFahrerTA.Update(Me.DSet_EList.DTeamFahrer)
        Me.DTeamFahrerTA.Fill(Me.DSet_EList.DTeamFahrer)
        Dim EListID As Integer = CInt(Form_ELVerwaltung.comb_EntryList.SelectedValue)
        Form_ELVerwaltung.RefreshDB(EListID)

        Buttontest()
    End Sub


    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Comb_Driver_SelectedValueChanged(sender As Object, e As EventArgs) Handles Comb_Driver.SelectedValueChanged
        Txt_StamID.Text = CStr(Comb_Driver.SelectedValue)
    End Sub



    ''' <summary>
    ''' Builds the row in a separate table with ID set to MaxIndex on ACCTeamFahrer plus one, so a
    ''' result of 41 gives 42. CInt on Txt_TPos throws if the text is not numeric.
    ''' </summary>
    Private Sub Cmb_DriverAdd_Click(sender As Object, e As EventArgs)

        Dim DTeamFahrerTA As New DSet_EListTableAdapters.DTeamFahrerTA
        Dim DT As DataTable = New DSet_EList.DTeamFahrerDataTable


        DTeamFahrerTA.Fill(Me.DSet_EList.DTeamFahrer)

        Dim nr As Long
        nr = MaxIndex("ACCTeamFahrer", "ID")
        nr = nr + 1
        Dim Pos As Integer = CInt(Txt_TPos.Text)
        Dim Fahrer As String = CStr(Comb_Driver.SelectedValue)
        Dim Kategorie As Integer = CInt(Comb_Kategorie.SelectedValue)
        Dim Cup As Integer = CInt(Comb_Cup.SelectedValue)

        Dim nr1 As DataRow = DT.NewRow
        nr1("ID") = nr
        nr1("ID_Team") = ElisteID
        nr1("TPos") = Pos
        nr1("ID_Steam") = Fahrer
        nr1("ID_Kategorie") = Kategorie
        nr1("ID_Cup") = Cup

        DT.Rows.Add(nr1)
        DTeamFahrerTA.Update(CType(DT, DSet_EList.DTeamFahrerDataTable))


        DEntryTeamTA.FillBy(Me.DSet_EList.DEntryTeam, ElisteID)
        Me.DTeamFahrerTA.Fill(Me.DSet_EList.DTeamFahrer)

    End Sub

    ''' <summary>
    ''' Each team move is followed by TeamFilter so TeamID and the driver list follow the new team.
    ''' </summary>
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        Me.DEntryTeam.MoveFirst()
        TeamFilter()
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        Me.DEntryTeam.MovePrevious()
        TeamFilter()
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        Me.DEntryTeam.MoveNext()
        TeamFilter()
    End Sub

    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        Me.DEntryTeam.MoveLast()
        TeamFilter()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Buttons 1 to 4 move only within the drivers left visible by the current team filter.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.DTeamFahrer.MoveFirst()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.DTeamFahrer.MovePrevious()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.DTeamFahrer.MoveNext()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.DTeamFahrer.MoveLast()
    End Sub

    ''' <summary>
    ''' Enters edit mode for the current driver. Team navigation and new/edit are disabled so the
    ''' team cannot change while a row is being edited.
    ''' </summary>
    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        Comb_Driver.Enabled = True
        Comb_Cup.Enabled = True
        Comb_Kategorie.Enabled = True
        Comb_Driver.Enabled = True

        Txt_TPos.ReadOnly = False


        Button10.Enabled = False
        Button11.Enabled = False
        Button12.Enabled = False
        Button13.Enabled = False

        Button14.Enabled = False
        Button15.Enabled = False
        Button16.Enabled = True
        Button17.Enabled = True
        Button18.Enabled = True
    End Sub

    ''' <summary>
    ''' Saves only when category and cup both have text. Validate pushes control values into the
    ''' bound row, EndEdit commits them, and DBUpdate writes them to the database.
    ''' </summary>
    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click

        If Comb_Kategorie.Text = "" Then

            MessageBox.Show("Bitte wählen Sie eine Kategorie", "ACC ServerManager")
            Return
        End If
        If Comb_Cup.Text = "" Then

            MessageBox.Show("Bitte wählen Sie eine Cup", "ACC ServerManager")

            Return
        End If
        ' Captured before DBUpdate because the refill and refilter reset the driver position. It
        ' is restored after TeamFilter.
        Dim position As Integer = DTeamFahrer.Position
        Me.Validate()
        Me.DTeamFahrer.EndEdit()
        DBUpdate()

        TeamFilter()
        DTeamFahrer.Position = position

        ' Keeps the parent form's team binding on the same team by looking up its name.
        Dim Teamname As String = TeamnameTextBox.Text
        Dim search As Integer
        search = Form_ELVerwaltung.DEntryTeam.Find("Teamname", Teamname)
        Form_ELVerwaltung.DEntryTeam.Position = search


        CloseForm()
    End Sub

    ''' <summary>
    ''' Discards the pending edit on the current row, including a row just created by Button14.
    ''' </summary>
    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click

        DTeamFahrer.CancelEdit()
        CloseForm()
    End Sub

    ''' <summary>
    ''' Asks for confirmation first. Yes removes the current driver and writes the change; No also
    ''' runs DBUpdate and returns straight after CloseForm. Any exception is shown in a message box,
    ''' after which view mode is restored.
    ''' </summary>
    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        Try

            Select Case MessageBox.Show(My.Resources.Resources_Lang.deletedriver, "ACC ServerManager", MessageBoxButtons.YesNo)
                Case DialogResult.Yes
                    DTeamFahrer.EndEdit()
                    DTeamFahrer.RemoveCurrent()
                    DBUpdate()

                Case DialogResult.No
                    DBUpdate()
                    CloseForm()
                    Return
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ACC ServerManager")
        End Try
        CloseForm()
        Buttontest()
    End Sub

    ''' <summary>
    ''' Starts a new driver row with position 1 and the first category and cup preselected. Delete
    ''' stays disabled while the row is new.
    ''' </summary>
    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        Me.DTeamFahrer.AddNew()
        Me.DTeamFahrer.Position = Me.DTeamFahrer.Count - 1   ' Mono's AddNew leaves the position on the old row
        Comb_Driver.Enabled = True
        Comb_Cup.Enabled = True
        Comb_Kategorie.Enabled = True
        Comb_Driver.Enabled = True

        Txt_TPos.ReadOnly = False


        Button10.Enabled = False
        Button11.Enabled = False
        Button12.Enabled = False
        Button13.Enabled = False

        Button14.Enabled = False
        Button15.Enabled = False
        Button16.Enabled = True
        Button17.Enabled = True
        Button18.Enabled = False
        ClearForm()
        Txt_TPos.Text = CStr(1)
        Comb_Kategorie.SelectedIndex = 0
        Comb_Cup.SelectedIndex = 0
        ' ID_Team is set on the underlying row so the new row belongs to the current team and
        ' still passes the "ID_Team =" filter after DBUpdate refills.
        CType(DTeamFahrer.Current, DataRowView).Row("ID_Team") = TeamID
    End Sub

    ''' <summary>
    ''' Buttons 5 to 9 and Button19 set the driver position to 1 through 6.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Txt_TPos.Text = CStr(1)
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Txt_TPos.Text = CStr(2)
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Txt_TPos.Text = CStr(3)
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        Txt_TPos.Text = CStr(4)
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        Txt_TPos.Text = CStr(5)
    End Sub

    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click
        Txt_TPos.Text = CStr(6)
    End Sub
    ''' <summary>
    ''' Returns True only when the driver, category and cup combos all have text.
    ''' </summary>
    Private Function PEingabe() As Boolean
        If Comb_Driver.Text = "" Then
            Return False
        End If
        If Comb_Kategorie.Text = "" Then
            Return False
        End If
        If Comb_Cup.Text = "" Then
            Return False
        End If

        Return True
    End Function
    ''' <summary>
    ''' Editing is offered only when the current team has at least one driver row in the filtered
    ''' view.
    ''' </summary>
    Private Sub Buttontest()

        If DTeamFahrer.Count > 0 Then
            Button15.Enabled = True
        Else
            Button15.Enabled = False
        End If
    End Sub

    ' Mono's Validate does nothing; see WriteBindings.
    Public Shadows Function Validate() As Boolean
        ' Declared Shadows, not Overrides, so only calls bound to this class's type, such as
        ' Me.Validate() in Button16_Click, reach WriteBindings.
        Return WriteBindings(Me)
    End Function
End Class
End Namespace
